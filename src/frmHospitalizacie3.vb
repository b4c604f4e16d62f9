' Declares the controls of a Windows Forms data-entry form, its working state, and a shared OLE DB
' connection string for a Jet database file in the application's startup folder. The constructor
' creates the controls through InitializeComponent, which must run before any control field is
' used. Dispose releases the components container and then hands off to the base form, even if
' that release throws.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHospitalizacie3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field stays Nothing until InitializeComponent assigns it. Assigning it
    ''' attaches any Handles-clause event handlers declared for that field.
    ''' </summary>
    Friend WithEvents lblEUStat As System.Windows.Forms.Label
    Friend WithEvents lblCisloPoistenca As System.Windows.Forms.Label
    Friend WithEvents TabZoznam As System.Windows.Forms.TabPage
    Friend WithEvents dgList As System.Windows.Forms.DataGridView
    Friend WithEvents lblStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ErrProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtRowID As System.Windows.Forms.TextBox
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnFirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPrevious As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents txtCurrentRow As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents lblRowsCount As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnNext As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnLast As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents tlpForm As System.Windows.Forms.ToolTip
    Friend WithEvents cmbDK As System.Windows.Forms.ComboBox
    Friend WithEvents lblDK As System.Windows.Forms.Label
    Friend WithEvents pnlHospiN As System.Windows.Forms.Panel
    Friend WithEvents pnlHospiKO As System.Windows.Forms.Panel
    Friend WithEvents txtUkoncenieOdbornost As System.Windows.Forms.TextBox
    Friend WithEvents cmbUkoncenieTyp As System.Windows.Forms.ComboBox
    Friend WithEvents lblUkoncenieOdbornost As System.Windows.Forms.Label
    Friend WithEvents lblUkoncenieTyp As System.Windows.Forms.Label
    Friend WithEvents txtCenaHospi As System.Windows.Forms.TextBox
    Friend WithEvents lblCenaHospi As System.Windows.Forms.Label
    Friend WithEvents pnlHospiAP As System.Windows.Forms.Panel
    Friend WithEvents lblOdosielatelKod As System.Windows.Forms.Label
    Friend WithEvents lblOdosielatelTyp As System.Windows.Forms.Label
    Friend WithEvents cmbOdosielatelTyp As System.Windows.Forms.ComboBox
    Friend WithEvents txtOdosielatelKod As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblPoznamka As System.Windows.Forms.Label
    Friend WithEvents txtPoznamka As System.Windows.Forms.TextBox
    Friend WithEvents btnDavkaShow As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmbTypRiadku As System.Windows.Forms.ComboBox
    Friend WithEvents LblRowType As System.Windows.Forms.Label
    Friend WithEvents dtpDatumCL As UIComponent.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtKodCL As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpDatumNastupu As UIComponent.DateTimePicker

    ''' <summary>
    ''' Because the field is Shared, it is built once when the class's shared fields initialize and
    ''' every instance reads the same string. It uses Application.StartupPath, so the .mdb file has
    ''' to sit beside the executable.
    ''' </summary>
    Friend Shared cnString As String = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
        "Data Source=" & Application.StartupPath & "\calranor3.mdb;" & _
        "Password=;" & _
        "User ID=Admin;"
    ''' <summary>
    ''' The connection is only declared here. It stays Nothing until some code assigns it.
    ''' </summary>
    Private cn As OleDbConnection
    Private mySettings As frmSettings
    Private Header As Hospitalizacie3Header
    Private BodyRow As Hospitalizacie3BodyRow
    Private BodyRows As Hospitalizacie3BodyRows
    ''' <summary>
    ''' Created eagerly with New, so it already exists at construction. The header, body-row and
    ''' settings fields above start as Nothing.
    ''' </summary>
    Private validation As New Hospitalizacie3Validation
    Public AllowedIC As String
    ''' <summary>
    ''' Starts as an empty DataSet with no tables.
    ''' </summary>
    Private dsCombos As New DataSet
    ''' <summary>
    ''' Starts as True for every new instance of the form.
    ''' </summary>
    Private HospiTypeChangeReset As Boolean = True

    ''' <summary>
    ''' InitializeComponent creates the controls and sets their properties. Skipping it would leave
    ''' every control field Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block guarantees the base form's Dispose runs even if releasing the
        ' components throws.
        Try
            ' The disposing flag is False when the call comes from finalization, and then the
            ' components container is not touched. The container is also Nothing when no designer
            ' components were created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
