<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGLReportStyle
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
        Me.ButtonSet = New System.Windows.Forms.Button()
        Me.GroupBoxRBDateRnafe = New System.Windows.Forms.GroupBox()
        Me.LabelEnd = New System.Windows.Forms.Label()
        Me.LabelStart = New System.Windows.Forms.Label()
        Me.DateTimePickerEnd = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePickerStart = New System.Windows.Forms.DateTimePicker()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.GroupBoxRBDateRnafe.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonSet
        '
        Me.ButtonSet.Location = New System.Drawing.Point(210, 209)
        Me.ButtonSet.Name = "ButtonSet"
        Me.ButtonSet.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSet.TabIndex = 1
        Me.ButtonSet.Text = "Set"
        Me.ButtonSet.UseVisualStyleBackColor = True
        '
        'GroupBoxRBDateRnafe
        '
        Me.GroupBoxRBDateRnafe.Controls.Add(Me.LabelEnd)
        Me.GroupBoxRBDateRnafe.Controls.Add(Me.LabelStart)
        Me.GroupBoxRBDateRnafe.Controls.Add(Me.DateTimePickerEnd)
        Me.GroupBoxRBDateRnafe.Controls.Add(Me.DateTimePickerStart)
        Me.GroupBoxRBDateRnafe.Location = New System.Drawing.Point(36, 59)
        Me.GroupBoxRBDateRnafe.Name = "GroupBoxRBDateRnafe"
        Me.GroupBoxRBDateRnafe.Size = New System.Drawing.Size(350, 118)
        Me.GroupBoxRBDateRnafe.TabIndex = 0
        Me.GroupBoxRBDateRnafe.TabStop = False
        Me.GroupBoxRBDateRnafe.Text = "Running Balance Date Range"
        '
        'LabelEnd
        '
        Me.LabelEnd.AutoSize = True
        Me.LabelEnd.Location = New System.Drawing.Point(10, 81)
        Me.LabelEnd.Name = "LabelEnd"
        Me.LabelEnd.Size = New System.Drawing.Size(52, 13)
        Me.LabelEnd.TabIndex = 5
        Me.LabelEnd.Text = "End Date"
        '
        'LabelStart
        '
        Me.LabelStart.AutoSize = True
        Me.LabelStart.Location = New System.Drawing.Point(7, 39)
        Me.LabelStart.Name = "LabelStart"
        Me.LabelStart.Size = New System.Drawing.Size(55, 13)
        Me.LabelStart.TabIndex = 4
        Me.LabelStart.Text = "Start Date"
        '
        'DateTimePickerEnd
        '
        Me.DateTimePickerEnd.Location = New System.Drawing.Point(106, 81)
        Me.DateTimePickerEnd.Name = "DateTimePickerEnd"
        Me.DateTimePickerEnd.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePickerEnd.TabIndex = 1
        '
        'DateTimePickerStart
        '
        Me.DateTimePickerStart.Location = New System.Drawing.Point(106, 33)
        Me.DateTimePickerStart.Name = "DateTimePickerStart"
        Me.DateTimePickerStart.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePickerStart.TabIndex = 0
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(311, 209)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCancel.TabIndex = 2
        Me.ButtonCancel.Text = "Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'frmGLReportStyle
        '
        Me.AcceptButton = Me.ButtonSet
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(424, 274)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.GroupBoxRBDateRnafe)
        Me.Controls.Add(Me.ButtonSet)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGLReportStyle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "General Ledger Report Style"
        Me.GroupBoxRBDateRnafe.ResumeLayout(False)
        Me.GroupBoxRBDateRnafe.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonSet As System.Windows.Forms.Button
    Friend WithEvents GroupBoxRBDateRnafe As System.Windows.Forms.GroupBox
    Friend WithEvents LabelEnd As System.Windows.Forms.Label
    Friend WithEvents LabelStart As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
End Class
