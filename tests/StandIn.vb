Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' Starts the stand-in eNotary service (stubs/) on a free localhost port before the tests and
''' stops it after them. The program's endpoint setting is pointed at it.
''' </summary>
<SetUpFixture>
Public Class StandIn

    Public Shared strUrl As String
    Private objService As Process

    <OneTimeSetUp>
    Public Sub StartService()
        Dim objPort As New TcpListener(IPAddress.Loopback, 0)
        objPort.Start()
        Dim intPort As Integer = CType(objPort.LocalEndpoint, IPEndPoint).Port
        objPort.Stop()
        Dim strService As String = Path.Combine(TestContext.CurrentContext.TestDirectory, "eNotaryService.exe")
        objService = Process.Start(New ProcessStartInfo("mono", """" & strService & """ " & intPort) With {.UseShellExecute = False})
        strUrl = "http://localhost:" & intPort & "/enotary/enotary.asmx"
        eNotaryClient.eNotaryOld.My.MySettings.Default.Item("eNotaryClient_us_tx_state_sos_sosdirectws_eNotaryPassThrough") = strUrl
        For intTry As Integer = 1 To 100
            Try
                Using objProbe As New TcpClient("localhost", intPort)
                End Using
                Exit For
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
    End Sub

    <OneTimeTearDown>
    Public Sub StopService()
        objService.Kill()
    End Sub

End Class
