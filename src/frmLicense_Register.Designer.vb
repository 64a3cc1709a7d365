<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLicense_Register
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelUserName = New System.Windows.Forms.Label()
        Me.TextBoxUserName = New System.Windows.Forms.TextBox()
        Me.LabelSerialNumber = New System.Windows.Forms.Label()
        Me.TextBoxSerialNumber = New System.Windows.Forms.TextBox()
        Me.LabelActivationKey = New System.Windows.Forms.Label()
        Me.TextBoxActivationKey = New System.Windows.Forms.TextBox()
        Me.PictureBoxResult = New System.Windows.Forms.PictureBox()
        Me.ButtonRegister = New System.Windows.Forms.Button()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabelEdition = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelUserName
        '
        Me.LabelUserName.Location = New System.Drawing.Point(12, 15)
        Me.LabelUserName.Name = "LabelUserName"
        Me.LabelUserName.Size = New System.Drawing.Size(100, 20)
        Me.LabelUserName.Text = "User Name:"
        '
        'TextBoxUserName
        '
        Me.TextBoxUserName.Location = New System.Drawing.Point(118, 12)
        Me.TextBoxUserName.Name = "TextBoxUserName"
        Me.TextBoxUserName.Size = New System.Drawing.Size(250, 20)
        Me.TextBoxUserName.TabIndex = 0
        '
        'LabelSerialNumber
        '
        Me.LabelSerialNumber.Location = New System.Drawing.Point(12, 45)
        Me.LabelSerialNumber.Name = "LabelSerialNumber"
        Me.LabelSerialNumber.Size = New System.Drawing.Size(100, 20)
        Me.LabelSerialNumber.Text = "Serial Number:"
        '
        'TextBoxSerialNumber
        '
        Me.TextBoxSerialNumber.Location = New System.Drawing.Point(118, 42)
        Me.TextBoxSerialNumber.Name = "TextBoxSerialNumber"
        Me.TextBoxSerialNumber.Size = New System.Drawing.Size(250, 20)
        Me.TextBoxSerialNumber.TabIndex = 1
        '
        'LabelActivationKey
        '
        Me.LabelActivationKey.Location = New System.Drawing.Point(12, 75)
        Me.LabelActivationKey.Name = "LabelActivationKey"
        Me.LabelActivationKey.Size = New System.Drawing.Size(100, 20)
        Me.LabelActivationKey.Text = "Activation Key:"
        '
        'TextBoxActivationKey
        '
        Me.TextBoxActivationKey.Location = New System.Drawing.Point(118, 72)
        Me.TextBoxActivationKey.Name = "TextBoxActivationKey"
        Me.TextBoxActivationKey.Size = New System.Drawing.Size(250, 20)
        Me.TextBoxActivationKey.TabIndex = 2
        '
        'PictureBoxResult
        '
        Me.PictureBoxResult.Location = New System.Drawing.Point(374, 70)
        Me.PictureBoxResult.Name = "PictureBoxResult"
        Me.PictureBoxResult.Size = New System.Drawing.Size(24, 24)
        Me.PictureBoxResult.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'ButtonRegister
        '
        Me.ButtonRegister.Location = New System.Drawing.Point(212, 105)
        Me.ButtonRegister.Name = "ButtonRegister"
        Me.ButtonRegister.Size = New System.Drawing.Size(75, 23)
        Me.ButtonRegister.TabIndex = 3
        Me.ButtonRegister.Text = "Register"
        '
        'ButtonClose
        '
        Me.ButtonClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonClose.Location = New System.Drawing.Point(293, 105)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(75, 23)
        Me.ButtonClose.TabIndex = 4
        Me.ButtonClose.Text = "Close"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabelEdition})
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'ToolStripStatusLabelEdition
        '
        Me.ToolStripStatusLabelEdition.Name = "ToolStripStatusLabelEdition"
        Me.ToolStripStatusLabelEdition.Text = "Edition: Free"
        '
        'frmLicense_Register
        '
        Me.AcceptButton = Me.ButtonRegister
        Me.CancelButton = Me.ButtonClose
        Me.ClientSize = New System.Drawing.Size(410, 165)
        Me.Controls.Add(Me.LabelUserName)
        Me.Controls.Add(Me.TextBoxUserName)
        Me.Controls.Add(Me.LabelSerialNumber)
        Me.Controls.Add(Me.TextBoxSerialNumber)
        Me.Controls.Add(Me.LabelActivationKey)
        Me.Controls.Add(Me.TextBoxActivationKey)
        Me.Controls.Add(Me.PictureBoxResult)
        Me.Controls.Add(Me.ButtonRegister)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.StatusStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLicense_Register"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Registration"
        Me.StatusStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelUserName As System.Windows.Forms.Label
    Friend WithEvents TextBoxUserName As System.Windows.Forms.TextBox
    Friend WithEvents LabelSerialNumber As System.Windows.Forms.Label
    Friend WithEvents TextBoxSerialNumber As System.Windows.Forms.TextBox
    Friend WithEvents LabelActivationKey As System.Windows.Forms.Label
    Friend WithEvents TextBoxActivationKey As System.Windows.Forms.TextBox
    Friend WithEvents PictureBoxResult As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonRegister As System.Windows.Forms.Button
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabelEdition As System.Windows.Forms.ToolStripStatusLabel
End Class
