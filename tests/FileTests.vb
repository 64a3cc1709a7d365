Imports System.IO

''' <summary>File New, Save, Save As, Open and Close of the main window.</summary>
Public Class FileTests

    <Fact>
    Public Sub SavedFileBringsBackEveryTable()
        ' The test works in its own random temp folder, which is removed with both files at the
        ' end.
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim first = Path.Combine(folder, "first.bxml")
        Dim second = Path.Combine(folder, "second.bxml")
        ' The arguments after the action answer the dialogs it raises, in order. File New takes
        ' the Yes and the first path, Save As takes the second path, Close takes the No, and Open
        ' takes the first path again.
        Ui.Run(Sub()
                   Dim main = OpenMain()
                   main.mnuFileNew.PerformClick()
                   Assert.True(main.FileIsOpen)
                   ' File New already asks for a path, so the new ledger is bound to first before
                   ' any Save.
                   Assert.Equal(first, main.ToolStripStatusLabelFilePath.Text)
                   Assert.False(main.mnuFileNew.Enabled)

                   main.DataSet11.dtLedgerAccounts.FindByNumber(1).Name = "Cash"
                   main.DataGridViewAcct1.Rows(1).Cells(main.DataGridDebitColIndex).Value = 250
                   main.DataSet11.dtJournalHeader(1).Explanation = "Owner investment"
                   main.DataSet11.dtJournalHeader_Posted.AdddtJournalHeader_PostedRow(1, 2, #1/5/2026#, "Posted")
                   Dim posted = main.DataSet11.dtEntries_Posted.NewdtEntries_PostedRow()
                   posted.EntryNumber = 1
                   posted.AccountNumber = 1
                   posted.Debit = 250
                   main.DataSet11.dtEntries_Posted.AdddtEntries_PostedRow(posted)
                   main.DataSet11.dtReportOptions(0).HeaderLine = "Breeze Books"
                   ' Save writes to first without a dialog, since no answer is queued for it. Save
                   ' As then writes the same data to second and switches the window to that path.
                   main.mnuFileSave.PerformClick()
                   main.mnuFileSaveAs.PerformClick()
                   Assert.Equal(second, main.ToolStripStatusLabelFilePath.Text)

                   main.mnuFileClose.PerformClick()
                   Assert.False(main.FileIsOpen)
                   ' After Close the ledger is back to defaults, with the account name reset and
                   ' no posted lines. The checks after Open therefore prove the data came from the
                   ' file.
                   Assert.Equal("Name Unassigned", main.DataSet11.dtLedgerAccounts.FindByNumber(1).Name)
                   Assert.Equal(0, main.DataSet11.dtEntries_Posted.Count)

                   main.mnuFileOpen.PerformClick()
                   Assert.True(main.FileIsOpen)
                   Assert.Equal("Cash", main.DataSet11.dtLedgerAccounts.FindByNumber(1).Name)
                   Assert.Equal("Cash", main.TxtAcct1_Name.Text)
                   ' The 250 debit comes back in account 1's footing with two decimals, so opening
                   ' also refreshes the T-account panels, not just the tables.
                   Assert.Equal("250.00", main.TxtAcct1_FootDr.Text)
                   Assert.Equal("Owner investment", main.DataSet11.dtJournalHeader(1).Explanation)
                   Assert.Equal(1, main.DataSet11.dtJournalHeader_Posted.Count)
                   Assert.Equal("Cash", main.DataSet11.dtEntries_Posted(0).AccountName)
                   Assert.Equal("Breeze Books", main.DataSet11.dtReportOptions(0).HeaderLine)
                   Assert.Equal(9, main.ActiveTAccts.Count)
               End Sub, Reply("Yes"), Enter(first, "Save"), Enter(second, "Save"), Reply("No"), Enter(first, "Open"))
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub FailedReadOrWriteLeavesTheFilesAndTheDataAlone()
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim bad = Path.Combine(folder, "bad.bxml")
        Dim good = Path.Combine(folder, "good.bxml")
        File.WriteAllText(bad, "not a ledger")
        Dim main As frmMain = Nothing
        Ui.Run(Sub()
                   main = OpenMain()
                   main.mnuFileOpen.PerformClick()
                   ' The empty ledger that the failed read leaves calculates without an error.
                   main.mnuToolsAutoCalculate.PerformClick()
                   main.mnuToolsRecalculate.PerformClick()
                   Assert.Equal("0.00", main.TextBoxTotalDebits.Text)
                   main.mnuFileSave.PerformClick()
                   main.mnuFileNew.PerformClick()
                   main.DataSet11.dtLedgerAccounts.FindByNumber(1).Name = "Cash"
                   File.Delete(good)
                   ' A directory at good's path makes writing that file fail, so the save that
                   ' Close attempts for the Cash change fails.
                   Directory.CreateDirectory(good)
                   main.mnuFileClose.PerformClick()
               End Sub, Enter(bad, "Open"), Reply("OK"), Reply("Cancel"), Reply("Yes"), Enter(good, "Save"), Reply("Yes"), Reply("OK"))
        Assert.StartsWith("Open File Error", Ui.Messages(0))
        Assert.StartsWith("Save File Error", Ui.Messages(3))
        ' bad keeps its text, so neither the failed read nor the later Save wrote to it. After the
        ' failed save the file stays open and keeps the unsaved Cash name.
        Assert.Equal("not a ledger", File.ReadAllText(bad))
        Assert.True(main.FileIsOpen)
        Assert.Equal("Cash", main.DataSet11.dtLedgerAccounts.FindByNumber(1).Name)
        Directory.Delete(folder, True)
    End Sub

End Class
