Imports System.Data.OleDb

Partial Public Class frmHospitalizacie3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The names of a row's batch file fields (RowFields), the columns of the Zoznam tab.
    ''' </summary>
    Friend Shared ReadOnly RowFieldNames() As String = {"Typ riadku", "Oddelenie", "Číslo poistenca", "Meno poistenca", _
        "EÚ štát", "EÚ ID", "EÚ pohlavie", "Typ hospitalizácie", "Dátum a čas", "Diagnóza", "Typ odosielateľa", _
        "Kód odosielateľa", "Ukončenie", "Cena", "Kód ČL", "Dátum ČL", "Poznámka", "Kód", "Množstvo", _
        "Dátum použitia", "Dôvod", "Príznak poistenca"}

    ''' <summary>
    ''' The columns of HospitalizacieBody that BodySave writes, in the order of BodyValues.
    ''' </summary>
    Private Shared ReadOnly BodyColumns() As String = {"typ_riadku", "oddelenie", "cislo_poistenca", "meno_poistenca", _
        "eu_stat", "eu_id", "eu_sex", "typ_hospitalizacie", "datum_nastupu", "cas_nastupu", "diagnoza", _
        "typ_odosielatela", "kod_odosielatela", "ukoncenie", "ukoncenie_odbornost", "cena_hospitalizacie", _
        "kod_cl", "datum_cl", "poznamka", "szm_kat_cislo", "szm_mnozstvo", "szm_datum_pouzitia", "szm_dovod", "darca_krvi"}

