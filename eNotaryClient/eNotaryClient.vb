' Moves notary and client data between the form, text files and the eNotaryOld service objects.
' clsFileServices reads a comma-separated file line by line into the shared clsNotaryDataExtension
' and turns image files into Base64 text. clsGuiServices reads form controls into the client and
' notary data objects, clears tab pages, shows file pickers and sends the batch. Both classes hold
' the same form and notary data object, and clsGuiServices calls ToBase64 on the clsFileServices
' it is given. The client and the notaries must be added before SendEnvelope, which sends whatever
' the two data objects hold at that moment.
Imports eNotaryClient.eNotaryOld
Imports System.IO

Public Class clsFileServices
    ''' <summary>
    ''' Used to show the running count and any error message, and to read RadioButton2 when deciding
    ''' how to treat the image field.
    ''' </summary>
    Private frmeNotaryClient As frmeNotaryClient
    Private objNotaryDataExtension As clsNotaryDataExtension

    ' Constructor that takes a frmeNotaryClient and a Data object as arguments.
    Public Sub New(ByRef frmNC As frmeNotaryClient, ByVal objNDE As clsNotaryDataExtension)
        frmeNotaryClient = frmNC
        objNotaryDataExtension = objNDE
    End Sub


    ''' <summary>
    ''' Each upload replaces the batch, then adds one application per line and updates the count box
    ''' after each line.
    ''' </summary>
    Public Sub UploadNotaries(ByVal strFileName As String)
        Dim objNotary() As eNotaryOld.clsNotary 'array to store the notary data
        Dim strFileLine As String
        Dim objAppStream As StreamReader = Nothing

        Cursor.Current = Cursors.WaitCursor
        Try
            ' An upper bound of -1 gives an empty array, so notaries added by earlier uploads or
            ' by hand are dropped from the batch.
            ReDim objNotary(-1)
            objNotaryDataExtension.NotaryApplications = objNotary
            objNotaryDataExtension.NotaryCount = 0

            'Initialize the stream from the file
            objAppStream = New StreamReader(strFileName)
            strFileLine = objAppStream.ReadLine
            ' A string compared with Nothing is compared with the empty string, so the loop ends
            ' at end of file or at the first blank line, and lines after a blank line are not
            ' read.
            Do While strFileLine <> Nothing
                AddApplication(strFileLine)

                frmeNotaryClient.tbUploadedNotaries.Text = objNotaryDataExtension.NotaryCount.ToString
                strFileLine = objAppStream.ReadLine
            Loop
        Catch Ex As Exception
            ' Any failure, such as a missing file, a short line or a bad date, ends the upload.
            ' Applications added before it stay in the batch.
            'Write the error message to the title bar
            frmeNotaryClient.Text = Ex.Message

        Finally
            ' Closing the reader releases the file, whether the upload finished or failed.
            If Not objAppStream Is Nothing Then objAppStream.Close()
        End Try
        ' Reached on success and on failure, because the Catch handles every exception.
        Cursor.Current = Cursors.Default
    End Sub

    'Splits one line of the file and adds it as a notary application
    Private Function AddApplication(ByVal strNotaryData As String) As Boolean
        Dim strB64AppImage, strAppImageName, strDriversLicenseState As String
        Dim dateDOB As Date
        Dim strDriversLicenseNo As String
        Dim intSSAN As Integer
        Dim strSuffix As String
        Dim strLastName As String
        Dim strResidenceAddress As String
        Dim strFelonyConviction As String
        Dim strResidenceCounty As String
        Dim strResidencePostalCode As String
        Dim strResidenceStateCode As String
        Dim strResidenceCity As String
        Dim strAgencyName As String
        Dim strSurety As String
        Dim strTexasResident As String
        Dim strFirstName As String
        Dim strMiddleName As String
        Dim words() As String

        words = Split(strNotaryData, ",")

        strFirstName = Trim(Replace(words(0), """", " ")) 'the " is replaced with a space and the name retrieved and Trimmed.
        strMiddleName = Trim(Replace(words(1), """", " "))
        strLastName = Trim(Replace(words(2), """", " "))
        strSuffix = Trim(Replace(words(3), """", " "))
        ' CDate parses with the current culture, so the same date text can be read differently on
        ' other machines, or rejected.
        dateDOB = CDate(Trim(Replace(words(4), """", " ")))
        ' Quotes are not removed from this field, so it must be a bare whole number within Integer
        ' range. Any other value throws and stops the upload.
        intSSAN = CInt(words(5))
        strDriversLicenseState = Trim(Replace(words(6), """", " "))
        strDriversLicenseNo = Trim(Replace(words(7), """", " "))
        strTexasResident = Trim(Replace(words(8), """", " "))
        strResidenceAddress = Trim(Replace(words(9), """", " "))
        strResidenceCity = Trim(Replace(words(10), """", " "))
        strResidenceStateCode = Trim(Replace(words(11), """", " "))
        strResidencePostalCode = Trim(Replace(words(12), """", " "))
        strResidenceCounty = Trim(Replace(words(13), """", " "))
        strAgencyName = Trim(Replace(words(14), """", " "))
        strSurety = Trim(Replace(words(15), """", " "))
        strFelonyConviction = Trim(Replace(words(16), """", " "))
        strAppImageName = Trim(Replace(words(17), """", " "))

        ' Field 17 is the Base64 image itself when RadioButton2 is checked, else a path to an image
        ' file. The image is read and encoded before the notary is added, so a missing image adds
        ' nothing for this line.
        If frmeNotaryClient.RadioButton2.Checked Then
            ' No file is read in this case, so field 17 must already be valid Base64 text.
            strB64AppImage = strAppImageName
        Else
            strB64AppImage = ToBase64(strAppImageName)
        End If


        objNotaryDataExtension.AddNotary(strFirstName, strMiddleName, strLastName, strSuffix, dateDOB, intSSAN, _
                    strDriversLicenseState, strDriversLicenseNo, _
                    strResidenceAddress, strResidenceCity, strResidenceStateCode, strResidencePostalCode, strResidenceCounty, _
                    strAgencyName, strSurety, strTexasResident, strFelonyConviction, strB64AppImage)
        ' Always True when reached, since every failure throws before this point; UploadNotaries
        ' does not look at the result.
        AddApplication = True

    End Function

    ''' <summary>
    ''' Loads the whole file into memory and encodes it, so a 300-byte file gives 400 characters (4
    ''' for every 3 bytes). A missing or empty path throws here, before the caller adds anything. A
    ''' file longer than the Integer range overflows in CInt.
    ''' </summary>
    Public Function ToBase64(ByRef strFileName As String) As String
        Dim intFileLength As Integer
        Dim bytArray() As Byte

        ' Get the length of the file.
        intFileLength = CInt(FileLen(strFileName))
        ReDim bytArray(intFileLength - 1)
        bytArray = My.Computer.FileSystem.ReadAllBytes(strFileName)
        ToBase64 = Convert.ToBase64String(bytArray)

    End Function
End Class

Public Class clsGuiServices


#Region " Class Level Declarations "

    Private frmeNotaryClient As frmeNotaryClient
    Private objClientDataExtension As clsClientDataExtension
    Private objNotaryDataExtension As clsNotaryDataExtension
    Private objFileServices As clsFileServices

#End Region

    ' Constructor that takes a frmeNotaryClient, two Data objects and the file services as arguments.
    Public Sub New(ByRef frmNC As frmeNotaryClient, _
                    ByRef objCDE As clsClientDataExtension, _
                    ByRef objNDE As clsNotaryDataExtension, _
                    ByRef objFS As clsFileServices)
        frmeNotaryClient = frmNC
        objClientDataExtension = objCDE
        objNotaryDataExtension = objNDE
        objFileServices = objFS
    End Sub

    ''' <summary>
    ''' Only direct children of the page are visited, so boxes inside panels or group boxes keep
    ''' their text. The type-name pattern also matches classes such as RichTextBox and
    ''' MaskedTextBox.
    ''' </summary>
    Public Sub ClearData(ByRef tp As TabPage)
        ' Written to Clear the data entered on any tab page 
        Dim intCounter, intLastControl As Integer

        intLastControl = tp.Controls.Count
        For intCounter = 0 To intLastControl - 1 Step 1
            If tp.Controls(intCounter).GetType().ToString Like "*TextBox" Then
                tp.Controls(intCounter).Text = ""
            End If
            If tp.Controls(intCounter).GetType().ToString Like "*ComboBox" Then
                Dim curBox As ComboBox = CType(tp.Controls(intCounter), ComboBox)
                curBox.ResetText()
            End If
        Next

    End Sub

    ''' <summary>
    ''' The chosen path goes into tbNotApplicationImage, which AddNotary later reads and encodes;
    ''' cancelling leaves the box as it was.
    ''' </summary>
    Public Sub FindApplicationImage()
        ' Displays an OpenFileDialog so the user can select a Image File

        Dim openFileDialog1 As New OpenFileDialog()
        openFileDialog1.Reset()
        openFileDialog1.Title = "Application Image Location"
        openFileDialog1.InitialDirectory = "C:\NOTARY\ElectronicBonds\TestData"
        openFileDialog1.Filter = "Image Files(*.BMP;*.JPG;*.GIF)|*.BMP;*.JPG;*.GIF|All files (*.*)|*.*"
        openFileDialog1.FilterIndex = 1
        If (openFileDialog1.ShowDialog() = DialogResult.OK) Then

            frmeNotaryClient.tbNotApplicationImage.Text = openFileDialog1.FileName

        End If

    End Sub
    ''' <summary>
    ''' On cancel the box keeps its old text; on an error the box shows the error message instead of
    ''' a path.
    ''' </summary>
    Public Sub FindApplicationFile()
        ' Displays an OpenFileDialog so the user can select a Text File
        Dim openFileDialog1 As New OpenFileDialog()
        Try
            openFileDialog1.Title = "Application File Location"
            openFileDialog1.InitialDirectory = "C:\NOTARY\ElectronicBonds\TestData"
            openFileDialog1.Filter = "Text Files(*.txt;*.csv)|*.txt;*.csv|All files (*.*)|*.*"
            openFileDialog1.FilterIndex = 1
            openFileDialog1.RestoreDirectory = True

            If (openFileDialog1.ShowDialog() = DialogResult.OK) Then
                frmeNotaryClient.tbUploadFileName.Text = openFileDialog1.FileName
            End If
        Catch ex As Exception
                frmeNotaryClient.tbUploadFileName.Text = ex.Message
        End Try

    End Sub

    ''' <summary>
    ''' tbAccount and tbEnvelopeID must hold whole numbers, or CType throws. Nothing here catches
    ''' that, and no client is stored.
    ''' </summary>
    Public Sub AddClient()

        ' Grabs all the data from the form to add a Client

        Dim intAccount As Integer
        Dim strPassword As String
        Dim intPaytype As Integer
        Dim intEnvelopeID As Integer
        Dim strRunMode As String
        Dim strBusinessName As String
        Dim strFirstName As String
        Dim strMiddleName As String
        Dim strLastName As String
        Dim strSuffix As String
        Dim strAddress1 As String
        Dim strAddress2 As String
        Dim strCity As String
        Dim strStateCode As String
        Dim strPostalCode As String
        Dim strPostalCodeExtension As String
        Dim strCountry As String
        Dim strPhoneNumber As String
        Dim strPhoneExtension As String
        Dim strFax As String
        Dim strEMail As String
        Dim intPaymentTypeIndex As Integer
        Dim intCardTypeIndex As Integer
        Dim intCardType As Integer
        Dim strCardNum As String
        Dim intExpYr As Integer
        Dim intExpMo As Integer


        intAccount = CType(frmeNotaryClient.tbAccount.Text, Integer)
        strPassword = frmeNotaryClient.tbPassword.Text

        'Payment: Need to make sure that they choose one of the  2 options or use default
        intPaymentTypeIndex = frmeNotaryClient.cbPaymentType.SelectedIndex 
        ' Index 0 maps to 3 and index 1 maps to 4. Any other index maps to 5, including -1 when
        ' nothing is selected.
        If intPaymentTypeIndex = 0 Then 
            intPaytype = 3 
        ElseIf intPaymentTypeIndex = 1 Then 
            intPaytype = 4 
        Else 
            intPaytype = 5
        End If

        intCardTypeIndex = frmeNotaryClient.cbCardType.SelectedIndex
        ' Index 2 gives 3, and no selection (-1) gives 0.
        intCardType = intCardTypeIndex + 1 'Convert to Others value
        strCardNum = frmeNotaryClient.tbCardNumber.Text
        'Check if ComboBox text is numeric
        If IsNumeric(frmeNotaryClient.cbExpiryYear.Text) Then
            intExpYr = CInt(frmeNotaryClient.cbExpiryYear.Text)
        Else
            intExpYr = 0
        End If
        If IsNumeric(frmeNotaryClient.cbExpiryMonth.Text) Then
            intExpMo = CInt(frmeNotaryClient.cbExpiryMonth.Text)
        Else
            intExpMo = 0
        End If

        intEnvelopeID = CType(frmeNotaryClient.tbEnvelopeID.Text, Integer)
        strRunMode = frmeNotaryClient.cbRunMode.Text
        strBusinessName = frmeNotaryClient.tbBusinessName.Text
        strFirstName = frmeNotaryClient.tbFirstName.Text
        strMiddleName = frmeNotaryClient.tbMiddleName.Text
        strLastName = frmeNotaryClient.tbLastName.Text
        strSuffix = frmeNotaryClient.tbNameSuffix.Text
        strAddress1 = frmeNotaryClient.tbAddressLine1.Text
        strAddress2 = frmeNotaryClient.tbAddressLine2.Text
        strCity = frmeNotaryClient.tbCity.Text
        strStateCode = frmeNotaryClient.cbStateCode.Text
        strPostalCode = frmeNotaryClient.tbPostalCode.Text
        strPostalCodeExtension = frmeNotaryClient.tbPostalCodeExtension.Text
        strCountry = frmeNotaryClient.tbCountry.Text
        strPhoneNumber = frmeNotaryClient.tbPhoneNumber.Text
        strPhoneExtension = frmeNotaryClient.tbPhoneExtension.Text
        strFax = frmeNotaryClient.tbFaxNumber.Text
        strEMail = frmeNotaryClient.tbEMail.Text

        objClientDataExtension.AddClient(intAccount, strPassword, intPaytype, intCardType, _
                            strCardNum, intExpYr, intExpMo, intEnvelopeID, strRunMode, strBusinessName, _
                            strFirstName, strMiddleName, strLastName, strSuffix, strAddress1, strAddress2, _
                            strCity, strStateCode, strPostalCode, strPostalCodeExtension, strCountry, _
                            strPhoneNumber, strPhoneExtension, strFax, strEMail)

    End Sub
    ''' <summary>
    ''' Returns whatever objNotaryDataExtension.AddNotary returns. A bad date, a bad SSN or a
    ''' missing image path throws before that call, so nothing is added for this form.
    ''' </summary>
    Public Function AddNotary() As Integer

        ' Grabs all the data from the form to add a Notary
        Dim strFirstName As String
        Dim strMiddleName As String
        Dim strLastName As String
        Dim strSuffix As String
        Dim dateDOB As Date
        Dim intSSAN As Integer
        Dim strDriversLicenseState As String
        Dim strDriversLicenseNo As String
        Dim strStreetAddress As String
        Dim strCity As String
        Dim strStateCode As String
        Dim strZipCode As String
        Dim strCounty As String
        Dim strAgency As String
        Dim strSurety As String
        Dim strTexasResident As String
        Dim strFelonyConviction As String
        Dim strApplicationImage As String
        Dim strB64AppImage As String

        strFirstName = frmeNotaryClient.tbNotFirstName.Text
        strMiddleName = frmeNotaryClient.tbNotMiddleName.Text
        strLastName = frmeNotaryClient.tbNotLastName.Text
        strSuffix = frmeNotaryClient.tbNotNameSuffix.Text
        dateDOB = CDate(frmeNotaryClient.tbNotDateOfBirth.Text)
        intSSAN = CInt(frmeNotaryClient.tbNotSSN.Text)
        strDriversLicenseState = frmeNotaryClient.cbNotDriverLicenseState.Text
        strDriversLicenseNo = frmeNotaryClient.tbNotDriverLicenseNo.Text
        strStreetAddress = frmeNotaryClient.tbNotStreetAddress.Text
        strCity = frmeNotaryClient.tbNotCity.Text
        strStateCode = frmeNotaryClient.cbNotStateCode.Text
        strZipCode = frmeNotaryClient.tbNotZipCode.Text
        strCounty = frmeNotaryClient.cbNotCounty.Text
        strAgency = frmeNotaryClient.tbNotAgency.Text
        strSurety = frmeNotaryClient.tbNotSuretyCompany.Text
        strTexasResident = frmeNotaryClient.cbNotTexasResident.Text
        strFelonyConviction = frmeNotaryClient.cbNotFelonyConviction.Text
        strApplicationImage = frmeNotaryClient.tbNotApplicationImage.Text
        strB64AppImage = objFileServices.ToBase64(strApplicationImage)

        AddNotary = objNotaryDataExtension.AddNotary(strFirstName, strMiddleName, strLastName, strSuffix, dateDOB, intSSAN, _
                    strDriversLicenseState, strDriversLicenseNo, strStreetAddress, _
                    strCity, strStateCode, strZipCode, strCounty, _
                    strAgency, strSurety, strTexasResident, strFelonyConviction, strB64AppImage)

    End Function


    ''' <summary>
    ''' Wraps the current client and notary list in new eNotaryOld data objects and queues them
    ''' through eNotaryPassThrough. The service's reply, or details of the error, end up in
    ''' tbResponse.
    ''' </summary>
    Public Sub SendEnvelope()
        ' Creates and sends an Envelope based on the specific ClientData and the NotaryData

        Dim objClientData As eNotaryOld.clsClientData
        Dim objNotaryData As eNotaryOld.clsNotaryData
        Dim objPassThrough As eNotaryOld.eNotaryPassThrough
        Dim strResponse As String
        objPassThrough = New eNotaryOld.eNotaryPassThrough

        objClientData = New eNotaryOld.clsClientData
        objNotaryData = New eNotaryOld.clsNotaryData
        strResponse = "OK"

        Cursor.Current = Cursors.WaitCursor

        ' Takes the client and notary array held at this moment; later edits to the form are not
        ' picked up until the next call.
        objClientData.Client = objClientDataExtension.Client
        objNotaryData.NotaryApplications = objNotaryDataExtension.NotaryApplications
        Try
            strResponse = objPassThrough.QueueApplications(objClientData, objNotaryData)

        Catch ex As Exception
            ' Reading InnerException throws when the exception has none, and the same happens if
            ' its TargetSite is Nothing. The inner Catch then reports the outer message together
            ' with the second error's message.
            Try
                strResponse = "Message: " & ex.InnerException.Message
                strResponse = strResponse & vbCrLf & "Exception Type: " & _
                ex.InnerException.GetType().FullName
                strResponse = strResponse & vbCrLf & "Source: " & _
                ex.InnerException.Source
                strResponse = strResponse & vbCrLf & "StackTrace: " & _
                ex.InnerException.StackTrace
                strResponse = strResponse & vbCrLf & "TargetSite: " & _
                ex.InnerException.TargetSite.ToString()

            Catch ex2 As Exception

                strResponse = "Message 1: " & ex.Message
                strResponse = strResponse & vbCrLf & "Message 2: " & ex2.Message

            End Try
        Finally
            ' Runs on both paths, so the box shows either the service's reply or the built-up
            ' error text.
            frmeNotaryClient.tbResponse.Text = strResponse
        End Try

        objClientData = Nothing
        objNotaryData = Nothing

        ' Also runs after a failed send, because both exception paths are handled above.
        Cursor.Current = Cursors.Default
    End Sub


End Class
