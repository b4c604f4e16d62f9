''' <summary>
''' The open dialog: the list of stored batches, the integrity check and loading a batch file.
''' </summary>
Public Class LoadBatchTests

    ''' <summary>
    ''' Show, not ShowDialog, keeps the form modeless so the test can inspect and click it;
    ''' AllowedIC limits the list to one insurer code and load_path points at the test folder.
    ''' </summary>
    Private Function ShowDialog(ByVal allowedIC As String) As frmHospitalizacie3LoadBatch
        Dim dialog As New frmHospitalizacie3LoadBatch
        dialog.AllowedIC = allowedIC
        dialog.load_path = Folder
        dialog.Show()
        Return dialog
    End Function

    ''' <summary>The editor makes the database; with names it also saves a batch of those rows.</summary>
    Private Sub SaveBatch(ByVal ParamArray names() As String)
        ' Disposing the main window at the end of Using leaves the saved batch in the database for
        ' the dialog to read.
        Using main As frmMainWindow = StartMain()
            Dim editor As frmHospitalizacie3 = OpenEditor(main)
            If names.Length > 0 Then SaveNewBatch(editor, names)
        End Using
    End Sub

    <Fact>
    Public Sub ListsTheInsurersBatchesAndOpensTheSelectedOne()
        Prepare()
        SaveBatch("NOVAK JAN", "KRATKA EVA")
        Using dialog As frmHospitalizacie3LoadBatch = ShowDialog("24")
            ' The fresh database holds one batch of two rows for insurer 24, so the grid has one
            ' row, its count is 2 and its id is 1.
            Assert.Equal(1, dialog.dgDavky.Rows.Count)
            Assert.Equal(2L, CLng(dialog.dgDavky.Rows(0).Cells("Počet riadkov").Value))
            dialog.btnOpen.PerformClick()
            Assert.Equal(DialogResult.OK, dialog.DialogResult)
            Assert.Equal(1L, dialog.iSelectedID)
        End Using
        ' The same batch must not be listed for insurer 25.
        Using dialog As frmHospitalizacie3LoadBatch = ShowDialog("25")
            Assert.Equal(0, dialog.dgDavky.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub IntegrityCheck_LogsTheWrongRowAndTheLogWindowShowsIt()
        Prepare()
        SaveBatch("NOVAK JAN", "KRATKA EVA")
        ' The diagnosis is changed straight in the table, past the editor's checks, so only the
        ' integrity check can catch it.
        Query("UPDATE HospitalizacieBody SET diagnoza = ? WHERE meno_poistenca = ?", "J", "KRATKA EVA")
        Using dialog As frmHospitalizacie3LoadBatch = ShowDialog("24")
            dialog.btnCheck.PerformClick()
            Assert.Equal(DialogResult.Abort, dialog.DialogResult)
        End Using
        ' The log window reads calranor_I.log beside the executable, the file the check wrote to.
        Using log As New frmShowLog
            log.sLogType = "I"
            log.Show()
            Assert.Equal(2, log.txtDocument.Lines.Length)
            Assert.StartsWith("Dávka 1, riadok 2, Diagnóza: Diagnóza musí mať tvar", log.txtDocument.Lines(1))
        End Using
    End Sub

    Private Function WriteBatchFile(ByVal rowsInHeader As Integer) As String
        Dim day As String = Format(Today, "yyyyMMdd")
        Dim file As String = IO.Path.Combine(Folder, "Export", "davka.901")
        ' Header line with PZS P12345, insurer 24, today's date, order number 7 and, last, the
        ' declared row count; one H row and one S row follow.
        IO.File.WriteAllLines(file, {"901|N|P12345|24|" & day & "|7|" & rowsInHeader,
                                     "H|001101|8001011234|NOVAK JAN||||P|" & day & " 0800|J04|X||||||||0|||",
                                     "S|002101||MULLER HANS|AT|AB1234567|M|U||J04|X||P107|12.5||||K123|2|" & day & "|dôvod|1"}, System.Text.Encoding.Default)
        Return file
    End Function

    <Fact>
    Public Sub LoadFile_StoresAGoodFileAsANewBatch()
        Prepare()
        SaveBatch()
        Using dialog As frmHospitalizacie3LoadBatch = ShowDialog("24")
            ' Two declared rows match the two written, so the file is accepted.
            dialog.LoadFile(WriteBatchFile(2))
            Assert.Equal(DialogResult.OK, dialog.DialogResult)
            Assert.Equal(1L, dialog.iSelectedID)
        End Using
        ' The order number 7 from the file is kept rather than assigned anew.
        Assert.Equal(7L, CLng(Query("SELECT poradie FROM HospitalizacieHeader WHERE id = ?", 1).Rows(0)(0)))
        Dim rows As DataTable = Query("SELECT * FROM HospitalizacieBody WHERE id_davky = ? ORDER BY id_riadku", 1)
        Assert.Equal(2, rows.Rows.Count)
        Assert.Equal("AB1234567", rows.Rows(1)("eu_id"))
        ' The test expects 107 from the S row's P107 field.
        Assert.Equal("107", rows.Rows(1)("ukoncenie_odbornost"))
        Assert.Equal("K123", rows.Rows(1)("szm_kat_cislo"))
    End Sub

    <Fact>
    Public Sub LoadFile_RefusesAWrongRowCount()
        Prepare()
        SaveBatch()
        Using dialog As frmHospitalizacie3LoadBatch = ShowDialog("24")
            dialog.LoadFile(WriteBatchFile(3))
            Assert.Equal(DialogResult.Abort, dialog.DialogResult)
        End Using
        Assert.Contains("Počet riadkov v hlavičke (3)", IO.File.ReadAllText(frmShowLog.LogFile("I")))
        Assert.Equal(0, Query("SELECT * FROM HospitalizacieHeader").Rows.Count)
    End Sub

End Class
