<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProcessing
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblProcessing = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblProcessing
        '
        Me.lblProcessing.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcessing.Name = "lblProcessing"
        Me.lblProcessing.Text = "Processing ..."
        Me.lblProcessing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmProcessing
        '
        Me.ClientSize = New System.Drawing.Size(300, 80)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblProcessing)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmProcessing"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Breeze T-Accounts"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblProcessing As System.Windows.Forms.Label
End Class
