' One short example for the proxy libraries eNotaryClient.eNotary1 and
' eNotaryClient.us.tx.state.sos.enotary: one client and one notary application, built with each
' library's own data classes, are queued through eNotary1 synchronously with the client's IP and
' through us.tx.state.sos.enotary asynchronously. Each proxy takes its address from its part's
' settings (App.config).
Imports eNotary1 = eNotaryClient.eNotary1
Imports enotary = eNotaryClient.us.tx.state.sos.enotary

Module modExample

    Sub Main()
        Dim strImage As String = Convert.ToBase64String(Text.Encoding.ASCII.GetBytes("example image"))

        ' eNotary1: the eNotary service, called synchronously with the client's IP
        Dim objClientData1 As New eNotary1.clsClientData With {.Client = New eNotary1.clsClient With {.ClientID = 1001, .EnvelopeID = 1, .LastName = "Doe"}}
        Dim objNotaryData1 As New eNotary1.clsNotaryData With {.NotaryApplications = {New eNotary1.clsNotary With {.ApplicationID = 1, .LastName = "Lee", .ApplicationImage = strImage}}}
        Console.WriteLine("eNotary1: " & New eNotary1.eNotary().QueueApplications(objClientData1, objNotaryData1, "127.0.0.1"))

        ' us.tx.state.sos.enotary: the pass-through service, called asynchronously; its Completed
        ' event brings the reply
        Dim objClientData4 As New enotary.clsClientData With {.Client = New enotary.clsClient With {.ClientID = 1002, .EnvelopeID = 2, .LastName = "Roe"}}
        Dim objNotaryData4 As New enotary.clsNotaryData With {.NotaryApplications = {New enotary.clsNotary With {.ApplicationID = 1, .LastName = "Kim", .ApplicationImage = strImage}}}
        Dim objPassThrough As New enotary.eNotaryPassThrough
        Dim objDone As New Threading.ManualResetEvent(False)
        AddHandler objPassThrough.QueueApplicationsCompleted,
            Sub(objSender As Object, e As enotary.QueueApplicationsCompletedEventArgs)
                If e.Error Is Nothing Then
                    Console.WriteLine("us.tx.state.sos.enotary: " & e.Result)
                Else
                    Console.WriteLine("us.tx.state.sos.enotary failed: " & e.Error.Message)
                End If
                objDone.Set()
            End Sub
        objPassThrough.QueueApplicationsAsync(objClientData4, objNotaryData4)
        objDone.WaitOne()
    End Sub

End Module
