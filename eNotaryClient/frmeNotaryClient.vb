''' <summary>
''' A Windows form that keeps one client data extension and one notary data extension and hands them
''' to a file-services and a GUI-services object built in the constructor. Each button handler then
''' passes its work to those services. The client ID and notary count boxes are refreshed from the
''' extensions after adds and on tab changes.
''' </summary>
Public Class frmeNotaryClient

    Private objClientDataExtension As New clsClientDataExtension
    Private objNotaryDataExtension As New clsNotaryDataExtension
    Private objFileServices As clsFileServices
    Dim objGUIServices As clsGuiServices

    Public Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call
        objFileServices = New clsFileServices(Me, objNotaryDataExtension)
        ' The file-services object is built first because it is passed in here, so both services
        ' share the same notary extension instance.
        objGUIServices = New clsGuiServices(Me, objClientDataExtension, objNotaryDataExtension, objFileServices)
        ' The "#0" format always shows at least one digit, so an ID of 0 displays as "0".
        tbCurrentClient.Text = objClientDataExtension.CurrentClientID.ToString("#0")
    End Sub


    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Only tab indexes 0, 1 and 2 refresh a box; any other tab changes nothing.
        If TabControl1.SelectedIndex = 0 Then
            tbCurrentClient.Text = objClientDataExtension.CurrentClientID.ToString("#0")
        ElseIf TabControl1.SelectedIndex = 1 Then
            tbNotaryCount.Text = objNotaryDataExtension.NotaryCount.ToString
        ElseIf TabControl1.SelectedIndex = 2 Then
            ' The upload tab shows the same NotaryCount as the notary entry tab.
            tbUploadedNotaries.Text = objNotaryDataExtension.NotaryCount.ToString
        End If
    End Sub

    Private Sub btnClearClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearClient.Click
        objGUIServices.ClearData(tpClientEntry)
    End Sub

    Private Sub btnAddClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddClient.Click
        objGUIServices.AddClient()
        ' CurrentClientID is read again after AddClient, so the box shows whatever value that call
        ' left.
        tbCurrentClient.Text = objClientDataExtension.CurrentClientID.ToString("#0")
    End Sub

    Private Sub btnClearNotary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearNotary.Click
        objGUIServices.ClearData(tpNotaryEntry)
    End Sub

    Private Sub btnAddNotary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNotary.Click
        ' The count shown is AddNotary's return value, not a fresh read of NotaryCount.
        tbNotaryCount.Text = objGUIServices.AddNotary().ToString
    End Sub

    Private Sub btnFileUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFileUpload.Click
        ' The file name goes to the upload exactly as typed, with no check in this handler.
        objFileServices.UploadNotaries(tbUploadFileName.Text)
    End Sub

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        objGUIServices.SendEnvelope()
    End Sub

    Private Sub btnNotaryBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNotaryBrowse.Click
        objGUIServices.FindApplicationImage()
    End Sub

    Private Sub btnFileBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFileBrowse.Click
        objGUIServices.FindApplicationFile()
    End Sub

    Private Sub btnClearResponse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearResponse.Click
        objGUIServices.ClearData(tpEnvelopeTransmission)
    End Sub

End Class