#Region " database "
    Friend Shared Function DbCommand(ByVal cn As OleDbConnection, ByVal sql As String, ByVal ParamArray values() As Object) As OleDbCommand
        Dim cmd As New OleDbCommand(sql, cn)
        For Each value As Object In values
            cmd.Parameters.AddWithValue("?", value)
        Next
        Return cmd
    End Function

    Friend Shared Function DbTable(ByVal cn As OleDbConnection, ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Dim table As New DataTable
        Dim adapter As New OleDbDataAdapter(DbCommand(cn, sql, values))
        adapter.Fill(table)
        Return table
    End Function

    ''' <summary>
    ''' Dates are stored as numbers RRRRMMDD; an empty date as NULL.
    ''' </summary>
    Private Shared Function DbDate(ByVal d As Date?) As Object
        If DateField(d) = "" Then Return DBNull.Value
        Return CInt(DateField(d))
    End Function

    Private Shared Function DateFromDb(ByVal value As Object) As Date
        If IsDBNull(value) OrElse value = 0 Then Return Date.MinValue
        Return DateSerial(value \ 10000, (value \ 100) Mod 100, value Mod 100)
    End Function

    ''' <summary>
    ''' Inserts the header, or updates it when it has an id; a new header gets its id here.
    ''' </summary>
    Friend Shared Sub SaveHeaderRecord(ByVal cn As OleDbConnection, ByVal h As Hospitalizacie3Header)
        Dim values() As Object = {h.Charakter, DbDate(h.Datum), h.Poistovna, h.Pzs, h.Uzavreta, h.Storno, h.Poradie}
        If h.Id = 0 Then
            DbCommand(cn, "INSERT INTO HospitalizacieHeader (charakter, datum, poistovna, pzs, uzavreta, storno, poradie) VALUES (?, ?, ?, ?, ?, ?, ?)", values).ExecuteNonQuery()
            h.Id = DbCommand(cn, "SELECT @@IDENTITY").ExecuteScalar()
        Else
            DbCommand(cn, "UPDATE HospitalizacieHeader SET charakter = ?, datum = ?, poistovna = ?, pzs = ?, uzavreta = ?, storno = ?, poradie = ? WHERE id = ?", values.Concat({CObj(h.Id)}).ToArray).ExecuteNonQuery()
        End If
        h.Saved = True
    End Sub

    Friend Shared Function ReadHeader(ByVal cn As OleDbConnection, ByVal id As Long) As Hospitalizacie3Header
        Dim row As DataRow = DbTable(cn, "SELECT * FROM HospitalizacieHeader WHERE id = ?", id).Rows(0)
        Dim h As New Hospitalizacie3Header
        h.Open(id, "" & row("charakter"), DateFromDb(row("datum")), "" & row("poistovna"), "" & row("pzs"), Val("" & row("uzavreta")), Val("" & row("storno")), Val("" & row("poradie")))
        Return h
    End Function

    Private Shared Function BodyValues(ByVal r As Hospitalizacie3BodyRow) As Object()
        Dim kod As String = "" & r.SzmKatalogoveCislo
        Dim values() As Object = {r.TypRiadku, r.Oddelenie, r.CisloPoistenca, r.Meno, r.StatEU, r.idEU, r.SexEU, _
            r.TypHospitalizacie, DbDate(r.Datum), r.Cas, r.Dgn, r.TypOdosielatela, r.KodOdosielatela, _
            r.DovodUkonceniaKod, r.DovodUkonceniaOdbornost, r.Cena, If(r.IsHospi, kod, ""), DbDate(r.DatumCL), _
            r.Poznamka, If(r.IsHospi, "", kod), r.SzmMnozstvo, DbDate(r.SzmDatumPouzitia), r.SzmDovod, r.DarcaKrvi}
        For i As Integer = 0 To values.Length - 1
            If values(i) Is Nothing Then values(i) = ""
        Next
        Return values
    End Function

    ''' <summary>
    ''' Inserts a new row of the batch, or updates a stored row that has changed.
    ''' </summary>
    Friend Shared Sub SaveBodyRecord(ByVal cn As OleDbConnection, ByVal idDavky As Long, ByVal r As Hospitalizacie3BodyRow)
        If r.Id = 0 Then
            DbCommand(cn, "INSERT INTO HospitalizacieBody (id_davky, " & Join(BodyColumns, ", ") & ") VALUES (?" & _
                Replace(Space(BodyColumns.Length), " ", ", ?") & ")", {CObj(idDavky)}.Concat(BodyValues(r)).ToArray).ExecuteNonQuery()
            r.Id = DbCommand(cn, "SELECT @@IDENTITY").ExecuteScalar()
        ElseIf r.Changed Then
            DbCommand(cn, "UPDATE HospitalizacieBody SET " & Join(BodyColumns, " = ?, ") & " = ? WHERE id_riadku = ?", _
                BodyValues(r).Concat({CObj(r.Id)}).ToArray).ExecuteNonQuery()
        End If
        r.Saved = True
    End Sub

    Friend Shared Function ReadBodyRows(ByVal cn As OleDbConnection, ByVal idDavky As Long) As Hospitalizacie3BodyRows
        Dim rows As New Hospitalizacie3BodyRows
        For Each row As DataRow In DbTable(cn, "SELECT * FROM HospitalizacieBody WHERE id_davky = ? ORDER BY id_riadku", idDavky).Rows
            Dim r As New Hospitalizacie3BodyRow
            ' Rows stored before version 2.10 have no row type: they are hospital stays.
            Dim typRiadku As String = If("" & row("typ_riadku") = "", "H", "" & row("typ_riadku"))
            Dim kod As String = "" & row(If(typRiadku = "H", "kod_cl", "szm_kat_cislo"))
            r.Open(row("id_riadku"), "" & row("oddelenie"), "" & row("meno_poistenca"), "" & row("eu_id") = "", _
                "" & row("cislo_poistenca"), "" & row("eu_id") <> "", "" & row("eu_id"), "" & row("eu_stat"), "" & row("eu_sex"), _
                "" & row("typ_hospitalizacie"), DateFromDb(row("datum_nastupu")), "" & row("cas_nastupu"), "" & row("diagnoza"), _
                "" & row("typ_odosielatela"), "" & row("kod_odosielatela"), "" & row("ukoncenie"), "" & row("ukoncenie_odbornost"), _
                "" & row("poznamka"), Math.Round(CDbl(If(IsDBNull(row("cena_hospitalizacie")), 0, row("cena_hospitalizacie"))), 2), kod, "" & row("szm_dovod"), _
                DateFromDb(row("szm_datum_pouzitia")), Val("" & row("szm_mnozstvo")).ToString, "" & row("darca_krvi"), typRiadku, _
                DateFromDb(row("datum_cl")))
            rows.Add(r)
        Next
        Return rows
    End Function

    ''' <summary>
    ''' Adds those of the columns ("name TYPE") that the table does not have yet.
    ''' </summary>
    Private Sub AddMissingColumns(ByVal table As String, ByVal ParamArray columns() As String)
        Dim existing As DataTable = DbTable(cn, "SELECT * FROM " & table & " WHERE 1=0")
        For Each column As String In columns
            If Not existing.Columns.Contains(column.Split(" "c)(0)) Then
                DbCommand(cn, "ALTER TABLE " & table & " ADD COLUMN " & column).ExecuteNonQuery()
            End If
        Next
    End Sub

    ''' <summary>Poradové číslo dávky; riadky ŠZM, OHV, JZS a výkonov.</summary>
    Private Sub VersionChanges_2_10()
        AddMissingColumns("HospitalizacieHeader", "poradie SHORT")
        AddMissingColumns("HospitalizacieBody", "typ_riadku TEXT(1)", "szm_kat_cislo TEXT(10)", "szm_mnozstvo INTEGER", _
                          "szm_datum_pouzitia INTEGER", "szm_dovod TEXT(250)")
    End Sub

    ''' <summary>Poznámka a odbornosť pri ukončení.</summary>
    Private Sub VersionChanges_2_20()
        AddMissingColumns("HospitalizacieBody", "poznamka TEXT(250)", "ukoncenie_odbornost TEXT(3)")
    End Sub

    ''' <summary>Doplňujúci príznak poistenca.</summary>
    Private Sub VersionChanges_2_30()
        AddMissingColumns("HospitalizacieBody", "darca_krvi TEXT(2)")
    End Sub

    ''' <summary>Čakacia listina: operačný výkon a dátum zaradenia v inej ZP.</summary>
    Private Sub VersionChanges_2_35()
        AddMissingColumns("HospitalizacieBody", "kod_cl TEXT(10)", "datum_cl INTEGER")
    End Sub
#End Region

#Region " batch file "
    Private Shared Function DateField(ByVal d As Date?) As String
        If d.HasValue AndAlso d.Value <> Date.MinValue Then Return Format(d.Value, "yyyyMMdd")
        Return ""
    End Function

    ''' <summary>
    ''' Field 8: the date and the time (HHMM) separated by a space; empty when there is no date.
    ''' </summary>
    Private Shared Function DateTimeField(ByVal d As Date?, ByVal cas As String) As String
        If DateField(d) = "" Then Return ""
        Return DateField(d) & " " & cas
    End Function

    Private Shared Function FieldDate(ByVal s As String) As Date?
        Dim d As Date
        If Date.TryParseExact(Strings.Left(s, 8), "yyyyMMdd", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then Return d
        Return Nothing
    End Function

    ''' <summary>
    ''' A row as its batch file fields (RowFieldNames). The code of an H row is its waiting-list
    ''' procedure (field 14), of the other rows the ŠZM or procedure code (field 17).
    ''' </summary>
    Friend Shared Function RowFields(ByVal r As Hospitalizacie3BodyRow) As String()
        Dim f() As String = {r.TypRiadku, r.Oddelenie, r.CisloPoistenca, r.Meno, r.StatEU, r.idEU, r.SexEU, r.TypHospitalizacie, _
            DateTimeField(r.Datum, r.Cas), r.Dgn, r.TypOdosielatela, r.KodOdosielatela, _
            r.DovodUkonceniaKod & r.DovodUkonceniaOdbornost, If(r.Cena = 0, "", r.Cena.ToString(Globalization.CultureInfo.InvariantCulture)), _
            If(r.IsHospi, r.SzmKatalogoveCislo, ""), DateField(r.DatumCL), r.Poznamka, If(r.IsHospi, "", r.SzmKatalogoveCislo), _
            r.SzmMnozstvo.ToString, DateField(r.SzmDatumPouzitia), r.SzmDovod, r.DarcaKrvi}
        For i As Integer = 0 To f.Length - 1
            f(i) = "" & f(i)
        Next
        Return f
    End Function

    ''' <summary>
    ''' Puts batch file fields into a row, through its properties, so the row records the change.
    ''' </summary>
    Friend Shared Sub FieldsToRow(ByVal f() As String, ByVal r As Hospitalizacie3BodyRow)
        r.TypRiadku = f(0)
        r.Oddelenie = f(1)
        r.CisloPoistenca = f(2)
        r.Meno = f(3)
        r.StatEU = f(4)
        r.idEU = f(5)
        r.SexEU = f(6)
        r.IsEU = f(5) <> ""
        r.IsSR = f(5) = ""
        r.TypHospitalizacie = f(7)
        r.Datum = FieldDate(f(8))
        r.Cas = Mid(f(8), 10)
        r.Dgn = f(9)
        r.TypOdosielatela = f(10)
        r.KodOdosielatela = f(11)
        r.DovodUkonceniaKod = Strings.Left(f(12), 1)
        r.DovodUkonceniaOdbornost = Mid(f(12), 2)
        r.Cena = Val(f(13).Replace(",", "."))
        r.SzmKatalogoveCislo = If(f(0) = "H", f(14), f(17))
        r.DatumCL = FieldDate(f(15))
        r.Poznamka = f(16)
        r.SzmMnozstvo = CInt(Val(f(18).Replace(",", ".")))
        r.SzmDatumPouzitia = FieldDate(f(19))
        r.SzmDovod = f(20)
        r.DarcaKrvi = f(21)
    End Sub

    ''' <summary>
    ''' The batch as text: the header line, then a line per row; fields separated by "|".
    ''' </summary>
    Private Function GenerateBatch() As String
        lblStatus.Text = "Generovanie dávky..."
        Dim batch As New System.Text.StringBuilder
        batch.Append(Join(New String() {"901", Header.Charakter, Header.Pzs, Header.Poistovna, Format(Header.Datum, "yyyyMMdd"), _
                                        Header.Poradie.ToString, BodyRows.Count.ToString}, "|") & vbCrLf)
        For Each row As Hospitalizacie3BodyRow In BodyRows
            batch.Append(Join(RowFields(row), "|") & vbCrLf)
        Next
        lblStatus.Text = ""
        Return batch.ToString
    End Function
#End Region

#Region " header "
    Private Sub HeaderInitialize()
        Header = New Hospitalizacie3Header("", Today, "", "", 0)
        ShowHeader()
    End Sub

    Private Sub HeaderEnable(ByVal isEnabled As Boolean)
        cmbCharakter.Enabled = isEnabled
        dtpOdoslanie.Enabled = isEnabled
        cmbPoistovna.Enabled = isEnabled
        btnDavkaSave.Enabled = isEnabled
        btnDavkaShow.Enabled = isEnabled
        btnDavkaExport.Enabled = isEnabled
    End Sub

    Private Sub ShowHeader()
        ErrProvider.Clear()
        txtID.Text = If(Header.Id = 0, "", Header.Id.ToString)
        cmbCharakter.SelectedValue = Header.Charakter
        dtpOdoslanie.Value = Header.Datum
        cmbPoistovna.SelectedValue = Header.Poistovna
        If Header.Pzs <> "" Then txtPZS.Text = Header.Pzs
    End Sub

    ''' <summary>
    ''' A new batch of today: the first character of TypyDavok, the insurer of this window, the
    ''' PZS from the settings and the next order number of that PZS and date.
    ''' </summary>
    Private Sub HeaderNew()
        Dim pzs As String = mySettings.txtPZS.Text.Trim
        Dim poradie As Object = DbCommand(cn, "SELECT MAX(poradie) FROM HospitalizacieHeader WHERE pzs = ? AND datum = ?", pzs, DbDate(Today)).ExecuteScalar()
        cmbCharakter.SelectedIndex = 0
        Header = New Hospitalizacie3Header("" & cmbCharakter.SelectedValue, Today, AllowedIC, pzs, If(IsDBNull(poradie), 1, poradie + 1))
        ShowHeader()
        HeaderEnable(True)
    End Sub

    Private Sub HeaderOpen(ByVal davkaID As Long)
        Header = ReadHeader(cn, davkaID)
        ShowHeader()
        HeaderEnable(True)
    End Sub

    ''' <summary>
    ''' Takes the header fields into Header while a batch is open; a batch not stored yet takes
    ''' the PZS from the settings.
    ''' </summary>
    Private Sub SaveHeaderToClass()
        If Not cmbCharakter.Enabled Then Exit Sub
        Header.Charakter = "" & cmbCharakter.SelectedValue
        Header.Datum = dtpOdoslanie.Value.Date
        Header.Poistovna = "" & cmbPoistovna.SelectedValue
        If Header.Id = 0 Then Header.Pzs = mySettings.txtPZS.Text.Trim
    End Sub

    Private Function ValidWholeHeader() As Boolean
        Dim msg As String = ""
        Dim poistovna As String = ""
        SaveHeaderToClass()
        ErrProvider.Clear()
        If Not validation.ValidPZS(Header.Pzs, msg) Then ErrProvider.SetError(txtPZS, msg)
        ErrProvider.SetError(cmbCharakter, validation.ValidCharakter(Header.Charakter))
        ErrProvider.SetError(cmbPoistovna, validation.ValidPoistovna(Header.Poistovna, poistovna, AllowedIC))
        Return ErrProvider.GetError(txtPZS) = "" AndAlso ErrProvider.GetError(cmbCharakter) = "" AndAlso ErrProvider.GetError(cmbPoistovna) = ""
    End Function

    Private Function HeaderSave() As Boolean
        Try
            SaveHeaderRecord(cn, Header)
            txtID.Text = Header.Id.ToString
            Return True
        Catch ex As Exception
            lblStatus.Text = ex.Message
            Return False
        End Try
    End Function
#End Region

#Region " body "
    Private Sub BodyInitialize()
        BodyRows = New Hospitalizacie3BodyRows
        BodyRow = New Hospitalizacie3BodyRow
        ShowBodyRow()
    End Sub

    Private Sub BodyEnable(ByVal isEnabled As Boolean)
        GroupBox2.Enabled = isEnabled
        GroupBox3.Enabled = isEnabled
        grpHospitalizacie.Enabled = isEnabled
        grpSZM.Enabled = isEnabled
        RowTypeSet()
    End Sub

    Private Sub BodyButtonsEnable(ByVal isEnabled As Boolean)
        btnSaveRow.Enabled = isEnabled
        btnClearRow.Enabled = isEnabled
        btnNew.Enabled = isEnabled
        btnDelete.Enabled = isEnabled
    End Sub

    ''' <summary>
    ''' The position of the current row (a row not stored in BodyRows yet comes after the last).
    ''' </summary>
    Private Function CurrentRowIndex() As Integer
        If BodyRows.Contains(BodyRow) Then Return BodyRows.IndexOf(BodyRow)
        Return BodyRows.Count
    End Function

    Private Sub BodyNavigationEnable(ByVal isEnabled As Boolean)
        Dim index As Integer = CurrentRowIndex()
        btnFirst.Enabled = isEnabled AndAlso index > 0
        btnPrevious.Enabled = isEnabled AndAlso index > 0
        btnNext.Enabled = isEnabled AndAlso index < BodyRows.Count - 1
        btnLast.Enabled = isEnabled AndAlso index < BodyRows.Count - 1
        txtCurrentRow.Text = (index + 1).ToString
        lblRowsCount.Text = BodyRows.Count.ToString
    End Sub

    Private Sub BodyNew()
        BodyInitialize()
        BodyEnable(True)
        BodyButtonsEnable(True)
        BodyNavigationEnable(True)
    End Sub

    Private Sub BodyOpen()
        BodyRows = ReadBodyRows(cn, Header.Id)
        BodyRow = If(BodyRows.Count > 0, BodyRows(0), New Hospitalizacie3BodyRow)
        ShowBodyRow()
        BodyEnable(True)
        BodyButtonsEnable(True)
        BodyNavigationEnable(True)
    End Sub

    Private Function BodySave() As Boolean
        Try
            For Each row As Hospitalizacie3BodyRow In BodyRows
                SaveBodyRecord(cn, Header.Id, row)
            Next
            txtRowID.Text = If(BodyRow.Id = 0, "", BodyRow.Id.ToString)
            Return True
        Catch ex As Exception
            lblStatus.Text = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The detail fields as the current row's batch file fields (see RowFields).
    ''' </summary>
    Private Function DetailFields() As String()
        Dim f() As String = {cmbTypRiadku.SelectedValue, cmbOddelenia.Text, If(chkSR.Checked, txtCisloPoistenca.Text, ""), _
            txtMenoPoistenca.Text, If(chkEU.Checked, txtEUstat.Text, ""), If(chkEU.Checked, txtEUID.Text, ""), _
            If(chkEU.Checked, txtEUsex.Text, ""), cmbHospitalizaciaTyp.SelectedValue, _
            DateTimeField(dtpDatumNastupu.Value, txtCasNastupu.Text), _
            txtDiagnoza.Text, cmbOdosielatelTyp.SelectedValue, txtOdosielatelKod.Text, cmbUkoncenieTyp.SelectedValue & txtUkoncenieOdbornost.Text, _
            If(cmbTypRiadku.SelectedValue = "H", txtCenaHospi.Text, txtCena.Text), txtKodCL.Text, DateField(dtpDatumCL.Value), _
            txtPoznamka.Text, txtSzmKatCislo.Text, txtSZMMnozstvo.Text, DateField(szmDatumPouzitia.Value), txtSZMDovod.Text, cmbDK.SelectedValue}
        For i As Integer = 0 To f.Length - 1
            f(i) = ("" & f(i)).Trim
        Next
        Return f
    End Function

    ''' <summary>
    ''' The control of each field and of the two extra entries of ValidRow (time, reason).
    ''' </summary>
    Private Function DetailControls(ByVal typRiadku As String) As Control()
        Return New Control() {cmbTypRiadku, cmbOddelenia, txtCisloPoistenca, txtMenoPoistenca, txtEUstat, txtEUID, txtEUsex, _
            cmbHospitalizaciaTyp, dtpDatumNastupu, txtDiagnoza, cmbOdosielatelTyp, txtOdosielatelKod, txtUkoncenieOdbornost, _
            If(typRiadku = "H", txtCenaHospi, txtCena), txtKodCL, dtpDatumCL, txtPoznamka, txtSzmKatCislo, txtSZMMnozstvo, _
            szmDatumPouzitia, txtSZMDovod, cmbDK, txtCasNastupu, cmbUkoncenieTyp}
    End Function

    Private Sub SaveBodyRowToClass()
        FieldsToRow(DetailFields(), BodyRow)
    End Sub

    ''' <summary>
    ''' Shows batch file fields in the detail; the row and hospitalisation types first, so that
    ''' the panels follow them before the other fields are filled.
    ''' </summary>
    Private Sub ShowFields(ByVal f() As String)
        cmbTypRiadku.SelectedValue = f(0)
        cmbHospitalizaciaTyp.SelectedValue = f(7)
        HospiTypSet()
        RowTypeSet()
        If f(1) <> "" Then
            If Not cmbOddelenia.Items.Contains(f(1)) Then cmbOddelenia.Items.Add(f(1))
            cmbOddelenia.SelectedItem = f(1)
        End If
        chkEU.Checked = f(5) <> ""
        chkSR.Checked = f(5) = ""
        txtCisloPoistenca.Text = f(2)
        txtMenoPoistenca.Text = f(3)
        txtEUstat.Text = f(4)
        txtEUID.Text = f(5)
        txtEUsex.Text = f(6)
        ShowDate(dtpDatumNastupu, f(8))
        If f(8) <> "" Then txtCasNastupu.Text = Mid(f(8), 10)
        txtDiagnoza.Text = f(9)
        cmbOdosielatelTyp.SelectedValue = f(10)
        txtOdosielatelKod.Text = f(11)
        cmbUkoncenieTyp.SelectedValue = Strings.Left(f(12), 1)
        txtUkoncenieOdbornost.Text = Mid(f(12), 2)
        txtCenaHospi.Text = f(13)
        txtCena.Text = f(13)
        txtKodCL.Text = f(14)
        ShowDate(dtpDatumCL, f(15))
        txtPoznamka.Text = f(16)
        txtSzmKatCislo.Text = f(17)
        txtSZMMnozstvo.Text = f(18)
        ShowDate(szmDatumPouzitia, f(19))
        txtSZMDovod.Text = f(20)
        cmbDK.SelectedValue = f(21)
    End Sub

    ''' <summary>
    ''' An empty field blanks the picker; a date is shown in the form dd.MM.yyyy (the designer
    ''' starts the pickers blank).
    ''' </summary>
    Private Sub ShowDate(ByVal picker As UIComponent.DateTimePicker, ByVal field As String)
        Dim d As Date? = FieldDate(field)
        picker.Value = If(d, Date.MinValue)
        If d.HasValue Then picker.CustomFormat = "dd.MM.yyyy"
        picker.Invalidate()
    End Sub

    Private Sub ShowBodyRow()
        ErrProvider.Clear()
        txtRowID.Text = If(BodyRow.Id = 0, "", BodyRow.Id.ToString)
        ShowFields(RowFields(BodyRow))
    End Sub

    ''' <summary>
    ''' The panels follow the hospitalisation type: sender for A and P, termination for K, O and
    ''' U, planned stay for N.
    ''' </summary>
    Private Sub HospiTypSet()
        Dim typ As String = "" & cmbHospitalizaciaTyp.SelectedValue
        pnlHospiAP.Visible = typ = "A" OrElse typ = "P"
        pnlHospiKO.Visible = typ = "K" OrElse typ = "O" OrElse typ = "U"
        pnlHospiN.Visible = typ = "N"
    End Sub

    ''' <summary>
    ''' On a change by the user (not while RowTypeSet rebinds the list) the fields of the panels
    ''' that the new type hides are emptied and the row type's rules applied again.
    ''' </summary>
    Private Sub HospiTyp_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHospitalizaciaTyp.SelectedValueChanged
        HospiTypSet()
        If Not HospiTypeChangeReset Then Exit Sub
        If Not pnlHospiAP.Visible Then txtOdosielatelKod.Text = ""
        If Not pnlHospiKO.Visible Then
            cmbUkoncenieTyp.SelectedIndex = -1
            txtUkoncenieOdbornost.Text = ""
        End If
        If Not pnlHospiN.Visible Then
            txtCenaHospi.Text = ""
            txtKodCL.Text = ""
            dtpDatumCL.Value = Date.MinValue
        End If
        RowTypeSet()
    End Sub

    Private Sub DetailTabs_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailTabs.SelectedIndexChanged
        TabSet()
    End Sub

    ''' <summary>
    ''' The Detail tab shows the current row; the Zoznam tab lists the rows of the batch.
    ''' </summary>
    Private Sub TabSet()
        If DetailTabs.SelectedTab Is TabZoznam Then
            Dim list As New DataTable
            For Each name As String In RowFieldNames
                list.Columns.Add(name)
            Next
            For Each row As Hospitalizacie3BodyRow In BodyRows
                list.Rows.Add(RowFields(row))
            Next
            dgList.DataSource = list
        End If
    End Sub

    Private Sub ShowRow(ByVal index As Integer)
        If index >= 0 AndAlso index < BodyRows.Count Then BodyRow = BodyRows(index)
        ShowBodyRow()
        BodyNavigationEnable(True)
    End Sub
#End Region

#Region " row buttons "
    ''' <summary>
    ''' Checks the detail fields; only a row that passes every check is stored in BodyRows.
    ''' </summary>
    Private Sub btnSaveRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveRow.Click
        Dim f() As String = DetailFields()
        Dim messages() As String = validation.ValidRow(f, chkEU.Checked, dtpOdoslanie.Value.Date)
        Dim controls() As Control = DetailControls(f(0))
        ErrProvider.Clear()
        For i As Integer = 0 To messages.Length - 1
            If messages(i) <> "" Then ErrProvider.SetError(controls(i), ErrProvider.GetError(controls(i)) & messages(i))
        Next
        If messages.Any(Function(m) m <> "") Then
            lblStatus.Text = "Riadok nebol uložený, skontrolujte označené položky."
            Exit Sub
        End If
        FieldsToRow(f, BodyRow)
        If Not BodyRows.Contains(BodyRow) Then BodyRows.Add(BodyRow)
        lblStatus.Text = "Riadok uložený"
        ShowRow(CurrentRowIndex)
    End Sub

    Private Sub btnClearRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearRow.Click
        Dim f() As String = RowFields(New Hospitalizacie3BodyRow)
        f(0) = "" & cmbTypRiadku.SelectedValue
        ErrProvider.Clear()
        ShowFields(f)
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        BodyRow = New Hospitalizacie3BodyRow
        ShowRow(-1)
    End Sub

    ''' <summary>
    ''' Removes the current row; a stored row is deleted from the database at once.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim index As Integer = CurrentRowIndex()
        If BodyRows.Contains(BodyRow) Then
            If BodyRow.Id <> 0 Then DbCommand(cn, "DELETE FROM HospitalizacieBody WHERE id_riadku = ?", BodyRow.Id).ExecuteNonQuery()
            BodyRows.Remove(BodyRow)
        End If
        BodyRow = New Hospitalizacie3BodyRow
        ShowRow(Math.Min(index, BodyRows.Count - 1))
    End Sub

    Private Sub btnFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFirst.Click
        ShowRow(0)
    End Sub

    Private Sub btnPrevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrevious.Click
        ShowRow(CurrentRowIndex() - 1)
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ShowRow(CurrentRowIndex() + 1)
    End Sub

    Private Sub btnLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLast.Click
        ShowRow(BodyRows.Count - 1)
    End Sub
#End Region

#Region " send "
    ''' <summary>
    ''' Odoslať: the batch is saved first (as for Náhľad dávky), its file name can be changed,
    ''' and it is sent with the user's login.
    ''' </summary>
    Private Sub btnDavkaExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDavkaExport.Click
        Me.DetailTabs.SelectedTab = Me.TabDetail
        Me.TabSet()

        If Not DavkaSave() Then
            MsgBox("Pri odosielaní dávky nastala chyba.", MsgBoxStyle.Exclamation, "Výstraha")
            Exit Sub
        End If

        Dim titleChange As New BatchTitleChange
        titleChange.txtBatchTitle.Text = GenerateBatchTitle().Replace(".901", "")
        titleChange.ShowDialog(Me)
        Dim login As String = InputBox("Prihlasovacie meno:", "Odoslanie dávky")
        Dim password As String = InputBox("Heslo:", "Odoslanie dávky")
        MsgBox(SendBatch(titleChange.txtBatchTitle.Text & ".901", login, password), MsgBoxStyle.Information, "Odoslanie dávky")
    End Sub

    ''' <summary>
    ''' Sends the batch under the given name and writes the receipt into the Export folder.
    ''' Returns the message for the user; a failed call is reported, not thrown.
    ''' </summary>
    Friend Function SendBatch(ByVal batchName As String, ByVal login As String, ByVal password As String) As String
        Try
            Dim service As New wsUpload.Calranor
            Dim user As wsUpload.LoginVerificationResult = service.LoginVerification(login, password)
            If user Is Nothing OrElse String.IsNullOrEmpty(user.UserId) Then
                Return "Prihlásenie bolo odmietnuté. Dávka nebola odoslaná."
            End If
            Dim result As wsUpload.BatchUploadResult = service.BatchUpload(user.ProviderId, user.UserId, batchName, GenerateBatch())
            Dim receipt As String = Application.StartupPath & "\Export\" & batchName & ".potvrdenie.txt"
            System.IO.File.WriteAllBytes(receipt, result.OutputDokument.obsah)
            lblStatus.Text = "Dávka odoslaná"
            Return "Dávka " & batchName & " bola odoslaná. Potvrdenie je uložené v súbore " & receipt
        Catch ex As Exception
            Return "Dávku sa nepodarilo odoslať: " & ex.Message
        End Try
    End Function
#End Region

End Class
