' Edits a hospitalization batch, made of a header and body rows, on an MDI child form. On load the
' form finds the settings form, fills the combo boxes from combos.xml, creates the Access database
' from its empty template if it is missing, opens the shared OleDb connection, runs the version
' steps and leaves the batch controls disabled. Choosing a row type runs RowTypeSet, which enables
' the matching panels and narrows the list of hospitalization types. Closing the form and the New
' and Open buttons first copy the header into Header and offer to save when the header or any body
' row has changed. Show saves the batch, writes it to a text file under Export and opens it in a
' viewer.
Imports System.Data.OleDb

Partial Public Class frmHospitalizacie3
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' When combos.xml exists, each combo is bound to a table with id as its value and nazov as its
    ''' display text. When the file is missing, no combo is bound and only the department list is
    ''' refreshed.
    ''' </summary>
    Private Sub CombosInit()
        Dim combosExists As Boolean = System.IO.File.Exists(Application.StartupPath & "\XML\combos.xml")
        If combosExists Then
            dsCombos.ReadXml(Application.StartupPath & "\XML\combos.xml")

            cmbPoistovna.Text = ""
            cmbPoistovna.Items.Clear()
            cmbPoistovna.ValueMember = "id"
            cmbPoistovna.DisplayMember = "nazov"
            ' Only insurer rows whose id equals AllowedIC are copied into a new table, so the
            ' insurer combo lists just the allowed insurer, or nothing when no row matches.
            Dim newPoistovne As New DataTable
            newPoistovne.Columns.Add("id")
            newPoistovne.Columns.Add("nazov")
            For Each rowPoistovna As DataRow In dsCombos.Tables("Poistovne").Rows
                If rowPoistovna("id") = Me.AllowedIC Then
                    Dim newRow As DataRow = newPoistovne.NewRow
                    newRow("id") = rowPoistovna("id")
                    newRow("nazov") = rowPoistovna("nazov")
                    newPoistovne.Rows.Add(newRow)

                End If
            Next
            cmbPoistovna.DataSource = newPoistovne

            cmbOdosielatelTyp.Text = ""
            cmbOdosielatelTyp.Items.Clear()
            cmbOdosielatelTyp.ValueMember = "id"
            cmbOdosielatelTyp.DisplayMember = "nazov"
            cmbOdosielatelTyp.DataSource = dsCombos.Tables("TypyOdporucajucich")

            cmbCharakter.Text = ""
            cmbCharakter.Items.Clear()
            cmbCharakter.ValueMember = "id"
            cmbCharakter.DisplayMember = "nazov"
            cmbCharakter.DataSource = dsCombos.Tables("TypyDavok")

            cmbHospitalizaciaTyp.Text = ""
            cmbHospitalizaciaTyp.Items.Clear()
            cmbHospitalizaciaTyp.ValueMember = "id"
            cmbHospitalizaciaTyp.DisplayMember = "nazov"

            cmbUkoncenieTyp.Text = ""
            cmbUkoncenieTyp.Items.Clear()
            cmbUkoncenieTyp.ValueMember = "id"
            cmbUkoncenieTyp.DisplayMember = "nazov"
            cmbUkoncenieTyp.DataSource = dsCombos.Tables("TypyUkonceni")

            cmbDK.Text = ""
            cmbDK.Items.Clear()
            cmbDK.ValueMember = "id"
            cmbDK.DisplayMember = "nazov"
            cmbDK.DataSource = dsCombos.Tables("PriznakyPoistenca")

            cmbTypRiadku.Text = ""
            cmbTypRiadku.Items.Clear()
            ' Row types are built in code rather than read from the XML: H, S, O and J, plus V
            ' except when AllowedIC is "25".
            Dim TypyRiadkov As New DataTable
            TypyRiadkov.Columns.Add("id")
            TypyRiadkov.Columns.Add("nazov")

            Dim myRow As DataRow = TypyRiadkov.NewRow
            myRow("id") = "H"
            myRow("nazov") = "Hospitalizácia"
            TypyRiadkov.Rows.Add(myRow)

            myRow = TypyRiadkov.NewRow
            myRow("id") = "S"
            myRow("nazov") = "ŠZM"
            TypyRiadkov.Rows.Add(myRow)

            myRow = TypyRiadkov.NewRow
            myRow("id") = "O"
            myRow("nazov") = "OHV"
            TypyRiadkov.Rows.Add(myRow)

            myRow = TypyRiadkov.NewRow
            myRow("id") = "J"
            myRow("nazov") = "JZS"
            TypyRiadkov.Rows.Add(myRow)

            If AllowedIC <> "25" Then
                myRow = TypyRiadkov.NewRow
                myRow("id") = "V"
                myRow("nazov") = "Výkon"
                TypyRiadkov.Rows.Add(myRow)
            End If

            cmbTypRiadku.ValueMember = "id"
            cmbTypRiadku.DisplayMember = "nazov"
            cmbTypRiadku.DataSource = TypyRiadkov

            ' This binding is only a starting point, because RowTypeSet later rebinds this combo
            ' to a filtered view of the same types.
            cmbHospitalizaciaTyp.DataSource = LoadTypyHospitalizacii()
        End If
        ' Runs whether or not combos.xml was found, so the department list is always refreshed.
        OddeleniaInit()

    End Sub

    ''' <summary>
    ''' Refills the department combo from the settings form's list, so mySettings must already be
    ''' set; Load sets it, and Activated calls this again to pick up changes made in settings.
    ''' </summary>
    Private Sub OddeleniaInit()
        Dim selectedOddelenie As String = Me.cmbOddelenia.Text
        Me.cmbOddelenia.Items.Clear()
        For i As Integer = 0 To mySettings.lstOddelenia.Items.Count - 1

            Me.cmbOddelenia.Items.Add(mySettings.lstOddelenia.Items(i))
        Next
        ' A non-empty previous text is selected again by value. Otherwise the first department is
        ' chosen, but only when the list has items and nothing is selected yet.
        If selectedOddelenie <> "" Then
            Me.cmbOddelenia.SelectedItem = selectedOddelenie
        Else
            If cmbOddelenia.Items.Count > 0 And cmbOddelenia.SelectedIndex = -1 Then
                cmbOddelenia.SelectedIndex = 0
                cmbOddelenia.Text = cmbOddelenia.SelectedItem
            End If

        End If
        cmbOddelenia.Sorted = True
    End Sub

    Private Sub frmHospitalizacie3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Finds the open settings child by its form name; CombosInit and OddeleniaInit below
            ' read mySettings.
            For i As Integer = MdiParent.MdiChildren.GetLowerBound(0) To MdiParent.MdiChildren.GetUpperBound(0)
                If MdiParent.MdiChildren(i).Name = "frmSettings" Then
                    mySettings = MdiParent.MdiChildren(i)
                    Exit For
                End If
            Next
            CombosInit()

            ' The template copy must exist before the connection opens, because the connection
            ' string points at this file.
            Dim dbExists As Boolean = System.IO.File.Exists(Application.StartupPath & "\calranor3.mdb")
            If Not dbExists Then
                System.IO.File.Copy(Application.StartupPath & "\EmptyDB\calranor3.mdb", Application.StartupPath & "\calranor3.mdb")
            End If

            Me.cn = New System.Data.OleDb.OleDbConnection(Me.cnString)
            Me.cn.Open()

            ' The version steps run in ascending order on the open connection and before any batch
            ' data is initialized.
            VersionChanges_2_10()
            VersionChanges_2_20()
            VersionChanges_2_30()
            VersionChanges_2_35()

            ' Initializes the batch and then disables it, so nothing can be edited until New or
            ' Open is used.
            DavkaInitialize()
            DavkaEnable(False)
        Catch ex As Exception
            ' An exception in any step skips the steps after it, and all of its details are shown
            ' in one message.
            MessageBox.Show("Problém pri spustení programu calraNor: " & ex.ToString & ";" & ex.Message & ";" & ex.TargetSite.Name, "Chyba", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Private Sub frmHospitalizacie3_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' The header is copied into Header before Changed is tested, so edits still held in the
        ' controls count as changes.
        Me.SaveHeaderToClass()
        If (Me.Header.Changed Or Me.BodyRows.AnyRowChanged) Then
            ' No closes without saving; Cancel, or a save that fails, keeps the form open.
            Dim result As Integer = MsgBox("Aktuálna dávka bola zmenená. Chcete uložiť zmeny?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Information, "Hospitalizácie - ukončenie")
            Select Case result
                Case MsgBoxResult.Yes
                    If Not DavkaSave() Then e.Cancel = True : Exit Sub
                Case MsgBoxResult.Cancel
                    e.Cancel = True
                    Exit Sub
            End Select
        End If

        ' The connection is closed and released only once closing is going ahead, because every
        ' cancel path leaves the sub earlier.
        If Not Me.cn Is Nothing Then
            If cn.State > ConnectionState.Closed Then
                cn.Close()
            End If
            cn = Nothing
        End If

        ' Clears Cancel so that the form closes once the changes have been saved or the user
        ' declined to save.
        e.Cancel = False
    End Sub

    Private Sub frmHospitalizacie3_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' The PZS text is reread from settings each time the form is activated; an empty value
        ' shows a hint to fill it in there.
        txtPZS.Text = mySettings.txtPZS.Text
        If txtPZS.Text.Length = 0 Then
            txtPZS.Text = "(z Nastavení)"
        End If
        OddeleniaInit()
    End Sub

    ''' <summary>
    ''' The two checkboxes are independent: SR enables the insured-person number and EU enables the
    ''' three EU fields, so both groups can be active at once.
    ''' </summary>
    Private Sub ObcanSet()
        If chkSR.Checked Then
            txtCisloPoistenca.Enabled = True
        Else
            txtCisloPoistenca.Enabled = False
        End If

        If chkEU.Checked Then
            txtEUstat.Enabled = True
            txtEUID.Enabled = True
            txtEUsex.Enabled = True
        Else
            txtEUstat.Enabled = False
            txtEUID.Enabled = False
            txtEUsex.Enabled = False
        End If
    End Sub

    Private Sub Obcan_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEU.CheckedChanged, chkSR.CheckedChanged
        ObcanSet()
    End Sub

    ''' <summary>
    ''' Maps the selected row type to one of three groups: H; S, O or J; or V. With no selection
    ''' newType stays empty, no group matches and every row-specific field stays disabled.
    ''' </summary>
    Private Sub RowTypeSet()
        Dim Hospitalizacia As Boolean = False
        Dim SzmOhvJzs As Boolean = False
        Dim SzmVykon As Boolean = False

        Dim newType As String = String.Empty

        If cmbTypRiadku.SelectedIndex <> -1 Then
            newType = cmbTypRiadku.SelectedValue
        End If

        Select Case newType
            Case "H"
                Hospitalizacia = True
            Case "S", "O", "J"
                SzmOhvJzs = True
            Case "V"
                SzmVykon = True
        End Select

        ' Every row-specific field is disabled first. Each group then enables only its own fields,
        ' copying cmbTypRiadku.Enabled so they stay off while the row-type combo is disabled.
        pnlHospiAP.Enabled = False
        pnlHospiN.Enabled = False
        pnlHospiKO.Enabled = False
        txtPoznamka.Enabled = False

        txtCena.Enabled = False
        txtSzmKatCislo.Enabled = False
        txtSZMDovod.Enabled = False
        txtSZMMnozstvo.Enabled = False
        szmDatumPouzitia.Enabled = False

        If Hospitalizacia Then
            pnlHospiAP.Enabled = cmbTypRiadku.Enabled
            pnlHospiN.Enabled = cmbTypRiadku.Enabled
            pnlHospiKO.Enabled = cmbTypRiadku.Enabled
            txtPoznamka.Enabled = cmbTypRiadku.Enabled

            ' The current hospitalization type is saved before rebinding, because a new DataSource
            ' replaces the selection.
            Dim actualTypHospi As String = cmbHospitalizaciaTyp.SelectedValue
            Dim allowTypHospi As Boolean = False

            ' The flag stays False for the whole rebind and reselect and is set back to True only
            ' after the previous type has been restored.
            HospiTypeChangeReset = False

            Dim newDataViewHospiTyp As DataView = LoadTypyHospitalizacii().DefaultView
            ' Hospitalization rows are offered every type except U.
            newDataViewHospiTyp.RowFilter = "id not in ('U')"
            cmbHospitalizaciaTyp.DataSource = newDataViewHospiTyp

            ' The previous type is restored only if the filtered list still contains it. For
            ' example, moving from an S row with U to an H row drops U, so the combo keeps
            ' whatever the new binding selected.
            If actualTypHospi <> "" Then

                Dim rowHospiTyp As DataRow
                For Each rowHospiTyp In newDataViewHospiTyp.ToTable.Rows
                    If actualTypHospi = rowHospiTyp("id").ToString Then
                        allowTypHospi = True
                        Exit For
                    End If
                Next
            End If

            If allowTypHospi Then
                cmbHospitalizaciaTyp.SelectedValue = actualTypHospi
            End If
            HospiTypeChangeReset = True

            ' For N the admission time is forced to 0000 and locked, and only the N panel is
            ' visible. B, C and D also lock the time at 0000. Any other type unlocks it, and it is
            ' cleared only when txtRowID is empty.
            Select Case cmbHospitalizaciaTyp.SelectedValue.ToString
                Case "N"
                    txtCasNastupu.Text = "0000"
                    txtCasNastupu.Enabled = False
                    pnlHospiAP.Visible = False
                    pnlHospiKO.Visible = False
                    pnlHospiN.Visible = True

                Case "B", "C", "D"
                    txtCasNastupu.Text = "0000"
                    txtCasNastupu.Enabled = False

                Case Else
                    If String.IsNullOrEmpty(txtRowID.Text) Then
                        txtCasNastupu.Text = ""
                    End If
                    txtCasNastupu.Enabled = True
            End Select
            ' A hospitalization row shows the hospitalization group and hides the ŠZM group.
            grpHospitalizacie.Visible = True
            grpSZM.Visible = False
        ElseIf SzmOhvJzs Then
            txtCena.Enabled = cmbTypRiadku.Enabled
            txtSzmKatCislo.Enabled = cmbTypRiadku.Enabled
            txtSZMDovod.Enabled = cmbTypRiadku.Enabled
            txtSZMMnozstvo.Enabled = cmbTypRiadku.Enabled
            szmDatumPouzitia.Enabled = cmbTypRiadku.Enabled

            Dim actualTypHospi As String = cmbHospitalizaciaTyp.SelectedValue
            Dim allowTypHospi As Boolean = False

            HospiTypeChangeReset = False

            Dim newDataViewHospiTyp As DataView = LoadTypyHospitalizacii().DefaultView
            ' S, O and J rows are offered only types N and U.
            newDataViewHospiTyp.RowFilter = "id in ('N', 'U')"
            cmbHospitalizaciaTyp.DataSource = newDataViewHospiTyp

            If actualTypHospi <> "" Then

                Dim rowHospiTyp As DataRow
                For Each rowHospiTyp In newDataViewHospiTyp.ToTable.Rows
                    If actualTypHospi = rowHospiTyp("id").ToString Then
                        allowTypHospi = True
                        Exit For
                    End If
                Next
            End If

            If allowTypHospi Then
                cmbHospitalizaciaTyp.SelectedValue = actualTypHospi
            End If
            HospiTypeChangeReset = True

            ' The hospitalization group, with only the K/O panel enabled, is shown for S or O rows
            ' with type U. J rows, and any row with type N, hide the group.
            If (cmbTypRiadku.SelectedValue = "S" OrElse cmbTypRiadku.SelectedValue = "O") AndAlso cmbHospitalizaciaTyp.SelectedValue = "U" Then
                grpHospitalizacie.Visible = True
                pnlHospiKO.Enabled = cmbTypRiadku.Enabled
            Else
                grpHospitalizacie.Visible = False
            End If

            ' ŠZM, OHV and JZS rows never use an admission time, so it is fixed at 0000 and
            ' locked.
            txtCasNastupu.Text = "0000"
            txtCasNastupu.Enabled = False

            grpSZM.Visible = True
            grpSZM.Text = " ŠZM, OHV, JZS "

        ElseIf SzmVykon Then
            txtCena.Enabled = cmbTypRiadku.Enabled
            txtSzmKatCislo.Enabled = cmbTypRiadku.Enabled
            txtSZMDovod.Enabled = cmbTypRiadku.Enabled
            txtSZMMnozstvo.Enabled = cmbTypRiadku.Enabled
            szmDatumPouzitia.Enabled = cmbTypRiadku.Enabled

            Dim actualTypHospi As String = cmbHospitalizaciaTyp.SelectedValue
            Dim allowTypHospi As Boolean = False

            HospiTypeChangeReset = False

            Dim newDataViewHospiTyp As DataView = LoadTypyHospitalizacii().DefaultView
            ' Výkon rows are offered types N, A and P, and the hospitalization group stays hidden.
            newDataViewHospiTyp.RowFilter = "id in ('N', 'A', 'P')"
            cmbHospitalizaciaTyp.DataSource = newDataViewHospiTyp

            If actualTypHospi <> "" Then

                Dim rowHospiTyp As DataRow
                For Each rowHospiTyp In newDataViewHospiTyp.ToTable.Rows
                    If actualTypHospi = rowHospiTyp("id").ToString Then
                        allowTypHospi = True
                        Exit For
                    End If
                Next
            End If

            If allowTypHospi Then
                cmbHospitalizaciaTyp.SelectedValue = actualTypHospi
            End If
            HospiTypeChangeReset = True

            txtCasNastupu.Text = "0000"
            txtCasNastupu.Enabled = False

            grpHospitalizacie.Visible = False

            grpSZM.Visible = True
            grpSZM.Text = " Výkon "
        End If
    End Sub

    Private Sub RowType_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTypRiadku.SelectedValueChanged
        RowTypeSet()
    End Sub

    'data
    Private Sub DavkaInitialize()
        ' The header is initialized before the body.
        HeaderInitialize()
        BodyInitialize()
    End Sub

    Private Sub DavkaEnable(ByVal isEnabled As Boolean)
        ' One flag switches the header, the body, the body buttons and the navigation together.
        HeaderEnable(isEnabled)
        BodyEnable(isEnabled)
        BodyButtonsEnable(isEnabled)

        BodyNavigationEnable(isEnabled)
    End Sub

    Private Sub DavkaNew()
        ' The detail tab is selected and TabSet runs before the header and body are reset, so the
        ' body grid is filled on the visible tab.
        DetailTabs.SelectedTab = TabDetail
        Me.TabSet()

        HeaderNew()


        BodyNew()

    End Sub

    ''' <summary>
    ''' Opens the batch with the given ID, loading the header first and then the body.
    ''' </summary>
    Private Sub DavkaOpen(ByVal davkaID As Long)
        Me.TabSet()

        HeaderOpen(davkaID)

        BodyOpen()

    End Sub

    Private Function DavkaSave() As Boolean
        Me.DetailTabs.SelectedTab = Me.TabDetail
        Me.TabSet()

        lblStatus.Text = "Ukladanie dávky..."
        ' A failed check stops the save before anything is written and reports it in the status
        ' bar.
        If DavkaCheck() = False Then
            DavkaSave = False
            lblStatus.Text = "Chyba pri ukladaní dávky! Neprebehla kontrola dávky."
            Exit Function

        End If

        ' VB's And evaluates both operands, so BodySave runs even when HeaderSave returns False.
        ' The result is True only when both succeed.
        If HeaderSave() And BodySave() Then
            DavkaSave = True
            lblStatus.Text = "Dávka uložená"
        Else
            DavkaSave = False
            lblStatus.Text = "Chyba pri ukladaní dávky!"
        End If


    End Function

    Private Function DavkaCheck() As Boolean
        ' The check consists only of ValidWholeHeader.
        DavkaCheck = ValidWholeHeader()
    End Function

    'ovladacie tlacidla
    Private Sub btnDavkaNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDavkaNew.Click
        Me.DetailTabs.SelectedTab = Me.TabDetail
        Me.TabSet()

        SaveHeaderToClass()

        ' Same prompt as on closing: Cancel, or a failed save, keeps the current batch, and No
        ' discards the changes and starts a new batch.
        If (Me.Header.Changed Or Me.BodyRows.AnyRowChanged) Then
            Dim result As Integer = MsgBox("Aktuálna dávka bola zmenená. Chcete uložiť zmeny?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Information, "Ukončenie")
            Select Case result
                Case MsgBoxResult.Yes
                    ' A failed save keeps the current batch.
                    If Not DavkaSave() Then Exit Sub
                Case MsgBoxResult.Cancel
                    Exit Sub
            End Select
        End If


        DavkaNew()
    End Sub

    Private Sub btnDavkaOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDavkaOpen.Click
        'prepnut na prvu zalozku, aby sa spravne vyplnila DG s telom
        Me.DetailTabs.SelectedTab = Me.TabDetail
        Me.TabSet()

        'kontrola aktualnej davky na zmenu
        SaveHeaderToClass()

        If (Me.Header.Changed Or Me.BodyRows.AnyRowChanged) Then
            Dim result As Integer = MsgBox("Aktuálna dávka bola zmenená. Chcete uložiť zmeny?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Information, "Ukončenie")
            Select Case result
                Case MsgBoxResult.Yes
                    ' Unlike New, a failed save here asks whether to go on. Yes opens another
                    ' batch without storing the current changes.
                    If Not Me.DavkaSave Then
                        result = MsgBox("Dávku sa nepodarilo uložiť. Pokračovať?", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Overenie")
                        If result = MsgBoxResult.No Then
                            Exit Sub
                        End If
                    End If
                Case MsgBoxResult.Cancel
                    Exit Sub
            End Select
        End If


        ' The connection is closed while the load dialog runs and reopened in each branch and once
        ' more at the end, so the form is left with an open connection whatever the dialog
        ' returns.
        If Me.cn.State > ConnectionState.Closed Then
            Me.cn.Close()
        End If

        ' The dialog receives the load directory, the settings form and AllowedIC, and returns the
        ' chosen batch in iSelectedID.
        Dim newLoadBatch As New frmHospitalizacie3LoadBatch
        newLoadBatch.load_path = Me.mySettings.txtLoadDirectory.Text
        newLoadBatch.mySettings = mySettings
        newLoadBatch.AllowedIC = Me.AllowedIC
        Dim loadResult As DialogResult = newLoadBatch.ShowDialog
        If loadResult = DialogResult.OK Then
            ' The department list is refreshed before the chosen batch is opened.
            OddeleniaInit()
            DavkaOpen(newLoadBatch.iSelectedID)

            newLoadBatch.Close()
            newLoadBatch.Dispose()

            If Me.cn.State = ConnectionState.Closed Then
                Me.cn.Open()
            End If
        ElseIf loadResult = DialogResult.Abort Then 'kontrola integrity vybranej davky
            newLoadBatch.Close()
            newLoadBatch.Dispose()
            If Me.cn.State = ConnectionState.Closed Then
                Me.cn.Open()
            End If

            ' The log form is opened with type "I".
            Dim newMainLog As New frmShowLog()
            newMainLog.sLogType = "I"
            newMainLog.Show()
        Else
            ' On any other result the dialog is only disposed and no batch is opened.
            newLoadBatch.Dispose()
        End If

        If Me.cn.State = ConnectionState.Closed Then
            Me.cn.Open()
        End If

    End Sub

    Private Sub btnDavkaSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDavkaSave.Click
        Me.DetailTabs.SelectedTab = Me.TabDetail
        Me.TabSet()

        ' The body row being edited is copied into its class first, so it is included in the save.
        ' The Boolean result is not used here; the status bar reports it.
        Me.SaveBodyRowToClass()
        DavkaSave()
    End Sub

    Private Sub btnDavkaShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDavkaShow.Click
        Me.DetailTabs.SelectedTab = Me.TabDetail
        Me.TabSet()

        ' The file is exported only after a successful save, so it matches what is stored.
        If Not DavkaSave() Then
            MsgBox("Pri exportovaní dávky do súboru nastala chyba.", MsgBoxStyle.Exclamation, "Výstraha")
            Exit Sub
        End If


        Dim myBatch As String = GenerateBatch()
        Dim myTitle As String = GenerateBatchTitle()


        ' Passing False overwrites any earlier file with the same title. Encoding.Default writes
        ' in the system's default code page.
        Dim sw As New System.IO.StreamWriter(Application.StartupPath & "\Export\" & myTitle & ".txt", False, System.Text.Encoding.Default)
        sw.Write(myBatch)
        sw.Close()
        sw = Nothing

        ' The viewer opens as a sibling MDI child, placed at the top-left corner of the parent.
        Dim newBatch As RozhranieDisplay = New RozhranieDisplay(DocumentsType.BatchView)
        newBatch.Link = System.AppDomain.CurrentDomain.BaseDirectory & "Export\" & myTitle & ".txt"
        newBatch.MdiParent = Me.MdiParent
        newBatch.StartPosition = FormStartPosition.Manual
        newBatch.Location = New Point(0, 0)
        newBatch.Show()
    End Sub

    Private Function GenerateBatchTitle() As String
        lblStatus.Text = "Generovanie názvu súboru dávky..."
        Dim myTitle As String
        ' Joins PZS, the batch date as yyyyMMdd and the order number padded to three digits plus
        ' ".901" with underscores. Order 7 gives "007.901" and order 1234 stays "1234.901",
        ' because PadLeft never truncates. The caller then appends ".txt".
        myTitle = Join(New String() {Header.Pzs, Format(Header.Datum, "yyyyMMdd"), Header.Poradie.ToString.PadLeft(3, "0"c) & ".901"}, "_")
        lblStatus.Text = ""

        Return myTitle
    End Function

End Class
