' Wraps a SOAP web service that reports application updates, pings a host and opens, closes or
' queries a database connection on the server, offering each operation as a blocking call and as
' an event-based asynchronous call. Blocking methods pass their arguments to Invoke by operation
' name and cast the first element of the returned array. Async methods create one callback
' delegate per operation on first use and pass it to InvokeAsync; that callback re-raises the
' matching public event with a typed event-args object whose Result rethrows any failure. The Url
' and UseDefaultCredentials shadows share the useDefaultCredentialsSetExplicitly flag, so
' credentials switched on automatically for a local endpoint are switched off again when the
' client is pointed elsewhere. ProgramVersion and PatchInfo are the XML-serialized shapes carried
' in requests and responses.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Client proxy bound to the service's SOAP binding. The binding name and namespace here, and the
''' SOAP action on each method, must match what the service publishes, or requests are rejected or
''' fail to deserialize.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="UpdateServiceSoap", [Namespace]:="http://bramevan.com/webservices")>  _
Public Class UpdateService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion callback for the async form of its operation, created on the first async call and
    ''' reused after that; the five fields below follow the same pattern.
    ''' </summary>
    Private GetUpdateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseDataBaseConnectionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private OpenDataBaseConnectionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDataBaseConnectionStateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private PingUrlOrIpOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetUpdateInfoOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' True once the caller has set UseDefaultCredentials, or when the endpoint was not local at
    ''' construction. While it is False, the Url setter may switch default credentials off.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    ''' <summary>
    ''' Connects to the address held in application settings and turns on default credentials only
    ''' when that address is a local port-1024-or-higher endpoint.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.Url = My.MySettings.Default.UpdateService_UpdateService_UpdateService
        ' Example: a settings address on host localhost, port 8080, takes this branch; the same
        ' host on port 80 does not.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            Me.UseDefaultCredentials = true
            ' This must follow the previous line, because the shadowing UseDefaultCredentials
            ' setter marks the flag True. Resetting it to False records that the credentials were
            ' chosen automatically, not by the caller.
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    ''' <summary>
    ''' Shadows the base Url so that a change of endpoint can withdraw credentials enabled only
    ''' because the old address was local.
    ''' </summary>
    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                ' Uses MyBase so the flag stays False; going through the shadowing property would
                ' mark the choice as explicit.
                MyBase.UseDefaultCredentials = false
            End If
            MyBase.Url = value
        End Set
    End Property
    
    ''' <summary>
    ''' Any assignment, even of the current value, counts as an explicit choice, and from then on
    ''' the Url setter leaves credentials alone.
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
    ''' These events fire only for calls started with the Async methods, on the callback supplied to
    ''' InvokeAsync.
    ''' </summary>
    Public Event GetUpdateCompleted As GetUpdateCompletedEventHandler
    
    Public Event CloseDataBaseConnectionCompleted As CloseDataBaseConnectionCompletedEventHandler
    
    Public Event OpenDataBaseConnectionCompleted As OpenDataBaseConnectionCompletedEventHandler
    
    Public Event GetDataBaseConnectionStateCompleted As GetDataBaseConnectionStateCompletedEventHandler
    
    Public Event PingUrlOrIpCompleted As PingUrlOrIpCompletedEventHandler
    
    Public Event GetUpdateInfoCompleted As GetUpdateInfoCompletedEventHandler
    
    ''' <summary>
    ''' Document/literal, wrapped style: the parameters become child elements of one request element
    ''' named after the operation. Invoke serializes the arguments in array order, which must follow
    ''' this method's parameter list.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://bramevan.com/webservices/GetUpdate", RequestNamespace:="http://bramevan.com/webservices", ResponseNamespace:="http://bramevan.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUpdate(ByVal applicationId As String, ByVal currentVersion As ProgramVersion, ByVal user As String) As PatchInfo
        Dim results() As Object = Me.Invoke("GetUpdate", New Object() {applicationId, currentVersion, user})
        ' The response's first value is the return value. A SOAP fault or transport error throws
        ' from Invoke before this cast.
        Return CType(results(0),PatchInfo)
    End Function
    
    ''' <summary>
    ''' Starts the call with no userState, so the completed event carries Nothing and CancelAsync
    ''' cannot single this call out by state.
    ''' </summary>
    Public Overloads Sub GetUpdateAsync(ByVal applicationId As String, ByVal currentVersion As ProgramVersion, ByVal user As String)
        Me.GetUpdateAsync(applicationId, currentVersion, user, Nothing)
    End Sub
    
    Public Overloads Sub GetUpdateAsync(ByVal applicationId As String, ByVal currentVersion As ProgramVersion, ByVal user As String, ByVal userState As Object)
        ' The delegate is built once and shared by every later call, so starting many calls does
        ' not allocate a new one each time.
        If (Me.GetUpdateOperationCompleted Is Nothing) Then
            Me.GetUpdateOperationCompleted = AddressOf Me.OnGetUpdateOperationCompleted
        End If
        ' Returns at once. userState comes back unchanged in the event args and is the key
        ' CancelAsync uses.
        Me.InvokeAsync("GetUpdate", New Object() {applicationId, currentVersion, user}, Me.GetUpdateOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the base class's InvokeCompletedEventArgs and converts it to the public event's
    ''' type.
    ''' </summary>
    Private Sub OnGetUpdateOperationCompleted(ByVal arg As Object)
        ' GetUpdateCompletedEvent is the backing delegate Visual Basic creates for the event. When
        ' nothing is subscribed, the result, including any error, is dropped silently.
        If (Not (Me.GetUpdateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged. Reading Result
            ' later is what surfaces an error.
            RaiseEvent GetUpdateCompleted(Me, New GetUpdateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://bramevan.com/webservices/CloseDataBaseConnection", RequestNamespace:="http://bramevan.com/webservices", ResponseNamespace:="http://bramevan.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CloseDataBaseConnection()
        ' New Object(-1) {} is a zero-length array, since the upper bound is -1, so the request
        ' element has no parameters.
        Me.Invoke("CloseDataBaseConnection", New Object(-1) {})
    End Sub
    
    ''' <summary>
    ''' The database-connection operations take no arguments and return nothing, so their async
    ''' overloads accept only an optional userState.
    ''' </summary>
    Public Overloads Sub CloseDataBaseConnectionAsync()
        Me.CloseDataBaseConnectionAsync(Nothing)
    End Sub
    
    Public Overloads Sub CloseDataBaseConnectionAsync(ByVal userState As Object)
        If (Me.CloseDataBaseConnectionOperationCompleted Is Nothing) Then
            Me.CloseDataBaseConnectionOperationCompleted = AddressOf Me.OnCloseDataBaseConnectionOperationCompleted
        End If
        Me.InvokeAsync("CloseDataBaseConnection", New Object(-1) {}, Me.CloseDataBaseConnectionOperationCompleted, userState)
    End Sub
    
    Private Sub OnCloseDataBaseConnectionOperationCompleted(ByVal arg As Object)
        If (Not (Me.CloseDataBaseConnectionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' There is no return value, so the plain AsyncCompletedEventArgs is raised and
            ' invokeArgs.Results is not passed on.
            RaiseEvent CloseDataBaseConnectionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://bramevan.com/webservices/OpenDataBaseConnection", RequestNamespace:="http://bramevan.com/webservices", ResponseNamespace:="http://bramevan.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub OpenDataBaseConnection()
        Me.Invoke("OpenDataBaseConnection", New Object(-1) {})
    End Sub
    
    Public Overloads Sub OpenDataBaseConnectionAsync()
        Me.OpenDataBaseConnectionAsync(Nothing)
    End Sub
    
    Public Overloads Sub OpenDataBaseConnectionAsync(ByVal userState As Object)
        If (Me.OpenDataBaseConnectionOperationCompleted Is Nothing) Then
            Me.OpenDataBaseConnectionOperationCompleted = AddressOf Me.OnOpenDataBaseConnectionOperationCompleted
        End If
        Me.InvokeAsync("OpenDataBaseConnection", New Object(-1) {}, Me.OpenDataBaseConnectionOperationCompleted, userState)
    End Sub
    
    Private Sub OnOpenDataBaseConnectionOperationCompleted(ByVal arg As Object)
        If (Not (Me.OpenDataBaseConnectionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent OpenDataBaseConnectionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://bramevan.com/webservices/GetDataBaseConnectionState", RequestNamespace:="http://bramevan.com/webservices", ResponseNamespace:="http://bramevan.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDataBaseConnectionState() As ConnectionState
        Dim results() As Object = Me.Invoke("GetDataBaseConnectionState", New Object(-1) {})
        Return CType(results(0),ConnectionState)
    End Function
    
    Public Overloads Sub GetDataBaseConnectionStateAsync()
        Me.GetDataBaseConnectionStateAsync(Nothing)
    End Sub
    
    Public Overloads Sub GetDataBaseConnectionStateAsync(ByVal userState As Object)
        If (Me.GetDataBaseConnectionStateOperationCompleted Is Nothing) Then
            Me.GetDataBaseConnectionStateOperationCompleted = AddressOf Me.OnGetDataBaseConnectionStateOperationCompleted
        End If
        Me.InvokeAsync("GetDataBaseConnectionState", New Object(-1) {}, Me.GetDataBaseConnectionStateOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDataBaseConnectionStateOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDataBaseConnectionStateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args keep the raw results array, and the ConnectionState cast happens only
            ' when Result is read.
            RaiseEvent GetDataBaseConnectionStateCompleted(Me, New GetDataBaseConnectionStateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://bramevan.com/webservices/PingUrlOrIp", RequestNamespace:="http://bramevan.com/webservices", ResponseNamespace:="http://bramevan.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PingUrlOrIp(ByVal url As String) As String
        Dim results() As Object = Me.Invoke("PingUrlOrIp", New Object() {url})
        ' The reply comes back as text and is returned without further parsing.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub PingUrlOrIpAsync(ByVal url As String)
        Me.PingUrlOrIpAsync(url, Nothing)
    End Sub
    
    Public Overloads Sub PingUrlOrIpAsync(ByVal url As String, ByVal userState As Object)
        If (Me.PingUrlOrIpOperationCompleted Is Nothing) Then
            Me.PingUrlOrIpOperationCompleted = AddressOf Me.OnPingUrlOrIpOperationCompleted
        End If
        ' The url argument is the only parameter sent.
        Me.InvokeAsync("PingUrlOrIp", New Object() {url}, Me.PingUrlOrIpOperationCompleted, userState)
    End Sub
    
    Private Sub OnPingUrlOrIpOperationCompleted(ByVal arg As Object)
        If (Not (Me.PingUrlOrIpCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent PingUrlOrIpCompleted(Me, New PingUrlOrIpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://bramevan.com/webservices/GetUpdateInfo", RequestNamespace:="http://bramevan.com/webservices", ResponseNamespace:="http://bramevan.com/webservices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUpdateInfo(ByVal applicationId As String) As PatchInfo
        Dim results() As Object = Me.Invoke("GetUpdateInfo", New Object() {applicationId})
        Return CType(results(0),PatchInfo)
    End Function
    
    Public Overloads Sub GetUpdateInfoAsync(ByVal applicationId As String)
        Me.GetUpdateInfoAsync(applicationId, Nothing)
    End Sub
    
    ''' <summary>
    ''' The pattern matches the other async operations. The completed event's Result yields the
    ''' PatchInfo.
    ''' </summary>
    Public Overloads Sub GetUpdateInfoAsync(ByVal applicationId As String, ByVal userState As Object)
        If (Me.GetUpdateInfoOperationCompleted Is Nothing) Then
            Me.GetUpdateInfoOperationCompleted = AddressOf Me.OnGetUpdateInfoOperationCompleted
        End If
        Me.InvokeAsync("GetUpdateInfo", New Object() {applicationId}, Me.GetUpdateInfoOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUpdateInfoOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUpdateInfoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUpdateInfoCompleted(Me, New GetUpdateInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Cancels the pending async call started with the same userState object. Its completed event
    ''' then reports Cancelled, and reading Result throws.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        MyBase.CancelAsync(userState)
    End Sub
    
    ''' <summary>
    ''' Decides whether an address is a local development endpoint: host localhost, compared
    ''' case-insensitively, and port 1024 or above.
    ''' </summary>
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        ' Nothing short-circuits to False here, before the Uri constructor, which would throw on
        ' it.
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        ' A relative or malformed address throws UriFormatException here, out of the constructor
        ' or the Url setter.
        Dim wsUri As System.Uri = New System.Uri(url)
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        Return false
    End Function
End Class

''' <summary>
''' Version number sent with GetUpdate and returned inside PatchInfo, as four integers serialized in
''' the service namespace. Fields that are never set serialize as 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://bramevan.com/webservices"),  _
 System.Serializable()>  _
Public Class ProgramVersion
    
    Private majorField As Integer
    
    Private minorField As Integer
    
    Private buildField As Integer
    
    Private revisionField As Integer
    
    ''' <summary>
    ''' The four properties only store and return their fields. Nothing here checks for negative
    ''' values or compares versions.
    ''' </summary>
    Public Property Major() As Integer
        Get
            Return Me.majorField
        End Get
        Set
            Me.majorField = value
        End Set
    End Property
    
    Public Property Minor() As Integer
        Get
            Return Me.minorField
        End Get
        Set
            Me.minorField = value
        End Set
    End Property
    
    Public Property Build() As Integer
        Get
            Return Me.buildField
        End Get
        Set
            Me.buildField = value
        End Set
    End Property
    
    Public Property Revision() As Integer
        Get
            Return Me.revisionField
        End Get
        Set
            Me.revisionField = value
        End Set
    End Property
End Class

''' <summary>
''' Patch description returned by GetUpdate and GetUpdateInfo, carrying download location, FTP
''' credentials, file details, notes and the patch version. XmlSerializer fills these properties by
''' name, so renaming one breaks deserialization of the response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.6.1586.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://bramevan.com/webservices"),  _
 System.Serializable()>  _
Public Class PatchInfo
    
    Private downloadPathField As String
    
    Private ftpUserField As String
    
    Private ftpPasswordField As String
    
    Private fileNameField As String
    
    ''' <summary>
    ''' Long allows sizes beyond the Integer range. The value is not checked against the downloaded
    ''' file here.
    ''' </summary>
    Private fileSizeField As Long
    
    Private messageField As String
    
    Private patchnotesField As String
    
    ''' <summary>
    ''' This can be Nothing when the response omits the version element, so callers should check it
    ''' before reading Major and the other parts.
    ''' </summary>
    Private versionField As ProgramVersion
    
    ''' <summary>
    ''' Defaults to False when the response leaves it out.
    ''' </summary>
    Private enabledField As Boolean
    
    Private updateNameField As String
    
    Private applicationNameField As String
    
    Public Property DownloadPath() As String
        Get
            Return Me.downloadPathField
        End Get
        Set
            Me.downloadPathField = value
        End Set
    End Property
    
    Public Property FtpUser() As String
        Get
            Return Me.ftpUserField
        End Get
        Set
            Me.ftpUserField = value
        End Set
    End Property
    
    Public Property FtpPassword() As String
        Get
            Return Me.ftpPasswordField
        End Get
        Set
            Me.ftpPasswordField = value
        End Set
    End Property
    
    Public Property FileName() As String
        Get
            Return Me.fileNameField
        End Get
        Set
            Me.fileNameField = value
        End Set
    End Property
    
    Public Property FileSize() As Long
        Get
            Return Me.fileSizeField
        End Get
        Set
            Me.fileSizeField = value
        End Set
    End Property
    
    Public Property Message() As String
        Get
            Return Me.messageField
        End Get
        Set
            Me.messageField = value
        End Set
    End Property
    
    Public Property Patchnotes() As String
        Get
            Return Me.patchnotesField
        End Get
        Set
            Me.patchnotesField = value
        End Set
    End Property
    
    Public Property Version() As ProgramVersion
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    Public Property Enabled() As Boolean
        Get
            Return Me.enabledField
        End Get
        Set
            Me.enabledField = value
        End Set
    End Property
    
    Public Property UpdateName() As String
        Get
            Return Me.updateNameField
        End Get
        Set
            Me.updateNameField = value
        End Set
    End Property
    
    Public Property ApplicationName() As String
        Get
            Return Me.applicationNameField
        End Get
        Set
            Me.applicationNameField = value
        End Set
    End Property
End Class

''' <summary>
''' Handler signature for GetUpdateCompleted. The sender is the UpdateService instance.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
Public Delegate Sub GetUpdateCompletedEventHandler(ByVal sender As Object, ByVal e As GetUpdateCompletedEventArgs)

''' <summary>
''' Completion args for GetUpdateAsync that keep the raw response values until Result is read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUpdateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The response values, with the return value at index 0. This is Nothing or empty when the
    ''' call failed or was cancelled.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly, in practice the proxy's callbacks, constructs these
    ''' args.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As PatchInfo
        Get
            ' Throws InvalidOperationException if the call was cancelled, or a
            ' TargetInvocationException wrapping Error if it failed, before results is indexed.
            Me.RaiseExceptionIfNecessary
            ' This is reached only on success, so index 0 holds the PatchInfo, which may still be
            ' Nothing if the service returned none.
            Return CType(Me.results(0),PatchInfo)
        End Get
    End Property
End Class

''' <summary>
''' The close and open operations share the plain AsyncCompletedEventArgs because they have no
''' result to carry.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
Public Delegate Sub CloseDataBaseConnectionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
Public Delegate Sub OpenDataBaseConnectionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
Public Delegate Sub GetDataBaseConnectionStateCompletedEventHandler(ByVal sender As Object, ByVal e As GetDataBaseConnectionStateCompletedEventArgs)

''' <summary>
''' Completion args for GetDataBaseConnectionStateAsync, following the same pattern as
''' GetUpdateCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDataBaseConnectionStateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The check-then-cast order is the same as in the other args classes, so a failed call throws
    ''' instead of casting an empty result.
    ''' </summary>
    Public ReadOnly Property Result() As ConnectionState
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ConnectionState)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
Public Delegate Sub PingUrlOrIpCompletedEventHandler(ByVal sender As Object, ByVal e As PingUrlOrIpCompletedEventArgs)

''' <summary>
''' Completion args for PingUrlOrIpAsync, holding the ping reply as the first result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PingUrlOrIpCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' After the check, this yields the reply string, which can be Nothing if the service sent
    ''' none.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0")>  _
Public Delegate Sub GetUpdateInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetUpdateInfoCompletedEventArgs)

''' <summary>
''' Completion args for GetUpdateInfoAsync, with the same shape as GetUpdateCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.1586.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUpdateInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws on failure or cancellation, as in the other args classes, and otherwise returns the
    ''' PatchInfo at index 0.
    ''' </summary>
    Public ReadOnly Property Result() As PatchInfo
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),PatchInfo)
        End Get
    End Property
End Class
