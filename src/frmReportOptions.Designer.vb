<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportOptions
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReportOptions))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.ButtonDefaults = New System.Windows.Forms.Button()
        Me.ButtonHelp = New System.Windows.Forms.Button()
        Me.ButtonRun = New System.Windows.Forms.Button()
        Me.ButtonDone = New System.Windows.Forms.Button()
        Me.ButtonApply = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButtonDefaultDate = New System.Windows.Forms.RadioButton()
        Me.RadioButtonCurrentColumn = New System.Windows.Forms.RadioButton()
        Me.RadioButtonCurrentCell = New System.Windows.Forms.RadioButton()
        Me.TextBoxValue = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReportName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HeaderLineDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateLineDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DtReportOptionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New TAcctAnalyzer.DataSet1()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtReportOptionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonDefaults)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonHelp)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonRun)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonDone)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ButtonApply)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TextBoxValue)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer1.Size = New System.Drawing.Size(878, 450)
        Me.SplitContainer1.SplitterDistance = 153
        Me.SplitContainer1.TabIndex = 0
        '
        'ButtonDefaults
        '
        Me.ButtonDefaults.Location = New System.Drawing.Point(592, 48)
        Me.ButtonDefaults.Name = "ButtonDefaults"
        Me.ButtonDefaults.Size = New System.Drawing.Size(75, 25)
        Me.ButtonDefaults.TabIndex = 5
        Me.ButtonDefaults.Text = "Defaults"
        Me.ButtonDefaults.UseVisualStyleBackColor = True
        '
        'ButtonHelp
        '
        Me.ButtonHelp.Location = New System.Drawing.Point(754, 47)
        Me.ButtonHelp.Name = "ButtonHelp"
        Me.ButtonHelp.Size = New System.Drawing.Size(75, 25)
        Me.ButtonHelp.TabIndex = 7
        Me.ButtonHelp.Text = "Help"
        Me.ButtonHelp.UseVisualStyleBackColor = True
        '
        'ButtonRun
        '
        Me.ButtonRun.Location = New System.Drawing.Point(514, 47)
        Me.ButtonRun.Name = "ButtonRun"
        Me.ButtonRun.Size = New System.Drawing.Size(75, 25)
        Me.ButtonRun.TabIndex = 4
        Me.ButtonRun.Text = "Run Report"
        Me.ButtonRun.UseVisualStyleBackColor = True
        '
        'ButtonDone
        '
        Me.ButtonDone.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonDone.Location = New System.Drawing.Point(673, 47)
        Me.ButtonDone.Name = "ButtonDone"
        Me.ButtonDone.Size = New System.Drawing.Size(75, 25)
        Me.ButtonDone.TabIndex = 6
        Me.ButtonDone.Text = "Done"
        Me.ButtonDone.UseVisualStyleBackColor = True
        '
        'ButtonApply
        '
        Me.ButtonApply.Location = New System.Drawing.Point(433, 47)
        Me.ButtonApply.Name = "ButtonApply"
        Me.ButtonApply.Size = New System.Drawing.Size(75, 25)
        Me.ButtonApply.TabIndex = 3
        Me.ButtonApply.Text = "Apply Value"
        Me.ButtonApply.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButtonDefaultDate)
        Me.GroupBox1.Controls.Add(Me.RadioButtonCurrentColumn)
        Me.GroupBox1.Controls.Add(Me.RadioButtonCurrentCell)
        Me.GroupBox1.Location = New System.Drawing.Point(25, 47)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(210, 91)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Apply Value To"
        '
        'RadioButtonDefaultDate
        '
        Me.RadioButtonDefaultDate.AutoSize = True
        Me.RadioButtonDefaultDate.Location = New System.Drawing.Point(17, 65)
        Me.RadioButtonDefaultDate.Name = "RadioButtonDefaultDate"
        Me.RadioButtonDefaultDate.Size = New System.Drawing.Size(147, 17)
        Me.RadioButtonDefaultDate.TabIndex = 2
        Me.RadioButtonDefaultDate.TabStop = True
        Me.RadioButtonDefaultDate.Text = "Default Date Line (Macro)"
        Me.RadioButtonDefaultDate.UseVisualStyleBackColor = True
        '
        'RadioButtonCurrentColumn
        '
        Me.RadioButtonCurrentColumn.AutoSize = True
        Me.RadioButtonCurrentColumn.Location = New System.Drawing.Point(17, 42)
        Me.RadioButtonCurrentColumn.Name = "RadioButtonCurrentColumn"
        Me.RadioButtonCurrentColumn.Size = New System.Drawing.Size(136, 17)
        Me.RadioButtonCurrentColumn.TabIndex = 1
        Me.RadioButtonCurrentColumn.Text = "Current Column (Macro)"
        Me.RadioButtonCurrentColumn.UseVisualStyleBackColor = True
        '
        'RadioButtonCurrentCell
        '
        Me.RadioButtonCurrentCell.AutoSize = True
        Me.RadioButtonCurrentCell.Checked = True
        Me.RadioButtonCurrentCell.Location = New System.Drawing.Point(17, 19)
        Me.RadioButtonCurrentCell.Name = "RadioButtonCurrentCell"
        Me.RadioButtonCurrentCell.Size = New System.Drawing.Size(79, 17)
        Me.RadioButtonCurrentCell.TabIndex = 0
        Me.RadioButtonCurrentCell.TabStop = True
        Me.RadioButtonCurrentCell.Text = "Current Cell"
        Me.RadioButtonCurrentCell.UseVisualStyleBackColor = True
        '
        'TextBoxValue
        '
        Me.TextBoxValue.Location = New System.Drawing.Point(62, 12)
        Me.TextBoxValue.MaxLength = 100
        Me.TextBoxValue.Name = "TextBoxValue"
        Me.TextBoxValue.Size = New System.Drawing.Size(767, 20)
        Me.TextBoxValue.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Value"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.ReportName, Me.HeaderLineDataGridViewTextBoxColumn, Me.DateLineDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.DtReportOptionsBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(878, 293)
        Me.DataGridView1.TabIndex = 8
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "ID"
        Me.Column1.HeaderText = "ID"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Visible = False
        '
        'ReportName
        '
        Me.ReportName.DataPropertyName = "ReportName"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.LightGray
        Me.ReportName.DefaultCellStyle = DataGridViewCellStyle2
        Me.ReportName.HeaderText = "Report Name"
        Me.ReportName.MaxInputLength = 100
        Me.ReportName.Name = "ReportName"
        Me.ReportName.ReadOnly = True
        Me.ReportName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ReportName.Width = 200
        '
        'HeaderLineDataGridViewTextBoxColumn
        '
        Me.HeaderLineDataGridViewTextBoxColumn.DataPropertyName = "HeaderLine"
        Me.HeaderLineDataGridViewTextBoxColumn.HeaderText = "Header Line"
        Me.HeaderLineDataGridViewTextBoxColumn.MaxInputLength = 100
        Me.HeaderLineDataGridViewTextBoxColumn.Name = "HeaderLineDataGridViewTextBoxColumn"
        Me.HeaderLineDataGridViewTextBoxColumn.ReadOnly = True
        Me.HeaderLineDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.HeaderLineDataGridViewTextBoxColumn.Width = 300
        '
        'DateLineDataGridViewTextBoxColumn
        '
        Me.DateLineDataGridViewTextBoxColumn.DataPropertyName = "DateLine"
        Me.DateLineDataGridViewTextBoxColumn.HeaderText = "Date Line"
        Me.DateLineDataGridViewTextBoxColumn.MaxInputLength = 100
        Me.DateLineDataGridViewTextBoxColumn.Name = "DateLineDataGridViewTextBoxColumn"
        Me.DateLineDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateLineDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DateLineDataGridViewTextBoxColumn.Width = 300
        '
        'DtReportOptionsBindingSource
        '
        Me.DtReportOptionsBindingSource.DataMember = "dtReportOptions"
        Me.DtReportOptionsBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmReportOptions
        '
        Me.AcceptButton = Me.ButtonApply
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonDone
        Me.ClientSize = New System.Drawing.Size(878, 450)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmReportOptions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bookkeeping Report Options"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtReportOptionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonCurrentColumn As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonCurrentCell As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxValue As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonDone As System.Windows.Forms.Button
    Friend WithEvents ButtonApply As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ReportIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DtReportOptionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As TAcctAnalyzer.DataSet1
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReportName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HeaderLineDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateLineDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonRun As System.Windows.Forms.Button
    Friend WithEvents ButtonHelp As System.Windows.Forms.Button
    Friend WithEvents RadioButtonDefaultDate As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonDefaults As System.Windows.Forms.Button
End Class
