Namespace wsCalranor
    
    ''' <summary>
    ''' Client for the version service. The endpoint URL comes from application settings. The
    ''' WSE base class carries the username token and the policy set by the caller.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="CalranorSoapServiceSoap", [Namespace]:="http://calranor/api/verzia")>  _
    Public Class CalranorSoapService
        Inherits Microsoft.Web.Services3.WebServicesClientProtocol
        
        ''' <summary>
        ''' Each new proxy reads its endpoint from the application setting when it is constructed;
        ''' assigning Url afterwards redirects only that instance.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.calraNor_wsCalranor_CalranorSoapService
        End Sub
        
        ''' <summary>
        ''' Document/literal, wrapped: the request body is one ZistiVerziu element in the verzia
        ''' namespace wrapping the vstup element, and the reply is read from ZistiVerziuResponse
        ''' holding ZistiVerziuResult, the default names for a wrapped method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://calranor/api/verzia/ZistiVerziu", RequestNamespace:="http://calranor/api/verzia", ResponseNamespace:="http://calranor/api/verzia", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ZistiVerziu(ByVal vstup As ZistiVerziuVstup) As ZistiVerziuVystup
            ' Element 0 of the result holds the return value. A server fault is thrown here as an
            ' exception.
            Dim results() As Object = Me.Invoke("ZistiVerziu", New Object() {vstup})
            ' The cast only narrows the Object the serializer produced; if element 0 is Nothing,
            ' CType passes Nothing on, so the caller gets Nothing rather than an exception.
            Return CType(results(0),ZistiVerziuVystup)
        End Function
    End Class
    
    ''' <summary>
    ''' Request wrapper for ZistiVerziu; XmlSerializer writes it in the verzia namespace with the
    ''' user token as its only child.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calranor/api/verzia")>  _
    Public Class ZistiVerziuVstup
        
        ''' <summary>
        ''' While this is Nothing, XmlSerializer leaves the TokenPouzivatela element out of the
        ''' request.
        ''' </summary>
        Private tokenPouzivatelaField As APITokenPouzivatela
        
        Public Property TokenPouzivatela() As APITokenPouzivatela
            Get
                Return Me.tokenPouzivatelaField
            End Get
            Set
                Me.tokenPouzivatelaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' User token carried inside the request: login, the DodavatelSW text and an optional call time
    ''' limit, each serialized as a child element in the verzia namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calranor/api/verzia")>  _
    Public Class APITokenPouzivatela
        
        Private loginField As String
        
        Private dodavatelSWField As String
        
        ''' <summary>
        ''' An Integer always holds a value, 0 by default, so whether it is sent depends only on the
        ''' Specified flag below.
        ''' </summary>
        Private casovyLimitVolaniaField As Integer
        
        Private casovyLimitVolaniaFieldSpecified As Boolean
        
        Public Property Login() As String
            Get
                Return Me.loginField
            End Get
            Set
                Me.loginField = value
            End Set
        End Property
        
        Public Property DodavatelSW() As String
            Get
                Return Me.dodavatelSWField
            End Get
            Set
                Me.dodavatelSWField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter does not touch CasovyLimitVolaniaSpecified; a caller that sets only this
        ''' value still sends no limit, so both must be set.
        ''' </summary>
        Public Property CasovyLimitVolania() As Integer
            Get
                Return Me.casovyLimitVolaniaField
            End Get
            Set
                Me.casovyLimitVolaniaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Not serialized itself. By XmlSerializer convention, when it is False the
        ''' CasovyLimitVolania element is left out of the request.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CasovyLimitVolaniaSpecified() As Boolean
            Get
                Return Me.casovyLimitVolaniaFieldSpecified
            End Get
            Set
                Me.casovyLimitVolaniaFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply to ZistiVerziu: the current version as "major.minor.build" and the update type
    ''' (R required, I important, O optional).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://calranor/api/verzia")>  _
    Public Class ZistiVerziuVystup
        
        ''' <summary>
        ''' Kept exactly as the text in the reply; nothing here parses or checks the version format,
        ''' and a missing element leaves it Nothing.
        ''' </summary>
        Private aktualnaVerziaField As String
        
        Private typAktualizacieField As String
        
        Public Property AktualnaVerzia() As String
            Get
                Return Me.aktualnaVerziaField
            End Get
            Set
                Me.aktualnaVerziaField = value
            End Set
        End Property
        
        Public Property TypAktualizacie() As String
            Get
                Return Me.typAktualizacieField
            End Get
            Set
                Me.typAktualizacieField = value
            End Set
        End Property
    End Class
    
End Namespace
