' A SOAP client for a web service with three operations: login verification, a latest-version
' check and batch upload. Each operation can be called synchronously, through a Begin/End pair, or
' through an event-based XxxAsync method whose completion raises a typed event. Calranor keeps the
' endpoint URL and a flag for whether the caller chose the credential mode, and its Url setter
' reads that flag. The result classes are filled by XML deserialization of the response. The three
' event-args classes carry the raw results array and rethrow any failure when Result is read.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsUpload
    
    ''' <summary>
    ''' The binding name and namespace in these attributes tie each operation below to the service
    ''' contract. The inherited SoapHttpClientProtocol does the HTTP transport and the XML
    ''' serialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="CalranorSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class Calranor
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' These completion callbacks are created on the first XxxAsync call and reused by later
        ''' calls, so no new delegate is allocated per request.
        ''' </summary>
        Private LoginVerificationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckLatestVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private BatchUploadOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False means default credentials were switched on automatically for a local URL and may
        ''' be dropped again. True means the caller set them, or the URL was not local at
        ''' construction, and the Url setter must leave them alone.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Reads the endpoint from application settings, so the target service can be changed by
        ''' configuration without code changes.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' This assignment goes through the shadowed Url setter below. The flag is still False
            ' at this point, and the setter only clears credentials when the old URL was local.
            Me.Url = My.MySettings.Default.calraNor_wsUpload_Calranor
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Setting the shadowed property marks the choice as explicit. The next line must
                ' therefore come after it, to record that this was an automatic choice the Url
                ' setter may later undo.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Example: settings point at localhost on port 8080, so the constructor turns default
        ''' credentials on with the flag False. Assigning a URL on another host later clears them.
        ''' If the caller had set UseDefaultCredentials themselves, the setting survives the URL
        ''' change.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes to MyBase rather than the shadowed property, so the flag stays False
                    ' and the change is not counted as the caller's choice.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment through this property, even of the current value, pins the credential
        ''' mode against later Url changes.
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
        ''' These events fire only for calls started with the XxxAsync methods. Begin/End calls
        ''' report through their AsyncCallback instead.
        ''' </summary>
        Public Event LoginVerificationCompleted As LoginVerificationCompletedEventHandler
        
        Public Event CheckLatestVersionCompleted As CheckLatestVersionCompletedEventHandler
        
        Public Event BatchUploadCompleted As BatchUploadCompletedEventHandler
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoginVerification", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoginVerification(ByVal Login As String, ByVal Password As String) As LoginVerificationResult
            ' With wrapped parameter style, the request element names come from the parameter
            ' names and the array order must match the method signature. Renaming Login or
            ' Password therefore changes the XML sent. results(0) holds the deserialized return
            ' value.
            Dim results() As Object = Me.Invoke("LoginVerification", New Object() {Login, Password})
            Return CType(results(0),LoginVerificationResult)
        End Function
        
        ''' <summary>
        ''' The IAsyncResult returned here must be passed to EndLoginVerification to obtain the
        ''' result or the failure.
        ''' </summary>
        Public Function BeginLoginVerification(ByVal Login As String, ByVal Password As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("LoginVerification", New Object() {Login, Password}, callback, asyncState)
        End Function
        
        Public Function EndLoginVerification(ByVal asyncResult As System.IAsyncResult) As LoginVerificationResult
            ' EndInvoke blocks until the call finishes and throws any fault or transport error
            ' raised by the request.
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),LoginVerificationResult)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState means the call cannot be singled out later through
        ''' CancelAsync.
        ''' </summary>
        Public Overloads Sub LoginVerificationAsync(ByVal Login As String, ByVal Password As String)
            Me.LoginVerificationAsync(Login, Password, Nothing)
        End Sub
        
        Public Overloads Sub LoginVerificationAsync(ByVal Login As String, ByVal Password As String, ByVal userState As Object)
            If (Me.LoginVerificationOperationCompleted Is Nothing) Then
                Me.LoginVerificationOperationCompleted = AddressOf Me.OnLoginVerificationOperationCompleted
            End If
            ' The completion callback runs through the synchronization context captured when this
            ' call started, so a handler on a UI thread can touch controls directly.
            Me.InvokeAsync("LoginVerification", New Object() {Login, Password}, Me.LoginVerificationOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoginVerificationOperationCompleted(ByVal arg As Object)
            ' LoginVerificationCompletedEvent is the backing field VB creates for the event. It is
            ' Nothing when no handler is attached, and then the args object is never built.
            If (Not (Me.LoginVerificationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on unchanged, so a failed or cancelled call still
                ' raises the event, and reading Result afterwards rethrows.
                RaiseEvent LoginVerificationCompleted(Me, New LoginVerificationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckLatestVersion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckLatestVersion() As LatestVersionResult
            ' An upper bound of -1 makes an array with zero elements, matching an operation that
            ' takes no parameters.
            Dim results() As Object = Me.Invoke("CheckLatestVersion", New Object(-1) {})
            Return CType(results(0),LatestVersionResult)
        End Function
        
        Public Function BeginCheckLatestVersion(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The empty argument array must stay, because the operation is looked up by name and
            ' its parameters are checked against this array.
            Return Me.BeginInvoke("CheckLatestVersion", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndCheckLatestVersion(ByVal asyncResult As System.IAsyncResult) As LatestVersionResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),LatestVersionResult)
        End Function
        
        Public Overloads Sub CheckLatestVersionAsync()
            Me.CheckLatestVersionAsync(Nothing)
        End Sub
        
        Public Overloads Sub CheckLatestVersionAsync(ByVal userState As Object)
            If (Me.CheckLatestVersionOperationCompleted Is Nothing) Then
                Me.CheckLatestVersionOperationCompleted = AddressOf Me.OnCheckLatestVersionOperationCompleted
            End If
            ' This has the same lazy callback setup as LoginVerificationAsync. Only the operation
            ' name and the event raised differ.
            Me.InvokeAsync("CheckLatestVersion", New Object(-1) {}, Me.CheckLatestVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckLatestVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckLatestVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckLatestVersionCompleted(Me, New CheckLatestVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BatchUpload", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BatchUpload(ByVal ProviderId As String, ByVal UserId As String, ByVal BatchName As String, ByVal BatchContent As String) As BatchUploadResult
            ' The four strings are sent in signature order. Swapping ProviderId and UserId here
            ' would put each value under the other's element name.
            Dim results() As Object = Me.Invoke("BatchUpload", New Object() {ProviderId, UserId, BatchName, BatchContent})
            Return CType(results(0),BatchUploadResult)
        End Function
        
        Public Function BeginBatchUpload(ByVal ProviderId As String, ByVal UserId As String, ByVal BatchName As String, ByVal BatchContent As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' BatchContent travels inline in the SOAP body as a string, so the size of the request
            ' grows with the batch.
            Return Me.BeginInvoke("BatchUpload", New Object() {ProviderId, UserId, BatchName, BatchContent}, callback, asyncState)
        End Function
        
        Public Function EndBatchUpload(ByVal asyncResult As System.IAsyncResult) As BatchUploadResult
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),BatchUploadResult)
        End Function
        
        Public Overloads Sub BatchUploadAsync(ByVal ProviderId As String, ByVal UserId As String, ByVal BatchName As String, ByVal BatchContent As String)
            Me.BatchUploadAsync(ProviderId, UserId, BatchName, BatchContent, Nothing)
        End Sub
        
        Public Overloads Sub BatchUploadAsync(ByVal ProviderId As String, ByVal UserId As String, ByVal BatchName As String, ByVal BatchContent As String, ByVal userState As Object)
            If (Me.BatchUploadOperationCompleted Is Nothing) Then
                Me.BatchUploadOperationCompleted = AddressOf Me.OnBatchUploadOperationCompleted
            End If
            ' The userState given here is the key CancelAsync uses to stop this particular upload.
            Me.InvokeAsync("BatchUpload", New Object() {ProviderId, UserId, BatchName, BatchContent}, Me.BatchUploadOperationCompleted, userState)
        End Sub
        
        Private Sub OnBatchUploadOperationCompleted(ByVal arg As Object)
            If (Not (Me.BatchUploadCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler should check e.Error and e.Cancelled before reading e.Result, which
                ' throws in either case.
                RaiseEvent BatchUploadCompleted(Me, New BatchUploadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only calls started with an XxxAsync method and the same userState are affected. Their
        ''' completion event still fires, with Cancelled set.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether the endpoint counts as a local development service. Nothing or empty
        ''' returns False. A relative or malformed URL makes New Uri throw UriFormatException, which
        ''' then reaches the constructor or the Url setter.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Response type for LoginVerification. Each property is filled from the element of the same
    ''' name, and any element missing from the response leaves its property Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class LoginVerificationResult
        
        Private userIdField As String
        
        Private gridCardIdField As String
        
        Private providerIdField As String
        
        Private encryptedField As String
        
        Public Property UserId() As String
            Get
                Return Me.userIdField
            End Get
            Set
                Me.userIdField = value
            End Set
        End Property
        
        Public Property GridCardId() As String
            Get
                Return Me.gridCardIdField
            End Get
            Set
                Me.gridCardIdField = value
            End Set
        End Property
        
        Public Property ProviderId() As String
            Get
                Return Me.providerIdField
            End Get
            Set
                Me.providerIdField = value
            End Set
        End Property
        
        Public Property Encrypted() As String
            Get
                Return Me.encryptedField
            End Get
            Set
                Me.encryptedField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Its elements belong to a different XML namespace from the other result types. A response
    ''' that uses the wrong namespace for this object deserializes to empty properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://zpis/api/portal/dokumentyTypy")>  _
    Public Class APIVystupnyDokumentType
        
        ''' <summary>
        ''' As a non-nullable Long, a missing id element reads as 0, which cannot be told apart from
        ''' a real id of 0.
        ''' </summary>
        Private idField As Long
        
        Private kodTlacovyDokumentField As String
        
        Private nazovTlacovyDokumentField As String
        
        ''' <summary>
        ''' With the date data type, only the calendar date is written and read. Any time of day on
        ''' the value is not carried.
        ''' </summary>
        Private datumGenerovaniaField As Date
        
        ''' <summary>
        ''' Carried in the XML as base64 text and decoded to bytes on read. With IsNullable, Nothing
        ''' is sent as an explicit nil element rather than left out.
        ''' </summary>
        Private obsahField() As Byte
        
        ''' <summary>
        ''' The value is paired with poslModifFieldSpecified. An absent element leaves both unset,
        ''' while a nil element sets the flag True and leaves the value Nothing.
        ''' </summary>
        Private poslModifField As System.Nullable(Of Date)
        
        Private poslModifFieldSpecified As Boolean
        
        Private ciarovyKodField As String
        
        Public Property id() As Long
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        Public Property kodTlacovyDokument() As String
            Get
                Return Me.kodTlacovyDokumentField
            End Get
            Set
                Me.kodTlacovyDokumentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nazovTlacovyDokument() As String
            Get
                Return Me.nazovTlacovyDokumentField
            End Get
            Set
                Me.nazovTlacovyDokumentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property datumGenerovania() As Date
            Get
                Return Me.datumGenerovaniaField
            End Get
            Set
                Me.datumGenerovaniaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary", IsNullable:=true)>  _
        Public Property obsah() As Byte()
            Get
                Return Me.obsahField
            End Get
            Set
                Me.obsahField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property poslModif() As System.Nullable(Of Date)
            Get
                Return Me.poslModifField
            End Get
            Set
                Me.poslModifField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML, while the serializer still uses it to decide
        ''' whether poslModif is written. A caller sending this type must set both.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property poslModifSpecified() As Boolean
            Get
                Return Me.poslModifFieldSpecified
            End Get
            Set
                Me.poslModifFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ciarovyKod() As String
            Get
                Return Me.ciarovyKodField
            End Get
            Set
                Me.ciarovyKodField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class BatchUploadResult
        
        ''' <summary>
        ''' Nothing when the response has no OutputDokument element, so callers need to check before
        ''' using it.
        ''' </summary>
        Private outputDokumentField As APIVystupnyDokumentType
        
        Public Property OutputDokument() As APIVystupnyDokumentType
            Get
                Return Me.outputDokumentField
            End Get
            Set
                Me.outputDokumentField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Class LatestVersionResult
        
        ''' <summary>
        ''' All version parts are strings and must be parsed before any numeric comparison, since
        ''' ordinal string order puts "10" before "9".
        ''' </summary>
        Private latestVersionField As String
        
        Private majorVersionField As String
        
        Private minorVersionField As String
        
        Private buildVersionField As String
        
        Private updateTypeField As String
        
        Public Property LatestVersion() As String
            Get
                Return Me.latestVersionField
            End Get
            Set
                Me.latestVersionField = value
            End Set
        End Property
        
        Public Property MajorVersion() As String
            Get
                Return Me.majorVersionField
            End Get
            Set
                Me.majorVersionField = value
            End Set
        End Property
        
        Public Property MinorVersion() As String
            Get
                Return Me.minorVersionField
            End Get
            Set
                Me.minorVersionField = value
            End Set
        End Property
        
        Public Property BuildVersion() As String
            Get
                Return Me.buildVersionField
            End Get
            Set
                Me.buildVersionField = value
            End Set
        End Property
        
        Public Property UpdateType() As String
            Get
                Return Me.updateTypeField
            End Get
            Set
                Me.updateTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps the outcome of a LoginVerificationAsync call. The results array is stored as given,
    ''' and its first element is the return value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LoginVerificationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As LoginVerificationResult
            Get
                ' If Error is set, this throws a TargetInvocationException wrapping that error. If
                ' Cancelled is set, it throws InvalidOperationException, so results(0) is only
                ' read after a successful call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),LoginVerificationResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckLatestVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As LatestVersionResult
            Get
                ' This is the same guard as for LoginVerification. Reading Result after a
                ' cancelled version check throws rather than returning Nothing.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),LatestVersionResult)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BatchUploadCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As BatchUploadResult
            Get
                ' This is the same guard again. An upload that failed on the server surfaces here
                ' as a wrapped exception when Result is read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),BatchUploadResult)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The signature handlers must match to subscribe to LoginVerificationCompleted. sender is the
    ''' Calranor instance that made the call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub LoginVerificationCompletedEventHandler(ByVal sender As Object, ByVal e As LoginVerificationCompletedEventArgs)
    
    ''' <summary>
    ''' The handler type for CheckLatestVersionCompleted. e.Result is a LatestVersionResult once
    ''' Error and Cancelled have been checked.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub CheckLatestVersionCompletedEventHandler(ByVal sender As Object, ByVal e As CheckLatestVersionCompletedEventArgs)
    
    ''' <summary>
    ''' The handler type for BatchUploadCompleted. e.UserState returns the object passed to
    ''' BatchUploadAsync, which lets a handler tell concurrent uploads apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub BatchUploadCompletedEventHandler(ByVal sender As Object, ByVal e As BatchUploadCompletedEventArgs)
    
End Namespace
