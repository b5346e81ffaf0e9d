' Stand-in for the eNotary web service, which can't be had here. It answers the QueueApplications
' operation (SOAP 1.1, document/literal wrapped) on http://localhost:PORT/, PORT being its one
' argument, and computes its reply from what it receives. Anything else gets a SOAP fault.
Imports System.Net
Imports System.Security
Imports System.Text
Imports System.Xml

''' <summary>
''' Serves requests one at a time in an endless loop on the calling thread and prints one line for
''' each. The reply names the client and envelope IDs and the number of applications, then each
''' application's ID, last name and decoded image size, and the client IP when one is sent.
''' </summary>
Module modeNotaryService

    Private Const strSoapNamespace As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const strDataNamespace As String = "http://sos.state.tx.us/eNotary/"

    Sub Main(ByVal aryArgs() As String)
        Dim objListener As New HttpListener
        objListener.Prefixes.Add("http://localhost:" & aryArgs(0) & "/")
        objListener.Start()
        Console.WriteLine("eNotary stand-in listening on http://localhost:" & aryArgs(0) & "/")
        Do
            Console.WriteLine(Answer(objListener.GetContext()))
        Loop
    End Sub

    ' Answers one request with the QueueApplications reply or a SOAP fault, and returns the line
    ' to print for it.
    Private Function Answer(ByVal objContext As HttpListenerContext) As String
        Dim objRequest As New XmlDocument
        Dim objNames As New XmlNamespaceManager(objRequest.NameTable)
        Dim objCall As XmlElement
        Dim strResult As String

        Try
            objRequest.Load(objContext.Request.InputStream)
            objNames.AddNamespace("soap", strSoapNamespace)
            objCall = CType(objRequest.SelectSingleNode("/soap:Envelope/soap:Body/*", objNames), XmlElement)
            If objCall Is Nothing OrElse objCall.LocalName <> "QueueApplications" Then
                Throw New ApplicationException("The request is not a QueueApplications call.")
            End If
            strResult = QueueApplications(objCall, objNames)
            WriteReply(objContext, 200, "<QueueApplicationsResponse xmlns=""" & SecurityElement.Escape(objCall.NamespaceURI) & """><QueueApplicationsResult>" & _
                       SecurityElement.Escape(strResult) & "</QueueApplicationsResult></QueueApplicationsResponse>")
            Answer = "QueueApplications: " & strResult
        Catch ex As Exception
            WriteReply(objContext, 500, "<soap:Fault><faultcode>soap:Client</faultcode><faultstring>" & _
                       SecurityElement.Escape(ex.Message) & "</faultstring></soap:Fault>")
            Answer = "Fault: " & ex.Message
        End Try
    End Function

    ' Queues the applications of one call: decodes each image and describes what was received.
    Private Function QueueApplications(ByVal objCall As XmlElement, ByVal objNames As XmlNamespaceManager) As String
        Dim objApplications As XmlNodeList
        Dim objApplication As XmlNode
        Dim strClientIP As String
        Dim strResult As String

        objNames.AddNamespace("q", objCall.NamespaceURI)
        objNames.AddNamespace("d", strDataNamespace)
        objApplications = objCall.SelectNodes("q:objNotaryData/d:NotaryApplications/d:clsNotary", objNames)
        strResult = "Client " & Value(objCall, "q:objClientData/d:Client/d:ClientID", objNames) & _
                    ", envelope " & Value(objCall, "q:objClientData/d:Client/d:EnvelopeID", objNames) & _
                    ": " & objApplications.Count & " application(s) queued"
        For Each objApplication In objApplications
            Dim strID As String = Value(objApplication, "d:ApplicationID", objNames)
            Dim bytImage() As Byte
            Try
                bytImage = Convert.FromBase64String(Value(objApplication, "d:ApplicationImage", objNames))
            Catch ex As FormatException
                Throw New ApplicationException("The ApplicationImage of application " & strID & " is not Base64.")
            End Try
            strResult = strResult & "; ApplicationID " & strID & ", LastName " & _
                        Value(objApplication, "d:LastName", objNames) & ", image " & bytImage.Length & " bytes"
        Next
        strClientIP = Value(objCall, "q:strClientIP", objNames)
        If strClientIP <> "" Then
            strResult = strResult & "; client IP " & strClientIP
        End If
        QueueApplications = strResult
    End Function

    ' The text of the node found by the path, or "" when there is none.
    Private Function Value(ByVal objNode As XmlNode, ByVal strPath As String, ByVal objNames As XmlNamespaceManager) As String
        Dim objFound As XmlNode = objNode.SelectSingleNode(strPath, objNames)
        If objFound Is Nothing Then
            Value = ""
        Else
            Value = objFound.InnerText
        End If
    End Function

    Private Sub WriteReply(ByVal objContext As HttpListenerContext, ByVal intStatus As Integer, ByVal strBody As String)
        Dim bytReply() As Byte = Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""" & _
                                 strSoapNamespace & """><soap:Body>" & strBody & "</soap:Body></soap:Envelope>")
        objContext.Response.StatusCode = intStatus
        objContext.Response.ContentType = "text/xml; charset=utf-8"
        objContext.Response.OutputStream.Write(bytReply, 0, bytReply.Length)
        objContext.Response.Close()
    End Sub

End Module
