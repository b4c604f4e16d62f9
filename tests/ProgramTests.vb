''' <summary>
''' The main window and the batch editor, as a user reaches them from the menus and the toolbar.
''' </summary>
Public Class ProgramTests

    <Fact>
    Public Sub Start_UpToDate_OpensWithVersionInTitle()
        Prepare()
        Dim server As Process = StartServer("2.35.0", "R", IO.Path.Combine(Folder, "received"))
        Try
            Using main As frmMainWindow = StartMain()
                Assert.Equal("calraNor 2.35.0", main.Text)
                Assert.True(main.Visible)
            End Using
        Finally
            ' Killed in Finally so a failed assertion does not leave the server running for the
            ' next start.
            server.Kill()
        End Try
        ' 2.4.0 is older than 2.35.0: no update is asked for.
        server = StartServer("2.4.0", "R", IO.Path.Combine(Folder, "received"))
        Try
            Using main As frmMainWindow = StartMain()
                Assert.True(main.Visible)
            End Using
        Finally
            server.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub Start_ServiceUnreachable_Opens()
        Prepare()
        ' No server is started here, so the version query reaches no service; startup must still
        ' show the main window, keep the settings window hidden and fill PZS from the prepared
        ' settings.
        Using main As frmMainWindow = StartMain()
            Assert.True(main.Visible)
            Assert.False(main.mySettings.Visible)
            Assert.Equal("P12345", main.mySettings.txtPZS.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Editors_FillCombosCreateUpgradedDatabaseAndStayDisabled()
        Prepare()
        Using main As frmMainWindow = StartMain()
            ' OpenEditor without the flag gives the insurer 24 editor, with True the insurer 25
            ' one; the lambda lists the hospitalisation type ids bound to the combo.
            Dim dovera As frmHospitalizacie3 = OpenEditor(main)
            Dim ids = Function(editor As frmHospitalizacie3) editor.cmbHospitalizaciaTyp.Items.Cast(Of DataRowView).Select(Function(r) r("id").ToString)
            ' Insurer 24 offers five row types and the types B, C and D on top of the five that
            ' insurer 25 has.
            Assert.Equal(5, dovera.cmbTypRiadku.Items.Count)
            Assert.Equal({"A", "N", "P", "K", "O", "B", "C", "D"}, ids(dovera))
            Assert.Equal("24", CType(dovera.cmbPoistovna.DataSource, DataTable).Rows(0)("id"))
            ' Until a batch is started with New, the fields and save buttons stay disabled.
            Assert.False(dovera.cmbCharakter.Enabled)
            Assert.False(dovera.btnDavkaSave.Enabled)
            Assert.False(dovera.btnSaveRow.Enabled)
            Dim vszp As frmHospitalizacie3 = OpenEditor(main, True)
            Assert.Equal(4, vszp.cmbTypRiadku.Items.Count)
            Assert.Equal({"A", "N", "P", "K", "O"}, ids(vszp))
            Assert.Equal("25", CType(vszp.cmbPoistovna.DataSource, DataTable).Rows(0)("id"))
        End Using
        ' WHERE 1=0 returns no rows but the full column set, which is enough to check that the
        ' upgrade added its columns.
        Dim body As DataTable = Query("SELECT * FROM HospitalizacieBody WHERE 1=0")
        For Each column As String In {"typ_riadku", "szm_kat_cislo", "poznamka", "ukoncenie_odbornost", "darca_krvi", "kod_cl", "datum_cl"}
            Assert.True(body.Columns.Contains(column), column)
        Next
        Assert.True(Query("SELECT * FROM HospitalizacieHeader WHERE 1=0").Columns.Contains("poradie"))
    End Sub

    <Fact>
    Public Sub Nova_TakesTheSettingsAndTheNextOrderNumberOfThePzsAndDay()
        Prepare()
        Using main As frmMainWindow = StartMain()
            Dim editor As frmHospitalizacie3 = OpenEditor(main)
            ' Two batches made and saved on the same day for the same PZS must get order numbers 1
            ' and 2; the day is stored as a yyyyMMdd number.
            editor.btnDavkaNew.PerformClick()
            Assert.True(editor.cmbCharakter.Enabled)
            Assert.True(editor.btnSaveRow.Enabled)
            Assert.Equal("N", editor.cmbCharakter.SelectedValue)
            Assert.Equal("24", editor.cmbPoistovna.SelectedValue)
            Assert.Equal("P12345", editor.txtPZS.Text)
            editor.btnDavkaSave.PerformClick()
            editor.btnDavkaNew.PerformClick()
            editor.btnDavkaSave.PerformClick()
        End Using
        Dim headers As DataTable = Query("SELECT pzs, datum, poradie FROM HospitalizacieHeader ORDER BY id")
        Assert.Equal(2, headers.Rows.Count)
        Assert.Equal(CLng(Format(Today, "yyyyMMdd")), CLng(headers.Rows(0)("datum")))
        Assert.Equal(1L, CLng(headers.Rows(0)("poradie")))
        Assert.Equal(2L, CLng(headers.Rows(1)("poradie")))
    End Sub

    <Fact>
    Public Sub Ulozit_RefusedWithoutAValidPzs_SavedOnceItIsSet()
        ' With an empty PZS the save is refused with the error on the PZS box and nothing stored;
        ' once the settings window holds P12345 the same editor saves, so the PZS is read from the
        ' settings at save time.
        Prepare(pzs:="")
        Using main As frmMainWindow = StartMain()
            Dim editor As frmHospitalizacie3 = OpenEditor(main)
            editor.btnDavkaNew.PerformClick()
            editor.btnDavkaSave.PerformClick()
            Assert.StartsWith("Nesprávna dĺžka kódu PZS", editor.ErrProvider.GetError(editor.txtPZS))
            Assert.Equal(0, Query("SELECT * FROM HospitalizacieHeader").Rows.Count)
            main.mySettings.txtPZS.Text = "P12345"
            editor.btnDavkaSave.PerformClick()
            Assert.Equal("", editor.ErrProvider.GetError(editor.txtPZS))
            Assert.Equal("Dávka uložená", editor.lblStatus.Text)
        End Using
        Assert.Equal("P12345", Query("SELECT pzs FROM HospitalizacieHeader").Rows(0)("pzs"))
    End Sub

    <Fact>
    Public Sub Otvorit_OpensTheBatchChosenInTheDialog()
        Prepare()
        Using main As frmMainWindow = StartMain()
            Dim editor As frmHospitalizacie3 = OpenEditor(main)
            SaveNewBatch(editor, "NOVAK JAN", "KRATKA EVA")
            Dim id As String = editor.txtID.Text
            SaveNewBatch(editor)
            ' The handler is set up before the click that shows the dialog; it picks the first
            ' grid row, which the test expects to be the first batch saved.
            WhenShown(Of frmHospitalizacie3LoadBatch)(Sub(dialog)
                                                          dialog.dgDavky.CurrentCell = dialog.dgDavky.Rows(0).Cells(0)
                                                          dialog.btnOpen.PerformClick()
                                                      End Sub)
            editor.btnDavkaOpen.PerformClick()
            Assert.Equal(id, editor.txtID.Text)
            ' The reopened batch shows its two rows, starting at the first.
            Assert.Equal("2", editor.lblRowsCount.Text)
            Assert.Equal("NOVAK JAN", editor.txtMenoPoistenca.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NahladDavky_WritesTheBatchToExportAndShowsIt()
        Prepare()
        Using main As frmMainWindow = StartMain()
            Dim editor As frmHospitalizacie3 = OpenEditor(main)
            SaveNewBatch(editor, "NOVAK JAN")
            editor.btnDavkaShow.PerformClick()
            Dim day As String = Format(Today, "yyyyMMdd")
            ' Export name: PZS, day and the order number padded to three digits; the header ends
            ' with order number 1 and row count 1.
            Dim lines() As String = IO.File.ReadAllLines(IO.Path.Combine(Folder, "Export", "P12345_" & day & "_001.901.txt"))
            Assert.Equal({"901|N|P12345|24|" & day & "|1|1", "H|001101|8001011234|NOVAK JAN||||P|" & day & " 0800|J04|X||||||||0|||"}, lines)
            ' The preview is the only document window of that type and must show the file's lines
            ' unchanged.
            Dim preview As RozhranieDisplay = main.MdiChildren.OfType(Of RozhranieDisplay).Single
            Assert.Equal(lines, preview.txtDocument.Lines)
        End Using
    End Sub

End Class
