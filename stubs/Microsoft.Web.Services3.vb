' Stand-in for the WSE 3.0 library (Microsoft.Web.Services3), which no package registry serves.
' It provides only the members the program calls. It keeps the username token and the policy the
' caller sets on the proxy, but does not sign or secure the message. Compiled only on non-Windows
' builds.

Namespace Global.Microsoft.Web.Services3

    Public Class WebServicesClientProtocol
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        Private clientCredential As Object
        Private policy As Design.Policy

        Public Sub SetClientCredential(Of T)(ByVal token As T)
            clientCredential = token
        End Sub

        Public Sub SetPolicy(ByVal policy As Design.Policy)
            Me.policy = policy
        End Sub
    End Class

End Namespace

Namespace Global.Microsoft.Web.Services3.Design

    Public Class UsernameTokenProvider
        Private ReadOnly user As String
        Private ReadOnly password As String

        Public Sub New(ByVal user As String, ByVal password As String)
            Me.user = user
            Me.password = password
        End Sub

        Public Function GetToken() As Security.Tokens.UsernameToken
            Return New Security.Tokens.UsernameToken(user, password)
        End Function
    End Class

    Public Class Policy
        Private ReadOnly assertions() As PolicyAssertion

        Public Sub New(ByVal assertions() As PolicyAssertion)
            Me.assertions = assertions
        End Sub
    End Class

    Public MustInherit Class PolicyAssertion
    End Class

    Public Class UsernameOverTransportAssertion
        Inherits PolicyAssertion
    End Class

End Namespace

Namespace Global.Microsoft.Web.Services3.Security.Tokens

    Public Class UsernameToken
        Public ReadOnly Property Username As String
        Public ReadOnly Property Password As String

        Public Sub New(ByVal username As String, ByVal password As String)
            Me.Username = username
            Me.Password = password
        End Sub
    End Class

End Namespace
