<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's own windows in the test output folder (Application.StartupPath), which
''' each test prepares: a new database from the template, settings in calranor.ini, an empty
''' Export folder. Forms are disposed, not closed, so that no "save changes?" prompt shows.
''' </summary>
Friend Module TestProgram

    Friend ReadOnly Folder As String = Application.StartupPath

    Friend Sub Prepare(Optional ByVal pzs As String = "P12345")
        ' Under Mono the runner's test domain has its base directory without the trailing separator
        ' that the program's own domain has (the batch preview appends "Export\" to it).
        If Not AppDomain.CurrentDomain.BaseDirectory.EndsWith(IO.Path.DirectorySeparatorChar) Then
            Dim setup As AppDomainSetup = GetType(AppDomain).GetProperty("SetupInformationNoCopy", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(AppDomain.CurrentDomain)
            setup.ApplicationBase &= IO.Path.DirectorySeparatorChar
        End If
        For Each name As String In {"calranor3.mdb", "calranor.ini", "calranor_I.log"}
            IO.File.Delete(IO.Path.Combine(Folder, name))
        Next
        If IO.Directory.Exists(IO.Path.Combine(Folder, "Export")) Then IO.Directory.Delete(IO.Path.Combine(Folder, "Export"), True)
        IO.Directory.CreateDirectory(IO.Path.Combine(Folder, "Export"))
        IO.File.WriteAllLines(IO.Path.Combine(Folder, "calranor.ini"), {"PZS=" & pzs, "Oddelenia=001101;002101", "LoadDirectory=" & Folder})
    End Sub

    Friend Function StartMain() As frmMainWindow
        Dim main As New frmMainWindow
        main.Show()
        Return main
    End Function

    ''' <summary>The editor of Dôvera ZP (24) or VŠZP (25), opened from the menu.</summary>
    Friend Function OpenEditor(ByVal main As frmMainWindow, Optional ByVal vszp As Boolean = False) As frmHospitalizacie3
        If vszp Then main.mnuVszp.PerformClick() Else main.mnuDovera.PerformClick()
        Return main.myHospitalizacie3
    End Function

    ''' <summary>The stand-in server on the settings' port, with one account lekar/heslo.</summary>
    Friend Function StartServer(ByVal latestVersion As String, ByVal updateType As String, ByVal receivedFolder As String) As Process
        Dim info As New ProcessStartInfo("mono", String.Join(" ", {"""" & IO.Path.Combine(Folder, "Server.exe") & """", "8901", latestVersion, updateType, """" & receivedFolder & """", "lekar:heslo:U100:P12345"}))
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        Dim server As Process = Process.Start(info)
        server.StandardOutput.ReadLine()
        Return server
    End Function

    Friend Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        ' Through the program's own DbTable and connection type, whose name is ambiguous here.
        Dim dbTable As Reflection.MethodInfo = GetType(frmHospitalizacie3).GetMethod("DbTable", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
        Dim cn As Object = Activator.CreateInstance(dbTable.GetParameters()(0).ParameterType, frmHospitalizacie3.cnString)
        cn.Open()
        Try
            Return dbTable.Invoke(Nothing, {cn, sql, values})
        Finally
            cn.Close()
        End Try
    End Function

    ''' <summary>Runs act on the dialog of type T once its modal loop shows it.</summary>
    Friend Sub WhenShown(Of T As Form)(ByVal act As Action(Of T))
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If TypeOf f Is T AndAlso f.Visible Then
                                           timer.Stop()
                                           act(DirectCast(f, T))
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>Fills the detail of the editor with a row: fields in batch file order.</summary>
    Friend Sub EnterRow(ByVal editor As frmHospitalizacie3, ByVal typRiadku As String, ByVal typ As String, ByVal meno As String, ByVal datum As Date, ByVal cas As String, Optional ByVal diagnoza As String = "J04")
        With editor
            .cmbTypRiadku.SelectedValue = typRiadku
            .cmbHospitalizaciaTyp.SelectedValue = typ
            .cmbOddelenia.SelectedItem = "001101"
            .chkSR.Checked = True
            .txtCisloPoistenca.Text = "8001011234"
            .txtMenoPoistenca.Text = meno
            .dtpDatumNastupu.Value = datum
            .txtCasNastupu.Text = cas
            .txtDiagnoza.Text = diagnoza
        End With
    End Sub

    ''' <summary>Nová, a planned stay (H, P) for each name, Uložiť.</summary>
    Friend Sub SaveNewBatch(ByVal editor As frmHospitalizacie3, ByVal ParamArray names() As String)
        editor.btnDavkaNew.PerformClick()
        For Each name As String In names
            editor.btnNew.PerformClick()
            EnterRow(editor, "H", "P", name, Today, "0800")
            editor.btnSaveRow.PerformClick()
        Next
        editor.btnDavkaSave.PerformClick()
    End Sub
End Module
