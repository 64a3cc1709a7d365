''' <summary>The Posted General Journal Entries form and the running balance's date range dialog.</summary>
Public Class PostedEntriesTests

    ''' <summary>
    ''' Joins the bound line count with the debit and credit total labels. For the sample's four
    ''' posted entries of two lines each this reads 8 1,800.00 1,800.00, since 1000 + 200 + 500 +
    ''' 100 = 1800.
    ''' </summary>
    Private Shared Function Totals(ByVal f As frmPostedJournalEntries) As String
        Return f.BindingSource1.Count & " " & f.ToolStripStatusLabelDebitsAmount.Text & " " & f.ToolStripStatusLabelCreditsAmount.Text
    End Function

    <Fact>
    Public Sub RefusedWithNoOpenFile()
        Ui.Run(Sub()
                   Dim main = OpenMain()
                   main.mnuBookkeepingPostedJournalEntries.PerformClick()
               End Sub, Reply("OK"))
        ' No PostSample call is made here, so nothing sets FileIsOpen and the menu item yields
        ' only this message.
        Assert.Equal({"Bookkeeping with Posted General Journal Entries can only be done in a open file. There is no file open!"}, Ui.Messages)
    End Sub

    <Fact>
    Public Sub ViewsSortFilterAndTotalThePostedLines()
        Dim seen As New List(Of String)
        Ui.Run(Sub()
                   Dim main = OpenMain()
                   PostSample(main)
                   main.ToolStripButtonBookkeepingPostedEntries.PerformClick()
               End Sub, Sub(form)
                            Dim f = DirectCast(form, frmPostedJournalEntries)
                            seen.Add(Totals(f))
                            ' The journal view shows six lines and 800 on each side, which match
                            ' entries 1 to 3 only (200 + 500 + 100), without the opening balance
                            ' entry 0.
                            f.mnuViewGeneralJournal.PerformClick()
                            seen.Add(Totals(f) & " " & f.BindingSource1.Sort)
                            ' In the ledger view all eight lines return, but the 1,000 opening
                            ' balance is shown apart from the 800 totals, so the closing balances
                            ' are 1,000 + 800 = 1,800 on each side.
                            f.mnuViewGeneralLedger.PerformClick()
                            seen.Add(Totals(f) & " " & f.BindingSource1.Sort & " " & f.ToolStripStatusLabelOpenBalDRAmount.Text & " " & f.ToolStripStatusLabelCloseBalDRAmount.Text & " " & f.ToolStripStatusLabelCloseBalCRAmount.Text)
                            ' Filtering on account 1 keeps its four lines. Debits are 500 from
                            ' entry 2 and credits are 200 + 100 = 300. The opening balance is
                            ' 1,000, the closing debit is 1,000 + 500 = 1,500 and the closing
                            ' credit is 300. The running balance report is enabled in this state.
                            f.mnuViewFilterByNumber.PerformClick()
                            seen.Add(Totals(f) & " " & f.ToolStripStatusLabelOpenBalDRAmount.Text & " " & f.ToolStripStatusLabelOpenBalCRAmount.Text & " " & f.ToolStripStatusLabelCloseBalDRAmount.Text & " " & f.ToolStripStatusLabelCloseBalCRAmount.Text & " " & f.mnuViewFilterByNumber.Checked & " " & f.mnuReportsLedgerRunningBalance.Enabled)
                            ' After these clicks and the next one, the expected state is
                            ' unfiltered, with eight lines and an unchecked item; the inputs they
                            ' meet are "cash" and a cancel.
                            f.mnuViewFilterByNumber.PerformClick()
                            f.mnuViewFilterByNumber.PerformClick()
                            seen.Add(Totals(f) & " " & f.mnuViewFilterByNumber.Checked)
                            f.mnuViewFilterByNumber.PerformClick()
                            seen.Add(Totals(f) & " " & f.mnuViewFilterByNumber.Checked)
                            f.Close()
                        End Sub, Enter("1", "OK"), Enter("cash", "OK"), Reply("Cancel"))
        Assert.Equal({"8 1,800.00 1,800.00",
                      "6 800.00 800.00 EntryNumber,ID ASC",
                      "8 800.00 800.00 AccountNumber,EntryNumber,ID ASC 1,000.00 1,800.00 1,800.00",
                      "4 500.00 300.00 1,000.00 0.00 1,500.00 300.00 True True",
                      "8 800.00 800.00 False",
                      "8 800.00 800.00 False"}, seen)
    End Sub

    <Fact>
    Public Sub DateRangeDialogRefusesAnEndBeforeTheStart()
        Dim refused, cancelled As frmGLReportStyle
        Ui.Run(Sub()
                   refused = New frmGLReportStyle With {.DateRangeStart = #3/1/2026#, .DateRangeEnd = #3/31/2026#}
                   refused.ShowDialog()
                   cancelled = New frmGLReportStyle With {.DateRangeStart = #3/1/2026#, .DateRangeEnd = #3/31/2026#}
                   cancelled.ShowDialog()
               End Sub, Sub(f)
                            Dim dialog = DirectCast(f, frmGLReportStyle)
                            ' An end before the start is refused. The following handler then sets
                            ' a later end on the same dialog, which refused's DateRangeSet and
                            ' DateRangeEnd confirm.
                            dialog.DateTimePickerEnd.Value = #2/1/2026#
                            dialog.ButtonSet.PerformClick()
                        End Sub, Reply("OK"),
               Sub(f)
                   Dim dialog = DirectCast(f, frmGLReportStyle)
                   ' The end is picked at 3 PM, but DateRangeEnd must equal midnight of 30 April,
                   ' so the time of day is dropped.
                   dialog.DateTimePickerEnd.Value = #4/30/2026 3:00:00 PM#
                   dialog.ButtonSet.PerformClick()
               End Sub, Reply("Cancel"))
        Assert.StartsWith("INVALID RUNNING BALANCE DATE RANGE", Ui.Messages(0))
        Assert.True(refused.DateRangeSet)
        Assert.Equal(#3/1/2026#, refused.DateRangeStart)
        Assert.Equal(#4/30/2026#, refused.DateRangeEnd)
        Assert.False(cancelled.DateRangeSet)
    End Sub

End Class
