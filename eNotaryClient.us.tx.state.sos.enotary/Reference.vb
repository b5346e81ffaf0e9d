Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Wraps a remote SOAP service's QueueApplications operation behind a blocking call and an
''' event-based asynchronous call, and defines the XML-serializable classes that carry its
''' arguments. A caller fills one clsClientData holding a clsClient and one clsNotaryData holding an
''' array of clsNotary. It passes both to QueueApplications, which serializes them in that order and
''' returns the string reply, or to QueueApplicationsAsync, whose completion raises
''' QueueApplicationsCompleted with a QueueApplicationsCompletedEventArgs. The constructor, the Url
''' setter and the UseDefaultCredentials setter share one flag. It decides whether default
''' credentials switched on for a local endpoint are switched off again when the URL moves
''' elsewhere.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="eNotaryPassThroughSoap", [Namespace]:="http://sos.state.tx.us/eNotary/")>  _
Public Class eNotaryPassThrough
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion delegate for asynchronous calls. It is created on the first
    ''' QueueApplicationsAsync call and reused by every later call, so all asynchronous completions
    ''' go through OnQueueApplicationsOperationCompleted.
    ''' </summary>
    Private QueueApplicationsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' True once the credential choice belongs to the caller. It is False only after the
    ''' constructor turns default credentials on by itself for a local endpoint, and in that state
    ''' the Url setter may turn them back off.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    Public Sub New()
        MyBase.New
        ' The endpoint comes from application settings and is assigned through the shadowed Url
        ' property, so the setter's logic runs here. The flag is still False at this point, so the
        ' setter clears credentials only if the base Url already held a local address. When the
        ' base Url is Nothing or empty, the check returns False and only the URL is stored.
        Me.Url = Global.eNotaryClient.us.tx.state.sos.enotary.My.MySettings.Default.eNotaryClient_us_tx_state_sos_enotary_eNotaryPassThrough
        ' A settings URL such as localhost on port 8080 takes this branch. Localhost on port 80,
        ' or any other host, takes the Else branch.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            ' This goes through the shadowed setter, which sets the flag to True. The next line
            ' must come after it to put the flag back to False; in the other order the flag would
            ' stay True and the Url setter could never undo this.
            Me.UseDefaultCredentials = true
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            ' For any non-local endpoint, the credential setting is treated as the caller's from
            ' the start, so later URL changes never touch it.
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    ''' <summary>
    ''' Shadows hides the base property rather than overriding it. The credential handling below
    ''' runs only when the object is accessed through a variable of this class; code holding a
    ''' base-type reference sets the URL directly.
    ''' </summary>
    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            ' Default credentials are cleared only if all three conditions hold: the old URL is
            ' local, the constructor set the credentials itself, and the new URL is not local.
            ' Example: built with localhost on port 8080 and then pointed at a remote host,
            ' UseDefaultCredentials becomes False. If the caller had set it explicitly, or the new
            ' URL is also local, it is left as it is.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                ' This writes to MyBase instead of the shadowed property, so the flag stays False
                ' and a later move back and forth is still judged as constructor-chosen.
                MyBase.UseDefaultCredentials = false
            End If
            ' The new URL is stored in every case, whether or not credentials were changed.
            MyBase.Url = value
        End Set
    End Property
    
    ''' <summary>
    ''' Any explicit assignment, even one that repeats the current value, hands the setting to the
    ''' caller, and from then on URL changes no longer alter it.
    ''' </summary>
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            MyBase.UseDefaultCredentials = value
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
    ''' <summary>
    ''' Raised only when an asynchronous call started by QueueApplicationsAsync finishes, whether it
    ''' succeeded, failed or was cancelled. Blocking calls never raise it.
    ''' </summary>
    Public Event QueueApplicationsCompleted As QueueApplicationsCompletedEventHandler
    
    ''' <summary>
    ''' The attribute sets a document/literal, wrapped request: the parameter names objClientData
    ''' and objNotaryData become child element names in the service namespace, and the SOAP action
    ''' is sent with the request. Renaming the parameters changes the XML the service receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://sos.state.tx.us/eNotary/QueueApplications", RequestNamespace:="http://sos.state.tx.us/eNotary/", ResponseNamespace:="http://sos.state.tx.us/eNotary/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function QueueApplications(ByVal objClientData As clsClientData, ByVal objNotaryData As clsNotaryData) As String
        ' Blocks until the reply arrives. The argument order in the array must match the parameter
        ' order above, and SOAP faults or transport failures surface as exceptions from Invoke
        ' instead of a return value.
        Dim results() As Object = Me.Invoke("QueueApplications", New Object() {objClientData, objNotaryData})
        ' The first result element is the operation's return value; a missing value comes back as
        ' Nothing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as the user state, so the completion event cannot tell this call apart from
    ''' other calls that also passed Nothing.
    ''' </summary>
    Public Overloads Sub QueueApplicationsAsync(ByVal objClientData As clsClientData, ByVal objNotaryData As clsNotaryData)
        Me.QueueApplicationsAsync(objClientData, objNotaryData, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once. The same userState must be passed to CancelAsync to cancel this call, and
    ''' it comes back in the event arguments.
    ''' </summary>
    Public Overloads Sub QueueApplicationsAsync(ByVal objClientData As clsClientData, ByVal objNotaryData As clsNotaryData, ByVal userState As Object)
        ' Lazily binds the completion handler once, so repeated calls don't allocate a new
        ' delegate each time.
        If (Me.QueueApplicationsOperationCompleted Is Nothing) Then
            Me.QueueApplicationsOperationCompleted = AddressOf Me.OnQueueApplicationsOperationCompleted
        End If
        Me.InvokeAsync("QueueApplications", New Object() {objClientData, objNotaryData}, Me.QueueApplicationsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the base class's InvokeCompletedEventArgs when an asynchronous call ends and
    ''' converts it to the operation-specific event arguments.
    ''' </summary>
    Private Sub OnQueueApplicationsOperationCompleted(ByVal arg As Object)
        ' QueueApplicationsCompletedEvent is the backing delegate Visual Basic creates for the
        ' event. When no handler is attached, the outcome of the call, including any error, is
        ' dropped without notice.
        If (Not (Me.QueueApplicationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, error, cancellation and user state are copied as they are. Reading Result
            ' later rethrows any error instead of this handler throwing it.
            RaiseEvent QueueApplicationsCompleted(Me, New QueueApplicationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Forwards the cancel request to the base class for the pending call whose user state matches.
    ''' A cancelled call still completes, and its event arguments report Cancelled.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        MyBase.CancelAsync(userState)
    End Sub
    
    ''' <summary>
    ''' Decides whether a URL points at a development server on this machine. Nothing or an empty
    ''' string is treated as not local. Any other text is parsed as an absolute Uri, which throws
    ''' for relative or malformed strings.
    ''' </summary>
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        Dim wsUri As System.Uri = New System.Uri(url)
        ' Both conditions are needed: the host must be localhost (case-insensitive) and the port
        ' must be 1024 or higher. For localhost the result is False on port 80 and True on port
        ' 1024. A loopback IP address does not match, because only the host name is compared.
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        Return false
    End Function
End Class

''' <summary>
''' Request wrapper whose only content is the client record. It is serialized as an element type in
''' the service namespace, so element names follow the property names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sos.state.tx.us/eNotary/")>  _
Public Class clsClientData
    
    Private clientField As clsClient
    
    Public Property Client() As clsClient
        Get
            Return Me.clientField
        End Get
        Set
            Me.clientField = value
        End Set
    End Property
End Class

''' <summary>
''' The submitting client's identity, payment and contact details sent with each request. Each
''' property stores whatever it is given without validation, so checks on card expiry, codes or
''' lengths must happen before the call or on the service side.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sos.state.tx.us/eNotary/")>  _
Public Class clsClient
    
    ''' <summary>
    ''' Value-type fields such as ClientID, EnvelopeID and the payment and expiry integers are
    ''' always written to the XML, so an unset one goes out as 0. Unset string fields are Nothing
    ''' instead.
    ''' </summary>
    Private clientIDField As Long
    
    ''' <summary>
    ''' Carried as plain text in the request body together with the card fields below; this class
    ''' adds no protection of its own.
    ''' </summary>
    Private passwordField As String
    
    Private envelopeIDField As Long
    
    Private paymentTypeField As Integer
    
    Private cardTypeField As Integer
    
    Private cardNumberField As String
    
    ''' <summary>
    ''' ExpireYear and ExpireMonth are separate integers with no range check; a month outside 1 to
    ''' 12 is sent as given.
    ''' </summary>
    Private expireYearField As Integer
    
    Private expireMonthField As Integer
    
    Private runModeField As String
    
    Private businessNameField As String
    
    Private firstNameField As String
    
    Private middleNameField As String
    
    Private lastNameField As String
    
    Private nameSuffixField As String
    
    Private addressLine1Field As String
    
    Private addressLine2Field As String
    
    Private cityField As String
    
    Private stateCodeField As String
    
    Private postalCodeField As String
    
    Private postalCodeExtensionField As String
    
    Private countryField As String
    
    Private phoneNumberField As String
    
    Private phoneExtensionField As String
    
    Private faxNumberField As String
    
    Private eMailField As String
    
    Public Property ClientID() As Long
        Get
            Return Me.clientIDField
        End Get
        Set
            Me.clientIDField = value
        End Set
    End Property
    
    Public Property Password() As String
        Get
            Return Me.passwordField
        End Get
        Set
            Me.passwordField = value
        End Set
    End Property
    
    Public Property EnvelopeID() As Long
        Get
            Return Me.envelopeIDField
        End Get
        Set
            Me.envelopeIDField = value
        End Set
    End Property
    
    Public Property PaymentType() As Integer
        Get
            Return Me.paymentTypeField
        End Get
        Set
            Me.paymentTypeField = value
        End Set
    End Property
    
    Public Property CardType() As Integer
        Get
            Return Me.cardTypeField
        End Get
        Set
            Me.cardTypeField = value
        End Set
    End Property
    
    Public Property CardNumber() As String
        Get
            Return Me.cardNumberField
        End Get
        Set
            Me.cardNumberField = value
        End Set
    End Property
    
    Public Property ExpireYear() As Integer
        Get
            Return Me.expireYearField
        End Get
        Set
            Me.expireYearField = value
        End Set
    End Property
    
    Public Property ExpireMonth() As Integer
        Get
            Return Me.expireMonthField
        End Get
        Set
            Me.expireMonthField = value
        End Set
    End Property
    
    Public Property RunMode() As String
        Get
            Return Me.runModeField
        End Get
        Set
            Me.runModeField = value
        End Set
    End Property
    
    Public Property BusinessName() As String
        Get
            Return Me.businessNameField
        End Get
        Set
            Me.businessNameField = value
        End Set
    End Property
    
    Public Property FirstName() As String
        Get
            Return Me.firstNameField
        End Get
        Set
            Me.firstNameField = value
        End Set
    End Property
    
    Public Property MiddleName() As String
        Get
            Return Me.middleNameField
        End Get
        Set
            Me.middleNameField = value
        End Set
    End Property
    
    Public Property LastName() As String
        Get
            Return Me.lastNameField
        End Get
        Set
            Me.lastNameField = value
        End Set
    End Property
    
    Public Property NameSuffix() As String
        Get
            Return Me.nameSuffixField
        End Get
        Set
            Me.nameSuffixField = value
        End Set
    End Property
    
    Public Property AddressLine1() As String
        Get
            Return Me.addressLine1Field
        End Get
        Set
            Me.addressLine1Field = value
        End Set
    End Property
    
    Public Property AddressLine2() As String
        Get
            Return Me.addressLine2Field
        End Get
        Set
            Me.addressLine2Field = value
        End Set
    End Property
    
    Public Property City() As String
        Get
            Return Me.cityField
        End Get
        Set
            Me.cityField = value
        End Set
    End Property
    
    Public Property StateCode() As String
        Get
            Return Me.stateCodeField
        End Get
        Set
            Me.stateCodeField = value
        End Set
    End Property
    
    Public Property PostalCode() As String
        Get
            Return Me.postalCodeField
        End Get
        Set
            Me.postalCodeField = value
        End Set
    End Property
    
    Public Property PostalCodeExtension() As String
        Get
            Return Me.postalCodeExtensionField
        End Get
        Set
            Me.postalCodeExtensionField = value
        End Set
    End Property
    
    Public Property Country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
        End Set
    End Property
    
    Public Property PhoneNumber() As String
        Get
            Return Me.phoneNumberField
        End Get
        Set
            Me.phoneNumberField = value
        End Set
    End Property
    
    Public Property PhoneExtension() As String
        Get
            Return Me.phoneExtensionField
        End Get
        Set
            Me.phoneExtensionField = value
        End Set
    End Property
    
    Public Property FaxNumber() As String
        Get
            Return Me.faxNumberField
        End Get
        Set
            Me.faxNumberField = value
        End Set
    End Property
    
    Public Property EMail() As String
        Get
            Return Me.eMailField
        End Get
        Set
            Me.eMailField = value
        End Set
    End Property
End Class

''' <summary>
''' One notary application, sent as an element of clsNotaryData.NotaryApplications. Like clsClient,
''' it is a plain property bag with no validation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sos.state.tx.us/eNotary/")>  _
Public Class clsNotary
    
    Private applicationIDField As Long
    
    Private firstNameField As String
    
    Private middleNameField As String
    
    Private lastNameField As String
    
    Private nameSuffixField As String
    
    ''' <summary>
    ''' An unset date keeps Date's default minimum value and is still serialized, because it is a
    ''' value type.
    ''' </summary>
    Private dateOfBirthField As Date
    
    ''' <summary>
    ''' Stored as a 32-bit Integer, so it carries no leading zeros and defaults to 0 when not set.
    ''' </summary>
    Private socialSecurityNumberField As Integer
    
    Private driverLicenseStateField As String
    
    Private driverLicenseNumberField As String
    
    Private residenceAddressField As String
    
    Private residenceCityField As String
    
    Private residenceStateCodeField As String
    
    Private residencePostalCodeField As String
    
    Private residenceCountyField As String
    
    Private agencyNameField As String
    
    Private suretyCompanyField As String
    
    Private texasResidentIndicatorField As String
    
    Private felonyConvictionIndicatorField As String
    
    ''' <summary>
    ''' Carried as a string, and this class applies no encoding or size check to it, so the whole
    ''' value travels inside the SOAP request.
    ''' </summary>
    Private applicationImageField As String
    
    Public Property ApplicationID() As Long
        Get
            Return Me.applicationIDField
        End Get
        Set
            Me.applicationIDField = value
        End Set
    End Property
    
    Public Property FirstName() As String
        Get
            Return Me.firstNameField
        End Get
        Set
            Me.firstNameField = value
        End Set
    End Property
    
    Public Property MiddleName() As String
        Get
            Return Me.middleNameField
        End Get
        Set
            Me.middleNameField = value
        End Set
    End Property
    
    Public Property LastName() As String
        Get
            Return Me.lastNameField
        End Get
        Set
            Me.lastNameField = value
        End Set
    End Property
    
    Public Property NameSuffix() As String
        Get
            Return Me.nameSuffixField
        End Get
        Set
            Me.nameSuffixField = value
        End Set
    End Property
    
    Public Property DateOfBirth() As Date
        Get
            Return Me.dateOfBirthField
        End Get
        Set
            Me.dateOfBirthField = value
        End Set
    End Property
    
    Public Property SocialSecurityNumber() As Integer
        Get
            Return Me.socialSecurityNumberField
        End Get
        Set
            Me.socialSecurityNumberField = value
        End Set
    End Property
    
    Public Property DriverLicenseState() As String
        Get
            Return Me.driverLicenseStateField
        End Get
        Set
            Me.driverLicenseStateField = value
        End Set
    End Property
    
    Public Property DriverLicenseNumber() As String
        Get
            Return Me.driverLicenseNumberField
        End Get
        Set
            Me.driverLicenseNumberField = value
        End Set
    End Property
    
    Public Property ResidenceAddress() As String
        Get
            Return Me.residenceAddressField
        End Get
        Set
            Me.residenceAddressField = value
        End Set
    End Property
    
    Public Property ResidenceCity() As String
        Get
            Return Me.residenceCityField
        End Get
        Set
            Me.residenceCityField = value
        End Set
    End Property
    
    Public Property ResidenceStateCode() As String
        Get
            Return Me.residenceStateCodeField
        End Get
        Set
            Me.residenceStateCodeField = value
        End Set
    End Property
    
    Public Property ResidencePostalCode() As String
        Get
            Return Me.residencePostalCodeField
        End Get
        Set
            Me.residencePostalCodeField = value
        End Set
    End Property
    
    Public Property ResidenceCounty() As String
        Get
            Return Me.residenceCountyField
        End Get
        Set
            Me.residenceCountyField = value
        End Set
    End Property
    
    Public Property AgencyName() As String
        Get
            Return Me.agencyNameField
        End Get
        Set
            Me.agencyNameField = value
        End Set
    End Property
    
    Public Property SuretyCompany() As String
        Get
            Return Me.suretyCompanyField
        End Get
        Set
            Me.suretyCompanyField = value
        End Set
    End Property
    
    Public Property TexasResidentIndicator() As String
        Get
            Return Me.texasResidentIndicatorField
        End Get
        Set
            Me.texasResidentIndicatorField = value
        End Set
    End Property
    
    Public Property FelonyConvictionIndicator() As String
        Get
            Return Me.felonyConvictionIndicatorField
        End Get
        Set
            Me.felonyConvictionIndicatorField = value
        End Set
    End Property
    
    Public Property ApplicationImage() As String
        Get
            Return Me.applicationImageField
        End Get
        Set
            Me.applicationImageField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds every application for one request, so a single QueueApplications call can submit several
''' notaries together.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sos.state.tx.us/eNotary/")>  _
Public Class clsNotaryData
    
    ''' <summary>
    ''' Array items are serialized in array order under the NotaryApplications element.
    ''' </summary>
    Private notaryApplicationsField() As clsNotary
    
    Public Property NotaryApplications() As clsNotary()
        Get
            Return Me.notaryApplicationsField
        End Get
        Set
            Me.notaryApplicationsField = value
        End Set
    End Property
End Class

''' <summary>
''' Event data for QueueApplicationsCompleted. It keeps the raw result array from the asynchronous
''' call and hands out the typed string reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class QueueApplicationsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw results from the asynchronous invoke. Only the first element is read.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly, namely OnQueueApplicationsOperationCompleted, creates
    ''' instances. The base class keeps the exception, cancellation flag and user state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' Throws instead of returning when the call failed or was cancelled. A failure comes
            ' out as a TargetInvocationException wrapping the original error, and cancellation as
            ' an InvalidOperationException, so handlers should check Error and Cancelled before
            ' reading Result.
            Me.RaiseExceptionIfNecessary
            ' Same conversion as the blocking QueueApplications: the first result element is
            ' turned into a string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Signature that handlers of QueueApplicationsCompleted must match. The sender is the
''' eNotaryPassThrough instance that started the call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub QueueApplicationsCompletedEventHandler(ByVal sender As Object, ByVal e As QueueApplicationsCompletedEventArgs)
