<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BatchTitleChange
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
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblBatchTitle = New System.Windows.Forms.Label
        Me.txtBatchTitle = New System.Windows.Forms.TextBox
        Me.lblSuffix = New System.Windows.Forms.Label
        Me.btnContinue = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Location = New System.Drawing.Point(11, 11)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(369, 42)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Toto je automaticky generovaný názov súboru dávky, ktorá bude odoslaná. V prípade," & _
        " že ho chcete zmeniť, prepíšte názov. Po ukončení úprav kliknite na tlačidlo Pok" & _
        "račovať."
        '
        'lblBatchTitle
        '
        Me.lblBatchTitle.AutoSize = True
        Me.lblBatchTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblBatchTitle.Location = New System.Drawing.Point(11, 58)
        Me.lblBatchTitle.Name = "lblBatchTitle"
        Me.lblBatchTitle.Size = New System.Drawing.Size(85, 13)
        Me.lblBatchTitle.TabIndex = 1
        Me.lblBatchTitle.Text = "Názov súboru"
        '
        'txtBatchTitle
        '
        Me.txtBatchTitle.Location = New System.Drawing.Point(14, 74)
        Me.txtBatchTitle.MaxLength = 50
        Me.txtBatchTitle.Name = "txtBatchTitle"
        Me.txtBatchTitle.Size = New System.Drawing.Size(332, 20)
        Me.txtBatchTitle.TabIndex = 2
        '
        'lblSuffix
        '
        Me.lblSuffix.AutoSize = True
        Me.lblSuffix.Location = New System.Drawing.Point(349, 77)
        Me.lblSuffix.Name = "lblSuffix"
        Me.lblSuffix.Size = New System.Drawing.Size(28, 13)
        Me.lblSuffix.TabIndex = 3
        Me.lblSuffix.Text = ".901"
        '
        'btnContinue
        '
        Me.btnContinue.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnContinue.Location = New System.Drawing.Point(302, 101)
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.Size = New System.Drawing.Size(75, 23)
        Me.btnContinue.TabIndex = 4
        Me.btnContinue.Text = "Pokračovať"
        Me.btnContinue.UseVisualStyleBackColor = True
        '
        'BatchTitleChange
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(390, 136)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnContinue)
        Me.Controls.Add(Me.lblSuffix)
        Me.Controls.Add(Me.txtBatchTitle)
        Me.Controls.Add(Me.lblBatchTitle)
        Me.Controls.Add(Me.lblTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "BatchTitleChange"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Úprava názvu súboru dávky"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblBatchTitle As System.Windows.Forms.Label
    Friend WithEvents txtBatchTitle As System.Windows.Forms.TextBox
    Friend WithEvents lblSuffix As System.Windows.Forms.Label
    Friend WithEvents btnContinue As System.Windows.Forms.Button
End Class
