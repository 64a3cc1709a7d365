<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStartupOpts
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStartupOpts))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonDontShow = New System.Windows.Forms.RadioButton()
        Me.RadioButtonAnanlyzeTrans = New System.Windows.Forms.RadioButton()
        Me.RadioButtonAccountingPrimer = New System.Windows.Forms.RadioButton()
        Me.RadioButtonUserGuide = New System.Windows.Forms.RadioButton()
        Me.RadioButtonRegister = New System.Windows.Forms.RadioButton()
        Me.RadioButtonJustStart = New System.Windows.Forms.RadioButton()
        Me.ButtonEnter = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButtonDontShow)
        Me.GroupBox1.Controls.Add(Me.RadioButtonAnanlyzeTrans)
        Me.GroupBox1.Controls.Add(Me.RadioButtonAccountingPrimer)
        Me.GroupBox1.Controls.Add(Me.RadioButtonUserGuide)
        Me.GroupBox1.Controls.Add(Me.RadioButtonRegister)
        Me.GroupBox1.Controls.Add(Me.RadioButtonJustStart)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(374, 278)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'RadioButtonDontShow
        '
        Me.RadioButtonDontShow.AutoSize = True
        Me.RadioButtonDontShow.Location = New System.Drawing.Point(30, 235)
        Me.RadioButtonDontShow.Name = "RadioButtonDontShow"
        Me.RadioButtonDontShow.Size = New System.Drawing.Size(126, 17)
        Me.RadioButtonDontShow.TabIndex = 5
        Me.RadioButtonDontShow.Text = "Don't show this again"
        Me.RadioButtonDontShow.UseVisualStyleBackColor = True
        '
        'RadioButtonAnanlyzeTrans
        '
        Me.RadioButtonAnanlyzeTrans.AutoSize = True
        Me.RadioButtonAnanlyzeTrans.Location = New System.Drawing.Point(30, 190)
        Me.RadioButtonAnanlyzeTrans.Name = "RadioButtonAnanlyzeTrans"
        Me.RadioButtonAnanlyzeTrans.Size = New System.Drawing.Size(257, 17)
        Me.RadioButtonAnanlyzeTrans.TabIndex = 4
        Me.RadioButtonAnanlyzeTrans.Text = "Learn how to analyze transactions in this program"
        Me.RadioButtonAnanlyzeTrans.UseVisualStyleBackColor = True
        '
        'RadioButtonAccountingPrimer
        '
        Me.RadioButtonAccountingPrimer.AutoSize = True
        Me.RadioButtonAccountingPrimer.Location = New System.Drawing.Point(30, 147)
        Me.RadioButtonAccountingPrimer.Name = "RadioButtonAccountingPrimer"
        Me.RadioButtonAccountingPrimer.Size = New System.Drawing.Size(162, 17)
        Me.RadioButtonAccountingPrimer.TabIndex = 3
        Me.RadioButtonAccountingPrimer.Text = "Learn a bit about Accounting"
        Me.RadioButtonAccountingPrimer.UseVisualStyleBackColor = True
        '
        'RadioButtonUserGuide
        '
        Me.RadioButtonUserGuide.AutoSize = True
        Me.RadioButtonUserGuide.Location = New System.Drawing.Point(30, 106)
        Me.RadioButtonUserGuide.Name = "RadioButtonUserGuide"
        Me.RadioButtonUserGuide.Size = New System.Drawing.Size(125, 17)
        Me.RadioButtonUserGuide.TabIndex = 2
        Me.RadioButtonUserGuide.Text = "Open the User Guide"
        Me.RadioButtonUserGuide.UseVisualStyleBackColor = True
        '
        'RadioButtonRegister
        '
        Me.RadioButtonRegister.AutoSize = True
        Me.RadioButtonRegister.Location = New System.Drawing.Point(30, 67)
        Me.RadioButtonRegister.Name = "RadioButtonRegister"
        Me.RadioButtonRegister.Size = New System.Drawing.Size(150, 17)
        Me.RadioButtonRegister.TabIndex = 1
        Me.RadioButtonRegister.Text = "Register an Activation Key"
        Me.RadioButtonRegister.UseVisualStyleBackColor = True
        '
        'RadioButtonJustStart
        '
        Me.RadioButtonJustStart.AutoSize = True
        Me.RadioButtonJustStart.Checked = True
        Me.RadioButtonJustStart.Location = New System.Drawing.Point(30, 29)
        Me.RadioButtonJustStart.Name = "RadioButtonJustStart"
        Me.RadioButtonJustStart.Size = New System.Drawing.Size(88, 17)
        Me.RadioButtonJustStart.TabIndex = 0
        Me.RadioButtonJustStart.TabStop = True
        Me.RadioButtonJustStart.Text = "Just continue"
        Me.RadioButtonJustStart.UseVisualStyleBackColor = True
        '
        'ButtonEnter
        '
        Me.ButtonEnter.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonEnter.Location = New System.Drawing.Point(311, 313)
        Me.ButtonEnter.Name = "ButtonEnter"
        Me.ButtonEnter.Size = New System.Drawing.Size(75, 25)
        Me.ButtonEnter.TabIndex = 1
        Me.ButtonEnter.Text = "OK"
        Me.ButtonEnter.UseVisualStyleBackColor = True
        '
        'frmStartupOpts
        '
        Me.AcceptButton = Me.ButtonEnter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonEnter
        Me.ClientSize = New System.Drawing.Size(404, 348)
        Me.Controls.Add(Me.ButtonEnter)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmStartupOpts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Quick Start"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonEnter As System.Windows.Forms.Button
    Friend WithEvents RadioButtonUserGuide As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonRegister As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonJustStart As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonAnanlyzeTrans As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonAccountingPrimer As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonDontShow As System.Windows.Forms.RadioButton
End Class
