' Keeps a running count of notary applications and appends new ones to the inherited
' NotaryApplications array. AddNotary builds a record from its fields, grows the array by one
' slot, stores the record there and returns the new count. NotaryCount both numbers and positions
' each record, so it must match the array length between calls.
Option Explicit On 

Public Class clsNotaryDataExtension
    Inherits eNotaryOld.clsNotaryData
    'Constructor
    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' Number of records stored so far; it is also the index the next record goes to.
    ''' </summary>
    Private intNotaryCount As Integer = 0
    Public Property NotaryCount() As Integer
        Get
            Return intNotaryCount
        End Get
        Set(ByVal Value As Integer)
            intNotaryCount = Value
        End Set
    End Property
    ''' <summary>
    ''' Example: with a count of 2, the record gets ApplicationID 3, the array bounds become 0 to 2,
    ''' the record lands at index 2, and 3 is returned.
    ''' </summary>
    Public Function AddNotary(ByVal strFirstName As String, ByVal strMiddleName As String, ByVal strLastName As String, ByVal strNameSuffix As String, ByVal dtDateOfBirth As Date, ByVal intSocialSecurityNumber As Integer, ByVal strDriverLicenseState As String, ByVal strDriverLicenseNumber As String, ByVal strResidenceAddress As String, ByVal strResidenceCity As String, ByVal strResidenceStateCode As String, ByVal strResidencePostalCode As String, ByVal strResidenceCounty As String, ByVal strAgencyName As String, ByVal strSuretyCompany As String, ByVal strTexasResidentIndicator As String, ByVal strFelonyConvictionIndicator As String, ByVal strApplicationImage As String) As Integer
        Dim objNotary As New eNotaryOld.clsNotary()
        ' Application IDs are 1-based while array slots are 0-based.
        objNotary.ApplicationID = intNotaryCount + 1
        objNotary.FirstName = strFirstName
        objNotary.MiddleName = strMiddleName
        objNotary.LastName = strLastName
        objNotary.NameSuffix = strNameSuffix
        objNotary.DateOfBirth = dtDateOfBirth
        objNotary.SocialSecurityNumber = intSocialSecurityNumber
        objNotary.DriverLicenseState = strDriverLicenseState
        objNotary.DriverLicenseNumber = strDriverLicenseNumber
        objNotary.ResidenceAddress = strResidenceAddress
        objNotary.ResidenceCity = strResidenceCity
        objNotary.ResidenceStateCode = strResidenceStateCode
        objNotary.ResidencePostalCode = strResidencePostalCode
        objNotary.ResidenceCounty = strResidenceCounty
        objNotary.AgencyName = strAgencyName
        objNotary.SuretyCompany = strSuretyCompany
        objNotary.TexasResidentIndicator = strTexasResidentIndicator
        objNotary.FelonyConvictionIndicator = strFelonyConvictionIndicator
        objNotary.ApplicationImage = strApplicationImage
        'Resize array to hold additional notary
        Dim aryTemp() As eNotaryOld.clsNotary = NotaryApplications
        ' The upper bound equals the old count, so the array gains exactly one slot; a smaller
        ' NotaryCount would truncate it instead.
        ReDim Preserve aryTemp(intNotaryCount)
        NotaryApplications = aryTemp
        'Add notary object to array
        NotaryApplications(intNotaryCount) = objNotary
        'Increment notary count
        intNotaryCount = intNotaryCount + 1
        ' The array keeps the record; only the local reference is cleared.
        objNotary = Nothing
        Return intNotaryCount
    End Function
End Class
