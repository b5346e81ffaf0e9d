Imports eNotaryClient

''' <summary>
''' Jobs of the program's main form, driven through its own controls.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class FormTests

    Private frmClient As frmeNotaryClient

    <SetUp>
    Public Sub OpenForm()
        frmClient = New frmeNotaryClient
        frmClient.Show()
    End Sub

    <TearDown>
    Public Sub CloseForm()
        frmClient.Close()
    End Sub

    <Test>
    Public Sub StartShowsFourTabsAndNoClient()
        Dim lstTabs As New List(Of String)
        For Each tpPage As TabPage In frmClient.TabControl1.TabPages
            lstTabs.Add(tpPage.Text)
        Next
        Assert.IsTrue(frmClient.Visible)
        Assert.AreEqual({"Client Entry", "Notary Entry", "File Upload", "Envelope Transmission"}, lstTabs)
        Assert.AreEqual("0", frmClient.tbCurrentClient.Text)
    End Sub

End Class
