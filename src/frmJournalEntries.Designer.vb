<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJournalEntries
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJournalEntries))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEditHeader = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEditDetails = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewFilterCondenseTop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewSep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuViewFilterCondenseBottom = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActions = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPostToGeneralLedger = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReports = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReportsJournalEntry = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTools = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToolsRecalculate = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToolsFootEntryOnly = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpTopic = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.NumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._DateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExplanationColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Postable = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet11 = New TAcctAnalyzer.DataSet1()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.EntryNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EntryDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExplanationDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DebitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreditDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActiveDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.BindingSourceEntries = New System.Windows.Forms.BindingSource(Me.components)
        Me.LabelInstructions = New System.Windows.Forms.Label()
        Me.ButtonShowDetails = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabelEditMode = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelCalculate = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelTlDR = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelTlCR = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelNetDRCR = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelPosting = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonEditHeaderGrid = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonEditBottomGrid = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonFilterCondenseTopGrid = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonPostToGL = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonHelp = New System.Windows.Forms.ToolStripButton()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSourceEntries, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuEdit, Me.mnuView, Me.mnuActions, Me.mnuReports, Me.mnuTools, Me.mnuHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(923, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(37, 20)
        Me.mnuFile.Text = "&File"
        '
        'mnuFileExit
        '
        Me.mnuFileExit.Name = "mnuFileExit"
        Me.mnuFileExit.Size = New System.Drawing.Size(92, 22)
        Me.mnuFileExit.Text = "E&xit"
        '
        'mnuEdit
        '
        Me.mnuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuEditHeader, Me.mnuEditDetails})
        Me.mnuEdit.Name = "mnuEdit"
        Me.mnuEdit.Size = New System.Drawing.Size(39, 20)
        Me.mnuEdit.Text = "&Edit"
        '
        'mnuEditHeader
        '
        Me.mnuEditHeader.Name = "mnuEditHeader"
        Me.mnuEditHeader.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.mnuEditHeader.Size = New System.Drawing.Size(227, 22)
        Me.mnuEditHeader.Text = "&Header (Top Grid)"
        '
        'mnuEditDetails
        '
        Me.mnuEditDetails.Name = "mnuEditDetails"
        Me.mnuEditDetails.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.mnuEditDetails.Size = New System.Drawing.Size(227, 22)
        Me.mnuEditDetails.Text = "&Details (Bottom Grid)"
        '
        'mnuView
        '
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuViewFilterCondenseTop, Me.mnuViewSep1, Me.mnuViewFilterCondenseBottom})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Size = New System.Drawing.Size(44, 20)
        Me.mnuView.Text = "&View"
        '
        'mnuViewFilterCondenseTop
        '
        Me.mnuViewFilterCondenseTop.Name = "mnuViewFilterCondenseTop"
        Me.mnuViewFilterCondenseTop.Size = New System.Drawing.Size(246, 22)
        Me.mnuViewFilterCondenseTop.Text = "Filter to Condense (&Top Grid)"
        '
        'mnuViewSep1
        '
        Me.mnuViewSep1.Name = "mnuViewSep1"
        Me.mnuViewSep1.Size = New System.Drawing.Size(243, 6)
        Me.mnuViewSep1.Visible = False
        '
        'mnuViewFilterCondenseBottom
        '
        Me.mnuViewFilterCondenseBottom.Name = "mnuViewFilterCondenseBottom"
        Me.mnuViewFilterCondenseBottom.Size = New System.Drawing.Size(246, 22)
        Me.mnuViewFilterCondenseBottom.Text = "Filter to Condense (&Bottom Grid)"
        Me.mnuViewFilterCondenseBottom.Visible = False
        '
        'mnuActions
        '
        Me.mnuActions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPostToGeneralLedger})
        Me.mnuActions.Name = "mnuActions"
        Me.mnuActions.Size = New System.Drawing.Size(59, 20)
        Me.mnuActions.Text = "&Actions"
        '
        'mnuPostToGeneralLedger
        '
        Me.mnuPostToGeneralLedger.Name = "mnuPostToGeneralLedger"
        Me.mnuPostToGeneralLedger.Size = New System.Drawing.Size(193, 22)
        Me.mnuPostToGeneralLedger.Text = "&Post to General Ledger"
        '
        'mnuReports
        '
        Me.mnuReports.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuReportsJournalEntry})
        Me.mnuReports.Name = "mnuReports"
        Me.mnuReports.Size = New System.Drawing.Size(59, 20)
        Me.mnuReports.Text = "&Reports"
        '
        'mnuReportsJournalEntry
        '
        Me.mnuReportsJournalEntry.Name = "mnuReportsJournalEntry"
        Me.mnuReportsJournalEntry.Size = New System.Drawing.Size(207, 22)
        Me.mnuReportsJournalEntry.Text = "T-Accounts &Journal Entry"
        '
        'mnuTools
        '
        Me.mnuTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuToolsRecalculate, Me.mnuToolsFootEntryOnly})
        Me.mnuTools.Name = "mnuTools"
        Me.mnuTools.Size = New System.Drawing.Size(48, 20)
        Me.mnuTools.Text = "&Tools"
        '
        'mnuToolsRecalculate
        '
        Me.mnuToolsRecalculate.Name = "mnuToolsRecalculate"
        Me.mnuToolsRecalculate.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.mnuToolsRecalculate.Size = New System.Drawing.Size(175, 22)
        Me.mnuToolsRecalculate.Text = "&Calculate"
        '
        'mnuToolsFootEntryOnly
        '
        Me.mnuToolsFootEntryOnly.Name = "mnuToolsFootEntryOnly"
        Me.mnuToolsFootEntryOnly.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.mnuToolsFootEntryOnly.Size = New System.Drawing.Size(175, 22)
        Me.mnuToolsFootEntryOnly.Text = "&Foot Entry Only"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelpTopic})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(44, 20)
        Me.mnuHelp.Text = "&Help"
        '
        'mnuHelpTopic
        '
        Me.mnuHelpTopic.Name = "mnuHelpTopic"
        Me.mnuHelpTopic.Size = New System.Drawing.Size(104, 22)
        Me.mnuHelpTopic.Text = "&Topic"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 49)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.DataGridView1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.LabelInstructions)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ButtonShowDetails)
        Me.SplitContainer1.Size = New System.Drawing.Size(923, 447)
        Me.SplitContainer1.SplitterDistance = 188
        Me.SplitContainer1.TabIndex = 2
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumberDataGridViewTextBoxColumn, Me._DateColumn, Me.ExplanationColumn, Me.Postable})
        Me.DataGridView1.DataSource = Me.BindingSource1
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Enabled = False
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(923, 188)
        Me.DataGridView1.TabIndex = 3
        '
        'NumberDataGridViewTextBoxColumn
        '
        Me.NumberDataGridViewTextBoxColumn.DataPropertyName = "Number"
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightGray
        Me.NumberDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.NumberDataGridViewTextBoxColumn.HeaderText = "Number"
        Me.NumberDataGridViewTextBoxColumn.Name = "NumberDataGridViewTextBoxColumn"
        Me.NumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.NumberDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '_DateColumn
        '
        Me._DateColumn.DataPropertyName = "_Date"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.NullValue = Nothing
        Me._DateColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me._DateColumn.HeaderText = "Date"
        Me._DateColumn.Name = "_DateColumn"
        Me._DateColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ExplanationColumn
        '
        Me.ExplanationColumn.DataPropertyName = "Explanation"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        Me.ExplanationColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.ExplanationColumn.HeaderText = "Explanation"
        Me.ExplanationColumn.MaxInputLength = 50
        Me.ExplanationColumn.Name = "ExplanationColumn"
        Me.ExplanationColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ExplanationColumn.Width = 400
        '
        'Postable
        '
        Me.Postable.DataPropertyName = "Postable"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.LightGray
        DataGridViewCellStyle4.NullValue = False
        Me.Postable.DefaultCellStyle = DataGridViewCellStyle4
        Me.Postable.HeaderText = "Postable"
        Me.Postable.Name = "Postable"
        Me.Postable.ReadOnly = True
        '
        'BindingSource1
        '
        Me.BindingSource1.AllowNew = False
        Me.BindingSource1.DataMember = "dtJournalHeader"
        Me.BindingSource1.DataSource = Me.DataSet11
        '
        'DataSet11
        '
        Me.DataSet11.DataSetName = "DataSet1"
        Me.DataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EntryNumberDataGridViewTextBoxColumn, Me.EntryDateDataGridViewTextBoxColumn, Me.ExplanationDataGridViewTextBoxColumn1, Me.AccountNumberDataGridViewTextBoxColumn, Me.AccountNameDataGridViewTextBoxColumn, Me.AccountTypeDataGridViewTextBoxColumn, Me.DebitDataGridViewTextBoxColumn, Me.CreditDataGridViewTextBoxColumn, Me.ValueDataGridViewTextBoxColumn, Me.ActiveDataGridViewCheckBoxColumn})
        Me.DataGridView2.DataSource = Me.BindingSourceEntries
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(923, 255)
        Me.DataGridView2.TabIndex = 0
        Me.DataGridView2.Visible = False
        '
        'EntryNumberDataGridViewTextBoxColumn
        '
        Me.EntryNumberDataGridViewTextBoxColumn.DataPropertyName = "EntryNumber"
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.LightGray
        Me.EntryNumberDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.EntryNumberDataGridViewTextBoxColumn.HeaderText = "Entry Number"
        Me.EntryNumberDataGridViewTextBoxColumn.Name = "EntryNumberDataGridViewTextBoxColumn"
        Me.EntryNumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.EntryNumberDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EntryNumberDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'EntryDateDataGridViewTextBoxColumn
        '
        Me.EntryDateDataGridViewTextBoxColumn.DataPropertyName = "EntryDate"
        Me.EntryDateDataGridViewTextBoxColumn.HeaderText = "Entry Date"
        Me.EntryDateDataGridViewTextBoxColumn.Name = "EntryDateDataGridViewTextBoxColumn"
        Me.EntryDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.EntryDateDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.EntryDateDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.EntryDateDataGridViewTextBoxColumn.Visible = False
        '
        'ExplanationDataGridViewTextBoxColumn1
        '
        Me.ExplanationDataGridViewTextBoxColumn1.DataPropertyName = "Explanation"
        Me.ExplanationDataGridViewTextBoxColumn1.HeaderText = "Explanation"
        Me.ExplanationDataGridViewTextBoxColumn1.Name = "ExplanationDataGridViewTextBoxColumn1"
        Me.ExplanationDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ExplanationDataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ExplanationDataGridViewTextBoxColumn1.Visible = False
        '
        'AccountNumberDataGridViewTextBoxColumn
        '
        Me.AccountNumberDataGridViewTextBoxColumn.DataPropertyName = "AccountNumber"
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.LightGray
        Me.AccountNumberDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.AccountNumberDataGridViewTextBoxColumn.HeaderText = "Account Number"
        Me.AccountNumberDataGridViewTextBoxColumn.Name = "AccountNumberDataGridViewTextBoxColumn"
        Me.AccountNumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.AccountNumberDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'AccountNameDataGridViewTextBoxColumn
        '
        Me.AccountNameDataGridViewTextBoxColumn.DataPropertyName = "AccountName"
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.LightGray
        Me.AccountNameDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.AccountNameDataGridViewTextBoxColumn.HeaderText = "Account Name"
        Me.AccountNameDataGridViewTextBoxColumn.Name = "AccountNameDataGridViewTextBoxColumn"
        Me.AccountNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.AccountNameDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.AccountNameDataGridViewTextBoxColumn.Width = 300
        '
        'AccountTypeDataGridViewTextBoxColumn
        '
        Me.AccountTypeDataGridViewTextBoxColumn.DataPropertyName = "AccountType"
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.LightGray
        Me.AccountTypeDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.AccountTypeDataGridViewTextBoxColumn.HeaderText = "Account Type"
        Me.AccountTypeDataGridViewTextBoxColumn.Name = "AccountTypeDataGridViewTextBoxColumn"
        Me.AccountTypeDataGridViewTextBoxColumn.ReadOnly = True
        Me.AccountTypeDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DebitDataGridViewTextBoxColumn
        '
        Me.DebitDataGridViewTextBoxColumn.DataPropertyName = "Debit"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DebitDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.DebitDataGridViewTextBoxColumn.HeaderText = "Debit"
        Me.DebitDataGridViewTextBoxColumn.Name = "DebitDataGridViewTextBoxColumn"
        Me.DebitDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'CreditDataGridViewTextBoxColumn
        '
        Me.CreditDataGridViewTextBoxColumn.DataPropertyName = "Credit"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.CreditDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.CreditDataGridViewTextBoxColumn.HeaderText = "Credit"
        Me.CreditDataGridViewTextBoxColumn.Name = "CreditDataGridViewTextBoxColumn"
        Me.CreditDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ValueDataGridViewTextBoxColumn
        '
        Me.ValueDataGridViewTextBoxColumn.DataPropertyName = "Value"
        Me.ValueDataGridViewTextBoxColumn.HeaderText = "Value"
        Me.ValueDataGridViewTextBoxColumn.Name = "ValueDataGridViewTextBoxColumn"
        Me.ValueDataGridViewTextBoxColumn.ReadOnly = True
        Me.ValueDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ValueDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ValueDataGridViewTextBoxColumn.Visible = False
        '
        'ActiveDataGridViewCheckBoxColumn
        '
        Me.ActiveDataGridViewCheckBoxColumn.DataPropertyName = "Active"
        Me.ActiveDataGridViewCheckBoxColumn.HeaderText = "Active"
        Me.ActiveDataGridViewCheckBoxColumn.Name = "ActiveDataGridViewCheckBoxColumn"
        Me.ActiveDataGridViewCheckBoxColumn.ReadOnly = True
        Me.ActiveDataGridViewCheckBoxColumn.Visible = False
        '
        'BindingSourceEntries
        '
        Me.BindingSourceEntries.DataMember = "dtEntries"
        Me.BindingSourceEntries.DataSource = Me.DataSet11
        '
        'LabelInstructions
        '
        Me.LabelInstructions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelInstructions.Location = New System.Drawing.Point(12, 10)
        Me.LabelInstructions.Name = "LabelInstructions"
        Me.LabelInstructions.Size = New System.Drawing.Size(634, 86)
        Me.LabelInstructions.TabIndex = 1
        Me.LabelInstructions.Text = resources.GetString("LabelInstructions.Text")
        '
        'ButtonShowDetails
        '
        Me.ButtonShowDetails.Enabled = False
        Me.ButtonShowDetails.Location = New System.Drawing.Point(165, 99)
        Me.ButtonShowDetails.Name = "ButtonShowDetails"
        Me.ButtonShowDetails.Size = New System.Drawing.Size(286, 23)
        Me.ButtonShowDetails.TabIndex = 2
        Me.ButtonShowDetails.Text = "Show Details for the selected record in the Top Grid"
        Me.ButtonShowDetails.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabelEditMode, Me.ToolStripStatusLabelCalculate, Me.ToolStripProgressBar1, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabelTlDR, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabelTlCR, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabelNetDRCR, Me.ToolStripStatusLabelPosting})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 496)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(923, 24)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabelEditMode
        '
        Me.ToolStripStatusLabelEditMode.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabelEditMode.Name = "ToolStripStatusLabelEditMode"
        Me.ToolStripStatusLabelEditMode.Size = New System.Drawing.Size(109, 19)
        Me.ToolStripStatusLabelEditMode.Text = "Edit Mode: Header"
        '
        'ToolStripStatusLabelCalculate
        '
        Me.ToolStripStatusLabelCalculate.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabelCalculate.Name = "ToolStripStatusLabelCalculate"
        Me.ToolStripStatusLabelCalculate.Size = New System.Drawing.Size(103, 19)
        Me.ToolStripStatusLabelCalculate.Text = "Manual Calculate"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 18)
        Me.ToolStripProgressBar1.Visible = False
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(70, 19)
        Me.ToolStripStatusLabel1.Text = "Total Debits"
        '
        'ToolStripStatusLabelTlDR
        '
        Me.ToolStripStatusLabelTlDR.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabelTlDR.Name = "ToolStripStatusLabelTlDR"
        Me.ToolStripStatusLabelTlDR.Size = New System.Drawing.Size(32, 19)
        Me.ToolStripStatusLabelTlDR.Text = "0.00"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(74, 19)
        Me.ToolStripStatusLabel2.Text = "Total Credits"
        '
        'ToolStripStatusLabelTlCR
        '
        Me.ToolStripStatusLabelTlCR.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabelTlCR.Name = "ToolStripStatusLabelTlCR"
        Me.ToolStripStatusLabelTlCR.Size = New System.Drawing.Size(32, 19)
        Me.ToolStripStatusLabelTlCR.Text = "0.00"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(117, 19)
        Me.ToolStripStatusLabel3.Text = "Net Debits+/Credits-"
        '
        'ToolStripStatusLabelNetDRCR
        '
        Me.ToolStripStatusLabelNetDRCR.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabelNetDRCR.Name = "ToolStripStatusLabelNetDRCR"
        Me.ToolStripStatusLabelNetDRCR.Size = New System.Drawing.Size(32, 19)
        Me.ToolStripStatusLabelNetDRCR.Text = "0.00"
        '
        'ToolStripStatusLabelPosting
        '
        Me.ToolStripStatusLabelPosting.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabelPosting.Name = "ToolStripStatusLabelPosting"
        Me.ToolStripStatusLabelPosting.Size = New System.Drawing.Size(63, 19)
        Me.ToolStripStatusLabelPosting.Text = "Posting ..."
        Me.ToolStripStatusLabelPosting.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonEditHeaderGrid, Me.ToolStripButtonEditBottomGrid, Me.ToolStripSeparator1, Me.ToolStripButtonFilterCondenseTopGrid, Me.ToolStripSeparator2, Me.ToolStripButtonPostToGL, Me.ToolStripSeparator3, Me.ToolStripButtonHelp})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(923, 25)
        Me.ToolStrip1.TabIndex = 4
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonEditHeaderGrid
        '
        Me.ToolStripButtonEditHeaderGrid.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonEditHeaderGrid.Image = CType(resources.GetObject("ToolStripButtonEditHeaderGrid.Image"), System.Drawing.Image)
        Me.ToolStripButtonEditHeaderGrid.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonEditHeaderGrid.Name = "ToolStripButtonEditHeaderGrid"
        Me.ToolStripButtonEditHeaderGrid.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonEditHeaderGrid.Text = "Edit Header (Top Grid)"
        '
        'ToolStripButtonEditBottomGrid
        '
        Me.ToolStripButtonEditBottomGrid.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonEditBottomGrid.Image = CType(resources.GetObject("ToolStripButtonEditBottomGrid.Image"), System.Drawing.Image)
        Me.ToolStripButtonEditBottomGrid.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonEditBottomGrid.Name = "ToolStripButtonEditBottomGrid"
        Me.ToolStripButtonEditBottomGrid.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonEditBottomGrid.Text = "Edit Details (Bottom Grid)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonFilterCondenseTopGrid
        '
        Me.ToolStripButtonFilterCondenseTopGrid.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonFilterCondenseTopGrid.Image = CType(resources.GetObject("ToolStripButtonFilterCondenseTopGrid.Image"), System.Drawing.Image)
        Me.ToolStripButtonFilterCondenseTopGrid.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonFilterCondenseTopGrid.Name = "ToolStripButtonFilterCondenseTopGrid"
        Me.ToolStripButtonFilterCondenseTopGrid.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonFilterCondenseTopGrid.Text = "Filter to Condense (Top Grid)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonPostToGL
        '
        Me.ToolStripButtonPostToGL.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonPostToGL.Image = CType(resources.GetObject("ToolStripButtonPostToGL.Image"), System.Drawing.Image)
        Me.ToolStripButtonPostToGL.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonPostToGL.Name = "ToolStripButtonPostToGL"
        Me.ToolStripButtonPostToGL.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonPostToGL.Text = "Post to General Ledger"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonHelp
        '
        Me.ToolStripButtonHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonHelp.Image = CType(resources.GetObject("ToolStripButtonHelp.Image"), System.Drawing.Image)
        Me.ToolStripButtonHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonHelp.Name = "ToolStripButtonHelp"
        Me.ToolStripButtonHelp.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonHelp.Text = "Help"
        '
        'frmJournalEntries
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(923, 520)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmJournalEntries"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "General Journal Entries"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSourceEntries, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataSet11 As TAcctAnalyzer.DataSet1
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents BindingSourceEntries As System.Windows.Forms.BindingSource
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelTlDR As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelTlCR As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelNetDRCR As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents mnuTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsRecalculate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabelCalculate As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents mnuToolsFootEntryOnly As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditHeader As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditDetails As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabelEditMode As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents mnuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewFilterCondenseBottom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewFilterCondenseTop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewSep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LabelInstructions As System.Windows.Forms.Label
    Friend WithEvents ButtonShowDetails As System.Windows.Forms.Button
    Friend WithEvents mnuReports As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReportsJournalEntry As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPostToGeneralLedger As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabelPosting As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripButtonEditHeaderGrid As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonEditBottomGrid As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonFilterCondenseTopGrid As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonPostToGL As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpTopic As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents EntryNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntryDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExplanationDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DebitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreditDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActiveDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents NumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _DateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExplanationColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Postable As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
