''' <summary>
''' Opens the main window as the program makes it: the default instance that MyApplication makes the
''' main form, the one that every other form reads through frmMain.
''' </summary>
Friend Module Program

    Public Function OpenMain(Optional ByVal TheEdition As Editions = Editions.Full) As frmMain
        CloseAll()
        GetProductID()
        SetValue("Value2", "True")
        Dim main = Global.TAcctAnalyzer.My.MyProject.Forms.frmMain
        main.Show()
        Edition = TheEdition
        Return main
    End Function

    Public Sub CloseAll()
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
    End Sub

End Module

''' <summary>Posted books for the bookkeeping tests: an opening balance and three posted entries.</summary>
Friend Module Books

    Public Sub PostSample(ByVal main As frmMain)
        Dim data = main.DataSet11
        Dim names() As String = {"Cash", "Capital", "Sales", "Supplies", "Rent"}
        Dim numbers() As Integer = {1, 21, 26, 31, 32}
        For i = 0 To 4
            data.dtLedgerAccounts.FindByNumber(numbers(i)).Name = names(i)
        Next
        Post(data, 0, #1/1/2026#, "Opening Balance", 1, 21, 1000)
        Post(data, 1, #1/5/2026#, "Supplies", 31, 1, 200)
        Post(data, 2, #2/10/2026#, "Sales", 1, 26, 500)
        Post(data, 3, #3/15/2026#, "Rent", 32, 1, 100)
        main.FileIsOpen = True
    End Sub

    Private Sub Post(ByVal data As DataSet1, ByVal number As Integer, ByVal day As Date, ByVal explanation As String,
                     ByVal debitAccount As Integer, ByVal creditAccount As Integer, ByVal amount As Double)
        data.dtJournalHeader_Posted.AdddtJournalHeader_PostedRow(number, number, day, explanation)
        For side = 0 To 1
            Dim row = data.dtEntries_Posted.NewdtEntries_PostedRow()
            row.EntryNumber = number
            row.AccountNumber = If(side = 0, debitAccount, creditAccount)
            row.Debit = If(side = 0, amount, 0)
            row.Credit = If(side = 0, 0, amount)
            row.SortDate = day
            data.dtEntries_Posted.AdddtEntries_PostedRow(row)
        Next
    End Sub

End Module
