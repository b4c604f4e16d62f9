' Stand-in server for the two SOAP services the program calls (the version service behind
' wsCalranor and the batch service behind wsUpload). It replaces the real remote services for
' runs and tests on this machine and listens on localhost only.
' Usage: mono Server.exe <port> <latestVersion> <updateType R|I|O> <folder> <login:password:userId:providerId> [...]

Imports System.IO
Imports System.Net
Imports System.Text

Module Server

    ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    ReadOnly Verzia As XNamespace = "http://calranor/api/verzia"
    ReadOnly Tempuri As XNamespace = "http://tempuri.org/"
    ReadOnly Dokumenty As XNamespace = "http://zpis/api/portal/dokumentyTypy"

    Sub Main(ByVal args() As String)
        Dim accounts = args.Skip(4).Select(Function(a) a.Split(":"c)).ToList()
        Directory.CreateDirectory(args(3))
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://localhost:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("listening on http://localhost:" & args(0) & "/")
        Console.Out.Flush()

        Do
            Dim context = listener.GetContext()
            Dim operation As XElement = XDocument.Load(New System.Xml.XmlTextReader(context.Request.InputStream)).Root.Element(Soap + "Body").Elements().First()
            Dim answer As XElement
            Dim status As Integer = 200
            Select Case operation.Name.LocalName
                Case "ZistiVerziu"
                    answer = New XElement(Verzia + "ZistiVerziuResponse",
                        New XElement(Verzia + "ZistiVerziuResult",
                            New XElement(Verzia + "AktualnaVerzia", args(1)),
                            New XElement(Verzia + "TypAktualizacie", args(2))))
                Case "LoginVerification"
                    Dim account = accounts.FirstOrDefault(Function(a) a(0) = CStr(operation.Element(Tempuri + "Login")) AndAlso a(1) = CStr(operation.Element(Tempuri + "Password")))
                    answer = New XElement(Tempuri + "LoginVerificationResponse",
                        New XElement(Tempuri + "LoginVerificationResult",
                            New XElement(Tempuri + "UserId", If(account Is Nothing, "", account(2))),
                            New XElement(Tempuri + "ProviderId", If(account Is Nothing, "", account(3)))))
                Case "BatchUpload"
                    Dim userId = CStr(operation.Element(Tempuri + "UserId"))
                    Dim providerId = CStr(operation.Element(Tempuri + "ProviderId"))
                    If accounts.Any(Function(a) a(2) = userId AndAlso a(3) = providerId) Then
                        Dim name = CStr(operation.Element(Tempuri + "BatchName"))
                        Dim content = CStr(operation.Element(Tempuri + "BatchContent"))
                        File.WriteAllText(Path.Combine(args(3), Path.GetFileName(name)), content)
                        Dim lines = content.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries).Length
                        Dim receipt = "Potvrdenie o prijatí dávky" & vbCrLf &
                                      "Dávka: " & name & vbCrLf &
                                      "Počet riadkov: " & lines & vbCrLf &
                                      "Prijatá: " & DateTime.Now.ToString("dd.MM.yyyy HH:mm:ss") & vbCrLf
                        answer = New XElement(Tempuri + "BatchUploadResponse",
                            New XElement(Tempuri + "BatchUploadResult",
                                New XElement(Tempuri + "OutputDokument",
                                    New XElement(Dokumenty + "id", 0),
                                    New XElement(Dokumenty + "kodTlacovyDokument", "POTVRDENIE"),
                                    New XElement(Dokumenty + "nazovTlacovyDokument", "Potvrdenie o prijatí dávky " & name),
                                    New XElement(Dokumenty + "datumGenerovania", DateTime.Today.ToString("yyyy-MM-dd")),
                                    New XElement(Dokumenty + "obsah", Convert.ToBase64String(Encoding.UTF8.GetBytes(receipt))))))
                    Else
                        status = 500
                        answer = New XElement(Soap + "Fault",
                            New XElement("faultcode", "soap:Client"),
                            New XElement("faultstring", "Neznámy používateľ " & userId))
                    End If
                Case Else
                    status = 500
                    answer = New XElement(Soap + "Fault",
                        New XElement("faultcode", "soap:Client"),
                        New XElement("faultstring", "Neznáma operácia " & operation.Name.LocalName))
            End Select

            Dim body = Encoding.UTF8.GetBytes(New XDocument(New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap), New XElement(Soap + "Body", answer))).ToString())
            context.Response.StatusCode = status
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.ContentLength64 = body.Length
            context.Response.OutputStream.Write(body, 0, body.Length)
            context.Response.Close()
        Loop
    End Sub

End Module
