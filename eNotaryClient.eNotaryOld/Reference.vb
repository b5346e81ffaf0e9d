' Holds the application's settings object that supplies web service endpoint addresses, plus a
' SOAP client that sends a batch of notary applications together with the submitting client's
' account, payment and contact details and returns the service's string reply. The settings
' instance is created once, wrapped for synchronized access, and read by the client's constructor
' to set its Url. The client offers a blocking QueueApplications call and an asynchronous variant
' whose completion is reported through the QueueApplicationsCompleted event with a
' QueueApplicationsCompletedEventArgs. The data classes are plain property bags whose XML
' attributes fix element names, nullability and namespace on the wire. Url and
' UseDefaultCredentials are shadowed so that default credentials switched on for a localhost
' endpoint are switched off again when the address moves elsewhere, unless the caller chose them.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace My
    
    Partial Friend Class MyApplication
    End Class
    
End Namespace

Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "8.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        ''' <summary>
        ''' Created once when the type initializes; Synchronized wraps it so settings reads and
        ''' writes from different threads go through a lock, and every call to Default hands back
        ''' this same object.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    ''' <summary>
    ''' Records whether AutoSaveSettings has been attached to Shutdown, so the handler is added at
    ''' most once per process no matter how often Default is read.
    ''' </summary>
    Private Shared addedHandler As Boolean

    ''' <summary>
    ''' Lock object guarding the attach step in Default; it is used for nothing else.
    ''' </summary>
    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               ' Double-checked test: the unlocked check keeps ordinary reads from taking the
               ' lock, and the second check inside the lock stops two threads that both saw False
               ' from each adding the handler, which would save twice at shutdown.
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                ' Handler registration is a side effect of the first read, so code that never
                ' touches Default or My.Settings never gets auto-save.
                Return defaultInstance
            End Get
        End Property
        
        ''' <summary>
        ''' Application-scoped setting: the value comes from the configuration file's application
        ''' settings section if present, otherwise from the default in this attribute, and it cannot
        ''' be assigned at run time.
        ''' </summary>
        <Global.System.Configuration.DefaultSettingValueAttribute("http://203.0.113.110/eNotary/eNotary.asmx"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl)>  _
        Public ReadOnly Property eNotaryClient_FormerENotary_eNotary() As String
            Get
                ' The indexer key must match the property name exactly; the indexer returns
                ' Object, so the value is cast to String.
                Return CType(Me("eNotaryClient_FormerENotary_eNotary"),String)
            End Get
        End Property
        
        ''' <summary>
        ''' This is the endpoint that the eNotaryPassThrough constructor reads, so changing its
        ''' configured value redirects every newly created client.
        ''' </summary>
        <Global.System.Configuration.DefaultSettingValueAttribute("https://sosdirectws.sos.state.tx.us/enotary/enotary.asmx"),  _
         Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.WebServiceUrl)>  _
        Public ReadOnly Property eNotaryClient_us_tx_state_sos_sosdirectws_eNotaryPassThrough() As String
            Get
                Return CType(Me("eNotaryClient_us_tx_state_sos_sosdirectws_eNotaryPassThrough"),String)
            End Get
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        ''' <summary>
        ''' HideModuleName lets callers write My.Settings; the getter returns the shared Default
        ''' instance, so it also triggers the one-time Shutdown registration.
        ''' </summary>
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.eNotaryClient.eNotaryOld.My.MySettings
            Get
                Return Global.eNotaryClient.eNotaryOld.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace


''' <summary>
''' SOAP proxy over SoapHttpClientProtocol; the binding namespace here must agree with the request
''' and response namespaces on QueueApplications or the service will not match the message.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="eNotaryPassThroughSoap", [Namespace]:="https://sosdirectws.sos.state.tx.us/enotary/")>  _
Public Class eNotaryPassThrough
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion callback handed to InvokeAsync; built on the first asynchronous call and reused
    ''' for every later one.
    ''' </summary>
    Private QueueApplicationsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' True when the caller set UseDefaultCredentials, or when the constructor's URL was not local;
    ''' False only while the constructor's own localhost choice is in force, which is the one case
    ''' the Url setter may undo.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    Public Sub New()
        MyBase.New
        ' Assigns through the shadowed Url setter, so the credential rule there already applies to
        ' this first assignment.
        Me.Url = Global.eNotaryClient.eNotaryOld.My.MySettings.Default.eNotaryClient_us_tx_state_sos_sosdirectws_eNotaryPassThrough
        ' Example: a configured URL with host localhost and port 8080 passes
        ' IsLocalFileSystemWebService, so default credentials are turned on for the local test
        ' service.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            ' Going through the shadowed property sets the flag to True, so the next line must run
            ' after it to mark this choice as the constructor's rather than the caller's.
            Me.UseDefaultCredentials = true
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    ''' <summary>
    ''' Shadows the base Url so a change of address can also adjust credentials; code holding the
    ''' object as the base type calls the base property and skips this logic.
    ''' </summary>
    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            ' All three must hold: the current address is local, the constructor rather than the
            ' caller enabled default credentials, and the new address is not local. Example: built
            ' for localhost on port 8080, then pointed at a remote host, the client stops sending
            ' the current user's credentials.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                ' Writes the base property directly so the explicit flag stays False.
                MyBase.UseDefaultCredentials = false
            End If
            MyBase.Url = value
        End Set
    End Property
    
    ''' <summary>
    ''' Any assignment, even of the current value, marks the choice as the caller's, after which Url
    ''' changes never alter it.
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
    ''' Raised by OnQueueApplicationsOperationCompleted when an asynchronous QueueApplications call
    ''' finishes, fails or is cancelled.
    ''' </summary>
    Public Event QueueApplicationsCompleted As QueueApplicationsCompletedEventHandler
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://sosdirectws.sos.state.tx.us/enotary/QueueApplications", RequestNamespace:="https://sosdirectws.sos.state.tx.us/enotary/", ResponseNamespace:="https://sosdirectws.sos.state.tx.us/enotary/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function QueueApplications(ByVal objClientData As clsClientData, ByVal objNotaryData As clsNotaryData) As String
        Dim results() As Object = Me.Invoke("QueueApplications", New Object() {objClientData, objNotaryData})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub QueueApplicationsAsync(ByVal objClientData As clsClientData, ByVal objNotaryData As clsNotaryData)
        ' Uses Nothing as the user state; CancelAsync and the base class's tracking of pending
        ' calls key on this value, so overlapping calls need distinct states.
        Me.QueueApplicationsAsync(objClientData, objNotaryData, Nothing)
    End Sub
    
    Public Overloads Sub QueueApplicationsAsync(ByVal objClientData As clsClientData, ByVal objNotaryData As clsNotaryData, ByVal userState As Object)
        ' Lazy creation keeps one delegate per client instead of allocating one per call.
        If (Me.QueueApplicationsOperationCompleted Is Nothing) Then
            Me.QueueApplicationsOperationCompleted = AddressOf Me.OnQueueApplicationsOperationCompleted
        End If
        ' Returns at once; the base class later invokes the callback through the synchronization
        ' context captured here, so in a forms application the completion handler runs on the
        ' calling UI thread.
        Me.InvokeAsync("QueueApplications", New Object() {objClientData, objNotaryData}, Me.QueueApplicationsOperationCompleted, userState)
    End Sub
    
    Private Sub OnQueueApplicationsOperationCompleted(ByVal arg As Object)
        ' QueueApplicationsCompletedEvent is the backing field Visual Basic creates for the event;
        ' when no handler is attached the result, including any error, is dropped without building
        ' event arguments.
        If (Not (Me.QueueApplicationsCompletedEvent) Is Nothing) Then
            ' The base class always passes InvokeCompletedEventArgs to this callback, which
            ' carries the results array, error, cancel flag and user state.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent QueueApplicationsCompleted(Me, New QueueApplicationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Cancels the pending call started with the same userState; its completion then reports
    ''' Cancelled, and reading Result throws.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        MyBase.CancelAsync(userState)
    End Sub
    
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            ' A Nothing or empty URL counts as remote, so neither the constructor nor the Url
            ' setter touches credentials for it.
            Return false
        End If
        ' A relative or malformed string makes the Uri constructor throw UriFormatException, which
        ' then escapes from the constructor or the Url setter.
        Dim wsUri As System.Uri = New System.Uri(url)
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        Return false
    End Function
End Class

''' <summary>
''' Wrapper serialized as the first request parameter; its only content is the Client element.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sos.state.tx.us/eNotary/")>  _
Public Class clsClient
    
    Private clientIDField As Long
    
    Private passwordField As String
    
    Private envelopeIDField As Long
    
    Private paymentTypeField As Integer
    
    Private cardTypeField As Integer
    
    Private cardNumberField As String
    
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
    
    ''' <summary>
    ''' Sent as ordinary element text inside the SOAP body, so it is protected in transit only as
    ''' far as the endpoint's transport protects it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    
    ''' <summary>
    ''' Integer codes with no range check here; whatever number is set is sent, and the service
    ''' decides what each value means.
    ''' </summary>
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property CardNumber() As String
        Get
            Return Me.cardNumberField
        End Get
        Set
            Me.cardNumberField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Year and month are separate integers and the setters accept any value, so no check that they
    ''' form a real date happens before sending.
    ''' </summary>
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property RunMode() As String
        Get
            Return Me.runModeField
        End Get
        Set
            Me.runModeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property BusinessName() As String
        Get
            Return Me.businessNameField
        End Get
        Set
            Me.businessNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FirstName() As String
        Get
            Return Me.firstNameField
        End Get
        Set
            Me.firstNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property MiddleName() As String
        Get
            Return Me.middleNameField
        End Get
        Set
            Me.middleNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastName() As String
        Get
            Return Me.lastNameField
        End Get
        Set
            Me.lastNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property NameSuffix() As String
        Get
            Return Me.nameSuffixField
        End Get
        Set
            Me.nameSuffixField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AddressLine1() As String
        Get
            Return Me.addressLine1Field
        End Get
        Set
            Me.addressLine1Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AddressLine2() As String
        Get
            Return Me.addressLine2Field
        End Get
        Set
            Me.addressLine2Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property City() As String
        Get
            Return Me.cityField
        End Get
        Set
            Me.cityField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property StateCode() As String
        Get
            Return Me.stateCodeField
        End Get
        Set
            Me.stateCodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PostalCode() As String
        Get
            Return Me.postalCodeField
        End Get
        Set
            Me.postalCodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PostalCodeExtension() As String
        Get
            Return Me.postalCodeExtensionField
        End Get
        Set
            Me.postalCodeExtensionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property Country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PhoneNumber() As String
        Get
            Return Me.phoneNumberField
        End Get
        Set
            Me.phoneNumberField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PhoneExtension() As String
        Get
            Return Me.phoneExtensionField
        End Get
        Set
            Me.phoneExtensionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FaxNumber() As String
        Get
            Return Me.faxNumberField
        End Get
        Set
            Me.faxNumberField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
