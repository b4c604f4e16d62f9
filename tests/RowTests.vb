''' <summary>
''' Row editing in the batch editor: the row buttons, the navigation and the hospitalisation type.
''' </summary>
Public Class RowTests

    <Fact>
    Public Sub RowsOfTypeHSV_SavedAndReadBack()
        Prepare()
        Using main As frmMainWindow = StartMain()
            Dim editor As frmHospitalizacie3 = OpenEditor(main)
            editor.btnDavkaNew.PerformClick()
            ' EnterRow fills row type, hospitalisation type, name, arrival date and time; the time
            ' 930 is expected back as 0930.
            EnterRow(editor, "H", "A", "NOVAK JAN", Today, "930")
            editor.txtOdosielatelKod.Text = "A12345107"
            editor.btnSaveRow.PerformClick()
            editor.btnNew.PerformClick()
            ' An SZM row: the price typed with a decimal comma is expected back as 12.5.
            EnterRow(editor, "S", "N", "KRATKA EVA", Today, "")
            editor.txtSzmKatCislo.Text = "K123"
            editor.txtCena.Text = "12,5"
            editor.txtSZMMnozstvo.Text = "2"
            editor.szmDatumPouzitia.Value = Today
            editor.txtSZMDovod.Text = "dôvod"
            editor.btnSaveRow.PerformClick()
            editor.btnNew.PerformClick()
            ' A V row with a blank arrival date, given as Date.MinValue.
            EnterRow(editor, "V", "P", "DLHY IVAN", Date.MinValue, "")
            editor.txtSzmKatCislo.Text = "V01"
            editor.txtSZMMnozstvo.Text = "1"
            editor.szmDatumPouzitia.Value = Today
            editor.btnSaveRow.PerformClick()
            ' Three rows are saved into the open batch before the batch itself is saved.
            Assert.Equal("3", editor.lblRowsCount.Text)
            editor.btnDavkaSave.PerformClick()
            ' Starting a new batch empties the editor, so what follows is read back from the
            ' database, not left over on screen.
            editor.btnDavkaNew.PerformClick()

            ' The handler clicks Open with the dialog's default selection, and is set up before
            ' the click that shows the dialog.
            WhenShown(Of frmHospitalizacie3LoadBatch)(Sub(dialog) dialog.btnOpen.PerformClick())
            editor.btnDavkaOpen.PerformClick()
            Assert.Equal("H", editor.cmbTypRiadku.SelectedValue)
            Assert.Equal("A", editor.cmbHospitalizaciaTyp.SelectedValue)
            Assert.Equal("0930", editor.txtCasNastupu.Text)
            Assert.Equal("A12345107", editor.txtOdosielatelKod.Text)
            Assert.True(editor.pnlHospiAP.Visible)
            editor.btnNext.PerformClick()
            Assert.Equal("S", editor.cmbTypRiadku.SelectedValue)
            Assert.Equal("KRATKA EVA", editor.txtMenoPoistenca.Text)
            Assert.Equal("12.5", editor.txtCena.Text)
            Assert.Equal("dôvod", editor.txtSZMDovod.Text)
            Assert.Equal(Today, editor.szmDatumPouzitia.Value.Date)
            editor.btnNext.PerformClick()
            Assert.Equal("V", editor.cmbTypRiadku.SelectedValue)
            Assert.Equal("P", editor.cmbHospitalizaciaTyp.SelectedValue)
            Assert.Equal("V01", editor.txtSzmKatCislo.Text)
            ' A blank date survives the round trip as Date.MinValue.
            Assert.Equal(Date.MinValue, editor.dtpDatumNastupu.Value)
            ' Back on the S row, the arrival date is blanked and saved; the database must then
            ' hold NULL, not a date.
            editor.btnPrevious.PerformClick()
            editor.dtpDatumNastupu.Value = Date.MinValue
            editor.btnSaveRow.PerformClick()
            editor.btnDavkaSave.PerformClick()
        End Using
        Assert.Equal(DBNull.Value, Query("SELECT datum_nastupu FROM HospitalizacieBody WHERE meno_poistenca = 'KRATKA EVA'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub Row_RefusedForOneWrongField_WithTheMessageAtThatField()
        Prepare()
        Using main As frmMainWindow = StartMain()
            Dim editor As frmHospitalizacie3 = OpenEditor(main)
            editor.btnDavkaNew.PerformClick()
            ' Diagnosis 12 is invalid: the error is set on that field only and the row is not
            ' counted.
            EnterRow(editor, "H", "P", "NOVAK JAN", Today, "0800", diagnoza:="12")
            editor.btnSaveRow.PerformClick()
            Assert.StartsWith("Diagnóza musí mať tvar", editor.ErrProvider.GetError(editor.txtDiagnoza))
            Assert.Equal("", editor.ErrProvider.GetError(editor.txtMenoPoistenca))
            Assert.Equal("0", editor.lblRowsCount.Text)
            ' Correcting the field clears its error and the row is saved.
            editor.txtDiagnoza.Text = "J04"
            editor.btnSaveRow.PerformClick()
            Assert.Equal("", editor.ErrProvider.GetError(editor.txtDiagnoza))
            Assert.Equal("1", editor.lblRowsCount.Text)
            editor.btnDavkaSave.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub ClearNewDeleteAndTheFourMoves()
        Prepare()
        Using main As frmMainWindow = StartMain()
            Dim editor As frmHospitalizacie3 = OpenEditor(main)
            SaveNewBatch(editor, "PRVY", "DRUHY", "TRETI")
            ' After saving three rows the editor stands on the last one.
            Assert.Equal("3", editor.txtCurrentRow.Text)
            editor.btnFirst.PerformClick()
            Assert.Equal("1", editor.txtCurrentRow.Text)
            Assert.Equal("PRVY", editor.txtMenoPoistenca.Text)
            ' Previous is disabled on the first row and Next on the last.
            Assert.False(editor.btnPrevious.Enabled)
            editor.btnNext.PerformClick()
            Assert.Equal("DRUHY", editor.txtMenoPoistenca.Text)
            editor.btnLast.PerformClick()
            Assert.Equal("TRETI", editor.txtMenoPoistenca.Text)
            Assert.False(editor.btnNext.Enabled)
            editor.btnPrevious.PerformClick()
            Assert.Equal("2", editor.txtCurrentRow.Text)
            ' Deleting row 2 removes it from the table at once, before any batch save, and moves
            ' on to the next row.
            editor.btnDelete.PerformClick()
            Assert.Equal(2, Query("SELECT id_riadku FROM HospitalizacieBody").Rows.Count)
            Assert.Equal("2", editor.lblRowsCount.Text)
            Assert.Equal("TRETI", editor.txtMenoPoistenca.Text)
            ' Clear empties the fields without deleting; New then stands on position 3, one past
            ' the two rows.
            editor.btnClearRow.PerformClick()
            Assert.Equal("", editor.txtMenoPoistenca.Text)
            Assert.Equal("", editor.txtDiagnoza.Text)
            editor.btnNew.PerformClick()
            Assert.Equal("3", editor.txtCurrentRow.Text)
            editor.btnDavkaSave.PerformClick()
        End Using
        ' Clearing did not overwrite TRETI and the empty new row was not stored, leaving PRVY and
        ' TRETI.
        Dim names = Query("SELECT meno_poistenca FROM HospitalizacieBody ORDER BY id_riadku").Rows.Cast(Of DataRow).Select(Function(r) r(0))
        Assert.Equal({"PRVY", "TRETI"}, names)
    End Sub

    <Fact>
    Public Sub HospitalisationType_PanelsFollowAndHiddenFieldsAreEmptied()
        Prepare()
        Using main As frmMainWindow = StartMain()
            Dim editor As frmHospitalizacie3 = OpenEditor(main)
            editor.btnDavkaNew.PerformClick()
            ' Type K shows pnlHospiKO and hides pnlHospiAP.
            editor.cmbHospitalizaciaTyp.SelectedValue = "K"
            Assert.True(editor.pnlHospiKO.Visible)
            Assert.False(editor.pnlHospiAP.Visible)
            editor.txtUkoncenieOdbornost.Text = "107"
            ' Switching to A empties the field typed on the hidden KO panel, so no hidden value is
            ' kept for saving.
            editor.cmbHospitalizaciaTyp.SelectedValue = "A"
            Assert.True(editor.pnlHospiAP.Visible)
            Assert.False(editor.pnlHospiKO.Visible)
            Assert.Equal("", editor.txtUkoncenieOdbornost.Text)
            ' Type N fixes the arrival time at 0000 and locks its box.
            editor.cmbHospitalizaciaTyp.SelectedValue = "N"
            Assert.True(editor.pnlHospiN.Visible)
            Assert.Equal("0000", editor.txtCasNastupu.Text)
            Assert.False(editor.txtCasNastupu.Enabled)
        End Using
    End Sub

End Class
