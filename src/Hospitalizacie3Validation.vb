''' <summary>
''' Checks the fields of a hospitalization batch, both the header values (PZS code, batch type,
''' batch date, insurer, counters, batch character) and the fields of each row. Every method either
''' returns the message itself or returns a Boolean with the message in a ByRef argument; in both
''' cases "" means the value passes. ValidRow runs the row checks over one row's fields in a string
''' array and collects one message per field into a 24-entry array. Most of its checks depend on the
''' row type f(0) and the hospitalization type f(7), because these decide which fields are required
''' and which values are allowed. No state is kept between calls, but some checks correct values
''' through ByRef arguments: the padded time and the sender code and type. ValidRow writes these
''' back into the caller's array.
''' </summary>
Public Class Hospitalizacie3Validation

#Region " ValidPZS "
    ''' <summary>
    ''' PZS code check. The trimmed value must have six characters. The first must be one of N, O,
    ''' P, R, S, U or X in either case, and the other five must pass IsNumeric. The first check that
    ''' fails sets msgError and returns False; success clears msgError. Example: "p12345" passes,
    ''' "Q12345" fails on the letter, and "P1234" fails on length before any Substring runs.
    ''' </summary>
    Public Function ValidPZS(ByVal sPZS As String, ByRef msgError As String) As Boolean
        If sPZS.Trim.Length <> 6 Then
            msgError = "Nesprávna dĺžka kódu PZS." & vbNewLine _
                    & "Kód PZS musí byť v tvare P99999, kde " & vbNewLine _
                    & "P je označenie zariadenia a nadobúda jednu z hodnôt N, O, P, R, S, U, X" & vbNewLine _
                    & "99999 je päťmiestne číslo pridelené ÚDZS" & vbNewLine
            Return False
        End If

        ' The length check above guarantees six trimmed characters, so Substring(0, 1) here and
        ' Substring(1, 5) below stay in range even though VB's And evaluates every operand.
        If UCase(sPZS.Trim.Substring(0, 1)) <> "P" And UCase(sPZS.Trim.Substring(0, 1)) <> "N" And _
            UCase(sPZS.Trim.Substring(0, 1)) <> "O" And UCase(sPZS.Trim.Substring(0, 1)) <> "R" And _
             UCase(sPZS.Trim.Substring(0, 1)) <> "S" And UCase(sPZS.Trim.Substring(0, 1)) <> "U" And _
             UCase(sPZS.Trim.Substring(0, 1)) <> "X" Then

            msgError = "Nesprávny znak na začiatku kódu PZS." & vbNewLine _
                    & "Kód PZS musí byť v tvare P99999, kde " & vbNewLine _
                    & "P je označenie zariadenia a nadobúda jednu z hodnôt N, O, P, R, S, U, X" & vbNewLine _
                    & "99999 je päťmiestne číslo pridelené ÚDZS" & vbNewLine
            Return False
        End If

        If Not IsNumeric(sPZS.Trim.Substring(1, 5)) Then
            msgError = "Nesprávny číselný kód v PZS." & vbNewLine _
                    & "Kód PZS musí byť v tvare P99999, kde " & vbNewLine _
                    & "P je označenie zariadenia a nadobúda jednu z hodnôt N, O, P, R, S, U, X" & vbNewLine _
                    & "99999 je päťmiestne číslo pridelené ÚDZS" & vbNewLine
            Return False
        End If

        msgError = ""
        Return True
    End Function
#End Region

#Region " ValidTyp "
    ''' <summary>
    ''' The batch type must equal "901" exactly, with no trimming, so " 901" gets the message.
    ''' Returns "" when the value passes.
    ''' </summary>
    Public Function ValidTyp(ByVal sInput As String) As String
        Dim sResponse As String

        If sInput <> "901" Then
            sResponse = "Povolená hodnota pre typ dávky je 901." & vbNewLine
        Else
            sResponse = ""
        End If
        Return sResponse
    End Function
#End Region

#Region " ValidDatum "
    ''' <summary>
    ''' Batch date in RRRRMMDD form. Eight characters that pass IsNumeric are rearranged to
    ''' "DD.MM.RRRR" and tested with IsDate under the current culture; for example "20130901"
    ''' becomes "01.09.2013". On success sDatumDavky receives that date and "" is returned.
    ''' </summary>
    Public Function ValidDatum(ByVal sDatum As String, ByRef sDatumDavky As Date) As String
        Dim sResponse As String
        If Len(sDatum) = 8 And IsNumeric(sDatum) Then
            ' The Len check in the enclosing If keeps offsets 0, 4 and 6 inside the string, so the
            ' Substring calls cannot fail here.
            If IsDate(sDatum.Substring(6, 2) & "." & sDatum.Substring(4, 2) & "." & sDatum.Substring(0, 4)) Then
                sResponse = ""
                sDatumDavky = CDate(sDatum.Substring(6, 2) & "." & sDatum.Substring(4, 2) & "." & sDatum.Substring(0, 4))
                Return sResponse
            End If

        End If
        ' On any failure the ByRef date is still set, to the current moment, so the caller always
        ' holds a usable Date beside the message.
        sDatumDavky = Now
        sResponse = "Dátum je číselný a musí byť v tvare RRRRMMDD, kde RRRR je rok, MM je mesiac a DD je deň." & vbNewLine
        Return sResponse
    End Function
#End Region

#Region " ValidPoistovna "
    ''' <summary>
    ''' Insurer code. The trimmed length must be 2 to 4. Its first two characters become sPoistovna
    ''' and must equal AllowedValue exactly. Example: "2500" gives "25", which passes only when
    ''' AllowedValue is "25". "2" fails on length and leaves sPoistovna unchanged.
    ''' </summary>
    Public Function ValidPoistovna(ByVal sInput As String, ByRef sPoistovna As String, ByVal AllowedValue As String) As String
        Dim sResponse As String

        If sInput.Trim.Length < 2 Or sInput.Trim.Length > 4 Then
            sResponse = "Číslo poisťovne musí byť v tvare XX, kde XX je kód poisťovne." & vbNewLine
            Return sResponse
        End If

        ' sPoistovna is written before the comparison with AllowedValue, so the caller gets the
        ' two-character prefix even when the code is then rejected.
        If sInput.Trim.Length > 2 Then
            sPoistovna = sInput.Trim.Substring(0, 2)
        Else
            sPoistovna = sInput.Trim
        End If

        If AllowedValue <> sPoistovna Then
            sResponse = "Číslo poisťovne musí byť v tvare XX, kde PP je kód poisťovne. V súčasnosti je povolená hodnota 24, 25." & vbNewLine
            Return sResponse
        End If

        sResponse = ""
        Return sResponse
    End Function
#End Region

#Region " ValidPoradoveCislo "
    ''' <summary>
    ''' Sequence number: returns "" when IsNumeric accepts the value, otherwise the message.
    ''' </summary>
    Public Function ValidPoradoveCislo(ByVal sInput As String) As String
        Dim sResponse As String

        If Not IsNumeric(sInput) Then
            sResponse = "Poradové číslo musí byť typu INT." & vbNewLine
            Return sResponse
        End If

        sResponse = ""
        Return sResponse
    End Function
#End Region

#Region " ValidPocetRiadkov "
    ''' <summary>
    ''' Row count: same rule as the sequence number, IsNumeric alone decides.
    ''' </summary>
    Public Function ValidPocetRiadkov(ByVal sInput As String) As String
        Dim sResponse As String

        If Not IsNumeric(sInput) Then
            sResponse = "Počet riadkov musí byť typu INT." & vbNewLine
            Return sResponse
        End If

        sResponse = ""
        Return sResponse
    End Function
#End Region

#Region " ValidCharakter "
    ''' <summary>
    ''' Batch character: only the exact strings "N", "A" and "X" pass. Lower case or padded values
    ''' get the message.
    ''' </summary>
    Public Function ValidCharakter(ByVal sInput As String) As String
        Dim sResponse As String = ""

        Select Case sInput
            Case "N", "A", "X" : sResponse &= ""
            Case Else : sResponse &= "Charakter dávky musí byť N (nová), A (aditívna) alebo X (storno)." & vbNewLine
        End Select

        Return sResponse
    End Function
#End Region

#Region " ValidTypRiadku "
    ''' <summary>
    ''' Row type: the exact letters H, S, O, J and V pass. The other row checks branch on these same
    ''' letters with case-sensitive comparisons.
    ''' </summary>
    Public Function ValidTypRiadku(ByVal sInput As String) As String
        Dim sResponse As String = ""

        Select Case sInput
            Case "H", "S", "O" : sResponse &= ""
            Case "J" : sResponse &= ""
            Case "V" : sResponse &= ""
            Case Else : sResponse &= "Typ riadku musí byť H (hospitalizácia), S (ŠZM), O (OHV) alebo J (JZS)." & vbNewLine
        End Select

        Return sResponse
    End Function
#End Region

#Region " ValidOddelenie "
    ''' <summary>
    ''' Department code: the trimmed value must have six characters and pass IsNumeric as a whole.
    ''' Example: "101101" passes, "10110" fails on length and "10A101" fails the numeric test.
    ''' </summary>
    Public Function ValidOddelenie(ByVal sOddelenie As String, ByRef msgError As String) As Boolean
        If sOddelenie.Trim.Length <> 6 Then
            msgError = "Nesprávna dĺžka kódu oddelenia." & vbNewLine _
                    & "Kód oddelenia musí byť v tvare XXXYZZ, kde " & vbNewLine _
                    & "XXX je trojmiestny kód pre odbornosť oddelenia" & vbNewLine _
                    & "Y je typ oddelenia a nadobúda hodnotu " & vbNewLine _
                    & "   1 pre oddelenie" & vbNewLine _
                    & "   2 pre ambulanciu" & vbNewLine _
                    & "   3 pre pracovisko" & vbNewLine _
                    & "   4 pre JAS (pre riadiaci znak J)" & vbNewLine _
                    & "   5 pre SVLZ" & vbNewLine _
                    & "   6 pre stacionár" & vbNewLine _
                    & "   8 pre ÚPS" & vbNewLine _
                    & "ZZ je poradové číslo odborného úradu" & vbNewLine
            Return False
        End If
        If Not IsNumeric(sOddelenie.Trim) Then
            msgError = "Nesprávna tvar kódu oddelenia." & vbNewLine _
                    & "Kód oddelenia musí byť v tvare XXXYZZ, kde " & vbNewLine _
                    & "XXX je trojmiestny kód pre odbornosť oddelenia" & vbNewLine _
                    & "Y je typ oddelenia a nadobúda hodnotu " & vbNewLine _
                    & "   1 pre oddelenie" & vbNewLine _
                    & "   2 pre ambulanciu" & vbNewLine _
                    & "   3 pre pracovisko" & vbNewLine _
                    & "   4 pre JAS (pre riadiaci znak J)" & vbNewLine _
                    & "   5 pre SVLZ" & vbNewLine _
                    & "   6 pre stacionár" & vbNewLine _
                    & "   8 pre ÚPS" & vbNewLine _
                    & "ZZ je poradové číslo odborného úradu" & vbNewLine
            Return False
        End If
        msgError = ""
        Return True

    End Function
#End Region

#Region " ValidCisloPoistenca "
    ''' <summary>
    ''' Insured person's number. On non-EU rows the trimmed, upper-cased value is matched against
    ''' the anchored digit pattern. EU rows skip the check and return True with msgError "". A
    ''' passing non-EU value leaves msgError as the caller passed it, which is harmless in ValidRow
    ''' because msg is read only after False.
    ''' </summary>
    Public Function ValidCisloPoistenca(ByVal sCisloPoistenca As String, ByVal isEU As Boolean, ByRef msgError As String) As Boolean
        Dim Expression As System.Text.RegularExpressions.Regex
        Dim msg As String

        If Not isEU Then
            ' The whole trimmed value must be nine or ten digits.
            Expression = New System.Text.RegularExpressions.Regex("^[0-9]{9,10}$", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            msg = "Číslo poistenca musí byť rodné číslo bez znaku '/'!" & vbNewLine
            If Not Expression.Match(Trim(sCisloPoistenca).ToUpper).Success Then
                msgError = msg
                Return False
            End If
            Expression = Nothing
        Else
            msgError = ""
        End If
        Return True

    End Function
#End Region

#Region " ValidMenoPoistenca "
    ''' <summary>
    ''' Name check: matches the trimmed name against the letter pattern with IgnoreCase. A failed
    ''' match returns False with the length message; a match clears msgError.
    ''' </summary>
    Public Function ValidMenoPoistenca(ByVal sMenoPoistenca As String, ByRef msgError As String) As Boolean
        Dim Expression As New System.Text.RegularExpressions.Regex("[A-Z]{0,30}", System.Text.RegularExpressions.RegexOptions.IgnoreCase)

        If Not Expression.Match(Trim(sMenoPoistenca)).Success Then
            msgError = "Meno poistenca môže mať maximálne 30 znakov!" & vbNewLine
            Return False
        End If
        Expression = Nothing

        msgError = ""
        Return True

    End Function
#End Region

#Region " ValidTypHospitalizacie "
    ''' <summary>
    ''' Allowed hospitalization type, by row type. Both inputs are upper-cased first. H rows allow
    ''' A, N, P, K, O, B, C, D; S, O and J rows allow N or U; V rows allow N, P or A. Any other row
    ''' type gives the "row type not allowed" message whatever sTyp holds. Example: row "s" with
    ''' type "u" is read as S and U and returns "".
    ''' </summary>
    Public Function ValidTypHospitalizacie(ByVal sTyp As String, ByVal sTypRiadku As String) As String
        Dim msgError As String
        Dim strTempTyp As String, strTempRiadok As String
        Dim bReturn As Boolean

        strTempRiadok = UCase(sTypRiadku)
        If strTempRiadok = "H" Then
            strTempTyp = UCase(sTyp)
            Select Case strTempTyp
                Case "A", "N", "P", "K", "O", "B", "C", "D" : bReturn = True
                Case Else : bReturn = False
            End Select
            If bReturn Then
                msgError = ""
            Else
                msgError = "Typ hospitalizácie musí byť A, N, P, K, O, B, C, D, ak je typ riadku H." & vbNewLine
            End If

        Else
            Select Case strTempRiadok
                Case "S", "O", "J" : bReturn = True
                Case Else : bReturn = False
            End Select

            If bReturn Then
                strTempTyp = UCase(sTyp)
                bReturn = strTempTyp = "N" OrElse strTempTyp = "U"
                If bReturn Then
                    msgError = ""
                Else
                    msgError = "Typ hospitalizácie musí byť N, U, ak je typ riadku S, O, J." & vbNewLine
                End If
            ElseIf strTempRiadok = "V" Then
                strTempTyp = UCase(sTyp)
                Select Case strTempTyp
                    Case "N", "P", "A" : bReturn = True
                    Case Else : bReturn = False
                End Select
                If bReturn Then
                    msgError = ""
                Else
                    msgError = "Typ hospitalizácie musí byť N, P, A, ak je typ riadku V." & vbNewLine
                End If
            Else
                msgError = "Nepovolený typ riadku." & vbNewLine
            End If
        End If
        Return msgError

    End Function
#End Region

#Region " ValidOdosielatel "
    Public Function ValidOdosielatel(ByRef sKod As String, ByRef sTyp As String, ByVal sTypHospitalizacie As String) As String
        Dim sOdosielatel As String
        Dim sOdosielatelTyp As String
        Dim msg As String
        Dim lekar As String
        Dim oddelenie As String

        sOdosielatel = sKod
        sOdosielatelTyp = sTyp
        msg = ""

        Select Case UCase(sTypHospitalizacie)
            Case "A"
                ' Each length branch returns its message at once, so only the empty code reaches
                ' the final Return with "".
                If sKod.Trim.Length = 9 Then
                    If sTyp <> "L" Then sOdosielatelTyp = "L"
                    lekar = "Kód odosielateľa je lekár musí byť v tvare L99999XXX, kde" & vbNewLine _
                          & " L je typ lekára a nadobúda hodnoty A, B, C, D, E, F, G, I, N" & vbNewLine _
                          & " 99999 je päťmiestna číslo pridelené ÚDZS" & vbNewLine _
                          & " XXX je odbornosť lekára" & vbNewLine
                    ' The trimmed length is exactly nine here, so Substring(1, 8) covers the rest
                    ' of the code. ElseIf means the numeric test runs only after the first letter
                    ' has passed.
                    If UCase(sKod.Trim.Substring(0, 1)) <> "A" And UCase(sKod.Trim.Substring(0, 1)) <> "B" And _
                       UCase(sKod.Trim.Substring(0, 1)) <> "C" And UCase(sKod.Trim.Substring(0, 1)) <> "D" And _
                       UCase(sKod.Trim.Substring(0, 1)) <> "E" And UCase(sKod.Trim.Substring(0, 1)) <> "F" And _
                       UCase(sKod.Trim.Substring(0, 1)) <> "G" And UCase(sKod.Trim.Substring(0, 1)) <> "I" And _
                       UCase(sKod.Trim.Substring(0, 1)) <> "N" Then
                        msg = "Nesprávny znak na začiatku kódu odosielateľa." & vbNewLine _
                                & lekar & vbNewLine
                    ElseIf Not IsNumeric(sKod.Trim.Substring(1, 8)) Then
                        msg = "Nesprávny tvar kódu odosielateľa." & vbNewLine _
                                & lekar & vbNewLine
                    End If
                    Return msg
                ElseIf sKod.Trim.Length = 12 Then
                    If sTyp <> "O" Then sOdosielatelTyp = "O"
                    oddelenie = "Kód odosielateľa je oddelenie a musí byť v tvare P99999XXXYZZZ, kde" & vbNewLine _
                                   & "P je označenie zariadenia a nadobúda jednu z hodnôt N, O, P, R, S, U" & vbNewLine _
                                   & "99999 je päťmiestne číslo pridelené ÚDZS" & vbNewLine _
                                   & "XXX je trojmiestny kód pre odbornosť oddelenia" & vbNewLine _
                                   & "Y je typ oddelenia a nadobúda hodnotu " & vbNewLine _
                                   & "   1 pre oddelenie" & vbNewLine _
                                   & "   2 pre ambulanciu" & vbNewLine _
                                   & "   3 pre pracovisko" & vbNewLine _
                                   & "   4 pre JAS" & vbNewLine _
                                   & "   5 pre SVLZ" & vbNewLine _
                                   & "   6 pre stacionár" & vbNewLine _
                                   & "   8 pre ÚPS" & vbNewLine _
                                   & "ZZ je poradové číslo odborného úradu" & vbNewLine
                    If UCase(sKod.Trim.Substring(0, 1)) <> "P" And UCase(sKod.Trim.Substring(0, 1)) <> "N" And _
                       UCase(sKod.Trim.Substring(0, 1)) <> "O" And UCase(sKod.Trim.Substring(0, 1)) <> "R" And _
                       UCase(sKod.Trim.Substring(0, 1)) <> "S" And UCase(sKod.Trim.Substring(0, 1)) <> "U" Then
                        msg = "Nesprávny znak na začiatku kódu odosielateľa." & vbNewLine _
                                 & oddelenie & vbNewLine
                    ElseIf Not IsNumeric(sKod.Trim.Substring(1, 11)) Then
                        msg = "Nesprávny tvar kódu odosielateľa." & vbNewLine _
                                 & oddelenie & vbNewLine
                    End If
                    Return msg
                ElseIf sKod.Trim.Length <> 9 And sKod.Trim.Length <> 12 And sKod.Trim.Length <> 0 Then
                    msg = "Nesprávne vyplnený kód odosielateľa. Kód odosielateľ musí byť kód lekára (9 znakov) alebo " & _
                    " kód oddelenia (12 znakov), alebo musí byť prázdny. " & vbNewLine
                    Return msg
                Else
                    msg = ""
                End If
            ' For every type other than A, both ByRef arguments are set to "" and the check
            ' passes. In ValidRow this blanks the caller's f(10) and f(11).
            Case Else
                sOdosielatelTyp = ""
                sOdosielatel = ""
                sTyp = sOdosielatelTyp
                sKod = sOdosielatel
                msg = ""
                Return msg
        End Select
        Return msg

    End Function
#End Region

#Region " ValidDiagnoza "
    ''' <summary>
    ''' Diagnosis code. A trimmed length of 3, 4 or 5 selects a pattern of one letter followed by 2,
    ''' 3 or 4 digits. The pattern is as wide as the value, so an unanchored match must cover all of
    ''' it. Example: "Z761" passes as a letter plus three digits. "Z76.1" has five characters but
    ''' fails the letter-plus-four-digits pattern. Any other length fails before a pattern is built.
    ''' </summary>
    Public Function ValidDiagnoza(ByVal sDiagnoza As String, ByRef msgError As String) As Boolean
        Dim Expression As System.Text.RegularExpressions.Regex

        If Len(Trim(sDiagnoza)) = 3 Then
            Expression = New System.Text.RegularExpressions.Regex("[A-Z][0-9]{2}", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
        ElseIf Len(Trim(sDiagnoza)) = 4 Then
            Expression = New System.Text.RegularExpressions.Regex("[A-Z][0-9]{3}", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
        ElseIf Len(Trim(sDiagnoza)) = 5 Then
            Expression = New System.Text.RegularExpressions.Regex("[A-Z][0-9]{4}", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
        Else
            msgError = "Diagnóza musí mať tvar podľa MKCH-10, bez interpunkčného znamienka, resp. podľa novej kategorizácie diagnóz platnej od 01.09.2013! Pr.: J04 (pre J04), Z761 (pre Z76.1), resp. F1013 (pre Z10.13)." & vbNewLine
            Return False
        End If

        If Not Expression.Match(Trim(sDiagnoza).ToUpper).Success Then
            msgError = "Diagnóza musí mať tvar podľa MKCH-10, bez interpunkčného znamienka, resp. podľa novej kategorizácie diagnóz platnej od 01.09.2013! Pr.: J04 (pre J04), Z761 (pre Z76.1), resp. F1013 (pre Z10.13)." & vbNewLine
            Return False
        End If
        Expression = Nothing

        msgError = ""
        Return True
    End Function
#End Region

#Region " ValidDatumHospi "
    ''' <summary>
    ''' The input is "RRRRMMDD hhmm" with the time at position 9, for example "20130901 0930". Only
    ''' the date part, its first eight characters, takes part in the checks below.
    ''' </summary>
    Public Function ValidDatumHospi(ByVal inputDatum As String, ByVal sTyp As String, _
                                    ByVal sDatumDavky As Date, ByVal sTypRiadku As String) As String

        Dim sDatum As String = ""
        Dim sCas As String = ""
        Dim msg As String = ""
        Dim datumHospitalizacie As Date
        Dim bReturn As Boolean

        ' Splits the raw field. Exactly 13 characters gives the date and time at fixed offsets.
        ' One to twelve characters with some non-blank content gives the first eight as the date.
        ' Blank or longer input leaves sDatum as "", which each row type below treats as a missing
        ' date.
        If Len(inputDatum) = 13 Then
            sDatum = inputDatum.Substring(0, 8)
            sCas = inputDatum.Substring(9, 4)
        ElseIf inputDatum.Trim.Length > 0 And Len(inputDatum) < 13 Then
            sDatum = Left(inputDatum, 8)
            sCas = ""
        End If

        ' Row types are compared exactly. A row type other than H, S, O, J or V returns "" without
        ' any check.
        Select Case sTypRiadku
            Case "H"
                msg = ""
                ' AndAlso lets Substring run only on an eight-character numeric string. Types A
                ' and P (admission) and K and O (discharge) must not be later than sDatumDavky.
                ' Types N, B, C and D with a valid date need nothing more. Example: "20130901
                ' 0930" of type A against a batch date of 31.08.2013 is later, so the admission
                ' message is returned.
                If Len(sDatum) = 8 AndAlso IsNumeric(sDatum) AndAlso IsDate(sDatum.Substring(6, 2) & "." & sDatum.Substring(4, 2) & "." & sDatum.Substring(0, 4)) Then
                    datumHospitalizacie = CDate(sDatum.Substring(6, 2) & "." & sDatum.Substring(4, 2) & "." & sDatum.Substring(0, 4))
                    If IsDate(datumHospitalizacie) Then
                        Select Case sTyp
                            Case "A", "P"
                                bReturn = datumHospitalizacie > sDatumDavky
                                If bReturn Then
                                    msg = "Dátum hospitalizácie nesmie byť väčší ako je aktuálny dátum resp. dátum vytvorenia dávky." & vbNewLine
                                End If
                            Case "K", "O"
                                bReturn = datumHospitalizacie > sDatumDavky
                                If bReturn Then
                                    msg = "Dátum ukončenia hospitalizácie nesmie byť väčší ako je aktuálny dátum resp. dátum vytvorenia dávky." & vbNewLine
                                End If
                        End Select
                    End If
                Else
                    ' For types N, B, C and D the date may be left empty. Something present but
                    ' not a date still gives the format message.
                    bReturn = sTyp = "N" Or sTyp = "B" Or sTyp = "C" Or sTyp = "D"
                    If bReturn Then
                        If Len(sDatum) > 0 Then
                            msg = "Dátum a čas musí byť v tvare RRRRMMDD hhmm, kde RRRR je rok, MM je mesiac a DD je deň, hh je hodina, mm su minuty." & vbNewLine
                        End If
                    Else
                        msg = "Dátum a čas musí byť v tvare RRRRMMDD hhmm, kde RRRR je rok, MM je mesiac a DD je deň, hh je hodina, mm su minuty." & vbNewLine
                    End If
                End If

            Case "S", "O"
                msg = ""
                If Len(sDatum) > 0 Then
                    If IsNumeric(sDatum) Then
                        ' OrElse stops at Len < 8, so Substring is never reached for a short
                        ' numeric value such as "2013"; that value gets the format message. On S
                        ' and O rows only numeric values are examined.
                        bReturn = Len(sDatum) < 8 OrElse Not IsDate(sDatum.Substring(6, 2) & "." & sDatum.Substring(4, 2) & "." & sDatum.Substring(0, 4))
                        If bReturn Then
                            msg = "Dátum a čas musí byť v tvare RRRRMMDD hhmm, kde RRRR je rok, MM je mesiac a DD je deň, hh je hodina, mm su minuty." & vbNewLine
                        End If
                    End If
                End If

            Case "J", "V"
                ' On J and V rows any numeric date part produces the "date not used" message. An
                ' empty field passes because IsNumeric("") is False.
                bReturn = IsNumeric(sDatum)
                If bReturn Then
                    msg = "Dátum hospitalizácie sa nepoužíva pri riadkoch typu J,V." & vbNewLine
                End If
        End Select
        Return msg

    End Function
#End Region

#Region " ValidUkoncenie "
    ''' <summary>
    ''' End code check, by upper-cased type. K and O require the trimmed, upper-cased code to match
    ''' one of E, I, N, O, P, R, S or Z followed by three digits, for example "P123". U applies the
    ''' same test only when sKod is not "". Every other type requires sKod to be exactly "".
    ''' </summary>
    Public Function ValidUkoncenie(ByVal sKod As String, ByVal sTypHospitalizacie As String) As String
        Dim msg As String = ""
        Dim Expression As System.Text.RegularExpressions.Regex

        Select Case UCase(sTypHospitalizacie)
            Case "K", "O"
                Expression = New System.Text.RegularExpressions.Regex("(E|I|N|O|P|R|S|Z)([0-9]){3}", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                If Not Expression.Match(Trim(sKod).ToUpper).Success Then
                    msg = "Kód ukončenia hospitalizácie musí byť v tvare XYYY, kde X je dôvod ukončenia a YYY je odbornosť pri ukončení, ak je typ hospitalizácie K, O." & vbNewLine
                End If
                Expression = Nothing
            Case "U"
                If sKod <> "" Then
                    Expression = New System.Text.RegularExpressions.Regex("(E|I|N|O|P|R|S|Z)([0-9]){3}", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                    If Not Expression.Match(Trim(sKod).ToUpper).Success Then
                        msg = "Kód ukončenia hospitalizácie musí byť v tvare XYYY, kde X je dôvod ukončenia a YYY je odbornosť pri ukončení, ak je typ hospitalizácie U a kód ukončenia je vyplnený." & vbNewLine
                    End If
                    Expression = Nothing
                End If
            Case Else
                If sKod <> "" Then
                    msg = "Kód ukončenia hospitalizácie musí byť prázdny ak je typ hospitalizácie A, N, P, B, C, D." & vbNewLine
                End If
        End Select

        Return msg

    End Function
#End Region

#Region " ValidEUStat "
    ''' <summary>
    ''' EU state: on EU rows the trimmed value must be one to three letters, and the pattern is
    ''' anchored at both ends. Non-EU rows pass without the value being read.
    ''' </summary>
    Public Function ValidEUstat(ByVal sEUStat As String, ByVal isEU As Boolean, ByRef msgError As String) As Boolean
        Dim Expression As System.Text.RegularExpressions.Regex

        If isEU Then
            Expression = New System.Text.RegularExpressions.Regex("^[A-Z]{1,3}$", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            If Not Expression.Match(Trim(sEUStat).ToUpper).Success Then
                msgError = "Štát u EÚ poistenca musí mať 1 až 3 znaky." & vbNewLine
                Expression = Nothing
                Return False
            End If
            Expression = Nothing
        End If
        msgError = ""
        Return True
    End Function
#End Region

#Region " ValidEUID "
    ''' <summary>
    ''' EU identifier: checked only on EU rows, with the anchored letter-or-digit pattern below.
    ''' Non-EU rows pass with msgError "".
    ''' </summary>
    Public Function ValidEUID(ByVal sEUID As String, ByVal isEU As Boolean, ByRef msgError As String) As Boolean
        Dim Expression As System.Text.RegularExpressions.Regex

        If isEU Then
            ' The ID is 9 to 20 letters or digits.
            Expression = New System.Text.RegularExpressions.Regex("^([A-Z]|[0-9]){9,20}$", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            If Not Expression.Match(Trim(sEUID).ToUpper).Success Then
                msgError = "ID u EÚ poistenca musí mať 9 až 20 znakov."
                Expression = Nothing
                Return False
            End If
            Expression = Nothing
        End If
        msgError = ""
        Return True
    End Function
#End Region

#Region " ValidEUsex "
    ''' <summary>
    ''' EU sex: EU rows are matched against the M or F pattern after trimming and upper-casing.
    ''' Non-EU rows pass without a check.
    ''' </summary>
    Public Function ValidEUsex(ByVal sEUsex As String, ByVal isEU As Boolean, ByRef msgError As String) As Boolean
        Dim Expression As System.Text.RegularExpressions.Regex

        If isEU Then
            Expression = New System.Text.RegularExpressions.Regex("(M|F)", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            If Not Expression.Match(Trim(sEUsex).ToUpper).Success Then
                msgError = "Pohlavie u EÚ poistenca musí byť M (pre mužov) alebo F (pre ženy)."
                Expression = Nothing
                Return False
            End If
            Expression = Nothing
        End If
        msgError = ""
        Return True
    End Function
#End Region

#Region " ValidCasNastupu "
    ''' <summary>
    ''' Admission time as HHMM; sCas is ByRef, so a padded value returns to the caller. An empty
    ''' time is an error only on H rows of type A, P, K or O; otherwise it passes. One or two
    ''' characters are rejected, and three get a leading zero. Example: "930" becomes "0930", with
    ''' 09 &lt; 24 and 30 &lt; 60, so it passes. "2460" fails on the hour.
    ''' </summary>
    Public Function ValidCasNastupu(ByRef sCas As String, ByVal TypRiadku As String, ByVal TypHospi As String, _
                                    ByRef msgError As String) As Boolean
        msgError = ""
        Select Case sCas.Length
            Case 0
                If TypRiadku = "H" AndAlso (TypHospi = "A" OrElse TypHospi = "P" OrElse TypHospi = "K" OrElse TypHospi = "O") Then
                    msgError = "Čas je povinná položka pre riadky typu Hospitalizácia a pre hospitalizácie typu A, P, K, O."
                    Return False
                End If
                sCas = ""
                msgError = ""
                Return True
            Case 1, 2
                msgError = "Čas sa zadáva v tvare HHMM bez dvojbodky, kde HH su hodiny na dve číslice napr. (9 ako 09) a MM sú minúty na dve číslice."
                Return False
            Case 3
                sCas = "0" & sCas
        End Select
        ' Any length that reaches this line is four or more, so Substring(2, 2) stays in range.
        ' AndAlso keeps the CDbl calls away from non-numeric text.
        If sCas.Length > 0 AndAlso IsNumeric(sCas) AndAlso CDbl(sCas.Substring(0, 2)) < 24 AndAlso CDbl(sCas.Substring(2, 2)) < 60 Then
            msgError = ""
        Else
            msgError = "Čas nie je v správnom formáte. Čas sa zadáva v tvare HHMM bez dvojbodky, kde HH su hodiny na dve číslice napr. (9 ako 09) a MM sú minúty na dve číslice."
            Return False
        End If
        Return True
    End Function
#End Region

#Region " ValidHospiCena "
    ''' <summary>
    ''' Expected price. It must be non-blank on H rows of type N. Any non-empty value must pass
    ''' IsNumeric after "." is replaced with ",", so "123.45" is tested as "123,45". Row and type
    ''' are compared exactly.
    ''' </summary>
    Public Function ValidHospiCena(ByVal sCena As String, ByVal TypRiadku As String, ByVal TypHospi As String) As String
        Dim msgError As String = ""
        If TypRiadku = "H" And TypHospi = "N" And sCena.Trim.Length = 0 Then
            msgError = "Predpokladaná cena hospitalizácie musí byť v riadku typu H pri hospitalizácii typu N vyplnená." & vbNewLine
        ElseIf sCena <> "" Then
            If Not IsNumeric(sCena.Replace(".", ",")) Then
                msgError = "Cena hospitalizácie musí byť číslo." & vbNewLine
            End If
        End If
        Return msgError

    End Function
#End Region

#Region " ValidKodCL "
    ''' <summary>
    ''' Waiting-list code: on H rows it must be blank unless the type is N. Rows of other types are
    ''' not restricted.
    ''' </summary>
    Public Function ValidKodCL(ByVal sKodCL As String, ByVal TypRiadku As String, ByVal TypHospi As String) As String
        Dim msgError As String
        msgError = ""

        If TypRiadku = "H" And Not TypHospi = "N" And sKodCL.Trim.Length > 0 Then
            msgError = "Operačný kód ČL musí byť v riadku typu H prázdny, ak to nie je hospitalizácia typu N." & vbNewLine
        End If
        Return msgError

    End Function
#End Region

#Region " ValidKodOdporucajuceho "
    ''' <summary>
    ''' Referring sender in the general form, which ValidRow uses for type P. A nine-character
    ''' doctor code and a twelve-character department code are checked as in ValidOdosielatel, and
    ''' sTyp is set ByRef to "L" or "O" to match. Any other non-zero length sets "X" and fails. An
    ''' empty code passes with sTyp unchanged.
    ''' </summary>
    Public Function ValidKodOdporucajuceho(ByVal sKod As String, ByRef sTyp As String, ByRef msgError As String) As Boolean
        Dim lekar As String
        Dim oddelenie As String

        If sKod.Trim.Length = 9 Then
            If sTyp <> "L" Then sTyp = "L"
            lekar = "Kód odosielateľa je lekár musí byť v tvare L99999XXX, kde" & vbNewLine _
                  & " L je typ lekára a nadobúda hodnoty A, B, C, D, E, F, G, I, N" & vbNewLine _
                  & " 99999 je päťmiestna číslo pridelené ÚDZS" & vbNewLine _
                  & " XXX je odbornosť lekára" & vbNewLine
            If UCase(sKod.Trim.Substring(0, 1)) <> "A" And UCase(sKod.Trim.Substring(0, 1)) <> "B" And _
               UCase(sKod.Trim.Substring(0, 1)) <> "C" And UCase(sKod.Trim.Substring(0, 1)) <> "D" And _
               UCase(sKod.Trim.Substring(0, 1)) <> "E" And UCase(sKod.Trim.Substring(0, 1)) <> "F" And _
               UCase(sKod.Trim.Substring(0, 1)) <> "G" And UCase(sKod.Trim.Substring(0, 1)) <> "I" And _
               UCase(sKod.Trim.Substring(0, 1)) <> "N" Then
                msgError = "Nesprávny znak na začiatku kódu odosielateľa." & vbNewLine _
                        & lekar & vbNewLine
                Return False
            ElseIf Not IsNumeric(sKod.Trim.Substring(1, 8)) Then
                msgError = "Nesprávny tvar kódu odosielateľa." & vbNewLine _
                        & lekar
                Return False
            End If
        ElseIf sKod.Trim.Length = 12 Then
            If sTyp <> "O" Then sTyp = "O"
            oddelenie = "Kód odosielateľa je oddelenie a musí byť v tvare P99999XXXYZZZ, kde" & vbNewLine _
                           & "P je označenie zariadenia a nadobúda jednu z hodnôt N, O, P, R, S, U" & vbNewLine _
                           & "99999 je päťmiestne číslo pridelené ÚDZS" & vbNewLine _
                           & "XXX je trojmiestny kód pre odbornosť oddelenia" & vbNewLine _
                           & "Y je typ oddelenia a nadobúda hodnotu " & vbNewLine _
                           & "   1 pre oddelenie" & vbNewLine _
                           & "   2 pre ambulanciu" & vbNewLine _
                           & "   3 pre pracovisko" & vbNewLine _
                           & "   4 pre JAS" & vbNewLine _
                           & "   5 pre SVLZ" & vbNewLine _
                           & "   6 pre stacionár" & vbNewLine _
                           & "   8 pre ÚPS" & vbNewLine _
                           & "ZZ je poradové číslo odborného úradu" & vbNewLine
            If UCase(sKod.Trim.Substring(0, 1)) <> "P" And UCase(sKod.Trim.Substring(0, 1)) <> "N" And _
               UCase(sKod.Trim.Substring(0, 1)) <> "O" And UCase(sKod.Trim.Substring(0, 1)) <> "R" And _
               UCase(sKod.Trim.Substring(0, 1)) <> "S" And UCase(sKod.Trim.Substring(0, 1)) <> "U" Then
                msgError = "Nesprávny znak na začiatku kódu odosielateľa." & vbNewLine _
                         & oddelenie & vbNewLine
                Return False
            ElseIf Not IsNumeric(sKod.Trim.Substring(1, 11)) Then
                msgError = "Nesprávny tvar kódu odosielateľa." & vbNewLine _
                         & oddelenie & vbNewLine
                Return False
            End If
        ElseIf sKod.Trim.Length <> 9 And sKod.Trim.Length <> 12 And sKod.Trim.Length <> 0 Then
            ' sTyp is set to "X" before returning False, so the caller's type field records that
            ' the code had an unusable length.
            If sTyp <> "X" Then sTyp = "X"
            msgError = "Nesprávne vyplnený kód odosielateľa. Kód odosielateľ musí byť kód lekára (9 znakov) alebo " & _
            " kód oddelenia (12 znakov), alebo musí byť prázdny. "
            Return False
        End If

        msgError = ""
        Return True
    End Function
#End Region

#Region " ValidOdbornostUkoncenia "
    ''' <summary>
    ''' Specialty at discharge. Types A, P, N, B, C and D pass without looking at the value. U
    ''' checks only a non-empty value. Every other type, including K, O and unknown letters,
    ''' requires a three-digit match. ValidRow passes the part of the end code after its first
    ''' character, so "P123" gives "123".
    ''' </summary>
    Public Function ValidOdbornostUkoncenia(ByVal sOdbornost As String, ByVal sTypHospi As String, ByRef msgError As String) As Boolean
        Dim Expression As System.Text.RegularExpressions.Regex
        Select Case sTypHospi
            Case "A", "P", "N", "B", "C", "D"
                msgError = ""
                Return True
            Case "U"
                If sOdbornost.Length > 0 Then
                    Expression = New System.Text.RegularExpressions.Regex("([0-9][0-9][0-9])", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                    If Not Expression.Match(Trim(sOdbornost).ToUpper).Success Then
                        msgError = "Odbornosť ukončenia pri hospitalizácii typu U musí byť v tvare YYY, ak je vyplnená."
                        Expression = Nothing
                        Return False
                    End If
                    Expression = Nothing
                End If
            Case Else
                Expression = New System.Text.RegularExpressions.Regex("([0-9][0-9][0-9])", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                If Not Expression.Match(Trim(sOdbornost).ToUpper).Success Then
                    msgError = "Odbornosť pri ukončení hospitalizácie musí byť v tvare YYY."
                    Expression = Nothing
                    Return False
                End If
                Expression = Nothing
        End Select
        msgError = ""
        Return True
    End Function
#End Region

#Region " ValidTypUkoncenia "
    ''' <summary>
    ''' Type of ending: uses the same split by hospitalization type as the specialty check above,
    ''' with the letter pattern N, R, O, I, Z, E, S or P. ValidRow passes the first character of the
    ''' end code, so "P123" gives "P".
    ''' </summary>
    Public Function ValidTypUkoncenia(ByVal sTyp As String, ByVal sTypHospi As String, ByRef msgError As String) As Boolean
        msgError = ""
        Dim Expression As System.Text.RegularExpressions.Regex
        Select Case sTypHospi
            Case "A", "P", "N", "B", "C", "D"
                msgError = ""
                Return True
            Case "U"
                If sTyp.Length > 0 Then
                    Expression = New System.Text.RegularExpressions.Regex("(N|R|O|I|Z|E|S|P)", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                    If Not Expression.Match(Trim(sTyp).ToUpper).Success Then
                        msgError = "Typ ukončenia pri hospitalizácii typu U musí byť jedna z hodnôt N, R, O, I, Z, E, S, P, ak je vyplnená."
                        Expression = Nothing
                        Return False
                    End If
                    Expression = Nothing
                End If
            Case Else
                Expression = New System.Text.RegularExpressions.Regex("(N|R|O|I|Z|E|S|P)", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                If Not Expression.Match(Trim(sTyp).ToUpper).Success Then
                    msgError = "Typ ukončenia musí byť nastavený."
                    Expression = Nothing
                    Return False
                End If
                Expression = Nothing
        End Select

        msgError = ""
        Return True
    End Function
#End Region

#Region " ValidSzmKatCislo "
    ''' <summary>
    ''' Catalogue code. It must be non-blank on S, O, J and V rows. Any non-empty value may have at
    ''' most ten characters, counted before trimming.
    ''' </summary>
    Public Function ValidSzmKatCislo(ByVal sSzmKatCislo As String, ByVal TypRiadku As String) As String
        Dim msgError As String
        msgError = ""

        If (TypRiadku = "S" Or TypRiadku = "O" Or TypRiadku = "J" Or TypRiadku = "V") And sSzmKatCislo.Trim.Length = 0 Then
            msgError = "Kód musí byť v riadku typu S, O, J, V vyplnený." & vbNewLine
        ElseIf sSzmKatCislo <> "" Then
            If sSzmKatCislo.Length > 10 Then
                msgError = "Kód nesmie byť dlhší ako 10 znakov." & vbNewLine
            End If
        End If
        Return msgError
    End Function
#End Region

#Region " ValidSzmCena "
    ''' <summary>
    ''' Price for supply rows. It is required on S, O and J rows but not on V rows. The numeric test
    ''' uses the same "." to "," replacement as the hospitalization price. ValidRow uses this rule
    ''' for every row that is not H.
    ''' </summary>
    Public Function ValidSZMCena(ByVal sCena As String, ByVal TypRiadku As String) As String
        Dim msgError As String
        msgError = ""

        If (TypRiadku = "S" Or TypRiadku = "O" Or TypRiadku = "J") And sCena.Trim.Length = 0 Then
            msgError = "Cena musí byť v riadku typu S, O, J vyplnená." & vbNewLine
        ElseIf sCena <> "" Then
            If Not IsNumeric(sCena.Replace(".", ",")) Then
                msgError = "Cena musí byť číslo." & vbNewLine
            End If
        End If
        Return msgError
    End Function
#End Region

#Region " ValidSZMMnozstvo "
    ''' <summary>
    ''' Quantity. It is required on S, O, J and V rows, and any non-empty value must pass IsNumeric.
    ''' On V rows CDec must also give a value other than zero, so "0" or "0,00" gets the zero
    ''' message.
    ''' </summary>
    Public Function ValidSZMMnozstvo(ByVal sMnozstvo As String, ByVal TypRiadku As String) As String
        Dim msgError As String = ""

        If (TypRiadku = "S" Or TypRiadku = "O" Or TypRiadku = "J" Or TypRiadku = "V") And sMnozstvo.Trim.Length = 0 Then
            msgError = "Množstvo musí byť v riadku typu S, O, J, V vyplnené." & vbNewLine
        ElseIf sMnozstvo <> "" Then
            If Not IsNumeric(sMnozstvo) Then
                msgError = "Množstvo musí byť číslo." & vbNewLine
            ElseIf TypRiadku = "V" And IsNumeric(sMnozstvo) Then
                If CDec(sMnozstvo) = 0 Then
                    msgError = "Množstvo musí byť rozdielne od 0 pri riadku typu V." & vbNewLine
                End If
            End If
        End If
        Return msgError
    End Function
#End Region

#Region " ValidSZMProdukt "
    ''' <summary>
    ''' Procedure code: it must be non-blank on V rows. Other row types pass whatever the value.
    ''' </summary>
    Public Function ValidSZMProdukt(ByVal sKod As String, ByVal TypRiadku As String) As String
        Dim msgError As String = ""

        If TypRiadku = "V" And sKod.Trim.Length = 0 Then
            msgError = "Kód výkonu musí byť v riadku typu V vyplnený." & vbNewLine
        End If
        Return msgError
    End Function
#End Region

#Region " ValidPoznamka "
    ''' <summary>
    ''' Reason for use: it must be non-blank on S rows, and every other row type passes.
    ''' </summary>
    Public Function ValidPoznamka(ByVal sPoznamka As String, ByVal TypRiadku As String) As String
        Dim msgError As String
        msgError = ""

        If TypRiadku = "S" And sPoznamka.Trim.Length = 0 Then
            msgError = "Dôvod použitia musí byť v riadku typu S vyplnený." & vbNewLine
        End If
        Return msgError
    End Function

#End Region

#Region " ValidSzmDatumPouzitia "
    ''' <summary>
    ''' Date of use or performance. On S, O, J and V rows the trimmed value must have eight
    ''' characters, otherwise the message is returned at once. strError starts as the message and is
    ''' cleared only when an eight-character value is numeric and a valid date, or when another row
    ''' type gives a value of another length. Example: an H row with "" returns "", and "2013ABCD"
    ''' returns the message.
    ''' </summary>
    Public Function ValidSzmDatumPouzitia(ByVal inputDatum As String, ByVal TypRiadku As String) As String
        Dim strError As String = "Dátum použitia / vykonania musí byť v riadku typu S, O, J, V vyplnený a musí byť v tvare RRRRMMDD, kde RRRR je rok, MM je mesiac a DD je deň, hh je hodina, mm su minúty." & vbNewLine
        Dim sDatum As String = ""
        Dim bReturn As Boolean

        bReturn = inputDatum.Trim.Length <> 8
        If (TypRiadku = "S" Or TypRiadku = "O" Or TypRiadku = "J" Or TypRiadku = "V") And _
        bReturn Then
            Return strError
        End If

        If inputDatum.Trim.Length = 8 Then
            sDatum = inputDatum.Trim
            bReturn = IsNumeric(sDatum)
            If bReturn Then
                ' The date is read as day.month.year, the same way as in ValidDatum.
                bReturn = IsDate(sDatum.Substring(6, 2) & "." & sDatum.Substring(4, 2) & "." & sDatum.Substring(0, 4))
                If bReturn Then
                    strError = ""
                End If
            End If
        Else
            strError = ""
        End If
        Return strError
    End Function
#End Region

#Region " ValidDarcaKrvi "
    ''' <summary>
    ''' Insured-person flag: the exact strings "", "1", "2" and "10" to "16" pass. Values such as
    ''' "01" or " 1" get the full list of allowed flags.
    ''' </summary>
    Public Function ValidDarcaKrvi(ByVal sInput As String) As String
        Dim darcaKrviErr As String
        Select Case UCase(sInput)
            Case "", "1", "2", "10", "11", "12", "13", "14", "15", "16"
                darcaKrviErr = ""
            Case Else
                darcaKrviErr = "Neplatný príznak poistenca. Príznak poistenca môže byť: nevyplnený" & vbCrLf _
                        & " 1: Darca krvi - držiteľ bronzovej alebo striebornej Jánskeho plakety" & vbCrLf _
                        & " 2: Darca krvi - držiteľ zlatej alebo diamantovej Jánskeho plakety alebo Kňazovického plakety" & vbCrLf _
                        & " 10: Novorodenec (jeden) - ak je vykazovaný na RČ matky a je iba jeden novorodenec" & vbCrLf _
                        & " 11: Novorodenec (prvý z viacerých) - ak je vykazovaný na RČ matky a je prvý novorodenec z viacerých (dovjčiat, trojčiat a pod.)" & vbCrLf _
                        & " 12: Novorodenec (druhý z viacerých) - ak je vykazovaný na RČ matky a je druhý novorodenec z viacerých (dvojčiat, trojčiat a pod.)" & vbCrLf _
                        & " 13: Novorodenec (tretí z viacerých) - ak je vykazovaný na RČ matky a je tretí novorodenec z viacerých (trojčiat, štvorčiat a pod.)" & vbCrLf _
                        & " 14: Novorodenec (štvrtý z viacerých) - ak je vykazovaný na RČ matky a je štvrtý novorodenec z viacerých (štvorčiat, pätorčiat a pod.)" & vbCrLf _
                        & " 15: Novorodenec (piaty z viacerých) - ak je vykazovaný na RČ matky a je piaty novorodenec z viacerých (pätorčiat, šestorčiat a pod.)" & vbCrLf _
                        & " 16: Novorodenec (šiesty z viacerých) - ak je vykazovaný na RČ matky a je šiesty novorodenec z viacerých (šestorčiat a pod.)" & vbCrLf
        End Select
        Return darcaKrviErr

    End Function
#End Region

#Region " ValidHospiPoznamka "
    ''' <summary>
    ''' Reason for postponement: it must be non-blank on H rows of type C.
    ''' </summary>
    Public Function ValidHospiPoznamka(ByVal sPoznamka As String, ByVal TypRiadku As String, _
                                       ByVal TypHospi As String) As String
        Dim msgError As String
        msgError = ""

        If TypRiadku = "H" And TypHospi = "C" And sPoznamka.Trim.Length = 0 Then
            msgError = "Dôvod odkladu hospitalizácie musí byť v riadku typu H a pri hospitalizácii typu C vyplnený." & vbNewLine
        End If
        Return msgError
    End Function
#End Region

#Region " ValidDatumCL "
    ''' <summary>
    ''' Date of listing with the previous insurer. It splits the raw field the same way as
    ''' ValidDatumHospi but checks it only on H rows of type N. An empty date passes. A numeric
    ''' value shorter than eight characters, or one that is not a valid date, gets the message, with
    ''' OrElse guarding the Substring calls.
    ''' </summary>
    Public Function ValidDatumCL(ByVal inputDatum As String, ByVal sTyp As String, ByVal sTypRiadku As String) As String
        Dim sDatum As String = ""
        Dim sCas As String = ""
        Dim msg As String = ""

        If Len(inputDatum) = 13 Then
            sDatum = inputDatum.Substring(0, 8)
            sCas = inputDatum.Substring(9, 4)
        ElseIf inputDatum.Trim.Length > 0 And Len(inputDatum) < 13 Then
            sDatum = Left(inputDatum, 8)
            sCas = ""
        End If

        If sTypRiadku = "H" And sTyp = "N" Then
            If Len(sDatum) = 0 Then
                msg = ""
            ElseIf IsNumeric(sDatum) Then
                ' The date is read as day.month.year, the same way as in ValidDatumHospi.
                If Len(sDatum) < 8 OrElse Not IsDate(sDatum.Substring(6, 2) & "." & sDatum.Substring(4, 2) & "." & sDatum.Substring(0, 4)) Then
                    msg = "Dátum zaradenia poistenca na CL v predchádzajúcej ZP musí byť v tvare RRRRMMDD hhmm, kde RRRR je rok, MM je mesiac a DD je deň, hh je hodina, mm su minuty." & vbNewLine
                End If
            End If
        End If
        Return msg

    End Function
#End Region

#Region " ValidRow "
    ''' <summary>
    ''' All row checks on one row given as its batch file fields, in the order that the batch file
    ''' writes them (see Docs\Rozhranie.txt). The result holds a message per field, "" where the
    ''' field passes; the time in field 8 has its own entry at index 22, the reason in field 12 at
    ''' index 23. The checks that correct a value (the padded time, the sender) write it back into f.
    ''' </summary>
    Public Function ValidRow(ByVal f() As String, ByVal isEU As Boolean, ByVal datumDavky As Date) As String()
        ' m(23) declares indices 0 to 23. f must hold at least indices 0 to 21, because f(21) is
        ' read. m(10) is never assigned, so the sender type in f(10) has no message of its own.
        Dim m(23) As String
        ' msg is shared by every ByRef check below and copied into m only after a False return, so
        ' a value left from an earlier field cannot show up against a field that passes.
        Dim msg As String = ""
        Dim typRiadku As String = f(0)
        Dim typ As String = f(7)
        ' Mid is one-based, so it takes everything after "RRRRMMDD "; for example "20130901 0930"
        ' gives "0930". A field of nine characters or fewer gives "".
        Dim cas As String = Mid(f(8), 10)

        m(0) = ValidTypRiadku(typRiadku)
        If Not ValidOddelenie(f(1), msg) Then m(1) = msg
        If Not ValidCisloPoistenca(f(2), isEU, msg) Then m(2) = msg
        If Not ValidMenoPoistenca(f(3), msg) Then m(3) = msg
        If Not ValidEUstat(f(4), isEU, msg) Then m(4) = msg
        If Not ValidEUID(f(5), isEU, msg) Then m(5) = msg
        If Not ValidEUsex(f(6), isEU, msg) Then m(6) = msg
        m(7) = ValidTypHospitalizacie(typ, typRiadku)
        ' ValidDatumHospi sees the field as the row supplied it, before the time is rewritten
        ' below.
        m(8) = ValidDatumHospi(f(8), typ, datumDavky, typRiadku)
        ' cas comes back padded, and a valid non-empty time rebuilds f(8) in the caller's array.
        ' For example "20130901 930" becomes "20130901 0930".
        If Not ValidCasNastupu(cas, typRiadku, typ, msg) Then
            m(22) = msg
        ElseIf cas <> "" Then
            f(8) = Left(f(8), 8) & " " & cas
        End If
        If Not ValidDiagnoza(f(9), msg) Then m(9) = msg
        ' The sender is required for type A; for P it is optional, but its form is checked.
        If typ = "P" Then
            ' f(10) and f(11) are array elements passed ByRef, so the sender checks write into the
            ' caller's array. Type P may set f(10) to L, O or X, and every type other than A and P
            ' clears both fields.
            If Not ValidKodOdporucajuceho(f(11), f(10), msg) Then m(11) = msg
        Else
            m(11) = ValidOdosielatel(f(11), f(10), typ)
        End If
        ' f(12) carries the end type and specialty together. "P123" is checked whole here, then
        ' "123" for the specialty, appended to m(12), and "P" for the ending type, stored in
        ' m(23).
        m(12) = ValidUkoncenie(f(12), typ)
        If Not ValidOdbornostUkoncenia(Mid(f(12), 2), typ, msg) Then m(12) &= msg
        If Not ValidTypUkoncenia(Left(f(12), 1), typ, msg) Then m(23) = msg
        ' H rows use the hospitalization price rule and every other row uses the supply price
        ' rule, so m(13) follows the row type.
        If typRiadku = "H" Then
            m(13) = ValidHospiCena(f(13), typRiadku, typ)
        Else
            m(13) = ValidSZMCena(f(13), typRiadku)
        End If
        m(14) = ValidKodCL(f(14), typRiadku, typ)
        m(15) = ValidDatumCL(f(15), typ, typRiadku)
        m(16) = ValidHospiPoznamka(f(16), typRiadku, typ)
        m(17) = ValidSzmKatCislo(f(17), typRiadku)
        m(18) = ValidSZMMnozstvo(f(18), typRiadku)
        m(19) = ValidSzmDatumPouzitia(f(19), typRiadku)
        m(20) = ValidPoznamka(f(20), typRiadku)
        m(21) = ValidDarcaKrvi(f(21))
        ' Entries never assigned are Nothing, and concatenating with "" turns them into "". The
        ' caller can therefore compare every entry with "" without checking for Nothing.
        For i As Integer = 0 To m.Length - 1
            m(i) = "" & m(i)
        Next
        Return m
    End Function
#End Region

End Class
