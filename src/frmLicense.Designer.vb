<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLicense
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.RichTextBoxLicense = New System.Windows.Forms.RichTextBox()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'RichTextBoxLicense
        '
        Me.RichTextBoxLicense.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RichTextBoxLicense.Location = New System.Drawing.Point(12, 12)
        Me.RichTextBoxLicense.Name = "RichTextBoxLicense"
        Me.RichTextBoxLicense.ReadOnly = True
        Me.RichTextBoxLicense.Size = New System.Drawing.Size(460, 300)
        Me.RichTextBoxLicense.TabIndex = 0
        '
        'ButtonClose
        '
        Me.ButtonClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonClose.Location = New System.Drawing.Point(397, 322)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(75, 23)
        Me.ButtonClose.TabIndex = 1
        Me.ButtonClose.Text = "Close"
        '
        'frmLicense
        '
        Me.CancelButton = Me.ButtonClose
        Me.ClientSize = New System.Drawing.Size(484, 357)
        Me.Controls.Add(Me.RichTextBoxLicense)
        Me.Controls.Add(Me.ButtonClose)
        Me.Name = "frmLicense"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "License"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RichTextBoxLicense As System.Windows.Forms.RichTextBox
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
