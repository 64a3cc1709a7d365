' Keeps the list of active T-account numbers, ActiveTAccts, in step with the ActiveTAccount flags
' in the dtLedgerAccounts table, and shows up to nine of those accounts in the numbered group
' boxes of the form. SetActiveTAccountsDisplay can rebuild the list from the table flags. It then
' shows one group box per listed account, captioned with its number, has ChangeAccountDisplay fill
' in the name and type boxes, and finally asks SetEntriesDataViewFilters to filter the entries.
' DefaultActiveTAccounts works the other way: ClearActiveTAccounts drops the list and every flag,
' a fixed set of numbers is listed, and SelectActiveTAccount flags those rows. Both ledger
' routines commit each flag change with AcceptChanges, and the refresh routine asks for
' confirmation, resets through ClearAllAndReset and always recalculates.
Partial Public Class frmMain

    ''' <summary>
    ''' Returns True only when at least one account is listed and SetEntriesDataViewFilters reports
    ''' success. An empty list, a failed filter step or any exception returns False, because the
    ''' function then ends without setting a value.
    ''' </summary>
    Public Function SetActiveTAccountsDisplay(Optional ByVal GetCurrentSelectedTAccts As Boolean = False) As Boolean

        'Set the T-Account Group Box according to the current settings of the dtLedgerAccounts Table in which their is an attribute used to indicate if the account is set to display in the dtJournal multi-account Form. 

        'The Selection of which accounts to display in the multi account ledger is done in the Ledger Account Form and is tracked in the dtLedgerAccounts Table.
        'The bulk of the code is for setting the label above each Ledger in the form to that accounts name.

        Dim ExeedsMaxDisplay As Boolean
        Try
            If Debugging Then MsgBox("SetActiveTAccountsDisplay: current Active T Account count: " & ActiveTAccts.Count, MsgBoxStyle.OkOnly, "Debug")

            ' When False, the list is displayed as it stands. When True, it is first rebuilt from
            ' the ActiveTAccount flags in the ledger table.
            If GetCurrentSelectedTAccts Then
                ' Commits any pending edits in the ledger table before its flags are read, so the
                ' rows are read with no changes still pending.
                DataSet11.dtLedgerAccounts.AcceptChanges()
                ActiveTAccts.Clear()
                ' Rows are visited in table order, so when too many are flagged, the accounts kept
                ' are the first flagged ones in that order.
                For Each aRow As DataSet1.dtLedgerAccountsRow In DataSet11.dtLedgerAccounts
                    If aRow.ActiveTAccount Then
                        ActiveTAccts.Add(aRow.Number)
                        If Debugging Then MsgBox("SetActiveTAccountsDisplay: AcctNumber: " & aRow.Number, MsgBoxStyle.OkOnly, "Debug")
                    End If
                    ' The check runs after each row, so the loop stops at the first row that
                    ' pushes the count past MaxTAccounts. For example, with MaxTAccounts at 9, the
                    ' tenth flagged row is added, the count becomes 10 and the loop exits.
                    If ActiveTAccts.Count > MaxTAccounts Then
                        ExeedsMaxDisplay = True
                        Exit For
                    End If
                Next
                If ExeedsMaxDisplay Then
                    ' Items are indexed from 1, so removing at index Count drops the number just
                    ' added and brings the count back to MaxTAccounts, e.g. 10 to 9.
                    ActiveTAccts.Remove(ActiveTAccts.Count)
                    MsgBox("The number Active T Accounts exceeds the display maximum of 9. Only the first 9 Active T-Accounts will be displayed.", MsgBoxStyle.Exclamation, "Breeze T-Accounts")
                End If
            End If

            ' Each case n shows boxes 1 to n and hides the rest, so box k always shows item k of
            ' the list. A count above 9 matches no case and leaves every box as it was, but the
            ' filters below are still set.
            Select Case ActiveTAccts.Count
                Case 0
                    ' With nothing listed, every box is hidden and the function returns before the
                    ' filters are touched.
                    MsgBox("There are no Active T-Accounts to display. Select the Active T Accounts to display in the Ledger Accounts Form.", MsgBoxStyle.Exclamation, "Breeze T-Accounts")
                    GroupBoxAcct1.Visible = False
                    GroupBoxAcct2.Visible = False
                    GroupBoxAcct3.Visible = False
                    GroupBoxAcct4.Visible = False
                    GroupBoxAcct5.Visible = False
                    GroupBoxAcct6.Visible = False
                    GroupBoxAcct7.Visible = False
                    GroupBoxAcct8.Visible = False
                    GroupBoxAcct9.Visible = False
                    Return False
                Case 1
                    GroupBoxAcct1.Visible = True
                    ' The caption is the account number itself. ChangeAccountDisplay puts the
                    ' account's name and type into the text boxes of the set chosen by its second
                    ' argument.
                    GroupBoxAcct1.Text = ActiveTAccts.Item(1)
                    ChangeAccountDisplay(ActiveTAccts.Item(1), 1)

                    GroupBoxAcct2.Visible = False
                    GroupBoxAcct3.Visible = False
                    GroupBoxAcct4.Visible = False
                    GroupBoxAcct5.Visible = False
                    GroupBoxAcct6.Visible = False
                    GroupBoxAcct7.Visible = False
                    GroupBoxAcct8.Visible = False
                    GroupBoxAcct9.Visible = False
                Case 2
                    GroupBoxAcct1.Visible = True
                    GroupBoxAcct1.Text = ActiveTAccts.Item(1)
                    ChangeAccountDisplay(ActiveTAccts.Item(1), 1)

                    GroupBoxAcct2.Visible = True
                    GroupBoxAcct2.Text = ActiveTAccts.Item(2)
                    ChangeAccountDisplay(ActiveTAccts.Item(2), 2)

                    GroupBoxAcct3.Visible = False
                    GroupBoxAcct4.Visible = False
                    GroupBoxAcct5.Visible = False
                    GroupBoxAcct6.Visible = False
                    GroupBoxAcct7.Visible = False
                    GroupBoxAcct8.Visible = False
                    GroupBoxAcct9.Visible = False
                Case 3
                    GroupBoxAcct1.Visible = True
                    GroupBoxAcct1.Text = ActiveTAccts.Item(1)
                    ChangeAccountDisplay(ActiveTAccts.Item(1), 1)

                    GroupBoxAcct2.Visible = True
                    GroupBoxAcct2.Text = ActiveTAccts.Item(2)
                    ChangeAccountDisplay(ActiveTAccts.Item(2), 2)

                    GroupBoxAcct3.Visible = True
                    GroupBoxAcct3.Text = ActiveTAccts.Item(3)
                    ChangeAccountDisplay(ActiveTAccts.Item(3), 3)

                    GroupBoxAcct4.Visible = False
                    GroupBoxAcct5.Visible = False
                    GroupBoxAcct6.Visible = False
                    GroupBoxAcct7.Visible = False
                    GroupBoxAcct8.Visible = False
                    GroupBoxAcct9.Visible = False
                Case 4
                    GroupBoxAcct1.Visible = True
                    GroupBoxAcct1.Text = ActiveTAccts.Item(1)
                    ChangeAccountDisplay(ActiveTAccts.Item(1), 1)

                    GroupBoxAcct2.Visible = True
                    GroupBoxAcct2.Text = ActiveTAccts.Item(2)
                    ChangeAccountDisplay(ActiveTAccts.Item(2), 2)

                    GroupBoxAcct3.Visible = True
                    GroupBoxAcct3.Text = ActiveTAccts.Item(3)
                    ChangeAccountDisplay(ActiveTAccts.Item(3), 3)

                    GroupBoxAcct4.Visible = True
                    GroupBoxAcct4.Text = ActiveTAccts.Item(4)
                    ChangeAccountDisplay(ActiveTAccts.Item(4), 4)

                    GroupBoxAcct5.Visible = False
                    GroupBoxAcct6.Visible = False
                    GroupBoxAcct7.Visible = False
                    GroupBoxAcct8.Visible = False
                    GroupBoxAcct9.Visible = False
                Case 5
                    GroupBoxAcct1.Visible = True
                    GroupBoxAcct1.Text = ActiveTAccts.Item(1)
                    ChangeAccountDisplay(ActiveTAccts.Item(1), 1)

                    GroupBoxAcct2.Visible = True
                    GroupBoxAcct2.Text = ActiveTAccts.Item(2)
                    ChangeAccountDisplay(ActiveTAccts.Item(2), 2)

                    GroupBoxAcct3.Visible = True
                    GroupBoxAcct3.Text = ActiveTAccts.Item(3)
                    ChangeAccountDisplay(ActiveTAccts.Item(3), 3)

                    GroupBoxAcct4.Visible = True
                    GroupBoxAcct4.Text = ActiveTAccts.Item(4)
                    ChangeAccountDisplay(ActiveTAccts.Item(4), 4)

                    GroupBoxAcct5.Visible = True
                    GroupBoxAcct5.Text = ActiveTAccts.Item(5)
                    ChangeAccountDisplay(ActiveTAccts.Item(5), 5)

                    GroupBoxAcct6.Visible = False
                    GroupBoxAcct7.Visible = False
                    GroupBoxAcct8.Visible = False
                    GroupBoxAcct9.Visible = False
                Case 6
                    GroupBoxAcct1.Visible = True
                    GroupBoxAcct1.Text = ActiveTAccts.Item(1)
                    ChangeAccountDisplay(ActiveTAccts.Item(1), 1)

                    GroupBoxAcct2.Visible = True
                    GroupBoxAcct2.Text = ActiveTAccts.Item(2)
                    ChangeAccountDisplay(ActiveTAccts.Item(2), 2)

                    GroupBoxAcct3.Visible = True
                    GroupBoxAcct3.Text = ActiveTAccts.Item(3)
                    ChangeAccountDisplay(ActiveTAccts.Item(3), 3)

                    GroupBoxAcct4.Visible = True
                    GroupBoxAcct4.Text = ActiveTAccts.Item(4)
                    ChangeAccountDisplay(ActiveTAccts.Item(4), 4)

                    GroupBoxAcct5.Visible = True
                    GroupBoxAcct5.Text = ActiveTAccts.Item(5)
                    ChangeAccountDisplay(ActiveTAccts.Item(5), 5)

                    GroupBoxAcct6.Visible = True
                    GroupBoxAcct6.Text = ActiveTAccts.Item(6)
                    ChangeAccountDisplay(ActiveTAccts.Item(6), 6)

                    GroupBoxAcct7.Visible = False
                    GroupBoxAcct8.Visible = False
                    GroupBoxAcct9.Visible = False
                Case 7
                    GroupBoxAcct1.Visible = True
                    GroupBoxAcct1.Text = ActiveTAccts.Item(1)
                    ChangeAccountDisplay(ActiveTAccts.Item(1), 1)

                    GroupBoxAcct2.Visible = True
                    GroupBoxAcct2.Text = ActiveTAccts.Item(2)
                    ChangeAccountDisplay(ActiveTAccts.Item(2), 2)

                    GroupBoxAcct3.Visible = True
                    GroupBoxAcct3.Text = ActiveTAccts.Item(3)
                    ChangeAccountDisplay(ActiveTAccts.Item(3), 3)

                    GroupBoxAcct4.Visible = True
                    GroupBoxAcct4.Text = ActiveTAccts.Item(4)
                    ChangeAccountDisplay(ActiveTAccts.Item(4), 4)

                    GroupBoxAcct5.Visible = True
                    GroupBoxAcct5.Text = ActiveTAccts.Item(5)
                    ChangeAccountDisplay(ActiveTAccts.Item(5), 5)

                    GroupBoxAcct6.Visible = True
                    GroupBoxAcct6.Text = ActiveTAccts.Item(6)
                    ChangeAccountDisplay(ActiveTAccts.Item(6), 6)

                    GroupBoxAcct7.Visible = True
                    GroupBoxAcct7.Text = ActiveTAccts.Item(7)
                    ChangeAccountDisplay(ActiveTAccts.Item(7), 7)

                    GroupBoxAcct8.Visible = False
                    GroupBoxAcct9.Visible = False
                Case 8
                    GroupBoxAcct1.Visible = True
                    GroupBoxAcct1.Text = ActiveTAccts.Item(1)
                    ChangeAccountDisplay(ActiveTAccts.Item(1), 1)

                    GroupBoxAcct2.Visible = True
                    GroupBoxAcct2.Text = ActiveTAccts.Item(2)
                    ChangeAccountDisplay(ActiveTAccts.Item(2), 2)

                    GroupBoxAcct3.Visible = True
                    GroupBoxAcct3.Text = ActiveTAccts.Item(3)
                    ChangeAccountDisplay(ActiveTAccts.Item(3), 3)

                    GroupBoxAcct4.Visible = True
                    GroupBoxAcct4.Text = ActiveTAccts.Item(4)
                    ChangeAccountDisplay(ActiveTAccts.Item(4), 4)

                    GroupBoxAcct5.Visible = True
                    GroupBoxAcct5.Text = ActiveTAccts.Item(5)
                    ChangeAccountDisplay(ActiveTAccts.Item(5), 5)

                    GroupBoxAcct6.Visible = True
                    GroupBoxAcct6.Text = ActiveTAccts.Item(6)
                    ChangeAccountDisplay(ActiveTAccts.Item(6), 6)

                    GroupBoxAcct7.Visible = True
                    GroupBoxAcct7.Text = ActiveTAccts.Item(7)
                    ChangeAccountDisplay(ActiveTAccts.Item(7), 7)

                    GroupBoxAcct8.Visible = True
                    GroupBoxAcct8.Text = ActiveTAccts.Item(8)
                    ChangeAccountDisplay(ActiveTAccts.Item(8), 8)

                    GroupBoxAcct9.Visible = False
                Case 9
                    GroupBoxAcct1.Visible = True
                    GroupBoxAcct1.Text = ActiveTAccts.Item(1)
                    ChangeAccountDisplay(ActiveTAccts.Item(1), 1)

                    GroupBoxAcct2.Visible = True
                    GroupBoxAcct2.Text = ActiveTAccts.Item(2)
                    ChangeAccountDisplay(ActiveTAccts.Item(2), 2)

                    GroupBoxAcct3.Visible = True
                    GroupBoxAcct3.Text = ActiveTAccts.Item(3)
                    ChangeAccountDisplay(ActiveTAccts.Item(3), 3)

                    GroupBoxAcct4.Visible = True
                    GroupBoxAcct4.Text = ActiveTAccts.Item(4)
                    ChangeAccountDisplay(ActiveTAccts.Item(4), 4)

                    GroupBoxAcct5.Visible = True
                    GroupBoxAcct5.Text = ActiveTAccts.Item(5)
                    ChangeAccountDisplay(ActiveTAccts.Item(5), 5)

                    GroupBoxAcct6.Visible = True
                    GroupBoxAcct6.Text = ActiveTAccts.Item(6)
                    ChangeAccountDisplay(ActiveTAccts.Item(6), 6)

                    GroupBoxAcct7.Visible = True
                    GroupBoxAcct7.Text = ActiveTAccts.Item(7)
                    ChangeAccountDisplay(ActiveTAccts.Item(7), 7)

                    GroupBoxAcct8.Visible = True
                    GroupBoxAcct8.Text = ActiveTAccts.Item(8)
                    ChangeAccountDisplay(ActiveTAccts.Item(8), 8)

                    GroupBoxAcct9.Visible = True
                    GroupBoxAcct9.Text = ActiveTAccts.Item(9)
                    ChangeAccountDisplay(ActiveTAccts.Item(9), 9)

            End Select

            'Set DataViewFilters for display 
            If SetEntriesDataViewFilters() Then
                ' Only this path yields True. If the filter step reports failure, control falls
                ' through to the end and the function returns False.
                Return True
            End If

        Catch ex As Exception
            ' Any exception lands here and the function returns False. Boxes already changed
            ' before the error keep their new state.
            MsgBox("Set Active T-Accounts Display Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Function

    ''' <summary>
    ''' Replaces the active list with a fixed set of account numbers, flags those rows in the ledger
    ''' table and resets the entry filters. The group boxes themselves are not redrawn here.
    ''' </summary>
    Private Sub DefaultActiveTAccounts()
        Try
            ClearActiveTAccounts()
            ' For example, if MaxTAccounts is 9, the numbers listed are 1, 2, 11, 12, 21, 26, 31,
            ' 32 and 33.
            For i = 1 To MaxTAccounts
                ' The cases cover every integer, so each pass adds exactly one number. That is why
                ' Item(i) in the debug line refers to the number just added.
                Select Case i
                    Case Is <= 2
                        ActiveTAccts.Add(i)
                    Case 3 To 4
                        ActiveTAccts.Add(i + 8)
                    Case 5
                        ActiveTAccts.Add(21)
                    Case 6
                        ActiveTAccts.Add(26)
                    Case Is > 6
                        ActiveTAccts.Add(i + 24)
                End Select
                If Debugging Then MsgBox("DefaultActiveTAccounts: Added: " & ActiveTAccts.Item(i), MsgBoxStyle.OkOnly, "Debug")
            Next
            ' The old flags were cleared above, so only the default list is flagged.
            SelectActiveTAccount()
            ' The returned success value is not checked here.
            SetEntriesDataViewFilters()
        Catch ex As Exception
            ' A failure inside ClearActiveTAccounts or SelectActiveTAccount is caught in those
            ' routines, so this catch only sees errors raised by the other steps.
            MsgBox("Default Active T-Account Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub

    ''' <summary>
    ''' Empties the active list and sets ActiveTAccount to False on every ledger row, whatever its
    ''' previous state.
    ''' </summary>
    Private Sub ClearActiveTAccounts()
        Try
            ActiveTAccts.Clear()
            For Each aRow As DataSet1.dtLedgerAccountsRow In DataSet11.dtLedgerAccounts.Rows
                aRow.ActiveTAccount = False
                ' Committing each row leaves it Unchanged rather than Modified, so the cleared
                ' flag is not a pending edit that a later RejectChanges could undo.
                aRow.AcceptChanges()
            Next
            DataSet11.dtLedgerAccounts.AcceptChanges()
        Catch ex As Exception
            MsgBox("Clear Active T-Account Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub
    ''' <summary>
    ''' Only sets flags, never clears them. Callers that want the table to match the list exactly
    ''' clear the flags first, as DefaultActiveTAccounts does.
    ''' </summary>
    Private Sub SelectActiveTAccount()
        Try
            ' An empty list only shows a notice. No row is touched, though the table-wide
            ' AcceptChanges below still runs.
            If ActiveTAccts.Count = 0 Then
                MsgBox("There are no T-Accounts selected. Open the Ledger Account Form to select.", MsgBoxStyle.Information, "Breeze T-Accounts")
            Else
                For i = 1 To ActiveTAccts.Count
                    Dim AcctNumber As Integer = ActiveTAccts(i)
                    ' FindByNumber looks the row up by its Number key and gives Nothing when no
                    ' row has that number. The next line then throws, the catch shows its message,
                    ' and later numbers stay unflagged.
                    Dim aRow As DataSet1.dtLedgerAccountsRow = DataSet11.dtLedgerAccounts.FindByNumber(AcctNumber)
                    aRow.ActiveTAccount = True
                    aRow.AcceptChanges()
                Next
            End If
            ' Commits the table so every new flag counts as current data rather than a pending
            ' edit.
            DataSet11.dtLedgerAccounts.AcceptChanges()
        Catch ex As Exception
            MsgBox("Select Active T-Account Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub
    ''' <summary>
    ''' Clears the T-account entries and redraws the boxes from the flags set in the Ledger Accounts
    ''' Form, but only after the user confirms.
    ''' </summary>
    Public Sub RefreshTAccountDisplay()
        Try
            ' DefaultButton2 makes No the default answer, so pressing Enter declines the reset.
            If MsgBox("This procedure will clear all T Account Entries and then Refresh the T-Accounts displayed as currently selected in the Ledger Accounts Form. Proceed?", _
                      MsgBoxStyle.Exclamation + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Breeze T-Accounts") = MsgBoxResult.Yes Then
                ClearAllAndReset(False, True, True, True)
            End If
        Catch ex As Exception
            MsgBox("Refresh T-Account Display Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            ' Being in Finally, Calculate runs whether the user answers Yes or No and even after
            ' an error.
            Calculate()
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the list from the table flags, resets the form, and then restores the same numbers
    ''' from a snapshot and flags their rows again.
    ''' </summary>
    Public Sub RefreshTAccountDisplay_OldCodeUnused()
        Try
            If MsgBox("This procedure will Clear and Reset all current data and then Refresh the T-Accounts displayed as currently selected in the Ledger Accounts Form. Proceed?", _
            MsgBoxStyle.Exclamation + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, "Breeze T-Accounts") = MsgBoxResult.Yes Then
                'Set Active T-account Numbers data storage variable including the user selected active t-accounts in the Ledger Accounts From
                If SetActiveTAccountsDisplay(True) Then
                    'Build the tmp collection
                    Dim tmpCol As New Collection
                    ' The numbers are copied into a separate Collection because
                    ' ClearActiveTAccounts below empties ActiveTAccts.
                    For i = 1 To ActiveTAccts.Count
                        tmpCol.Add(ActiveTAccts.Item(i))
                        If Debugging Then MsgBox(" RefreshTAccountDisplay = Before Clear: " & ActiveTAccts.Item(i), MsgBoxStyle.OkOnly, "Debug")
                    Next
                    ClearAllAndReset(False, False, True, False)
                    ClearActiveTAccounts()
                    If Debugging Then MsgBox(" RefreshTAccountDisplay - Tmp collection count : " & tmpCol.Count, MsgBoxStyle.OkOnly, "Debug")
                    'Reset the active t-accounts array with original values read from the tmpCol.
                    For i = 1 To tmpCol.Count
                        ' Refills the list in the snapshot's order, so each account returns to the
                        ' same box position it had before the reset.
                        ActiveTAccts.Add(tmpCol.Item(i))
                        If Debugging Then MsgBox(" RefreshTAccountDisplay - After Clear : " & ActiveTAccts.Item(i), MsgBoxStyle.OkOnly, "Debug")
                    Next
                    'Set the Active T-account flags in the dtLedgerAccounts table 
                    SelectActiveTAccount()
                    'Set the data grids display
                    SetEntriesDataViewFilters()
                End If
            End If
            ' Only runs when Debugging is set.
            If Debugging Then DebugDataViewFilters()
        Catch ex As Exception
            MsgBox("Refresh T-Account Display Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            ' Recalculates on every exit path, just as the confirmed routine above does.
            Calculate()
        End Try
    End Sub

    ''' <summary>
    ''' Fills the name and type text boxes of set GroupBoxNumber (1 to 9) from the ledger row with
    ''' the given number.
    ''' </summary>
    Private Function ChangeAccountDisplay(ByVal AccountNumber As Integer, ByVal GroupBoxNumber As Integer) As Boolean
        'Displays account name of t-accounts selected for display in the multiple t-account table display
        Try
            Dim aDataGrid As DataGridView = cDataGrids.Item(GroupBoxNumber)             'Ledger Data Grid
            ' Gives Nothing when no ledger row has this number. In that case the text boxes keep
            ' their previous contents.
            Dim aRow As DataSet1.dtLedgerAccountsRow = DataSet11.dtLedgerAccounts.FindByNumber(AccountNumber)
            If Not aRow Is Nothing Then
                ' A GroupBoxNumber outside 1 to 9 matches no case, so nothing is written, yet the
                ' function still returns True below.
                Select Case GroupBoxNumber
                    Case 1
                        TxtAcct1_Name.Text = aRow.Name
                        TxtAcct1_Type.Text = aRow.Type
                    Case 2
                        TxtAcct2_Name.Text = aRow.Name
                        TxtAcct2_Type.Text = aRow.Type
                    Case 3
                        TxtAcct3_Name.Text = aRow.Name
                        TxtAcct3_Type.Text = aRow.Type
                    Case 4
                        TxtAcct4_Name.Text = aRow.Name
                        TxtAcct4_Type.Text = aRow.Type
                    Case 5
                        TxtAcct5_Name.Text = aRow.Name
                        TxtAcct5_Type.Text = aRow.Type
                    Case 6
                        TxtAcct6_Name.Text = aRow.Name
                        TxtAcct6_Type.Text = aRow.Type
                    Case 7
                        TxtAcct7_Name.Text = aRow.Name
                        TxtAcct7_Type.Text = aRow.Type
                    Case 8
                        TxtAcct8_Name.Text = aRow.Name
                        TxtAcct8_Type.Text = aRow.Type
                    Case 9
                        TxtAcct9_Name.Text = aRow.Name
                        TxtAcct9_Type.Text = aRow.Type
                End Select
                ' True means the account row was found. Not finding it, or an exception, returns
                ' False.
                Return True
            End If
        Catch ex As Exception
            ' The message includes the account number so the failing account can be identified.
            MsgBox("Change Account Number Display " & AccountNumber & " Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Function
End Class
