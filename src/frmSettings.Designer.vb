<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettings
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.lblPZS = New System.Windows.Forms.Label
        Me.txtPZS = New System.Windows.Forms.TextBox
        Me.lblOddelenia = New System.Windows.Forms.Label
        Me.lstOddelenia = New System.Windows.Forms.ListBox
        Me.txtOddelenie = New System.Windows.Forms.TextBox
        Me.btnOddelenieAdd = New System.Windows.Forms.Button
        Me.btnOddelenieRemove = New System.Windows.Forms.Button
        Me.lblLoadDirectory = New System.Windows.Forms.Label
        Me.txtLoadDirectory = New System.Windows.Forms.TextBox
        Me.lblIP = New System.Windows.Forms.Label
        Me.txtIP = New System.Windows.Forms.TextBox
        Me.lblPort = New System.Windows.Forms.Label
        Me.txtPort = New System.Windows.Forms.TextBox
        Me.btnSave = New System.Windows.Forms.Button
        Me.errSettings = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.errSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPZS
        '
        Me.lblPZS.AutoSize = True
        Me.lblPZS.Location = New System.Drawing.Point(11, 15)
        Me.lblPZS.Name = "lblPZS"
        Me.lblPZS.Size = New System.Drawing.Size(52, 13)
        Me.lblPZS.TabIndex = 0
        Me.lblPZS.Text = "Kód PZS"
        '
        'txtPZS
        '
        Me.txtPZS.Location = New System.Drawing.Point(170, 12)
        Me.txtPZS.MaxLength = 6
        Me.txtPZS.Name = "txtPZS"
        Me.txtPZS.Size = New System.Drawing.Size(80, 20)
        Me.txtPZS.TabIndex = 1
        '
        'lblOddelenia
        '
        Me.lblOddelenia.AutoSize = True
        Me.lblOddelenia.Location = New System.Drawing.Point(11, 45)
        Me.lblOddelenia.Name = "lblOddelenia"
        Me.lblOddelenia.Size = New System.Drawing.Size(56, 13)
        Me.lblOddelenia.TabIndex = 2
        Me.lblOddelenia.Text = "Oddelenia"
        '
        'lstOddelenia
        '
        Me.lstOddelenia.Location = New System.Drawing.Point(170, 42)
        Me.lstOddelenia.Name = "lstOddelenia"
        Me.lstOddelenia.Size = New System.Drawing.Size(80, 95)
        Me.lstOddelenia.TabIndex = 3
        '
        'txtOddelenie
        '
        Me.txtOddelenie.Location = New System.Drawing.Point(265, 42)
        Me.txtOddelenie.MaxLength = 6
        Me.txtOddelenie.Name = "txtOddelenie"
        Me.txtOddelenie.Size = New System.Drawing.Size(80, 20)
        Me.txtOddelenie.TabIndex = 4
        '
        'btnOddelenieAdd
        '
        Me.btnOddelenieAdd.Location = New System.Drawing.Point(265, 68)
        Me.btnOddelenieAdd.Name = "btnOddelenieAdd"
        Me.btnOddelenieAdd.Size = New System.Drawing.Size(80, 23)
        Me.btnOddelenieAdd.TabIndex = 5
        Me.btnOddelenieAdd.Text = "Pridať"
        Me.btnOddelenieAdd.UseVisualStyleBackColor = True
        '
        'btnOddelenieRemove
        '
        Me.btnOddelenieRemove.Location = New System.Drawing.Point(265, 97)
        Me.btnOddelenieRemove.Name = "btnOddelenieRemove"
        Me.btnOddelenieRemove.Size = New System.Drawing.Size(80, 23)
        Me.btnOddelenieRemove.TabIndex = 6
        Me.btnOddelenieRemove.Text = "Odobrať"
        Me.btnOddelenieRemove.UseVisualStyleBackColor = True
        '
        'lblLoadDirectory
        '
        Me.lblLoadDirectory.AutoSize = True
        Me.lblLoadDirectory.Location = New System.Drawing.Point(11, 153)
        Me.lblLoadDirectory.Name = "lblLoadDirectory"
        Me.lblLoadDirectory.Size = New System.Drawing.Size(140, 13)
        Me.lblLoadDirectory.TabIndex = 7
        Me.lblLoadDirectory.Text = "Adresár na načítanie dávok"
        '
        'txtLoadDirectory
        '
        Me.txtLoadDirectory.Location = New System.Drawing.Point(170, 150)
        Me.txtLoadDirectory.Name = "txtLoadDirectory"
        Me.txtLoadDirectory.Size = New System.Drawing.Size(250, 20)
        Me.txtLoadDirectory.TabIndex = 8
        '
        'lblIP
        '
        Me.lblIP.AutoSize = True
        Me.lblIP.Location = New System.Drawing.Point(11, 183)
        Me.lblIP.Name = "lblIP"
        Me.lblIP.Size = New System.Drawing.Size(120, 13)
        Me.lblIP.TabIndex = 9
        Me.lblIP.Text = "Proxy server - adresa"
        '
        'txtIP
        '
        Me.txtIP.Location = New System.Drawing.Point(170, 180)
        Me.txtIP.Name = "txtIP"
        Me.txtIP.Size = New System.Drawing.Size(150, 20)
        Me.txtIP.TabIndex = 10
        '
        'lblPort
        '
        Me.lblPort.AutoSize = True
        Me.lblPort.Location = New System.Drawing.Point(11, 213)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(105, 13)
        Me.lblPort.TabIndex = 11
        Me.lblPort.Text = "Proxy server - port"
        '
        'txtPort
        '
        Me.txtPort.Location = New System.Drawing.Point(170, 210)
        Me.txtPort.MaxLength = 5
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(60, 20)
        Me.txtPort.TabIndex = 12
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(345, 243)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 13
        Me.btnSave.Text = "Uložiť"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'errSettings
        '
        Me.errSettings.ContainerControl = Me
        '
        'frmSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(445, 278)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.txtPort)
        Me.Controls.Add(Me.lblPort)
        Me.Controls.Add(Me.txtIP)
        Me.Controls.Add(Me.lblIP)
        Me.Controls.Add(Me.txtLoadDirectory)
        Me.Controls.Add(Me.lblLoadDirectory)
        Me.Controls.Add(Me.btnOddelenieRemove)
        Me.Controls.Add(Me.btnOddelenieAdd)
        Me.Controls.Add(Me.txtOddelenie)
        Me.Controls.Add(Me.lstOddelenia)
        Me.Controls.Add(Me.lblOddelenia)
        Me.Controls.Add(Me.txtPZS)
        Me.Controls.Add(Me.lblPZS)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmSettings"
        Me.ShowIcon = False
        Me.Text = "Nastavenia"
        CType(Me.errSettings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblPZS As System.Windows.Forms.Label
    Friend WithEvents txtPZS As System.Windows.Forms.TextBox
    Friend WithEvents lblOddelenia As System.Windows.Forms.Label
    Friend WithEvents lstOddelenia As System.Windows.Forms.ListBox
    Friend WithEvents txtOddelenie As System.Windows.Forms.TextBox
    Friend WithEvents btnOddelenieAdd As System.Windows.Forms.Button
    Friend WithEvents btnOddelenieRemove As System.Windows.Forms.Button
    Friend WithEvents lblLoadDirectory As System.Windows.Forms.Label
    Friend WithEvents txtLoadDirectory As System.Windows.Forms.TextBox
    Friend WithEvents lblIP As System.Windows.Forms.Label
    Friend WithEvents txtIP As System.Windows.Forms.TextBox
    Friend WithEvents lblPort As System.Windows.Forms.Label
    Friend WithEvents txtPort As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents errSettings As System.Windows.Forms.ErrorProvider
End Class