''' One notary application record; clsNotaryData carries any number of them in a single request.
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
    ''' An unset birth date is Date.MinValue and is still serialized, since Date is a value type and
    ''' has no nil form here.
    ''' </summary>
    Private dateOfBirthField As Date
    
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
    
    Private applicationImageField As String
    
    Public Property ApplicationID() As Long
        Get
            Return Me.applicationIDField
        End Get
        Set
            Me.applicationIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FirstName() As String
        Get
            Return Me.firstNameField
        End Get
        Set
            Me.firstNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property MiddleName() As String
        Get
            Return Me.middleNameField
        End Get
        Set
            Me.middleNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property LastName() As String
        Get
            Return Me.lastNameField
        End Get
        Set
            Me.lastNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property DriverLicenseState() As String
        Get
            Return Me.driverLicenseStateField
        End Get
        Set
            Me.driverLicenseStateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property DriverLicenseNumber() As String
        Get
            Return Me.driverLicenseNumberField
        End Get
        Set
            Me.driverLicenseNumberField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ResidenceAddress() As String
        Get
            Return Me.residenceAddressField
        End Get
        Set
            Me.residenceAddressField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ResidenceCity() As String
        Get
            Return Me.residenceCityField
        End Get
        Set
            Me.residenceCityField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ResidenceStateCode() As String
        Get
            Return Me.residenceStateCodeField
        End Get
        Set
            Me.residenceStateCodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ResidencePostalCode() As String
        Get
            Return Me.residencePostalCodeField
        End Get
        Set
            Me.residencePostalCodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ResidenceCounty() As String
        Get
            Return Me.residenceCountyField
        End Get
        Set
            Me.residenceCountyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property AgencyName() As String
        Get
            Return Me.agencyNameField
        End Get
        Set
            Me.agencyNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property SuretyCompany() As String
        Get
            Return Me.suretyCompanyField
        End Get
        Set
            Me.suretyCompanyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property TexasResidentIndicator() As String
        Get
            Return Me.texasResidentIndicatorField
        End Get
        Set
            Me.texasResidentIndicatorField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property FelonyConvictionIndicator() As String
        Get
            Return Me.felonyConvictionIndicatorField
        End Get
        Set
            Me.felonyConvictionIndicatorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Held as one string element, so its whole content travels inline in the SOAP body along with
    ''' the other fields.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
''' Second request parameter. The array is written as a NotaryApplications element with one child
''' per clsNotary; an empty array gives an empty element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://sos.state.tx.us/eNotary/")>  _
Public Class clsNotaryData
    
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
''' Completion data for QueueApplicationsAsync; Error, Cancelled and UserState come from the base
''' class, and Result carries the reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class QueueApplicationsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly, in practice OnQueueApplicationsOperationCompleted,
    ''' builds these arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' Throws a TargetInvocationException wrapping Error if the call failed, or
            ' InvalidOperationException if it was cancelled, so handlers should test Error and
            ' Cancelled before reading Result.
            Me.RaiseExceptionIfNecessary
            ' Index 0 is the return value of the web method, the same string the blocking
            ' QueueApplications returns.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for QueueApplicationsCompleted; sender is the eNotaryPassThrough instance that
''' made the call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")>  _
Public Delegate Sub QueueApplicationsCompletedEventHandler(ByVal sender As Object, ByVal e As QueueApplicationsCompletedEventArgs)
