<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmeNotaryClient
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmeNotaryClient))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tpClientEntry = New System.Windows.Forms.TabPage
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.tbCurrentClient = New System.Windows.Forms.TextBox
        Me.cbStateCode = New System.Windows.Forms.ComboBox
        Me.cbExpiryYear = New System.Windows.Forms.ComboBox
        Me.cbExpiryMonth = New System.Windows.Forms.ComboBox
        Me.cbRunMode = New System.Windows.Forms.ComboBox
        Me.cbCardType = New System.Windows.Forms.ComboBox
        Me.cbPaymentType = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.tbEnvelopeID = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.tbEMail = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.tbPostalCodeExtension = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.tbCountry = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.tbPhoneNumber = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.tbPhoneExtension = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.tbFaxNumber = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.tbAddressLine1 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.tbAddressLine2 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.tbCity = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.tbPostalCode = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.tbBusinessName = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.tbFirstName = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.tbMiddleName = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.tbLastName = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.tbNameSuffix = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.tbPassword = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.tbCardNumber = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.tbAccount = New System.Windows.Forms.TextBox
        Me.btnAddClient = New System.Windows.Forms.Button
        Me.btnClearClient = New System.Windows.Forms.Button
        Me.tpNotaryEntry = New System.Windows.Forms.TabPage
        Me.Label44 = New System.Windows.Forms.Label
        Me.tbNotaryCount = New System.Windows.Forms.TextBox
        Me.cbNotDriverLicenseState = New System.Windows.Forms.ComboBox
        Me.cbNotTexasResident = New System.Windows.Forms.ComboBox
        Me.cbNotFelonyConviction = New System.Windows.Forms.ComboBox
        Me.cbNotStateCode = New System.Windows.Forms.ComboBox
        Me.cbNotCounty = New System.Windows.Forms.ComboBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.tbNotMiddleName = New System.Windows.Forms.TextBox
        Me.tbNotLastName = New System.Windows.Forms.TextBox
        Me.tbNotNameSuffix = New System.Windows.Forms.TextBox
        Me.tbNotDateOfBirth = New System.Windows.Forms.TextBox
        Me.tbNotSSN = New System.Windows.Forms.TextBox
        Me.tbNotDriverLicenseNo = New System.Windows.Forms.TextBox
        Me.tbNotStreetAddress = New System.Windows.Forms.TextBox
        Me.tbNotCity = New System.Windows.Forms.TextBox
        Me.tbNotAgency = New System.Windows.Forms.TextBox
        Me.tbNotSuretyCompany = New System.Windows.Forms.TextBox
        Me.tbNotZipCode = New System.Windows.Forms.TextBox
        Me.tbNotFirstName = New System.Windows.Forms.TextBox
        Me.tbNotApplicationImage = New System.Windows.Forms.TextBox
        Me.btnNotaryBrowse = New System.Windows.Forms.Button
        Me.btnAddNotary = New System.Windows.Forms.Button
        Me.btnClearNotary = New System.Windows.Forms.Button
        Me.tpFileUpload = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Label47 = New System.Windows.Forms.Label
        Me.tbUploadedNotaries = New System.Windows.Forms.TextBox
        Me.tbUploadFileName = New System.Windows.Forms.TextBox
        Me.btnFileUpload = New System.Windows.Forms.Button
        Me.btnFileBrowse = New System.Windows.Forms.Button
        Me.tpEnvelopeTransmission = New System.Windows.Forms.TabPage
        Me.btnClearResponse = New System.Windows.Forms.Button
        Me.tbResponse = New System.Windows.Forms.TextBox
        Me.btnSend = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.tpClientEntry.SuspendLayout()
        Me.tpNotaryEntry.SuspendLayout()
        Me.tpFileUpload.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tpEnvelopeTransmission.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tpClientEntry)
        Me.TabControl1.Controls.Add(Me.tpNotaryEntry)
        Me.TabControl1.Controls.Add(Me.tpFileUpload)
        Me.TabControl1.Controls.Add(Me.tpEnvelopeTransmission)
        Me.TabControl1.Location = New System.Drawing.Point(17, 19)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(893, 453)
        Me.TabControl1.TabIndex = 0
        '
        'tpClientEntry
        '
        Me.tpClientEntry.Controls.Add(Me.Label46)
        Me.tpClientEntry.Controls.Add(Me.Label45)
        Me.tpClientEntry.Controls.Add(Me.tbCurrentClient)
        Me.tpClientEntry.Controls.Add(Me.cbStateCode)
        Me.tpClientEntry.Controls.Add(Me.cbExpiryYear)
        Me.tpClientEntry.Controls.Add(Me.cbExpiryMonth)
        Me.tpClientEntry.Controls.Add(Me.cbRunMode)
        Me.tpClientEntry.Controls.Add(Me.cbCardType)
        Me.tpClientEntry.Controls.Add(Me.cbPaymentType)
        Me.tpClientEntry.Controls.Add(Me.Label24)
        Me.tpClientEntry.Controls.Add(Me.tbEnvelopeID)
        Me.tpClientEntry.Controls.Add(Me.Label39)
        Me.tpClientEntry.Controls.Add(Me.tbEMail)
        Me.tpClientEntry.Controls.Add(Me.Label2)
        Me.tpClientEntry.Controls.Add(Me.tbPostalCodeExtension)
        Me.tpClientEntry.Controls.Add(Me.Label9)
        Me.tpClientEntry.Controls.Add(Me.tbCountry)
        Me.tpClientEntry.Controls.Add(Me.Label10)
        Me.tpClientEntry.Controls.Add(Me.tbPhoneNumber)
        Me.tpClientEntry.Controls.Add(Me.Label11)
        Me.tpClientEntry.Controls.Add(Me.tbPhoneExtension)
        Me.tpClientEntry.Controls.Add(Me.Label12)
        Me.tpClientEntry.Controls.Add(Me.tbFaxNumber)
        Me.tpClientEntry.Controls.Add(Me.Label19)
        Me.tpClientEntry.Controls.Add(Me.tbAddressLine1)
        Me.tpClientEntry.Controls.Add(Me.Label20)
        Me.tpClientEntry.Controls.Add(Me.tbAddressLine2)
        Me.tpClientEntry.Controls.Add(Me.Label21)
        Me.tpClientEntry.Controls.Add(Me.tbCity)
        Me.tpClientEntry.Controls.Add(Me.Label22)
        Me.tpClientEntry.Controls.Add(Me.Label23)
        Me.tpClientEntry.Controls.Add(Me.tbPostalCode)
        Me.tpClientEntry.Controls.Add(Me.Label14)
        Me.tpClientEntry.Controls.Add(Me.tbBusinessName)
        Me.tpClientEntry.Controls.Add(Me.Label15)
        Me.tpClientEntry.Controls.Add(Me.tbFirstName)
        Me.tpClientEntry.Controls.Add(Me.Label16)
        Me.tpClientEntry.Controls.Add(Me.tbMiddleName)
        Me.tpClientEntry.Controls.Add(Me.Label17)
        Me.tpClientEntry.Controls.Add(Me.tbLastName)
        Me.tpClientEntry.Controls.Add(Me.Label18)
        Me.tpClientEntry.Controls.Add(Me.tbNameSuffix)
        Me.tpClientEntry.Controls.Add(Me.Label13)
        Me.tpClientEntry.Controls.Add(Me.Label8)
        Me.tpClientEntry.Controls.Add(Me.tbPassword)
        Me.tpClientEntry.Controls.Add(Me.Label7)
        Me.tpClientEntry.Controls.Add(Me.Label6)
        Me.tpClientEntry.Controls.Add(Me.Label5)
        Me.tpClientEntry.Controls.Add(Me.tbCardNumber)
        Me.tpClientEntry.Controls.Add(Me.Label4)
        Me.tpClientEntry.Controls.Add(Me.Label3)
        Me.tpClientEntry.Controls.Add(Me.Label1)
        Me.tpClientEntry.Controls.Add(Me.tbAccount)
        Me.tpClientEntry.Controls.Add(Me.btnAddClient)
        Me.tpClientEntry.Controls.Add(Me.btnClearClient)
        Me.tpClientEntry.Location = New System.Drawing.Point(4, 22)
        Me.tpClientEntry.Name = "tpClientEntry"
        Me.tpClientEntry.Padding = New System.Windows.Forms.Padding(3)
        Me.tpClientEntry.Size = New System.Drawing.Size(885, 427)
        Me.tpClientEntry.TabIndex = 0
        Me.tpClientEntry.Text = "Client Entry"
        Me.tpClientEntry.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(131, 369)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(70, 13)
        Me.Label46.TabIndex = 71
        Me.Label46.Text = "Current Client"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(100, 370)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(0, 13)
        Me.Label45.TabIndex = 70
        '
        'tbCurrentClient
        '
        Me.tbCurrentClient.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbCurrentClient.Enabled = False
        Me.tbCurrentClient.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbCurrentClient.Location = New System.Drawing.Point(211, 363)
        Me.tbCurrentClient.Name = "tbCurrentClient"
        Me.tbCurrentClient.Size = New System.Drawing.Size(155, 25)
        Me.tbCurrentClient.TabIndex = 69
        Me.tbCurrentClient.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbStateCode
        '
        Me.cbStateCode.FormattingEnabled = True
        Me.cbStateCode.Items.AddRange(New Object() {"AK", "AL", "AR", "AS", "AZ", "CA", "CO", "CT", "DC", "DE", "FL", "FM", "GA", "GU", "HI", "IA", "ID", "IL", "IN", "KS", "KY", "LA", "MA", "MD", "ME", "MH", "MI", "MN", "MO", "MP", "MS", "MT", "NC", "ND", "NE", "NH", "NJ", "NM", "NV", "NY", "OH", "OK", "OR", "PA", "PR", "RI", "SC", "SD", "TN", "TX", "UT", "VA", "VI", "VT", "WA", "WI", "WV", "WY"})
        Me.cbStateCode.Location = New System.Drawing.Point(278, 238)
        Me.cbStateCode.Name = "cbStateCode"
        Me.cbStateCode.Size = New System.Drawing.Size(47, 21)
        Me.cbStateCode.TabIndex = 17
        '
        'cbExpiryYear
        '
        Me.cbExpiryYear.FormattingEnabled = True
        Me.cbExpiryYear.Items.AddRange(New Object() {"2007", "2008", "2009", "2010", "2011", "2012", "2013", "2014", "2015"})
        Me.cbExpiryYear.Location = New System.Drawing.Point(513, 91)
        Me.cbExpiryYear.Name = "cbExpiryYear"
        Me.cbExpiryYear.Size = New System.Drawing.Size(79, 21)
        Me.cbExpiryYear.TabIndex = 8
        '
        'cbExpiryMonth
        '
        Me.cbExpiryMonth.FormattingEnabled = True
        Me.cbExpiryMonth.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12"})
        Me.cbExpiryMonth.Location = New System.Drawing.Point(378, 91)
        Me.cbExpiryMonth.Name = "cbExpiryMonth"
        Me.cbExpiryMonth.Size = New System.Drawing.Size(58, 21)
        Me.cbExpiryMonth.TabIndex = 7
        '
        'cbRunMode
        '
        Me.cbRunMode.FormattingEnabled = True
        Me.cbRunMode.Items.AddRange(New Object() {"Production", "Test"})
        Me.cbRunMode.Location = New System.Drawing.Point(634, 32)
        Me.cbRunMode.Name = "cbRunMode"
        Me.cbRunMode.Size = New System.Drawing.Size(121, 21)
        Me.cbRunMode.TabIndex = 3
        '
        'cbCardType
        '
        Me.cbCardType.FormattingEnabled = True
        Me.cbCardType.Items.AddRange(New Object() {"Master Card", "Visa", "Discover"})
        Me.cbCardType.Location = New System.Drawing.Point(326, 61)
        Me.cbCardType.Name = "cbCardType"
        Me.cbCardType.Size = New System.Drawing.Size(121, 21)
        Me.cbCardType.TabIndex = 5
        '
        'cbPaymentType
        '
        Me.cbPaymentType.FormattingEnabled = True
        Me.cbPaymentType.Items.AddRange(New Object() {"Credit Card", "DorleLin", "Client Account"})
        Me.cbPaymentType.Location = New System.Drawing.Point(99, 61)
        Me.cbPaymentType.Name = "cbPaymentType"
        Me.cbPaymentType.Size = New System.Drawing.Size(121, 21)
        Me.cbPaymentType.TabIndex = 4
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(388, 36)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(66, 13)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "Envelope ID"
        '
        'tbEnvelopeID
        '
        Me.tbEnvelopeID.Location = New System.Drawing.Point(459, 32)
        Me.tbEnvelopeID.Name = "tbEnvelopeID"
        Me.tbEnvelopeID.Size = New System.Drawing.Size(100, 20)
        Me.tbEnvelopeID.TabIndex = 2
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(551, 269)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(33, 13)
        Me.Label39.TabIndex = 68
        Me.Label39.Text = "EMail"
        '
        'tbEMail
        '
        Me.tbEMail.Location = New System.Drawing.Point(594, 265)
        Me.tbEMail.Name = "tbEMail"
        Me.tbEMail.Size = New System.Drawing.Size(186, 20)
        Me.tbEMail.TabIndex = 24
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(485, 242)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(12, 13)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "–"
        '
        'tbPostalCodeExtension
        '
        Me.tbPostalCodeExtension.Location = New System.Drawing.Point(500, 238)
        Me.tbPostalCodeExtension.Name = "tbPostalCodeExtension"
        Me.tbPostalCodeExtension.Size = New System.Drawing.Size(64, 20)
        Me.tbPostalCodeExtension.TabIndex = 19
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(597, 242)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(43, 13)
        Me.Label9.TabIndex = 56
        Me.Label9.Text = "Country"
        '
        'tbCountry
        '
        Me.tbCountry.Location = New System.Drawing.Point(642, 238)
        Me.tbCountry.Name = "tbCountry"
        Me.tbCountry.Size = New System.Drawing.Size(100, 20)
        Me.tbCountry.TabIndex = 20
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 269)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(78, 13)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "Phone Number"
        '
        'tbPhoneNumber
        '
        Me.tbPhoneNumber.Location = New System.Drawing.Point(99, 265)
        Me.tbPhoneNumber.Name = "tbPhoneNumber"
        Me.tbPhoneNumber.Size = New System.Drawing.Size(100, 20)
        Me.tbPhoneNumber.TabIndex = 21
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(217, 269)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 13)
        Me.Label11.TabIndex = 52
        Me.Label11.Text = "Extension"
        '
        'tbPhoneExtension
        '
        Me.tbPhoneExtension.Location = New System.Drawing.Point(273, 265)
        Me.tbPhoneExtension.Name = "tbPhoneExtension"
        Me.tbPhoneExtension.Size = New System.Drawing.Size(64, 20)
        Me.tbPhoneExtension.TabIndex = 22
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(368, 269)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 13)
        Me.Label12.TabIndex = 50
        Me.Label12.Text = "Fax Number"
        '
        'tbFaxNumber
        '
        Me.tbFaxNumber.Location = New System.Drawing.Point(438, 265)
        Me.tbFaxNumber.Name = "tbFaxNumber"
        Me.tbFaxNumber.Size = New System.Drawing.Size(100, 20)
        Me.tbFaxNumber.TabIndex = 23
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(17, 188)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(77, 13)
        Me.Label19.TabIndex = 48
        Me.Label19.Text = "Address Line 1"
        '
        'tbAddressLine1
        '
        Me.tbAddressLine1.Location = New System.Drawing.Point(99, 178)
        Me.tbAddressLine1.Name = "tbAddressLine1"
        Me.tbAddressLine1.Size = New System.Drawing.Size(395, 20)
        Me.tbAddressLine1.TabIndex = 14
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(17, 215)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(77, 13)
        Me.Label20.TabIndex = 46
        Me.Label20.Text = "Address Line 2"
        '
        'tbAddressLine2
        '
        Me.tbAddressLine2.Location = New System.Drawing.Point(99, 207)
        Me.tbAddressLine2.Name = "tbAddressLine2"
        Me.tbAddressLine2.Size = New System.Drawing.Size(395, 20)
        Me.tbAddressLine2.TabIndex = 15
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(70, 242)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 13)
        Me.Label21.TabIndex = 44
        Me.Label21.Text = "City"
        '
        'tbCity
        '
        Me.tbCity.Location = New System.Drawing.Point(99, 236)
        Me.tbCity.Name = "tbCity"
        Me.tbCity.Size = New System.Drawing.Size(100, 20)
        Me.tbCity.TabIndex = 16
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(215, 242)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 13)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "State Code"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(343, 242)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(50, 13)
        Me.Label23.TabIndex = 40
        Me.Label23.Text = "Zip Code"
        '
        'tbPostalCode
        '
        Me.tbPostalCode.Location = New System.Drawing.Point(398, 238)
        Me.tbPostalCode.Name = "tbPostalCode"
        Me.tbPostalCode.Size = New System.Drawing.Size(81, 20)
        Me.tbPostalCode.TabIndex = 18
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(14, 124)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(80, 13)
        Me.Label14.TabIndex = 38
        Me.Label14.Text = "Business Name"
        '
        'tbBusinessName
        '
        Me.tbBusinessName.Location = New System.Drawing.Point(99, 120)
        Me.tbBusinessName.Name = "tbBusinessName"
        Me.tbBusinessName.Size = New System.Drawing.Size(639, 20)
        Me.tbBusinessName.TabIndex = 9
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(37, 153)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(57, 13)
        Me.Label15.TabIndex = 36
        Me.Label15.Text = "First Name"
        '
        'tbFirstName
        '
        Me.tbFirstName.Location = New System.Drawing.Point(99, 149)
        Me.tbFirstName.Name = "tbFirstName"
        Me.tbFirstName.Size = New System.Drawing.Size(136, 20)
        Me.tbFirstName.TabIndex = 10
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(245, 153)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(69, 13)
        Me.Label16.TabIndex = 34
        Me.Label16.Text = "Middle Name"
        '
        'tbMiddleName
        '
        Me.tbMiddleName.Location = New System.Drawing.Point(316, 149)
        Me.tbMiddleName.Name = "tbMiddleName"
        Me.tbMiddleName.Size = New System.Drawing.Size(136, 20)
        Me.tbMiddleName.TabIndex = 11
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(465, 153)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(58, 13)
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "Last Name"
        '
        'tbLastName
        '
        Me.tbLastName.Location = New System.Drawing.Point(529, 149)
        Me.tbLastName.Name = "tbLastName"
        Me.tbLastName.Size = New System.Drawing.Size(136, 20)
        Me.tbLastName.TabIndex = 12
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(678, 153)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(64, 13)
        Me.Label18.TabIndex = 30
        Me.Label18.Text = "Name Suffix"
        '
        'tbNameSuffix
        '
        Me.tbNameSuffix.Location = New System.Drawing.Point(746, 149)
        Me.tbNameSuffix.Name = "tbNameSuffix"
        Me.tbNameSuffix.Size = New System.Drawing.Size(75, 20)
        Me.tbNameSuffix.TabIndex = 13
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(568, 36)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 13)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "Run Mode"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(208, 36)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 13)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Password"
        '
        'tbPassword
        '
        Me.tbPassword.Location = New System.Drawing.Point(266, 32)
        Me.tbPassword.Name = "tbPassword"
        Me.tbPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.tbPassword.Size = New System.Drawing.Size(100, 20)
        Me.tbPassword.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(19, 65)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Payment Type"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(265, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Card Type"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(25, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Card Number"
        '
        'tbCardNumber
        '
        Me.tbCardNumber.Location = New System.Drawing.Point(99, 91)
        Me.tbCardNumber.Name = "tbCardNumber"
        Me.tbCardNumber.Size = New System.Drawing.Size(161, 20)
        Me.tbCardNumber.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(306, 95)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Expiry Month"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(452, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Expiry Year"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(47, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Account"
        '
        'tbAccount
        '
        Me.tbAccount.Location = New System.Drawing.Point(99, 32)
        Me.tbAccount.Name = "tbAccount"
        Me.tbAccount.Size = New System.Drawing.Size(100, 20)
        Me.tbAccount.TabIndex = 0
        '
        'btnAddClient
        '
        Me.btnAddClient.Location = New System.Drawing.Point(746, 364)
        Me.btnAddClient.Name = "btnAddClient"
        Me.btnAddClient.Size = New System.Drawing.Size(75, 23)
        Me.btnAddClient.TabIndex = 24
        Me.btnAddClient.Text = "Add"
        Me.btnAddClient.UseVisualStyleBackColor = True
        '
        'btnClearClient
        '
        Me.btnClearClient.Location = New System.Drawing.Point(627, 364)
        Me.btnClearClient.Name = "btnClearClient"
        Me.btnClearClient.Size = New System.Drawing.Size(75, 23)
        Me.btnClearClient.TabIndex = 23
        Me.btnClearClient.Text = "Clear"
        Me.btnClearClient.UseVisualStyleBackColor = True
        '
        'tpNotaryEntry
        '
        Me.tpNotaryEntry.Controls.Add(Me.Label44)
        Me.tpNotaryEntry.Controls.Add(Me.tbNotaryCount)
        Me.tpNotaryEntry.Controls.Add(Me.cbNotDriverLicenseState)
        Me.tpNotaryEntry.Controls.Add(Me.cbNotTexasResident)
        Me.tpNotaryEntry.Controls.Add(Me.cbNotFelonyConviction)
        Me.tpNotaryEntry.Controls.Add(Me.cbNotStateCode)
        Me.tpNotaryEntry.Controls.Add(Me.cbNotCounty)
        Me.tpNotaryEntry.Controls.Add(Me.Label43)
        Me.tpNotaryEntry.Controls.Add(Me.Label42)
        Me.tpNotaryEntry.Controls.Add(Me.Label41)
        Me.tpNotaryEntry.Controls.Add(Me.Label40)
        Me.tpNotaryEntry.Controls.Add(Me.Label38)
        Me.tpNotaryEntry.Controls.Add(Me.Label37)
        Me.tpNotaryEntry.Controls.Add(Me.Label36)
        Me.tpNotaryEntry.Controls.Add(Me.Label35)
        Me.tpNotaryEntry.Controls.Add(Me.Label34)
        Me.tpNotaryEntry.Controls.Add(Me.Label33)
        Me.tpNotaryEntry.Controls.Add(Me.Label32)
        Me.tpNotaryEntry.Controls.Add(Me.Label31)
        Me.tpNotaryEntry.Controls.Add(Me.Label30)
        Me.tpNotaryEntry.Controls.Add(Me.Label29)
        Me.tpNotaryEntry.Controls.Add(Me.Label28)
        Me.tpNotaryEntry.Controls.Add(Me.Label27)
        Me.tpNotaryEntry.Controls.Add(Me.Label26)
        Me.tpNotaryEntry.Controls.Add(Me.Label25)
        Me.tpNotaryEntry.Controls.Add(Me.tbNotMiddleName)
        Me.tpNotaryEntry.Controls.Add(Me.tbNotLastName)
        Me.tpNotaryEntry.Controls.Add(Me.tbNotNameSuffix)
        Me.tpNotaryEntry.Controls.Add(Me.tbNotDateOfBirth)
        Me.tpNotaryEntry.Controls.Add(Me.tbNotSSN)
        Me.tpNotaryEntry.Controls.Add(Me.tbNotDriverLicenseNo)
        Me.tpNotaryEntry.Controls.Add(Me.tbNotStreetAddress)
        Me.tpNotaryEntry.Controls.Add(Me.tbNotCity)
        Me.tpNotaryEntry.Controls.Add(Me.tbNotAgency)
        Me.tpNotaryEntry.Controls.Add(Me.tbNotSuretyCompany)
        Me.tpNotaryEntry.Controls.Add(Me.tbNotZipCode)
        Me.tpNotaryEntry.Controls.Add(Me.tbNotFirstName)
        Me.tpNotaryEntry.Controls.Add(Me.tbNotApplicationImage)
        Me.tpNotaryEntry.Controls.Add(Me.btnNotaryBrowse)
        Me.tpNotaryEntry.Controls.Add(Me.btnAddNotary)
        Me.tpNotaryEntry.Controls.Add(Me.btnClearNotary)
        Me.tpNotaryEntry.Location = New System.Drawing.Point(4, 22)
        Me.tpNotaryEntry.Name = "tpNotaryEntry"
        Me.tpNotaryEntry.Padding = New System.Windows.Forms.Padding(3)
        Me.tpNotaryEntry.Size = New System.Drawing.Size(885, 427)
        Me.tpNotaryEntry.TabIndex = 1
        Me.tpNotaryEntry.Text = "Notary Entry"
        Me.tpNotaryEntry.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(71, 365)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(105, 13)
        Me.Label44.TabIndex = 42
        Me.Label44.Text = "Notaries in Envelope"
        '
        'tbNotaryCount
        '
        Me.tbNotaryCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbNotaryCount.Enabled = False
        Me.tbNotaryCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbNotaryCount.Location = New System.Drawing.Point(182, 359)
        Me.tbNotaryCount.Name = "tbNotaryCount"
        Me.tbNotaryCount.Size = New System.Drawing.Size(123, 25)
        Me.tbNotaryCount.TabIndex = 41
        Me.tbNotaryCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbNotDriverLicenseState
        '
        Me.cbNotDriverLicenseState.FormattingEnabled = True
        Me.cbNotDriverLicenseState.Items.AddRange(New Object() {"AK", "AL", "AR", "AS", "AZ", "CA", "CO", "CT", "DC", "DE", "FL", "FM", "GA", "GU", "HI", "IA", "ID", "IL", "IN", "KS", "KY", "LA", "MA", "MD", "ME", "MH", "MI", "MN", "MO", "MP", "MS", "MT", "NC", "ND", "NE", "NH", "NJ", "NM", "NV", "NY", "OH", "OK", "OR", "PA", "PR", "RI", "SC", "SD", "TN", "TX", "UT", "VA", "VI", "VT", "WA", "WI", "WV", "WY"})
        Me.cbNotDriverLicenseState.Location = New System.Drawing.Point(602, 80)
        Me.cbNotDriverLicenseState.Name = "cbNotDriverLicenseState"
        Me.cbNotDriverLicenseState.Size = New System.Drawing.Size(53, 21)
        Me.cbNotDriverLicenseState.TabIndex = 7
        '
        'cbNotTexasResident
        '
        Me.cbNotTexasResident.FormattingEnabled = True
        Me.cbNotTexasResident.Items.AddRange(New Object() {"Y", "N"})
        Me.cbNotTexasResident.Location = New System.Drawing.Point(602, 124)
        Me.cbNotTexasResident.Name = "cbNotTexasResident"
        Me.cbNotTexasResident.Size = New System.Drawing.Size(53, 21)
        Me.cbNotTexasResident.TabIndex = 9
        '
        'cbNotFelonyConviction
        '
        Me.cbNotFelonyConviction.FormattingEnabled = True
        Me.cbNotFelonyConviction.Items.AddRange(New Object() {"Y", "N"})
        Me.cbNotFelonyConviction.Location = New System.Drawing.Point(602, 168)
        Me.cbNotFelonyConviction.Name = "cbNotFelonyConviction"
        Me.cbNotFelonyConviction.Size = New System.Drawing.Size(53, 21)
        Me.cbNotFelonyConviction.TabIndex = 14
        '
        'cbNotStateCode
        '
        Me.cbNotStateCode.FormattingEnabled = True
        Me.cbNotStateCode.Items.AddRange(New Object() {"AK", "AL", "AR", "AS", "AZ", "CA", "CO", "CT", "DC", "DE", "FL", "FM", "GA", "GU", "HI", "IA", "ID", "IL", "IN", "KS", "KY", "LA", "MA", "MD", "ME", "MH", "MI", "MN", "MO", "MP", "MS", "MT", "NC", "ND", "NE", "NH", "NJ", "NM", "NV", "NY", "OH", "OK", "OR", "PA", "PR", "RI", "SC", "SD", "TN", "TX", "UT", "VA", "VI", "VT", "WA", "WI", "WV", "WY"})
        Me.cbNotStateCode.Location = New System.Drawing.Point(243, 168)
        Me.cbNotStateCode.Name = "cbNotStateCode"
        Me.cbNotStateCode.Size = New System.Drawing.Size(53, 21)
        Me.cbNotStateCode.TabIndex = 11
        '
        'cbNotCounty
        '
        Me.cbNotCounty.FormattingEnabled = True
        Me.cbNotCounty.Items.AddRange(New Object() {"ANDERSON", "ANDREWS", "ANGELINA", "ARANSAS", "ARCHER", "ARMSTRONG", "ATASCOSA", "AUSTIN", "BAILEY", "BANDERA", "BASTROP", "BAYLOR", "BEE", "BELL", "BEXAR", "BLANCO", "BORDEN", "BOSQUE", "BOWIE", "BRAZORIA", "BRAZOS", "BREWSTER", "BRISCOE", "BROOKS", "BROWN", "BURLESON", "BURNET", "CALDWELL", "CALHOUN", "CALLAHAN", "CAMERON", "CAMP", "CARSON", "CASS", "CASTRO", "CHAMBERS", "CHEROKEE", "CHILDRESS", "CLAY", "COCHRAN", "COKE", "COLEMAN", "COLLIN", "COLLINGSWORTH", "COLORADO", "COMAL", "COMANCHE", "CONCHO", "COOKE", "CORYELL", "COTTLE", "CRANE", "CROCKETT", "CROSBY", "CULBERSON", "DALLAM", "DALLAS", "DAWSON", "DEAF SMITH", "DELTA", "DENTON", "DEWITT", "DICKENS", "DIMMIT", "DONLEY", "DUVAL", "EASTLAND", "ECTOR", "EDWARDS", "EL PASO", "ELLIS", "ERATH", "FALLS", "FANNIN", "FAYETTE", "FISHER", "FLOYD", "FOARD", "FORT BEND", "FRANKLIN", "FREESTONE", "FRIO", "GAINES", "GALVESTON", "GARZA", "GILLESPIE", "GLASSCOCK", "GOLIAD", "GONZALES", "GRAY", "GRAYSON", "GREGG", "GRIMES", "GUADALUPE", "HALE", "HALL", "HAMILTON", "HANSFORD", "HARDEMAN", "HARDIN", "HARRIS", "HARRISON", "HARTLEY", "HASKELL", "HAYS", "HEMPHILL", "HENDERSON", "HIDALGO", "HILL", "HOCKLEY", "HOOD", "HOPKINS", "HOUSTON", "HOWARD", "HUDSPETH", "HUNT", "HUTCHINSON", "IRION", "JACK", "JACKSON", "JASPER", "JEFF DAVIS", "JEFFERSON", "JIM HOGG", "JIM WELLS", "JOHNSON", "JONES", "KARNES", "KAUFMAN", "KENDALL", "KENEDY", "KENT", "KERR", "KIMBLE", "KING", "KINNEY", "KLEBERG", "KNOX", "LAMAR", "LAMB", "LAMPASAS", "LASALLE", "LAVACA", "LEE", "LEON", "LIBERTY", "LIMESTONE", "LIPSCOMB", "LIVE OAK", "LLANO", "LOVING", "LUBBOCK", "LYNN", "MADISON", "MARION", "MARTIN", "MASON", "MATAGORDA", "MAVERICK", "MCCULLOCH", "MCLENNAN", "MCMULLEN", "MEDINA", "MENARD", "MIDLAND", "MILAM", "MILLS", "MITCHELL", "MONTAGUE", "MONTGOMERY", "MOORE", "MORRIS", "MOTLEY", "NACOGDOCHES", "NAVARRO", "NEWTON", "NOLAN", "NUECES", "OCHILTREE", "OLDHAM", "ORANGE", "PALO PINTO", "PANOLA", "PARKER", "PARMER", "PECOS", "POLK", "POTTER", "PRESIDIO", "RAINS", "RANDALL", "REAGAN", "REAL", "RED RIVER", "REEVES", "REFUGIO", "ROBERTS", "ROBERTSON", "ROCKWALL", "RUNNELS", "RUSK", "SABINE", "SAN AUGUSTINE", "SAN JACINTO", "SAN PATRICIO", "SAN SABA", "SCHLEICHER", "SCURRY", "SHACKELFORD", "SHELBY", "SHERMAN", "SMITH", "SOMERVELL", "STARR", "STEPHENS", "STERLING", "STONEWALL", "SUTTON", "SWISHER", "TARRANT", "TAYLOR", "TERRELL", "TERRY", "THROCKMORTON", "TITUS", "TOM GREEN", "TRAVIS", "TRINITY", "TYLER", "UNKNOWN", "UPSHUR", "UPTON", "UVALDE", "VAL VERDE", "VAN ZANDT", "VICTORIA", "WALKER", "WALLER", "WARD", "WASHINGTON", "WEBB", "WHARTON", "WHEELER", "WICHITA", "WILBARGER", "WILLACY", "WILLIAMSON", "WILSON", "WINKLER", "WISE", "WOOD", "YOAKUM", "YOUNG", "ZAPATA", "ZAVALA"})
        Me.cbNotCounty.Location = New System.Drawing.Point(424, 168)
        Me.cbNotCounty.Name = "cbNotCounty"
        Me.cbNotCounty.Size = New System.Drawing.Size(155, 21)
        Me.cbNotCounty.TabIndex = 13
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(73, 284)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(91, 13)
        Me.Label43.TabIndex = 35
        Me.Label43.Text = "Application Image"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(73, 240)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(84, 13)
        Me.Label42.TabIndex = 34
        Me.Label42.Text = "Surety Company"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(243, 153)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(32, 13)
        Me.Label41.TabIndex = 33
        Me.Label41.Text = "State"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(310, 153)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(50, 13)
        Me.Label40.TabIndex = 32
        Me.Label40.Text = "Zip Code"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(424, 153)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(40, 13)
        Me.Label38.TabIndex = 31
        Me.Label38.Text = "County"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(602, 108)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(87, 13)
        Me.Label37.TabIndex = 30
        Me.Label37.Text = "Texas Resident?"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(602, 153)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(97, 13)
        Me.Label36.TabIndex = 29
        Me.Label36.Text = "Felony Conviction?"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(73, 197)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(43, 13)
        Me.Label35.TabIndex = 28
        Me.Label35.Text = "Agency"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(71, 153)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(24, 13)
        Me.Label34.TabIndex = 27
        Me.Label34.Text = "City"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(71, 108)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(76, 13)
        Me.Label33.TabIndex = 26
        Me.Label33.Text = "Street Address"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(602, 65)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(103, 13)
        Me.Label32.TabIndex = 25
        Me.Label32.Text = "Driver License State"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(426, 65)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(102, 13)
        Me.Label31.TabIndex = 24
        Me.Label31.Text = "Driver's License No."
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(250, 65)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(29, 13)
        Me.Label30.TabIndex = 23
        Me.Label30.Text = "SSN"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(71, 65)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(66, 13)
        Me.Label29.TabIndex = 22
        Me.Label29.Text = "Date of Birth"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(602, 20)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(64, 13)
        Me.Label28.TabIndex = 21
        Me.Label28.Text = "Name Suffix"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(426, 20)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(58, 13)
        Me.Label27.TabIndex = 20
        Me.Label27.Text = "Last Name"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(250, 20)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(69, 13)
        Me.Label26.TabIndex = 19
        Me.Label26.Text = "Middle Name"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(74, 20)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(57, 13)
        Me.Label25.TabIndex = 18
        Me.Label25.Text = "First Name"
        '
        'tbNotMiddleName
        '
        Me.tbNotMiddleName.Location = New System.Drawing.Point(250, 36)
        Me.tbNotMiddleName.Name = "tbNotMiddleName"
        Me.tbNotMiddleName.Size = New System.Drawing.Size(155, 20)
        Me.tbNotMiddleName.TabIndex = 1
        '
        'tbNotLastName
        '
        Me.tbNotLastName.Location = New System.Drawing.Point(426, 36)
        Me.tbNotLastName.Name = "tbNotLastName"
        Me.tbNotLastName.Size = New System.Drawing.Size(155, 20)
        Me.tbNotLastName.TabIndex = 2
        '
        'tbNotNameSuffix
        '
        Me.tbNotNameSuffix.Location = New System.Drawing.Point(602, 36)
        Me.tbNotNameSuffix.Name = "tbNotNameSuffix"
        Me.tbNotNameSuffix.Size = New System.Drawing.Size(80, 20)
        Me.tbNotNameSuffix.TabIndex = 3
        '
        'tbNotDateOfBirth
        '
        Me.tbNotDateOfBirth.Location = New System.Drawing.Point(74, 80)
        Me.tbNotDateOfBirth.Name = "tbNotDateOfBirth"
        Me.tbNotDateOfBirth.Size = New System.Drawing.Size(155, 20)
        Me.tbNotDateOfBirth.TabIndex = 4
        '
        'tbNotSSN
        '
        Me.tbNotSSN.Location = New System.Drawing.Point(250, 80)
        Me.tbNotSSN.Name = "tbNotSSN"
        Me.tbNotSSN.Size = New System.Drawing.Size(155, 20)
        Me.tbNotSSN.TabIndex = 5
        '
        'tbNotDriverLicenseNo
        '
        Me.tbNotDriverLicenseNo.Location = New System.Drawing.Point(426, 80)
        Me.tbNotDriverLicenseNo.Name = "tbNotDriverLicenseNo"
        Me.tbNotDriverLicenseNo.Size = New System.Drawing.Size(155, 20)
        Me.tbNotDriverLicenseNo.TabIndex = 6
        '
        'tbNotStreetAddress
        '
        Me.tbNotStreetAddress.Location = New System.Drawing.Point(74, 124)
        Me.tbNotStreetAddress.Name = "tbNotStreetAddress"
        Me.tbNotStreetAddress.Size = New System.Drawing.Size(331, 20)
        Me.tbNotStreetAddress.TabIndex = 8
        '
        'tbNotCity
        '
        Me.tbNotCity.Location = New System.Drawing.Point(74, 168)
        Me.tbNotCity.Name = "tbNotCity"
        Me.tbNotCity.Size = New System.Drawing.Size(155, 20)
        Me.tbNotCity.TabIndex = 10
        '
        'tbNotAgency
        '
        Me.tbNotAgency.Location = New System.Drawing.Point(74, 212)
        Me.tbNotAgency.Name = "tbNotAgency"
        Me.tbNotAgency.Size = New System.Drawing.Size(331, 20)
        Me.tbNotAgency.TabIndex = 15
        '
        'tbNotSuretyCompany
        '
        Me.tbNotSuretyCompany.Location = New System.Drawing.Point(74, 256)
        Me.tbNotSuretyCompany.Name = "tbNotSuretyCompany"
        Me.tbNotSuretyCompany.Size = New System.Drawing.Size(331, 20)
        Me.tbNotSuretyCompany.TabIndex = 16
        '
        'tbNotZipCode
        '
        Me.tbNotZipCode.Location = New System.Drawing.Point(310, 168)
        Me.tbNotZipCode.Name = "tbNotZipCode"
        Me.tbNotZipCode.Size = New System.Drawing.Size(100, 20)
        Me.tbNotZipCode.TabIndex = 12
        '
        'tbNotFirstName
        '
        Me.tbNotFirstName.Location = New System.Drawing.Point(74, 36)
        Me.tbNotFirstName.Name = "tbNotFirstName"
        Me.tbNotFirstName.Size = New System.Drawing.Size(155, 20)
        Me.tbNotFirstName.TabIndex = 0
        '
        'tbNotApplicationImage
        '
        Me.tbNotApplicationImage.Location = New System.Drawing.Point(74, 300)
        Me.tbNotApplicationImage.Name = "tbNotApplicationImage"
        Me.tbNotApplicationImage.Size = New System.Drawing.Size(507, 20)
        Me.tbNotApplicationImage.TabIndex = 17
        '
        'btnNotaryBrowse
        '
        Me.btnNotaryBrowse.Location = New System.Drawing.Point(602, 299)
        Me.btnNotaryBrowse.Name = "btnNotaryBrowse"
        Me.btnNotaryBrowse.Size = New System.Drawing.Size(75, 23)
        Me.btnNotaryBrowse.TabIndex = 18
        Me.btnNotaryBrowse.Text = "Browse ..."
        Me.btnNotaryBrowse.UseVisualStyleBackColor = True
        '
        'btnAddNotary
        '
        Me.btnAddNotary.Location = New System.Drawing.Point(602, 360)
        Me.btnAddNotary.Name = "btnAddNotary"
        Me.btnAddNotary.Size = New System.Drawing.Size(75, 23)
        Me.btnAddNotary.TabIndex = 20
        Me.btnAddNotary.Text = "Add"
        Me.btnAddNotary.UseVisualStyleBackColor = True
        '
        'btnClearNotary
        '
        Me.btnClearNotary.Location = New System.Drawing.Point(453, 360)
        Me.btnClearNotary.Name = "btnClearNotary"
        Me.btnClearNotary.Size = New System.Drawing.Size(75, 23)
        Me.btnClearNotary.TabIndex = 19
        Me.btnClearNotary.Text = "Clear"
        Me.btnClearNotary.UseVisualStyleBackColor = True
        '
        'tpFileUpload
        '
        Me.tpFileUpload.Controls.Add(Me.GroupBox1)
        Me.tpFileUpload.Controls.Add(Me.Label47)
        Me.tpFileUpload.Controls.Add(Me.tbUploadedNotaries)
        Me.tpFileUpload.Controls.Add(Me.tbUploadFileName)
        Me.tpFileUpload.Controls.Add(Me.btnFileUpload)
        Me.tpFileUpload.Controls.Add(Me.btnFileBrowse)
        Me.tpFileUpload.Location = New System.Drawing.Point(4, 22)
        Me.tpFileUpload.Name = "tpFileUpload"
        Me.tpFileUpload.Size = New System.Drawing.Size(885, 427)
        Me.tpFileUpload.TabIndex = 2
        Me.tpFileUpload.Text = "File Upload"
        Me.tpFileUpload.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(177, 43)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(449, 165)
        Me.GroupBox1.TabIndex = 45
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Notary Application Image"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(33, 86)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(245, 30)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "The notary application field contians the notary" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "application image as base64 enco" & _
            "ded text."
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(33, 34)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(229, 43)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "The notary application field contains the full" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "path and name of the notary" & _
            " application" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "image file"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(165, 369)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(105, 13)
        Me.Label47.TabIndex = 44
        Me.Label47.Text = "Notaries in Envelope"
        '
        'tbUploadedNotaries
        '
        Me.tbUploadedNotaries.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbUploadedNotaries.Enabled = False
        Me.tbUploadedNotaries.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbUploadedNotaries.Location = New System.Drawing.Point(276, 363)
        Me.tbUploadedNotaries.Name = "tbUploadedNotaries"
        Me.tbUploadedNotaries.Size = New System.Drawing.Size(123, 25)
        Me.tbUploadedNotaries.TabIndex = 43
        Me.tbUploadedNotaries.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbUploadFileName
        '
        Me.tbUploadFileName.Location = New System.Drawing.Point(177, 238)
        Me.tbUploadFileName.Name = "tbUploadFileName"
        Me.tbUploadFileName.Size = New System.Drawing.Size(449, 20)
        Me.tbUploadFileName.TabIndex = 2
        '
        'btnFileUpload
        '
        Me.btnFileUpload.Location = New System.Drawing.Point(760, 364)
        Me.btnFileUpload.Name = "btnFileUpload"
        Me.btnFileUpload.Size = New System.Drawing.Size(75, 23)
        Me.btnFileUpload.TabIndex = 1
        Me.btnFileUpload.Text = "Upload"
        Me.btnFileUpload.UseVisualStyleBackColor = True
        '
        'btnFileBrowse
        '
        Me.btnFileBrowse.Location = New System.Drawing.Point(657, 235)
        Me.btnFileBrowse.Name = "btnFileBrowse"
        Me.btnFileBrowse.Size = New System.Drawing.Size(75, 23)
        Me.btnFileBrowse.TabIndex = 0
        Me.btnFileBrowse.Text = "Browse"
        Me.btnFileBrowse.UseVisualStyleBackColor = True
        '
        'tpEnvelopeTransmission
        '
        Me.tpEnvelopeTransmission.Controls.Add(Me.btnClearResponse)
        Me.tpEnvelopeTransmission.Controls.Add(Me.tbResponse)
        Me.tpEnvelopeTransmission.Controls.Add(Me.btnSend)
        Me.tpEnvelopeTransmission.Location = New System.Drawing.Point(4, 22)
        Me.tpEnvelopeTransmission.Name = "tpEnvelopeTransmission"
        Me.tpEnvelopeTransmission.Size = New System.Drawing.Size(885, 427)
        Me.tpEnvelopeTransmission.TabIndex = 3
        Me.tpEnvelopeTransmission.Text = "Envelope Transmission"
        Me.tpEnvelopeTransmission.UseVisualStyleBackColor = True
        '
        'btnClearResponse
        '
        Me.btnClearResponse.Location = New System.Drawing.Point(631, 371)
        Me.btnClearResponse.Name = "btnClearResponse"
        Me.btnClearResponse.Size = New System.Drawing.Size(75, 23)
        Me.btnClearResponse.TabIndex = 2
        Me.btnClearResponse.Text = "Clear"
        Me.btnClearResponse.UseVisualStyleBackColor = True
        '
        'tbResponse
        '
        Me.tbResponse.Location = New System.Drawing.Point(57, 43)
        Me.tbResponse.Multiline = True
        Me.tbResponse.Name = "tbResponse"
        Me.tbResponse.Size = New System.Drawing.Size(780, 301)
        Me.tbResponse.TabIndex = 1
        '
        'btnSend
        '
        Me.btnSend.Location = New System.Drawing.Point(762, 371)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(75, 23)
        Me.btnSend.TabIndex = 0
        Me.btnSend.Text = "Send"
        Me.btnSend.UseVisualStyleBackColor = True
        '
        'frmeNotaryClient
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(922, 497)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmeNotaryClient"
        Me.Text = "eNotaryClient"
        Me.TabControl1.ResumeLayout(False)
        Me.tpClientEntry.ResumeLayout(False)
        Me.tpClientEntry.PerformLayout()
        Me.tpNotaryEntry.ResumeLayout(False)
        Me.tpNotaryEntry.PerformLayout()
        Me.tpFileUpload.ResumeLayout(False)
        Me.tpFileUpload.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tpEnvelopeTransmission.ResumeLayout(False)
        Me.tpEnvelopeTransmission.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tpClientEntry As System.Windows.Forms.TabPage
    Friend WithEvents tpNotaryEntry As System.Windows.Forms.TabPage
    Friend WithEvents tpFileUpload As System.Windows.Forms.TabPage
    Friend WithEvents tpEnvelopeTransmission As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbAccount As System.Windows.Forms.TextBox
    Friend WithEvents btnAddClient As System.Windows.Forms.Button
    Friend WithEvents btnClearClient As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tbPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tbCardNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tbBusinessName As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents tbFirstName As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents tbMiddleName As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents tbLastName As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents tbNameSuffix As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents tbEnvelopeID As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents tbEMail As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbPostalCodeExtension As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tbCountry As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tbPhoneNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tbPhoneExtension As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tbFaxNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents tbAddressLine1 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents tbAddressLine2 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents tbCity As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents tbPostalCode As System.Windows.Forms.TextBox
    Friend WithEvents cbPaymentType As System.Windows.Forms.ComboBox
    Friend WithEvents cbRunMode As System.Windows.Forms.ComboBox
    Friend WithEvents cbCardType As System.Windows.Forms.ComboBox
    Friend WithEvents cbExpiryYear As System.Windows.Forms.ComboBox
    Friend WithEvents cbExpiryMonth As System.Windows.Forms.ComboBox
    Friend WithEvents cbStateCode As System.Windows.Forms.ComboBox
    Friend WithEvents btnAddNotary As System.Windows.Forms.Button
    Friend WithEvents btnClearNotary As System.Windows.Forms.Button
    Friend WithEvents tbUploadFileName As System.Windows.Forms.TextBox
    Friend WithEvents btnFileUpload As System.Windows.Forms.Button
    Friend WithEvents btnFileBrowse As System.Windows.Forms.Button
    Friend WithEvents tbResponse As System.Windows.Forms.TextBox
    Friend WithEvents btnSend As System.Windows.Forms.Button
    Friend WithEvents tbNotApplicationImage As System.Windows.Forms.TextBox
    Friend WithEvents btnNotaryBrowse As System.Windows.Forms.Button
    Friend WithEvents tbNotMiddleName As System.Windows.Forms.TextBox
    Friend WithEvents tbNotLastName As System.Windows.Forms.TextBox
    Friend WithEvents tbNotNameSuffix As System.Windows.Forms.TextBox
    Friend WithEvents tbNotDateOfBirth As System.Windows.Forms.TextBox
    Friend WithEvents tbNotSSN As System.Windows.Forms.TextBox
    Friend WithEvents tbNotDriverLicenseNo As System.Windows.Forms.TextBox
    Friend WithEvents tbNotStreetAddress As System.Windows.Forms.TextBox
    Friend WithEvents tbNotCity As System.Windows.Forms.TextBox
    Friend WithEvents tbNotAgency As System.Windows.Forms.TextBox
    Friend WithEvents tbNotSuretyCompany As System.Windows.Forms.TextBox
    Friend WithEvents tbNotZipCode As System.Windows.Forms.TextBox
    Friend WithEvents tbNotFirstName As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents cbNotDriverLicenseState As System.Windows.Forms.ComboBox
    Friend WithEvents cbNotTexasResident As System.Windows.Forms.ComboBox
    Friend WithEvents cbNotFelonyConviction As System.Windows.Forms.ComboBox
    Friend WithEvents cbNotStateCode As System.Windows.Forms.ComboBox
    Friend WithEvents cbNotCounty As System.Windows.Forms.ComboBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents tbNotaryCount As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents tbCurrentClient As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents tbUploadedNotaries As System.Windows.Forms.TextBox
    Friend WithEvents btnClearResponse As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton

End Class
