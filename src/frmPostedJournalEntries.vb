''' <summary>
''' Shows the posted entries from dtEntries_Posted in frmMain.DataSet11 through BindingSource1, in
''' one of three views, and totals their debits and credits on the status strip. A view change runs
''' a View routine, which sets mViewType and then calls SetFilterbyNumber(False), SetViewFilter and
''' Calculate, and finally SetControls. The view routines, the number filter and the report
''' launchers all share mViewType, mFilterString, mSort and mActiveFilterNumber. The number filter
''' is toggled from the menu or the toolbar through SwitchFilterByNumber, which narrows
''' mFilterString and recalculates. The report items pass the current view and filter to a
''' frmReportOptions instance, or to RenderReport for the raw data report.
''' </summary>
Public Class frmPostedJournalEntries


    ''' <summary>
    ''' Each value selects a base filter and sort in SetViewFilter and a totaling path in Calculate.
    ''' AllEntries has no case of its own, so it takes the Case Else branch in both.
    ''' </summary>
    Public Enum ViewTypes
        AllEntries = 0
        GeneralJournal = 1
        GeneralLedger = 2
    End Enum

    ''' <summary>
    ''' The setter only stores the value. The filter, sort and totals are not rebuilt until
    ''' SetViewFilter and Calculate run, as the View routines do.
    ''' </summary>
    Public Property ViewType() As ViewTypes
        Get
            ViewType = mViewType
        End Get
        Set(ByVal value As ViewTypes)
            mViewType = value
        End Set
    End Property

    Private mViewType As ViewTypes

    ''' <summary>
    ''' Calculate copies this text to the status strip.
    ''' </summary>
    Private mViewString As String
    ''' <summary>
    ''' A row filter expression shared by BindingSource1, the Compute calls in Calculate and the
    ''' reports. An empty string excludes no rows.
    ''' </summary>
    Private mFilterString As String
    Private mSort As String
    ''' <summary>
    ''' The number typed into the filter prompt. It is set back to 0 whenever the number filter is
    ''' turned off.
    ''' </summary>
    Private mActiveFilterNumber As Integer

    ''' <summary>
    ''' Reads 0 while no number filter is set.
    ''' </summary>
    Public ReadOnly Property ActiveFilterNumber() As Integer
        Get
            ActiveFilterNumber = mActiveFilterNumber
        End Get
    End Property

    Private mDateRangeStart As Date
    Public Property DateRangeStart() As Date
        Get
            DateRangeStart = mDateRangeStart
        End Get
        Set(ByVal value As Date)
            mDateRangeStart = value
        End Set
    End Property

    Private mDateRangeEnd As Date
    Public Property DateRangeEnd() As Date
        Get
            DateRangeEnd = mDateRangeEnd
        End Get
        Set(ByVal value As Date)
            mDateRangeEnd = value
        End Set
    End Property

    Private mDateRangeOpenBalance As Double
    Public Property DateRangeOpenBalance() As Double
        Get
            DateRangeOpenBalance = mDateRangeOpenBalance
        End Get
        Set(ByVal value As Double)
            mDateRangeOpenBalance = value
        End Set
    End Property

    'Menu Routines
    Private Sub mniFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileExit.Click
        Me.Close()
    End Sub

    Public Sub Calculate()
        Dim Obj As Object
        Dim dTotDebits As Double
        Dim dTotCredits As Double
        Dim dOpenDebits As Double
        Dim dOpenCredits As Double
        Dim dCloseDebits As Double
        Dim dCloseCredits As Double
        Dim sFilter As String


        Try
            ' DoEvents lets the status strip repaint before the Compute calls hold the UI thread.
            ' The Finally block puts the text back to "Ready".
            ToolStripStatusLabel1.Text = "Calculating ..."
            ToolStripProgressBar1.Visible = True
            Application.DoEvents()

            Obj = 0
            dTotDebits = 0.0#
            dTotCredits = 0.0#
            dOpenDebits = 0.0#
            dOpenCredits = 0.0#
            dCloseDebits = 0.0#
            dCloseCredits = 0.0#

            'Make sure nothing shows on the status bar for open / close balance
            ToolStripStatusLabelOpenBalDR.Visible = False
            ToolStripStatusLabelOpenBalDRAmount.Visible = False
            ToolStripStatusLabelOpenBalCR.Visible = False
            ToolStripStatusLabelOpenBalCRAmount.Visible = False
            ToolStripStatusLabelCloseBalDR.Visible = False
            ToolStripStatusLabelCloseBalDRAmount.Visible = False
            ToolStripStatusLabelCloseBalCR.Visible = False
            ToolStripStatusLabelCloseBalCRAmount.Visible = False

            ' Only GeneralLedger fills the opening and closing labels. The other views keep them
            ' hidden, so stale balances never show there.
            Select Case mViewType
                Case ViewTypes.GeneralJournal
                    ' Compute returns DBNull when no row matches the filter, and each IsDBNull
                    ' check turns that into 0.
                    Obj = frmMain.DataSet11.dtEntries_Posted.Compute("Sum(Debit)", mFilterString)
                    If IsDBNull(Obj) Then
                        dTotDebits = 0.0#
                    Else
                        dTotDebits = CDbl(Obj)
                    End If

                    Obj = frmMain.DataSet11.dtEntries_Posted.Compute("Sum(Credit)", mFilterString)
                    If IsDBNull(Obj) Then
                        dTotCredits = 0.0#
                    Else
                        dTotCredits = CDbl(Obj)
                    End If

                Case ViewTypes.GeneralLedger
                    ToolStripStatusLabelOpenBalDR.Visible = True
                    ToolStripStatusLabelOpenBalDRAmount.Visible = True
                    ToolStripStatusLabelOpenBalCR.Visible = True
                    ToolStripStatusLabelOpenBalCRAmount.Visible = True
                    ToolStripStatusLabelCloseBalDR.Visible = True
                    ToolStripStatusLabelCloseBalDRAmount.Visible = True
                    ToolStripStatusLabelCloseBalCR.Visible = True
                    ToolStripStatusLabelCloseBalCRAmount.Visible = True

                    ' Rows with EntryNumber 0 count as opening balances and rows with a positive
                    ' EntryNumber count as activity, each kept within the current account filter.
                    ' For example, with "AccountNumber = 12" this becomes "EntryNumber = 0 And
                    ' AccountNumber = 12".
                    If Len(mFilterString) > 0 Then
                        sFilter = "EntryNumber = 0 And " & mFilterString
                    Else
                        sFilter = "EntryNumber = 0"
                    End If
                    Obj = frmMain.DataSet11.dtEntries_Posted.Compute("Sum(Debit)", sFilter)
                    If IsDBNull(Obj) Then
                        dOpenDebits = 0.0#
                    Else
                        dOpenDebits = CDbl(Obj)
                    End If
                    Obj = frmMain.DataSet11.dtEntries_Posted.Compute("Sum(Credit)", sFilter)
                    If IsDBNull(Obj) Then
                        dOpenCredits = 0.0#
                    Else
                        dOpenCredits = CDbl(Obj)
                    End If

                    If Len(mFilterString) > 0 Then
                        sFilter = "EntryNumber > 0 And " & mFilterString
                    Else
                        sFilter = "EntryNumber > 0"
                    End If
                    Obj = frmMain.DataSet11.dtEntries_Posted.Compute("Sum(Debit)", sFilter)
                    If IsDBNull(Obj) Then
                        dTotDebits = 0.0#
                    Else
                        dTotDebits = CDbl(Obj)
                    End If
                    Obj = frmMain.DataSet11.dtEntries_Posted.Compute("Sum(Credit)", sFilter)
                    If IsDBNull(Obj) Then
                        dTotCredits = 0.0#
                    Else
                        dTotCredits = CDbl(Obj)
                    End If

                    ' The closing figure is the opening figure plus the activity, kept separately
                    ' for each side. For example, opening debits of 100 and activity debits of 250
                    ' give closing debits of 350.
                    dCloseDebits = dOpenDebits + dTotDebits
                    dCloseCredits = dOpenCredits + dTotCredits

                    ToolStripStatusLabelOpenBalDRAmount.Text = Format(dOpenDebits, "N2")
                    ToolStripStatusLabelOpenBalCRAmount.Text = Format(dOpenCredits, "N2")
                    ToolStripStatusLabelCloseBalDRAmount.Text = Format(dCloseDebits, "N2")
                    ToolStripStatusLabelCloseBalCRAmount.Text = Format(dCloseCredits, "N2")

                ' With an empty filter this sums every row in the table, including the EntryNumber
                ' 0 rows.
                Case Else  'Unknown
                    'Unknown uses only the filter string
                    Obj = frmMain.DataSet11.dtEntries_Posted.Compute("Sum(Debit)", mFilterString)
                    If IsDBNull(Obj) Then
                        dTotDebits = 0.0#
                    Else
                        dTotDebits = CDbl(Obj)
                    End If
                    Obj = frmMain.DataSet11.dtEntries_Posted.Compute("Sum(Credit)", mFilterString)
                    If IsDBNull(Obj) Then
                        dTotCredits = 0.0#
                    Else
                        dTotCredits = CDbl(Obj)
                    End If
            End Select

            ToolStripStatusLabelDebitsAmount.Text = Format(dTotDebits, "N2")
            ToolStripStatusLabelCreditsAmount.Text = Format(dTotCredits, "N2")

            ToolStripStatusLabelView.Text = mViewString

        Catch excp As Exception
            ' The error is shown but not rethrown, so callers carry on.
            MsgBox("Calculate Error Caused By: " & excp.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            ToolStripStatusLabel1.Text = "Ready"
            ToolStripProgressBar1.Visible = False
            Application.DoEvents()
        End Try

    End Sub

    Private Sub frmPostedJournalEntries_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Calculate runs here directly, without SetViewFilter. The totals cover the whole
            ' table because mFilterString is empty.
            mViewString = "View: All Entries"
            mViewType = ViewTypes.AllEntries
            mFilterString = ""
            ToolStripStatusLabelFilter.Visible = False
            Calculate()

        Catch excp As Exception
            MsgBox("Load Error Caused By: " & excp.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
        End Try
    End Sub

    Private Sub ViewGeneralJournal()
        Try
            mViewString = "View: General Journal"
            ' mViewType must be set before SetFilterbyNumber runs, because that call picks its
            ' prompt wording and, through SetViewFilter, the base filter for the view.
            mViewType = ViewTypes.GeneralJournal
            SetFilterbyNumber(False)
            ' Unchecking the menu item records that the number filter is off. SetControls in the
            ' Finally block then re-enables the toolbar filter button and disables the running
            ' balance report.
            mnuViewFilterByNumber.Checked = False
            SetViewFilter()
            Calculate()

        Catch excp As Exception
            MsgBox("View General Journal Error Caused By: " & excp.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            SetControls()
        End Try

    End Sub

    Private Sub ViewGeneralLedger()
        Try
            mViewString = "View: General Ledger"
            ' The ledger view starts with an empty filter, so every account shows, sorted by
            ' account number.
            mViewType = ViewTypes.GeneralLedger
            SetFilterbyNumber(False)
            mnuViewFilterByNumber.Checked = False
            SetViewFilter()
            Calculate()

        Catch excp As Exception
            MsgBox("View General Ledger Error Caused By: " & excp.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            SetControls()
        End Try

    End Sub

    Private Sub ViewAllEntries()
        Try
            mViewString = "View: All Entries"
            mViewType = ViewTypes.AllEntries
            SetFilterbyNumber(False)
            mnuViewFilterByNumber.Checked = False
            SetViewFilter()
            Calculate()

        Catch excp As Exception
            MsgBox("View All Entries Error Caused By: " & excp.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            SetControls()
        End Try

    End Sub

    Private Sub mnuViewGeneralJournal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewGeneralJournal.Click
        ViewGeneralJournal()
    End Sub

    Private Sub mnuViewGeneralLedger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewGeneralLedger.Click
        ViewGeneralLedger()
    End Sub

    Private Sub mnuViewAllEntries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewAllEntries.Click
        ViewAllEntries()
    End Sub

    ''' <summary>
    ''' Replaces any number filter with the base filter for the current view. The journal base
    ''' filter drops the EntryNumber 0 rows; the other views keep every row.
    ''' </summary>
    Private Function SetViewFilter() As Boolean
        Try
            Select Case mViewType
                Case ViewTypes.GeneralJournal
                    mFilterString = "EntryNumber > 0"
                    mSort = "EntryNumber,ID ASC"
                Case ViewTypes.GeneralLedger
                    mFilterString = ""
                    mSort = "AccountNumber,EntryNumber,ID ASC"
                Case Else
                    mFilterString = ""
                    mSort = "EntryNumber,ID ASC"
            End Select

            ' The filter and sort take effect on the rows that BindingSource1 exposes. The totals
            ' follow only when Calculate runs afterwards.
            Me.BindingSource1.Filter = mFilterString
            Me.BindingSource1.Sort = mSort

        Catch excp As Exception
            MsgBox("Set View Filter Error Caused By: " & excp.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
        End Try

    End Function

    ''' <summary>
    ''' Returns True when a filter was set or cleared. Returns False when the prompt gets a
    ''' non-numeric answer or is cancelled. In every case the Finally block recalculates the totals.
    ''' </summary>
    Private Function SetFilterbyNumber(ByVal TurnOn As Boolean) As Boolean
        Dim enteredNumber As Object
        Dim s As String
        Try
            ' Only the prompt wording depends on this choice. The view itself is unchanged.
            If mViewType = ViewTypes.GeneralLedger Then
                s = "Ledger Account"
            Else
                s = "Journal Entry"
            End If

            If TurnOn Then
                enteredNumber = InputBox("Enter a valid " & s & " Number to Filter by. An Invalid entry or Cancel will result in a no Filter set.", "Filter by Number")
                ' Cancel gives an empty string, which IsNumeric rejects. A decimal entry passes
                ' the check and CInt rounds it, so "3.6" filters on 4.
                If IsNumeric(enteredNumber) Then
                    mActiveFilterNumber = CInt(enteredNumber)
                    Select Case mViewType
                        Case ViewTypes.GeneralJournal
                            ' The number is appended to the journal base filter. For example, 5
                            ' gives "EntryNumber > 0 And EntryNumber = 5".
                            mFilterString = mFilterString & " And " & "EntryNumber = " & mActiveFilterNumber
                        Case ViewTypes.GeneralLedger
                            ' In the ledger view the number replaces the filter entirely, so only
                            ' that account's rows remain, for example "AccountNumber = 12".
                            mFilterString = "AccountNumber = " & mActiveFilterNumber
                        Case Else
                            mFilterString = "EntryNumber = " & mActiveFilterNumber
                    End Select

                    ToolStripStatusLabelFilter.Text = "Filter: " & mFilterString
                    ToolStripStatusLabelFilter.Visible = True
                Else
                    SetFilterbyNumber = False
                    ' Exit Function still runs the Finally block. Calculate is then called with
                    ' the filter unchanged.
                    Exit Function
                End If
                Me.BindingSource1.Filter = mFilterString
            Else
                ' Clearing the number filter hands control back to SetViewFilter, which restores
                ' the base filter for the view.
                mActiveFilterNumber = 0
                mFilterString = ""
                ToolStripStatusLabelFilter.Text = "Filter:"
                ToolStripStatusLabelFilter.Visible = False
                SetViewFilter()
            End If

            SetFilterbyNumber = True
        Catch excp As Exception
            MsgBox("Set Filter by Number Error Caused By: " & excp.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            Calculate()
        End Try
    End Function

    Private Sub mnuViewFilterByNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewFilterByNumber.Click
        SwitchFilterByNumber()
    End Sub

    Private Sub SwitchFilterByNumber()
        Try
            ' The menu item's Checked state is the only record of whether a number filter is
            ' active.
            If mnuViewFilterByNumber.Checked Then  'turn OFF filter
                mnuViewFilterByNumber.Checked = False
                SetFilterbyNumber(False)
            Else  'turn ON filter
                ' The check mark is set only when SetFilterbyNumber returns True, that is, after a
                ' numeric entry. A rejected entry leaves the menu item unchecked.
                If SetFilterbyNumber(True) Then
                    mnuViewFilterByNumber.Checked = True
                End If
            End If
        Catch excp As Exception
            MsgBox("Switch Filter by Number Error Caused By: " & excp.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            SetControls()
        End Try
    End Sub

    Private Sub ToolStripButtonViewAllEntries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonViewAllEntries.Click
        ViewAllEntries()
    End Sub

    Private Sub ToolStripButtonViewGeneralJournal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonViewGeneralJournal.Click
        ViewGeneralJournal()
    End Sub

    Private Sub ToolStripButtonViewGeneralLedger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonViewGeneralLedger.Click
        ViewGeneralLedger()
    End Sub

    Private Sub ToolStripButtonFilterByNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonFilterByNumber.Click
        SwitchFilterByNumber()
    End Sub

    Private Sub SetControls()
        Try
            ' While a number filter is on, the toolbar button is disabled, so only the menu item
            ' can turn the filter off. The running balance report is available only in that state.
            If mnuViewFilterByNumber.Checked Then
                ToolStripButtonFilterByNumber.Enabled = False
                mnuReportsLedgerRunningBalance.Enabled = True
            Else
                ToolStripButtonFilterByNumber.Enabled = True
                mnuReportsLedgerRunningBalance.Enabled = False
            End If
        Catch excp As Exception
        Finally
        End Try
    End Sub

    Private Sub mnuReportsOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportsOptions.Click
        Try
            ' The options dialog is shown modally and disposed once it closes.
            Dim f As New frmReportOptions

            f.DtReportOptionsBindingSource.DataSource = frmMain.DataSet11.dtReportOptions

            f.CallingForm = Me
            f.Filter = mFilterString
            ' This dialog also receives the current filter number; the journal and summary reports
            ' below receive only the filter string.
            f.FilterbyAccountNumber = mActiveFilterNumber
            f.View = mViewType
            f.ShowDialog()
            f.Dispose()
        Catch excp As Exception
            MsgBox("Open Reports Options Error Caused By: " & excp.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
        End Try

    End Sub

    Private Sub mnuReportsJournal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportsJournal.Click
        Try
            Dim f As New frmReportOptions

            f.ActiveReport = "General Journal"
            f.CallingForm = Me
            f.Filter = mFilterString
            f.View = mViewType
            ' A report runs only when SetActiveReport returns True.
            If f.SetActiveReport() Then
                f.RunGeneralJournal()
            End If
        Catch excp As Exception
            MsgBox("Run Report Error Caused By: " & excp.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
        End Try
    End Sub

    Private Sub mnuReportsLedgerSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportsLedgerSummary.Click
        Try
            Dim f As New frmReportOptions

            f.ActiveReport = "General Ledger Summary"
            f.CallingForm = Me
            f.Filter = mFilterString
            f.View = mViewType
            If f.SetActiveReport Then
                f.RunGeneralLedgerSummary()
            End If
        Catch excp As Exception
            MsgBox("Run Report Error Caused By: " & excp.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
        End Try
    End Sub

    Private Sub mnuReportsLedgerRunningBalance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportsLedgerRunningBalance.Click
        Try
            Dim f As New frmReportOptions

            f.ActiveReport = "General Ledger Running Balance"
            f.CallingForm = Me
            f.Filter = mFilterString
            f.FilterbyAccountNumber = mActiveFilterNumber
            f.View = mViewType
            If f.SetActiveReport Then
                f.RunGeneralLedgerRunningBalance()
            End If
        Catch excp As Exception
            MsgBox("Run Report Error Caused By: " & excp.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
        End Try
    End Sub

    Private Sub mnuReportsTrialBalance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportsTrialBalance.Click
        Try
            Dim f As New frmReportOptions

            f.ActiveReport = "Trial Balance"
            f.CallingForm = Me
            ' The trial balance, balance sheet and income statement are always given an empty
            ' filter, so they ignore the current view filter and number filter.
            f.Filter = ""
            f.View = mViewType
            If f.SetActiveReport Then
                f.RunTrialBalance()
            End If
        Catch excp As Exception
            MsgBox("Run Report Error Caused By: " & excp.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
        End Try
    End Sub

    Private Sub mnuReportsBalanceSheet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportsBalanceSheet.Click
        Try
            Dim f As New frmReportOptions

            f.ActiveReport = "Balance Sheet"
            f.CallingForm = Me
            f.Filter = ""
            f.View = mViewType
            If f.SetActiveReport Then
                f.RunBalanceSheet()
            End If
        Catch excp As Exception
            MsgBox("Run Report Error Caused By: " & excp.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
        End Try
    End Sub

    Private Sub mnuReportsIncomeStatement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportsIncomeStatement.Click
        Try
            Dim f As New frmReportOptions

            f.ActiveReport = "Income Statement"
            f.CallingForm = Me
            f.Filter = ""
            f.View = mViewType
            If f.SetActiveReport Then
                f.RunIncomeStatement()
            End If
        Catch excp As Exception
            MsgBox("Run Report Error Caused By: " & excp.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
        End Try
    End Sub

    Private Sub UnformattedRawDataToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnformattedRawDataToolStripMenuItem.Click
        Try
            RunUnformattedDataReport()
        Catch excp As Exception
            MsgBox("Run Report Error Caused By: " & excp.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
        End Try

    End Sub

    Private Sub RunUnformattedDataReport()
        Dim s As String
        Dim rs As ReportSettings
        Try
            ' The ledger view sorts the raw data by account number; the other views sort it by
            ' entry number.
            If mViewType = ViewTypes.GeneralLedger Then
                s = "AccountNumber"
            Else
                s = "EntryNumber"
            End If
            rs.ReportHeaderLine = ""
            rs.ReportDateLine = ""
            rs.SourceForm = Me
            rs.SourceDataset = frmMain.DataSet11
            ' The report reads the same table and filter as the form, so it contains the rows
            ' currently shown.
            rs.SourceDataTable = frmMain.DataSet11.Tables("dtEntries_Posted")
            rs.ReportDataSourceName = "DataSetPostedEntries"
            rs.ReportFilter = mFilterString
            rs.ReportSort = s
            rs.ReportEmbeddedRdlc = "TAcctAnalyzer.UnformattedRawData.rdlc"
            rs.StatusLabel = ToolStripStatusLabel1
            rs.ProgressBar = ToolStripProgressBar1

            ' RenderReport receives the status label and progress bar through the settings value.
            RenderReport(rs)

        Catch excp As Exception
            MsgBox("Run Unformatted Data Report Error Caused By: " & excp.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
        End Try
    End Sub

    Public Function PrepareGLRunningBalanceTable() As Boolean

    End Function

    'Help routines
    Private Sub mnuHelpTopic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpTopic.Click
        ' The menu item and the toolbar button open the same help topic.
        ShowHelpTopic(Me, "PostedGeneralJournalEntries.html")
    End Sub

    Private Sub ToolStripButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonHelp.Click
        ShowHelpTopic(Me, "PostedGeneralJournalEntries.html")
    End Sub

End Class
