''' <summary>The T-account jobs of the main window, through frmMain as the program makes it.</summary>
Public Class TAccountTests

    ''' <summary>Types into a cell as a user does, through the grid's edit, and lets the queued calculation run.</summary>
    Public Shared Sub Type(ByVal grid As DataGridView, ByVal row As Integer, ByVal column As Integer, ByVal text As String)
        ' The cell must be current before BeginEdit, or the edit would open in whichever cell had
        ' focus.
        grid.CurrentCell = grid.Rows(row).Cells(column)
        grid.BeginEdit(True)
        ' Text goes through the editing control rather than Value, so EndEdit parses and validates
        ' it as keyboard input; an Integer argument such as 500 arrives as "500".
        grid.EditingControl.Text = text
        grid.EndEdit()
        ' DoEvents pumps pending messages so work posted by the grid's edit handlers finishes
        ' before the caller asserts.
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub TypingAmountsFootsTheAccountsAndBalancesTheEquation()
        Ui.Run(Sub()
                   Dim main = OpenMain()
                   ' A lone 500 debit in account 1 leaves the equation unbalanced: net 500.00,
                   ' shown in black.
                   Type(main.DataGridViewAcct1, 0, main.DataGridDebitColIndex, 500)
                   Assert.Equal("500.00", main.TxtAcct1_FootDr.Text)
                   ' After the commit the current cell stays in the debit column.
                   Assert.Equal(main.DataGridDebitColIndex, main.DataGridViewAcct1.CurrentCell.ColumnIndex)
                   Assert.Equal("500.00", main.TxtAcct1_BalanceDr.Text)
                   Assert.Equal("500.00", main.TxtAcctEquationNet.Text)
                   Assert.Equal(Color.Black, main.TxtAcctEquationNet.ForeColor)

                   ' A 500 credit in account 5 offsets the debit: assets 500 equal equity 500, net
                   ' 0.00 in dark green, and account 5 shows its balance on the credit side with
                   ' 0.00 debit.
                   Type(main.DataGridViewAcct5, 0, main.DataGridCreditColIndex, 500)
                   Assert.Equal("500.00", main.TxtAcct5_FootCR.Text)
                   Assert.Equal("0.00", main.TxtAcct5_BalanceDr.Text)
                   Assert.Equal("500.00", main.TxtAcct5_BalanceCr.Text)
                   Assert.Equal("500.00", main.TxtAcctEquationAssets.Text)
                   Assert.Equal("500.00", main.TxtAcctEquationEquity.Text)
                   Assert.Equal("0.00", main.TxtAcctEquationNet.Text)
                   Assert.Equal(Color.DarkGreen, main.TxtAcctEquationNet.ForeColor)
                   Assert.NotNull(main.PictureBoxAcctEquation.Image)
                   Assert.Equal("0.00", main.TxtAccountTypeSummaryNetDRCR.Text)
                   ' dtAccountTypes holds credit totals as negatives, so Asset +500 and Owners
                   ' Equity −500 sum to the 0.00 net shown in the summaries.
                   Assert.Equal(500.0, main.DataSet11.dtAccountTypes.Select("Type = 'Asset'")(0)("Value"))
                   Assert.Equal(-500.0, main.DataSet11.dtAccountTypes.Select("Type = 'Owners Equity'")(0)("Value"))
                   Assert.Equal("0.00", main.TxtJournalEntrySummaryNetDRCR.Text)
                   Assert.Equal("500.00", main.TextBoxTotalDebits.Text)
                   Assert.Equal("500.00", main.TextBoxTotalCredits.Text)
                   Assert.Equal("0.00", main.TextBoxDifferenceTLDRCR.Text)

                   ' An extra 200 credit with no matching debit moves the net from 0 to −200,
                   ' which turns red.
                   Type(main.DataGridViewAcct3, 1, main.DataGridCreditColIndex, 200)
                   Assert.Equal("-200.00", main.TxtAcctEquationNet.Text)
                   Assert.Equal(Color.Red, main.TxtAcctEquationNet.ForeColor)

                   ' Non-numeric text is rejected: the cell keeps its earlier 200 and one error
                   ' message appears, answered by the single queued OK.
                   Type(main.DataGridViewAcct3, 1, main.DataGridCreditColIndex, "abc")
                   Assert.Equal(200.0, main.DataGridViewAcct3.Rows(1).Cells(main.DataGridCreditColIndex).Value)
                   Assert.Equal("Account 3 Data Grid Edit Error. The current edit will be cancelled!", Ui.Messages.Single())
               End Sub, Reply("OK"))
    End Sub

    <Fact>
    Public Sub AutoCalculateOffLeavesTotalsUntilCalculate()
        Ui.Run(Sub()
                   Dim main = OpenMain()
                   ' The click turns automatic calculation off, which enables Recalculate and
                   ' changes the status label.
                   main.mnuToolsAutoCalculate.PerformClick()
                   Assert.False(main.mnuToolsAutoCalculate.Checked)
                   Assert.True(main.mnuToolsRecalculate.Enabled)
                   Assert.Equal("Manual Calculate", main.ToolStripStatusLabelAutoCalc.Text)
                   Type(main.DataGridViewAcct2, 2, main.DataGridDebitColIndex, 75)
                   ' With calculation manual, the typed 75 does not reach the foot until
                   ' Recalculate is clicked.
                   Assert.Equal("0.00", main.TxtAcct2_FootDr.Text)
                   main.mnuToolsRecalculate.PerformClick()
                   Assert.Equal("75.00", main.TxtAcct2_FootDr.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ViewsSwitchHeadingsPanelAndCondensedLines()
        Ui.Run(Sub()
                   Dim main = OpenMain()
                   ' The analytical view names columns by effect: account 1's debit side reads
                   ' Increase, while account 3's sides are reversed; a second click restores
                   ' Debit.
                   main.mnuViewAnalytical.PerformClick()
                   Assert.Equal("Increase", main.DataGridViewAcct1.Columns(main.DataGridDebitColIndex).HeaderText)
                   Assert.Equal("Decrease", main.DataGridViewAcct3.Columns(main.DataGridDebitColIndex).HeaderText)
                   Assert.Equal("Increase", main.DataGridViewAcct3.Columns(main.DataGridCreditColIndex).HeaderText)
                   main.mnuViewAnalytical.PerformClick()
                   Assert.Equal("Debit", main.DataGridViewAcct3.Columns(main.DataGridDebitColIndex).HeaderText)

                   Assert.True(main.SplitContainer1.Panel2.Visible)
                   ' Each click toggles whether the equation panel is visible.
                   main.mnuViewShowAccountingEquation.PerformClick()
                   Assert.False(main.SplitContainer1.Panel2.Visible)
                   main.mnuViewShowAccountingEquation.PerformClick()
                   Assert.True(main.SplitContainer1.Panel2.Visible)

                   Type(main.DataGridViewAcct1, 3, main.DataGridDebitColIndex, 10)
                   ' With 10 entered on row 3 of account 1, the condensed filter keeps 1 line
                   ' there and 0 for the empty account 2; turning it off restores account 2's 6
                   ' lines.
                   main.mnuViewFilterCondensed.PerformClick()
                   Assert.Equal(1, main.DataViewEntriesAcct1.Count)
                   Assert.Equal(0, main.DataViewEntriesAcct2.Count)
                   main.mnuViewFilterCondensed.PerformClick()
                   Assert.Equal(6, main.DataViewEntriesAcct2.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub RefreshShowsTheAccountsTickedInTheLedger()
        Ui.Run(Sub()
                   Dim main = OpenMain()
                   Type(main.DataGridViewAcct1, 0, main.DataGridDebitColIndex, 10)
                   For Each account In main.DataSet11.dtLedgerAccounts
                       ' Only accounts 5 and 40 are ticked, so after the refresh the display shows
                       ' those two.
                       account.ActiveTAccount = (account.Number = 5 Or account.Number = 40)
                   Next
                   main.DataSet11.dtLedgerAccounts.FindByNumber(40).Name = "Rent"
                   ' The refresh asks for confirmation, answered Yes. Account 40 then fills slot 2
                   ' with its filter and new name, slot 3 is hidden, and the 10 typed earlier no
                   ' longer appears in the totals.
                   main.RefreshTAccountsDisplayToolStripMenuItem.PerformClick()
                   Assert.Equal({5, 40}, main.ActiveTAccts.Cast(Of Integer).ToArray())
                   Assert.Equal("Rent", main.TxtAcct2_Name.Text)
                   Assert.Equal("Expense", main.TxtAcct2_Type.Text)
                   Assert.False(main.GroupBoxAcct3.Visible)
                   Assert.Equal("AccountNumber = 40", main.DataViewEntriesAcct2.RowFilter)
                   Assert.Equal("0.00", main.TextBoxTotalDebits.Text)
               End Sub, Reply("Yes"))
    End Sub

    <Fact>
    Public Sub ClearCommandsEmptyTheEntries()
        Ui.Run(Sub()
                   Dim main = OpenMain()
                   Type(main.DataGridViewAcct1, 0, main.DataGridDebitColIndex, 10)
                   ' Clearing only the entries zeroes the totals, yet dtEntries still has 300 rows
                   ' afterwards.
                   main.mnuClearTAccountEntriesOnly.PerformClick()
                   Assert.Equal("0.00", main.TextBoxTotalDebits.Text)
                   Assert.Equal(300, main.DataSet11.dtEntries.Count)

                   main.DataSet11.dtLedgerAccounts.FindByNumber(1).Name = "Cash"
                   Type(main.DataGridViewAcct1, 0, main.DataGridDebitColIndex, 10)
                   ' The full clear also resets account names to "Name Unassigned" and leaves 6
                   ' report option rows; each clear asks once, matching the two queued Yes
                   ' answers.
                   main.mnuToolsClear.PerformClick()
                   Assert.Equal("Name Unassigned", main.DataSet11.dtLedgerAccounts.FindByNumber(1).Name)
                   Assert.Equal("0.00", main.TextBoxTotalDebits.Text)
                   Assert.Equal(6, main.DataSet11.dtReportOptions.Count)
               End Sub, Reply("Yes"), Reply("Yes"))
    End Sub

End Class
