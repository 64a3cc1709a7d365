' Sets up the main T-accounts form at startup and rebuilds its in-memory data. The Load handler
' checks registration, fixes the size limits, and fills lookup collections that map positions 1..n
' to account type names, grid controls and data views. It then calls LoadNewData, which clears the
' typed dataset according to two bypass flags and regenerates default account types, ledger
' accounts, blank journal headers, entry rows and report options. LoadNewJournalEntriesOnly and
' LoadNewReportOptionsOnly each rebuild a smaller slice. SetControls syncs menus, toolbar buttons
' and status labels with FileIsOpen and the view menu checks. AccountMax and EntryMax must be set
' before any loader runs, because they size every generated row set.
Partial Public Class frmMain

    ''' <summary>
    ''' Account type names stored under the keys "1" to "5". Integer lookups such as
    ''' cAccountTypes(i) use the 1-based position, which matches because the names are added in
    ''' order. LoadNewData uses it to fill dtAccountTypes and to give each ledger account a type.
    ''' </summary>
    Public cAccountTypes As New Collection
    ''' <summary>
    ''' The nine account grid controls in display order, at positions 1 to 9, matching MaxTAccounts.
    ''' </summary>
    Public cDataGrids As New Collection
    ''' <summary>
    ''' The nine per-account entry views, at positions that line up with cDataGrids.
    ''' </summary>
    Public cDataViews As New Collection
    Public ActiveTAccts As New Collection

    ''' <summary>
    ''' Created along with the form, but shown only from Load's Finally block, when StartupOptions()
    ''' returned True.
    ''' </summary>
    Private fStartupOptions As New frmStartupOpts

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The Finally block runs even if an earlier step throws, so auto-calculate is switched on and
    ''' Calculate and SetControls run no matter where the load stopped.
    ''' </summary>
    Private Sub frmMain_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            Debugging = False
            GetProductID()

            Dim f As New frmLicense_Register
            ' The trial count is updated only when registration info was read from the file; if
            ' that update fails, the user is warned and Close is requested.
            If f.LoadRegistrationInfoFromFile = True Then
                If f.UpdateTrialsUsed = False Then
                    MsgBox("There was a problem reading the Registration information!", vbCritical, "Breeze T-Accounts")
                    Me.Close()
                End If
            End If
            f.Dispose()

            SetLicenseFilePath()
            SetHelpFilePath()

            ' These limits size the generated data: with 50 accounts and 6 entries, LoadNewData
            ' creates 6 journal header rows and 50 × 6 = 300 dtEntries rows.
            If Edition = Editions.Full Then
                AccountMax = 50
                EntryMax = 6
            Else
                AccountMax = 50
                EntryMax = 6
            End If

            ' Nine T-accounts can be shown at once, one for each grid and view registered below.
            MaxTAccounts = 9

            cAccountTypes.Add("Asset", 1)
            cAccountTypes.Add("Liability", 2)
            cAccountTypes.Add("Owners Equity", 3)
            cAccountTypes.Add("Revenue", 4)
            cAccountTypes.Add("Expense", 5)

            cDataGrids.Add(DataGridViewAcct1, 1)
            cDataGrids.Add(DataGridViewAcct2, 2)
            cDataGrids.Add(DataGridViewAcct3, 3)
            cDataGrids.Add(DataGridViewAcct4, 4)
            cDataGrids.Add(DataGridViewAcct5, 5)
            cDataGrids.Add(DataGridViewAcct6, 6)
            cDataGrids.Add(DataGridViewAcct7, 7)
            cDataGrids.Add(DataGridViewAcct8, 8)
            cDataGrids.Add(DataGridViewAcct9, 9)

            ' Zero-based column positions of the debit and credit cells in every account grid.
            DataGridDebitColIndex = 3
            DataGridCreditColIndex = 4

            cDataViews.Add(DataViewEntriesAcct1, 1)
            cDataViews.Add(DataViewEntriesAcct2, 2)
            cDataViews.Add(DataViewEntriesAcct3, 3)
            cDataViews.Add(DataViewEntriesAcct4, 4)
            cDataViews.Add(DataViewEntriesAcct5, 5)
            cDataViews.Add(DataViewEntriesAcct6, 6)
            cDataViews.Add(DataViewEntriesAcct7, 7)
            cDataViews.Add(DataViewEntriesAcct8, 8)
            cDataViews.Add(DataViewEntriesAcct9, 9)

            ' Called with no arguments, so both flags are False and the whole dataset is cleared
            ' and rebuilt before the active T-account display is set up.
            LoadNewData()
            SetActiveTAccountsDisplay(False)

            If Debugging = True Then DebugDataGridAcctNumber(True)

            ' Places the splitter just past the first three group boxes plus a 100 pixel margin,
            ' then locks it. For example, three boxes 300 pixels wide give 1000.
            SplitContainer1.SplitterDistance = GroupBoxAcct1.Width + GroupBoxAcct2.Width + GroupBoxAcct3.Width + 100
            SplitContainer1.IsSplitterFixed = True

            ' Read in the Finally block to decide whether the startup options window opens.
            ShowStartupOptions = StartupOptions()

        Catch eX As Exception
            MsgBox("Program Load Error Caused By: " & eX.Message, vbCritical, "Breeze T-Accounts")
        Finally
            ReadyToCalculate = True
            ' Auto-calculate is checked on every start, before SetControls reads that state for
            ' the status label.
            mnuToolsAutoCalculate.CheckState = CheckState.Checked
            Calculate()
            SetControls()
            If ShowStartupOptions = True Then
                fStartupOptions.TopMost = True
                fStartupOptions.Show()
            End If
            Application.DoEvents()
        End Try
    End Sub

#Region " File Handling "
    ''' <summary>
    ''' Returns True on success. On an exception it shows a message and falls through to the Boolean
    ''' default, False. The cursor and status text are restored either way.
    ''' </summary>
    Private Function LoadNewData(Optional ByPassPostedEntries As Boolean = False, Optional ByPassLedgerAccounts As Boolean = False) As Boolean
        Dim Dt As DataTable
        Dim dr As DataRow
        Dim iAcctNum As Integer
        Dim iEntryNum As Integer
        Dim i As Integer
        Dim iOptions As Integer

        Try
            Me.Cursor = Cursors.WaitCursor
            ToolStripStatusLabel1.Text = "Loading New Data..."
            Application.DoEvents()
            ' Packs the two flags into one case: 0 keeps nothing, 1 keeps ledger accounts, 2 keeps
            ' posted entries and report options, and 3 keeps both. For example,
            ' ByPassPostedEntries True with ByPassLedgerAccounts False gives 2.
            iOptions = 0
            If ByPassPostedEntries = False And ByPassLedgerAccounts = False Then iOptions = 0
            If ByPassPostedEntries = False And ByPassLedgerAccounts = True Then iOptions = 1
            If ByPassPostedEntries = True And ByPassLedgerAccounts = False Then iOptions = 2
            If ByPassPostedEntries = True And ByPassLedgerAccounts = True Then iOptions = 3
            If Debugging = True Then
                MsgBox("LoadNewData: Options[" & iOptions & "]", , "Debug")
            End If

            ' Each case clears every table except the ones its flags protect. Case 3 keeps five
            ' tables, while case 0 clears the whole dataset in one call.
            Select Case iOptions
                Case 1
                    For Each Dt In DataSet11.Tables
                        If Dt.TableName <> "dtLedgerAccounts" And Dt.TableName <> "dtAccountTypes" Then
                            Dt.Clear()
                        End If
                    Next
                Case 2
                    For Each Dt In DataSet11.Tables
                        If Dt.TableName <> "dtJournalHeader_Posted" And Dt.TableName <> "dtEntries_Posted" And Dt.TableName <> "dtReportOptions" Then
                            Dt.Clear()
                        End If
                    Next
                Case 3
                    For Each Dt In DataSet11.Tables
                        If Dt.TableName <> "dtJournalHeader_Posted" And Dt.TableName <> "dtEntries_Posted" And _
                           Dt.TableName <> "dtReportOptions" And Dt.TableName <> "dtLedgerAccounts" And _
                           Dt.TableName <> "dtAccountTypes" Then
                            Dt.Clear()
                        End If
                    Next
                Case Else
                    DataSet11.Clear()
            End Select

            'create default account types
            If iOptions <> 1 And iOptions <> 3 Then
                ' Types and ledger accounts are regenerated only for options 0 and 2, where their
                ' tables were cleared. Appending them after options 1 or 3 would duplicate the
                ' rows that were kept.
                For i = 1 To cAccountTypes.Count
                    dr = DataSet11.dtAccountTypes.NewRow
                    dr.Item("ID") = i
                    dr.Item("Type") = cAccountTypes(i)
                    DataSet11.dtAccountTypes.Rows.Add(dr)
                Next

                'create default named ledger accounts
                For iAcctNum = 1 To AccountMax
                    dr = DataSet11.dtLedgerAccounts.NewRow
                    dr.Item("Number") = iAcctNum
                    dr.Item("Name") = "Name Unassigned"
                    ' Account numbers map to types by range. For example, account 7 is an Asset,
                    ' 15 a Liability, 23 Owners Equity and 27 Revenue. With AccountMax at 50,
                    ' accounts 31 to 50 are all Expense.
                    Select Case iAcctNum
                        Case 1 To 10
                            dr.Item("Type") = cAccountTypes(1)  'Asset
                        Case 11 To 20
                            dr.Item("Type") = cAccountTypes(2)  'Liabilities
                        Case 21 To 25
                            dr.Item("Type") = cAccountTypes(3)  'Owners Equity
                        Case 26 To 30
                            dr.Item("Type") = cAccountTypes(4)  'Revenue
                        Case Is > 30
                            dr.Item("Type") = cAccountTypes(5)  'Expense
                    End Select
                    DataSet11.dtLedgerAccounts.Rows.Add(dr)
                Next

                'set first 9 numbered accounts as active
                DefaultActiveTAccounts()
                If Debugging = True Then
                End If
            Else
                ' When ledger accounts are kept, DefaultActiveTAccounts is skipped and the display
                ' is refreshed with True, while Load itself passes False after a full reset.
                SetActiveTAccountsDisplay(True)
            End If

            'create temp entries
            For i = 1 To EntryMax
                ' One blank header per entry number 1..EntryMax, stamped with the current date and
                ' time.
                dr = DataSet11.dtJournalHeader.NewRow
                dr.Item("Number") = i
                dr.Item("_Date") = Now
                dr.Item("Explanation") = ""
                DataSet11.dtJournalHeader.Rows.Add(dr)
            Next

            ' Creates one empty entry row for every account and entry number pair, so each account
            ' has a slot for each journal entry.
            For iAcctNum = 1 To AccountMax
                For iEntryNum = 1 To EntryMax
                    dr = DataSet11.dtEntries.NewRow
                    dr.Item("AccountNumber") = iAcctNum
                    dr.Item("EntryNumber") = iEntryNum
                    DataSet11.dtEntries.Rows.Add(dr)
                Next
            Next

            ' Report options are regenerated only for options 0 and 1, when dtReportOptions was
            ' cleared. False means the defaults are not saved to a file.
            If iOptions <> 2 And iOptions <> 3 Then
                LoadNewReportOptionsOnly(False)
            End If
            Return True
        Catch eX As Exception
            MsgBox("Load New Data Error Caused By: " & eX.Message, vbCritical, "Breeze T-Accounts")
        Finally
            Me.Cursor = Cursors.Default
            ToolStripStatusLabel1.Text = "Ready"
            Application.DoEvents()
        End Try
    End Function

    ''' <summary>
    ''' Appends headers and entry rows without clearing dtJournalHeader or dtEntries first. It has
    ''' no declared type, so it returns True on success and Nothing after an error.
    ''' </summary>
    Public Function LoadNewJournalEntriesOnly()
        Dim dr As DataRow
        Dim iAcctNum As Integer
        Dim iEntryNum As Integer
        Dim i As Integer
        Try
            Me.Cursor = Cursors.WaitCursor
            ToolStripStatusLabel1.Text = "Loading New Journal Entries..."
            Application.DoEvents()

            'create temp entries
            For i = 1 To EntryMax
                dr = DataSet11.dtJournalHeader.NewRow
                dr.Item("Number") = i
                dr.Item("_Date") = Now
                dr.Item("Explanation") = ""
                DataSet11.dtJournalHeader.Rows.Add(dr)
            Next

            For iAcctNum = 1 To AccountMax
                For iEntryNum = 1 To EntryMax
                    dr = DataSet11.dtEntries.NewRow
                    dr.Item("AccountNumber") = iAcctNum
                    dr.Item("EntryNumber") = iEntryNum
                    DataSet11.dtEntries.Rows.Add(dr)
                Next
            Next

            ' Recalculates only when auto-calculate is checked, unlike LoadNewData, which leaves
            ' calculation to its caller.
            If mnuToolsAutoCalculate.Checked = True Then
                Calculate()
            End If

            Return True
        Catch eX As Exception
            MsgBox("Load New Journal Entries Error Caused By: " & eX.Message, vbCritical, "Breeze T-Accounts")
        Finally
            Me.Cursor = Cursors.Default
            ToolStripStatusLabel1.Text = "Ready"
            Application.DoEvents()
        End Try
    End Function

    ''' <summary>
    ''' Clearing first means repeated calls replace the six default report rows instead of stacking
    ''' them. Like LoadNewJournalEntriesOnly, it returns True, or Nothing after an error.
    ''' </summary>
    Public Function LoadNewReportOptionsOnly(SaveTofile As Boolean)
        Dim dr As DataRow
        Try
            DataSet11.dtReportOptions.Clear()

            dr = DataSet11.dtReportOptions.NewRow
            dr.Item("ReportName") = "General Journal"
            dr.Item("HeaderLine") = "My Company Name"
            ' The date line is built from the ReportName already stored on the row, so ReportName
            ' has to be set before this line.
            dr.Item("DateLine") = DefaultReportDateLine(dr.Item("ReportName"), True)
            DataSet11.dtReportOptions.Rows.Add(dr)
            dr = DataSet11.dtReportOptions.NewRow
            dr.Item("ReportName") = "General Ledger Summary"
            dr.Item("HeaderLine") = "My Company Name"
            dr.Item("DateLine") = DefaultReportDateLine(dr.Item("ReportName"), True)
            DataSet11.dtReportOptions.Rows.Add(dr)
            dr = DataSet11.dtReportOptions.NewRow
            dr.Item("ReportName") = "General Ledger Running Balance"
            dr.Item("HeaderLine") = "My Company Name"
            dr.Item("DateLine") = DefaultReportDateLine(dr.Item("ReportName"), True)
            DataSet11.dtReportOptions.Rows.Add(dr)
            dr = DataSet11.dtReportOptions.NewRow
            dr.Item("ReportName") = "Trial Balance"
            dr.Item("HeaderLine") = "My Company Name"
            dr.Item("DateLine") = DefaultReportDateLine(dr.Item("ReportName"), True)
            DataSet11.dtReportOptions.Rows.Add(dr)
            dr = DataSet11.dtReportOptions.NewRow
            dr.Item("ReportName") = "Balance Sheet"
            dr.Item("HeaderLine") = "My Company Name"
            dr.Item("DateLine") = DefaultReportDateLine(dr.Item("ReportName"), True)
            DataSet11.dtReportOptions.Rows.Add(dr)
            dr = DataSet11.dtReportOptions.NewRow
            dr.Item("ReportName") = "Income Statement"
            dr.Item("HeaderLine") = "My Company Name"
            dr.Item("DateLine") = DefaultReportDateLine(dr.Item("ReportName"), True)
            DataSet11.dtReportOptions.Rows.Add(dr)

            ' Saving passes False to SaveFile. LoadNewData always calls this with False, so
            ' defaults created during a data reset are never written out here.
            If SaveTofile = True Then
                SaveFile(False)
            End If
            Return True
        Catch eX As Exception
            MsgBox("Load Report Options Only Error Caused By: " & eX.Message, vbCritical, "Breeze T-Accounts")
        End Try
    End Function

#End Region

#Region " Menu and Toolbars "

    ''' <summary>
    ''' The toolbar buttons copy the menu items' Enabled states, so the menu items must be set
    ''' first. Save and Save As stay enabled either way; Close is enabled only while a file is open,
    ''' when New and Open are disabled.
    ''' </summary>
    Private Sub SetControls()

        If mnuToolsAutoCalculate.Checked = True Then
            ToolStripStatusLabelAutoCalc.Text = "Auto Calculate"
        Else
            ToolStripStatusLabelAutoCalc.Text = "Manual Calculate"
        End If

        If FileIsOpen = True Then
            ToolStripStatusLabelFilePath.Text = OpenFilePath
            ToolStripStatusLabelFilePath.Visible = True

            mnuFileNew.Enabled = False
            mnuFileOpen.Enabled = False
            mnuFileSave.Enabled = True
            mnuFileSaveAs.Enabled = True
            mnuFileClose.Enabled = True
        Else
            ToolStripStatusLabelFilePath.Text = "No File Open"
            ToolStripStatusLabelFilePath.Visible = False

            mnuFileNew.Enabled = True
            mnuFileOpen.Enabled = True
            mnuFileSave.Enabled = True
            mnuFileSaveAs.Enabled = True
            mnuFileClose.Enabled = False
        End If
        ToolStripButtonFileNew.Enabled = mnuFileNew.Enabled
        ToolStripButtonFileOpen.Enabled = mnuFileOpen.Enabled
        ToolStripButtonFileSave.Enabled = mnuFileSave.Enabled
        ToolStripButtonFileClose.Enabled = mnuFileClose.Enabled

        ' Each view toolbar button is disabled while its matching menu item is checked, so it can
        ' only switch that view on.
        If mnuViewAnalytical.Checked = True Then
            ToolStripButtonAnalyticalView.Enabled = False
        Else
            ToolStripButtonAnalyticalView.Enabled = True
        End If

        If mnuViewShowAccountingEquation.Checked = True Then
            ToolStripButtonShowAccountingEquation.Enabled = False
        Else
            ToolStripButtonShowAccountingEquation.Enabled = True
        End If

        If mnuViewFilterCondensed.Checked = True Then
            ToolStripButtonFilterCondense.Enabled = False
        Else
            ToolStripButtonFilterCondense.Enabled = True
        End If
        Application.DoEvents()
    End Sub


#End Region

#Region " Printing "

    Private Sub PrintForm()
    End Sub

#End Region

End Class
