<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RozhranieDisplay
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
        Me.txtDocument = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'txtDocument
        '
        Me.txtDocument.BackColor = System.Drawing.SystemColors.Window
        Me.txtDocument.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtDocument.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDocument.Location = New System.Drawing.Point(0, 0)
        Me.txtDocument.Multiline = True
        Me.txtDocument.Name = "txtDocument"
        Me.txtDocument.ReadOnly = True
        Me.txtDocument.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtDocument.Size = New System.Drawing.Size(760, 520)
        Me.txtDocument.TabIndex = 0
        Me.txtDocument.WordWrap = False
        '
        'RozhranieDisplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 520)
        Me.Controls.Add(Me.txtDocument)
        Me.Name = "RozhranieDisplay"
        Me.ShowIcon = False
        Me.Text = "Dokument"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtDocument As System.Windows.Forms.TextBox
End Class
