<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMainWindow
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainWindow))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuBatches = New System.Windows.Forms.MenuItem()
        Me.mnuDovera = New System.Windows.Forms.MenuItem()
        Me.mnuSettings = New System.Windows.Forms.MenuItem()
        Me.mnuDocuments = New System.Windows.Forms.MenuItem()
        Me.mnuRozhranie = New System.Windows.Forms.MenuItem()
        Me.mnuSupisZmien = New System.Windows.Forms.MenuItem()
        Me.mnuExit = New System.Windows.Forms.MenuItem()
        Me.mnuVszp = New System.Windows.Forms.MenuItem()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuBatches, Me.mnuSettings, Me.mnuDocuments, Me.mnuExit})
        resources.ApplyResources(Me.MainMenu1, "MainMenu1")
        '
        'mnuBatches
        '
        resources.ApplyResources(Me.mnuBatches, "mnuBatches")
        Me.mnuBatches.Index = 0
        Me.mnuBatches.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuDovera, Me.mnuVszp})
        '
        'mnuDovera
        '
        resources.ApplyResources(Me.mnuDovera, "mnuDovera")
        Me.mnuDovera.Index = 0
        '
        'mnuSettings
        '
        resources.ApplyResources(Me.mnuSettings, "mnuSettings")
        Me.mnuSettings.Index = 1
        '
        'mnuDocuments
        '
        resources.ApplyResources(Me.mnuDocuments, "mnuDocuments")
        Me.mnuDocuments.Index = 2
        Me.mnuDocuments.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuRozhranie, Me.mnuSupisZmien})
        '
        'mnuRozhranie
        '
        resources.ApplyResources(Me.mnuRozhranie, "mnuRozhranie")
        Me.mnuRozhranie.Index = 0
        '
        'mnuSupisZmien
        '
        resources.ApplyResources(Me.mnuSupisZmien, "mnuSupisZmien")
        Me.mnuSupisZmien.Index = 1
        '
        'mnuExit
        '
        resources.ApplyResources(Me.mnuExit, "mnuExit")
        Me.mnuExit.Index = 3
        '
        'mnuVszp
        '
        resources.ApplyResources(Me.mnuVszp, "mnuVszp")
        Me.mnuVszp.Index = 1
        '
        'frmMainWindow
        '
        resources.ApplyResources(Me, "$this")
        Me.IsMdiContainer = True
        Me.Menu = Me.MainMenu1
        Me.Name = "frmMainWindow"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mnuSettings As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBatches As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRozhranie As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDocuments As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSupisZmien As System.Windows.Forms.MenuItem
    Friend WithEvents mnuVszp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuDovera As System.Windows.Forms.MenuItem
End Class
