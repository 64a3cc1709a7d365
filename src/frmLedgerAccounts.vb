''' <summary>
''' Lets the user choose which ledger accounts are shown as T-Accounts by toggling the
''' ActiveTAccount column of frmMain.DataSet11.dtLedgerAccounts through BindingSource1. Importing,
''' saving and clearing a schema all work on that one column: import clears every row and then marks
''' the numbers read from a comma-separated file, save writes the marked numbers back out in the
''' same format, and clear unmarks every row. The closing handler commits pending edits and keeps
''' the form open unless the number of marked rows is from 1 to frmMain.MaxTAccounts. Opening
''' balances are entered through a modal frmJournalEntries bound to the same shared dataset tables,
''' and its unposted rows are removed afterwards.
''' </summary>
Public Class frmLedgerAccounts

    '************************************************************************************************
    'FORMS LEDGER ACCOUNTS CODE
    '************************************************************************************************


    Private Sub frmLedgerAccounts_Load(sender As Object, e As EventArgs) Handles Me.Load
    End Sub

    Private Sub mnuFileExit_Click(sender As Object, e As EventArgs) Handles mnuFileExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on every close, whether from the menu or the window. Setting e.Cancel keeps the form
    ''' open. If an exception is caught, only the message is shown and e.Cancel is not set, so the
    ''' close goes ahead.
    ''' </summary>
    Private Sub frmLedgerAccounts_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Dim NumberOfTAccounts As Integer

        Try
            ' Pushes any grid edit still in progress into the row so it is included in the count
            ' below. AcceptChanges then marks every dtLedgerAccounts row as unchanged.
            Me.BindingSource1.EndEdit()
            frmMain.DataSet11.dtLedgerAccounts.AcceptChanges()
            ' The filter string becomes "ActiveTAccount = True". Count(Number) counts the matching
            ' rows that have a Number, and the Object result is converted to Integer on
            ' assignment.
            NumberOfTAccounts = frmMain.DataSet11.Tables("dtLedgerAccounts").Compute("Count(Number)", "ActiveTAccount = " & True)
            If NumberOfTAccounts = 0 Then
                MsgBox("There are no T-Accounts selected that can be displayed!  This must be corrected before exiting this form!", vbCritical, "Breeze T-Accounts")
                e.Cancel = True
            End If

            ' Checked separately from the zero case. For example, with MaxTAccounts at 9 and 10
            ' rows marked, the message shows [10] and [9] and the close is cancelled.
            If NumberOfTAccounts > frmMain.MaxTAccounts Then
                MsgBox("The number of T-Accounts selected [" & NumberOfTAccounts & "] exceeds the maximum number of T-Accounts[" & frmMain.MaxTAccounts & "] that can be displayed!  This must be corrected before exiting this form!", vbCritical, "Breeze T-Accounts")
                e.Cancel = True
            End If

        Catch Ex As Exception
            MsgBox("Close Ledger Accounts Error Caused By: " & Ex.Message, vbCritical, "Breeze T-Accounts")
        End Try
    End Sub

    Private Sub mnuToolsEnterOpeningBalances_Click(sender As Object, e As EventArgs) Handles mnuToolsEnterOpeningBalances.Click
        EnterOpeningBalances()
    End Sub

    '************************************************************************************************
    'ADDITIONAL LEDGER ACCOUNT PROCEDURES
    '************************************************************************************************

    Public Sub ImportTAccountSchema()
        Dim FileToLoad As String

        Try
            ' Import stops before the file dialog if CheckRegistration returns False.
            If CheckRegistration() = False Then Exit Sub

            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                FileToLoad = OpenFileDialog1.FileName

                ' Unchecks every row without prompting, so the file replaces the current schema
                ' instead of adding to it. If clearing fails it returns False and the import
                ' stops.
                If ClearTAccountSchema(False) = False Then Exit Sub

                Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(FileToLoad)
                    Dim LedgerAccountNumber As Integer
                    Dim i As Integer

                    MyReader.TextFieldType = FileIO.FieldType.Delimited
                    MyReader.SetDelimiters(",")
                    ' Every field on every line is examined, so a file with one line such as
                    ' "101,205,310" and a file with one number per line are read the same way.
                    While Not MyReader.EndOfData
                        Dim inputArray As String() = MyReader.ReadFields()
                        For Each inputField In inputArray
                            ' Fields that are not numeric are skipped. A numeric field like "12.5"
                            ' passes IsNumeric and CInt rounds it to 12. A value too large for
                            ' Integer throws, and the Catch reports it while the rows already
                            ' marked stay marked.
                            If IsNumeric(inputField) Then
                                LedgerAccountNumber = CInt(inputField)
                                ' Find returns -1 when no row in the BindingSource has that
                                ' Number, so unknown numbers are ignored. A repeated number just
                                ' sets the same row True again. Import does not enforce
                                ' MaxTAccounts; the closing check does.
                                i = Me.BindingSource1.Find("Number", LedgerAccountNumber)
                                If i >= 0 Then
                                    DirectCast(Me.BindingSource1(i), DataRowView)("ActiveTAccount") = True
                                    Me.BindingSource1.EndEdit()
                                End If
                            End If
                        Next
                    End While
                End Using
            End If

        Catch Ex As Exception
            MsgBox("Import T-Account Schema Error Caused By: " & Ex.Message, vbCritical, "Breeze T-Accounts")
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Writes the numbers of the marked rows, comma-separated on one line, which is the format
    ''' ImportTAccountSchema reads. Nothing is written if the count is zero, above MaxTAccounts, or
    ''' the user declines the confirmation or the save dialog.
    ''' </summary>
    Public Sub SaveTAccountSchema()
        Dim FileToSaveTo As String
        Dim StringOfTAccountLedgerAccounts As String = ""
        Dim DRV As DataRowView
        Dim iRec As Integer
        Dim LedgerAccountCollection As New Collection

        Try
            If CheckRegistration() = False Then Exit Sub

            'build string for MSG prompt with list of ledger accounts to be part of schema

            For iRec = 0 To (Me.BindingSource1.Count - 1)
                ' Walks the BindingSource's current list of rows, by zero-based index.
                DRV = Me.BindingSource1.Item(iRec)
                If DRV("ActiveTAccount") = True Then
                    LedgerAccountCollection.Add(DRV("Number"))
                End If
            Next
            'check collection count to makesure that there are less than the max that can be displayed in T-Analyzer.
            'All ledger accounts with the T-Account field must be the schema can be loaded into the collection.
            If LedgerAccountCollection.Count > frmMain.MaxTAccounts Then
                ' The limit compared is frmMain.MaxTAccounts, while the message text states a
                ' fixed count of 9.
                MsgBox("Note: The T-Account Schema can only include 9 Ledger Account numbers. [" & LedgerAccountCollection.Count & "] are currently selected!", vbCritical, "Breeze T-Accounts")
                Exit Sub
            End If

            If LedgerAccountCollection.Count > 0 Then
                ' VB Collection items are 1-based, so the loop runs from 1 to Count. For accounts
                ' 101, 205 and 310 the result is "101,205,310": the first item starts the string
                ' and later items are prefixed with a comma.
                For iRec = 1 To LedgerAccountCollection.Count
                    If iRec > 1 Then
                        StringOfTAccountLedgerAccounts = StringOfTAccountLedgerAccounts & "," & LedgerAccountCollection.Item(iRec)
                    Else
                        StringOfTAccountLedgerAccounts = LedgerAccountCollection.Item(iRec)
                    End If
                Next
                'The string can now be used to create the additional MsgBox and the schema string to be saved to the csv file.

                If MsgBox("This T-Account Schema will include the Ledger Account number(s) [" & StringOfTAccountLedgerAccounts & "]. Proceeed?", vbQuestion + vbYesNo, "Breeze T-Accounts") = vbYes Then

                    ' The wait cursor stays on during the save dialog and is reset in Finally on
                    ' every path out of the Try.
                    Me.Cursor = Cursors.WaitCursor
                    Application.DoEvents()

                    If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                        FileToSaveTo = SaveFileDialog1.FileName
                        Dim fileWriter As System.IO.StreamWriter
                        ' False opens the file for overwrite, so an existing schema file is
                        ' replaced, not appended to.
                        fileWriter = My.Computer.FileSystem.OpenTextFileWriter(FileToSaveTo, False)
                        fileWriter.WriteLine(StringOfTAccountLedgerAccounts)
                        fileWriter.Close()
                    End If
                End If
            Else
                MsgBox("There are no Ledger Accounts with the T-Account filed selected to save the Schema!", vbExclamation, "Breeze T-Accounts")
            End If

        Catch Ex As Exception
            MsgBox("Save T-Account Schema Error Caused By: " & Ex.Message, vbCritical, "Breeze T-Accounts")
        Finally
            Me.Cursor = Cursors.Default
            Application.DoEvents()
        End Try

    End Sub

    ''' <summary>
    ''' Returns True only after every row has been unchecked. Answering No to the prompt, or an
    ''' exception, leaves the default False, which is what ImportTAccountSchema tests.
    ''' </summary>
    Private Function ClearTAccountSchema(Optional ByVal withPrompt As Boolean = False) As Boolean
        Try
            If withPrompt = True Then
                If MsgBox("This procedure will clear the current T-Account Schema by unchecking the T-Account field for each Ledger Account. Proceed?", vbQuestion + vbYesNo, "Breeze T-Accounts") = vbNo Then Exit Function
            End If

            Me.Cursor = Cursors.WaitCursor
            Application.DoEvents()

            'Clear the "ActiveTAccount" field to false
            For Each item As DataRowView In Me.BindingSource1
                ' EndEdit after each row commits that row's change before moving to the next.
                item("ActiveTAccount") = False
                Me.BindingSource1.EndEdit()
            Next item
            ClearTAccountSchema = True
        Catch Ex As Exception
            MsgBox("Clear T-Account Schema Error Caused By: " & Ex.Message, vbCritical, "Breeze T-Accounts")
        Finally
            Me.Cursor = Cursors.Default
            Application.DoEvents()
        End Try
    End Function

    ''' <summary>
    ''' Declared with no return type and never assigned, so it returns Nothing; callers use it as a
    ''' statement.
    ''' </summary>
    Public Function EnterOpeningBalances()
        Dim NewJournalEntryForm As frmJournalEntries
        Dim dr As DataRow

        Try
            If CheckRegistration() = False Then Exit Function

            ' Opening balances are only allowed when frmMain reports an open file; otherwise only
            ' a message is shown.
            If frmMain.FileIsOpen = True Then
                NewJournalEntryForm = New frmJournalEntries
                ' Only when this returns True is the journal form flagged for opening balances,
                ' bound to the shared header and entries tables, and shown modally.
                If NewJournalEntryForm.PostLedgerAccountsOpeningBalance = True Then
                    NewJournalEntryForm.PostingOpeningAccountBalances = True

                    NewJournalEntryForm.BindingSource1.DataSource = frmMain.DataSet11.dtJournalHeader
                    NewJournalEntryForm.BindingSourceEntries.DataSource = frmMain.DataSet11.dtEntries

                    ' Status is cleared before the dialog is shown so it starts without a previous
                    ' posting state.
                    NewJournalEntryForm.ClearPostStatus()
                    NewJournalEntryForm.ShowDialog()

                    'Since both Ledger Accounts and Manual Klosure journal entries share similar posting procedures in the T-Account 
                    'Analyzer App, special entries and journal headers are identified by having 
                    'thier "EntryNumber" and "Number" respectively set to Zero. Checks are included in the journal entry procedures to check 
                    'for Opening Balance postings and set these entries  and headers to zero before returning these entreis and headers. These entries and headers can now be removed from the dataset before the form is closed here.

                    'remove manL entries and journal headers added to the dataset, but have not yet been posted.

                    Dim dtEntriesManualEntries() As DataSet1.dtEntriesRow
                    Dim dtJournalHeaderManualEntries() As DataSet1.dtJournalHeaderRow

                    ' Select returns an array of the matching rows, so removing them from the
                    ' table inside the loop does not change the array being enumerated.
                    dtEntriesManualEntries = frmMain.DataSet11.dtEntries.Select("EntryNumber = 0")

                    If dtEntriesManualEntries.Count > 0 Then
                        For Each dr In dtEntriesManualEntries
                            frmMain.DataSet11.dtEntries.Rows.Remove(dr)
                        Next
                    End If

                    dtJournalHeaderManualEntries = frmMain.DataSet11.dtJournalHeader.Select("Number = 0")
                    If dtJournalHeaderManualEntries.Count > 0 Then
                        For Each dr In dtJournalHeaderManualEntries
                            frmMain.DataSet11.dtJournalHeader.Rows.Remove(dr)
                        Next
                    End If
                End If

                'check for opening balance postings
                'verify the opening balances have been posted.
                If NewJournalEntryForm.PostLedgerAccountOpenBalanceRefresh = True Then
                    frmMain.LoadNewJournalEntriesOnly()
                End If
                ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
                ' here explicitly.
                NewJournalEntryForm.Dispose()
            Else
                MsgBox("Ledger Account Opening Balancess can only be posted to the General Ledger in a open file. There is no file open!", vbCritical, "Breeze T-Accounts")
            End If

        Catch Ex As Exception
            MsgBox("Enter Opening Balances start Up Error Caused By: " & Ex.Message, vbCritical, "Breeze T-Accounts")
        Finally

        End Try

    End Function

    '************************************************************************************************
    'ADDITIONALL LEDGER ACCOUNT MENU AND TOOL BAR COMMANDS AND CLICK PROCEDURES
    '************************************************************************************************

    Private Sub mnuFileImportTAccountSchema_Click(sender As Object, e As EventArgs) Handles mnuFileImportTAccountSchema.Click
        ImportTAccountSchema()
    End Sub

    Private Sub mnuFileSaveTAccountSchema_Click(sender As Object, e As EventArgs) Handles mnuFileSaveTAccountSchema.Click
        SaveTAccountSchema()
    End Sub

    Private Sub ClearTAccountSchemaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearTAccountSchemaToolStripMenuItem.Click
        ClearTAccountSchema(True)
    End Sub

    Private Sub ToolStripButtonImportTAccountSchema_Click(sender As Object, e As EventArgs) Handles ToolStripButtonImportTAccountSchema.Click
        ImportTAccountSchema()
    End Sub

    Private Sub ToolStripButtonSaveTAccountSchema_Click(sender As Object, e As EventArgs) Handles ToolStripButtonSaveTAccountSchema.Click
        SaveTAccountSchema()
    End Sub

    Private Sub ToolStripButtonEnterOpenBalanace_Click(sender As Object, e As EventArgs) Handles ToolStripButtonEnterOpenBalanace.Click
        EnterOpeningBalances()
    End Sub

    Private Sub mnuHelpTopic_Click(sender As Object, e As EventArgs) Handles mnuHelpTopic.Click
        ' The menu item and the toolbar button open the same help page.
        ShowHelpTopic(Me, "GeneralLedgerAccounts.html")
    End Sub

    Private Sub ToolStripButtonHelp_Click(sender As Object, e As EventArgs) Handles ToolStripButtonHelp.Click
        ShowHelpTopic(Me, "GeneralLedgerAccounts.html")
    End Sub

End Class
