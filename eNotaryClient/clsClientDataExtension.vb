' Holds one client record in the inherited Client member and tracks whether it has been filled in.
' The constructor gives the object its own empty clsClient with ClientID 0 and the flag False.
' AddClient copies every supplied value into that record and sets the flag. ClientExists reports
' that flag, and CurrentClientID reports the ID.
Option Strict On
Option Explicit On

Imports eNotaryClient.eNotaryOld

Public Class clsClientDataExtension
    Inherits clsClientData

    ''' <summary>
    ''' Stays False from construction until AddClient completes; no shown member sets it back to
    ''' False.
    ''' </summary>
    Private bnClientExists As Boolean 'Will be set to True when the AddClient method is invoked
    Public ReadOnly Property ClientExists() As Boolean
        Get
            ClientExists = bnClientExists
        End Get
    End Property

    Public ReadOnly Property CurrentClientID() As Integer
        Get
            ' IDs of zero or below are reported as 0, so 42 gives 42 and -5 gives 0.
            If Client.ClientID > 0 Then
                CurrentClientID = CInt(Client.ClientID)
            Else
                CurrentClientID = 0
            End If
        End Get
    End Property


    'New Extensions
    Public Sub New()
        MyBase.New()
        ' Replaces whatever Client the base constructor produced, so each extension object starts
        ' from its own blank record.
        Client = New eNotaryClient.eNotaryOld.clsClient

        Client.ClientID = 0
        bnClientExists = False
    End Sub

    'Copies the given values into the members of the clsClient
    Public Function AddClient(ByVal intClientID As Integer, ByVal strPassword As String, ByVal intPaymentType As Integer, _
                                ByVal intCardType As Integer, ByVal strCardNumber As String, ByVal intExpireYear As Integer, ByVal intExpireMonth As Integer, ByVal intEnvelopeID As Integer, _
                                ByVal strRunMode As String, ByVal strBusinessName As String, _
                                ByVal strFirstName As String, ByVal strMiddleName As String, _
                                ByVal strLastName As String, _
                                ByVal strNameSuffix As String, ByVal strAddressLine1 As String, _
                                ByVal strAddressLine2 As String, ByVal strCity As String, _
                                ByVal strStateCode As String, ByVal strPostalCode As String, _
                                ByVal strPostalCodeExtension As String, _
                                ByVal strCountry As String, ByVal strPhoneNumber As String, _
                                ByVal strPhoneExtension As String, ByVal strFaxNumber As String, _
                                ByVal strEMail As String) As Boolean
        ' No value is checked, and a second call overwrites the whole earlier record rather than
        ' adding a second client.
        Client.ClientID = intClientID
        Client.Password = strPassword
        Client.PaymentType = intPaymentType
        Client.CardType = intCardType
        Client.CardNumber = strCardNumber
        Client.ExpireYear = intExpireYear
        Client.ExpireMonth = intExpireMonth
        Client.EnvelopeID = intEnvelopeID
        Client.RunMode = strRunMode

        Client.BusinessName = strBusinessName
        Client.FirstName = strFirstName
        Client.MiddleName = strMiddleName
        Client.LastName = strLastName
        Client.NameSuffix = strNameSuffix
        Client.AddressLine1 = strAddressLine1
        Client.AddressLine2 = strAddressLine2
        Client.City = strCity
        Client.StateCode = strStateCode
        Client.PostalCode = strPostalCode
        Client.PostalCodeExtension = strPostalCodeExtension
        Client.Country = strCountry
        Client.PhoneNumber = strPhoneNumber
        Client.PhoneExtension = strPhoneExtension
        Client.FaxNumber = strFaxNumber
        Client.EMail = strEMail
        ' Set only after every assignment, so if an assignment throws the flag keeps its earlier
        ' value; the function therefore only ever returns True.
        bnClientExists = True
        AddClient = bnClientExists
    End Function
End Class
