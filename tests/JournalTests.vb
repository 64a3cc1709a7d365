Imports System.IO

''' <summary>The General Journal Entries form, posting to the general ledger and the opening balances.</summary>
Public Class JournalTests

    ''' <summary>
    ''' Adapts a check written against frmJournalEntries to the Action(Of Form) that Ui.Run takes by
    ''' casting the form it is handed. Any other form fails the cast with InvalidCastException.
    ''' </summary>
    Private Shared Function Journal(ByVal work As Action(Of frmJournalEntries)) As Action(Of Form)
        Return Sub(f) work(DirectCast(f, frmJournalEntries))
    End Function

    ''' <summary>
    ''' Finds the detail row whose account-number cell equals account and types value into the named
    ''' column through TAccountTests.Type. First throws if no row matches.
    ''' </summary>
    Private Shared Sub Amount(ByVal grid As DataGridView, ByVal account As Integer, ByVal column As String, ByVal value As Double)
        Dim row = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells("AccountNumberDataGridViewTextBoxColumn").Value) = account)
        TAccountTests.Type(grid, row.Index, row.Cells(column).ColumnIndex, value)
    End Sub

    Private Shared Sub Header(ByVal form As frmJournalEntries, ByVal index As Integer, ByVal day As Date, ByVal explanation As String)
        form.DataGridView1.Rows(index).Cells("_DateColumn").Value = day
        form.DataGridView1.Rows(index).Cells("ExplanationColumn").Value = explanation
        ' EndEdit commits the grid edit into BindingSource1, so the date and explanation reach the
        ' header table before later steps or the asserts read it.
        form.BindingSource1.EndEdit()
    End Sub

    <Fact>
    Public Sub HeaderAndDetailsAreEditedFootedAndCondensed()
        Dim main As frmMain = Nothing
        Dim status As String = Nothing
        Dim lines, condensedLines, condensedHeaders As Integer
        Ui.Run(Sub()
                   main = OpenMain()
                   ' Row 1 of T-account panels 1 and 5 gets a 300 debit and a 300 credit, which
                   ' the journal form shows as one entry.
                   main.DataGridViewAcct1.Rows(1).Cells(main.DataGridDebitColIndex).Value = 300
                   main.DataGridViewAcct5.Rows(1).Cells(main.DataGridCreditColIndex).Value = 300
                   main.mnuToolsAutoCalculate.PerformClick()
                   main.mnuEditJournalEntryDetails.PerformClick()
               End Sub, Journal(Sub(f)
                                    Header(f, 1, #1/5/2026#, "Owner investment")
                                    f.DataGridView1.CurrentCell = f.DataGridView1.Rows(1).Cells(1)
                                    f.ButtonShowDetails.PerformClick()
                                    lines = f.DataGridView2.Rows.Count
                                    Amount(f.DataGridView2, 2, "DebitDataGridViewTextBoxColumn", 50)
                                    ' Footing only this entry works out as 300 debit from account
                                    ' 1 plus the 50 typed for account 2, giving 350. Credits stay
                                    ' 300, which leaves a net of 50, the "350.00|300.00|50.00"
                                    ' checked below.
                                    f.mnuToolsFootEntryOnly.PerformClick()
                                    status = f.ToolStripStatusLabelTlDR.Text & "|" & f.ToolStripStatusLabelTlCR.Text & "|" & f.ToolStripStatusLabelNetDRCR.Text
                                    f.mnuViewFilterCondenseBottom.PerformClick()
                                    ' BindingSource.Count follows the filtered view, so these
                                    ' counts reflect the condense filters rather than the full
                                    ' tables.
                                    condensedLines = f.BindingSourceEntries.Count
                                    f.mnuEditHeader.PerformClick()
                                    f.mnuViewFilterCondenseTop.PerformClick()
                                    condensedHeaders = f.BindingSource1.Count
                                    f.mnuFileExit.PerformClick()
                                End Sub))
        Assert.Equal(9, lines)
        Assert.Equal("350.00|300.00|50.00", status)
        Assert.Equal(3, condensedLines)
        Assert.Equal(1, condensedHeaders)
        Assert.Equal("Owner investment", main.DataSet11.dtJournalHeader(1).Explanation)
        ' The header date reaches the lines of entry number 2, so header row 1 maps to entry 2.
        ' Account 2's footing in the main window stays 0.00 after the 50 typed in the journal
        ' form.
        Assert.Equal(#1/5/2026#, main.DataSet11.dtEntries.Select("EntryNumber = 2")(0)("EntryDate"))
        Assert.Equal("0.00", main.TxtAcct2_FootDr.Text)
    End Sub

    <Fact>
    Public Sub BalancedEntriesArePostedUnderTheNextNumbers()
        Dim file = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".bxml")
        Dim main As frmMain = Nothing
        Ui.Run(Sub()
                   main = OpenMain()
                   main.mnuFileNew.PerformClick()
                   ' Row 0 (500/500) and row 2 (200/200) are balanced entries, while row 1 has
                   ' only a 100 debit.
                   main.DataGridViewAcct1.Rows(0).Cells(main.DataGridDebitColIndex).Value = 500
                   main.DataGridViewAcct5.Rows(0).Cells(main.DataGridCreditColIndex).Value = 500
                   main.DataGridViewAcct7.Rows(1).Cells(main.DataGridDebitColIndex).Value = 100
                   main.DataGridViewAcct8.Rows(2).Cells(main.DataGridDebitColIndex).Value = 200
                   main.DataGridViewAcct1.Rows(2).Cells(main.DataGridCreditColIndex).Value = 200
                   main.mnuEditJournalEntryDetails.PerformClick()
                   main.mnuEditJournalEntryDetails.PerformClick()
               End Sub, Reply("Yes"), Enter(file, "Save"),
               Journal(Sub(f)
                           Header(f, 0, #1/5/2026#, "Investment")
                           Header(f, 2, #2/7/2026#, "Supplies")
                           ' The first post takes Yes and OK. The second finds nothing left to
                           ' post, and its notice is the fourth message, checked below.
                           f.mnuPostToGeneralLedger.PerformClick()
                           f.mnuPostToGeneralLedger.PerformClick()
                           f.mnuFileExit.PerformClick()
                       End Sub), Reply("Yes"), Reply("OK"), Reply("OK"),
               Journal(Sub(f)
                           ' Entry 4 is entered balanced (40/40) while the form is open and is
                           ' posted in this second session.
                           main.DataGridViewAcct2.Rows(3).Cells(main.DataGridDebitColIndex).Value = 40
                           main.DataGridViewAcct1.Rows(3).Cells(main.DataGridCreditColIndex).Value = 40
                           f.mnuPostToGeneralLedger.PerformClick()
                           f.mnuFileExit.PerformClick()
                       End Sub), Reply("Yes"), Reply("OK"))
        Assert.Equal("PROCEDURE CANCELLED: There are no Postable Entries!", Ui.Messages(3))
        Dim headers = main.DataSet11.dtJournalHeader_Posted
        ' Posted headers are numbered 1, 2, 3 with no gap. TAccount_EntryNumber keeps the source
        ' entries 1, 3 and 4, skipping the one-sided entry 2.
        Assert.Equal({1, 2, 3}, headers.Rows.Cast(Of DataSet1.dtJournalHeader_PostedRow).Select(Function(h) h.Number).ToArray())
        Assert.Equal({1, 3, 4}, headers.Rows.Cast(Of DataSet1.dtJournalHeader_PostedRow).Select(Function(h) h.TAccount_EntryNumber).ToArray())
        Assert.Equal("Supplies", headers(1).Explanation)
        ' Ordered by ID, the six lines are two per posted entry. lines(2) is therefore the first
        ' line of entry 3 and carries its 2/7/2026 date in both date columns.
        Dim lines = main.DataSet11.dtEntries_Posted.Select("", "ID")
        Assert.Equal(6, lines.Length)
        Assert.Equal(#2/7/2026#, lines(2)("SortDate"))
        Assert.Equal(#2/7/2026#, lines(2)("EntryDate"))
        ' After posting, dtEntries still has 300 rows but no debits left.
        Assert.Equal(0.0, main.DataSet11.dtEntries.Compute("Sum(Debit)", ""))
        Assert.Equal(300, main.DataSet11.dtEntries.Count)
        Dim saved As New DataSet1
        ' The file on disk already holds the six posted lines, although the test saves only at
        ' File New, so the file is written during the journal sessions.
        saved.ReadXml(file, XmlReadMode.ReadSchema)
        Assert.Equal(6, saved.dtEntries_Posted.Count)
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub OpeningBalancesArePostedAsEntryZeroAndReplaced()
        Dim file = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".bxml")
        Dim main As frmMain = Nothing
        Dim opening, totals As String
        ' Each use enters the same amount as an account 1 debit and an account 21 credit, records
        ' the totals, then posts. totals is overwritten each time, so it ends with the second
        ' round's values.
        Dim postOpening = Function(debit As Double) Journal(Sub(f)
                                                          f.ButtonShowDetails.PerformClick()
                                                          Amount(f.DataGridView2, 1, "DebitDataGridViewTextBoxColumn", debit)
                                                          Amount(f.DataGridView2, 21, "CreditDataGridViewTextBoxColumn", debit)
                                                          totals = f.ToolStripStatusLabelTlCR.Text & "|" & f.ToolStripStatusLabelNetDRCR.Text & "|" & main.TxtAcct1_FootDr.Text & "|" & main.TxtAcct5_FootCR.Text
                                                          f.mnuPostToGeneralLedger.PerformClick()
                                                      End Sub)
        Ui.Run(Sub()
                   main = OpenMain()
                   main.mnuFileNew.PerformClick()
                   main.mnuEditLedgerAccounts.PerformClick()
                   main.mnuBookkeepingPostedJournalEntries.PerformClick()
               End Sub, Reply("Yes"), Enter(file, "Save"),
               Sub(f)
                   Dim ledger = DirectCast(f, frmLedgerAccounts)
                   ledger.mnuToolsEnterOpeningBalances.PerformClick()
                   ' The second request runs while entry 0 already exists, and it takes two more
                   ' Yes answers before its postOpening than the first.
                   ledger.mnuToolsEnterOpeningBalances.PerformClick()
                   ledger.Close()
               End Sub,
               Reply("Yes"), Reply("Yes"), postOpening(1000), Reply("Yes"), Reply("OK"),
               Reply("Yes"), Reply("Yes"), Reply("Yes"), Reply("Yes"), postOpening(1500), Reply("Yes"), Reply("OK"),
               Sub(f)
                   Dim posted = DirectCast(f, frmPostedJournalEntries)
                   posted.mnuViewGeneralLedger.PerformClick()
                   opening = posted.ToolStripStatusLabelOpenBalDRAmount.Text & "|" & posted.ToolStripStatusLabelOpenBalCRAmount.Text & "|" & posted.ToolStripStatusLabelCloseBalDRAmount.Text
                   posted.Close()
               End Sub)
        ' One posted header, number 0, remains with two lines and a 1500 debit, so the second
        ' opening entry replaced the 1000 one rather than adding to it.
        Assert.Equal(1, main.DataSet11.dtJournalHeader_Posted.Count)
        Assert.Equal(0, main.DataSet11.dtJournalHeader_Posted(0).Number)
        Assert.Equal(2, main.DataSet11.dtEntries_Posted.Count)
        Assert.Equal(1500.0, main.DataSet11.dtEntries_Posted.Compute("Sum(Debit)", "EntryNumber = 0"))
        Assert.Equal("1,500.00|1,500.00|1,500.00", opening)
        ' At the second post the journal shows 1,500.00 credit with a 0.00 net, and the main
        ' window's panels 1 and 5 each foot 1,500.00.
        Assert.Equal("1,500.00|0.00|1,500.00|1,500.00", totals)
        Assert.Equal(300, main.DataSet11.dtEntries.Count)
        IO.File.Delete(file)
    End Sub

End Class
