<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPostedJournalEntries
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPostedJournalEntries))
        Me.DataSet11 = New TAcctAnalyzer.DataSet1
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EntryNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EntryDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ExplanationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AccountNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AccountNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AccountTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ExternalLinkID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DebitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CreditDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ValueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ActiveDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFileExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuViewAllEntries = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuViewSep1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuViewGeneralJournal = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuViewGeneralLedger = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuViewSep2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuViewFilterByNumber = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuReports = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuReportsJournal = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuReportsSep1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuReportsLedgerSummary = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuReportsLedgerRunningBalance = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuReportsSep2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuReportsTrialBalance = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuReportsSep3 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuReportsBalanceSheet = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuReportsIncomeStatement = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuReportsSep4 = New System.Windows.Forms.ToolStripSeparator
        Me.UnformattedRawDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuReportsSep5 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuReportsOptions = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelpTopic = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButtonViewAllEntries = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonViewGeneralJournal = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButtonViewGeneralLedger = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonFilterByNumber = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButtonHelp = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar
        Me.ToolStripStatusLabelView = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelFilter = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelDebits = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelDebitsAmount = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelCredits = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelCreditsAmount = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelOpenBalDR = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelOpenBalDRAmount = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelOpenBalCR = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelOpenBalCRAmount = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelCloseBalDR = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelCloseBalDRAmount = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelCloseBalCR = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelCloseBalCRAmount = New System.Windows.Forms.ToolStripStatusLabel
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataSet11
        '
        Me.DataSet11.DataSetName = "DataSet1"
        Me.DataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.EntryNumberDataGridViewTextBoxColumn, Me.EntryDateDataGridViewTextBoxColumn, Me.ExplanationDataGridViewTextBoxColumn, Me.AccountNumberDataGridViewTextBoxColumn, Me.AccountNameDataGridViewTextBoxColumn, Me.AccountTypeDataGridViewTextBoxColumn, Me.ExternalLinkID, Me.DebitDataGridViewTextBoxColumn, Me.CreditDataGridViewTextBoxColumn, Me.ValueDataGridViewTextBoxColumn, Me.ActiveDataGridViewCheckBoxColumn})
        Me.DataGridView1.DataSource = Me.BindingSource1
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 49)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(1599, 377)
        Me.DataGridView1.TabIndex = 0
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.IDDataGridViewTextBoxColumn.Visible = False
        '
        'EntryNumberDataGridViewTextBoxColumn
        '
        Me.EntryNumberDataGridViewTextBoxColumn.DataPropertyName = "EntryNumber"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.EntryNumberDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.EntryNumberDataGridViewTextBoxColumn.HeaderText = "Entry Number"
        Me.EntryNumberDataGridViewTextBoxColumn.Name = "EntryNumberDataGridViewTextBoxColumn"
        Me.EntryNumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.EntryNumberDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'EntryDateDataGridViewTextBoxColumn
        '
        Me.EntryDateDataGridViewTextBoxColumn.DataPropertyName = "EntryDate"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "d"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.EntryDateDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.EntryDateDataGridViewTextBoxColumn.HeaderText = "Entry Date"
        Me.EntryDateDataGridViewTextBoxColumn.Name = "EntryDateDataGridViewTextBoxColumn"
        Me.EntryDateDataGridViewTextBoxColumn.ReadOnly = True
        Me.EntryDateDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ExplanationDataGridViewTextBoxColumn
        '
        Me.ExplanationDataGridViewTextBoxColumn.DataPropertyName = "Explanation"
        Me.ExplanationDataGridViewTextBoxColumn.HeaderText = "Explanation"
        Me.ExplanationDataGridViewTextBoxColumn.Name = "ExplanationDataGridViewTextBoxColumn"
        Me.ExplanationDataGridViewTextBoxColumn.ReadOnly = True
        Me.ExplanationDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ExplanationDataGridViewTextBoxColumn.Width = 400
        '
        'AccountNumberDataGridViewTextBoxColumn
        '
        Me.AccountNumberDataGridViewTextBoxColumn.DataPropertyName = "AccountNumber"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.AccountNumberDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.AccountNumberDataGridViewTextBoxColumn.HeaderText = "Account Number"
        Me.AccountNumberDataGridViewTextBoxColumn.Name = "AccountNumberDataGridViewTextBoxColumn"
        Me.AccountNumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.AccountNumberDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'AccountNameDataGridViewTextBoxColumn
        '
        Me.AccountNameDataGridViewTextBoxColumn.DataPropertyName = "AccountName"
        Me.AccountNameDataGridViewTextBoxColumn.HeaderText = "Account Name"
        Me.AccountNameDataGridViewTextBoxColumn.Name = "AccountNameDataGridViewTextBoxColumn"
        Me.AccountNameDataGridViewTextBoxColumn.ReadOnly = True
        Me.AccountNameDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.AccountNameDataGridViewTextBoxColumn.Width = 400
        '
        'AccountTypeDataGridViewTextBoxColumn
        '
        Me.AccountTypeDataGridViewTextBoxColumn.DataPropertyName = "AccountType"
        Me.AccountTypeDataGridViewTextBoxColumn.HeaderText = "Account Type"
        Me.AccountTypeDataGridViewTextBoxColumn.Name = "AccountTypeDataGridViewTextBoxColumn"
        Me.AccountTypeDataGridViewTextBoxColumn.ReadOnly = True
        Me.AccountTypeDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ExternalLinkID
        '
        Me.ExternalLinkID.DataPropertyName = "ExternalLinkID"
        Me.ExternalLinkID.HeaderText = "External Link ID"
        Me.ExternalLinkID.MaxInputLength = 20
        Me.ExternalLinkID.Name = "ExternalLinkID"
        Me.ExternalLinkID.ReadOnly = True
        Me.ExternalLinkID.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ExternalLinkID.Width = 150
        '
        'DebitDataGridViewTextBoxColumn
        '
        Me.DebitDataGridViewTextBoxColumn.DataPropertyName = "Debit"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        Me.DebitDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.DebitDataGridViewTextBoxColumn.HeaderText = "Debit"
        Me.DebitDataGridViewTextBoxColumn.Name = "DebitDataGridViewTextBoxColumn"
        Me.DebitDataGridViewTextBoxColumn.ReadOnly = True
        Me.DebitDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'CreditDataGridViewTextBoxColumn
        '
        Me.CreditDataGridViewTextBoxColumn.DataPropertyName = "Credit"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        Me.CreditDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.CreditDataGridViewTextBoxColumn.HeaderText = "Credit"
        Me.CreditDataGridViewTextBoxColumn.Name = "CreditDataGridViewTextBoxColumn"
        Me.CreditDataGridViewTextBoxColumn.ReadOnly = True
        Me.CreditDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ValueDataGridViewTextBoxColumn
        '
        Me.ValueDataGridViewTextBoxColumn.DataPropertyName = "Value"
        Me.ValueDataGridViewTextBoxColumn.HeaderText = "Value"
        Me.ValueDataGridViewTextBoxColumn.Name = "ValueDataGridViewTextBoxColumn"
        Me.ValueDataGridViewTextBoxColumn.ReadOnly = True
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
        'BindingSource1
        '
        Me.BindingSource1.AllowNew = False
        Me.BindingSource1.DataMember = "dtEntries_Posted"
        Me.BindingSource1.DataSource = Me.DataSet11
        Me.BindingSource1.Filter = ""
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuView, Me.mnuReports, Me.mnuHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1599, 24)
        Me.MenuStrip1.TabIndex = 1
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
        'mnuView
        '
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuViewAllEntries, Me.mnuViewSep1, Me.mnuViewGeneralJournal, Me.mnuViewGeneralLedger, Me.mnuViewSep2, Me.mnuViewFilterByNumber})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Size = New System.Drawing.Size(44, 20)
        Me.mnuView.Text = "&View"
        '
        'mnuViewAllEntries
        '
        Me.mnuViewAllEntries.Name = "mnuViewAllEntries"
        Me.mnuViewAllEntries.Size = New System.Drawing.Size(163, 22)
        Me.mnuViewAllEntries.Text = "&All Entries"
        '
        'mnuViewSep1
        '
        Me.mnuViewSep1.Name = "mnuViewSep1"
        Me.mnuViewSep1.Size = New System.Drawing.Size(160, 6)
        '
        'mnuViewGeneralJournal
        '
        Me.mnuViewGeneralJournal.Name = "mnuViewGeneralJournal"
        Me.mnuViewGeneralJournal.Size = New System.Drawing.Size(163, 22)
        Me.mnuViewGeneralJournal.Text = "General &Journal"
        '
        'mnuViewGeneralLedger
        '
        Me.mnuViewGeneralLedger.Name = "mnuViewGeneralLedger"
        Me.mnuViewGeneralLedger.Size = New System.Drawing.Size(163, 22)
        Me.mnuViewGeneralLedger.Text = "General &Ledger"
        '
        'mnuViewSep2
        '
        Me.mnuViewSep2.Name = "mnuViewSep2"
        Me.mnuViewSep2.Size = New System.Drawing.Size(160, 6)
        '
        'mnuViewFilterByNumber
        '
        Me.mnuViewFilterByNumber.Name = "mnuViewFilterByNumber"
        Me.mnuViewFilterByNumber.Size = New System.Drawing.Size(163, 22)
        Me.mnuViewFilterByNumber.Text = "&Filter by Number"
        '
        'mnuReports
        '
        Me.mnuReports.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuReportsJournal, Me.mnuReportsSep1, Me.mnuReportsLedgerSummary, Me.mnuReportsLedgerRunningBalance, Me.mnuReportsSep2, Me.mnuReportsTrialBalance, Me.mnuReportsSep3, Me.mnuReportsBalanceSheet, Me.mnuReportsIncomeStatement, Me.mnuReportsSep4, Me.UnformattedRawDataToolStripMenuItem, Me.mnuReportsSep5, Me.mnuReportsOptions})
        Me.mnuReports.Name = "mnuReports"
        Me.mnuReports.Size = New System.Drawing.Size(59, 20)
        Me.mnuReports.Text = "&Reports"
        '
        'mnuReportsJournal
        '
        Me.mnuReportsJournal.Name = "mnuReportsJournal"
        Me.mnuReportsJournal.Size = New System.Drawing.Size(245, 22)
        Me.mnuReportsJournal.Text = "General &Journal"
        '
        'mnuReportsSep1
        '
        Me.mnuReportsSep1.Name = "mnuReportsSep1"
        Me.mnuReportsSep1.Size = New System.Drawing.Size(242, 6)
        '
        'mnuReportsLedgerSummary
        '
        Me.mnuReportsLedgerSummary.Name = "mnuReportsLedgerSummary"
        Me.mnuReportsLedgerSummary.Size = New System.Drawing.Size(245, 22)
        Me.mnuReportsLedgerSummary.Text = "General Ledger &Summary"
        '
        'mnuReportsLedgerRunningBalance
        '
        Me.mnuReportsLedgerRunningBalance.Name = "mnuReportsLedgerRunningBalance"
        Me.mnuReportsLedgerRunningBalance.Size = New System.Drawing.Size(245, 22)
        Me.mnuReportsLedgerRunningBalance.Text = "General Ledger &Running Balance"
        '
        'mnuReportsSep2
        '
        Me.mnuReportsSep2.Name = "mnuReportsSep2"
        Me.mnuReportsSep2.Size = New System.Drawing.Size(242, 6)
        '
        'mnuReportsTrialBalance
        '
        Me.mnuReportsTrialBalance.Name = "mnuReportsTrialBalance"
        Me.mnuReportsTrialBalance.Size = New System.Drawing.Size(245, 22)
        Me.mnuReportsTrialBalance.Text = "&Trial Balance"
        '
        'mnuReportsSep3
        '
        Me.mnuReportsSep3.Name = "mnuReportsSep3"
        Me.mnuReportsSep3.Size = New System.Drawing.Size(242, 6)
        '
        'mnuReportsBalanceSheet
        '
        Me.mnuReportsBalanceSheet.Name = "mnuReportsBalanceSheet"
        Me.mnuReportsBalanceSheet.Size = New System.Drawing.Size(245, 22)
        Me.mnuReportsBalanceSheet.Text = "&Balance Sheet"
        '
        'mnuReportsIncomeStatement
        '
        Me.mnuReportsIncomeStatement.Name = "mnuReportsIncomeStatement"
        Me.mnuReportsIncomeStatement.Size = New System.Drawing.Size(245, 22)
        Me.mnuReportsIncomeStatement.Text = "&Income Statement"
        '
        'mnuReportsSep4
        '
        Me.mnuReportsSep4.Name = "mnuReportsSep4"
        Me.mnuReportsSep4.Size = New System.Drawing.Size(242, 6)
        '
        'UnformattedRawDataToolStripMenuItem
        '
        Me.UnformattedRawDataToolStripMenuItem.Name = "UnformattedRawDataToolStripMenuItem"
        Me.UnformattedRawDataToolStripMenuItem.Size = New System.Drawing.Size(245, 22)
        Me.UnformattedRawDataToolStripMenuItem.Text = "Unformatted Raw Data"
        '
        'mnuReportsSep5
        '
        Me.mnuReportsSep5.Name = "mnuReportsSep5"
        Me.mnuReportsSep5.Size = New System.Drawing.Size(242, 6)
        '
        'mnuReportsOptions
        '
        Me.mnuReportsOptions.Name = "mnuReportsOptions"
        Me.mnuReportsOptions.Size = New System.Drawing.Size(245, 22)
        Me.mnuReportsOptions.Text = "&Options"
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
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonViewAllEntries, Me.ToolStripSeparator1, Me.ToolStripButtonViewGeneralJournal, Me.ToolStripButtonViewGeneralLedger, Me.ToolStripSeparator2, Me.ToolStripButtonFilterByNumber, Me.ToolStripSeparator3, Me.ToolStripButtonHelp})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1599, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonViewAllEntries
        '
        Me.ToolStripButtonViewAllEntries.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonViewAllEntries.Image = CType(resources.GetObject("ToolStripButtonViewAllEntries.Image"), System.Drawing.Image)
        Me.ToolStripButtonViewAllEntries.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonViewAllEntries.Name = "ToolStripButtonViewAllEntries"
        Me.ToolStripButtonViewAllEntries.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonViewAllEntries.Text = "View All Entries"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonViewGeneralJournal
        '
        Me.ToolStripButtonViewGeneralJournal.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonViewGeneralJournal.Image = CType(resources.GetObject("ToolStripButtonViewGeneralJournal.Image"), System.Drawing.Image)
        Me.ToolStripButtonViewGeneralJournal.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonViewGeneralJournal.Name = "ToolStripButtonViewGeneralJournal"
        Me.ToolStripButtonViewGeneralJournal.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonViewGeneralJournal.Text = "View General Journal"
        '
        'ToolStripButtonViewGeneralLedger
        '
        Me.ToolStripButtonViewGeneralLedger.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonViewGeneralLedger.Image = CType(resources.GetObject("ToolStripButtonViewGeneralLedger.Image"), System.Drawing.Image)
        Me.ToolStripButtonViewGeneralLedger.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonViewGeneralLedger.Name = "ToolStripButtonViewGeneralLedger"
        Me.ToolStripButtonViewGeneralLedger.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonViewGeneralLedger.Text = "View General Ledger"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonFilterByNumber
        '
        Me.ToolStripButtonFilterByNumber.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonFilterByNumber.Image = CType(resources.GetObject("ToolStripButtonFilterByNumber.Image"), System.Drawing.Image)
        Me.ToolStripButtonFilterByNumber.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonFilterByNumber.Name = "ToolStripButtonFilterByNumber"
        Me.ToolStripButtonFilterByNumber.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonFilterByNumber.Text = "Filter by Number"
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
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripProgressBar1, Me.ToolStripStatusLabelView, Me.ToolStripStatusLabelFilter, Me.ToolStripStatusLabelDebits, Me.ToolStripStatusLabelDebitsAmount, Me.ToolStripStatusLabelCredits, Me.ToolStripStatusLabelCreditsAmount, Me.ToolStripStatusLabelOpenBalDR, Me.ToolStripStatusLabelOpenBalDRAmount, Me.ToolStripStatusLabelOpenBalCR, Me.ToolStripStatusLabelOpenBalCRAmount, Me.ToolStripStatusLabelCloseBalDR, Me.ToolStripStatusLabelCloseBalDRAmount, Me.ToolStripStatusLabelCloseBalCR, Me.ToolStripStatusLabelCloseBalCRAmount})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 426)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1599, 24)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(43, 19)
        Me.ToolStripStatusLabel1.Text = "Ready"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 18)
        Me.ToolStripProgressBar1.Visible = False
        '
        'ToolStripStatusLabelView
        '
        Me.ToolStripStatusLabelView.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabelView.Name = "ToolStripStatusLabelView"
        Me.ToolStripStatusLabelView.Size = New System.Drawing.Size(94, 19)
        Me.ToolStripStatusLabelView.Text = "View: All Entries"
        '
        'ToolStripStatusLabelFilter
        '
        Me.ToolStripStatusLabelFilter.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabelFilter.Name = "ToolStripStatusLabelFilter"
        Me.ToolStripStatusLabelFilter.Size = New System.Drawing.Size(40, 19)
        Me.ToolStripStatusLabelFilter.Text = "Filter:"
        Me.ToolStripStatusLabelFilter.Visible = False
        '
        'ToolStripStatusLabelDebits
        '
        Me.ToolStripStatusLabelDebits.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabelDebits.Name = "ToolStripStatusLabelDebits"
        Me.ToolStripStatusLabelDebits.Size = New System.Drawing.Size(74, 19)
        Me.ToolStripStatusLabelDebits.Text = "Entry Debits"
        '
        'ToolStripStatusLabelDebitsAmount
        '
        Me.ToolStripStatusLabelDebitsAmount.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabelDebitsAmount.Name = "ToolStripStatusLabelDebitsAmount"
        Me.ToolStripStatusLabelDebitsAmount.Size = New System.Drawing.Size(32, 19)
        Me.ToolStripStatusLabelDebitsAmount.Text = "0.00"
        '
        'ToolStripStatusLabelCredits
        '
        Me.ToolStripStatusLabelCredits.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabelCredits.Name = "ToolStripStatusLabelCredits"
        Me.ToolStripStatusLabelCredits.Size = New System.Drawing.Size(78, 19)
        Me.ToolStripStatusLabelCredits.Text = "Entry Credits"
        '
        'ToolStripStatusLabelCreditsAmount
        '
        Me.ToolStripStatusLabelCreditsAmount.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabelCreditsAmount.Name = "ToolStripStatusLabelCreditsAmount"
        Me.ToolStripStatusLabelCreditsAmount.Size = New System.Drawing.Size(32, 19)
        Me.ToolStripStatusLabelCreditsAmount.Text = "0.00"
        '
        'ToolStripStatusLabelOpenBalDR
        '
        Me.ToolStripStatusLabelOpenBalDR.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabelOpenBalDR.Name = "ToolStripStatusLabelOpenBalDR"
        Me.ToolStripStatusLabelOpenBalDR.Size = New System.Drawing.Size(95, 19)
        Me.ToolStripStatusLabelOpenBalDR.Text = "Open Bal Debits"
        '
        'ToolStripStatusLabelOpenBalDRAmount
        '
        Me.ToolStripStatusLabelOpenBalDRAmount.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabelOpenBalDRAmount.Name = "ToolStripStatusLabelOpenBalDRAmount"
        Me.ToolStripStatusLabelOpenBalDRAmount.Size = New System.Drawing.Size(32, 19)
        Me.ToolStripStatusLabelOpenBalDRAmount.Text = "0.00"
        '
        'ToolStripStatusLabelOpenBalCR
        '
        Me.ToolStripStatusLabelOpenBalCR.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabelOpenBalCR.Name = "ToolStripStatusLabelOpenBalCR"
        Me.ToolStripStatusLabelOpenBalCR.Size = New System.Drawing.Size(99, 19)
        Me.ToolStripStatusLabelOpenBalCR.Text = "Open Bal Credits"
        '
        'ToolStripStatusLabelOpenBalCRAmount
        '
        Me.ToolStripStatusLabelOpenBalCRAmount.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabelOpenBalCRAmount.Name = "ToolStripStatusLabelOpenBalCRAmount"
        Me.ToolStripStatusLabelOpenBalCRAmount.Size = New System.Drawing.Size(32, 19)
        Me.ToolStripStatusLabelOpenBalCRAmount.Text = "0.00"
        '
        'ToolStripStatusLabelCloseBalDR
        '
        Me.ToolStripStatusLabelCloseBalDR.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabelCloseBalDR.Name = "ToolStripStatusLabelCloseBalDR"
        Me.ToolStripStatusLabelCloseBalDR.Size = New System.Drawing.Size(95, 19)
        Me.ToolStripStatusLabelCloseBalDR.Text = "Close Bal Debits"
        '
        'ToolStripStatusLabelCloseBalDRAmount
        '
        Me.ToolStripStatusLabelCloseBalDRAmount.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabelCloseBalDRAmount.Name = "ToolStripStatusLabelCloseBalDRAmount"
        Me.ToolStripStatusLabelCloseBalDRAmount.Size = New System.Drawing.Size(32, 19)
        Me.ToolStripStatusLabelCloseBalDRAmount.Text = "0.00"
        '
        'ToolStripStatusLabelCloseBalCR
        '
        Me.ToolStripStatusLabelCloseBalCR.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabelCloseBalCR.Name = "ToolStripStatusLabelCloseBalCR"
        Me.ToolStripStatusLabelCloseBalCR.Size = New System.Drawing.Size(99, 19)
        Me.ToolStripStatusLabelCloseBalCR.Text = "Close Bal Credits"
        '
        'ToolStripStatusLabelCloseBalCRAmount
        '
        Me.ToolStripStatusLabelCloseBalCRAmount.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabelCloseBalCRAmount.Name = "ToolStripStatusLabelCloseBalCRAmount"
        Me.ToolStripStatusLabelCloseBalCRAmount.Size = New System.Drawing.Size(32, 19)
        Me.ToolStripStatusLabelCloseBalCRAmount.Text = "0.00"
        '
        'frmPostedJournalEntries
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1599, 450)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmPostedJournalEntries"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bookkeeping - Posted General Journal Entries"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingSource1.Sort = "EntryNumber, ID"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSet11 As TAcctAnalyzer.DataSet1
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents mnuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReports As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReportsJournal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReportsLedgerSummary As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReportsTrialBalance As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReportsSep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuReportsBalanceSheet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReportsIncomeStatement As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabelDebits As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelDebitsAmount As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelCredits As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelCreditsAmount As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelOpenBalDR As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelOpenBalDRAmount As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelOpenBalCR As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelOpenBalCRAmount As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelCloseBalDR As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelCloseBalDRAmount As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelCloseBalCR As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabelCloseBalCRAmount As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents mnuViewGeneralJournal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewGeneralLedger As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewSep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuViewAllEntries As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabelView As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents mnuViewSep2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuViewFilterByNumber As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabelFilter As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpTopic As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButtonViewAllEntries As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonViewGeneralJournal As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButtonViewGeneralLedger As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonFilterByNumber As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuReportsSep2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuReportsOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntryNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntryDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExplanationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExternalLinkID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DebitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreditDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActiveDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents UnformattedRawDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReportsSep3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuReportsLedgerRunningBalance As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReportsSep4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuReportsSep5 As System.Windows.Forms.ToolStripSeparator
End Class
