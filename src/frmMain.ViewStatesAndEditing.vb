' Handles the view state of frmMain's T-account grids and opens the ledger and journal edit
' dialogs. SetAnalyticalState reads each grid's type text box and hands it to
' SetDataGridAnalyticalState, which relabels the debit and credit column headers.
' SetFilterCondense limits each data view to one active account's rows and can hide rows with a
' zero debit and credit. EditLedgerAccount re-runs SetAnalyticalState after its dialog closes, and
' both editors share DataSet11's tables with the dialogs they open.
Partial Public Class frmMain

    Private Sub SetAnalyticalState()
        'establishes the column header based on the Type selected for the particular t-account displayed in the text boxes
        Dim dgView As DataGridView
        Dim tAcctNumber As Integer = 1
        Dim tAcctType As String = "Asset"
        Try
            ' ReadyToCalculate stays False while headers change, and the Finally block sets it
            ' back to True even when an error ends the loop early.
            ReadyToCalculate = False
            Me.Cursor = Cursors.WaitCursor
            ToolStripStatusLabel1.Text = "Setting analytical state for each account ..."
            ' DoEvents lets the wait cursor and status text appear before the loop starts.
            Application.DoEvents()
            For Each dgView In cDataGrids  'set the initial analytical state based on the T-Account Type 
                ' The grid number is the last character of the grid's name, so "DataGridView3"
                ' reads TxtAcct3_Type. A name ending in something other than a digit makes CInt
                ' throw, and the remaining grids are skipped. A name ending in 0 matches no case,
                ' so the previous grid's type, or "Asset" for the first grid, is reused.
                tAcctNumber = CInt(Strings.Right(dgView.Name, 1))
                Select Case tAcctNumber
                    Case 1
                        tAcctType = TxtAcct1_Type.Text
                    Case 2
                        tAcctType = TxtAcct2_Type.Text
                    Case 3
                        tAcctType = TxtAcct3_Type.Text
                    Case 4
                        tAcctType = TxtAcct4_Type.Text
                    Case 5
                        tAcctType = TxtAcct5_Type.Text
                    Case 6
                        tAcctType = TxtAcct6_Type.Text
                    Case 7
                        tAcctType = TxtAcct7_Type.Text
                    Case 8
                        tAcctType = TxtAcct8_Type.Text
                    Case 9
                        tAcctType = TxtAcct9_Type.Text
                End Select
                SetDataGridAnalyticalState(dgView, tAcctType, Me.DataGridDebitColIndex, Me.DataGridCreditColIndex)
            Next

        Catch ex As Exception
            MsgBox("Set Analytical State Error Caused By: " & ex.Message, vbCritical + vbOKOnly, "Breeze T-Accounts")
        Finally
            ReadyToCalculate = True
            Me.Cursor = Cursors.Default
            ToolStripStatusLabel1.Text = "Ready"
            Application.DoEvents()
        End Try
    End Sub
    Private Sub SetDataGridAnalyticalState(ByRef dgView As DataGridView, ByVal AcctType As String, ByVal DebitColumnIndex As Integer, ByVal CreditColumnIndex As Integer)
        Try

            'establishes the column header label based on analytic state setting
            Dim grid_column As DataGridViewColumn
            ' When the analytical menu item is not checked, the account type is ignored and the
            ' headers are always Debit and Credit.
            If mnuViewAnalytical.Checked Then
                'get the debit column
                grid_column = dgView.Columns(DebitColumnIndex)
                ' Types equal to cAccountTypes(1) or cAccountTypes(5) grow on the debit side, so
                ' their debit header reads Increase and their credit header reads Decrease. Every
                ' other type gets the opposite labels.
                If AcctType = cAccountTypes(1) Or AcctType = cAccountTypes(5) Then
                    grid_column.HeaderText = "Increase"
                Else
                    grid_column.HeaderText = "Decrease"
                End If
                'get the credit column
                grid_column = dgView.Columns(CreditColumnIndex)
                If AcctType = cAccountTypes(1) Or AcctType = cAccountTypes(5) Then
                    grid_column.HeaderText = "Decrease"
                Else
                    grid_column.HeaderText = "Increase"
                End If
            Else
                'debit state
                'get the debit column
                grid_column = dgView.Columns(DebitColumnIndex)
                grid_column.HeaderText = "Debit"
                'get the credit column
                grid_column = dgView.Columns(CreditColumnIndex)
                grid_column.HeaderText = "Credit"
            End If
            ' Mono does not repaint the column headers when their text changes.
            dgView.Invalidate()
        Catch ex As Exception
            ' Errors are caught per grid and reported by grid name, so the caller's loop continues
            ' with the next grid.
            MsgBox("Set Data Grid Analytical State Error for " & dgView.Name & " Caused By: " & ex.Message, vbCritical + vbOKOnly, "Breeze T-Accounts")
        End Try
    End Sub
    Private Sub SetFilterCondense(Optional ByVal Condense As Boolean = False)
        'Sets the Filter for each t-account being shown. Displays only those transactions that relate
        'to the t-account as established in the Active TAccounts collection 
        'Condense eliminates zero balance debit and credit line items from the display 
        Dim dView As DataView
        Dim dvcounter As Integer

        Dim mFilterString As String
        Dim tCnt As Integer
        Try

            Me.Cursor = Cursors.WaitCursor
            ToolStripStatusLabel1.Text = "Setting Filter for each account ..."
            Application.DoEvents()

            ' Only as many views as both collections can supply are filtered. With 5 active
            ' accounts and 9 views, views 1 to 5 get filters and views 6 to 9 keep whatever filter
            ' they had.
            tCnt = If(ActiveTAccts.Count <= cDataViews.Count, ActiveTAccts.Count, cDataViews.Count)
            For dvcounter = 1 To tCnt
                ' Views are looked up by the string key "1", "2" and so on, while ActiveTAccts is
                ' read by position from 1. The same counter pairs view N with the Nth active
                ' account.
                dView = cDataViews(dvcounter.ToString)
                mFilterString = "AccountNumber = " & ActiveTAccts(dvcounter)

                If Condense = True Then
                    ' With account 101 and Condense set, the filter becomes "AccountNumber = 101
                    ' and (Debit <> 0 OR Credit <> 0 )".
                    mFilterString = mFilterString & " and (Debit <> 0 OR Credit <> 0 )"
                End If
                If Debugging Then
                    MsgBox("SetFilterCondense: Filterstring[" & mFilterString & "]", vbOKOnly, "Debug")
                End If

                dView.RowFilter = mFilterString
            Next

        Catch ex As Exception
            ' dvcounter names the view that failed, and views after it are left unfiltered.
            MsgBox(" Set Filter Error for account " & dvcounter & " Caused By: " & ex.Message, vbCritical + vbOKOnly, "Breeze T-Accounts")
        Finally
            Me.Cursor = Cursors.Default
            ToolStripStatusLabel1.Text = "Ready"
            Application.DoEvents()
        End Try
    End Sub

    Private Sub mnuFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileExit.Click
        Me.Close()
    End Sub

    Private Sub EditLedgerAccount()
        Dim frmLedgerActForm As frmLedgerAccounts

        Try
            frmLedgerActForm = New frmLedgerAccounts

            ' The dialog binds straight to the shared dtLedgerAccounts table, so its edits land in
            ' DataSet11 with no copy-back step.
            frmLedgerActForm.BindingSource1.DataSource = DataSet11.dtLedgerAccounts
            frmLedgerActForm.ShowDialog()
            ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
            frmLedgerActForm.Dispose()
            ' Headers are rebuilt after the dialog closes so they match the type text boxes as
            ' they now stand.
            SetAnalyticalState()

        Catch ex As Exception
            MsgBox("Edit Ledger Accounts Error Caused By: " & ex.Message, vbCritical + vbOKOnly, "Breeze T-Accounts")
        Finally
            If mnuToolsAutoCalculate.Checked Then
                ' Recalculation runs in Finally, so with auto-calculate on it happens even after
                ' an error in the dialog.
                Calculate()
            End If
        End Try
    End Sub

    Private Sub EditJournalEntries()

        Dim frmJournalActForm As frmJournalEntries = New frmJournalEntries

        Try
            ' The journal dialog opens only with at least one active account and no more than
            ' MaxTAccounts. Otherwise a message explains which limit failed.
            If ActiveTAccts.Count > 0 Then
                If ActiveTAccts.Count <= MaxTAccounts Then
                    frmJournalActForm.BindingSource1.DataSource = DataSet11.dtJournalHeader
                    frmJournalActForm.BindingSourceEntries.DataSource = DataSet11.dtEntries
                    ' The account filter and the post status are set before ShowDialog so the
                    ' dialog opens in a prepared state.
                    frmJournalActForm.SetAccountFilterStringBottom()
                    frmJournalActForm.ClearPostStatus()
                    frmJournalActForm.ShowDialog()
                Else
                    MsgBox("The number of active T-Accounts exceeds the maximum allowed. Correct in the Ledger Form first!", vbExclamation + vbOKOnly, "Breeze T-Accounts")
                End If
            Else
                MsgBox("There are no active T-Accounts displayed to include the Journal Form. Set 1 or more T-Accounts in the Ledger Form first!", vbExclamation + vbOKOnly, "Breeze T-Accounts")
            End If

        Catch ex As Exception
            MsgBox("Edit Journal Entries Error Caused By: " & ex.Message, vbCritical + vbOKOnly, "Breeze T-Accounts")
        Finally
            ' The form is created at its declaration even when a guard blocks the dialog, so it is
            ' disposed on every path.
            frmJournalActForm.Dispose()
        End Try

    End Sub

    Private Sub mnuEditLedgerAccounts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditLedgerAccounts.Click
        EditLedgerAccount()
    End Sub
    Public Function UpdateLedgerAccounts() As Boolean
        Return False
    End Function
    Private Sub mnuEditJournalEntryDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditJournalEntryDetails.Click
        EditJournalEntries()
    End Sub

End Class
