Imports System.IO
Imports eNotaryClient

''' <summary>
''' Jobs of the program's main form, driven through its own controls. The rule tests join the form
''' to data objects of their own with clsGuiServices and clsFileServices, as the form itself does.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class FormTests

    Private frmClient As frmeNotaryClient
    Private objClientData As clsClientDataExtension
    Private objNotaryData As clsNotaryDataExtension
    Private objFileServices As clsFileServices
    Private objGuiServices As clsGuiServices
    Private strDir As String
    Private bytImage As Byte() = {71, 73, 70, 56, 57, 97, 1, 0, 1, 0}

    <SetUp>
    Public Sub OpenForm()
        frmClient = New frmeNotaryClient
        frmClient.Show()
        objClientData = New clsClientDataExtension
        objNotaryData = New clsNotaryDataExtension
        objFileServices = New clsFileServices(frmClient, objNotaryData)
        objGuiServices = New clsGuiServices(frmClient, objClientData, objNotaryData, objFileServices)
        strDir = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(strDir)
        File.WriteAllBytes(Path.Combine(strDir, "app.gif"), bytImage)
    End Sub

    <TearDown>
    Public Sub CloseForm()
        frmClient.Close()
        Directory.Delete(strDir, True)
    End Sub

    Private Sub Click(ByVal tpPage As TabPage, ByVal btnButton As Button)
        frmClient.TabControl1.SelectedTab = tpPage
        btnButton.PerformClick()
    End Sub

    Private Sub AddClient(ByVal strAccount As String, ByVal strEnvelopeID As String)
        frmClient.tbAccount.Text = strAccount
        frmClient.tbEnvelopeID.Text = strEnvelopeID
        Click(frmClient.tpClientEntry, frmClient.btnAddClient)
    End Sub

    Private Sub FillNotary(ByVal strImage As String)
        frmClient.tbNotFirstName.Text = "Ann"
        frmClient.tbNotLastName.Text = "Lee"
        frmClient.tbNotDateOfBirth.Text = "1970-01-02"
        frmClient.tbNotSSN.Text = "123456789"
        frmClient.cbNotDriverLicenseState.Text = "TX"
        frmClient.tbNotDriverLicenseNo.Text = "D555"
        frmClient.tbNotStreetAddress.Text = "1 Main St"
        frmClient.cbNotTexasResident.Text = "Y"
        frmClient.tbNotApplicationImage.Text = strImage
    End Sub

    ' Writes a file of applications, one line for each last name, and returns its path.
    Private Function WriteUpload(ByVal strImage As String, ByVal ParamArray aryLastNames() As String) As String
        Dim strFile As String = Path.Combine(strDir, "apps.csv")
        Dim lstLines As New List(Of String)
        For Each strLastName As String In aryLastNames
            lstLines.Add("""Bo"",M,""" & strLastName & """,Jr,1970-01-02,123456789,OK,L77,Y,2 Elm,Austin,TX,78701,TRAVIS,Agency A,Surety S,N," & strImage)
        Next
        File.WriteAllLines(strFile, lstLines)
        Return strFile
    End Function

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

    <Test>
    Public Sub ClientAddShowsTheAccount()
        ' This goes through the form's own button, so the account lands in the form's own data
        ' objects, not in objClientData.
        AddClient("1234", "55")
        Assert.AreEqual("1234", frmClient.tbCurrentClient.Text)
    End Sub

    <Test>
    Public Sub ClientCarriesFieldsAndPaymentRules()
        frmClient.tbAccount.Text = "77"
        frmClient.tbEnvelopeID.Text = "9"
        frmClient.tbLastName.Text = "Doe"
        frmClient.cbStateCode.Text = "TX"
        frmClient.tbEMail.Text = "d@example.com"
        frmClient.cbCardType.SelectedIndex = 1
        frmClient.cbExpiryYear.Text = "2012"
        frmClient.cbExpiryMonth.Text = "soon"
        ' Expected PaymentType for each pass: indexes 0, 1 and 2 give 3, 4 and 5, and no selection
        ' also gives 5.
        Dim aryPaymentTypes As Integer() = {3, 4, 5, 5}
        For intIndex As Integer = 0 To 3
            ' Index 3 stands for no selection (-1).
            frmClient.cbPaymentType.SelectedIndex = If(intIndex = 3, -1, intIndex)
            ' AddClient is called once per pass and overwrites the whole client each time, so the
            ' checks after the loop see the values from the pass with no payment selection.
            objGuiServices.AddClient()
            Assert.AreEqual(aryPaymentTypes(intIndex), objClientData.Client.PaymentType)
        Next
        With objClientData.Client
            ' Card index 1 gives CardType 2, and the non-numeric month "soon" gives ExpireMonth 0
            ' instead of an error.
            Assert.AreEqual({77, 9, 2, 2012, 0}, {.ClientID, .EnvelopeID, .CardType, .ExpireYear, .ExpireMonth})
            Assert.AreEqual({"Doe", "TX", "d@example.com"}, {.LastName, .StateCode, .EMail})
        End With
        frmClient.cbCardType.SelectedIndex = -1
        objGuiServices.AddClient()
        ' With no card type selected, CardType falls back to 0.
        Assert.AreEqual(0, objClientData.Client.CardType)
    End Sub

    <Test>
    Public Sub ClientWithoutAccountStoresNothing()
        frmClient.tbEnvelopeID.Text = "9"
        ' An empty account fails to convert, so AddClient throws before it reaches
        ' clsClientDataExtension.AddClient; the flag stays False and CurrentClientID stays at the
        ' constructor's 0.
        Assert.Throws(Of InvalidCastException)(Sub() objGuiServices.AddClient())
        Assert.IsFalse(objClientData.ClientExists)
        Assert.AreEqual(0, objClientData.CurrentClientID)
    End Sub

    <Test>
    Public Sub ClearEmptiesTextAndComboBoxes()
        frmClient.tbAccount.Text = "1"
        frmClient.tbEMail.Text = "x"
        frmClient.cbRunMode.SelectedIndex = 1
        frmClient.cbStateCode.Text = "TX"
        Click(frmClient.tpClientEntry, frmClient.btnClearClient)
        ' Controls lists only the page's direct children, so boxes nested inside containers on
        ' this page are not checked; passing the control's name makes a failure say which box kept
        ' its text.
        For Each ctlControl As Control In frmClient.tpClientEntry.Controls
            If TypeOf ctlControl Is TextBox OrElse TypeOf ctlControl Is ComboBox Then
                Assert.AreEqual("", ctlControl.Text, ctlControl.Name)
            End If
        Next
    End Sub

    <Test>
    Public Sub NotaryAddPutsValuesInTheirPlaces()
        FillNotary(Path.Combine(strDir, "app.gif"))
        ' AddNotary returns the running count, so adding the same entry twice gives 1 and then 2.
        Assert.AreEqual(1, objGuiServices.AddNotary())
        Assert.AreEqual(2, objGuiServices.AddNotary())
        With objNotaryData.NotaryApplications(1)
            Assert.AreEqual({"1 Main St", "TX", "D555", "Y"}, {.ResidenceAddress, .DriverLicenseState, .DriverLicenseNumber, .TexasResidentIndicator})
            ' The image box holds a file path, and the application stores the Base64 of that
            ' file's bytes.
            Assert.AreEqual(Convert.ToBase64String(bytImage), .ApplicationImage)
            ' The second application gets ApplicationID 2, one more than its index.
            Assert.AreEqual(2, .ApplicationID)
        End With
    End Sub

    <Test>
    Public Sub NotaryWithBadInputAddsNothing()
        FillNotary(Path.Combine(strDir, "app.gif"))
        frmClient.tbNotDateOfBirth.Text = "not a date"
        ' An unparseable date must fail before anything is stored.
        Assert.Throws(Of InvalidCastException)(Sub() objGuiServices.AddNotary())
        FillNotary(Path.Combine(strDir, "missing.gif"))
        ' A path to a file that does not exist must also fail without storing anything, so the
        ' count stays 0 and the array is never created.
        Assert.Throws(Of FileNotFoundException)(Sub() objGuiServices.AddNotary())
        Assert.AreEqual(0, objNotaryData.NotaryCount)
        Assert.IsNull(objNotaryData.NotaryApplications)
    End Sub

    <Test>
    Public Sub UploadPutsEachFieldInItsPlace()
        Dim strFile As String = WriteUpload(Path.Combine(strDir, "app.gif"), "Ray", "Cruz")
        ' The same two-line file is uploaded twice, and the batch still holds 2 applications
        ' rather than 4, because each upload replaces the batch.
        objFileServices.UploadNotaries(strFile)
        objFileServices.UploadNotaries(strFile)
        Assert.AreEqual(2, objNotaryData.NotaryApplications.Length)
        Assert.AreEqual("2", frmClient.tbUploadedNotaries.Text)
        With objNotaryData.NotaryApplications(1)
            ' Fields 1 to 4 and 7 to 17 of each WriteUpload line land in these members; field 5 is
            ' the date, field 6 the SSN, and field 18 the image.
            Assert.AreEqual({"Bo", "M", "Cruz", "Jr", "OK", "L77"}, {.FirstName, .MiddleName, .LastName, .NameSuffix, .DriverLicenseState, .DriverLicenseNumber})
            Assert.AreEqual({"2 Elm", "Austin", "TX", "78701", "TRAVIS"}, {.ResidenceAddress, .ResidenceCity, .ResidenceStateCode, .ResidencePostalCode, .ResidenceCounty})
            Assert.AreEqual({"Agency A", "Surety S", "Y", "N"}, {.AgencyName, .SuretyCompany, .TexasResidentIndicator, .FelonyConvictionIndicator})
            Assert.AreEqual({New Date(1970, 1, 2), 123456789, 2}, {.DateOfBirth, .SocialSecurityNumber, .ApplicationID})
            Assert.AreEqual(Convert.ToBase64String(bytImage), .ApplicationImage)
        End With
    End Sub

    <Test>
    Public Sub UploadBase64OptionTakesTheFieldAsItStands()
        ' With RadioButton2 checked, the last field is stored as Base64 text as it stands instead
        ' of being read as a file path.
        frmClient.RadioButton2.Checked = True
        objFileServices.UploadNotaries(WriteUpload("R0lGODlh", "Ray"))
        Assert.AreEqual("R0lGODlh", objNotaryData.NotaryApplications(0).ApplicationImage)
    End Sub

    <Test>
    Public Sub UploadOfMissingFileShowsErrorAndEmptiesBatch()
        Dim strFile As String = WriteUpload(Path.Combine(strDir, "app.gif"), "Ray")
        objFileServices.UploadNotaries(strFile)
        ' The file is released after an upload that finishes and after one that fails on a line.
        File.WriteAllText(strFile, "short,line")
        objFileServices.UploadNotaries(strFile)
        ' This overwrite would fail if the failed upload had left the file open.
        File.WriteAllText(strFile, "")
        objFileServices.UploadNotaries(Path.Combine(strDir, "none.csv"))
        ' A missing file is reported by putting its name in the form's caption.
        StringAssert.Contains("none.csv", frmClient.Text)
        ' After the failed upload the batch is an empty array rather than Nothing; Length on
        ' Nothing would throw here.
        Assert.AreEqual(0, objNotaryData.NotaryApplications.Length)
        Assert.AreEqual(0, objNotaryData.NotaryCount)
    End Sub

    <Test>
    Public Sub SwitchingTabsRefreshesClientAndCounts()
        AddClient("42", "1")
        frmClient.tbUploadFileName.Text = WriteUpload(Path.Combine(strDir, "app.gif"), "Ray", "Cruz")
        Click(frmClient.tpFileUpload, frmClient.btnFileUpload)
        ' The box is blanked so the later check proves that switching tabs fills it again from the
        ' stored client.
        frmClient.tbCurrentClient.Text = ""
        frmClient.TabControl1.SelectedTab = frmClient.tpNotaryEntry
        Assert.AreEqual("2", frmClient.tbNotaryCount.Text)
        frmClient.TabControl1.SelectedTab = frmClient.tpClientEntry
        Assert.AreEqual("42", frmClient.tbCurrentClient.Text)
    End Sub

    <Test>
    Public Sub SendShowsTheServiceReply()
        AddClient("1234", "55")
        FillNotary(Path.Combine(strDir, "app.gif"))
        Click(frmClient.tpNotaryEntry, frmClient.btnAddNotary)
        Click(frmClient.tpEnvelopeTransmission, frmClient.btnSend)
        Assert.AreEqual("Client 1234, envelope 55: 1 application(s) queued; ApplicationID 1, LastName Lee, image 10 bytes", frmClient.tbResponse.Text)
    End Sub

    <Test>
    Public Sub SendShowsTheFaultDetails()
        frmClient.RadioButton2.Checked = True
        frmClient.tbUploadFileName.Text = WriteUpload("not*base64", "Ray")
        Click(frmClient.tpFileUpload, frmClient.btnFileUpload)
        Click(frmClient.tpEnvelopeTransmission, frmClient.btnSend)
        ' The form numbers each message of the failure and puts a CrLf between them, so at least
        ' two messages must appear.
        StringAssert.StartsWith("Message 1: ", frmClient.tbResponse.Text)
        StringAssert.Contains("application 1 is not Base64", frmClient.tbResponse.Text)
        StringAssert.Contains(vbCrLf & "Message 2: ", frmClient.tbResponse.Text)
    End Sub

End Class
