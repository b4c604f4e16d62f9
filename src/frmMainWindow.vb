''' <summary>
''' Main MDI window. On load it sets its title from the web service URL and the application version,
''' loads the settings into a hidden child form, and runs a version check against the service that
''' can close the application. CheckLatestVersion reads the proxy address and port from that
''' settings form, so the settings must be loaded before the check runs. Menu handlers open child
''' forms inside this window. The two insurer menus share one form class and differ only in title
''' and AllowedIC code. Each click creates a new child, and its reference replaces the one held in
''' the field.
''' </summary>
Public Class frmMainWindow

    Public mySettings As frmSettings
    Public myHospitalizacie3 As frmHospitalizacie3
    Public myRozhranie As RozhranieDisplay

    Private Sub frmMainWindow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Verzia As String = My.Application.Info.Version.Major.ToString + "." + _
                                My.Application.Info.Version.Minor.ToString + "." + _
                                My.Application.Info.Version.Build.ToString
        ' A service proxy is created only to read its configured Url. The title label comes from
        ' the first marker substring found in the URL, checked in order, with the plain title as
        ' the fallback.
        Dim mySession As New wsCalranor.CalranorSoapService()

        If mySession.Url.Contains("veasc") Then
            Me.Text = "calraNor VYV " + Verzia
        Else
            If mySession.Url.Contains("teasc") Then
                Me.Text = "calraNor TEST " + Verzia
            Else
                Me.Text = "calraNor " + Verzia
            End If
        End If

        mySession.Dispose()

        ' The settings form is created once and kept hidden. The settings menu only makes it
        ' visible again, so its field values persist between uses.
        mySettings = New frmSettings
        mySettings.MdiParent = Me
        mySettings.StartPosition = FormStartPosition.Manual
        mySettings.Location = New Drawing.Point(0, 0)
        mySettings.Visible = False

        ' This must run before CheckLatestVersion, which reads the proxy fields from this form.
        mySettings.LoadIni()

        ' Only a mandatory update makes the check return something other than OK, so that is the
        ' only case in which the window closes during load.
        If CheckLatestVersion() <> Windows.Forms.DialogResult.OK Then
            Me.Close()
        End If

    End Sub

    Private Sub mnuSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSettings.Click
        mySettings.Visible = True
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub

    Private Sub mnuDovera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDovera.Click
        myHospitalizacie3 = New frmHospitalizacie3
        myHospitalizacie3.MdiParent = Me
        myHospitalizacie3.Text = "Dôvera ZP"
        myHospitalizacie3.AllowedIC = "24"
        myHospitalizacie3.StartPosition = FormStartPosition.Manual
        myHospitalizacie3.Location = New Drawing.Point(0, 0)

        ' The window is restored to Normal first so the size set below applies to the visible
        ' window.
        Me.WindowState = FormWindowState.Normal

        ' The main window is sized from the child form's dimensions plus fixed offsets.
        Me.Width = myHospitalizacie3.Width + 23
        Me.Height = myHospitalizacie3.Height + 68

        myHospitalizacie3.Show()

    End Sub

    ''' <summary>
    ''' Asks the service for the current version and compares it with the installed one. It returns
    ''' Abort only for a newer version flagged "R"; every other path, including service errors,
    ''' returns OK and the application keeps running.
    ''' </summary>
    Protected Function CheckLatestVersion() As DialogResult
        Dim service As New wsCalranor.CalranorSoapService()
        Dim cookies As New System.Net.CookieContainer()
        Dim IPProxy As String
        Dim PortProxy As String
        Dim InstalledVersion As String
        Dim Result As System.Windows.Forms.DialogResult = Windows.Forms.DialogResult.OK

        Dim input As wsCalranor.ZistiVerziuVstup
        Dim output As wsCalranor.ZistiVerziuVystup

        IPProxy = mySettings.txtIP.Text
        PortProxy = mySettings.txtPort.Text

        If IPProxy <> "" And PortProxy <> "" Then
            Dim ProxyURL As String = "http://" + IPProxy + ":" + PortProxy + "/"
            Dim ProxyObject As New System.Net.WebProxy(ProxyURL)

            ' The settings hold no proxy account: the proxy gets the signed-in user's credentials.
            ProxyObject.Credentials = System.Net.CredentialCache.DefaultCredentials
            service.Proxy = ProxyObject
        End If

        service.CookieContainer = cookies
        service.PreAuthenticate = True


        ' output is created before the call so the Catch block still has an object to write to
        ' when the service call throws.
        output = New wsCalranor.ZistiVerziuVystup
        input = New wsCalranor.ZistiVerziuVstup
        input.TokenPouzivatela = New wsCalranor.APITokenPouzivatela
        input.TokenPouzivatela.Login = "apiaccount"
        input.TokenPouzivatela.DodavatelSW = "VENDOR_CODE_PLACEHOLDER"
        ' With the Specified flag False, the serializer leaves the optional time-limit field out
        ' of the request.
        input.TokenPouzivatela.CasovyLimitVolaniaSpecified = False

        ' The username token becomes the client credential, and the policy below asserts
        ' username-over-transport, so the token is sent over the transport connection.
        Dim provider As New Microsoft.Web.Services3.Design.UsernameTokenProvider("apiaccount", "PASSWORD_PLACEHOLDER")
        Dim token As Microsoft.Web.Services3.Security.Tokens.UsernameToken = provider.GetToken()

        service.SetClientCredential(Of Microsoft.Web.Services3.Security.Tokens.UsernameToken)(token)
        Dim policy As Microsoft.Web.Services3.Design.Policy
        Dim assert(0) As Microsoft.Web.Services3.Design.PolicyAssertion
        assert(0) = New Microsoft.Web.Services3.Design.UsernameOverTransportAssertion
        policy = New Microsoft.Web.Services3.Design.Policy(assert)

        service.SetPolicy(policy)

        Try
            output = service.ZistiVerziu(input)

            If Not output Is Nothing Then
                InstalledVersion = My.Application.Info.Version.Major.ToString + "." + _
                                My.Application.Info.Version.Minor.ToString + "." + _
                                My.Application.Info.Version.Build.ToString

                ' Version compares each part numerically, so 1.2.10 counts as newer than 1.2.9,
                ' which a string comparison would get wrong. A malformed server version throws,
                ' lands in the Catch, and returns OK.
                If New Version(output.AktualnaVerzia) > New Version(InstalledVersion) Then

                    Select Case output.TypAktualizacie
                        Case "R"
                            MessageBox.Show(String.Format("Vaša verzia programu ({0}) je rozdielna od aktuálnej ({1}). Aktualizácia bola označená ako nutná. Prosím stiahnite a nainštalujte si novú verziu programu z Elektronickej pobočky Dôvery, kde nájdete aj podrobný zoznam opráv. Program bude teraz ukončený.", InstalledVersion, output.AktualnaVerzia))
                            Result = Windows.Forms.DialogResult.Abort
                        Case "I"
                            MessageBox.Show(String.Format("Vaša verzia programu ({0}) je rozdielna od aktuálnej ({1}). Aktualizácia bola označená ako dôležitá. Môžete používať aj naďalej vašu verziu bez obmedzení, odporúčame Vám však stiahnuť a nainštalovať si novú verziu programu z Elektronickej pobočky Dôvery, kde nájdete aj podrobný zoznam opráv.", InstalledVersion, output.AktualnaVerzia))
                            Result = Windows.Forms.DialogResult.OK
                        Case "O"
                            MessageBox.Show(String.Format("Vaša verzia programu ({0}) je rozdielna od aktuálnej ({1}). Aktualizácia bola označená ako nedôležitá. Môžete používať aj naďalej vašu verziu bez obmedzení, odporúčame Vám však stiahnuť a nainštalovať si novú verziu programu z Elektronickej pobočky Dôvery, kde nájdete aj podrobný zoznam opráv.", InstalledVersion, output.AktualnaVerzia))
                            Result = Windows.Forms.DialogResult.OK
                    End Select
                Else
                    Result = Windows.Forms.DialogResult.OK

                End If
            Else
                'application version should exist for connection in server side
                output = New wsCalranor.ZistiVerziuVystup
                output.AktualnaVerzia = Application.ProductVersion
                Result = Windows.Forms.DialogResult.OK
            End If
        Catch ex As Exception
            ' After a failed call, output still holds the object created before the Try, so this
            ' assignment has a target.
            output.AktualnaVerzia = Application.ProductVersion
            Result = Windows.Forms.DialogResult.OK
        End Try

        CheckLatestVersion = Result
    End Function


    Private Sub mnuRozhranie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRozhranie.Click
        ' The same form class shows different content, chosen by the documents type passed to its
        ' constructor.
        myRozhranie = New RozhranieDisplay(DocumentsType.Rozhranie)
        myRozhranie.MdiParent = Me
        myRozhranie.StartPosition = FormStartPosition.Manual
        myRozhranie.Location = New Drawing.Point(0, 0)

        myRozhranie.Show()

    End Sub

    Private Sub mnuSupisZmien_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSupisZmien.Click
        myRozhranie = New RozhranieDisplay(DocumentsType.ChangeLog)
        myRozhranie.MdiParent = Me
        myRozhranie.StartPosition = FormStartPosition.Manual
        myRozhranie.Location = New Drawing.Point(0, 0)

        myRozhranie.Show()
    End Sub

    Private Sub mnuVszp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVszp.Click
        myHospitalizacie3 = New frmHospitalizacie3
        myHospitalizacie3.MdiParent = Me
        myHospitalizacie3.StartPosition = FormStartPosition.Manual
        myHospitalizacie3.Location = New Drawing.Point(0, 0)

        myHospitalizacie3.Text = "VŠZP"
        ' Same setup as the other insurer menu, with its own title and AllowedIC code.
        myHospitalizacie3.AllowedIC = "25"

        Me.WindowState = FormWindowState.Normal

        Me.Width = myHospitalizacie3.Width + 23
        Me.Height = myHospitalizacie3.Height + 68

        myHospitalizacie3.Show()

    End Sub
End Class
