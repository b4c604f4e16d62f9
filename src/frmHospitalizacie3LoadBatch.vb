' Lists the stored batches of the insurer in AllowedIC so one can be opened, checked, or added by
' importing a batch file, and reports the outcome through DialogResult and iSelectedID. It opens
' its own OleDb connection on load and uses the shared helpers of frmHospitalizacie3 (DbTable,
' ReadHeader, ReadBodyRows, RowFields, FieldsToRow, SaveHeaderRecord, SaveBodyRecord), so fields
' move between file, row object and table exactly as in the main window. Checks of stored batches
' and of files both go through Hospitalizacie3Validation, and their findings replace the content
' of the integrity log. AllowedIC and load_path are read at load and on import, so callers set
' them before showing the form.
Imports System.Data.OleDb

''' <summary>
''' Lists the stored batches of one insurer. OK opens the chosen batch (iSelectedID), also one
''' just loaded from a batch file; Abort means that the integrity log holds findings to show.
''' </summary>
Public Class frmHospitalizacie3LoadBatch

    Public load_path As String
    Public mySettings As frmSettings
    Public AllowedIC As String
    Public iSelectedID As Long

    Private cn As OleDbConnection
    Private validation As New Hospitalizacie3Validation

    Private Sub frmHospitalizacie3LoadBatch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection stays open for the life of the form and is closed in FormClosed; every
        ' query and save here uses it.
        cn = New OleDbConnection(frmHospitalizacie3.cnString)
        cn.Open()
        ' Id is the first column because SelectedID reads cell 0; the subquery counts each batch's
        ' rows without a join.
        dgDavky.DataSource = frmHospitalizacie3.DbTable(cn, "SELECT h.id AS [Id], h.charakter AS [Charakter], h.datum AS [Dátum], " & _
            "h.pzs AS [PZS], h.poradie AS [Poradie], (SELECT COUNT(*) FROM HospitalizacieBody b WHERE b.id_davky = h.id) AS [Počet riadkov] " & _
            "FROM HospitalizacieHeader h WHERE h.poistovna = ? ORDER BY h.id", AllowedIC)
    End Sub

    Private Sub frmHospitalizacie3LoadBatch_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        cn.Close()
    End Sub

    Private Function SelectedID() As Long
        ' Zero stands for no selection, and the buttons exit on it.
        If dgDavky.CurrentRow Is Nothing Then Return 0
        Return dgDavky.CurrentRow.Cells(0).Value
    End Function

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        If SelectedID() = 0 Then Exit Sub
        iSelectedID = SelectedID()
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Adds a finding for each message of the checks of one row.
    ''' </summary>
    Private Sub RowFindings(ByVal findings As List(Of String), ByVal prefix As String, ByVal f() As String, ByVal isEU As Boolean, ByVal datum As Date)
        ' ValidRow returns one message per field and then two extra ones (time, termination type),
        ' so the two names are appended to keep the indices aligned.
        Dim names() As String = frmHospitalizacie3.RowFieldNames.Concat({"Čas", "Typ ukončenia"}).ToArray
        Try
            Dim messages() As String = validation.ValidRow(f, isEU, datum)
            For i As Integer = 0 To messages.Length - 1
                If messages(i) <> "" Then findings.Add(prefix & names(i) & ": " & messages(i).Trim)
            Next
        Catch ex As Exception
            findings.Add(prefix & ex.Message)
        End Try
    End Sub

    Private Sub WriteLog(ByVal title As String, ByVal findings As List(Of String))
        ' The log always gets content, so an Abort after a check always has something to show.
        If findings.Count = 0 Then findings.Add("Bez chýb.")
        findings.Insert(0, title & " (" & Now.ToString & ")")
        ' WriteAllLines overwrites the file, so only the latest check is kept.
        System.IO.File.WriteAllLines(frmShowLog.LogFile("I"), findings.ToArray, System.Text.Encoding.Default)
    End Sub

    ''' <summary>
    ''' Checks the selected batch's header and rows and writes the findings to the integrity log.
    ''' </summary>
    Private Sub btnCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheck.Click
        Dim id As Long = SelectedID()
        If id = 0 Then Exit Sub
        Dim findings As New List(Of String)
        Dim msg As String = ""
        Dim poistovna As String = ""
        Dim h As Hospitalizacie3Header = frmHospitalizacie3.ReadHeader(cn, id)
        If Not validation.ValidPZS(h.Pzs, msg) Then findings.Add("Dávka " & id & ": " & msg.Trim)
        msg = validation.ValidCharakter(h.Charakter) & validation.ValidPoistovna(h.Poistovna, poistovna, AllowedIC)
        If msg <> "" Then findings.Add("Dávka " & id & ": " & msg.Trim)
        Dim rows As Hospitalizacie3BodyRows = frmHospitalizacie3.ReadBodyRows(cn, id)
        For i As Integer = 0 To rows.Count - 1
            RowFindings(findings, "Dávka " & id & ", riadok " & (i + 1) & ", ", frmHospitalizacie3.RowFields(rows(i)), rows(i).IsEU, h.Datum)
        Next
        WriteLog("Kontrola integrity dávky " & id, findings)
        ' Abort is also returned when nothing was found; the log then holds "Bez chýb.".
        Me.DialogResult = DialogResult.Abort
    End Sub

    Private Sub btnLoadFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadFile.Click
        Dim dialog As New OpenFileDialog
        dialog.InitialDirectory = load_path
        If dialog.ShowDialog(Me) = DialogResult.OK Then LoadFile(dialog.FileName)
    End Sub

    ''' <summary>
    ''' Reads a batch file in the form that GenerateBatch writes and checks it; a file without
    ''' findings is stored as a new batch and opened, else the findings go to the integrity log.
    ''' </summary>
    Friend Sub LoadFile(ByVal fileName As String)
        ' Blank lines are dropped, so a trailing empty line is not counted as a row, and
        ' lines.Length - 1 is the row count.
        Dim lines() As String = System.IO.File.ReadAllLines(fileName, System.Text.Encoding.Default).Where(Function(l) l <> "").ToArray
        Dim findings As New List(Of String)
        Dim datum As Date
        Dim poistovna As String = ""
        Dim msg As String = ""
        Dim pzsMsg As String = ""
        ' A file with no lines yields an empty header, which fails the seven-field check below.
        Dim hf() As String = If(lines.Length > 0, lines(0).Split("|"c), New String() {})
        If hf.Length <> 7 Then
            findings.Add("Hlavička: musí mať 7 položiek oddelených znakom |.")
        Else
            ' datum and poistovna are the values that ValidDatum and ValidPoistovna leave in these
            ' variables; they are used below for the row checks and the stored header.
            msg = validation.ValidTyp(hf(0)) & validation.ValidCharakter(hf(1)) & validation.ValidDatum(hf(4), datum) & _
                  validation.ValidPoistovna(hf(3), poistovna, AllowedIC)
            If Not validation.ValidPZS(hf(2), pzsMsg) Then msg &= pzsMsg
            msg &= validation.ValidPoradoveCislo(hf(5)) & validation.ValidPocetRiadkov(hf(6))
            ' The count is compared only when the header is otherwise valid; for example, a header
            ' saying 3 with four non-empty lines (header plus 3 rows) passes.
            If msg = "" AndAlso Val(hf(6)) <> lines.Length - 1 Then msg = "Počet riadkov v hlavičke (" & hf(6) & ") sa nezhoduje s počtom riadkov dávky (" & (lines.Length - 1) & ")." & vbNewLine
            If msg <> "" Then findings.Add("Hlavička: " & msg.Trim.Replace(vbNewLine, " "))
        End If
        Dim rows As New List(Of String())
        For i As Integer = 1 To lines.Length - 1
            Dim f() As String = lines(i).Split("|"c)
            ' A row with the wrong field count is reported but is neither checked further nor
            ' kept.
            If f.Length <> frmHospitalizacie3.RowFieldNames.Length Then
                findings.Add("Riadok " & i & ": musí mať " & frmHospitalizacie3.RowFieldNames.Length & " položiek oddelených znakom |.")
            Else
                ' A row counts as EU when its EU ID (field 5) is filled, the same rule FieldsToRow
                ' applies.
                RowFindings(findings, "Riadok " & i & ", ", f, f(5) <> "", datum)
                rows.Add(f)
            End If
        Next
        ' Any finding, in the header or in any row, stops the import before anything is written to
        ' the database.
        If findings.Count > 0 Then
            WriteLog("Kontrola súboru " & fileName, findings)
            Me.DialogResult = DialogResult.Abort
            Exit Sub
        End If

        Dim h As New Hospitalizacie3Header(hf(1), datum, poistovna, hf(2).Trim, CShort(hf(5)))
        ' The header is stored first so that h.Id exists for the rows' id_davky.
        frmHospitalizacie3.SaveHeaderRecord(cn, h)
        For Each f As String() In rows
            Dim r As New Hospitalizacie3BodyRow
            ' Each new row has Id 0, so SaveBodyRecord inserts it.
            frmHospitalizacie3.FieldsToRow(f, r)
            frmHospitalizacie3.SaveBodyRecord(cn, h.Id, r)
        Next
        iSelectedID = h.Id
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
