''' <summary>The reports: clsReport filling the report viewer with each embedded report definition.</summary>
Public Class ReportTests

    ''' <summary>The text the newest report window shows.</summary>
    Private Shared Function Shown() As String
        ' Takes the newest frmReports in open-form order, so each call after a report click reads
        ' that run's window even while earlier ones stay open. Last throws if no report window
        ' exists. The text parsed here is that of the viewer's first child control.
        Return Application.OpenForms.OfType(Of frmReports).Last().ReportViewer1.Controls(0).Text
    End Function

    ''' <summary>
    ''' Cuts one data set's rows out of the report text. Line endings are normalised to LF, and the
    ''' header line that starts with the data set name and " (" is found. That header and the line
    ''' after it are skipped, and rows are taken up to the first empty line. For a header at index 5
    ''' the rows start at index 7. If no header matches, FindIndex gives -1 and the rows start from
    ''' the second line of the text.
    ''' </summary>
    Private Shared Function Lines(ByVal report As String, ByVal dataSet As String) As String()
        Dim all = report.Replace(vbCr, "").Split(CChar(vbLf)).ToList()
        Dim start = all.FindIndex(Function(l) l.StartsWith(dataSet & " ("))
        Return all.Skip(start + 2).TakeWhile(Function(l) l.Length > 0).ToArray()
    End Function

    <Fact>
    Public Sub TAccountsDisplayListsTheActiveAccountsCondensedAsTheView()
        Dim full As String = Nothing, condensed As String = Nothing
        Ui.Run(Sub()
                   Dim main = OpenMain()
                   ' A 500 debit is typed into the first row of the first T-account grid, paired
                   ' with a 500 credit written straight to account 40's line of entry 1.
                   main.DataGridViewAcct1.Rows(0).Cells(main.DataGridDebitColIndex).Value = 500
                   main.DataSet11.dtEntries.Select("AccountNumber = 40 And EntryNumber = 1")(0)("Credit") = 500
                   main.mnuReportsTAccount.PerformClick()
                   full = Shown()
                   main.mnuViewFilterCondensed.PerformClick()
                   main.mnuReportsTAccount.PerformClick()
                   condensed = Shown()
               End Sub)
        Assert.Contains("HeaderName: Breeze T-Accounts", full)
        Assert.Contains("DataSetEntries (54 rows)", full)
        ' The condensed report keeps one line: account 1's entry 1 with the 500 debit. Account 40
        ' is not among the active T-accounts, so its credit is not listed.
        Assert.Equal({"1" & vbTab & "Name Unassigned" & vbTab & "1" & vbTab & "500" & vbTab & "0"}, Lines(condensed, "DataSetEntries"))
    End Sub

    <Fact>
    Public Sub JournalEntryReportListsTheSelectedEntry()
        Dim report As String = Nothing
        Ui.Run(Sub()
                   Dim main = OpenMain()
                   main.mnuEditJournalEntryDetails.PerformClick()
               End Sub, Sub(f)
                            Dim journal = DirectCast(f, frmJournalEntries)
                            ' Grid row 2 selects entry 3, and the report filter names that entry
                            ' together with the active account numbers.
                            journal.DataGridView1.CurrentCell = journal.DataGridView1.Rows(2).Cells(1)
                            journal.mnuEditDetails.PerformClick()
                            journal.mnuReportsJournalEntry.PerformClick()
                            report = Shown()
                            journal.Close()
                        End Sub)
        Assert.Contains("Filter: (EntryNumber = 3) and (AccountNumber = 1 or AccountNumber = 2", report)
        ' Nine lines, matching the nine active accounts in the filter, all belonging to entry 3.
        Assert.Equal(9, Lines(report, "DataSetEntries").Length)
        Assert.True(Lines(report, "DataSetEntries").All(Function(l) l.StartsWith("3" & vbTab)))
    End Sub

    <Fact>
    Public Sub PostedEntryReportsRunInTheirViews()
        Dim reports As New List(Of String)
        Ui.Run(Sub()
                   Dim main = OpenMain()
                   PostSample(main)
                   main.mnuBookkeepingPostedJournalEntries.PerformClick()
               End Sub, Sub(form)
                            Dim f = DirectCast(form, frmPostedJournalEntries)
                            ' In the default view the journal report runs, and so does its raw
                            ' variant. The ledger summary is refused until the General Ledger
                            ' view, where the journal report is refused in turn.
                            f.mnuReportsJournal.PerformClick()
                            reports.Add(Shown())
                            f.UnformattedRawDataToolStripMenuItem.PerformClick()
                            reports.Add(Shown())
                            f.mnuReportsLedgerSummary.PerformClick()
                            f.mnuViewGeneralLedger.PerformClick()
                            f.mnuReportsJournal.PerformClick()
                            f.mnuReportsLedgerSummary.PerformClick()
                            reports.Add(Shown())
                            f.mnuReportsTrialBalance.PerformClick()
                            reports.Add(Shown())
                            f.mnuReportsBalanceSheet.PerformClick()
                            reports.Add(Shown())
                            f.mnuReportsIncomeStatement.PerformClick()
                            reports.Add(Shown())
                            f.Close()
                        End Sub, Reply("OK"), Reply("OK"), Reply("Yes"), Reply("No"), Reply("Yes"))
        Assert.StartsWith("This report cannot be Run in the Current View. It can only be Run in [View: General Ledger]!", Ui.Messages(0))
        Assert.StartsWith("This report cannot be Run in the Current View. It can only be Run in [View: All Entries]", Ui.Messages(1))
        Assert.Equal(8, Lines(reports(0), "DataSetPostedEntries").Length)
        ' The first journal line is the opening balance entry 0: its date formatted by the current
        ' culture, the description, account 1 named Cash, a 1000 debit and a 0 credit.
        Assert.Equal("0" & vbTab & #1/1/2026#.ToString() & vbTab & "Opening Balance" & vbTab & "1" & vbTab & "Cash" & vbTab & "1000" & vbTab & "0", Lines(reports(0), "DataSetPostedEntries")(0))
        Assert.Equal(8, Lines(reports(1), "DataSetPostedEntries").Length)
        Assert.Contains("DataSetLedgerAccounts (50 rows)", reports(2))
        Assert.StartsWith("1" & vbTab & "Cash", Lines(reports(2), "DataSetPostedEntries")(0))
        ' Trial balance: Cash is 1000 + 500 − 200 − 100 = 1200 debit; Capital 1000 and Sales 500
        ' are credits; Supplies 200 and Rent 100 are debits. Both sides total 1500, and only the
        ' five posted accounts are listed.
        Assert.Equal({"1" & vbTab & "Cash" & vbTab & "Asset" & vbTab & "1200" & vbTab & "0",
                      "21" & vbTab & "Capital" & vbTab & "Owners Equity" & vbTab & "0" & vbTab & "1000",
                      "26" & vbTab & "Sales" & vbTab & "Revenue" & vbTab & "0" & vbTab & "500",
                      "31" & vbTab & "Supplies" & vbTab & "Expense" & vbTab & "200" & vbTab & "0",
                      "32" & vbTab & "Rent" & vbTab & "Expense" & vbTab & "100" & vbTab & "0"}, Lines(reports(3), "DataSetLedgerAccounts"))
        ' Net income is 500 − 200 − 100 = 200; the income statement lists only Sales, Supplies and
        ' Rent.
        Assert.Contains("NetIncome: 200", reports(4))
        Assert.Equal(25, Lines(reports(4), "DataSetLedgerAccounts").Length)
        Assert.Equal({"26", "31", "32"}, Lines(reports(5), "DataSetLedgerAccounts").Select(Function(l) l.Split(CChar(vbTab))(0)).ToArray())
    End Sub

    <Fact>
    Public Sub RunningBalanceRunsFromTheOpeningBalanceBeforeTheRange()
        Dim report As String = Nothing
        Ui.Run(Sub()
                   Dim main = OpenMain()
                   PostSample(main)
                   main.mnuBookkeepingPostedJournalEntries.PerformClick()
               End Sub, Sub(form)
                            Dim f = DirectCast(form, frmPostedJournalEntries)
                            f.mnuViewGeneralLedger.PerformClick()
                            f.mnuViewFilterByNumber.PerformClick()
                            ' Account 1 is the filter, entered through the prompt; the date dialog
                            ' then sets only the start, to 1 February.
                            f.mnuReportsLedgerRunningBalance.PerformClick()
                            report = Shown()
                            f.Close()
                        End Sub, Enter("1", "OK"),
               Sub(f)
                   Dim dialog = DirectCast(f, frmGLReportStyle)
                   dialog.DateTimePickerStart.Value = #2/1/2026#
                   dialog.ButtonSet.PerformClick()
               End Sub)
        ' The opening balance counts what lies before 1 February: 1000 − 200 = 800. The in-range
        ' lines then run 800 + 500 = 1300 and 1300 − 100 = 1200.
        Assert.Contains("OpeningBalance: 800", report)
        Assert.Equal({#2/10/2026#.ToString() & vbTab & "2" & vbTab & "Sales" & vbTab & "500" & vbTab & "0" & vbTab & "1300",
                      #3/15/2026#.ToString() & vbTab & "3" & vbTab & "Rent" & vbTab & "0" & vbTab & "100" & vbTab & "1200"}, Lines(report, "DataSetPostedEntries"))
    End Sub

    <Fact>
    Public Sub ReportOptionsApplyValuesAndRunTheSelectedReport()
        ' This temporary .bxml path is the name entered after the File New prompt, and it is
        ' deleted at the end.
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".bxml")
        Dim options As DataSet1.dtReportOptionsDataTable = Nothing
        Dim report As String = Nothing
        Dim cell As String = Nothing
        Ui.Run(Sub()
                   Dim main = OpenMain()
                   options = main.DataSet11.dtReportOptions
                   main.mnuFileNew.PerformClick()
                   PostSample(main)
                   main.mnuBookkeepingPostedJournalEntries.PerformClick()
               End Sub, Reply("Yes"), Enter(file, "Save"),
               Sub(posted) DirectCast(posted, frmPostedJournalEntries).mnuReportsOptions.PerformClick(),
               Sub(form)
                   Dim f = DirectCast(form, frmReportOptions)
                   ' Cell (1, 0) cannot be edited and an empty value is refused, giving the second
                   ' and third messages checked below. A value in column 2 then sets the
                   ' HeaderLine of row 1 only.
                   f.DataGridView1.CurrentCell = f.DataGridView1(1, 0)
                   f.TextBoxValue.Text = "Acme"
                   f.ButtonApply.PerformClick()
                   f.DataGridView1.CurrentCell = f.DataGridView1(2, 1)
                   f.TextBoxValue.Text = ""
                   f.ButtonApply.PerformClick()
                   f.TextBoxValue.Text = "Acme Books"
                   f.ButtonApply.PerformClick()
                   cell = options(1).HeaderLine & "|" & options(0).HeaderLine
                   ' In current column mode, the value applied at row 0 of column 2 reaches row 3
                   ' as well, since the report run from row 3 shows Acme Ltd as its header name.
                   f.RadioButtonCurrentColumn.Checked = True
                   f.DataGridView1.CurrentCell = f.DataGridView1(2, 0)
                   f.TextBoxValue.Text = "Acme Ltd"
                   f.ButtonApply.PerformClick()
                   ' Default date mode fills the date line. The report must read "As At  December
                   ' 31, " with two spaces and the current year, so the expected text depends on
                   ' the year the test runs in.
                   f.RadioButtonDefaultDate.Checked = True
                   f.ButtonApply.PerformClick()
                   f.DataGridView1.CurrentCell = f.DataGridView1(1, 3)
                   f.ButtonRun.PerformClick()
                   report = Shown()
                   ' Defaults restores row 0's header to My Company Name and row 3's date line to
                   ' the one-space default text.
                   f.ButtonDefaults.PerformClick()
                   f.ButtonDone.PerformClick()
                   DirectCast(Application.OpenForms.OfType(Of frmPostedJournalEntries).Single(), Form).Close()
               End Sub, Reply("OK"), Reply("OK"), Reply("No"), Reply("Yes"))
        Assert.Equal({"The Current Cell or Current Column cannot be edited!", "There is no Value to Apply to the Current Cell or Current Column!"}, Ui.Messages.Skip(1).Take(2))
        Assert.Equal("Acme Books|My Company Name", cell)
        Assert.Contains("HeaderName: Acme Ltd", report)
        Assert.Contains("HeaderDate: As At  December 31, " & Now.Year, report)
        Assert.Contains("DataSetLedgerAccounts (50 rows)", report)
        Assert.Equal("My Company Name", options(0).HeaderLine)
        Assert.Equal("As At December 31, " & Now.Year, options(3).DateLine)
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub RunningBalanceWithoutAnAccountFilterIsRefused()
        Ui.Run(Sub()
                   Dim main = OpenMain()
                   PostSample(main)
                   main.mnuBookkeepingPostedJournalEntries.PerformClick()
               End Sub, Sub(posted)
                            DirectCast(posted, frmPostedJournalEntries).mnuViewGeneralLedger.PerformClick()
                            DirectCast(posted, frmPostedJournalEntries).mnuReportsOptions.PerformClick()
                            posted.Close()
                        End Sub,
               Sub(form)
                   Dim f = DirectCast(form, frmReportOptions)
                   ' Row 2 runs the running balance report. In the ledger view with no account
                   ' filter it is refused, and no report window opens.
                   f.DataGridView1.CurrentCell = f.DataGridView1(1, 2)
                   f.ButtonRun.PerformClick()
                   f.Close()
               End Sub, Reply("OK"))
        Assert.Equal({"This report cannot be Run without a General Ledger Account Number Filter. Set a Filter first."}, Ui.Messages)
        Assert.Empty(Application.OpenForms.OfType(Of frmReports))
    End Sub

    <Fact>
    Public Sub JournalEntryReportWithNoActiveTAccountsListsTheWholeEntry()
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".bxml")
        Dim report As String = Nothing
        Ui.Run(Sub()
                   Dim main = OpenMain()
                   ' Every account is unticked and the data set is written with its schema, then
                   ' opened through File Open so the program loads a ledger with no active
                   ' T-accounts.
                   For Each account As DataSet1.dtLedgerAccountsRow In main.DataSet11.dtLedgerAccounts
                       account.ActiveTAccount = False
                   Next
                   main.DataSet11.WriteXml(file, XmlWriteMode.WriteSchema)
                   main.mnuFileOpen.PerformClick()
                   main.mnuEditLedgerAccounts.PerformClick()
               End Sub, Enter(file, "Open"), Reply("OK"),
               Sub(f)
                   Dim ledger = DirectCast(f, frmLedgerAccounts)
                   ' Opening balances are entered from the ledger form. The report filter then
                   ' holds only EntryNumber = 0 with no account clause, so all 50 account lines of
                   ' that entry are listed.
                   ledger.mnuToolsEnterOpeningBalances.PerformClick()
                   ledger.DataGridView1.Rows(0).Cells("ActiveTAccount").Value = True
                   ledger.Close()
               End Sub, Reply("Yes"), Reply("Yes"),
               Sub(f)
                   DirectCast(f, frmJournalEntries).ButtonShowDetails.PerformClick()
                   DirectCast(f, frmJournalEntries).mnuReportsJournalEntry.PerformClick()
                   report = Shown()
                   f.Close()
               End Sub)
        Assert.Contains("Filter: (EntryNumber = 0)" & vbLf, report)
        Assert.Equal(50, Lines(report, "DataSetEntries").Length)
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub RunningBalanceRunsAgainWithANewRangeInADayFirstCulture()
        Dim reports As New List(Of String)
        ' Builds a date dialog handler for a given start; range(#2/1/2026#) and range(#1/1/2026#)
        ' serve the two report runs in that order.
        Dim range = Function(start As Date) Sub(f As Form)
                                                Dim dialog = DirectCast(f, frmGLReportStyle)
                                                dialog.DateTimePickerStart.Value = start
                                                dialog.ButtonSet.PerformClick()
                                            End Sub
        Ui.Run(Sub()
                   Dim culture = Threading.Thread.CurrentThread.CurrentCulture
                   ' Setup runs under en-GB, which writes dates day first. VB date literals are
                   ' always month first, so #2/1/2026# stays 1 February. The Finally puts the
                   ' thread's culture back even if setup throws.
                   Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
                   Try
                       Dim main = OpenMain()
                       PostSample(main)
                       main.mnuBookkeepingPostedJournalEntries.PerformClick()
                   Finally
                       Threading.Thread.CurrentThread.CurrentCulture = culture
                   End Try
               End Sub, Sub(posted)
                            DirectCast(posted, frmPostedJournalEntries).mnuViewGeneralLedger.PerformClick()
                            DirectCast(posted, frmPostedJournalEntries).mnuViewFilterByNumber.PerformClick()
                            DirectCast(posted, frmPostedJournalEntries).mnuReportsOptions.PerformClick()
                            posted.Close()
                        End Sub, Enter("1", "OK"),
               Sub(form)
                   Dim f = DirectCast(form, frmReportOptions)
                   f.DataGridView1.CurrentCell = f.DataGridView1(1, 2)
                   f.ButtonRun.PerformClick()
                   reports.Add(Shown())
                   f.ButtonRun.PerformClick()
                   reports.Add(Shown())
                   f.Close()
               End Sub, range(#2/1/2026#), range(#1/1/2026#))
        ' From 1 February the balance starts at 800 and runs 1300, 1200. From 1 January all four
        ' lines show 1000, 1000 − 200 = 800, 1300 and 1200, so the second run uses the new range.
        Assert.Equal({"1300", "1200"}, Lines(reports(0), "DataSetPostedEntries").Select(Function(l) l.Split(CChar(vbTab)).Last()))
        Assert.Equal({"1000", "800", "1300", "1200"}, Lines(reports(1), "DataSetPostedEntries").Select(Function(l) l.Split(CChar(vbTab)).Last()))
    End Sub

End Class
