Imports eNotary1 = eNotaryClient.eNotary1
Imports enotary = eNotaryClient.us.tx.state.sos.enotary

''' <summary>
''' The proxy libraries eNotaryClient.eNotary1 and eNotaryClient.us.tx.state.sos.enotary, each
''' queuing one application with the stand-in service.
''' </summary>
<TestFixture>
Public Class ProxyTests

    <Test>
    Public Sub Notary1QueuesWithTheClientIP()
        Dim objService As New eNotary1.eNotary With {.Url = StandIn.strUrl}
        Dim objClientData As New eNotary1.clsClientData With {.Client = New eNotary1.clsClient With {.ClientID = 7, .EnvelopeID = 8}}
        Dim objNotaryData As New eNotary1.clsNotaryData With {.NotaryApplications = {New eNotary1.clsNotary With {.ApplicationID = 1, .LastName = "Lee", .ApplicationImage = "AAEC"}}}
        Assert.AreEqual("Client 7, envelope 8: 1 application(s) queued; ApplicationID 1, LastName Lee, image 3 bytes; client IP 127.0.0.1",
                        objService.QueueApplications(objClientData, objNotaryData, "127.0.0.1"))
    End Sub

    <Test>
    Public Sub PassThroughQueuesThroughTheCompletedEvent()
        ' The pass-through call takes no IP argument, so its expected reply has no client IP part.
        Dim objService As New enotary.eNotaryPassThrough With {.Url = StandIn.strUrl}
        Dim objClientData As New enotary.clsClientData With {.Client = New enotary.clsClient With {.ClientID = 9, .EnvelopeID = 3}}
        Dim objNotaryData As New enotary.clsNotaryData With {.NotaryApplications = {New enotary.clsNotary With {.ApplicationID = 1, .LastName = "Kim", .ApplicationImage = "AAECAw=="}}}
        Dim objDone As New Threading.ManualResetEvent(False)
        Dim objResult As enotary.QueueApplicationsCompletedEventArgs = Nothing
        AddHandler objService.QueueApplicationsCompleted,
            Sub(objSender As Object, e As enotary.QueueApplicationsCompletedEventArgs)
                ' objResult is assigned before the signal is set, so it is ready to read once
                ' WaitOne returns True.
                objResult = e
                objDone.Set()
            End Sub
        objService.QueueApplicationsAsync(objClientData, objNotaryData)
        ' The 30-second bound makes a lost reply fail the test instead of hanging it.
        Assert.IsTrue(objDone.WaitOne(30000))
        ' "AAECAw==" is eight characters with two padding characters, so it decodes to 4 bytes.
        Assert.AreEqual("Client 9, envelope 3: 1 application(s) queued; ApplicationID 1, LastName Kim, image 4 bytes", objResult.Result)
    End Sub

End Class
