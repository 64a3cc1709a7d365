''' <summary>
''' Checks the main window that OpenMain shows, with the default ledger's 50 accounts, 300 entries
''' and nine active T-accounts, and checks how RemoveNonAlphabeticChars cleans text.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub StartOpensTheMainWindowWithTheDefaultLedger()
        Ui.Run(Sub()
                   Dim main = OpenMain()
                   Assert.Equal(50, main.DataSet11.dtLedgerAccounts.Count)
                   Assert.Equal(300, main.DataSet11.dtEntries.Count)
                   Assert.Equal({1, 2, 11, 12, 21, 26, 31, 32, 33}, main.ActiveTAccts.Cast(Of Integer).ToArray())
                   Assert.Equal("Liability", main.TxtAcct3_Type.Text)
                   Assert.Equal("Ready", main.ToolStripStatusLabel1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub RemoveNonAlphabeticCharsCleansTheText()
        ' EndWords drops the trailing "bank;" word; the other mode strips the space and the dot
        ' but keeps the digits.
        Assert.Equal("Cash at", RemoveNonAlphabeticChars("Cash at bank;", CharsToRemove.EndWords))
        Assert.Equal("Cash2011bxml", RemoveNonAlphabeticChars("Cash 2011.bxml", CharsToRemove.NonAlphaNumericNonFS))
    End Sub

End Class
