''' <summary>
''' The checks that saving a row and a batch rest on: each accepting and rejecting branch once.
''' Run under sk-SK (LANG=sk_SK.UTF-8), as the checks expect.
''' </summary>
Public Class ValidationTests
    ''' <summary>
    ''' xUnit creates a new class instance for each test, so every test gets its own validator.
    ''' </summary>
    Private ReadOnly v As New Hospitalizacie3Validation

    ''' <summary>
    ''' Each case reaches one rejecting branch. "P1234" is one character short, "A12345" has a
    ''' leading letter that is refused, and "P12A45" has a letter among the digits. The message
    ''' prefix tells the branches apart.
    ''' </summary>
    <Theory>
    <InlineData("P1234", "Nesprávna dĺžka")>
    <InlineData("A12345", "Nesprávny znak")>
    <InlineData("P12A45", "Nesprávny číselný")>
    Public Sub ValidPZS_Rejects(pzs As String, message As String)
        Dim msg As String = Nothing
        Assert.False(v.ValidPZS(pzs, msg))
        Assert.StartsWith(message, msg)
    End Sub

    <Fact>
    Public Sub ValidPZS_AcceptsLowerCaseLetterAndSpaces()
        ' msg starts non-empty so the assert proves a success clears it. Surrounding spaces and a
        ' lower-case letter still pass.
        Dim msg As String = "x"
        Assert.True(v.ValidPZS(" p12345 ", msg))
        Assert.Equal("", msg)
    End Sub

    <Fact>
    Public Sub HeaderFieldChecks()
        ' Each header check returns "" to accept or a message to reject. "0901" is refused though
        ' it has the same number as "901", and a lower-case "n" is refused where "X" passes.
        Assert.Equal("", v.ValidTyp("901"))
        Assert.NotEqual("", v.ValidTyp("0901"))
        Assert.Equal("", v.ValidCharakter("X"))
        Assert.NotEqual("", v.ValidCharakter("n"))
        Assert.Equal("", v.ValidPoradoveCislo("3"))
        Assert.NotEqual("", v.ValidPoradoveCislo("x"))
        Assert.Equal("", v.ValidPocetRiadkov("12"))
        Assert.NotEqual("", v.ValidPocetRiadkov(""))
        Assert.Equal("", v.ValidTypRiadku("V"))
        Assert.NotEqual("", v.ValidTypRiadku("X"))
    End Sub

    <Fact>
    Public Sub ValidDatum_ParsesOrFallsBackToNow()
        Dim d As Date
        ' A yyyyMMdd date is parsed into d. Month 13 is refused but d is still set to today's
        ' date, and a seven-digit value is refused as well.
        Assert.Equal("", v.ValidDatum("20130901", d))
        Assert.Equal(New Date(2013, 9, 1), d)
        Assert.NotEqual("", v.ValidDatum("20131301", d))
        Assert.Equal(Now.Date, d.Date)
        Assert.NotEqual("", v.ValidDatum("2013091", d))
    End Sub

    <Fact>
    Public Sub ValidPoistovna_LengthFirstTwoAndAllowedValue()
        ' p starts as "?" to show that a too-short value leaves it untouched. "2400" passes and p
        ' gets its first two characters, "24". "25" is refused because only the third argument,
        ' 24, is allowed.
        Dim p As String = "?"
        Assert.NotEqual("", v.ValidPoistovna("2", p, "24"))
        Assert.Equal("?", p)
        Assert.Equal("", v.ValidPoistovna("2400", p, "24"))
        Assert.Equal("24", p)
        Assert.NotEqual("", v.ValidPoistovna("25", p, "24"))
    End Sub

    <Fact>
    Public Sub ValidOddelenie_LengthAndDigits()
        Dim msg As String = Nothing
        ' Length is checked before the digits, and each branch has its own message prefix. A valid
        ' code clears msg.
        Assert.False(v.ValidOddelenie("00110", msg))
        Assert.StartsWith("Nesprávna dĺžka", msg)
        Assert.False(v.ValidOddelenie("00110A", msg))
        Assert.StartsWith("Nesprávna tvar", msg)
        Assert.True(v.ValidOddelenie("001101", msg))
        Assert.Equal("", msg)
    End Sub

    <Fact>
    Public Sub InsuredPersonChecks_SrNumberOrEuIdentity()
        Dim msg As String = Nothing
        ' The flag switches between a Slovak number and an EU identity. Without it the number must
        ' be well formed ("80/0101" fails) and the EU state may be empty. With it the number may
        ' be empty but the state is required. An eight-digit EU ID fails while two letters and
        ' seven digits pass, and a lower-case sex code passes.
        Assert.True(v.ValidCisloPoistenca("8001011234", False, msg))
        Assert.False(v.ValidCisloPoistenca("80/0101", False, msg))
        Assert.True(v.ValidCisloPoistenca("", True, msg))
        Assert.True(v.ValidEUstat("", False, msg))
        Assert.False(v.ValidEUstat("", True, msg))
        Assert.True(v.ValidEUstat("AT", True, msg))
        Assert.False(v.ValidEUID("12345678", True, msg))
        Assert.True(v.ValidEUID("AB1234567", True, msg))
        Assert.False(v.ValidEUsex("X", True, msg))
        Assert.True(v.ValidEUsex("f", True, msg))
    End Sub

    <Theory>
    <InlineData("a", "h", "")>
    <InlineData("U", "H", "Typ hospitalizácie musí byť A, N")>
    <InlineData("U", "S", "")>
    <InlineData("A", "J", "Typ hospitalizácie musí byť N, U")>
    <InlineData("P", "V", "")>
    <InlineData("U", "V", "Typ hospitalizácie musí byť N, P, A")>
    <InlineData("N", "X", "Nepovolený typ riadku.")>
    Public Sub ValidTypHospitalizacie_ByRowType(typ As String, typRiadku As String, message As String)
        ' StartsWith with "" always passes, so the next line checks the accepting cases exactly.
        ' The messages list the types allowed for each row type, lower-case input passes, and an
        ' unknown row type X gets its own message.
        Assert.StartsWith(message, v.ValidTypHospitalizacie(typ, typRiadku))
        If message = "" Then Assert.Equal("", v.ValidTypHospitalizacie(typ, typRiadku))
    End Sub

    <Fact>
    Public Sub ValidOdosielatel_ChecksTypeAOnlyAndClearsOthers()
        ' Only type A codes are checked: a leading Z fails, a non-digit at the end fails, and
        ' "A1234" is malformed. A lower-case "a" with a twelve-character code also passes. Any
        ' other type, such as K, clears kod and typ through ByRef.
        Dim kod As String = "A12345107", typ As String = "L"
        Assert.Equal("", v.ValidOdosielatel(kod, typ, "A"))
        kod = "Z12345107"
        Assert.StartsWith("Nesprávny znak", v.ValidOdosielatel(kod, typ, "A"))
        kod = "A1234510X"
        Assert.StartsWith("Nesprávny tvar", v.ValidOdosielatel(kod, typ, "A"))
        kod = "P12345001101" : typ = "O"
        Assert.Equal("", v.ValidOdosielatel(kod, typ, "a"))
        kod = "A1234"
        Assert.StartsWith("Nesprávne vyplnený", v.ValidOdosielatel(kod, typ, "A"))
        kod = "A12345107" : typ = "L"
        Assert.Equal("", v.ValidOdosielatel(kod, typ, "K"))
        Assert.Equal("", kod)
        Assert.Equal("", typ)
    End Sub

    <Fact>
    Public Sub ValidKodOdporucajuceho_SetsTypeFromLength()
        ' typ is set from the code's length. Nine characters give L even when the code is refused,
        ' twelve give O, and eleven leave typ unchanged. An empty code passes and keeps typ.
        Dim msg As String = Nothing, typ As String = "X"
        Assert.False(v.ValidKodOdporucajuceho("Z12345107", typ, msg))
        Assert.Equal("L", typ)
        Assert.True(v.ValidKodOdporucajuceho("P12345001101", typ, msg))
        Assert.Equal("O", typ)
        Assert.False(v.ValidKodOdporucajuceho("P1234500110", typ, msg))
        Assert.Equal("X", typ)
        typ = "L"
        Assert.True(v.ValidKodOdporucajuceho("", typ, msg))
        Assert.Equal("L", typ)
    End Sub

    <Fact>
    Public Sub ValidDiagnoza_LetterAndTwoToFourDigits()
        ' One letter of either case plus two to four digits pass. Nothing is refused rather than
        ' throwing.
        Dim msg As String = Nothing
        Assert.True(v.ValidDiagnoza("j04", msg))
        Assert.True(v.ValidDiagnoza("F1013", msg))
        Assert.False(v.ValidDiagnoza("1234", msg))
        Assert.False(v.ValidDiagnoza("J0", msg))
        Assert.False(v.ValidDiagnoza(Nothing, msg))
    End Sub

    <Fact>
    Public Sub ValidDatumHospi_ByRowAndHospitalisationType()
        ' The batch date is 2013-09-01. For P a later date fails. For K, "20130902" gets the
        ' ending-date message. N accepts a later date or none, while A requires date and time.
        ' Letters, month 13 and short values all fail. Row S accepts empty but not month 13, and
        ' row J refuses any date.
        Dim batch As New Date(2013, 9, 1)
        Assert.Equal("", v.ValidDatumHospi("20130901 0930", "A", batch, "H"))
        Assert.StartsWith("Dátum hospitalizácie nesmie", v.ValidDatumHospi("20130902 0930", "P", batch, "H"))
        Assert.StartsWith("Dátum ukončenia", v.ValidDatumHospi("20130902", "K", batch, "H"))
        Assert.Equal("", v.ValidDatumHospi("20130905 0000", "N", batch, "H"))
        Assert.Equal("", v.ValidDatumHospi("", "N", batch, "H"))
        Assert.StartsWith("Dátum a čas", v.ValidDatumHospi("", "A", batch, "H"))
        Assert.StartsWith("Dátum a čas", v.ValidDatumHospi("2013090x", "N", batch, "H"))
        Assert.StartsWith("Dátum a čas", v.ValidDatumHospi("20131301 0930", "A", batch, "H"))
        Assert.StartsWith("Dátum a čas", v.ValidDatumHospi("201309", "N", batch, "H"))
        Assert.StartsWith("Dátum a čas", v.ValidDatumHospi("20131301", "U", batch, "S"))
        Assert.Equal("", v.ValidDatumHospi("", "U", batch, "S"))
        Assert.StartsWith("Dátum hospitalizácie sa nepoužíva", v.ValidDatumHospi("20130901", "N", batch, "J"))
    End Sub

    <Fact>
    Public Sub ValidCasNastupu_RequiredForHApkoAndPadded()
        ' cas is ByRef, so "930" comes back padded as "0930". The time is required for A but may
        ' be empty for N. "9" is too short, 2400 and 2360 are out of range, and letters fail.
        Dim msg As String = Nothing
        Dim cas As String = ""
        Assert.False(v.ValidCasNastupu(cas, "H", "A", msg))
        cas = ""
        Assert.True(v.ValidCasNastupu(cas, "H", "N", msg))
        cas = "9"
        Assert.False(v.ValidCasNastupu(cas, "H", "A", msg))
        cas = "930"
        Assert.True(v.ValidCasNastupu(cas, "H", "A", msg))
        Assert.Equal("0930", cas)
        cas = "2400"
        Assert.False(v.ValidCasNastupu(cas, "H", "A", msg))
        cas = "2360"
        Assert.False(v.ValidCasNastupu(cas, "H", "A", msg))
        cas = "ab12"
        Assert.False(v.ValidCasNastupu(cas, "H", "A", msg))
    End Sub

    <Fact>
    Public Sub TerminationChecks_RequiredForKO_OptionalForU_EmptyOtherwise()
        ' The termination code is required for O, optional for U though "X1" fails, and refused
        ' for A; a lower-case "p107" passes for K. The termination type may be empty for A and U
        ' but is required for K, and "Q" is refused. The specialty code works the same way, and
        ' "1a" fails.
        Dim msg As String = Nothing
        Assert.Equal("", v.ValidUkoncenie("p107", "K"))
        Assert.NotEqual("", v.ValidUkoncenie("", "O"))
        Assert.Equal("", v.ValidUkoncenie("", "U"))
        Assert.NotEqual("", v.ValidUkoncenie("X1", "U"))
        Assert.NotEqual("", v.ValidUkoncenie("P107", "A"))
        Assert.True(v.ValidTypUkoncenia("", "A", msg))
        Assert.True(v.ValidTypUkoncenia("", "U", msg))
        Assert.False(v.ValidTypUkoncenia("Q", "U", msg))
        Assert.False(v.ValidTypUkoncenia("", "K", msg))
        Assert.True(v.ValidTypUkoncenia("p", "O", msg))
        Assert.True(v.ValidOdbornostUkoncenia("", "N", msg))
        Assert.True(v.ValidOdbornostUkoncenia("", "U", msg))
        Assert.False(v.ValidOdbornostUkoncenia("1a", "U", msg))
        Assert.False(v.ValidOdbornostUkoncenia("", "K", msg))
        Assert.True(v.ValidOdbornostUkoncenia("107", "K", msg))
    End Sub

    <Fact>
    Public Sub HospitalisationFieldChecks_PriceWaitingListAndNote()
        ' Price is required for N but optional for A, though text must be numeric. The
        ' waiting-list code fails for A and passes for N. Its date is optional, but 31 February
        ' and six digits fail. A blank note fails for C, while an empty one passes for D.
        Assert.NotEqual("", v.ValidHospiCena("", "H", "N"))
        Assert.Equal("", v.ValidHospiCena("125.50", "H", "N"))
        Assert.NotEqual("", v.ValidHospiCena("abc", "H", "A"))
        Assert.Equal("", v.ValidHospiCena("", "H", "A"))
        Assert.NotEqual("", v.ValidKodCL("K1", "H", "A"))
        Assert.Equal("", v.ValidKodCL("K1", "H", "N"))
        Assert.Equal("", v.ValidDatumCL("", "N", "H"))
        Assert.Equal("", v.ValidDatumCL("20130901", "N", "H"))
        Assert.NotEqual("", v.ValidDatumCL("20130231", "N", "H"))
        Assert.NotEqual("", v.ValidDatumCL("201309", "N", "H"))
        Assert.NotEqual("", v.ValidHospiPoznamka(" ", "H", "C"))
        Assert.Equal("", v.ValidHospiPoznamka("", "H", "D"))
    End Sub

    <Fact>
    Public Sub SzmFieldChecks_RequiredForSojv()
        ' Row V needs a catalogue number (a space fails), eleven characters are too long for H,
        ' and H may leave it empty. Price is required for J and must be numeric. Quantity is
        ' required for O and must be numeric, "0,00" fails for V, and "0" passes for S. The
        ' product is required for V, and the note for S but not O. The usage date tolerates a
        ' leading space but not seven digits or month 13.
        Assert.NotEqual("", v.ValidSzmKatCislo(" ", "V"))
        Assert.NotEqual("", v.ValidSzmKatCislo("12345678901", "H"))
        Assert.Equal("", v.ValidSzmKatCislo("", "H"))
        Assert.NotEqual("", v.ValidSZMCena("", "J"))
        Assert.Equal("", v.ValidSZMCena("1.5", "S"))
        Assert.NotEqual("", v.ValidSZMCena("x", "S"))
        Assert.Equal("", v.ValidSZMCena("", "V"))
        Assert.NotEqual("", v.ValidSZMMnozstvo("", "O"))
        Assert.NotEqual("", v.ValidSZMMnozstvo("x", "S"))
        Assert.NotEqual("", v.ValidSZMMnozstvo("0,00", "V"))
        Assert.Equal("", v.ValidSZMMnozstvo("0", "S"))
        Assert.NotEqual("", v.ValidSZMProdukt("", "V"))
        Assert.Equal("", v.ValidSZMProdukt("", "S"))
        Assert.NotEqual("", v.ValidPoznamka("", "S"))
        Assert.Equal("", v.ValidPoznamka("", "O"))
        Assert.NotEqual("", v.ValidSzmDatumPouzitia("2013091", "S"))
        Assert.Equal("", v.ValidSzmDatumPouzitia("20130901", "S"))
        Assert.Equal("", v.ValidSzmDatumPouzitia(" 20130901", "S"))
        Assert.NotEqual("", v.ValidSzmDatumPouzitia("20131301", "S"))
        Assert.Equal("", v.ValidSzmDatumPouzitia("", "H"))
    End Sub

    ''' <summary>
    ''' Builds the field array ValidRow takes. Row type is at 0, hospitalisation type at 7, date and
    ''' time at 8, diagnosis at 9, sender type at 10 and sender code at 11. The unpadded "930" lets
    ''' a correction be seen.
    ''' </summary>
    Private Shared Function Row(ByVal typRiadku As String, ByVal typ As String, ByVal kod As String) As String()
        Return {typRiadku, "001101", "8001011234", "NOVAK", "", "", "", typ, "20130901 930", "J04", "X", kod, "", "", "", "", "", "", "0", "", "", ""}
    End Function

    <Fact>
    Public Sub ValidRow_ChoosesTheChecksByTypeAndWritesCorrectionsBack()
        Dim batch As New Date(2013, 9, 1)
        Dim f() As String = Row("H", "P", "P12345001101")
        ' For H with type P and a twelve-character code every message is empty. Corrections are
        ' written back into f: sender type O at 10 and the padded time at 8.
        Assert.All(v.ValidRow(f, False, batch), Sub(m) Assert.Equal("", m))
        Assert.Equal("O", f(10))
        Assert.Equal("20130901 0930", f(8))

        ' For K the sender code is cleared with no message at 11, while the termination code and
        ' type are reported. messages has more entries than f: 22 carries the time message and 23
        ' the termination type.
        f = Row("H", "K", "A12345107")
        Dim messages() As String = v.ValidRow(f, False, batch)
        Assert.Equal("", f(11))
        Assert.Equal("", messages(11))
        Assert.StartsWith("Kód ukončenia hospitalizácie musí byť v tvare XYYY", messages(12))
        Assert.Equal("Typ ukončenia musí byť nastavený.", messages(23))

        ' The short code is reported at 11, and the one-digit time after the date is reported at
        ' 22.
        f = Row("H", "A", "A1234")
        f(8) = "20130901 9"
        messages = v.ValidRow(f, False, batch)
        Assert.StartsWith("Nesprávne vyplnený kód odosielateľa", messages(11))
        Assert.StartsWith("Čas sa zadáva v tvare HHMM", messages(22))

        ' Row S with type N and no price is reported at 13, and fields 17 and 20 are also flagged
        ' for this row type.
        f = Row("S", "N", "")
        messages = v.ValidRow(f, False, batch)
        Assert.StartsWith("Cena musí byť v riadku typu S, O, J vyplnená.", messages(13))
        Assert.NotEqual("", messages(17))
        Assert.NotEqual("", messages(20))
    End Sub

    <Fact>
    Public Sub ValidDarcaKrvi_ListedCodesOnly()
        ' An empty code passes, "2" and "16" pass, and "01" and "17" fail.
        Assert.Equal("", v.ValidDarcaKrvi(""))
        Assert.Equal("", v.ValidDarcaKrvi("2"))
        Assert.Equal("", v.ValidDarcaKrvi("16"))
        Assert.NotEqual("", v.ValidDarcaKrvi("01"))
        Assert.NotEqual("", v.ValidDarcaKrvi("17"))
    End Sub

End Class
