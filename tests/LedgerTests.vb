Imports System.IO

''' <summary>The General Ledger Accounts form as frmMain opens it, and its T-account schema files.</summary>
Public Class LedgerTests

    ''' <summary>
    ''' Adapts a handler written for frmLedgerAccounts to the Action(Of Form) shape used below;
    ''' DirectCast throws InvalidCastException if any other form reaches it.
    ''' </summary>
    Private Shared Function Ledger(ByVal work As Action(Of frmLedgerAccounts)) As Action(Of Form)
        Return Sub(f) work(DirectCast(f, frmLedgerAccounts))
    End Function

    ''' <summary>
    ''' Sets each row's ActiveTAccount box to whether its first cell, read as the account number, is
    ''' among numbers. Tick(f) therefore unticks every row, and Tick(f, 3, 45) leaves just 3 and 45
    ''' ticked. EndEdit then applies the pending edit to the bound data.
    ''' </summary>
    Private Shared Sub Tick(ByVal form As frmLedgerAccounts, ByVal ParamArray numbers() As Integer)
        For Each row As DataGridViewRow In form.DataGridView1.Rows
            row.Cells("ActiveTAccount").Value = numbers.Contains(CInt(row.Cells(0).Value))
        Next
        form.BindingSource1.EndEdit()
    End Sub

    <Fact>
    Public Sub EditsReachTheMainWindowAndClosingNeedsOneToNineTicks()
        ' The ledger form gets three passes: no ticks and ten ticks each draw a refusal message,
        ' while two ticks with a renamed row are accepted.
        Dim rows As Integer
        Ui.Run(Sub()
                   Dim main = OpenMain()
                   main.mnuEditLedgerAccounts.PerformClick()
                   main.RefreshTAccountsDisplayToolStripMenuItem.PerformClick()
                   ' The order follows the ticked accounts. Account 3 feeds the first T-account
                   ' boxes, and account 45 feeds the second, whose type in the default ledger is
                   ' Expense.
                   Assert.Equal({3, 45}, main.ActiveTAccts.Cast(Of Integer).ToArray())
                   Assert.Equal("Petty Cash", main.TxtAcct1_Name.Text)
                   Assert.Equal("Expense", main.TxtAcct2_Type.Text)
                   Assert.Equal("PC-1", main.DataSet11.dtLedgerAccounts.FindByNumber(3).ExternalLinkID)
               End Sub,
               Ledger(Sub(f)
                          rows = f.DataGridView1.Rows.Count
                          Tick(f)
                          f.Close()
                      End Sub), Reply("OK"),
               Ledger(Sub(f)
                          Tick(f, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10)
                          f.Close()
                      End Sub), Reply("OK"),
               Ledger(Sub(f)
                          ' Grid row index 2 holds account 3, so these edits land on the account
                          ' that the assertions look up by number.
                          f.DataGridView1.Rows(2).Cells("NameDataGridViewTextBoxColumn").Value = "Petty Cash"
                          f.DataGridView1.Rows(2).Cells("ExternalLinkID").Value = "PC-1"
                          Tick(f, 3, 45)
                          f.Close()
                      End Sub), Reply("Yes"))
        Assert.Equal(50, rows)
        Assert.StartsWith("There are no T-Accounts selected", Ui.Messages(0))
        Assert.StartsWith("The number of T-Accounts selected [10] exceeds", Ui.Messages(1))
    End Sub

    <Fact>
    Public Sub SchemaIsSavedImportedAndCleared()
        Dim folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Dim saved = Path.Combine(folder, "saved.csv")
        Dim imported = Path.Combine(folder, "imported.csv")
        ' Of the tokens 4, Cash, 11, 99 and 7, only 4, 7 and 11 end up ticked, listed in table row
        ' order. None of the default ticks survive the import.
        File.WriteAllLines(imported, {"4,Cash,11", "99,7"})
        Dim ticked As Integer() = Nothing
        Dim cleared As Integer
        Dim main As frmMain = Nothing
        Ui.Run(Sub()
                   main = OpenMain()
                   main.mnuEditLedgerAccounts.PerformClick()
               End Sub,
               Ledger(Sub(f)
                          ' The save writes the default ticked numbers as one comma-separated
                          ' line: 1,2,11,12,21,26,31,32,33.
                          f.mnuFileSaveTAccountSchema.PerformClick()
                          f.mnuFileImportTAccountSchema.PerformClick()
                          ticked = main.DataSet11.dtLedgerAccounts.Rows.Cast(Of DataSet1.dtLedgerAccountsRow).Where(Function(a) a.ActiveTAccount).Select(Function(a) a.Number).ToArray()
                          f.ClearTAccountSchemaToolStripMenuItem.PerformClick()
                          cleared = main.DataSet11.dtLedgerAccounts.Rows.Cast(Of DataSet1.dtLedgerAccountsRow).Where(Function(a) a.ActiveTAccount).Count()
                          ' One tick is needed so the close is not refused as empty, as in the
                          ' first test.
                          Tick(f, 1)
                          f.Close()
                      End Sub), Reply("Yes"), Enter(saved, "Save"), Enter(imported, "Open"), Reply("Yes"))
        Assert.Equal({"1,2,11,12,21,26,31,32,33"}, File.ReadAllLines(saved))
        Assert.Equal({4, 7, 11}, ticked)
        Assert.Equal(0, cleared)
        Directory.Delete(folder, True)
    End Sub

End Class
