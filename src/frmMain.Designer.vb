Partial Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFilesep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFileSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileSaveAs = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileSep2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFileClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileSep3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFileExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEditLedgerAccounts = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEditSep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEditJournalEntryDetails = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewAnalytical = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewShowAccountingEquation = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewSep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuViewFilterCondensed = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewSep2 = New System.Windows.Forms.ToolStripSeparator()
        Me.RefreshTAccountsDisplayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReports = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReportsTAccount = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTools = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToolsAutoCalculate = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToolsRecalculate = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToolsSep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuClearTAccountEntriesOnly = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToolsClear = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuBookkeeping = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuBookkeepingPostedJournalEntries = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpContents = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpIndex = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelpSep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuHelpRegistrion = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnusep2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuHelpAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuLicense = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuLicenseCreate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButtonFileNew = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonFileOpen = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonFileSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonFileClose = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonLedgerAccounts = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonJournalEntries = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonAnalyticalView = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonShowAccountingEquation = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonFilterCondense = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonRefreshTaccounts = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonBookkeepingPostedEntries = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButtonHelp = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabelAutoCalc = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabelFilePath = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.GroupBoxAcct9 = New System.Windows.Forms.GroupBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TxtAcct9_BalanceCr = New System.Windows.Forms.TextBox()
        Me.TxtAcct9_BalanceDr = New System.Windows.Forms.TextBox()
        Me.TxtAcct9_FootCR = New System.Windows.Forms.TextBox()
        Me.TxtAcct9_FootDr = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TxtAcct9_Type = New System.Windows.Forms.TextBox()
        Me.DataGridViewAcct9 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataViewEntriesAcct9 = New System.Data.DataView()
        Me.DataSet11 = New DataSet1()
        Me.TxtAcct9_Name = New System.Windows.Forms.TextBox()
        Me.GroupBoxAcct8 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TxtAcct8_BalanceCr = New System.Windows.Forms.TextBox()
        Me.TxtAcct8_BalanceDr = New System.Windows.Forms.TextBox()
        Me.TxtAcct8_FootCR = New System.Windows.Forms.TextBox()
        Me.TxtAcct8_FootDr = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TxtAcct8_Type = New System.Windows.Forms.TextBox()
        Me.DataGridViewAcct8 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataViewEntriesAcct8 = New System.Data.DataView()
        Me.TxtAcct8_Name = New System.Windows.Forms.TextBox()
        Me.GroupBoxAcct6 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TxtAcct6_BalanceCr = New System.Windows.Forms.TextBox()
        Me.TxtAcct6_BalanceDr = New System.Windows.Forms.TextBox()
        Me.TxtAcct6_FootCR = New System.Windows.Forms.TextBox()
        Me.TxtAcct6_FootDr = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TxtAcct6_Type = New System.Windows.Forms.TextBox()
        Me.DataGridViewAcct6 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataViewEntriesAcct6 = New System.Data.DataView()
        Me.TxtAcct6_Name = New System.Windows.Forms.TextBox()
        Me.GroupBoxAcct5 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TxtAcct5_BalanceCr = New System.Windows.Forms.TextBox()
        Me.TxtAcct5_BalanceDr = New System.Windows.Forms.TextBox()
        Me.TxtAcct5_FootCR = New System.Windows.Forms.TextBox()
        Me.TxtAcct5_FootDr = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TxtAcct5_Type = New System.Windows.Forms.TextBox()
        Me.DataGridViewAcct5 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataViewEntriesAcct5 = New System.Data.DataView()
        Me.TxtAcct5_Name = New System.Windows.Forms.TextBox()
        Me.GroupBoxAcct7 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TxtAcct7_BalanceCr = New System.Windows.Forms.TextBox()
        Me.TxtAcct7_BalanceDr = New System.Windows.Forms.TextBox()
        Me.TxtAcct7_FootCR = New System.Windows.Forms.TextBox()
        Me.TxtAcct7_FootDr = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TxtAcct7_Type = New System.Windows.Forms.TextBox()
        Me.DataGridViewAcct7 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataViewEntriesAcct7 = New System.Data.DataView()
        Me.TxtAcct7_Name = New System.Windows.Forms.TextBox()
        Me.GroupBoxAcct4 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TxtAcct4_BalanceCr = New System.Windows.Forms.TextBox()
        Me.TxtAcct4_BalanceDr = New System.Windows.Forms.TextBox()
        Me.TxtAcct4_FootCR = New System.Windows.Forms.TextBox()
        Me.TxtAcct4_FootDr = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TxtAcct4_Type = New System.Windows.Forms.TextBox()
        Me.DataGridViewAcct4 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataViewEntriesAcct4 = New System.Data.DataView()
        Me.TxtAcct4_Name = New System.Windows.Forms.TextBox()
        Me.GroupBoxAcct3 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtAcct3_BalanceCr = New System.Windows.Forms.TextBox()
        Me.TxtAcct3_BalanceDr = New System.Windows.Forms.TextBox()
        Me.TxtAcct3_FootCR = New System.Windows.Forms.TextBox()
        Me.TxtAcct3_FootDr = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtAcct3_Type = New System.Windows.Forms.TextBox()
        Me.DataGridViewAcct3 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataViewEntriesAcct3 = New System.Data.DataView()
        Me.TxtAcct3_Name = New System.Windows.Forms.TextBox()
        Me.GroupBoxAcct2 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtAcct2_BalanceCr = New System.Windows.Forms.TextBox()
        Me.TxtAcct2_BalanceDr = New System.Windows.Forms.TextBox()
        Me.TxtAcct2_FootCR = New System.Windows.Forms.TextBox()
        Me.TxtAcct2_FootDr = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtAcct2_Type = New System.Windows.Forms.TextBox()
        Me.DataGridViewAcct2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataViewEntriesAcct2 = New System.Data.DataView()
        Me.TxtAcct2_Name = New System.Windows.Forms.TextBox()
        Me.GroupBoxAcct1 = New System.Windows.Forms.GroupBox()
        Me.LblAcct1_Balance = New System.Windows.Forms.Label()
        Me.LblAcct1_Foot = New System.Windows.Forms.Label()
        Me.TxtAcct1_BalanceCr = New System.Windows.Forms.TextBox()
        Me.TxtAcct1_BalanceDr = New System.Windows.Forms.TextBox()
        Me.TxtAcct1_FootCR = New System.Windows.Forms.TextBox()
        Me.TxtAcct1_FootDr = New System.Windows.Forms.TextBox()
        Me.LblAcct1_T_Top = New System.Windows.Forms.Label()
        Me.TxtAcct1_Type = New System.Windows.Forms.TextBox()
        Me.DataGridViewAcct1 = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EntryNumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DebitCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreditCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataViewEntriesAcct1 = New System.Data.DataView()
        Me.TxtAcct1_Name = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBoxDifferenceTLDRCR = New System.Windows.Forms.TextBox()
        Me.TextBoxTotalCredits = New System.Windows.Forms.TextBox()
        Me.TextBoxTotalDebits = New System.Windows.Forms.TextBox()
        Me.TxtJournalEntrySummaryNetDRCR = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.DataGridViewJournalNetDRCR = New System.Windows.Forms.DataGridView()
        Me.NumberDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExplanationDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValueDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataViewJournalHeader = New System.Data.DataView()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtAcctEquationEquitybyTypeExpenses = New System.Windows.Forms.TextBox()
        Me.TxtAcctEquationEquitybyTypeRevenue = New System.Windows.Forms.TextBox()
        Me.TxtAcctEquationEquitybyType = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBoxAcctEquation = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtAcctEquationNet = New System.Windows.Forms.TextBox()
        Me.TxtAcctEquationEquity = New System.Windows.Forms.TextBox()
        Me.TxtAcctEquationLiabilities = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtAcctEquationAssets = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtAccountTypeSummaryNetDRCR = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridViewAllEntries = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountNumberDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountTypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EntryNumberDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EntryDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DebitDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreditDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValueDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExplanationDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActiveDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataViewEntriesAll = New System.Data.DataView()
        Me.DataGridViewAcctEquation = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DebitDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreditDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataViewAccountingEquation = New System.Data.DataView()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GroupBoxAcct9.SuspendLayout()
        CType(Me.DataGridViewAcct9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataViewEntriesAcct9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxAcct8.SuspendLayout()
        CType(Me.DataGridViewAcct8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataViewEntriesAcct8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxAcct6.SuspendLayout()
        CType(Me.DataGridViewAcct6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataViewEntriesAcct6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxAcct5.SuspendLayout()
        CType(Me.DataGridViewAcct5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataViewEntriesAcct5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxAcct7.SuspendLayout()
        CType(Me.DataGridViewAcct7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataViewEntriesAcct7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxAcct4.SuspendLayout()
        CType(Me.DataGridViewAcct4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataViewEntriesAcct4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxAcct3.SuspendLayout()
        CType(Me.DataGridViewAcct3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataViewEntriesAcct3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxAcct2.SuspendLayout()
        CType(Me.DataGridViewAcct2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataViewEntriesAcct2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxAcct1.SuspendLayout()
        CType(Me.DataGridViewAcct1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataViewEntriesAcct1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewJournalNetDRCR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataViewJournalHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBoxAcctEquation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewAllEntries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataViewEntriesAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewAcctEquation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataViewAccountingEquation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuEdit, Me.mnuView, Me.mnuReports, Me.mnuTools, Me.mnuBookkeeping, Me.mnuHelp, Me.mnuLicense})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1278, 24)
        Me.MenuStrip1.TabIndex = 8
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileNew, Me.mnuFileOpen, Me.mnuFilesep1, Me.mnuFileSave, Me.mnuFileSaveAs, Me.mnuFileSep2, Me.mnuFileClose, Me.mnuFileSep3, Me.mnuFileExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(37, 20)
        Me.mnuFile.Text = "&File"
        '
        'mnuFileNew
        '
        Me.mnuFileNew.Name = "mnuFileNew"
        Me.mnuFileNew.Size = New System.Drawing.Size(114, 22)
        Me.mnuFileNew.Text = "&New"
        '
        'mnuFileOpen
        '
        Me.mnuFileOpen.Name = "mnuFileOpen"
        Me.mnuFileOpen.Size = New System.Drawing.Size(114, 22)
        Me.mnuFileOpen.Text = "&Open"
        '
        'mnuFilesep1
        '
        Me.mnuFilesep1.Name = "mnuFilesep1"
        Me.mnuFilesep1.Size = New System.Drawing.Size(111, 6)
        '
        'mnuFileSave
        '
        Me.mnuFileSave.Name = "mnuFileSave"
        Me.mnuFileSave.Size = New System.Drawing.Size(114, 22)
        Me.mnuFileSave.Text = "&Save"
        '
        'mnuFileSaveAs
        '
        Me.mnuFileSaveAs.Name = "mnuFileSaveAs"
        Me.mnuFileSaveAs.Size = New System.Drawing.Size(114, 22)
        Me.mnuFileSaveAs.Text = "Save &As"
        '
        'mnuFileSep2
        '
        Me.mnuFileSep2.Name = "mnuFileSep2"
        Me.mnuFileSep2.Size = New System.Drawing.Size(111, 6)
        '
        'mnuFileClose
        '
        Me.mnuFileClose.Name = "mnuFileClose"
        Me.mnuFileClose.Size = New System.Drawing.Size(114, 22)
        Me.mnuFileClose.Text = "&Close"
        '
        'mnuFileSep3
        '
        Me.mnuFileSep3.Name = "mnuFileSep3"
        Me.mnuFileSep3.Size = New System.Drawing.Size(111, 6)
        '
        'mnuFileExit
        '
        Me.mnuFileExit.Name = "mnuFileExit"
        Me.mnuFileExit.Size = New System.Drawing.Size(114, 22)
        Me.mnuFileExit.Text = "E&xit"
        '
        'mnuEdit
        '
        Me.mnuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuEditLedgerAccounts, Me.mnuEditSep1, Me.mnuEditJournalEntryDetails})
        Me.mnuEdit.Name = "mnuEdit"
        Me.mnuEdit.Size = New System.Drawing.Size(39, 20)
        Me.mnuEdit.Text = "&Edit"
        '
        'mnuEditLedgerAccounts
        '
        Me.mnuEditLedgerAccounts.Name = "mnuEditLedgerAccounts"
        Me.mnuEditLedgerAccounts.Size = New System.Drawing.Size(206, 22)
        Me.mnuEditLedgerAccounts.Text = "General &Ledger Accounts"
        '
        'mnuEditSep1
        '
        Me.mnuEditSep1.Name = "mnuEditSep1"
        Me.mnuEditSep1.Size = New System.Drawing.Size(203, 6)
        '
        'mnuEditJournalEntryDetails
        '
        Me.mnuEditJournalEntryDetails.Name = "mnuEditJournalEntryDetails"
        Me.mnuEditJournalEntryDetails.Size = New System.Drawing.Size(206, 22)
        Me.mnuEditJournalEntryDetails.Text = "General &Journal Entries"
        '
        'mnuView
        '
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuViewAnalytical, Me.mnuViewShowAccountingEquation, Me.mnuViewSep1, Me.mnuViewFilterCondensed, Me.mnuViewSep2, Me.RefreshTAccountsDisplayToolStripMenuItem})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Size = New System.Drawing.Size(44, 20)
        Me.mnuView.Text = "&View"
        '
        'mnuViewAnalytical
        '
        Me.mnuViewAnalytical.Name = "mnuViewAnalytical"
        Me.mnuViewAnalytical.Size = New System.Drawing.Size(272, 22)
        Me.mnuViewAnalytical.Text = "&Analytical"
        '
        'mnuViewShowAccountingEquation
        '
        Me.mnuViewShowAccountingEquation.Checked = True
        Me.mnuViewShowAccountingEquation.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuViewShowAccountingEquation.Name = "mnuViewShowAccountingEquation"
        Me.mnuViewShowAccountingEquation.Size = New System.Drawing.Size(272, 22)
        Me.mnuViewShowAccountingEquation.Text = "Show Accounting &Equation Summary"
        '
        'mnuViewSep1
        '
        Me.mnuViewSep1.Name = "mnuViewSep1"
        Me.mnuViewSep1.Size = New System.Drawing.Size(269, 6)
        '
        'mnuViewFilterCondensed
        '
        Me.mnuViewFilterCondensed.Name = "mnuViewFilterCondensed"
        Me.mnuViewFilterCondensed.Size = New System.Drawing.Size(272, 22)
        Me.mnuViewFilterCondensed.Text = "&Filter to Condense"
        '
        'mnuViewSep2
        '
        Me.mnuViewSep2.Name = "mnuViewSep2"
        Me.mnuViewSep2.Size = New System.Drawing.Size(269, 6)
        '
        'RefreshTAccountsDisplayToolStripMenuItem
        '
        Me.RefreshTAccountsDisplayToolStripMenuItem.Name = "RefreshTAccountsDisplayToolStripMenuItem"
        Me.RefreshTAccountsDisplayToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.RefreshTAccountsDisplayToolStripMenuItem.Text = "&Refresh T-Accounts Display"
        '
        'mnuReports
        '
        Me.mnuReports.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuReportsTAccount})
        Me.mnuReports.Name = "mnuReports"
        Me.mnuReports.Size = New System.Drawing.Size(59, 20)
        Me.mnuReports.Text = "&Reports"
        '
        'mnuReportsTAccount
        '
        Me.mnuReportsTAccount.Name = "mnuReportsTAccount"
        Me.mnuReportsTAccount.Size = New System.Drawing.Size(177, 22)
        Me.mnuReportsTAccount.Text = "&T-Accounts Display"
        '
        'mnuTools
        '
        Me.mnuTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuToolsAutoCalculate, Me.mnuToolsRecalculate, Me.mnuToolsSep1, Me.mnuClearTAccountEntriesOnly, Me.mnuToolsClear})
        Me.mnuTools.Name = "mnuTools"
        Me.mnuTools.Size = New System.Drawing.Size(48, 20)
        Me.mnuTools.Text = "&Tools"
        '
        'mnuToolsAutoCalculate
        '
        Me.mnuToolsAutoCalculate.Name = "mnuToolsAutoCalculate"
        Me.mnuToolsAutoCalculate.Size = New System.Drawing.Size(199, 22)
        Me.mnuToolsAutoCalculate.Text = "&Auto Calculate"
        '
        'mnuToolsRecalculate
        '
        Me.mnuToolsRecalculate.Enabled = False
        Me.mnuToolsRecalculate.Name = "mnuToolsRecalculate"
        Me.mnuToolsRecalculate.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.mnuToolsRecalculate.Size = New System.Drawing.Size(199, 22)
        Me.mnuToolsRecalculate.Text = "&Calculate"
        '
        'mnuToolsSep1
        '
        Me.mnuToolsSep1.Name = "mnuToolsSep1"
        Me.mnuToolsSep1.Size = New System.Drawing.Size(196, 6)
        '
        'mnuClearTAccountEntriesOnly
        '
        Me.mnuClearTAccountEntriesOnly.Name = "mnuClearTAccountEntriesOnly"
        Me.mnuClearTAccountEntriesOnly.Size = New System.Drawing.Size(199, 22)
        Me.mnuClearTAccountEntriesOnly.Text = "Clear T-Account Entries"
        '
        'mnuToolsClear
        '
        Me.mnuToolsClear.Name = "mnuToolsClear"
        Me.mnuToolsClear.Size = New System.Drawing.Size(199, 22)
        Me.mnuToolsClear.Text = "Clear All and &Reset"
        '
        'mnuBookkeeping
        '
        Me.mnuBookkeeping.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuBookkeepingPostedJournalEntries})
        Me.mnuBookkeeping.Name = "mnuBookkeeping"
        Me.mnuBookkeeping.Size = New System.Drawing.Size(88, 20)
        Me.mnuBookkeeping.Text = "&Bookkeeping"
        '
        'mnuBookkeepingPostedJournalEntries
        '
        Me.mnuBookkeepingPostedJournalEntries.Name = "mnuBookkeepingPostedJournalEntries"
        Me.mnuBookkeepingPostedJournalEntries.Size = New System.Drawing.Size(232, 22)
        Me.mnuBookkeepingPostedJournalEntries.Text = "Posted General &Journal Entries"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelpContents, Me.mnuHelpIndex, Me.mnuHelpSep1, Me.mnuHelpRegistrion, Me.mnusep2, Me.mnuHelpAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(44, 20)
        Me.mnuHelp.Text = "&Help"
        '
        'mnuHelpContents
        '
        Me.mnuHelpContents.Name = "mnuHelpContents"
        Me.mnuHelpContents.Size = New System.Drawing.Size(137, 22)
        Me.mnuHelpContents.Text = "&Contents"
        '
        'mnuHelpIndex
        '
        Me.mnuHelpIndex.Name = "mnuHelpIndex"
        Me.mnuHelpIndex.Size = New System.Drawing.Size(137, 22)
        Me.mnuHelpIndex.Text = "&Index"
        '
        'mnuHelpSep1
        '
        Me.mnuHelpSep1.Name = "mnuHelpSep1"
        Me.mnuHelpSep1.Size = New System.Drawing.Size(134, 6)
        '
        'mnuHelpRegistrion
        '
        Me.mnuHelpRegistrion.Name = "mnuHelpRegistrion"
        Me.mnuHelpRegistrion.Size = New System.Drawing.Size(137, 22)
        Me.mnuHelpRegistrion.Text = "&Registration"
        '
        'mnusep2
        '
        Me.mnusep2.Name = "mnusep2"
        Me.mnusep2.Size = New System.Drawing.Size(134, 6)
        '
        'mnuHelpAbout
        '
        Me.mnuHelpAbout.Name = "mnuHelpAbout"
        Me.mnuHelpAbout.Size = New System.Drawing.Size(137, 22)
        Me.mnuHelpAbout.Text = "&About"
        '
        'mnuLicense
        '
        Me.mnuLicense.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuLicenseCreate})
        Me.mnuLicense.Name = "mnuLicense"
        Me.mnuLicense.Size = New System.Drawing.Size(58, 20)
        Me.mnuLicense.Text = "&License"
        Me.mnuLicense.Visible = False
        '
        'mnuLicenseCreate
        '
        Me.mnuLicenseCreate.Name = "mnuLicenseCreate"
        Me.mnuLicenseCreate.Size = New System.Drawing.Size(108, 22)
        Me.mnuLicenseCreate.Text = "&Create"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButtonFileNew, Me.ToolStripButtonFileOpen, Me.ToolStripButtonFileSave, Me.ToolStripButtonFileClose, Me.ToolStripSeparator1, Me.ToolStripButtonLedgerAccounts, Me.ToolStripButtonJournalEntries, Me.ToolStripSeparator2, Me.ToolStripButtonAnalyticalView, Me.ToolStripButtonShowAccountingEquation, Me.ToolStripButtonFilterCondense, Me.ToolStripButtonRefreshTaccounts, Me.ToolStripSeparator3, Me.ToolStripButtonBookkeepingPostedEntries, Me.ToolStripSeparator4, Me.ToolStripButtonHelp})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1278, 25)
        Me.ToolStrip1.TabIndex = 9
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButtonFileNew
        '
        Me.ToolStripButtonFileNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonFileNew.Image = CType(resources.GetObject("ToolStripButtonFileNew.Image"), System.Drawing.Image)
        Me.ToolStripButtonFileNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonFileNew.Name = "ToolStripButtonFileNew"
        Me.ToolStripButtonFileNew.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonFileNew.Text = "New File"
        '
        'ToolStripButtonFileOpen
        '
        Me.ToolStripButtonFileOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonFileOpen.Image = CType(resources.GetObject("ToolStripButtonFileOpen.Image"), System.Drawing.Image)
        Me.ToolStripButtonFileOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonFileOpen.Name = "ToolStripButtonFileOpen"
        Me.ToolStripButtonFileOpen.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonFileOpen.Text = "Open File"
        '
        'ToolStripButtonFileSave
        '
        Me.ToolStripButtonFileSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonFileSave.Image = CType(resources.GetObject("ToolStripButtonFileSave.Image"), System.Drawing.Image)
        Me.ToolStripButtonFileSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonFileSave.Name = "ToolStripButtonFileSave"
        Me.ToolStripButtonFileSave.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonFileSave.Text = "Save File"
        '
        'ToolStripButtonFileClose
        '
        Me.ToolStripButtonFileClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonFileClose.Image = CType(resources.GetObject("ToolStripButtonFileClose.Image"), System.Drawing.Image)
        Me.ToolStripButtonFileClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonFileClose.Name = "ToolStripButtonFileClose"
        Me.ToolStripButtonFileClose.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonFileClose.Text = "Close File"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonLedgerAccounts
        '
        Me.ToolStripButtonLedgerAccounts.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonLedgerAccounts.Image = CType(resources.GetObject("ToolStripButtonLedgerAccounts.Image"), System.Drawing.Image)
        Me.ToolStripButtonLedgerAccounts.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonLedgerAccounts.Name = "ToolStripButtonLedgerAccounts"
        Me.ToolStripButtonLedgerAccounts.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonLedgerAccounts.Text = "General Ledger Accounts"
        '
        'ToolStripButtonJournalEntries
        '
        Me.ToolStripButtonJournalEntries.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonJournalEntries.Image = CType(resources.GetObject("ToolStripButtonJournalEntries.Image"), System.Drawing.Image)
        Me.ToolStripButtonJournalEntries.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonJournalEntries.Name = "ToolStripButtonJournalEntries"
        Me.ToolStripButtonJournalEntries.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonJournalEntries.Text = "General Journal Entries"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonAnalyticalView
        '
        Me.ToolStripButtonAnalyticalView.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonAnalyticalView.Image = CType(resources.GetObject("ToolStripButtonAnalyticalView.Image"), System.Drawing.Image)
        Me.ToolStripButtonAnalyticalView.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonAnalyticalView.Name = "ToolStripButtonAnalyticalView"
        Me.ToolStripButtonAnalyticalView.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonAnalyticalView.Text = "Analytical View"
        '
        'ToolStripButtonShowAccountingEquation
        '
        Me.ToolStripButtonShowAccountingEquation.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonShowAccountingEquation.Image = CType(resources.GetObject("ToolStripButtonShowAccountingEquation.Image"), System.Drawing.Image)
        Me.ToolStripButtonShowAccountingEquation.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonShowAccountingEquation.Name = "ToolStripButtonShowAccountingEquation"
        Me.ToolStripButtonShowAccountingEquation.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonShowAccountingEquation.Text = "Show Accounting Equation Summary"
        '
        'ToolStripButtonFilterCondense
        '
        Me.ToolStripButtonFilterCondense.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonFilterCondense.Image = CType(resources.GetObject("ToolStripButtonFilterCondense.Image"), System.Drawing.Image)
        Me.ToolStripButtonFilterCondense.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonFilterCondense.Name = "ToolStripButtonFilterCondense"
        Me.ToolStripButtonFilterCondense.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonFilterCondense.Text = "Filter to Condense"
        '
        'ToolStripButtonRefreshTaccounts
        '
        Me.ToolStripButtonRefreshTaccounts.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonRefreshTaccounts.Image = CType(resources.GetObject("ToolStripButtonRefreshTaccounts.Image"), System.Drawing.Image)
        Me.ToolStripButtonRefreshTaccounts.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonRefreshTaccounts.Name = "ToolStripButtonRefreshTaccounts"
        Me.ToolStripButtonRefreshTaccounts.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonRefreshTaccounts.Text = "Refresh T-Accounts Display"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButtonBookkeepingPostedEntries
        '
        Me.ToolStripButtonBookkeepingPostedEntries.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButtonBookkeepingPostedEntries.Image = CType(resources.GetObject("ToolStripButtonBookkeepingPostedEntries.Image"), System.Drawing.Image)
        Me.ToolStripButtonBookkeepingPostedEntries.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonBookkeepingPostedEntries.Name = "ToolStripButtonBookkeepingPostedEntries"
        Me.ToolStripButtonBookkeepingPostedEntries.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButtonBookkeepingPostedEntries.Text = "Posted General Journal Entries "
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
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
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabelAutoCalc, Me.ToolStripProgressBar1, Me.ToolStripStatusLabelFilePath})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 977)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1278, 24)
        Me.StatusStrip1.TabIndex = 10
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(43, 19)
        Me.ToolStripStatusLabel1.Text = "Ready"
        '
        'ToolStripStatusLabelAutoCalc
        '
        Me.ToolStripStatusLabelAutoCalc.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabelAutoCalc.Name = "ToolStripStatusLabelAutoCalc"
        Me.ToolStripStatusLabelAutoCalc.Size = New System.Drawing.Size(60, 19)
        Me.ToolStripStatusLabelAutoCalc.Text = "Calculate"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 18)
        Me.ToolStripProgressBar1.Visible = False
        '
        'ToolStripStatusLabelFilePath
        '
        Me.ToolStripStatusLabelFilePath.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabelFilePath.Name = "ToolStripStatusLabelFilePath"
        Me.ToolStripStatusLabelFilePath.Size = New System.Drawing.Size(80, 19)
        Me.ToolStripStatusLabelFilePath.Text = "No File Open"
        Me.ToolStripStatusLabelFilePath.Visible = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 49)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBoxAcct9)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBoxAcct8)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBoxAcct6)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBoxAcct5)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBoxAcct7)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBoxAcct4)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBoxAcct3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBoxAcct2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBoxAcct1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label33)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label36)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label35)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label34)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TextBoxDifferenceTLDRCR)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TextBoxTotalCredits)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TextBoxTotalDebits)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TxtJournalEntrySummaryNetDRCR)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label14)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridViewJournalNetDRCR)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TxtAccountTypeSummaryNetDRCR)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridViewAllEntries)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridViewAcctEquation)
        Me.SplitContainer1.Size = New System.Drawing.Size(1278, 928)
        Me.SplitContainer1.SplitterDistance = 1086
        Me.SplitContainer1.TabIndex = 11
        '
        'GroupBoxAcct9
        '
        Me.GroupBoxAcct9.BackColor = System.Drawing.Color.Ivory
        Me.GroupBoxAcct9.Controls.Add(Me.Label30)
        Me.GroupBoxAcct9.Controls.Add(Me.Label31)
        Me.GroupBoxAcct9.Controls.Add(Me.TxtAcct9_BalanceCr)
        Me.GroupBoxAcct9.Controls.Add(Me.TxtAcct9_BalanceDr)
        Me.GroupBoxAcct9.Controls.Add(Me.TxtAcct9_FootCR)
        Me.GroupBoxAcct9.Controls.Add(Me.TxtAcct9_FootDr)
        Me.GroupBoxAcct9.Controls.Add(Me.Label32)
        Me.GroupBoxAcct9.Controls.Add(Me.TxtAcct9_Type)
        Me.GroupBoxAcct9.Controls.Add(Me.DataGridViewAcct9)
        Me.GroupBoxAcct9.Controls.Add(Me.TxtAcct9_Name)
        Me.GroupBoxAcct9.Location = New System.Drawing.Point(723, 612)
        Me.GroupBoxAcct9.Name = "GroupBoxAcct9"
        Me.GroupBoxAcct9.Size = New System.Drawing.Size(342, 295)
        Me.GroupBoxAcct9.TabIndex = 8
        Me.GroupBoxAcct9.TabStop = False
        Me.GroupBoxAcct9.Text = "9"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(18, 273)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(85, 13)
        Me.Label30.TabIndex = 18
        Me.Label30.Text = "Balance DR/CR"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(18, 247)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(28, 13)
        Me.Label31.TabIndex = 17
        Me.Label31.Text = "Foot"
        '
        'TxtAcct9_BalanceCr
        '
        Me.TxtAcct9_BalanceCr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct9_BalanceCr.Location = New System.Drawing.Point(215, 271)
        Me.TxtAcct9_BalanceCr.Name = "TxtAcct9_BalanceCr"
        Me.TxtAcct9_BalanceCr.ReadOnly = True
        Me.TxtAcct9_BalanceCr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct9_BalanceCr.TabIndex = 6
        Me.TxtAcct9_BalanceCr.TabStop = False
        Me.TxtAcct9_BalanceCr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct9_BalanceDr
        '
        Me.TxtAcct9_BalanceDr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct9_BalanceDr.Location = New System.Drawing.Point(110, 271)
        Me.TxtAcct9_BalanceDr.Name = "TxtAcct9_BalanceDr"
        Me.TxtAcct9_BalanceDr.ReadOnly = True
        Me.TxtAcct9_BalanceDr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct9_BalanceDr.TabIndex = 5
        Me.TxtAcct9_BalanceDr.TabStop = False
        Me.TxtAcct9_BalanceDr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct9_FootCR
        '
        Me.TxtAcct9_FootCR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct9_FootCR.Location = New System.Drawing.Point(215, 245)
        Me.TxtAcct9_FootCR.Name = "TxtAcct9_FootCR"
        Me.TxtAcct9_FootCR.ReadOnly = True
        Me.TxtAcct9_FootCR.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct9_FootCR.TabIndex = 4
        Me.TxtAcct9_FootCR.TabStop = False
        Me.TxtAcct9_FootCR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct9_FootDr
        '
        Me.TxtAcct9_FootDr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct9_FootDr.Location = New System.Drawing.Point(110, 245)
        Me.TxtAcct9_FootDr.Name = "TxtAcct9_FootDr"
        Me.TxtAcct9_FootDr.ReadOnly = True
        Me.TxtAcct9_FootDr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct9_FootDr.TabIndex = 3
        Me.TxtAcct9_FootDr.TabStop = False
        Me.TxtAcct9_FootDr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label32.Location = New System.Drawing.Point(115, 64)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(203, 10)
        Me.Label32.TabIndex = 12
        '
        'TxtAcct9_Type
        '
        Me.TxtAcct9_Type.Location = New System.Drawing.Point(21, 15)
        Me.TxtAcct9_Type.MaxLength = 20
        Me.TxtAcct9_Type.Name = "TxtAcct9_Type"
        Me.TxtAcct9_Type.ReadOnly = True
        Me.TxtAcct9_Type.Size = New System.Drawing.Size(297, 20)
        Me.TxtAcct9_Type.TabIndex = 1
        Me.TxtAcct9_Type.TabStop = False
        Me.TxtAcct9_Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DataGridViewAcct9
        '
        Me.DataGridViewAcct9.AllowUserToAddRows = False
        Me.DataGridViewAcct9.AllowUserToDeleteRows = False
        Me.DataGridViewAcct9.AutoGenerateColumns = False
        Me.DataGridViewAcct9.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewAcct9.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40})
        Me.DataGridViewAcct9.DataSource = Me.DataViewEntriesAcct9
        Me.DataGridViewAcct9.Location = New System.Drawing.Point(21, 77)
        Me.DataGridViewAcct9.MultiSelect = False
        Me.DataGridViewAcct9.Name = "DataGridViewAcct9"
        Me.DataGridViewAcct9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridViewAcct9.Size = New System.Drawing.Size(297, 161)
        Me.DataGridViewAcct9.TabIndex = 0
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn36.Frozen = True
        Me.DataGridViewTextBoxColumn36.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Visible = False
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "AccountNumber"
        Me.DataGridViewTextBoxColumn37.Frozen = True
        Me.DataGridViewTextBoxColumn37.HeaderText = "AccountNumber"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Visible = False
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "EntryNumber"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightGray
        Me.DataGridViewTextBoxColumn38.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewTextBoxColumn38.Frozen = True
        Me.DataGridViewTextBoxColumn38.HeaderText = "Entry#"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        Me.DataGridViewTextBoxColumn38.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn38.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn38.Width = 50
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "Debit"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        Me.DataGridViewTextBoxColumn39.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn39.DividerWidth = 10
        Me.DataGridViewTextBoxColumn39.Frozen = True
        Me.DataGridViewTextBoxColumn39.HeaderText = "Debit"
        Me.DataGridViewTextBoxColumn39.MaxInputLength = 17
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn39.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Credit"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        Me.DataGridViewTextBoxColumn40.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn40.Frozen = True
        Me.DataGridViewTextBoxColumn40.HeaderText = "Credit"
        Me.DataGridViewTextBoxColumn40.MaxInputLength = 17
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn40.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataViewEntriesAcct9
        '
        Me.DataViewEntriesAcct9.AllowDelete = False
        Me.DataViewEntriesAcct9.RowFilter = "AccountNumber = 9"
        Me.DataViewEntriesAcct9.Sort = "EntryNumber ASC"
        Me.DataViewEntriesAcct9.Table = Me.DataSet11.dtEntries
        '
        'DataSet11
        '
        Me.DataSet11.DataSetName = "DataSet1"
        Me.DataSet11.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TxtAcct9_Name
        '
        Me.TxtAcct9_Name.Location = New System.Drawing.Point(21, 41)
        Me.TxtAcct9_Name.MaxLength = 40
        Me.TxtAcct9_Name.Name = "TxtAcct9_Name"
        Me.TxtAcct9_Name.ReadOnly = True
        Me.TxtAcct9_Name.Size = New System.Drawing.Size(297, 20)
        Me.TxtAcct9_Name.TabIndex = 2
        Me.TxtAcct9_Name.TabStop = False
        '
        'GroupBoxAcct8
        '
        Me.GroupBoxAcct8.BackColor = System.Drawing.Color.Ivory
        Me.GroupBoxAcct8.Controls.Add(Me.Label27)
        Me.GroupBoxAcct8.Controls.Add(Me.Label28)
        Me.GroupBoxAcct8.Controls.Add(Me.TxtAcct8_BalanceCr)
        Me.GroupBoxAcct8.Controls.Add(Me.TxtAcct8_BalanceDr)
        Me.GroupBoxAcct8.Controls.Add(Me.TxtAcct8_FootCR)
        Me.GroupBoxAcct8.Controls.Add(Me.TxtAcct8_FootDr)
        Me.GroupBoxAcct8.Controls.Add(Me.Label29)
        Me.GroupBoxAcct8.Controls.Add(Me.TxtAcct8_Type)
        Me.GroupBoxAcct8.Controls.Add(Me.DataGridViewAcct8)
        Me.GroupBoxAcct8.Controls.Add(Me.TxtAcct8_Name)
        Me.GroupBoxAcct8.Location = New System.Drawing.Point(367, 612)
        Me.GroupBoxAcct8.Name = "GroupBoxAcct8"
        Me.GroupBoxAcct8.Size = New System.Drawing.Size(342, 295)
        Me.GroupBoxAcct8.TabIndex = 7
        Me.GroupBoxAcct8.TabStop = False
        Me.GroupBoxAcct8.Text = "8"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(18, 273)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(85, 13)
        Me.Label27.TabIndex = 18
        Me.Label27.Text = "Balance DR/CR"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(18, 247)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(28, 13)
        Me.Label28.TabIndex = 17
        Me.Label28.Text = "Foot"
        '
        'TxtAcct8_BalanceCr
        '
        Me.TxtAcct8_BalanceCr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct8_BalanceCr.Location = New System.Drawing.Point(215, 271)
        Me.TxtAcct8_BalanceCr.Name = "TxtAcct8_BalanceCr"
        Me.TxtAcct8_BalanceCr.ReadOnly = True
        Me.TxtAcct8_BalanceCr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct8_BalanceCr.TabIndex = 6
        Me.TxtAcct8_BalanceCr.TabStop = False
        Me.TxtAcct8_BalanceCr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct8_BalanceDr
        '
        Me.TxtAcct8_BalanceDr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct8_BalanceDr.Location = New System.Drawing.Point(110, 271)
        Me.TxtAcct8_BalanceDr.Name = "TxtAcct8_BalanceDr"
        Me.TxtAcct8_BalanceDr.ReadOnly = True
        Me.TxtAcct8_BalanceDr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct8_BalanceDr.TabIndex = 5
        Me.TxtAcct8_BalanceDr.TabStop = False
        Me.TxtAcct8_BalanceDr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct8_FootCR
        '
        Me.TxtAcct8_FootCR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct8_FootCR.Location = New System.Drawing.Point(215, 245)
        Me.TxtAcct8_FootCR.Name = "TxtAcct8_FootCR"
        Me.TxtAcct8_FootCR.ReadOnly = True
        Me.TxtAcct8_FootCR.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct8_FootCR.TabIndex = 4
        Me.TxtAcct8_FootCR.TabStop = False
        Me.TxtAcct8_FootCR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct8_FootDr
        '
        Me.TxtAcct8_FootDr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct8_FootDr.Location = New System.Drawing.Point(110, 245)
        Me.TxtAcct8_FootDr.Name = "TxtAcct8_FootDr"
        Me.TxtAcct8_FootDr.ReadOnly = True
        Me.TxtAcct8_FootDr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct8_FootDr.TabIndex = 3
        Me.TxtAcct8_FootDr.TabStop = False
        Me.TxtAcct8_FootDr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label29.Location = New System.Drawing.Point(115, 64)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(203, 10)
        Me.Label29.TabIndex = 12
        '
        'TxtAcct8_Type
        '
        Me.TxtAcct8_Type.Location = New System.Drawing.Point(21, 15)
        Me.TxtAcct8_Type.MaxLength = 20
        Me.TxtAcct8_Type.Name = "TxtAcct8_Type"
        Me.TxtAcct8_Type.ReadOnly = True
        Me.TxtAcct8_Type.Size = New System.Drawing.Size(297, 20)
        Me.TxtAcct8_Type.TabIndex = 1
        Me.TxtAcct8_Type.TabStop = False
        Me.TxtAcct8_Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DataGridViewAcct8
        '
        Me.DataGridViewAcct8.AllowUserToAddRows = False
        Me.DataGridViewAcct8.AllowUserToDeleteRows = False
        Me.DataGridViewAcct8.AutoGenerateColumns = False
        Me.DataGridViewAcct8.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewAcct8.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35})
        Me.DataGridViewAcct8.DataSource = Me.DataViewEntriesAcct8
        Me.DataGridViewAcct8.Location = New System.Drawing.Point(21, 77)
        Me.DataGridViewAcct8.MultiSelect = False
        Me.DataGridViewAcct8.Name = "DataGridViewAcct8"
        Me.DataGridViewAcct8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridViewAcct8.Size = New System.Drawing.Size(297, 161)
        Me.DataGridViewAcct8.TabIndex = 0
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn31.Frozen = True
        Me.DataGridViewTextBoxColumn31.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.Visible = False
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "AccountNumber"
        Me.DataGridViewTextBoxColumn32.Frozen = True
        Me.DataGridViewTextBoxColumn32.HeaderText = "AccountNumber"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Visible = False
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "EntryNumber"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.LightGray
        Me.DataGridViewTextBoxColumn33.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn33.Frozen = True
        Me.DataGridViewTextBoxColumn33.HeaderText = "Entry#"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn33.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn33.Width = 50
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "Debit"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        Me.DataGridViewTextBoxColumn34.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn34.DividerWidth = 10
        Me.DataGridViewTextBoxColumn34.Frozen = True
        Me.DataGridViewTextBoxColumn34.HeaderText = "Debit"
        Me.DataGridViewTextBoxColumn34.MaxInputLength = 17
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn34.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "Credit"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        Me.DataGridViewTextBoxColumn35.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn35.Frozen = True
        Me.DataGridViewTextBoxColumn35.HeaderText = "Credit"
        Me.DataGridViewTextBoxColumn35.MaxInputLength = 17
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn35.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataViewEntriesAcct8
        '
        Me.DataViewEntriesAcct8.AllowDelete = False
        Me.DataViewEntriesAcct8.RowFilter = "AccountNumber = 8"
        Me.DataViewEntriesAcct8.Sort = "EntryNumber ASC"
        Me.DataViewEntriesAcct8.Table = Me.DataSet11.dtEntries
        '
        'TxtAcct8_Name
        '
        Me.TxtAcct8_Name.Location = New System.Drawing.Point(21, 41)
        Me.TxtAcct8_Name.MaxLength = 40
        Me.TxtAcct8_Name.Name = "TxtAcct8_Name"
        Me.TxtAcct8_Name.ReadOnly = True
        Me.TxtAcct8_Name.Size = New System.Drawing.Size(297, 20)
        Me.TxtAcct8_Name.TabIndex = 2
        Me.TxtAcct8_Name.TabStop = False
        '
        'GroupBoxAcct6
        '
        Me.GroupBoxAcct6.BackColor = System.Drawing.Color.Ivory
        Me.GroupBoxAcct6.Controls.Add(Me.Label24)
        Me.GroupBoxAcct6.Controls.Add(Me.Label25)
        Me.GroupBoxAcct6.Controls.Add(Me.TxtAcct6_BalanceCr)
        Me.GroupBoxAcct6.Controls.Add(Me.TxtAcct6_BalanceDr)
        Me.GroupBoxAcct6.Controls.Add(Me.TxtAcct6_FootCR)
        Me.GroupBoxAcct6.Controls.Add(Me.TxtAcct6_FootDr)
        Me.GroupBoxAcct6.Controls.Add(Me.Label26)
        Me.GroupBoxAcct6.Controls.Add(Me.TxtAcct6_Type)
        Me.GroupBoxAcct6.Controls.Add(Me.DataGridViewAcct6)
        Me.GroupBoxAcct6.Controls.Add(Me.TxtAcct6_Name)
        Me.GroupBoxAcct6.Location = New System.Drawing.Point(723, 308)
        Me.GroupBoxAcct6.Name = "GroupBoxAcct6"
        Me.GroupBoxAcct6.Size = New System.Drawing.Size(342, 295)
        Me.GroupBoxAcct6.TabIndex = 6
        Me.GroupBoxAcct6.TabStop = False
        Me.GroupBoxAcct6.Text = "6"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(18, 273)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(85, 13)
        Me.Label24.TabIndex = 18
        Me.Label24.Text = "Balance DR/CR"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(18, 247)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(28, 13)
        Me.Label25.TabIndex = 17
        Me.Label25.Text = "Foot"
        '
        'TxtAcct6_BalanceCr
        '
        Me.TxtAcct6_BalanceCr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct6_BalanceCr.Location = New System.Drawing.Point(215, 271)
        Me.TxtAcct6_BalanceCr.Name = "TxtAcct6_BalanceCr"
        Me.TxtAcct6_BalanceCr.ReadOnly = True
        Me.TxtAcct6_BalanceCr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct6_BalanceCr.TabIndex = 6
        Me.TxtAcct6_BalanceCr.TabStop = False
        Me.TxtAcct6_BalanceCr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct6_BalanceDr
        '
        Me.TxtAcct6_BalanceDr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct6_BalanceDr.Location = New System.Drawing.Point(110, 271)
        Me.TxtAcct6_BalanceDr.Name = "TxtAcct6_BalanceDr"
        Me.TxtAcct6_BalanceDr.ReadOnly = True
        Me.TxtAcct6_BalanceDr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct6_BalanceDr.TabIndex = 5
        Me.TxtAcct6_BalanceDr.TabStop = False
        Me.TxtAcct6_BalanceDr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct6_FootCR
        '
        Me.TxtAcct6_FootCR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct6_FootCR.Location = New System.Drawing.Point(215, 245)
        Me.TxtAcct6_FootCR.Name = "TxtAcct6_FootCR"
        Me.TxtAcct6_FootCR.ReadOnly = True
        Me.TxtAcct6_FootCR.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct6_FootCR.TabIndex = 4
        Me.TxtAcct6_FootCR.TabStop = False
        Me.TxtAcct6_FootCR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct6_FootDr
        '
        Me.TxtAcct6_FootDr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct6_FootDr.Location = New System.Drawing.Point(110, 245)
        Me.TxtAcct6_FootDr.Name = "TxtAcct6_FootDr"
        Me.TxtAcct6_FootDr.ReadOnly = True
        Me.TxtAcct6_FootDr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct6_FootDr.TabIndex = 3
        Me.TxtAcct6_FootDr.TabStop = False
        Me.TxtAcct6_FootDr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label26.Location = New System.Drawing.Point(115, 64)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(203, 10)
        Me.Label26.TabIndex = 12
        '
        'TxtAcct6_Type
        '
        Me.TxtAcct6_Type.Location = New System.Drawing.Point(21, 15)
        Me.TxtAcct6_Type.MaxLength = 20
        Me.TxtAcct6_Type.Name = "TxtAcct6_Type"
        Me.TxtAcct6_Type.ReadOnly = True
        Me.TxtAcct6_Type.Size = New System.Drawing.Size(297, 20)
        Me.TxtAcct6_Type.TabIndex = 1
        Me.TxtAcct6_Type.TabStop = False
        Me.TxtAcct6_Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DataGridViewAcct6
        '
        Me.DataGridViewAcct6.AllowUserToAddRows = False
        Me.DataGridViewAcct6.AllowUserToDeleteRows = False
        Me.DataGridViewAcct6.AutoGenerateColumns = False
        Me.DataGridViewAcct6.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewAcct6.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30})
        Me.DataGridViewAcct6.DataSource = Me.DataViewEntriesAcct6
        Me.DataGridViewAcct6.Location = New System.Drawing.Point(21, 77)
        Me.DataGridViewAcct6.MultiSelect = False
        Me.DataGridViewAcct6.Name = "DataGridViewAcct6"
        Me.DataGridViewAcct6.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridViewAcct6.Size = New System.Drawing.Size(297, 161)
        Me.DataGridViewAcct6.TabIndex = 0
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn26.Frozen = True
        Me.DataGridViewTextBoxColumn26.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Visible = False
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "AccountNumber"
        Me.DataGridViewTextBoxColumn27.Frozen = True
        Me.DataGridViewTextBoxColumn27.HeaderText = "AccountNumber"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Visible = False
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "EntryNumber"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.LightGray
        Me.DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn28.Frozen = True
        Me.DataGridViewTextBoxColumn28.HeaderText = "Entry#"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn28.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn28.Width = 50
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Debit"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        Me.DataGridViewTextBoxColumn29.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn29.DividerWidth = 10
        Me.DataGridViewTextBoxColumn29.Frozen = True
        Me.DataGridViewTextBoxColumn29.HeaderText = "Debit"
        Me.DataGridViewTextBoxColumn29.MaxInputLength = 17
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn29.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "Credit"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        Me.DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn30.Frozen = True
        Me.DataGridViewTextBoxColumn30.HeaderText = "Credit"
        Me.DataGridViewTextBoxColumn30.MaxInputLength = 17
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn30.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataViewEntriesAcct6
        '
        Me.DataViewEntriesAcct6.AllowDelete = False
        Me.DataViewEntriesAcct6.RowFilter = "AccountNumber = 6"
        Me.DataViewEntriesAcct6.Sort = "EntryNumber ASC"
        Me.DataViewEntriesAcct6.Table = Me.DataSet11.dtEntries
        '
        'TxtAcct6_Name
        '
        Me.TxtAcct6_Name.Location = New System.Drawing.Point(21, 41)
        Me.TxtAcct6_Name.MaxLength = 40
        Me.TxtAcct6_Name.Name = "TxtAcct6_Name"
        Me.TxtAcct6_Name.ReadOnly = True
        Me.TxtAcct6_Name.Size = New System.Drawing.Size(297, 20)
        Me.TxtAcct6_Name.TabIndex = 2
        Me.TxtAcct6_Name.TabStop = False
        '
        'GroupBoxAcct5
        '
        Me.GroupBoxAcct5.BackColor = System.Drawing.Color.Ivory
        Me.GroupBoxAcct5.Controls.Add(Me.Label21)
        Me.GroupBoxAcct5.Controls.Add(Me.Label22)
        Me.GroupBoxAcct5.Controls.Add(Me.TxtAcct5_BalanceCr)
        Me.GroupBoxAcct5.Controls.Add(Me.TxtAcct5_BalanceDr)
        Me.GroupBoxAcct5.Controls.Add(Me.TxtAcct5_FootCR)
        Me.GroupBoxAcct5.Controls.Add(Me.TxtAcct5_FootDr)
        Me.GroupBoxAcct5.Controls.Add(Me.Label23)
        Me.GroupBoxAcct5.Controls.Add(Me.TxtAcct5_Type)
        Me.GroupBoxAcct5.Controls.Add(Me.DataGridViewAcct5)
        Me.GroupBoxAcct5.Controls.Add(Me.TxtAcct5_Name)
        Me.GroupBoxAcct5.Location = New System.Drawing.Point(367, 308)
        Me.GroupBoxAcct5.Name = "GroupBoxAcct5"
        Me.GroupBoxAcct5.Size = New System.Drawing.Size(342, 295)
        Me.GroupBoxAcct5.TabIndex = 5
        Me.GroupBoxAcct5.TabStop = False
        Me.GroupBoxAcct5.Text = "5"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(18, 273)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(85, 13)
        Me.Label21.TabIndex = 18
        Me.Label21.Text = "Balance DR/CR"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(18, 247)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(28, 13)
        Me.Label22.TabIndex = 17
        Me.Label22.Text = "Foot"
        '
        'TxtAcct5_BalanceCr
        '
        Me.TxtAcct5_BalanceCr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct5_BalanceCr.Location = New System.Drawing.Point(215, 271)
        Me.TxtAcct5_BalanceCr.Name = "TxtAcct5_BalanceCr"
        Me.TxtAcct5_BalanceCr.ReadOnly = True
        Me.TxtAcct5_BalanceCr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct5_BalanceCr.TabIndex = 6
        Me.TxtAcct5_BalanceCr.TabStop = False
        Me.TxtAcct5_BalanceCr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct5_BalanceDr
        '
        Me.TxtAcct5_BalanceDr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct5_BalanceDr.Location = New System.Drawing.Point(110, 271)
        Me.TxtAcct5_BalanceDr.Name = "TxtAcct5_BalanceDr"
        Me.TxtAcct5_BalanceDr.ReadOnly = True
        Me.TxtAcct5_BalanceDr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct5_BalanceDr.TabIndex = 5
        Me.TxtAcct5_BalanceDr.TabStop = False
        Me.TxtAcct5_BalanceDr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct5_FootCR
        '
        Me.TxtAcct5_FootCR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct5_FootCR.Location = New System.Drawing.Point(215, 245)
        Me.TxtAcct5_FootCR.Name = "TxtAcct5_FootCR"
        Me.TxtAcct5_FootCR.ReadOnly = True
        Me.TxtAcct5_FootCR.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct5_FootCR.TabIndex = 4
        Me.TxtAcct5_FootCR.TabStop = False
        Me.TxtAcct5_FootCR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct5_FootDr
        '
        Me.TxtAcct5_FootDr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct5_FootDr.Location = New System.Drawing.Point(110, 245)
        Me.TxtAcct5_FootDr.Name = "TxtAcct5_FootDr"
        Me.TxtAcct5_FootDr.ReadOnly = True
        Me.TxtAcct5_FootDr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct5_FootDr.TabIndex = 3
        Me.TxtAcct5_FootDr.TabStop = False
        Me.TxtAcct5_FootDr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label23.Location = New System.Drawing.Point(115, 64)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(203, 10)
        Me.Label23.TabIndex = 12
        '
        'TxtAcct5_Type
        '
        Me.TxtAcct5_Type.Location = New System.Drawing.Point(21, 15)
        Me.TxtAcct5_Type.MaxLength = 20
        Me.TxtAcct5_Type.Name = "TxtAcct5_Type"
        Me.TxtAcct5_Type.ReadOnly = True
        Me.TxtAcct5_Type.Size = New System.Drawing.Size(297, 20)
        Me.TxtAcct5_Type.TabIndex = 1
        Me.TxtAcct5_Type.TabStop = False
        Me.TxtAcct5_Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DataGridViewAcct5
        '
        Me.DataGridViewAcct5.AllowUserToAddRows = False
        Me.DataGridViewAcct5.AllowUserToDeleteRows = False
        Me.DataGridViewAcct5.AutoGenerateColumns = False
        Me.DataGridViewAcct5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewAcct5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25})
        Me.DataGridViewAcct5.DataSource = Me.DataViewEntriesAcct5
        Me.DataGridViewAcct5.Location = New System.Drawing.Point(21, 77)
        Me.DataGridViewAcct5.MultiSelect = False
        Me.DataGridViewAcct5.Name = "DataGridViewAcct5"
        Me.DataGridViewAcct5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridViewAcct5.Size = New System.Drawing.Size(297, 161)
        Me.DataGridViewAcct5.TabIndex = 0
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn21.Frozen = True
        Me.DataGridViewTextBoxColumn21.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Visible = False
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "AccountNumber"
        Me.DataGridViewTextBoxColumn22.Frozen = True
        Me.DataGridViewTextBoxColumn22.HeaderText = "AccountNumber"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "EntryNumber"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.LightGray
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn23.Frozen = True
        Me.DataGridViewTextBoxColumn23.HeaderText = "Entry#"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn23.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn23.Width = 50
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Debit"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn24.DividerWidth = 10
        Me.DataGridViewTextBoxColumn24.Frozen = True
        Me.DataGridViewTextBoxColumn24.HeaderText = "Debit"
        Me.DataGridViewTextBoxColumn24.MaxInputLength = 17
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn24.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Credit"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn25.Frozen = True
        Me.DataGridViewTextBoxColumn25.HeaderText = "Credit"
        Me.DataGridViewTextBoxColumn25.MaxInputLength = 17
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn25.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataViewEntriesAcct5
        '
        Me.DataViewEntriesAcct5.AllowDelete = False
        Me.DataViewEntriesAcct5.RowFilter = "AccountNumber = 5"
        Me.DataViewEntriesAcct5.Sort = "EntryNumber ASC"
        Me.DataViewEntriesAcct5.Table = Me.DataSet11.dtEntries
        '
        'TxtAcct5_Name
        '
        Me.TxtAcct5_Name.Location = New System.Drawing.Point(21, 41)
        Me.TxtAcct5_Name.MaxLength = 40
        Me.TxtAcct5_Name.Name = "TxtAcct5_Name"
        Me.TxtAcct5_Name.ReadOnly = True
        Me.TxtAcct5_Name.Size = New System.Drawing.Size(297, 20)
        Me.TxtAcct5_Name.TabIndex = 2
        Me.TxtAcct5_Name.TabStop = False
        '
        'GroupBoxAcct7
        '
        Me.GroupBoxAcct7.BackColor = System.Drawing.Color.Ivory
        Me.GroupBoxAcct7.Controls.Add(Me.Label18)
        Me.GroupBoxAcct7.Controls.Add(Me.Label19)
        Me.GroupBoxAcct7.Controls.Add(Me.TxtAcct7_BalanceCr)
        Me.GroupBoxAcct7.Controls.Add(Me.TxtAcct7_BalanceDr)
        Me.GroupBoxAcct7.Controls.Add(Me.TxtAcct7_FootCR)
        Me.GroupBoxAcct7.Controls.Add(Me.TxtAcct7_FootDr)
        Me.GroupBoxAcct7.Controls.Add(Me.Label20)
        Me.GroupBoxAcct7.Controls.Add(Me.TxtAcct7_Type)
        Me.GroupBoxAcct7.Controls.Add(Me.DataGridViewAcct7)
        Me.GroupBoxAcct7.Controls.Add(Me.TxtAcct7_Name)
        Me.GroupBoxAcct7.Location = New System.Drawing.Point(19, 612)
        Me.GroupBoxAcct7.Name = "GroupBoxAcct7"
        Me.GroupBoxAcct7.Size = New System.Drawing.Size(342, 295)
        Me.GroupBoxAcct7.TabIndex = 4
        Me.GroupBoxAcct7.TabStop = False
        Me.GroupBoxAcct7.Text = "7"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(18, 273)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 13)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "Balance DR/CR"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(18, 247)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(28, 13)
        Me.Label19.TabIndex = 17
        Me.Label19.Text = "Foot"
        '
        'TxtAcct7_BalanceCr
        '
        Me.TxtAcct7_BalanceCr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct7_BalanceCr.Location = New System.Drawing.Point(215, 271)
        Me.TxtAcct7_BalanceCr.Name = "TxtAcct7_BalanceCr"
        Me.TxtAcct7_BalanceCr.ReadOnly = True
        Me.TxtAcct7_BalanceCr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct7_BalanceCr.TabIndex = 6
        Me.TxtAcct7_BalanceCr.TabStop = False
        Me.TxtAcct7_BalanceCr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct7_BalanceDr
        '
        Me.TxtAcct7_BalanceDr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct7_BalanceDr.Location = New System.Drawing.Point(110, 271)
        Me.TxtAcct7_BalanceDr.Name = "TxtAcct7_BalanceDr"
        Me.TxtAcct7_BalanceDr.ReadOnly = True
        Me.TxtAcct7_BalanceDr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct7_BalanceDr.TabIndex = 5
        Me.TxtAcct7_BalanceDr.TabStop = False
        Me.TxtAcct7_BalanceDr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct7_FootCR
        '
        Me.TxtAcct7_FootCR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct7_FootCR.Location = New System.Drawing.Point(215, 245)
        Me.TxtAcct7_FootCR.Name = "TxtAcct7_FootCR"
        Me.TxtAcct7_FootCR.ReadOnly = True
        Me.TxtAcct7_FootCR.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct7_FootCR.TabIndex = 4
        Me.TxtAcct7_FootCR.TabStop = False
        Me.TxtAcct7_FootCR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct7_FootDr
        '
        Me.TxtAcct7_FootDr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct7_FootDr.Location = New System.Drawing.Point(110, 245)
        Me.TxtAcct7_FootDr.Name = "TxtAcct7_FootDr"
        Me.TxtAcct7_FootDr.ReadOnly = True
        Me.TxtAcct7_FootDr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct7_FootDr.TabIndex = 3
        Me.TxtAcct7_FootDr.TabStop = False
        Me.TxtAcct7_FootDr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label20.Location = New System.Drawing.Point(115, 64)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(203, 10)
        Me.Label20.TabIndex = 12
        '
        'TxtAcct7_Type
        '
        Me.TxtAcct7_Type.Location = New System.Drawing.Point(21, 15)
        Me.TxtAcct7_Type.MaxLength = 20
        Me.TxtAcct7_Type.Name = "TxtAcct7_Type"
        Me.TxtAcct7_Type.ReadOnly = True
        Me.TxtAcct7_Type.Size = New System.Drawing.Size(297, 20)
        Me.TxtAcct7_Type.TabIndex = 1
        Me.TxtAcct7_Type.TabStop = False
        Me.TxtAcct7_Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DataGridViewAcct7
        '
        Me.DataGridViewAcct7.AllowUserToAddRows = False
        Me.DataGridViewAcct7.AllowUserToDeleteRows = False
        Me.DataGridViewAcct7.AutoGenerateColumns = False
        Me.DataGridViewAcct7.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewAcct7.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20})
        Me.DataGridViewAcct7.DataSource = Me.DataViewEntriesAcct7
        Me.DataGridViewAcct7.Location = New System.Drawing.Point(21, 77)
        Me.DataGridViewAcct7.MultiSelect = False
        Me.DataGridViewAcct7.Name = "DataGridViewAcct7"
        Me.DataGridViewAcct7.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridViewAcct7.Size = New System.Drawing.Size(297, 161)
        Me.DataGridViewAcct7.TabIndex = 0
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn16.Frozen = True
        Me.DataGridViewTextBoxColumn16.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "AccountNumber"
        Me.DataGridViewTextBoxColumn17.Frozen = True
        Me.DataGridViewTextBoxColumn17.HeaderText = "AccountNumber"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Visible = False
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "EntryNumber"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.LightGray
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn18.Frozen = True
        Me.DataGridViewTextBoxColumn18.HeaderText = "Entry#"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn18.Width = 50
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Debit"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn19.DividerWidth = 10
        Me.DataGridViewTextBoxColumn19.Frozen = True
        Me.DataGridViewTextBoxColumn19.HeaderText = "Debit"
        Me.DataGridViewTextBoxColumn19.MaxInputLength = 17
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "Credit"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn20.Frozen = True
        Me.DataGridViewTextBoxColumn20.HeaderText = "Credit"
        Me.DataGridViewTextBoxColumn20.MaxInputLength = 17
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataViewEntriesAcct7
        '
        Me.DataViewEntriesAcct7.AllowDelete = False
        Me.DataViewEntriesAcct7.RowFilter = "AccountNumber = 7"
        Me.DataViewEntriesAcct7.Sort = "EntryNumber ASC"
        Me.DataViewEntriesAcct7.Table = Me.DataSet11.dtEntries
        '
        'TxtAcct7_Name
        '
        Me.TxtAcct7_Name.Location = New System.Drawing.Point(21, 41)
        Me.TxtAcct7_Name.MaxLength = 40
        Me.TxtAcct7_Name.Name = "TxtAcct7_Name"
        Me.TxtAcct7_Name.ReadOnly = True
        Me.TxtAcct7_Name.Size = New System.Drawing.Size(297, 20)
        Me.TxtAcct7_Name.TabIndex = 2
        Me.TxtAcct7_Name.TabStop = False
        '
        'GroupBoxAcct4
        '
        Me.GroupBoxAcct4.BackColor = System.Drawing.Color.Ivory
        Me.GroupBoxAcct4.Controls.Add(Me.Label15)
        Me.GroupBoxAcct4.Controls.Add(Me.Label16)
        Me.GroupBoxAcct4.Controls.Add(Me.TxtAcct4_BalanceCr)
        Me.GroupBoxAcct4.Controls.Add(Me.TxtAcct4_BalanceDr)
        Me.GroupBoxAcct4.Controls.Add(Me.TxtAcct4_FootCR)
        Me.GroupBoxAcct4.Controls.Add(Me.TxtAcct4_FootDr)
        Me.GroupBoxAcct4.Controls.Add(Me.Label17)
        Me.GroupBoxAcct4.Controls.Add(Me.TxtAcct4_Type)
        Me.GroupBoxAcct4.Controls.Add(Me.DataGridViewAcct4)
        Me.GroupBoxAcct4.Controls.Add(Me.TxtAcct4_Name)
        Me.GroupBoxAcct4.Location = New System.Drawing.Point(19, 308)
        Me.GroupBoxAcct4.Name = "GroupBoxAcct4"
        Me.GroupBoxAcct4.Size = New System.Drawing.Size(342, 295)
        Me.GroupBoxAcct4.TabIndex = 3
        Me.GroupBoxAcct4.TabStop = False
        Me.GroupBoxAcct4.Text = "4"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(18, 273)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 13)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "Balance DR/CR"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(18, 247)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(28, 13)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "Foot"
        '
        'TxtAcct4_BalanceCr
        '
        Me.TxtAcct4_BalanceCr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct4_BalanceCr.Location = New System.Drawing.Point(215, 271)
        Me.TxtAcct4_BalanceCr.Name = "TxtAcct4_BalanceCr"
        Me.TxtAcct4_BalanceCr.ReadOnly = True
        Me.TxtAcct4_BalanceCr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct4_BalanceCr.TabIndex = 6
        Me.TxtAcct4_BalanceCr.TabStop = False
        Me.TxtAcct4_BalanceCr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct4_BalanceDr
        '
        Me.TxtAcct4_BalanceDr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct4_BalanceDr.Location = New System.Drawing.Point(110, 271)
        Me.TxtAcct4_BalanceDr.Name = "TxtAcct4_BalanceDr"
        Me.TxtAcct4_BalanceDr.ReadOnly = True
        Me.TxtAcct4_BalanceDr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct4_BalanceDr.TabIndex = 5
        Me.TxtAcct4_BalanceDr.TabStop = False
        Me.TxtAcct4_BalanceDr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct4_FootCR
        '
        Me.TxtAcct4_FootCR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct4_FootCR.Location = New System.Drawing.Point(215, 245)
        Me.TxtAcct4_FootCR.Name = "TxtAcct4_FootCR"
        Me.TxtAcct4_FootCR.ReadOnly = True
        Me.TxtAcct4_FootCR.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct4_FootCR.TabIndex = 4
        Me.TxtAcct4_FootCR.TabStop = False
        Me.TxtAcct4_FootCR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct4_FootDr
        '
        Me.TxtAcct4_FootDr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct4_FootDr.Location = New System.Drawing.Point(110, 245)
        Me.TxtAcct4_FootDr.Name = "TxtAcct4_FootDr"
        Me.TxtAcct4_FootDr.ReadOnly = True
        Me.TxtAcct4_FootDr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct4_FootDr.TabIndex = 3
        Me.TxtAcct4_FootDr.TabStop = False
        Me.TxtAcct4_FootDr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label17.Location = New System.Drawing.Point(115, 64)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(203, 10)
        Me.Label17.TabIndex = 12
        '
        'TxtAcct4_Type
        '
        Me.TxtAcct4_Type.Location = New System.Drawing.Point(21, 15)
        Me.TxtAcct4_Type.MaxLength = 20
        Me.TxtAcct4_Type.Name = "TxtAcct4_Type"
        Me.TxtAcct4_Type.ReadOnly = True
        Me.TxtAcct4_Type.Size = New System.Drawing.Size(297, 20)
        Me.TxtAcct4_Type.TabIndex = 1
        Me.TxtAcct4_Type.TabStop = False
        Me.TxtAcct4_Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DataGridViewAcct4
        '
        Me.DataGridViewAcct4.AllowUserToAddRows = False
        Me.DataGridViewAcct4.AllowUserToDeleteRows = False
        Me.DataGridViewAcct4.AutoGenerateColumns = False
        Me.DataGridViewAcct4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewAcct4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        Me.DataGridViewAcct4.DataSource = Me.DataViewEntriesAcct4
        Me.DataGridViewAcct4.Location = New System.Drawing.Point(21, 77)
        Me.DataGridViewAcct4.MultiSelect = False
        Me.DataGridViewAcct4.Name = "DataGridViewAcct4"
        Me.DataGridViewAcct4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridViewAcct4.Size = New System.Drawing.Size(297, 161)
        Me.DataGridViewAcct4.TabIndex = 0
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn11.Frozen = True
        Me.DataGridViewTextBoxColumn11.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "AccountNumber"
        Me.DataGridViewTextBoxColumn12.Frozen = True
        Me.DataGridViewTextBoxColumn12.HeaderText = "AccountNumber"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "EntryNumber"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.LightGray
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn13.Frozen = True
        Me.DataGridViewTextBoxColumn13.HeaderText = "Entry#"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn13.Width = 50
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Debit"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn14.DividerWidth = 10
        Me.DataGridViewTextBoxColumn14.Frozen = True
        Me.DataGridViewTextBoxColumn14.HeaderText = "Debit"
        Me.DataGridViewTextBoxColumn14.MaxInputLength = 17
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Credit"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn15.Frozen = True
        Me.DataGridViewTextBoxColumn15.HeaderText = "Credit"
        Me.DataGridViewTextBoxColumn15.MaxInputLength = 17
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataViewEntriesAcct4
        '
        Me.DataViewEntriesAcct4.AllowDelete = False
        Me.DataViewEntriesAcct4.RowFilter = "AccountNumber = 4"
        Me.DataViewEntriesAcct4.Sort = "EntryNumber ASC"
        Me.DataViewEntriesAcct4.Table = Me.DataSet11.dtEntries
        '
        'TxtAcct4_Name
        '
        Me.TxtAcct4_Name.Location = New System.Drawing.Point(21, 41)
        Me.TxtAcct4_Name.MaxLength = 40
        Me.TxtAcct4_Name.Name = "TxtAcct4_Name"
        Me.TxtAcct4_Name.ReadOnly = True
        Me.TxtAcct4_Name.Size = New System.Drawing.Size(297, 20)
        Me.TxtAcct4_Name.TabIndex = 2
        Me.TxtAcct4_Name.TabStop = False
        '
        'GroupBoxAcct3
        '
        Me.GroupBoxAcct3.BackColor = System.Drawing.Color.Ivory
        Me.GroupBoxAcct3.Controls.Add(Me.Label11)
        Me.GroupBoxAcct3.Controls.Add(Me.Label12)
        Me.GroupBoxAcct3.Controls.Add(Me.TxtAcct3_BalanceCr)
        Me.GroupBoxAcct3.Controls.Add(Me.TxtAcct3_BalanceDr)
        Me.GroupBoxAcct3.Controls.Add(Me.TxtAcct3_FootCR)
        Me.GroupBoxAcct3.Controls.Add(Me.TxtAcct3_FootDr)
        Me.GroupBoxAcct3.Controls.Add(Me.Label13)
        Me.GroupBoxAcct3.Controls.Add(Me.TxtAcct3_Type)
        Me.GroupBoxAcct3.Controls.Add(Me.DataGridViewAcct3)
        Me.GroupBoxAcct3.Controls.Add(Me.TxtAcct3_Name)
        Me.GroupBoxAcct3.Location = New System.Drawing.Point(723, 6)
        Me.GroupBoxAcct3.Name = "GroupBoxAcct3"
        Me.GroupBoxAcct3.Size = New System.Drawing.Size(342, 295)
        Me.GroupBoxAcct3.TabIndex = 2
        Me.GroupBoxAcct3.TabStop = False
        Me.GroupBoxAcct3.Text = "3"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(18, 273)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 13)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Balance DR/CR"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(18, 247)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 13)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "Foot"
        '
        'TxtAcct3_BalanceCr
        '
        Me.TxtAcct3_BalanceCr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct3_BalanceCr.Location = New System.Drawing.Point(215, 271)
        Me.TxtAcct3_BalanceCr.Name = "TxtAcct3_BalanceCr"
        Me.TxtAcct3_BalanceCr.ReadOnly = True
        Me.TxtAcct3_BalanceCr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct3_BalanceCr.TabIndex = 6
        Me.TxtAcct3_BalanceCr.TabStop = False
        Me.TxtAcct3_BalanceCr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct3_BalanceDr
        '
        Me.TxtAcct3_BalanceDr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct3_BalanceDr.Location = New System.Drawing.Point(110, 271)
        Me.TxtAcct3_BalanceDr.Name = "TxtAcct3_BalanceDr"
        Me.TxtAcct3_BalanceDr.ReadOnly = True
        Me.TxtAcct3_BalanceDr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct3_BalanceDr.TabIndex = 5
        Me.TxtAcct3_BalanceDr.TabStop = False
        Me.TxtAcct3_BalanceDr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct3_FootCR
        '
        Me.TxtAcct3_FootCR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct3_FootCR.Location = New System.Drawing.Point(215, 245)
        Me.TxtAcct3_FootCR.Name = "TxtAcct3_FootCR"
        Me.TxtAcct3_FootCR.ReadOnly = True
        Me.TxtAcct3_FootCR.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct3_FootCR.TabIndex = 4
        Me.TxtAcct3_FootCR.TabStop = False
        Me.TxtAcct3_FootCR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct3_FootDr
        '
        Me.TxtAcct3_FootDr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct3_FootDr.Location = New System.Drawing.Point(110, 245)
        Me.TxtAcct3_FootDr.Name = "TxtAcct3_FootDr"
        Me.TxtAcct3_FootDr.ReadOnly = True
        Me.TxtAcct3_FootDr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct3_FootDr.TabIndex = 3
        Me.TxtAcct3_FootDr.TabStop = False
        Me.TxtAcct3_FootDr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label13.Location = New System.Drawing.Point(115, 64)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(203, 10)
        Me.Label13.TabIndex = 12
        '
        'TxtAcct3_Type
        '
        Me.TxtAcct3_Type.Location = New System.Drawing.Point(21, 15)
        Me.TxtAcct3_Type.MaxLength = 20
        Me.TxtAcct3_Type.Name = "TxtAcct3_Type"
        Me.TxtAcct3_Type.ReadOnly = True
        Me.TxtAcct3_Type.Size = New System.Drawing.Size(297, 20)
        Me.TxtAcct3_Type.TabIndex = 1
        Me.TxtAcct3_Type.TabStop = False
        Me.TxtAcct3_Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DataGridViewAcct3
        '
        Me.DataGridViewAcct3.AllowUserToAddRows = False
        Me.DataGridViewAcct3.AllowUserToDeleteRows = False
        Me.DataGridViewAcct3.AutoGenerateColumns = False
        Me.DataGridViewAcct3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewAcct3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        Me.DataGridViewAcct3.DataSource = Me.DataViewEntriesAcct3
        Me.DataGridViewAcct3.Location = New System.Drawing.Point(21, 77)
        Me.DataGridViewAcct3.MultiSelect = False
        Me.DataGridViewAcct3.Name = "DataGridViewAcct3"
        Me.DataGridViewAcct3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridViewAcct3.Size = New System.Drawing.Size(297, 161)
        Me.DataGridViewAcct3.TabIndex = 0
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn6.Frozen = True
        Me.DataGridViewTextBoxColumn6.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "AccountNumber"
        Me.DataGridViewTextBoxColumn7.Frozen = True
        Me.DataGridViewTextBoxColumn7.HeaderText = "AccountNumber"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "EntryNumber"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.LightGray
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewTextBoxColumn8.Frozen = True
        Me.DataGridViewTextBoxColumn8.HeaderText = "Entry#"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn8.Width = 50
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Debit"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N2"
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn9.DividerWidth = 10
        Me.DataGridViewTextBoxColumn9.Frozen = True
        Me.DataGridViewTextBoxColumn9.HeaderText = "Debit"
        Me.DataGridViewTextBoxColumn9.MaxInputLength = 17
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Credit"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn10.Frozen = True
        Me.DataGridViewTextBoxColumn10.HeaderText = "Credit"
        Me.DataGridViewTextBoxColumn10.MaxInputLength = 17
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataViewEntriesAcct3
        '
        Me.DataViewEntriesAcct3.AllowDelete = False
        Me.DataViewEntriesAcct3.RowFilter = "AccountNumber = 3"
        Me.DataViewEntriesAcct3.Sort = "EntryNumber ASC"
        Me.DataViewEntriesAcct3.Table = Me.DataSet11.dtEntries
        '
        'TxtAcct3_Name
        '
        Me.TxtAcct3_Name.Location = New System.Drawing.Point(21, 41)
        Me.TxtAcct3_Name.MaxLength = 40
        Me.TxtAcct3_Name.Name = "TxtAcct3_Name"
        Me.TxtAcct3_Name.ReadOnly = True
        Me.TxtAcct3_Name.Size = New System.Drawing.Size(297, 20)
        Me.TxtAcct3_Name.TabIndex = 2
        Me.TxtAcct3_Name.TabStop = False
        '
        'GroupBoxAcct2
        '
        Me.GroupBoxAcct2.BackColor = System.Drawing.Color.Ivory
        Me.GroupBoxAcct2.Controls.Add(Me.Label8)
        Me.GroupBoxAcct2.Controls.Add(Me.Label9)
        Me.GroupBoxAcct2.Controls.Add(Me.TxtAcct2_BalanceCr)
        Me.GroupBoxAcct2.Controls.Add(Me.TxtAcct2_BalanceDr)
        Me.GroupBoxAcct2.Controls.Add(Me.TxtAcct2_FootCR)
        Me.GroupBoxAcct2.Controls.Add(Me.TxtAcct2_FootDr)
        Me.GroupBoxAcct2.Controls.Add(Me.Label10)
        Me.GroupBoxAcct2.Controls.Add(Me.TxtAcct2_Type)
        Me.GroupBoxAcct2.Controls.Add(Me.DataGridViewAcct2)
        Me.GroupBoxAcct2.Controls.Add(Me.TxtAcct2_Name)
        Me.GroupBoxAcct2.Location = New System.Drawing.Point(367, 6)
        Me.GroupBoxAcct2.Name = "GroupBoxAcct2"
        Me.GroupBoxAcct2.Size = New System.Drawing.Size(342, 295)
        Me.GroupBoxAcct2.TabIndex = 1
        Me.GroupBoxAcct2.TabStop = False
        Me.GroupBoxAcct2.Text = "2"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(18, 273)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 13)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Balance DR/CR"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(18, 247)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(28, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Foot"
        '
        'TxtAcct2_BalanceCr
        '
        Me.TxtAcct2_BalanceCr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct2_BalanceCr.Location = New System.Drawing.Point(215, 271)
        Me.TxtAcct2_BalanceCr.Name = "TxtAcct2_BalanceCr"
        Me.TxtAcct2_BalanceCr.ReadOnly = True
        Me.TxtAcct2_BalanceCr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct2_BalanceCr.TabIndex = 6
        Me.TxtAcct2_BalanceCr.TabStop = False
        Me.TxtAcct2_BalanceCr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct2_BalanceDr
        '
        Me.TxtAcct2_BalanceDr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct2_BalanceDr.Location = New System.Drawing.Point(110, 271)
        Me.TxtAcct2_BalanceDr.Name = "TxtAcct2_BalanceDr"
        Me.TxtAcct2_BalanceDr.ReadOnly = True
        Me.TxtAcct2_BalanceDr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct2_BalanceDr.TabIndex = 5
        Me.TxtAcct2_BalanceDr.TabStop = False
        Me.TxtAcct2_BalanceDr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct2_FootCR
        '
        Me.TxtAcct2_FootCR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct2_FootCR.Location = New System.Drawing.Point(215, 245)
        Me.TxtAcct2_FootCR.Name = "TxtAcct2_FootCR"
        Me.TxtAcct2_FootCR.ReadOnly = True
        Me.TxtAcct2_FootCR.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct2_FootCR.TabIndex = 4
        Me.TxtAcct2_FootCR.TabStop = False
        Me.TxtAcct2_FootCR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct2_FootDr
        '
        Me.TxtAcct2_FootDr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct2_FootDr.Location = New System.Drawing.Point(110, 245)
        Me.TxtAcct2_FootDr.Name = "TxtAcct2_FootDr"
        Me.TxtAcct2_FootDr.ReadOnly = True
        Me.TxtAcct2_FootDr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct2_FootDr.TabIndex = 3
        Me.TxtAcct2_FootDr.TabStop = False
        Me.TxtAcct2_FootDr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Label10.Location = New System.Drawing.Point(115, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(203, 10)
        Me.Label10.TabIndex = 12
        '
        'TxtAcct2_Type
        '
        Me.TxtAcct2_Type.Location = New System.Drawing.Point(21, 15)
        Me.TxtAcct2_Type.MaxLength = 20
        Me.TxtAcct2_Type.Name = "TxtAcct2_Type"
        Me.TxtAcct2_Type.ReadOnly = True
        Me.TxtAcct2_Type.Size = New System.Drawing.Size(297, 20)
        Me.TxtAcct2_Type.TabIndex = 1
        Me.TxtAcct2_Type.TabStop = False
        Me.TxtAcct2_Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DataGridViewAcct2
        '
        Me.DataGridViewAcct2.AllowUserToAddRows = False
        Me.DataGridViewAcct2.AllowUserToDeleteRows = False
        Me.DataGridViewAcct2.AutoGenerateColumns = False
        Me.DataGridViewAcct2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewAcct2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.DataGridViewAcct2.DataSource = Me.DataViewEntriesAcct2
        Me.DataGridViewAcct2.Location = New System.Drawing.Point(21, 77)
        Me.DataGridViewAcct2.MultiSelect = False
        Me.DataGridViewAcct2.Name = "DataGridViewAcct2"
        Me.DataGridViewAcct2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridViewAcct2.Size = New System.Drawing.Size(297, 161)
        Me.DataGridViewAcct2.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn1.Frozen = True
        Me.DataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "AccountNumber"
        Me.DataGridViewTextBoxColumn2.Frozen = True
        Me.DataGridViewTextBoxColumn2.HeaderText = "AccountNumber"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "EntryNumber"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.LightGray
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewTextBoxColumn3.Frozen = True
        Me.DataGridViewTextBoxColumn3.HeaderText = "Entry#"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 50
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Debit"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridViewTextBoxColumn4.DividerWidth = 10
        Me.DataGridViewTextBoxColumn4.Frozen = True
        Me.DataGridViewTextBoxColumn4.HeaderText = "Debit"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 17
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Credit"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Format = "N2"
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridViewTextBoxColumn5.Frozen = True
        Me.DataGridViewTextBoxColumn5.HeaderText = "Credit"
        Me.DataGridViewTextBoxColumn5.MaxInputLength = 17
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataViewEntriesAcct2
        '
        Me.DataViewEntriesAcct2.AllowDelete = False
        Me.DataViewEntriesAcct2.RowFilter = "AccountNumber = 2"
        Me.DataViewEntriesAcct2.Sort = "EntryNumber ASC"
        Me.DataViewEntriesAcct2.Table = Me.DataSet11.dtEntries
        '
        'TxtAcct2_Name
        '
        Me.TxtAcct2_Name.Location = New System.Drawing.Point(21, 41)
        Me.TxtAcct2_Name.MaxLength = 40
        Me.TxtAcct2_Name.Name = "TxtAcct2_Name"
        Me.TxtAcct2_Name.ReadOnly = True
        Me.TxtAcct2_Name.Size = New System.Drawing.Size(297, 20)
        Me.TxtAcct2_Name.TabIndex = 2
        Me.TxtAcct2_Name.TabStop = False
        '
        'GroupBoxAcct1
        '
        Me.GroupBoxAcct1.BackColor = System.Drawing.Color.Ivory
        Me.GroupBoxAcct1.Controls.Add(Me.LblAcct1_Balance)
        Me.GroupBoxAcct1.Controls.Add(Me.LblAcct1_Foot)
        Me.GroupBoxAcct1.Controls.Add(Me.TxtAcct1_BalanceCr)
        Me.GroupBoxAcct1.Controls.Add(Me.TxtAcct1_BalanceDr)
        Me.GroupBoxAcct1.Controls.Add(Me.TxtAcct1_FootCR)
        Me.GroupBoxAcct1.Controls.Add(Me.TxtAcct1_FootDr)
        Me.GroupBoxAcct1.Controls.Add(Me.LblAcct1_T_Top)
        Me.GroupBoxAcct1.Controls.Add(Me.TxtAcct1_Type)
        Me.GroupBoxAcct1.Controls.Add(Me.DataGridViewAcct1)
        Me.GroupBoxAcct1.Controls.Add(Me.TxtAcct1_Name)
        Me.GroupBoxAcct1.Location = New System.Drawing.Point(19, 6)
        Me.GroupBoxAcct1.Name = "GroupBoxAcct1"
        Me.GroupBoxAcct1.Size = New System.Drawing.Size(342, 295)
        Me.GroupBoxAcct1.TabIndex = 0
        Me.GroupBoxAcct1.TabStop = False
        Me.GroupBoxAcct1.Text = "1"
        '
        'LblAcct1_Balance
        '
        Me.LblAcct1_Balance.AutoSize = True
        Me.LblAcct1_Balance.Location = New System.Drawing.Point(18, 273)
        Me.LblAcct1_Balance.Name = "LblAcct1_Balance"
        Me.LblAcct1_Balance.Size = New System.Drawing.Size(85, 13)
        Me.LblAcct1_Balance.TabIndex = 18
        Me.LblAcct1_Balance.Text = "Balance DR/CR"
        '
        'LblAcct1_Foot
        '
        Me.LblAcct1_Foot.AutoSize = True
        Me.LblAcct1_Foot.Location = New System.Drawing.Point(18, 247)
        Me.LblAcct1_Foot.Name = "LblAcct1_Foot"
        Me.LblAcct1_Foot.Size = New System.Drawing.Size(28, 13)
        Me.LblAcct1_Foot.TabIndex = 17
        Me.LblAcct1_Foot.Text = "Foot"
        '
        'TxtAcct1_BalanceCr
        '
        Me.TxtAcct1_BalanceCr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct1_BalanceCr.Location = New System.Drawing.Point(215, 271)
        Me.TxtAcct1_BalanceCr.Name = "TxtAcct1_BalanceCr"
        Me.TxtAcct1_BalanceCr.ReadOnly = True
        Me.TxtAcct1_BalanceCr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct1_BalanceCr.TabIndex = 6
        Me.TxtAcct1_BalanceCr.TabStop = False
        Me.TxtAcct1_BalanceCr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct1_BalanceDr
        '
        Me.TxtAcct1_BalanceDr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct1_BalanceDr.Location = New System.Drawing.Point(110, 271)
        Me.TxtAcct1_BalanceDr.Name = "TxtAcct1_BalanceDr"
        Me.TxtAcct1_BalanceDr.ReadOnly = True
        Me.TxtAcct1_BalanceDr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct1_BalanceDr.TabIndex = 5
        Me.TxtAcct1_BalanceDr.TabStop = False
        Me.TxtAcct1_BalanceDr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct1_FootCR
        '
        Me.TxtAcct1_FootCR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct1_FootCR.Location = New System.Drawing.Point(215, 245)
        Me.TxtAcct1_FootCR.Name = "TxtAcct1_FootCR"
        Me.TxtAcct1_FootCR.ReadOnly = True
        Me.TxtAcct1_FootCR.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct1_FootCR.TabIndex = 4
        Me.TxtAcct1_FootCR.TabStop = False
        Me.TxtAcct1_FootCR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcct1_FootDr
        '
        Me.TxtAcct1_FootDr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcct1_FootDr.Location = New System.Drawing.Point(110, 245)
        Me.TxtAcct1_FootDr.Name = "TxtAcct1_FootDr"
        Me.TxtAcct1_FootDr.ReadOnly = True
        Me.TxtAcct1_FootDr.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcct1_FootDr.TabIndex = 3
        Me.TxtAcct1_FootDr.TabStop = False
        Me.TxtAcct1_FootDr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblAcct1_T_Top
        '
        Me.LblAcct1_T_Top.BackColor = System.Drawing.SystemColors.ControlDark
        Me.LblAcct1_T_Top.Location = New System.Drawing.Point(115, 64)
        Me.LblAcct1_T_Top.Name = "LblAcct1_T_Top"
        Me.LblAcct1_T_Top.Size = New System.Drawing.Size(203, 10)
        Me.LblAcct1_T_Top.TabIndex = 12
        '
        'TxtAcct1_Type
        '
        Me.TxtAcct1_Type.Location = New System.Drawing.Point(21, 15)
        Me.TxtAcct1_Type.MaxLength = 20
        Me.TxtAcct1_Type.Name = "TxtAcct1_Type"
        Me.TxtAcct1_Type.ReadOnly = True
        Me.TxtAcct1_Type.Size = New System.Drawing.Size(297, 20)
        Me.TxtAcct1_Type.TabIndex = 1
        Me.TxtAcct1_Type.TabStop = False
        Me.TxtAcct1_Type.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DataGridViewAcct1
        '
        Me.DataGridViewAcct1.AllowUserToAddRows = False
        Me.DataGridViewAcct1.AllowUserToDeleteRows = False
        Me.DataGridViewAcct1.AutoGenerateColumns = False
        Me.DataGridViewAcct1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewAcct1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.AccountNumberDataGridViewTextBoxColumn, Me.EntryNumberDataGridViewTextBoxColumn, Me.DebitCol, Me.CreditCol})
        Me.DataGridViewAcct1.DataSource = Me.DataViewEntriesAcct1
        Me.DataGridViewAcct1.Location = New System.Drawing.Point(21, 77)
        Me.DataGridViewAcct1.MultiSelect = False
        Me.DataGridViewAcct1.Name = "DataGridViewAcct1"
        Me.DataGridViewAcct1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridViewAcct1.Size = New System.Drawing.Size(297, 161)
        Me.DataGridViewAcct1.TabIndex = 0
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.Frozen = True
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.Visible = False
        '
        'AccountNumberDataGridViewTextBoxColumn
        '
        Me.AccountNumberDataGridViewTextBoxColumn.DataPropertyName = "AccountNumber"
        Me.AccountNumberDataGridViewTextBoxColumn.Frozen = True
        Me.AccountNumberDataGridViewTextBoxColumn.HeaderText = "AccountNumber"
        Me.AccountNumberDataGridViewTextBoxColumn.Name = "AccountNumberDataGridViewTextBoxColumn"
        Me.AccountNumberDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.AccountNumberDataGridViewTextBoxColumn.Visible = False
        '
        'EntryNumberDataGridViewTextBoxColumn
        '
        Me.EntryNumberDataGridViewTextBoxColumn.DataPropertyName = "EntryNumber"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.LightGray
        Me.EntryNumberDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle25
        Me.EntryNumberDataGridViewTextBoxColumn.Frozen = True
        Me.EntryNumberDataGridViewTextBoxColumn.HeaderText = "Entry#"
        Me.EntryNumberDataGridViewTextBoxColumn.Name = "EntryNumberDataGridViewTextBoxColumn"
        Me.EntryNumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.EntryNumberDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.EntryNumberDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.EntryNumberDataGridViewTextBoxColumn.Width = 50
        '
        'DebitCol
        '
        Me.DebitCol.DataPropertyName = "Debit"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Format = "N2"
        Me.DebitCol.DefaultCellStyle = DataGridViewCellStyle26
        Me.DebitCol.DividerWidth = 10
        Me.DebitCol.Frozen = True
        Me.DebitCol.HeaderText = "Debit"
        Me.DebitCol.MaxInputLength = 17
        Me.DebitCol.Name = "DebitCol"
        Me.DebitCol.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DebitCol.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'CreditCol
        '
        Me.CreditCol.DataPropertyName = "Credit"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Format = "N2"
        Me.CreditCol.DefaultCellStyle = DataGridViewCellStyle27
        Me.CreditCol.Frozen = True
        Me.CreditCol.HeaderText = "Credit"
        Me.CreditCol.MaxInputLength = 17
        Me.CreditCol.Name = "CreditCol"
        Me.CreditCol.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CreditCol.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataViewEntriesAcct1
        '
        Me.DataViewEntriesAcct1.AllowDelete = False
        Me.DataViewEntriesAcct1.RowFilter = "AccountNumber = 1"
        Me.DataViewEntriesAcct1.Sort = "EntryNumber ASC"
        Me.DataViewEntriesAcct1.Table = Me.DataSet11.dtEntries
        '
        'TxtAcct1_Name
        '
        Me.TxtAcct1_Name.Location = New System.Drawing.Point(21, 41)
        Me.TxtAcct1_Name.MaxLength = 40
        Me.TxtAcct1_Name.Name = "TxtAcct1_Name"
        Me.TxtAcct1_Name.ReadOnly = True
        Me.TxtAcct1_Name.Size = New System.Drawing.Size(297, 20)
        Me.TxtAcct1_Name.TabIndex = 2
        Me.TxtAcct1_Name.TabStop = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(343, 756)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(14, 13)
        Me.Label33.TabIndex = 29
        Me.Label33.Text = "="
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(144, 732)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(37, 13)
        Me.Label36.TabIndex = 28
        Me.Label36.Text = "Debits"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(238, 733)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(45, 13)
        Me.Label35.TabIndex = 27
        Me.Label35.Text = "- Credits"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(15, 755)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(31, 13)
        Me.Label34.TabIndex = 26
        Me.Label34.Text = "Total"
        '
        'TextBoxDifferenceTLDRCR
        '
        Me.TextBoxDifferenceTLDRCR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxDifferenceTLDRCR.Location = New System.Drawing.Point(358, 753)
        Me.TextBoxDifferenceTLDRCR.Name = "TextBoxDifferenceTLDRCR"
        Me.TextBoxDifferenceTLDRCR.ReadOnly = True
        Me.TextBoxDifferenceTLDRCR.Size = New System.Drawing.Size(95, 20)
        Me.TextBoxDifferenceTLDRCR.TabIndex = 24
        Me.TextBoxDifferenceTLDRCR.TabStop = False
        Me.TextBoxDifferenceTLDRCR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxTotalCredits
        '
        Me.TextBoxTotalCredits.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxTotalCredits.Location = New System.Drawing.Point(245, 753)
        Me.TextBoxTotalCredits.Name = "TextBoxTotalCredits"
        Me.TextBoxTotalCredits.ReadOnly = True
        Me.TextBoxTotalCredits.Size = New System.Drawing.Size(95, 20)
        Me.TextBoxTotalCredits.TabIndex = 23
        Me.TextBoxTotalCredits.TabStop = False
        Me.TextBoxTotalCredits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxTotalDebits
        '
        Me.TextBoxTotalDebits.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBoxTotalDebits.Location = New System.Drawing.Point(144, 753)
        Me.TextBoxTotalDebits.Name = "TextBoxTotalDebits"
        Me.TextBoxTotalDebits.ReadOnly = True
        Me.TextBoxTotalDebits.Size = New System.Drawing.Size(95, 20)
        Me.TextBoxTotalDebits.TabIndex = 22
        Me.TextBoxTotalDebits.TabStop = False
        Me.TextBoxTotalDebits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtJournalEntrySummaryNetDRCR
        '
        Me.TxtJournalEntrySummaryNetDRCR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtJournalEntrySummaryNetDRCR.Location = New System.Drawing.Point(357, 510)
        Me.TxtJournalEntrySummaryNetDRCR.Name = "TxtJournalEntrySummaryNetDRCR"
        Me.TxtJournalEntrySummaryNetDRCR.ReadOnly = True
        Me.TxtJournalEntrySummaryNetDRCR.Size = New System.Drawing.Size(95, 20)
        Me.TxtJournalEntrySummaryNetDRCR.TabIndex = 4
        Me.TxtJournalEntrySummaryNetDRCR.TabStop = False
        Me.TxtJournalEntrySummaryNetDRCR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 520)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(206, 13)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "Journal Entry Summary Net(Debit+/Credit-)"
        '
        'DataGridViewJournalNetDRCR
        '
        Me.DataGridViewJournalNetDRCR.AllowUserToAddRows = False
        Me.DataGridViewJournalNetDRCR.AllowUserToDeleteRows = False
        Me.DataGridViewJournalNetDRCR.AutoGenerateColumns = False
        Me.DataGridViewJournalNetDRCR.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewJournalNetDRCR.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumberDataGridViewTextBoxColumn, Me.DateDataGridViewTextBoxColumn, Me.ExplanationDataGridViewTextBoxColumn1, Me.ValueDataGridViewTextBoxColumn2})
        Me.DataGridViewJournalNetDRCR.DataSource = Me.DataViewJournalHeader
        Me.DataGridViewJournalNetDRCR.Location = New System.Drawing.Point(9, 536)
        Me.DataGridViewJournalNetDRCR.MultiSelect = False
        Me.DataGridViewJournalNetDRCR.Name = "DataGridViewJournalNetDRCR"
        Me.DataGridViewJournalNetDRCR.ReadOnly = True
        Me.DataGridViewJournalNetDRCR.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridViewJournalNetDRCR.Size = New System.Drawing.Size(449, 180)
        Me.DataGridViewJournalNetDRCR.TabIndex = 5
        '
        'NumberDataGridViewTextBoxColumn
        '
        Me.NumberDataGridViewTextBoxColumn.DataPropertyName = "Number"
        Me.NumberDataGridViewTextBoxColumn.HeaderText = "Number"
        Me.NumberDataGridViewTextBoxColumn.Name = "NumberDataGridViewTextBoxColumn"
        Me.NumberDataGridViewTextBoxColumn.ReadOnly = True
        Me.NumberDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DateDataGridViewTextBoxColumn
        '
        Me.DateDataGridViewTextBoxColumn.DataPropertyName = "_Date"
        Me.DateDataGridViewTextBoxColumn.HeaderText = "_Date"
        Me.DateDataGridViewTextBoxColumn.Name = "DateDataGridViewTextBoxColumn"
        Me.DateDataGridViewTextBoxColumn.ReadOnly = True
        Me.DateDataGridViewTextBoxColumn.Visible = False
        '
        'ExplanationDataGridViewTextBoxColumn1
        '
        Me.ExplanationDataGridViewTextBoxColumn1.DataPropertyName = "Explanation"
        Me.ExplanationDataGridViewTextBoxColumn1.HeaderText = "Explanation"
        Me.ExplanationDataGridViewTextBoxColumn1.Name = "ExplanationDataGridViewTextBoxColumn1"
        Me.ExplanationDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ExplanationDataGridViewTextBoxColumn1.Visible = False
        '
        'ValueDataGridViewTextBoxColumn2
        '
        Me.ValueDataGridViewTextBoxColumn2.DataPropertyName = "Value"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Format = "N2"
        DataGridViewCellStyle28.NullValue = Nothing
        Me.ValueDataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle28
        Me.ValueDataGridViewTextBoxColumn2.HeaderText = "Value"
        Me.ValueDataGridViewTextBoxColumn2.Name = "ValueDataGridViewTextBoxColumn2"
        Me.ValueDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataViewJournalHeader
        '
        Me.DataViewJournalHeader.AllowDelete = False
        Me.DataViewJournalHeader.AllowEdit = False
        Me.DataViewJournalHeader.AllowNew = False
        Me.DataViewJournalHeader.Table = Me.DataSet11.dtJournalHeader
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TxtAcctEquationEquitybyTypeExpenses)
        Me.GroupBox2.Controls.Add(Me.TxtAcctEquationEquitybyTypeRevenue)
        Me.GroupBox2.Controls.Add(Me.TxtAcctEquationEquitybyType)
        Me.GroupBox2.Location = New System.Drawing.Point(11, 203)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(441, 97)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "* Owner's Equity by Account  Type"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(125, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(154, 13)
        Me.Label6.TabIndex = 24
        Me.Label6.Text = "Revenue                 - Expenses"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(116, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Owner's Equity           +"
        '
        'TxtAcctEquationEquitybyTypeExpenses
        '
        Me.TxtAcctEquationEquitybyTypeExpenses.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcctEquationEquitybyTypeExpenses.Location = New System.Drawing.Point(229, 42)
        Me.TxtAcctEquationEquitybyTypeExpenses.Name = "TxtAcctEquationEquitybyTypeExpenses"
        Me.TxtAcctEquationEquitybyTypeExpenses.ReadOnly = True
        Me.TxtAcctEquationEquitybyTypeExpenses.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcctEquationEquitybyTypeExpenses.TabIndex = 2
        Me.TxtAcctEquationEquitybyTypeExpenses.TabStop = False
        Me.TxtAcctEquationEquitybyTypeExpenses.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcctEquationEquitybyTypeRevenue
        '
        Me.TxtAcctEquationEquitybyTypeRevenue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcctEquationEquitybyTypeRevenue.Location = New System.Drawing.Point(127, 42)
        Me.TxtAcctEquationEquitybyTypeRevenue.Name = "TxtAcctEquationEquitybyTypeRevenue"
        Me.TxtAcctEquationEquitybyTypeRevenue.ReadOnly = True
        Me.TxtAcctEquationEquitybyTypeRevenue.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcctEquationEquitybyTypeRevenue.TabIndex = 1
        Me.TxtAcctEquationEquitybyTypeRevenue.TabStop = False
        Me.TxtAcctEquationEquitybyTypeRevenue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcctEquationEquitybyType
        '
        Me.TxtAcctEquationEquitybyType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcctEquationEquitybyType.Location = New System.Drawing.Point(5, 42)
        Me.TxtAcctEquationEquitybyType.Name = "TxtAcctEquationEquitybyType"
        Me.TxtAcctEquationEquitybyType.ReadOnly = True
        Me.TxtAcctEquationEquitybyType.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcctEquationEquitybyType.TabIndex = 0
        Me.TxtAcctEquationEquitybyType.TabStop = False
        Me.TxtAcctEquationEquitybyType.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.PictureBoxAcctEquation)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.TxtAcctEquationNet)
        Me.GroupBox1.Controls.Add(Me.TxtAcctEquationEquity)
        Me.GroupBox1.Controls.Add(Me.TxtAcctEquationLiabilities)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.TxtAcctEquationAssets)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(441, 179)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Accounting Equation"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(323, 45)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 13)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "="
        '
        'PictureBoxAcctEquation
        '
        Me.PictureBoxAcctEquation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBoxAcctEquation.Location = New System.Drawing.Point(67, 65)
        Me.PictureBoxAcctEquation.Name = "PictureBoxAcctEquation"
        Me.PictureBoxAcctEquation.Size = New System.Drawing.Size(100, 108)
        Me.PictureBoxAcctEquation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBoxAcctEquation.TabIndex = 20
        Me.PictureBoxAcctEquation.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(109, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(11, 13)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "-"
        '
        'TxtAcctEquationNet
        '
        Me.TxtAcctEquationNet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcctEquationNet.Location = New System.Drawing.Point(341, 42)
        Me.TxtAcctEquationNet.Name = "TxtAcctEquationNet"
        Me.TxtAcctEquationNet.ReadOnly = True
        Me.TxtAcctEquationNet.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcctEquationNet.TabIndex = 3
        Me.TxtAcctEquationNet.TabStop = False
        Me.TxtAcctEquationNet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcctEquationEquity
        '
        Me.TxtAcctEquationEquity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcctEquationEquity.Location = New System.Drawing.Point(228, 42)
        Me.TxtAcctEquationEquity.Name = "TxtAcctEquationEquity"
        Me.TxtAcctEquationEquity.ReadOnly = True
        Me.TxtAcctEquationEquity.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcctEquationEquity.TabIndex = 2
        Me.TxtAcctEquationEquity.TabStop = False
        Me.TxtAcctEquationEquity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAcctEquationLiabilities
        '
        Me.TxtAcctEquationLiabilities.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcctEquationLiabilities.Location = New System.Drawing.Point(127, 42)
        Me.TxtAcctEquationLiabilities.Name = "TxtAcctEquationLiabilities"
        Me.TxtAcctEquationLiabilities.ReadOnly = True
        Me.TxtAcctEquationLiabilities.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcctEquationLiabilities.TabIndex = 1
        Me.TxtAcctEquationLiabilities.TabStop = False
        Me.TxtAcctEquationLiabilities.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(125, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(183, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Liabilities                 + Owner's Equity*"
        '
        'TxtAcctEquationAssets
        '
        Me.TxtAcctEquationAssets.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAcctEquationAssets.Location = New System.Drawing.Point(5, 42)
        Me.TxtAcctEquationAssets.Name = "TxtAcctEquationAssets"
        Me.TxtAcctEquationAssets.ReadOnly = True
        Me.TxtAcctEquationAssets.Size = New System.Drawing.Size(95, 20)
        Me.TxtAcctEquationAssets.TabIndex = 0
        Me.TxtAcctEquationAssets.TabStop = False
        Me.TxtAcctEquationAssets.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Assets                        ="
        '
        'TxtAccountTypeSummaryNetDRCR
        '
        Me.TxtAccountTypeSummaryNetDRCR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAccountTypeSummaryNetDRCR.Location = New System.Drawing.Point(358, 313)
        Me.TxtAccountTypeSummaryNetDRCR.Name = "TxtAccountTypeSummaryNetDRCR"
        Me.TxtAccountTypeSummaryNetDRCR.ReadOnly = True
        Me.TxtAccountTypeSummaryNetDRCR.Size = New System.Drawing.Size(95, 20)
        Me.TxtAccountTypeSummaryNetDRCR.TabIndex = 0
        Me.TxtAccountTypeSummaryNetDRCR.TabStop = False
        Me.TxtAccountTypeSummaryNetDRCR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 322)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(221, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Account Type Summary Net (Debit+)/(Credit-)"
        '
        'DataGridViewAllEntries
        '
        Me.DataGridViewAllEntries.AllowUserToAddRows = False
        Me.DataGridViewAllEntries.AllowUserToDeleteRows = False
        Me.DataGridViewAllEntries.AutoGenerateColumns = False
        Me.DataGridViewAllEntries.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewAllEntries.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn2, Me.AccountNumberDataGridViewTextBoxColumn1, Me.AccountNameDataGridViewTextBoxColumn, Me.AccountTypeDataGridViewTextBoxColumn, Me.EntryNumberDataGridViewTextBoxColumn1, Me.EntryDateDataGridViewTextBoxColumn, Me.DebitDataGridViewTextBoxColumn2, Me.CreditDataGridViewTextBoxColumn2, Me.ValueDataGridViewTextBoxColumn1, Me.ExplanationDataGridViewTextBoxColumn, Me.ActiveDataGridViewCheckBoxColumn})
        Me.DataGridViewAllEntries.DataSource = Me.DataViewEntriesAll
        Me.DataGridViewAllEntries.Location = New System.Drawing.Point(9, 852)
        Me.DataGridViewAllEntries.Name = "DataGridViewAllEntries"
        Me.DataGridViewAllEntries.ReadOnly = True
        Me.DataGridViewAllEntries.Size = New System.Drawing.Size(430, 59)
        Me.DataGridViewAllEntries.TabIndex = 1
        Me.DataGridViewAllEntries.Visible = False
        '
        'IDDataGridViewTextBoxColumn2
        '
        Me.IDDataGridViewTextBoxColumn2.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn2.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn2.Name = "IDDataGridViewTextBoxColumn2"
        Me.IDDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'AccountNumberDataGridViewTextBoxColumn1
        '
        Me.AccountNumberDataGridViewTextBoxColumn1.DataPropertyName = "AccountNumber"
        Me.AccountNumberDataGridViewTextBoxColumn1.HeaderText = "AccountNumber"
        Me.AccountNumberDataGridViewTextBoxColumn1.Name = "AccountNumberDataGridViewTextBoxColumn1"
        Me.AccountNumberDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'AccountNameDataGridViewTextBoxColumn
        '
        Me.AccountNameDataGridViewTextBoxColumn.DataPropertyName = "AccountName"
        Me.AccountNameDataGridViewTextBoxColumn.HeaderText = "AccountName"
        Me.AccountNameDataGridViewTextBoxColumn.Name = "AccountNameDataGridViewTextBoxColumn"
        Me.AccountNameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AccountTypeDataGridViewTextBoxColumn
        '
        Me.AccountTypeDataGridViewTextBoxColumn.DataPropertyName = "AccountType"
        Me.AccountTypeDataGridViewTextBoxColumn.HeaderText = "AccountType"
        Me.AccountTypeDataGridViewTextBoxColumn.Name = "AccountTypeDataGridViewTextBoxColumn"
        Me.AccountTypeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EntryNumberDataGridViewTextBoxColumn1
        '
        Me.EntryNumberDataGridViewTextBoxColumn1.DataPropertyName = "EntryNumber"
        Me.EntryNumberDataGridViewTextBoxColumn1.HeaderText = "EntryNumber"
        Me.EntryNumberDataGridViewTextBoxColumn1.Name = "EntryNumberDataGridViewTextBoxColumn1"
        Me.EntryNumberDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'EntryDateDataGridViewTextBoxColumn
        '
        Me.EntryDateDataGridViewTextBoxColumn.DataPropertyName = "EntryDate"
        Me.EntryDateDataGridViewTextBoxColumn.HeaderText = "EntryDate"
        Me.EntryDateDataGridViewTextBoxColumn.Name = "EntryDateDataGridViewTextBoxColumn"
        Me.EntryDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DebitDataGridViewTextBoxColumn2
        '
        Me.DebitDataGridViewTextBoxColumn2.DataPropertyName = "Debit"
        Me.DebitDataGridViewTextBoxColumn2.HeaderText = "Debit"
        Me.DebitDataGridViewTextBoxColumn2.Name = "DebitDataGridViewTextBoxColumn2"
        Me.DebitDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'CreditDataGridViewTextBoxColumn2
        '
        Me.CreditDataGridViewTextBoxColumn2.DataPropertyName = "Credit"
        Me.CreditDataGridViewTextBoxColumn2.HeaderText = "Credit"
        Me.CreditDataGridViewTextBoxColumn2.Name = "CreditDataGridViewTextBoxColumn2"
        Me.CreditDataGridViewTextBoxColumn2.ReadOnly = True
        '
        'ValueDataGridViewTextBoxColumn1
        '
        Me.ValueDataGridViewTextBoxColumn1.DataPropertyName = "Value"
        Me.ValueDataGridViewTextBoxColumn1.HeaderText = "Value"
        Me.ValueDataGridViewTextBoxColumn1.Name = "ValueDataGridViewTextBoxColumn1"
        Me.ValueDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'ExplanationDataGridViewTextBoxColumn
        '
        Me.ExplanationDataGridViewTextBoxColumn.DataPropertyName = "Explanation"
        Me.ExplanationDataGridViewTextBoxColumn.HeaderText = "Explanation"
        Me.ExplanationDataGridViewTextBoxColumn.Name = "ExplanationDataGridViewTextBoxColumn"
        Me.ExplanationDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ActiveDataGridViewCheckBoxColumn
        '
        Me.ActiveDataGridViewCheckBoxColumn.DataPropertyName = "Active"
        Me.ActiveDataGridViewCheckBoxColumn.HeaderText = "Active"
        Me.ActiveDataGridViewCheckBoxColumn.Name = "ActiveDataGridViewCheckBoxColumn"
        Me.ActiveDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'DataViewEntriesAll
        '
        Me.DataViewEntriesAll.Table = Me.DataSet11.dtEntries
        '
        'DataGridViewAcctEquation
        '
        Me.DataGridViewAcctEquation.AllowUserToAddRows = False
        Me.DataGridViewAcctEquation.AllowUserToDeleteRows = False
        Me.DataGridViewAcctEquation.AutoGenerateColumns = False
        Me.DataGridViewAcctEquation.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewAcctEquation.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn1, Me.TypeDataGridViewTextBoxColumn, Me.DebitDataGridViewTextBoxColumn1, Me.CreditDataGridViewTextBoxColumn1, Me.ValueDataGridViewTextBoxColumn})
        Me.DataGridViewAcctEquation.DataSource = Me.DataViewAccountingEquation
        Me.DataGridViewAcctEquation.Location = New System.Drawing.Point(9, 338)
        Me.DataGridViewAcctEquation.MultiSelect = False
        Me.DataGridViewAcctEquation.Name = "DataGridViewAcctEquation"
        Me.DataGridViewAcctEquation.ReadOnly = True
        Me.DataGridViewAcctEquation.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.DataGridViewAcctEquation.Size = New System.Drawing.Size(449, 150)
        Me.DataGridViewAcctEquation.TabIndex = 1
        '
        'IDDataGridViewTextBoxColumn1
        '
        Me.IDDataGridViewTextBoxColumn1.DataPropertyName = "ID"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Format = "N2"
        DataGridViewCellStyle29.NullValue = Nothing
        Me.IDDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle29
        Me.IDDataGridViewTextBoxColumn1.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn1.Name = "IDDataGridViewTextBoxColumn1"
        Me.IDDataGridViewTextBoxColumn1.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.IDDataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.IDDataGridViewTextBoxColumn1.Visible = False
        '
        'TypeDataGridViewTextBoxColumn
        '
        Me.TypeDataGridViewTextBoxColumn.DataPropertyName = "Type"
        Me.TypeDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.TypeDataGridViewTextBoxColumn.MaxInputLength = 20
        Me.TypeDataGridViewTextBoxColumn.Name = "TypeDataGridViewTextBoxColumn"
        Me.TypeDataGridViewTextBoxColumn.ReadOnly = True
        Me.TypeDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TypeDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DebitDataGridViewTextBoxColumn1
        '
        Me.DebitDataGridViewTextBoxColumn1.DataPropertyName = "Debit"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.Format = "N2"
        DataGridViewCellStyle30.NullValue = Nothing
        Me.DebitDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle30
        Me.DebitDataGridViewTextBoxColumn1.HeaderText = "Debit"
        Me.DebitDataGridViewTextBoxColumn1.Name = "DebitDataGridViewTextBoxColumn1"
        Me.DebitDataGridViewTextBoxColumn1.ReadOnly = True
        Me.DebitDataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DebitDataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'CreditDataGridViewTextBoxColumn1
        '
        Me.CreditDataGridViewTextBoxColumn1.DataPropertyName = "Credit"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Format = "N2"
        DataGridViewCellStyle31.NullValue = Nothing
        Me.CreditDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle31
        Me.CreditDataGridViewTextBoxColumn1.HeaderText = "Credit"
        Me.CreditDataGridViewTextBoxColumn1.Name = "CreditDataGridViewTextBoxColumn1"
        Me.CreditDataGridViewTextBoxColumn1.ReadOnly = True
        Me.CreditDataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.CreditDataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ValueDataGridViewTextBoxColumn
        '
        Me.ValueDataGridViewTextBoxColumn.DataPropertyName = "Value"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Format = "N2"
        DataGridViewCellStyle32.NullValue = Nothing
        Me.ValueDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle32
        Me.ValueDataGridViewTextBoxColumn.HeaderText = "Net DR+/CR-"
        Me.ValueDataGridViewTextBoxColumn.Name = "ValueDataGridViewTextBoxColumn"
        Me.ValueDataGridViewTextBoxColumn.ReadOnly = True
        Me.ValueDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ValueDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataViewAccountingEquation
        '
        Me.DataViewAccountingEquation.AllowDelete = False
        Me.DataViewAccountingEquation.AllowEdit = False
        Me.DataViewAccountingEquation.AllowNew = False
        Me.DataViewAccountingEquation.Table = Me.DataSet11.dtAccountTypes
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "ScaleBal.bmp")
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "(Breeze XML)|*.bxml"
        Me.OpenFileDialog1.Title = "Open "
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "(Breeze XML)|*.bxml"
        Me.SaveFileDialog1.Title = "Save As"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1278, 1001)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Breeze T-Accounts"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.GroupBoxAcct9.ResumeLayout(False)
        Me.GroupBoxAcct9.PerformLayout()
        CType(Me.DataGridViewAcct9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataViewEntriesAcct9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxAcct8.ResumeLayout(False)
        Me.GroupBoxAcct8.PerformLayout()
        CType(Me.DataGridViewAcct8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataViewEntriesAcct8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxAcct6.ResumeLayout(False)
        Me.GroupBoxAcct6.PerformLayout()
        CType(Me.DataGridViewAcct6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataViewEntriesAcct6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxAcct5.ResumeLayout(False)
        Me.GroupBoxAcct5.PerformLayout()
        CType(Me.DataGridViewAcct5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataViewEntriesAcct5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxAcct7.ResumeLayout(False)
        Me.GroupBoxAcct7.PerformLayout()
        CType(Me.DataGridViewAcct7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataViewEntriesAcct7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxAcct4.ResumeLayout(False)
        Me.GroupBoxAcct4.PerformLayout()
        CType(Me.DataGridViewAcct4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataViewEntriesAcct4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxAcct3.ResumeLayout(False)
        Me.GroupBoxAcct3.PerformLayout()
        CType(Me.DataGridViewAcct3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataViewEntriesAcct3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxAcct2.ResumeLayout(False)
        Me.GroupBoxAcct2.PerformLayout()
        CType(Me.DataGridViewAcct2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataViewEntriesAcct2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxAcct1.ResumeLayout(False)
        Me.GroupBoxAcct1.PerformLayout()
        CType(Me.DataGridViewAcct1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataViewEntriesAcct1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewJournalNetDRCR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataViewJournalHeader, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBoxAcctEquation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewAllEntries, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataViewEntriesAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewAcctEquation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataViewAccountingEquation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

    Friend WithEvents DataSet11 As TAcctAnalyzer.DataSet1
    Friend WithEvents DataViewEntriesAcct1 As System.Data.DataView
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBoxAcct1 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtAcct1_Type As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewAcct1 As System.Windows.Forms.DataGridView
    Friend WithEvents TxtAcct1_Name As System.Windows.Forms.TextBox
    Friend WithEvents mnuFileExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LblAcct1_T_Top As System.Windows.Forms.Label
    Friend WithEvents TxtAcct1_BalanceCr As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct1_BalanceDr As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct1_FootCR As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct1_FootDr As System.Windows.Forms.TextBox
    Friend WithEvents LblAcct1_Balance As System.Windows.Forms.Label
    Friend WithEvents LblAcct1_Foot As System.Windows.Forms.Label
    Friend WithEvents mnuEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditJournalEntryDetails As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditSep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEditLedgerAccounts As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReports As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFilesep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuToolsRecalculate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpContents As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpIndex As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelpSep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuHelpAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewShowAccountingEquation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewAnalytical As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewSep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DataGridViewAcctEquation As System.Windows.Forms.DataGridView
    Friend WithEvents DataViewAccountingEquation As System.Data.DataView
    Friend WithEvents DataGridViewAllEntries As System.Windows.Forms.DataGridView
    Friend WithEvents DataViewEntriesAll As System.Data.DataView
    Friend WithEvents IDDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountNumberDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountTypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntryNumberDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntryDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DebitDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreditDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExplanationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActiveDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtAccountTypeSummaryNetDRCR As System.Windows.Forms.TextBox
    Friend WithEvents IDDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DebitDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreditDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtAcctEquationNet As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcctEquationEquity As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcctEquationLiabilities As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtAcctEquationAssets As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents PictureBoxAcctEquation As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtAcctEquationEquitybyTypeExpenses As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcctEquationEquitybyTypeRevenue As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcctEquationEquitybyType As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxAcct2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtAcct2_BalanceCr As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct2_BalanceDr As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct2_FootCR As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct2_FootDr As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtAcct2_Type As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewAcct2 As System.Windows.Forms.DataGridView
    Friend WithEvents TxtAcct2_Name As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxAcct3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TxtAcct3_BalanceCr As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct3_BalanceDr As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct3_FootCR As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct3_FootDr As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TxtAcct3_Type As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewAcct3 As System.Windows.Forms.DataGridView
    Friend WithEvents TxtAcct3_Name As System.Windows.Forms.TextBox
    Friend WithEvents DataViewJournalHeader As System.Data.DataView
    Friend WithEvents DataGridViewJournalNetDRCR As System.Windows.Forms.DataGridView
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents NumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExplanationDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtJournalEntrySummaryNetDRCR As System.Windows.Forms.TextBox
    Friend WithEvents DataViewEntriesAcct2 As System.Data.DataView
    Friend WithEvents DataViewEntriesAcct3 As System.Data.DataView
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents mnuToolsAutoCalculate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolsSep1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripStatusLabelAutoCalc As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBoxAcct7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TxtAcct7_BalanceCr As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct7_BalanceDr As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct7_FootCR As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct7_FootDr As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TxtAcct7_Type As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewAcct7 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtAcct7_Name As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxAcct4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TxtAcct4_BalanceCr As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct4_BalanceDr As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct4_FootCR As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct4_FootDr As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TxtAcct4_Type As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewAcct4 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtAcct4_Name As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxAcct9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TxtAcct9_BalanceCr As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct9_BalanceDr As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct9_FootCR As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct9_FootDr As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TxtAcct9_Type As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewAcct9 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtAcct9_Name As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxAcct8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TxtAcct8_BalanceCr As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct8_BalanceDr As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct8_FootCR As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct8_FootDr As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TxtAcct8_Type As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewAcct8 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtAcct8_Name As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxAcct6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TxtAcct6_BalanceCr As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct6_BalanceDr As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct6_FootCR As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct6_FootDr As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TxtAcct6_Type As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewAcct6 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtAcct6_Name As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxAcct5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TxtAcct5_BalanceCr As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct5_BalanceDr As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct5_FootCR As System.Windows.Forms.TextBox
    Friend WithEvents TxtAcct5_FootDr As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TxtAcct5_Type As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewAcct5 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TxtAcct5_Name As System.Windows.Forms.TextBox
    Friend WithEvents DataViewEntriesAcct4 As System.Data.DataView
    Friend WithEvents DataViewEntriesAcct5 As System.Data.DataView
    Friend WithEvents DataViewEntriesAcct6 As System.Data.DataView
    Friend WithEvents DataViewEntriesAcct7 As System.Data.DataView
    Friend WithEvents DataViewEntriesAcct8 As System.Data.DataView
    Friend WithEvents DataViewEntriesAcct9 As System.Data.DataView
    Friend WithEvents mnuViewSep2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuViewFilterCondensed As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabelFilePath As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents mnuFileSaveAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileSep2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFileSep3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuReportsTAccount As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RefreshTAccountsDisplayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuBookkeeping As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuBookkeepingPostedJournalEntries As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountNumberDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
