Partial Class frmHospitalizacie3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHospitalizacie3))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.lblStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnDavkaNew = New System.Windows.Forms.ToolStripButton()
        Me.btnDavkaOpen = New System.Windows.Forms.ToolStripButton()
        Me.btnDavkaSave = New System.Windows.Forms.ToolStripButton()
        Me.btnDavkaShow = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.btnDavkaExport = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.lblCharakter = New System.Windows.Forms.Label()
        Me.cmbCharakter = New System.Windows.Forms.ComboBox()
        Me.lblDatumOdoslania = New System.Windows.Forms.Label()
        Me.dtpOdoslanie = New System.Windows.Forms.DateTimePicker()
        Me.cmbPoistovna = New System.Windows.Forms.ComboBox()
        Me.lblPZS = New System.Windows.Forms.Label()
        Me.lblPoistovna = New System.Windows.Forms.Label()
        Me.txtPZS = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.txtID = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btnFirst = New System.Windows.Forms.ToolStripButton()
        Me.btnPrevious = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.txtCurrentRow = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.lblRowsCount = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnNext = New System.Windows.Forms.ToolStripButton()
        Me.btnLast = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnNew = New System.Windows.Forms.ToolStripButton()
        Me.btnDelete = New System.Windows.Forms.ToolStripButton()
        Me.DetailTabs = New System.Windows.Forms.TabControl()
        Me.TabDetail = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.btnClearRow = New System.Windows.Forms.Button()
        Me.btnSaveRow = New System.Windows.Forms.Button()
        Me.grpSZM = New System.Windows.Forms.GroupBox()
        Me.txtSZMDovod = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblSZMDatum = New System.Windows.Forms.Label()
        Me.lblSZMMnozstvo = New System.Windows.Forms.Label()
        Me.txtSZMMnozstvo = New System.Windows.Forms.TextBox()
        Me.txtSzmKatCislo = New System.Windows.Forms.TextBox()
        Me.lblKatCislo = New System.Windows.Forms.Label()
        Me.lblCena = New System.Windows.Forms.Label()
        Me.txtCena = New System.Windows.Forms.TextBox()
        Me.grpHospitalizacie = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblPoznamka = New System.Windows.Forms.Label()
        Me.txtPoznamka = New System.Windows.Forms.TextBox()
        Me.pnlHospiKO = New System.Windows.Forms.Panel()
        Me.txtUkoncenieOdbornost = New System.Windows.Forms.TextBox()
        Me.cmbUkoncenieTyp = New System.Windows.Forms.ComboBox()
        Me.lblUkoncenieOdbornost = New System.Windows.Forms.Label()
        Me.lblUkoncenieTyp = New System.Windows.Forms.Label()
        Me.pnlHospiN = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtKodCL = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtCenaHospi = New System.Windows.Forms.TextBox()
        Me.lblCenaHospi = New System.Windows.Forms.Label()
        Me.pnlHospiAP = New System.Windows.Forms.Panel()
        Me.lblOdosielatelKod = New System.Windows.Forms.Label()
        Me.lblOdosielatelTyp = New System.Windows.Forms.Label()
        Me.cmbOdosielatelTyp = New System.Windows.Forms.ComboBox()
        Me.txtOdosielatelKod = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cmbTypRiadku = New System.Windows.Forms.ComboBox()
        Me.txtRowID = New System.Windows.Forms.TextBox()
        Me.LblRowType = New System.Windows.Forms.Label()
        Me.txtDiagnoza = New System.Windows.Forms.TextBox()
        Me.lblDiagnoza = New System.Windows.Forms.Label()
        Me.txtCasNastupu = New System.Windows.Forms.TextBox()
        Me.lblCasNastupu = New System.Windows.Forms.Label()
        Me.lblDatumNastupu = New System.Windows.Forms.Label()
        Me.cmbHospitalizaciaTyp = New System.Windows.Forms.ComboBox()
        Me.lblHospitalizácia = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbOddelenia = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmbDK = New System.Windows.Forms.ComboBox()
        Me.lblDK = New System.Windows.Forms.Label()
        Me.txtEUsex = New System.Windows.Forms.TextBox()
        Me.chkEU = New System.Windows.Forms.RadioButton()
        Me.lblEUsex = New System.Windows.Forms.Label()
        Me.chkSR = New System.Windows.Forms.RadioButton()
        Me.txtMenoPoistenca = New System.Windows.Forms.TextBox()
        Me.txtEUID = New System.Windows.Forms.TextBox()
        Me.lblEUID = New System.Windows.Forms.Label()
        Me.lblMenoPoistenca = New System.Windows.Forms.Label()
        Me.txtCisloPoistenca = New System.Windows.Forms.TextBox()
        Me.txtEUstat = New System.Windows.Forms.TextBox()
        Me.lblEUStat = New System.Windows.Forms.Label()
        Me.lblCisloPoistenca = New System.Windows.Forms.Label()
        Me.TabZoznam = New System.Windows.Forms.TabPage()
        Me.dgList = New System.Windows.Forms.DataGridView()
        Me.ErrProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.tlpForm = New System.Windows.Forms.ToolTip(Me.components)
        Me.szmDatumPouzitia = New calraNor.UIComponent.DateTimePicker()
        Me.dtpDatumCL = New calraNor.UIComponent.DateTimePicker()
        Me.dtpDatumNastupu = New calraNor.UIComponent.DateTimePicker()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.DetailTabs.SuspendLayout()
        Me.TabDetail.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.grpSZM.SuspendLayout()
        Me.grpHospitalizacie.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlHospiKO.SuspendLayout()
        Me.pnlHospiN.SuspendLayout()
        Me.pnlHospiAP.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabZoznam.SuspendLayout()
        CType(Me.dgList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblStatus})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 550)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(894, 22)
        Me.StatusStrip1.TabIndex = 5
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lblStatus
        '
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(879, 17)
        Me.lblStatus.Spring = True
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnDavkaNew, Me.btnDavkaOpen, Me.btnDavkaSave, Me.btnDavkaShow, Me.toolStripSeparator, Me.btnDavkaExport, Me.toolStripSeparator1, Me.HelpToolStripButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(894, 25)
        Me.ToolStrip1.TabIndex = 6
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnDavkaNew
        '
        Me.btnDavkaNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDavkaNew.Image = CType(resources.GetObject("btnDavkaNew.Image"), System.Drawing.Image)
        Me.btnDavkaNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDavkaNew.Name = "btnDavkaNew"
        Me.btnDavkaNew.Size = New System.Drawing.Size(23, 22)
        Me.btnDavkaNew.Text = "&Nová"
        '
        'btnDavkaOpen
        '
        Me.btnDavkaOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDavkaOpen.Image = CType(resources.GetObject("btnDavkaOpen.Image"), System.Drawing.Image)
        Me.btnDavkaOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDavkaOpen.Name = "btnDavkaOpen"
        Me.btnDavkaOpen.Size = New System.Drawing.Size(23, 22)
        Me.btnDavkaOpen.Text = "&Otvoriť"
        '
        'btnDavkaSave
        '
        Me.btnDavkaSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDavkaSave.Image = CType(resources.GetObject("btnDavkaSave.Image"), System.Drawing.Image)
        Me.btnDavkaSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDavkaSave.Name = "btnDavkaSave"
        Me.btnDavkaSave.Size = New System.Drawing.Size(23, 22)
        Me.btnDavkaSave.Text = "&Uložiť"
        '
        'btnDavkaShow
        '
        Me.btnDavkaShow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDavkaShow.Image = CType(resources.GetObject("btnDavkaShow.Image"), System.Drawing.Image)
        Me.btnDavkaShow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDavkaShow.Name = "btnDavkaShow"
        Me.btnDavkaShow.Size = New System.Drawing.Size(23, 22)
        Me.btnDavkaShow.Text = "Náhľad dávky"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'btnDavkaExport
        '
        Me.btnDavkaExport.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDavkaExport.Image = CType(resources.GetObject("btnDavkaExport.Image"), System.Drawing.Image)
        Me.btnDavkaExport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDavkaExport.Name = "btnDavkaExport"
        Me.btnDavkaExport.Size = New System.Drawing.Size(23, 22)
        Me.btnDavkaExport.Text = "Odoslať"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.HelpToolStripButton.Text = "He&lp"
        '
        'lblCharakter
        '
        Me.lblCharakter.AutoSize = True
        Me.lblCharakter.Location = New System.Drawing.Point(196, 12)
        Me.lblCharakter.Name = "lblCharakter"
        Me.lblCharakter.Size = New System.Drawing.Size(53, 13)
        Me.lblCharakter.TabIndex = 8
        Me.lblCharakter.Text = "Charakter"
        '
        'cmbCharakter
        '
        Me.cmbCharakter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCharakter.Location = New System.Drawing.Point(255, 9)
        Me.cmbCharakter.Name = "cmbCharakter"
        Me.cmbCharakter.Size = New System.Drawing.Size(90, 21)
        Me.cmbCharakter.TabIndex = 0
        '
        'lblDatumOdoslania
        '
        Me.lblDatumOdoslania.AutoSize = True
        Me.lblDatumOdoslania.Location = New System.Drawing.Point(351, 12)
        Me.lblDatumOdoslania.Name = "lblDatumOdoslania"
        Me.lblDatumOdoslania.Size = New System.Drawing.Size(90, 13)
        Me.lblDatumOdoslania.TabIndex = 10
        Me.lblDatumOdoslania.Text = "Dátum vytvorenia"
        '
        'dtpOdoslanie
        '
        Me.dtpOdoslanie.CustomFormat = "dd.MM.yyyy"
        Me.dtpOdoslanie.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpOdoslanie.Location = New System.Drawing.Point(447, 9)
        Me.dtpOdoslanie.Name = "dtpOdoslanie"
        Me.dtpOdoslanie.Size = New System.Drawing.Size(108, 20)
        Me.dtpOdoslanie.TabIndex = 1
        '
        'cmbPoistovna
        '
        Me.cmbPoistovna.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPoistovna.Location = New System.Drawing.Point(622, 9)
        Me.cmbPoistovna.Name = "cmbPoistovna"
        Me.cmbPoistovna.Size = New System.Drawing.Size(90, 21)
        Me.cmbPoistovna.TabIndex = 2
        '
        'lblPZS
        '
        Me.lblPZS.AutoSize = True
        Me.lblPZS.Location = New System.Drawing.Point(16, 12)
        Me.lblPZS.Name = "lblPZS"
        Me.lblPZS.Size = New System.Drawing.Size(50, 13)
        Me.lblPZS.TabIndex = 19
        Me.lblPZS.Text = "Kód PZS"
        '
        'lblPoistovna
        '
        Me.lblPoistovna.AutoSize = True
        Me.lblPoistovna.Location = New System.Drawing.Point(561, 12)
        Me.lblPoistovna.Name = "lblPoistovna"
        Me.lblPoistovna.Size = New System.Drawing.Size(55, 13)
        Me.lblPoistovna.TabIndex = 20
        Me.lblPoistovna.Text = "Poisťovňa"
        '
        'txtPZS
        '
        Me.txtPZS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPZS.Location = New System.Drawing.Point(72, 7)
        Me.txtPZS.Name = "txtPZS"
        Me.txtPZS.Size = New System.Drawing.Size(118, 18)
        Me.txtPZS.TabIndex = 21
        Me.txtPZS.Text = "(z nastavení)"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtID)
        Me.SplitContainer1.Panel1.Controls.Add(Me.cmbPoistovna)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtPZS)
        Me.SplitContainer1.Panel1.Controls.Add(Me.cmbCharakter)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblCharakter)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblPZS)
        Me.SplitContainer1.Panel1.Controls.Add(Me.dtpOdoslanie)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblPoistovna)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblDatumOdoslania)
        Me.SplitContainer1.Panel1MinSize = 45
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox1)
        Me.SplitContainer1.Size = New System.Drawing.Size(894, 525)
        Me.SplitContainer1.TabIndex = 0
        '
        'txtID
        '
        Me.txtID.Location = New System.Drawing.Point(6, 29)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(41, 20)
        Me.txtID.TabIndex = 22
        Me.txtID.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ToolStrip2)
        Me.GroupBox1.Controls.Add(Me.DetailTabs)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(894, 471)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Riadky"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnFirst, Me.btnPrevious, Me.ToolStripSeparator2, Me.txtCurrentRow, Me.ToolStripLabel1, Me.lblRowsCount, Me.ToolStripSeparator3, Me.btnNext, Me.btnLast, Me.ToolStripSeparator4, Me.btnNew, Me.btnDelete})
        Me.ToolStrip2.Location = New System.Drawing.Point(3, 16)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(888, 25)
        Me.ToolStrip2.TabIndex = 0
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'btnFirst
        '
        Me.btnFirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnFirst.Image = CType(resources.GetObject("btnFirst.Image"), System.Drawing.Image)
        Me.btnFirst.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnFirst.Name = "btnFirst"
        Me.btnFirst.Size = New System.Drawing.Size(23, 22)
        Me.btnFirst.Text = "Prvý záznam"
        '
        'btnPrevious
        '
        Me.btnPrevious.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnPrevious.Image = CType(resources.GetObject("btnPrevious.Image"), System.Drawing.Image)
        Me.btnPrevious.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(23, 22)
        Me.btnPrevious.Text = "Prechádzajúci záznam"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'txtCurrentRow
        '
        Me.txtCurrentRow.Name = "txtCurrentRow"
        Me.txtCurrentRow.Size = New System.Drawing.Size(50, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(12, 22)
        Me.ToolStripLabel1.Text = "z"
        '
        'lblRowsCount
        '
        Me.lblRowsCount.Name = "lblRowsCount"
        Me.lblRowsCount.Size = New System.Drawing.Size(21, 22)
        Me.lblRowsCount.Text = "{0}"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'btnNext
        '
        Me.btnNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnNext.Image = CType(resources.GetObject("btnNext.Image"), System.Drawing.Image)
        Me.btnNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(23, 22)
        Me.btnNext.Text = "Nasledujúci záznam"
        '
        'btnLast
        '
        Me.btnLast.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnLast.Image = CType(resources.GetObject("btnLast.Image"), System.Drawing.Image)
        Me.btnLast.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnLast.Name = "btnLast"
        Me.btnLast.Size = New System.Drawing.Size(23, 22)
        Me.btnLast.Text = "Posledný záznam"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'btnNew
        '
        Me.btnNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnNew.Image = CType(resources.GetObject("btnNew.Image"), System.Drawing.Image)
        Me.btnNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(23, 22)
        Me.btnNew.Text = "Pridať záznam"
        '
        'btnDelete
        '
        Me.btnDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(23, 22)
        Me.btnDelete.Text = "Zmazať záznam"
        '
        'DetailTabs
        '
        Me.DetailTabs.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.DetailTabs.Controls.Add(Me.TabDetail)
        Me.DetailTabs.Controls.Add(Me.TabZoznam)
        Me.DetailTabs.Location = New System.Drawing.Point(6, 44)
        Me.DetailTabs.Name = "DetailTabs"
        Me.DetailTabs.SelectedIndex = 0
        Me.DetailTabs.Size = New System.Drawing.Size(888, 427)
        Me.DetailTabs.TabIndex = 27
        '
        'TabDetail
        '
        Me.TabDetail.Controls.Add(Me.GroupBox6)
        Me.TabDetail.Controls.Add(Me.grpSZM)
        Me.TabDetail.Controls.Add(Me.grpHospitalizacie)
        Me.TabDetail.Controls.Add(Me.GroupBox3)
        Me.TabDetail.Controls.Add(Me.GroupBox2)
        Me.TabDetail.Location = New System.Drawing.Point(4, 4)
        Me.TabDetail.Name = "TabDetail"
        Me.TabDetail.Padding = New System.Windows.Forms.Padding(3)
        Me.TabDetail.Size = New System.Drawing.Size(880, 401)
        Me.TabDetail.TabIndex = 0
        Me.TabDetail.Text = "Detail"
        Me.TabDetail.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.btnClearRow)
        Me.GroupBox6.Controls.Add(Me.btnSaveRow)
        Me.GroupBox6.Location = New System.Drawing.Point(3, 348)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(236, 47)
        Me.GroupBox6.TabIndex = 49
        Me.GroupBox6.TabStop = False
        '
        'btnClearRow
        '
        Me.btnClearRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClearRow.Location = New System.Drawing.Point(124, 14)
        Me.btnClearRow.Name = "btnClearRow"
        Me.btnClearRow.Size = New System.Drawing.Size(106, 23)
        Me.btnClearRow.TabIndex = 25
        Me.btnClearRow.Text = "Vyčistiť riadok"
        Me.btnClearRow.UseVisualStyleBackColor = True
        '
        'btnSaveRow
        '
        Me.btnSaveRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSaveRow.Location = New System.Drawing.Point(6, 14)
        Me.btnSaveRow.Name = "btnSaveRow"
        Me.btnSaveRow.Size = New System.Drawing.Size(106, 23)
        Me.btnSaveRow.TabIndex = 24
        Me.btnSaveRow.Text = "Uložiť riadok"
        Me.btnSaveRow.UseVisualStyleBackColor = True
        '
        'grpSZM
        '
        Me.grpSZM.Controls.Add(Me.txtSZMDovod)
        Me.grpSZM.Controls.Add(Me.Label2)
        Me.grpSZM.Controls.Add(Me.szmDatumPouzitia)
        Me.grpSZM.Controls.Add(Me.lblSZMDatum)
        Me.grpSZM.Controls.Add(Me.lblSZMMnozstvo)
        Me.grpSZM.Controls.Add(Me.txtSZMMnozstvo)
        Me.grpSZM.Controls.Add(Me.txtSzmKatCislo)
        Me.grpSZM.Controls.Add(Me.lblKatCislo)
        Me.grpSZM.Controls.Add(Me.lblCena)
        Me.grpSZM.Controls.Add(Me.txtCena)
        Me.grpSZM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.grpSZM.Location = New System.Drawing.Point(575, 76)
        Me.grpSZM.Name = "grpSZM"
        Me.grpSZM.Size = New System.Drawing.Size(299, 319)
        Me.grpSZM.TabIndex = 48
        Me.grpSZM.TabStop = False
        Me.grpSZM.Text = " ŠZM, OHV, JZS"
        '
        'txtSZMDovod
        '
        Me.txtSZMDovod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSZMDovod.ForeColor = System.Drawing.Color.Black
        Me.txtSZMDovod.Location = New System.Drawing.Point(9, 129)
        Me.txtSZMDovod.MaxLength = 250
        Me.txtSZMDovod.Multiline = True
        Me.txtSZMDovod.Name = "txtSZMDovod"
        Me.txtSZMDovod.Size = New System.Drawing.Size(265, 181)
        Me.txtSZMDovod.TabIndex = 23
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 113)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 13)
        Me.Label2.TabIndex = 67
        Me.Label2.Text = "Poznámka / Dôvod žiadosti"
        '
        'lblSZMDatum
        '
        Me.lblSZMDatum.AutoSize = True
        Me.lblSZMDatum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSZMDatum.Location = New System.Drawing.Point(149, 58)
        Me.lblSZMDatum.Name = "lblSZMDatum"
        Me.lblSZMDatum.Size = New System.Drawing.Size(137, 13)
        Me.lblSZMDatum.TabIndex = 65
        Me.lblSZMDatum.Text = "Dátum použitia / vykonania"
        '
        'lblSZMMnozstvo
        '
        Me.lblSZMMnozstvo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblSZMMnozstvo.AutoSize = True
        Me.lblSZMMnozstvo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblSZMMnozstvo.Location = New System.Drawing.Point(6, 58)
        Me.lblSZMMnozstvo.Name = "lblSZMMnozstvo"
        Me.lblSZMMnozstvo.Size = New System.Drawing.Size(53, 13)
        Me.lblSZMMnozstvo.TabIndex = 64
        Me.lblSZMMnozstvo.Text = "Množstvo"
        '
        'txtSZMMnozstvo
        '
        Me.txtSZMMnozstvo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtSZMMnozstvo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSZMMnozstvo.Location = New System.Drawing.Point(9, 76)
        Me.txtSZMMnozstvo.Name = "txtSZMMnozstvo"
        Me.txtSZMMnozstvo.Size = New System.Drawing.Size(134, 20)
        Me.txtSZMMnozstvo.TabIndex = 21
        Me.txtSZMMnozstvo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSzmKatCislo
        '
        Me.txtSzmKatCislo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtSzmKatCislo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtSzmKatCislo.Location = New System.Drawing.Point(9, 27)
        Me.txtSzmKatCislo.Name = "txtSzmKatCislo"
        Me.txtSzmKatCislo.Size = New System.Drawing.Size(134, 20)
        Me.txtSzmKatCislo.TabIndex = 19
        '
        'lblKatCislo
        '
        Me.lblKatCislo.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblKatCislo.AutoSize = True
        Me.lblKatCislo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKatCislo.Location = New System.Drawing.Point(6, 13)
        Me.lblKatCislo.Name = "lblKatCislo"
        Me.lblKatCislo.Size = New System.Drawing.Size(26, 13)
        Me.lblKatCislo.TabIndex = 61
        Me.lblKatCislo.Text = "Kód"
        '
        'lblCena
        '
        Me.lblCena.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblCena.AutoSize = True
        Me.lblCena.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCena.Location = New System.Drawing.Point(151, 13)
        Me.lblCena.Name = "lblCena"
        Me.lblCena.Size = New System.Drawing.Size(73, 13)
        Me.lblCena.TabIndex = 60
        Me.lblCena.Text = "Cena (v EUR)"
        '
        'txtCena
        '
        Me.txtCena.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtCena.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCena.Location = New System.Drawing.Point(154, 27)
        Me.txtCena.Name = "txtCena"
        Me.txtCena.Size = New System.Drawing.Size(120, 20)
        Me.txtCena.TabIndex = 20
        Me.txtCena.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grpHospitalizacie
        '
        Me.grpHospitalizacie.Controls.Add(Me.Panel1)
        Me.grpHospitalizacie.Controls.Add(Me.pnlHospiKO)
        Me.grpHospitalizacie.Controls.Add(Me.pnlHospiN)
        Me.grpHospitalizacie.Controls.Add(Me.pnlHospiAP)
        Me.grpHospitalizacie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.grpHospitalizacie.Location = New System.Drawing.Point(245, 75)
        Me.grpHospitalizacie.Name = "grpHospitalizacie"
        Me.grpHospitalizacie.Size = New System.Drawing.Size(324, 320)
        Me.grpHospitalizacie.TabIndex = 47
        Me.grpHospitalizacie.TabStop = False
        Me.grpHospitalizacie.Text = " Hospitalizácia "
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblPoznamka)
        Me.Panel1.Controls.Add(Me.txtPoznamka)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(3, 238)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(318, 116)
        Me.Panel1.TabIndex = 61
        '
        'lblPoznamka
        '
        Me.lblPoznamka.AutoSize = True
        Me.lblPoznamka.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblPoznamka.Location = New System.Drawing.Point(9, 6)
        Me.lblPoznamka.Name = "lblPoznamka"
        Me.lblPoznamka.Size = New System.Drawing.Size(57, 13)
        Me.lblPoznamka.TabIndex = 58
        Me.lblPoznamka.Text = "Poznámka"
        '
        'txtPoznamka
        '
        Me.txtPoznamka.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtPoznamka.ForeColor = System.Drawing.Color.Black
        Me.txtPoznamka.Location = New System.Drawing.Point(12, 22)
        Me.txtPoznamka.MaxLength = 250
        Me.txtPoznamka.Multiline = True
        Me.txtPoznamka.Name = "txtPoznamka"
        Me.txtPoznamka.Size = New System.Drawing.Size(285, 84)
        Me.txtPoznamka.TabIndex = 19
        '
        'pnlHospiKO
        '
        Me.pnlHospiKO.Controls.Add(Me.txtUkoncenieOdbornost)
        Me.pnlHospiKO.Controls.Add(Me.cmbUkoncenieTyp)
        Me.pnlHospiKO.Controls.Add(Me.lblUkoncenieOdbornost)
        Me.pnlHospiKO.Controls.Add(Me.lblUkoncenieTyp)
        Me.pnlHospiKO.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHospiKO.Location = New System.Drawing.Point(3, 166)
        Me.pnlHospiKO.Name = "pnlHospiKO"
        Me.pnlHospiKO.Size = New System.Drawing.Size(318, 72)
        Me.pnlHospiKO.TabIndex = 60
        Me.pnlHospiKO.Visible = False
        '
        'txtUkoncenieOdbornost
        '
        Me.txtUkoncenieOdbornost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtUkoncenieOdbornost.Location = New System.Drawing.Point(96, 35)
        Me.txtUkoncenieOdbornost.MaxLength = 3
        Me.txtUkoncenieOdbornost.Name = "txtUkoncenieOdbornost"
        Me.txtUkoncenieOdbornost.Size = New System.Drawing.Size(99, 20)
        Me.txtUkoncenieOdbornost.TabIndex = 58
        '
        'cmbUkoncenieTyp
        '
        Me.cmbUkoncenieTyp.DisplayMember = "popis"
        Me.cmbUkoncenieTyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUkoncenieTyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbUkoncenieTyp.Location = New System.Drawing.Point(96, 8)
        Me.cmbUkoncenieTyp.Name = "cmbUkoncenieTyp"
        Me.cmbUkoncenieTyp.Size = New System.Drawing.Size(201, 21)
        Me.cmbUkoncenieTyp.TabIndex = 57
        Me.cmbUkoncenieTyp.ValueMember = "id"
        '
        'lblUkoncenieOdbornost
        '
        Me.lblUkoncenieOdbornost.AutoSize = True
        Me.lblUkoncenieOdbornost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblUkoncenieOdbornost.Location = New System.Drawing.Point(30, 38)
        Me.lblUkoncenieOdbornost.Name = "lblUkoncenieOdbornost"
        Me.lblUkoncenieOdbornost.Size = New System.Drawing.Size(57, 13)
        Me.lblUkoncenieOdbornost.TabIndex = 59
        Me.lblUkoncenieOdbornost.Text = "Odbornosť"
        '
        'lblUkoncenieTyp
        '
        Me.lblUkoncenieTyp.AutoSize = True
        Me.lblUkoncenieTyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblUkoncenieTyp.Location = New System.Drawing.Point(9, 12)
        Me.lblUkoncenieTyp.Name = "lblUkoncenieTyp"
        Me.lblUkoncenieTyp.Size = New System.Drawing.Size(76, 13)
        Me.lblUkoncenieTyp.TabIndex = 60
        Me.lblUkoncenieTyp.Text = "Ukončenie typ"
        '
        'pnlHospiN
        '
        Me.pnlHospiN.Controls.Add(Me.dtpDatumCL)
        Me.pnlHospiN.Controls.Add(Me.Label4)
        Me.pnlHospiN.Controls.Add(Me.txtKodCL)
        Me.pnlHospiN.Controls.Add(Me.Label3)
        Me.pnlHospiN.Controls.Add(Me.txtCenaHospi)
        Me.pnlHospiN.Controls.Add(Me.lblCenaHospi)
        Me.pnlHospiN.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHospiN.Location = New System.Drawing.Point(3, 79)
        Me.pnlHospiN.Name = "pnlHospiN"
        Me.pnlHospiN.Size = New System.Drawing.Size(318, 87)
        Me.pnlHospiN.TabIndex = 58
        Me.pnlHospiN.Visible = False
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(163, 13)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "Dátum zaradenia do ČL v inej ZP"
        '
        'txtKodCL
        '
        Me.txtKodCL.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.txtKodCL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKodCL.Location = New System.Drawing.Point(180, 35)
        Me.txtKodCL.Name = "txtKodCL"
        Me.txtKodCL.Size = New System.Drawing.Size(117, 20)
        Me.txtKodCL.TabIndex = 62
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(52, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(119, 13)
        Me.Label3.TabIndex = 63
        Me.Label3.Text = "Operačný výkon pre ČL"
        '
        'txtCenaHospi
        '
        Me.txtCenaHospi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCenaHospi.Location = New System.Drawing.Point(180, 9)
        Me.txtCenaHospi.Name = "txtCenaHospi"
        Me.txtCenaHospi.Size = New System.Drawing.Size(117, 20)
        Me.txtCenaHospi.TabIndex = 1
        Me.txtCenaHospi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCenaHospi
        '
        Me.lblCenaHospi.AutoSize = True
        Me.lblCenaHospi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCenaHospi.Location = New System.Drawing.Point(24, 12)
        Me.lblCenaHospi.Name = "lblCenaHospi"
        Me.lblCenaHospi.Size = New System.Drawing.Size(147, 13)
        Me.lblCenaHospi.TabIndex = 0
        Me.lblCenaHospi.Text = "Predpokladaná cena (v EUR)"
        '
        'pnlHospiAP
        '
        Me.pnlHospiAP.Controls.Add(Me.lblOdosielatelKod)
        Me.pnlHospiAP.Controls.Add(Me.lblOdosielatelTyp)
        Me.pnlHospiAP.Controls.Add(Me.cmbOdosielatelTyp)
        Me.pnlHospiAP.Controls.Add(Me.txtOdosielatelKod)
        Me.pnlHospiAP.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlHospiAP.Location = New System.Drawing.Point(3, 16)
        Me.pnlHospiAP.Name = "pnlHospiAP"
        Me.pnlHospiAP.Size = New System.Drawing.Size(318, 63)
        Me.pnlHospiAP.TabIndex = 59
        Me.pnlHospiAP.Visible = False
        '
        'lblOdosielatelKod
        '
        Me.lblOdosielatelKod.AutoSize = True
        Me.lblOdosielatelKod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOdosielatelKod.Location = New System.Drawing.Point(58, 35)
        Me.lblOdosielatelKod.Name = "lblOdosielatelKod"
        Me.lblOdosielatelKod.Size = New System.Drawing.Size(26, 13)
        Me.lblOdosielatelKod.TabIndex = 35
        Me.lblOdosielatelKod.Text = "Kód"
        '
        'lblOdosielatelTyp
        '
        Me.lblOdosielatelTyp.AutoSize = True
        Me.lblOdosielatelTyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblOdosielatelTyp.Location = New System.Drawing.Point(6, 9)
        Me.lblOdosielatelTyp.Name = "lblOdosielatelTyp"
        Me.lblOdosielatelTyp.Size = New System.Drawing.Size(78, 13)
        Me.lblOdosielatelTyp.TabIndex = 34
        Me.lblOdosielatelTyp.Text = "Odosielateľ typ"
        '
        'cmbOdosielatelTyp
        '
        Me.cmbOdosielatelTyp.DisplayMember = "popis"
        Me.cmbOdosielatelTyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOdosielatelTyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbOdosielatelTyp.Location = New System.Drawing.Point(96, 5)
        Me.cmbOdosielatelTyp.Name = "cmbOdosielatelTyp"
        Me.cmbOdosielatelTyp.Size = New System.Drawing.Size(201, 21)
        Me.cmbOdosielatelTyp.TabIndex = 32
        Me.cmbOdosielatelTyp.ValueMember = "id"
        '
        'txtOdosielatelKod
        '
        Me.txtOdosielatelKod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtOdosielatelKod.Location = New System.Drawing.Point(96, 32)
        Me.txtOdosielatelKod.MaxLength = 12
        Me.txtOdosielatelKod.Name = "txtOdosielatelKod"
        Me.txtOdosielatelKod.Size = New System.Drawing.Size(201, 20)
        Me.txtOdosielatelKod.TabIndex = 33
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmbTypRiadku)
        Me.GroupBox3.Controls.Add(Me.txtRowID)
        Me.GroupBox3.Controls.Add(Me.LblRowType)
        Me.GroupBox3.Controls.Add(Me.txtDiagnoza)
        Me.GroupBox3.Controls.Add(Me.lblDiagnoza)
        Me.GroupBox3.Controls.Add(Me.txtCasNastupu)
        Me.GroupBox3.Controls.Add(Me.lblCasNastupu)
        Me.GroupBox3.Controls.Add(Me.lblDatumNastupu)
        Me.GroupBox3.Controls.Add(Me.dtpDatumNastupu)
        Me.GroupBox3.Controls.Add(Me.cmbHospitalizaciaTyp)
        Me.GroupBox3.Controls.Add(Me.lblHospitalizácia)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.cmbOddelenia)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(2, -1)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(872, 70)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        '
        'cmbTypRiadku
        '
        Me.cmbTypRiadku.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTypRiadku.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbTypRiadku.FormattingEnabled = True
        Me.cmbTypRiadku.Location = New System.Drawing.Point(6, 33)
        Me.cmbTypRiadku.Name = "cmbTypRiadku"
        Me.cmbTypRiadku.Size = New System.Drawing.Size(106, 21)
        Me.cmbTypRiadku.TabIndex = 53
        '
        'txtRowID
        '
        Me.txtRowID.Location = New System.Drawing.Point(70, 9)
        Me.txtRowID.Name = "txtRowID"
        Me.txtRowID.Size = New System.Drawing.Size(42, 20)
        Me.txtRowID.TabIndex = 40
        Me.txtRowID.Visible = False
        '
        'LblRowType
        '
        Me.LblRowType.AutoSize = True
        Me.LblRowType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LblRowType.Location = New System.Drawing.Point(6, 17)
        Me.LblRowType.Name = "LblRowType"
        Me.LblRowType.Size = New System.Drawing.Size(57, 13)
        Me.LblRowType.TabIndex = 52
        Me.LblRowType.Text = "Typ riadku"
        '
        'txtDiagnoza
        '
        Me.txtDiagnoza.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDiagnoza.ForeColor = System.Drawing.Color.Black
        Me.txtDiagnoza.Location = New System.Drawing.Point(794, 33)
        Me.txtDiagnoza.MaxLength = 5
        Me.txtDiagnoza.Name = "txtDiagnoza"
        Me.txtDiagnoza.Size = New System.Drawing.Size(51, 20)
        Me.txtDiagnoza.TabIndex = 4
        '
        'lblDiagnoza
        '
        Me.lblDiagnoza.AutoSize = True
        Me.lblDiagnoza.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDiagnoza.ForeColor = System.Drawing.Color.Black
        Me.lblDiagnoza.Location = New System.Drawing.Point(791, 17)
        Me.lblDiagnoza.Name = "lblDiagnoza"
        Me.lblDiagnoza.Size = New System.Drawing.Size(52, 13)
        Me.lblDiagnoza.TabIndex = 37
        Me.lblDiagnoza.Text = "Diagnóza"
        '
        'txtCasNastupu
        '
        Me.txtCasNastupu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCasNastupu.Location = New System.Drawing.Point(713, 33)
        Me.txtCasNastupu.MaxLength = 4
        Me.txtCasNastupu.Name = "txtCasNastupu"
        Me.txtCasNastupu.Size = New System.Drawing.Size(65, 20)
        Me.txtCasNastupu.TabIndex = 3
        '
        'lblCasNastupu
        '
        Me.lblCasNastupu.AutoSize = True
        Me.lblCasNastupu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCasNastupu.ForeColor = System.Drawing.Color.Black
        Me.lblCasNastupu.Location = New System.Drawing.Point(710, 17)
        Me.lblCasNastupu.Name = "lblCasNastupu"
        Me.lblCasNastupu.Size = New System.Drawing.Size(68, 13)
        Me.lblCasNastupu.TabIndex = 36
        Me.lblCasNastupu.Text = "Čas (HHMM)"
        '
        'lblDatumNastupu
        '
        Me.lblDatumNastupu.AutoSize = True
        Me.lblDatumNastupu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDatumNastupu.ForeColor = System.Drawing.Color.Black
        Me.lblDatumNastupu.Location = New System.Drawing.Point(595, 17)
        Me.lblDatumNastupu.Name = "lblDatumNastupu"
        Me.lblDatumNastupu.Size = New System.Drawing.Size(38, 13)
        Me.lblDatumNastupu.TabIndex = 35
        Me.lblDatumNastupu.Text = "Dátum"
        '
        'cmbHospitalizaciaTyp
        '
        Me.cmbHospitalizaciaTyp.DisplayMember = "popis"
        Me.cmbHospitalizaciaTyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHospitalizaciaTyp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbHospitalizaciaTyp.Location = New System.Drawing.Point(252, 33)
        Me.cmbHospitalizaciaTyp.Name = "cmbHospitalizaciaTyp"
        Me.cmbHospitalizaciaTyp.Size = New System.Drawing.Size(330, 21)
        Me.cmbHospitalizaciaTyp.TabIndex = 1
        Me.cmbHospitalizaciaTyp.ValueMember = "id"
        '
        'lblHospitalizácia
        '
        Me.lblHospitalizácia.AutoSize = True
        Me.lblHospitalizácia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblHospitalizácia.ForeColor = System.Drawing.Color.Black
        Me.lblHospitalizácia.Location = New System.Drawing.Point(249, 17)
        Me.lblHospitalizácia.Name = "lblHospitalizácia"
        Me.lblHospitalizácia.Size = New System.Drawing.Size(72, 13)
        Me.lblHospitalizácia.TabIndex = 4
        Me.lblHospitalizácia.Text = "Hospitalizácia"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(127, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Oddelenie / Ambulancia"
        '
        'cmbOddelenia
        '
        Me.cmbOddelenia.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOddelenia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbOddelenia.FormattingEnabled = True
        Me.cmbOddelenia.Location = New System.Drawing.Point(130, 33)
        Me.cmbOddelenia.Name = "cmbOddelenia"
        Me.cmbOddelenia.Size = New System.Drawing.Size(111, 21)
        Me.cmbOddelenia.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmbDK)
        Me.GroupBox2.Controls.Add(Me.lblDK)
        Me.GroupBox2.Controls.Add(Me.txtEUsex)
        Me.GroupBox2.Controls.Add(Me.chkEU)
        Me.GroupBox2.Controls.Add(Me.lblEUsex)
        Me.GroupBox2.Controls.Add(Me.chkSR)
        Me.GroupBox2.Controls.Add(Me.txtMenoPoistenca)
        Me.GroupBox2.Controls.Add(Me.txtEUID)
        Me.GroupBox2.Controls.Add(Me.lblEUID)
        Me.GroupBox2.Controls.Add(Me.lblMenoPoistenca)
        Me.GroupBox2.Controls.Add(Me.txtCisloPoistenca)
        Me.GroupBox2.Controls.Add(Me.txtEUstat)
        Me.GroupBox2.Controls.Add(Me.lblEUStat)
        Me.GroupBox2.Controls.Add(Me.lblCisloPoistenca)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(2, 75)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(237, 272)
        Me.GroupBox2.TabIndex = 45
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Poistenec "
        '
        'cmbDK
        '
        Me.cmbDK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmbDK.FormattingEnabled = True
        Me.cmbDK.Location = New System.Drawing.Point(14, 235)
        Me.cmbDK.Name = "cmbDK"
        Me.cmbDK.Size = New System.Drawing.Size(205, 21)
        Me.cmbDK.TabIndex = 39
        '
        'lblDK
        '
        Me.lblDK.AutoSize = True
        Me.lblDK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDK.Location = New System.Drawing.Point(11, 217)
        Me.lblDK.Name = "lblDK"
        Me.lblDK.Size = New System.Drawing.Size(96, 13)
        Me.lblDK.TabIndex = 38
        Me.lblDK.Text = "Doplňujúci príznak"
        '
        'txtEUsex
        '
        Me.txtEUsex.Location = New System.Drawing.Point(80, 155)
        Me.txtEUsex.MaxLength = 1
        Me.txtEUsex.Name = "txtEUsex"
        Me.txtEUsex.Size = New System.Drawing.Size(57, 20)
        Me.txtEUsex.TabIndex = 12
        '
        'chkEU
        '
        Me.chkEU.AutoSize = True
        Me.chkEU.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chkEU.Location = New System.Drawing.Point(6, 100)
        Me.chkEU.Name = "chkEU"
        Me.chkEU.Size = New System.Drawing.Size(73, 17)
        Me.chkEU.TabIndex = 10
        Me.chkEU.TabStop = True
        Me.chkEU.Text = "občan EÚ"
        Me.chkEU.UseVisualStyleBackColor = True
        '
        'lblEUsex
        '
        Me.lblEUsex.AutoSize = True
        Me.lblEUsex.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblEUsex.Location = New System.Drawing.Point(26, 158)
        Me.lblEUsex.Name = "lblEUsex"
        Me.lblEUsex.Size = New System.Drawing.Size(48, 13)
        Me.lblEUsex.TabIndex = 5
        Me.lblEUsex.Text = "Pohlavie"
        '
        'chkSR
        '
        Me.chkSR.AutoSize = True
        Me.chkSR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chkSR.Location = New System.Drawing.Point(6, 43)
        Me.chkSR.Name = "chkSR"
        Me.chkSR.Size = New System.Drawing.Size(73, 17)
        Me.chkSR.TabIndex = 8
        Me.chkSR.TabStop = True
        Me.chkSR.Text = "občan SR"
        Me.chkSR.UseVisualStyleBackColor = True
        '
        'txtMenoPoistenca
        '
        Me.txtMenoPoistenca.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtMenoPoistenca.ForeColor = System.Drawing.Color.Black
        Me.txtMenoPoistenca.Location = New System.Drawing.Point(64, 17)
        Me.txtMenoPoistenca.MaxLength = 30
        Me.txtMenoPoistenca.Name = "txtMenoPoistenca"
        Me.txtMenoPoistenca.Size = New System.Drawing.Size(157, 20)
        Me.txtMenoPoistenca.TabIndex = 7
        '
        'txtEUID
        '
        Me.txtEUID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtEUID.Location = New System.Drawing.Point(80, 185)
        Me.txtEUID.MaxLength = 20
        Me.txtEUID.Name = "txtEUID"
        Me.txtEUID.Size = New System.Drawing.Size(140, 20)
        Me.txtEUID.TabIndex = 13
        '
        'lblEUID
        '
        Me.lblEUID.AutoSize = True
        Me.lblEUID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblEUID.Location = New System.Drawing.Point(54, 188)
        Me.lblEUID.Name = "lblEUID"
        Me.lblEUID.Size = New System.Drawing.Size(18, 13)
        Me.lblEUID.TabIndex = 37
        Me.lblEUID.Text = "ID"
        '
        'lblMenoPoistenca
        '
        Me.lblMenoPoistenca.AutoSize = True
        Me.lblMenoPoistenca.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMenoPoistenca.ForeColor = System.Drawing.Color.Black
        Me.lblMenoPoistenca.Location = New System.Drawing.Point(13, 21)
        Me.lblMenoPoistenca.Name = "lblMenoPoistenca"
        Me.lblMenoPoistenca.Size = New System.Drawing.Size(34, 13)
        Me.lblMenoPoistenca.TabIndex = 33
        Me.lblMenoPoistenca.Text = "Meno"
        '
        'txtCisloPoistenca
        '
        Me.txtCisloPoistenca.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtCisloPoistenca.ForeColor = System.Drawing.Color.Black
        Me.txtCisloPoistenca.Location = New System.Drawing.Point(80, 65)
        Me.txtCisloPoistenca.MaxLength = 10
        Me.txtCisloPoistenca.Name = "txtCisloPoistenca"
        Me.txtCisloPoistenca.Size = New System.Drawing.Size(140, 20)
        Me.txtCisloPoistenca.TabIndex = 9
        '
        'txtEUstat
        '
        Me.txtEUstat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtEUstat.Location = New System.Drawing.Point(80, 125)
        Me.txtEUstat.MaxLength = 3
        Me.txtEUstat.Name = "txtEUstat"
        Me.txtEUstat.Size = New System.Drawing.Size(56, 20)
        Me.txtEUstat.TabIndex = 11
        '
        'lblEUStat
        '
        Me.lblEUStat.AutoSize = True
        Me.lblEUStat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblEUStat.Location = New System.Drawing.Point(49, 128)
        Me.lblEUStat.Name = "lblEUStat"
        Me.lblEUStat.Size = New System.Drawing.Size(26, 13)
        Me.lblEUStat.TabIndex = 36
        Me.lblEUStat.Text = "Štát"
        '
        'lblCisloPoistenca
        '
        Me.lblCisloPoistenca.AutoSize = True
        Me.lblCisloPoistenca.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblCisloPoistenca.ForeColor = System.Drawing.Color.Black
        Me.lblCisloPoistenca.Location = New System.Drawing.Point(19, 65)
        Me.lblCisloPoistenca.Name = "lblCisloPoistenca"
        Me.lblCisloPoistenca.Size = New System.Drawing.Size(56, 13)
        Me.lblCisloPoistenca.TabIndex = 34
        Me.lblCisloPoistenca.Text = "RČ (bez /)"
        '
        'TabZoznam
        '
        Me.TabZoznam.Controls.Add(Me.dgList)
        Me.TabZoznam.Location = New System.Drawing.Point(4, 4)
        Me.TabZoznam.Name = "TabZoznam"
        Me.TabZoznam.Padding = New System.Windows.Forms.Padding(3)
        Me.TabZoznam.Size = New System.Drawing.Size(880, 401)
        Me.TabZoznam.TabIndex = 1
        Me.TabZoznam.Text = "Zoznam"
        Me.TabZoznam.UseVisualStyleBackColor = True
        '
        'dgList
        '
        Me.dgList.AllowUserToAddRows = False
        Me.dgList.AllowUserToDeleteRows = False
        Me.dgList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgList.Location = New System.Drawing.Point(3, 3)
        Me.dgList.Name = "dgList"
        Me.dgList.ReadOnly = True
        Me.dgList.Size = New System.Drawing.Size(874, 395)
        Me.dgList.TabIndex = 0
        '
        'ErrProvider
        '
        Me.ErrProvider.ContainerControl = Me
        '
        'szmDatumPouzitia
        '
        Me.szmDatumPouzitia.CustomFormat = " "
        Me.szmDatumPouzitia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.szmDatumPouzitia.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.szmDatumPouzitia.Location = New System.Drawing.Point(152, 77)
        Me.szmDatumPouzitia.Name = "szmDatumPouzitia"
        Me.szmDatumPouzitia.Size = New System.Drawing.Size(122, 20)
        Me.szmDatumPouzitia.TabIndex = 22
        Me.szmDatumPouzitia.Value = New Date(CType(0, Long))
        '
        'dtpDatumCL
        '
        Me.dtpDatumCL.CustomFormat = "dd.MM.yyyy"
        Me.dtpDatumCL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.dtpDatumCL.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDatumCL.Location = New System.Drawing.Point(180, 61)
        Me.dtpDatumCL.Name = "dtpDatumCL"
        Me.dtpDatumCL.Size = New System.Drawing.Size(117, 20)
        Me.dtpDatumCL.TabIndex = 65
        Me.dtpDatumCL.Value = New Date(2013, 9, 5, 14, 28, 40, 653)
        '
        'dtpDatumNastupu
        '
        Me.dtpDatumNastupu.CustomFormat = " "
        Me.dtpDatumNastupu.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.dtpDatumNastupu.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDatumNastupu.Location = New System.Drawing.Point(598, 33)
        Me.dtpDatumNastupu.Name = "dtpDatumNastupu"
        Me.dtpDatumNastupu.Size = New System.Drawing.Size(96, 20)
        Me.dtpDatumNastupu.TabIndex = 2
        Me.dtpDatumNastupu.Value = New Date(CType(0, Long))
        '
        'frmHospitalizacie3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(894, 572)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHospitalizacie3"
        Me.Text = "Hlásenie hospitalizácií podľa rozhrania verzie 2.3"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.DetailTabs.ResumeLayout(False)
        Me.TabDetail.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.grpSZM.ResumeLayout(False)
        Me.grpSZM.PerformLayout()
        Me.grpHospitalizacie.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlHospiKO.ResumeLayout(False)
        Me.pnlHospiKO.PerformLayout()
        Me.pnlHospiN.ResumeLayout(False)
        Me.pnlHospiN.PerformLayout()
        Me.pnlHospiAP.ResumeLayout(False)
        Me.pnlHospiAP.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabZoznam.ResumeLayout(False)
        CType(Me.dgList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
