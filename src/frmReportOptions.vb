''' <summary>
''' Lets the user pick a row in a grid of report options, edit its text cells, and run one of six
''' fixed reports against the main form's shared data set. The Run methods read CallingForm, View,
''' Filter and FilterbyAccountNumber, which the calling form sets. ButtonRun_Click reads the report
''' name from column 1 of the current row. SetActiveReport then copies that report's header and date
''' lines from dtReportOptions into private fields, and a Select Case calls the matching Run method.
''' Each Run method builds a ReportSettings value with its data table, filter, sort and embedded
''' report name, and passes it to RenderReport; the running balance report first writes a Balance
''' value into the posted entry rows it covers.
''' </summary>
Public Class frmReportOptions

    ''' <summary>
    ''' Report name used as the lookup key in dtReportOptions; ButtonRun_Click sets it from the
    ''' grid, and a caller can set it through ActiveReport before calling SetActiveReport.
    ''' </summary>
    Private mActiveReport As String
    ''' <summary>
    ''' This field and the next are filled only by SetActiveReport, from the matching row's
    ''' HeaderLine and DateLine columns, and each report shows them as its header text.
    ''' </summary>
    Private mHeaderLine As String
    Private mDateLine As String
    ''' <summary>
    ''' Calling journal-entries form. Each Run method takes its status label and progress bar from
    ''' it, so it must be set through CallingForm before a report runs; otherwise the access fails
    ''' inside the Try and is shown as an error message.
    ''' </summary>
    Private mPJEForm As frmPostedJournalEntries
    Private mFilter As String
    ''' <summary>
    ''' Account number the caller is filtering on; zero or a negative value means no account filter,
    ''' and the running balance report refuses to run in that case.
    ''' </summary>
    Private mFilterbyAccountNumber As Integer
    ''' <summary>
    ''' Current view of the calling form; the journal and ledger reports check it and refuse to run
    ''' when it does not match the layout they need.
    ''' </summary>
    Private mView As frmPostedJournalEntries.ViewTypes
    Private mDateRangeStart As Date
    Private mDateRangeEnd As Date
    Private mDateRangeOpenBalance As Double

    Public Property ActiveReport() As String
        Get
            Return mActiveReport
        End Get
        Set(ByVal value As String)
            mActiveReport = value
        End Set
    End Property
    Public ReadOnly Property Headerline() As String
        Get
            Return mHeaderLine
        End Get
    End Property
    Public ReadOnly Property DateLine() As String
        Get
            Return mDateLine
        End Get
    End Property
    Public Property CallingForm() As frmPostedJournalEntries
        Get
            Return mPJEForm
        End Get
        Set(ByVal value As frmPostedJournalEntries)
            mPJEForm = value
        End Set
    End Property
    ''' <summary>
    ''' This is a DataView RowFilter expression supplied by the caller. The running balance report
    ''' runs with a date clause added to it.
    ''' </summary>
    Public Property Filter() As String
        Get
            Return mFilter
        End Get
        Set(ByVal value As String)
            mFilter = value
        End Set
    End Property
    Public Property FilterbyAccountNumber() As Integer
        Get
            Return mFilterbyAccountNumber
        End Get
        Set(ByVal value As Integer)
            mFilterbyAccountNumber = value
        End Set
    End Property
    Public Property View() As frmPostedJournalEntries.ViewTypes
        Get
            Return mView
        End Get
        Set(ByVal value As frmPostedJournalEntries.ViewTypes)
            mView = value
        End Set
    End Property
    ''' <summary>
    ''' Set by RunGeneralLedgerRunningBalance from the range chosen in the dialog, then read back to
    ''' build the date clause and the opening balance query.
    ''' </summary>
    Public Property DateRangeStart() As Date
        Get
            Return mDateRangeStart
        End Get
        Set(ByVal value As Date)
            mDateRangeStart = value
        End Set
    End Property
    Public Property DateRangeEnd() As Date
        Get
            Return mDateRangeEnd
        End Get
        Set(ByVal value As Date)
            mDateRangeEnd = value
        End Set
    End Property
    Public Property DateRangeOpenBalance() As Double
        Get
            Return mDateRangeOpenBalance
        End Get
        Set(ByVal value As Double)
            mDateRangeOpenBalance = value
        End Set
    End Property

    Private Sub ButtonDone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDone.Click
        Me.Close()
    End Sub

    Private Sub ApplyValue()
        'apply the value to the selected GUI Control(s)
        Try
            'obtain pointer to the Active Cell on the Report Options GUI
            Dim rOGUICell As DataGridViewCell
            ' The current cell is the target of a Current Cell edit and also picks the column for
            ' a Current Column edit; with no current cell this is Nothing and the next line
            ' throws, which the Catch reports.
            rOGUICell = DataGridView1.CurrentCell
            ' Column 1 holds the report name that ButtonRun_Click reads and dispatches on, so
            ' edits there are blocked to keep the names matching the Case strings and the
            ' dtReportOptions rows.
            If rOGUICell.ColumnIndex = 1 Then
                MsgBox("The Current Cell or Current Column cannot be edited!", MsgBoxStyle.Exclamation, "Breeze T-Accounts")
                Exit Sub
            End If
            'validate value to apply:
            If Len(TextBoxValue.Text) > 0 Then
                'value can be applied program-wide for the selected control
                'apply value now ...
                Select Case True
                    ' Select Case True runs the first Case whose radio button is checked, so the
                    ' buttons work as a mode switch, and Current Cell is the fallback when neither
                    ' of the other two is checked.
                    Case RadioButtonCurrentColumn.Checked
                        Dim c As Integer
                        Dim ac As Integer
                        ac = rOGUICell.ColumnIndex
                        ' Writes the same text into the current cell's column on every grid row,
                        ' top to bottom; with the cursor in column 2 of a six-row grid, all six
                        ' column-2 cells get the text.
                        For c = 0 To DataGridView1.Rows.Count - 1
                            'obtain a new current cell pointer
                            rOGUICell = DataGridView1(ac, c)
                            rOGUICell.Value = TextBoxValue.Text
                        Next
                    ' This mode ignores the current cell's column and rewrites column 3, the date
                    ' line, on every row.
                    Case RadioButtonDefaultDate.Checked
                        Dim c As Integer
                        Dim rReportName As String
                        For c = 0 To DataGridView1.Rows.Count - 1
                            'get the name of the corresponding report:
                            rOGUICell = DataGridView1(1, c) 'obtain a new current cell pointer in the Report Name Column
                            rReportName = rOGUICell.Value

                            rOGUICell = DataGridView1(3, c) 'obtain a new current cell pointer in the Date Line Column
                            ' Each row's date line becomes the prefix that DefaultReportDateLine
                            ' returns for that row's report name, then a space, then the typed
                            ' text, so each report keeps its own prefix while all of them share
                            ' one date.
                            rOGUICell.Value = DefaultReportDateLine(rReportName, False) & " " & TextBoxValue.Text
                        Next
                    Case Else '"Current Cell"
                        rOGUICell.Value = TextBoxValue.Text
                End Select
            Else
                ' An empty box is refused instead of being written, so this method never blanks a
                ' cell.
                MsgBox("There is no Value to Apply to the Current Cell or Current Column!", MsgBoxStyle.Exclamation, "Breeze T-Accounts")
            End If
        Catch ex As Exception
            MsgBox("Apply Value Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub
    Private Sub ButtonApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonApply.Click
        ApplyValue()
    End Sub
    ''' <summary>
    ''' Scans dtReportOptions for the row whose ReportName equals mActiveReport and stops at the
    ''' first match, so with duplicate names the earlier row wins. It returns True only after
    ''' copying that row's header and date lines. With no rows, no match, or an exception such as a
    ''' null HeaderLine that cannot become a String, it shows a message and returns the Boolean
    ''' default False, and callers then run no report.
    ''' </summary>
    Public Function SetActiveReport() As Boolean
        'obtain settings from the save mActiveReport
        Dim dRow As DataRow
        Dim success As Boolean
        Try
            If frmMain.DataSet11.dtReportOptions.Rows.Count > 0 Then
                Dim count As Integer
                For count = 0 To frmMain.DataSet11.dtReportOptions.Rows.Count - 1
                    dRow = frmMain.DataSet11.dtReportOptions.Item(count)
                    If dRow.Item("ReportName") = mActiveReport Then
                        mHeaderLine = dRow.Item("HeaderLine")
                        mDateLine = dRow.Item("DateLine")
                        success = True
                        Exit For
                    End If
                Next
            End If
            If success Then
                SetActiveReport = True
            Else
                MsgBox("CANCELLED: Could not set Active Report. Open The Report Options Form and Click the Defaults button to reset the Defaults!", MsgBoxStyle.Critical, "Breeze T-Accounts")
            End If
        Catch ex As Exception
            MsgBox("Set Active Report Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Function

    ''' <summary>
    ''' The report name comes from column 1 of the current row, not from the current cell, so
    ''' clicking any cell in a row selects that row's report; with no current row, reading its Index
    ''' throws and the Catch reports it.
    ''' </summary>
    Private Sub ButtonRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRun.Click
        Dim rOGUICell As DataGridViewCell
        Dim rRow As Integer
        Dim rColumn As Integer

        Try
            ' With an empty options table there is no name to look up, so the user is pointed to
            ' the Defaults button instead.
            If frmMain.DataSet11.dtReportOptions.Rows.Count > 0 Then
                'obtain the name of the Active Report at the row selected on the Report Options GUI
                rRow = DataGridView1.CurrentRow.Index
                rColumn = 1 'Report Name Column
                rOGUICell = DataGridView1(rColumn, rRow)
                mActiveReport = rOGUICell.Value
                'save the settings of the mActiveReport variable
                If SetActiveReport() Then
                    ' These Case strings must match the ReportName values exactly; a row whose
                    ' name passes SetActiveReport but matches none of them ends at the Report not
                    ' found message.
                    Select Case mActiveReport
                        Case "General Journal"
                            RunGeneralJournal()
                        Case "General Ledger Summary"
                            RunGeneralLedgerSummary()
                        Case "General Ledger Running Balance"
                            RunGeneralLedgerRunningBalance()
                        Case "Trial Balance"
                            RunTrialBalance()
                        Case "Balance Sheet"
                            RunBalanceSheet()
                        Case "Income Statement"
                            RunIncomeStatement()
                        Case Else
                            MsgBox("Report not found!", MsgBoxStyle.Exclamation, "Breeze T-Accounts")
                    End Select
                End If
            Else
                MsgBox("CANCELLED: Could not set Active Report. Click the Defaults button to reset the Defaults!", MsgBoxStyle.Critical, "Breeze T-Accounts")
            End If
        Catch ex As Exception
            MsgBox("Run Report Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub
    ''' <summary>
    ''' Renders the journal from dtEntries_Posted with the caller's filter, ordered by entry and
    ''' then by account so each entry's lines stay together. It is refused only in the General
    ''' Ledger view.
    ''' </summary>
    Public Sub RunGeneralJournal()
        Dim rReportSettings As ReportSettings
        Try
            Dim vMessage As String
            If mView = frmPostedJournalEntries.ViewTypes.GeneralLedger Then
                'do not allow
                vMessage = "This report cannot be Run in the Current View. "
                vMessage &= "It can only be Run in [View: All Entries] or [View: General Journal]!"
                MsgBox(vMessage, MsgBoxStyle.Exclamation, "Breeze T-Accounts")
                Exit Sub
            End If

            'report parameters:
            rReportSettings.ReportHeaderLine = mHeaderLine
            rReportSettings.ReportDateLine = mDateLine
            rReportSettings.SourceForm = CallingForm
            rReportSettings.SourceDataset = frmMain.DataSet11
            rReportSettings.SourceDataTable = frmMain.DataSet11.Tables("dtEntries_Posted")
            rReportSettings.ReportDataSourceName = "DataSetPostedEntries" 'name assigned to the datasource within the report
            rReportSettings.ReportFilter = mFilter
            rReportSettings.ReportSort = "EntryNumber, AccountNumber"
            rReportSettings.ReportEmbeddedRdlc = "TAcctAnalyzer.GeneralJournal.rdlc"

            rReportSettings.StatusLabel = mPJEForm.ToolStripStatusLabel1
            rReportSettings.ProgressBar = mPJEForm.ToolStripProgressBar1

            'run the report: render an embedded rdlc report to a special ReportViewer GUI
            RenderReport(rReportSettings)
        Catch ex As Exception
            MsgBox("Run General Journal Report Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub
    ''' <summary>
    ''' Renders a per-account summary of posted entries, ordered by account and then by entry, with
    ''' dtLedgerAccounts passed as a second named data source for the report to draw on. Unlike the
    ''' journal, it runs only in the General Ledger view.
    ''' </summary>
    Public Sub RunGeneralLedgerSummary()
        Dim rReportSettings As ReportSettings

        Try
            Dim vMessage As String
            If mView <> frmPostedJournalEntries.ViewTypes.GeneralLedger Then
                'do not allow
                vMessage = "This report cannot be Run in the Current View. "
                vMessage &= "It can only be Run in [View: General Ledger]!"
                MsgBox(vMessage, MsgBoxStyle.Exclamation, "Breeze T-Accounts")
                Exit Sub
            End If

            'report parameters:
            rReportSettings.ReportHeaderLine = mHeaderLine
            rReportSettings.ReportDateLine = mDateLine
            rReportSettings.SourceForm = CallingForm
            rReportSettings.SourceDataset = frmMain.DataSet11
            rReportSettings.SourceDataTable = frmMain.DataSet11.Tables("dtEntries_Posted")
            rReportSettings.ReportDataSourceName = "DataSetPostedEntries" 'name assigned to the datasource within the report
            rReportSettings.ReportRelatedDataTable = frmMain.DataSet11.Tables("dtLedgerAccounts")
            rReportSettings.ReportRelatedDataSourceName = "DataSetLedgerAccounts"
            rReportSettings.ReportFilter = mFilter
            rReportSettings.ReportSort = " AccountNumber, EntryNumber"
            rReportSettings.ReportEmbeddedRdlc = "TAcctAnalyzer.GeneralLedgerSummary.rdlc"

            rReportSettings.StatusLabel = mPJEForm.ToolStripStatusLabel1
            rReportSettings.ProgressBar = mPJEForm.ToolStripProgressBar1

            'run the report: render an embedded rdlc report to a special ReportViewer GUI
            RenderReport(rReportSettings)
        Catch ex As Exception
            MsgBox("Run General Ledger Report Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub
    ''' <summary>
    ''' Computes a running balance for one ledger account over a date range the user picks in
    ''' frmGLReportStyle, stores it in the Balance column of the posted entry rows, then renders the
    ''' report. It needs the General Ledger view, a positive account filter and a range from the
    ''' dialog. Every Exit Sub inside the Try still passes through the Finally, which closes the
    ''' wait form and restores the cursor.
    ''' </summary>
    Public Sub RunGeneralLedgerRunningBalance()
        Dim processingForm As New frmProcessing
        Dim rFilterString As String
        Dim rSortString As String
        Dim openBalance As Double
        Dim openingDebit As Double
        Try
            rFilterString = ""
            rSortString = ""
            openBalance = 0
            openingDebit = 0
            Dim vMessage As String
            If mView <> frmPostedJournalEntries.ViewTypes.GeneralLedger Then
                'do not allow
                vMessage = "This report cannot be Run in the Current View. "
                vMessage &= "It can only be Run in [View: General Ledger]!"
                MsgBox(vMessage, MsgBoxStyle.Exclamation, "Breeze T-Accounts")
                Exit Sub
            End If
            If mFilterbyAccountNumber <= 0 Then
                MsgBox("This report cannot be Run without a General Ledger Account Number Filter. Set a Filter first.", MsgBoxStyle.Exclamation, "Breeze T-Accounts")
                Exit Sub
            End If

            Me.Cursor = Cursors.WaitCursor

            'open a new form that tells the user to wait for the Running Balance report to calculate
            processingForm.lblProcessing.Text = "Preparing data for report ..."
            processingForm.Show()
            ' DoEvents lets the wait form paint before the work below holds the UI thread.
            Application.DoEvents()

            'obtain date range entries from dt_Posted and add a rowfilter:
            Dim dFirst As Object = frmMain.DataSet11.dtEntries_Posted.Compute("Min(EntryDate)", "AccountNumber = " & mFilterbyAccountNumber)
            ' The account's earliest and latest entry dates seed the dialog's range; if the
            ' account has no entries, Compute gives DBNull, IsDate is False, and the dialog keeps
            ' its own values.
            Dim dLast As Object = frmMain.DataSet11.dtEntries_Posted.Compute("Max(EntryDate)", "AccountNumber = " & mFilterbyAccountNumber)

            Dim grStyle As New frmGLReportStyle
            If IsDate(dFirst) Then
                grStyle.DateRangeStart = dFirst
            End If
            If IsDate(dLast) Then
                grStyle.DateRangeEnd = dLast
            End If
            grStyle.ShowDialog()
            grStyle.Dispose()

            ' When the dialog reports no range set, the run stops before any row is changed.
            If grStyle.DateRangeSet = False Then
                Exit Sub
            End If
            DateRangeStart = grStyle.DateRangeStart
            DateRangeEnd = grStyle.DateRangeEnd

            'use a dataview to obtain an "opening balance" and add a rowfilter:
            Dim dataView As New DataView
            dataView.Table = frmMain.DataSet11.dtEntries_Posted

            'add the filter to access the General Ledger account
            'and restricting the entries by the selected date range; the dates are written in the
            'invariant form that the filter reads, and the caller's filter is kept for a next run
            rFilterString = mFilter & " And (SortDate >= #" & DateRangeStart.ToString(Globalization.CultureInfo.InvariantCulture) & "# " & _
                        "And SortDate <= #" & DateRangeEnd.ToString(Globalization.CultureInfo.InvariantCulture) & "#)"
            ' The view keeps only rows that pass both the caller's filter and the SortDate range,
            ' and both bounds are inclusive, so entries on the start and end dates are included.
            dataView.RowFilter = rFilterString

            rSortString = "AccountNumber, SortDate, EntryNumber"
            ' Sorting by account, then date, then entry number fixes the order in which the loop
            ' below accumulates, so entries sharing a date are summed in entry-number order.
            dataView.Sort = rSortString

            'calculate the first or opening entry
            Dim i As Integer 'i = row index within the dataview object
            Dim M As Integer 'M = account type multipler
            ' An opening balance is needed only when the account has entries before the range
            ' start. It is the sum of Value for this account with SortDate before the start date;
            ' if the start is at or before the first entry, it stays 0.
            If IsDate(dFirst) Then
                If dFirst < DateRangeStart Then
                    Dim priorSum As Object
                    Dim rFilter As String
                    rFilter = "AccountNumber = " & mFilterbyAccountNumber & " And SortDate < #" & DateRangeStart.ToString(Globalization.CultureInfo.InvariantCulture) & "#"
                    priorSum = frmMain.DataSet11.dtEntries_Posted.Compute("Sum(Value)", rFilter)
                    If IsNumeric(priorSum) Then
                        openBalance = priorSum
                    End If
                End If
            End If

            Dim dRow As TAcctAnalyzer.DataSet1.dtLedgerAccountsRow
            ' The account's Type picks the sign M: Asset and Expense keep Value as it is, and
            ' every other type negates it, so balances come out positive in the account's normal
            ' direction. An account number missing from dtLedgerAccounts stops the run before any
            ' Balance is written.
            dRow = frmMain.DataSet11.dtLedgerAccounts.FindByNumber(mFilterbyAccountNumber)
            If dRow IsNot Nothing Then
                If dRow.Type = "Asset" Or dRow.Type = "Expense" Then
                    M = 1  'Debit Balance Account
                Else 'Credit Balance Account
                    M = -1
                End If
            Else
                MsgBox("This report cannot be Run without a valid General Ledger Account Number. ", MsgBoxStyle.Exclamation, "Breeze T-Accounts")
                Exit Sub
            End If
            ' Example for a credit-type account (M = -1) whose earlier entries sum to -500: the
            ' opening balance becomes 500, and in-range values of -100 and 40 then give balances
            ' of 600 and 560.
            openingDebit = (openBalance * M)
            openBalance = openingDebit

            'replaces the rownumber loop with a DataView object:
            Dim dvRow As DataRowView
            Dim entryValue As Double
            ' Each row's Balance is the opening balance plus the signed values of every earlier
            ' row in view order plus its own; for an asset with opening 0 and values 100 then -30,
            ' the balances are 100 and 70.
            For i = 0 To dataView.Count - 1
                dvRow = dataView.Item(i)
                entryValue = dvRow.Item("Value")
                entryValue *= M
                openBalance += entryValue
                ' Editing through the DataRowView writes Balance into the underlying
                ' dtEntries_Posted row, where the report reads it; Balance is not a sort key, so
                ' the edit does not reorder the view while the loop indexes it.
                dvRow.BeginEdit()
                dvRow.Item("Balance") = openBalance
                dvRow.EndEdit()
            Next
            'all rows are now updated

            Me.Cursor = Cursors.Default
            processingForm.Close()
            Application.DoEvents()

            ' The view's own RowFilter is read back, so the report gets exactly the filter that
            ' selected the rows whose balances were just computed.
            rFilterString = dataView.RowFilter

            'report parameters:
            Dim uniqueParameters As Collection

            Dim reportParameter As UniqueReportParamater

            ' This report receives its header, date line, filter, sort, language tag and opening
            ' balance as named parameters in this collection, instead of through the header and
            ' date fields of ReportSettings.
            uniqueParameters = New Collection()

            reportParameter.Name = "HeaderName"
            reportParameter.Value = mHeaderLine
            uniqueParameters.Add(reportParameter)
            reportParameter.Name = "HeaderDate"
            reportParameter.Value = mDateLine
            uniqueParameters.Add(reportParameter)
            reportParameter.Name = "Filter"
            reportParameter.Value = rFilterString
            uniqueParameters.Add(reportParameter)
            reportParameter.Name = "Sort"
            reportParameter.Value = rSortString
            uniqueParameters.Add(reportParameter)
            reportParameter.Name = "RegionalLanguageTag"
            reportParameter.Value = "en-US"
            uniqueParameters.Add(reportParameter)
            reportParameter.Name = "OpeningBalance"
            ' The opening balance is sent already signed by M, so it matches the figure the loop
            ' started from.
            reportParameter.Value = openingDebit.ToString
            uniqueParameters.Add(reportParameter)

            Dim rReportSettings As ReportSettings
            rReportSettings.UniqueReportParameters = uniqueParameters
            rReportSettings.SourceForm = CallingForm
            rReportSettings.SourceDataset = frmMain.DataSet11
            rReportSettings.SourceDataTable = frmMain.DataSet11.Tables("dtEntries_Posted")
            rReportSettings.ReportDataSourceName = "DataSetPostedEntries" 'name assigned to the datasource within the report
            rReportSettings.ReportRelatedDataTable = frmMain.DataSet11.Tables("dtLedgerAccounts")
            rReportSettings.ReportRelatedDataSourceName = "DataSetLedgerAccounts"
            rReportSettings.ReportFilter = rFilterString
            rReportSettings.ReportSort = rSortString
            rReportSettings.ReportEmbeddedRdlc = "TAcctAnalyzer.GeneralLedgerRunningBalance.rdlc"

            rReportSettings.StatusLabel = mPJEForm.ToolStripStatusLabel1
            rReportSettings.ProgressBar = mPJEForm.ToolStripProgressBar1

            'run the report: render an embedded rdlc report to a special ReportViewer GUI
            RenderReport(rReportSettings)

        Catch ex As Exception
            MsgBox("Run General Ledger Report Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            ' Runs on success, on error and on every early exit, so no path leaves the wait form
            ' open or the busy cursor showing.
            processingForm.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Renders the trial balance from dtLedgerAccounts, sorted by account number, with no view
    ''' check. Yes replaces the caller's filter with one that keeps only accounts with a nonzero
    ''' closing debit or credit, and No uses the caller's filter unchanged, so the two are never
    ''' combined.
    ''' </summary>
    Public Sub RunTrialBalance()
        Dim rFilterString As String
        Dim rReportSettings As ReportSettings
        Try
            rFilterString = ""
            'set a condensed filter
            Dim response As MsgBoxResult
            response = MsgBox("Do you want to set a Condensed Filter on this report at Runtime?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Breeze T-Accounts")
            If response = MsgBoxResult.Yes Then
                rFilterString = "CloseBalanceDebit <> 0 Or CloseBalanceCredit <> 0"
            Else
                rFilterString = mFilter
            End If

            'report parameters:
            rReportSettings.ReportHeaderLine = mHeaderLine
            rReportSettings.ReportDateLine = mDateLine
            rReportSettings.SourceForm = CallingForm
            rReportSettings.SourceDataset = frmMain.DataSet11
            rReportSettings.SourceDataTable = frmMain.DataSet11.Tables("dtLedgerAccounts")
            rReportSettings.ReportDataSourceName = "DataSetLedgerAccounts" 'name assigned to the datasource within the report
            rReportSettings.ReportFilter = rFilterString
            rReportSettings.ReportSort = "Number"
            rReportSettings.ReportEmbeddedRdlc = "TAcctAnalyzer.TrialBalance.rdlc"

            rReportSettings.StatusLabel = mPJEForm.ToolStripStatusLabel1
            rReportSettings.ProgressBar = mPJEForm.ToolStripProgressBar1

            'run the report: render an embedded rdlc report to a special ReportViewer GUI
            RenderReport(rReportSettings)
        Catch ex As Exception
            MsgBox("Run Trial Balance Report Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub
    ''' <summary>
    ''' Renders the balance sheet from asset, liability and owners' equity accounts, sorted by type
    ''' and then number; the caller's filter is not used.
    ''' </summary>
    Public Sub RunBalanceSheet()
        Dim filterString As String
        Dim netIncome As Double
        Dim rReportParameters As Collection
        Dim rParameter As UniqueReportParamater
        Dim rReportSettings As ReportSettings

        Try
            filterString = "Type = 'Asset' OR Type = 'Liability' or Type = 'Owners Equity'"
            Dim response As MsgBoxResult
            response = MsgBox("Do you want to set a Condensed Filter on this report at Runtime?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Breeze T-Accounts")
            If response = MsgBoxResult.Yes Then
                ' The parentheses keep the Or chain of types together; without them And would bind
                ' only to the last type, and asset and liability rows would skip the nonzero
                ' condition.
                filterString = "(" & filterString & ") And (CloseBalanceDebit <> 0 Or CloseBalanceCredit <> 0)"
            End If

            'pass the Net Income Amount into the report via a report parameeter:
            'net income = the sum of the net income field before the condensed filter (if any) is applied.
            netIncome = frmMain.DataSet11.Tables("dtLedgerAccounts").Compute("Sum(NetIncome)", "")

            rReportParameters = New Collection()

            ' As with the running balance report, header, date line, filter, sort and language tag
            ' go in as named parameters, with net income added as text.
            rParameter.Name = "HeaderName"
            rParameter.Value = mHeaderLine
            rReportParameters.Add(rParameter)
            rParameter.Name = "HeaderDate"
            rParameter.Value = mDateLine
            rReportParameters.Add(rParameter)
            rParameter.Name = "Filter"
            rParameter.Value = filterString
            rReportParameters.Add(rParameter)
            rParameter.Name = "Sort"
            rParameter.Value = "Type, Number"
            rReportParameters.Add(rParameter)
            rParameter.Name = "RegionalLanguageTag"
            rParameter.Value = "en-US"
            rReportParameters.Add(rParameter)
            rParameter.Name = "NetIncome"
            rParameter.Value = netIncome.ToString
            rReportParameters.Add(rParameter)

            'report parameters:
            rReportSettings.UniqueReportParameters = rReportParameters
            rReportSettings.SourceForm = CallingForm
            rReportSettings.SourceDataset = frmMain.DataSet11
            rReportSettings.SourceDataTable = frmMain.DataSet11.Tables("dtLedgerAccounts")
            rReportSettings.ReportDataSourceName = "DataSetLedgerAccounts" 'name assigned to the datasource within the report
            rReportSettings.ReportFilter = filterString
            rReportSettings.ReportSort = "Type, Number"
            rReportSettings.ReportEmbeddedRdlc = "TAcctAnalyzer.BalanceSheet.rdlc"

            rReportSettings.StatusLabel = mPJEForm.ToolStripStatusLabel1
            rReportSettings.ProgressBar = mPJEForm.ToolStripProgressBar1

            'run the report: render an embedded rdlc report to a special ReportViewer GUI
            RenderReport(rReportSettings)
        Catch ex As Exception
            MsgBox("Run Balance Sheet Report Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub
    ''' <summary>
    ''' Renders the income statement from revenue and expense accounts, ignoring the caller's
    ''' filter, with the same optional nonzero-balance condition as the balance sheet.
    ''' </summary>
    Public Sub RunIncomeStatement()
        Dim filterString As String
        Dim rReportSettings As ReportSettings

        Try
            filterString = "Type = 'Revenue' OR Type = 'Expense'"
            Dim response As MsgBoxResult
            response = MsgBox("Do you want to set a Condensed Filter on this report at Runtime?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Breeze T-Accounts")
            If response = MsgBoxResult.Yes Then
                filterString = "(" & filterString & ") And (CloseBalanceDebit <> 0 Or CloseBalanceCredit <> 0)"
            End If

            'report parameters:
            rReportSettings.ReportHeaderLine = mHeaderLine
            rReportSettings.ReportDateLine = mDateLine
            rReportSettings.SourceForm = CallingForm
            rReportSettings.SourceDataset = frmMain.DataSet11
            rReportSettings.SourceDataTable = frmMain.DataSet11.Tables("dtLedgerAccounts")
            rReportSettings.ReportDataSourceName = "DataSetLedgerAccounts" 'name assigned to the datasource within the report
            rReportSettings.ReportFilter = filterString
            ' Type DESC puts Revenue ahead of Expense, since R sorts after E, and within each type
            ' accounts run in ascending number order.
            rReportSettings.ReportSort = "Type DESC, Number ASC"
            rReportSettings.ReportEmbeddedRdlc = "TAcctAnalyzer.IncomeStatement.rdlc"

            rReportSettings.StatusLabel = mPJEForm.ToolStripStatusLabel1
            rReportSettings.ProgressBar = mPJEForm.ToolStripProgressBar1

            'run the report: render an embedded rdlc report to a special ReportViewer GUI
            RenderReport(rReportSettings)
        Catch ex As Exception
            MsgBox("Run Income Statement Report Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub
    Private Sub RadioButtonDefaultDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonDefaultDate.CheckedChanged
        If RadioButtonDefaultDate.Checked = True Then
            ' Selecting this mode fills the box with the last day of the current year, taken from
            ' the local clock, which ApplyValue then appends to each report's date-line prefix.
            TextBoxValue.Text = "December 31, " & Now.Year.ToString
        End If
    End Sub
    Private Sub RadioButtonCurrentCell_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCurrentCell.CheckedChanged
    End Sub
    Private Sub RadioButtonCurrentColumn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonCurrentColumn.CheckedChanged
    End Sub
    Private Sub ButtonDefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDefaults.Click
        Dim response As MsgBoxResult
        response = MsgBox("This procedure will save all data to the open file. Proceed?", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Breeze T-Accounts")
        If response = MsgBoxResult.Yes Then
            ' The prompt warns that the reset saves all data to the open file; only a Yes answer
            ' calls the main form's reload, and No leaves the options as they are.
            frmMain.LoadNewReportOptionsOnly(True)
        End If
    End Sub
    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        ShowHelpTopic(Me, "Bookkeeping Reports.html")
    End Sub
End Class
