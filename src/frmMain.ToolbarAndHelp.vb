' Groups the main form's toolbar, menu and help handlers with helpers that set and inspect nine
' fixed pairs of account entry views and grids. SetEntriesDataViewFilters walks the active
' T-account list in order and gives the view at each position a row filter for that account's
' number, so the Nth active account feeds DataViewEntriesAcctN. The two Debug routines work on the
' same nine views and grids, either showing each filter in a message box or adjusting the account
' number column. Toolbar and menu clicks hand off directly to the form's file, ledger, journal and
' view routines, while the help items open dialogs or help. The routines that hold a Try block
' report errors in a message box rather than passing them to the caller.
Partial Public Class frmMain


    ''' <summary>
    ''' Returns True once the filters are set, and also after warning that no accounts are active;
    ''' if an exception is caught it shows the message and falls off the end, so the caller receives
    ''' False.
    ''' </summary>
    Private Function SetEntriesDataViewFilters() As Boolean
        Try
            Dim Row As Integer
            Dim strFilter As String
            strFilter = ""

            If ActiveTAccts.Count > 0 Then

                ' Row is 1-based to match Item(1) as the first active account; positions above 9
                ' match no Case below, so only the first nine accounts are bound to a view.
                For Row = 1 To ActiveTAccts.Count
                    '23 Nov 2011
                    strFilter = "AccountNumber = " & ActiveTAccts.Item(Row)
                    Select Case Row
                        Case 1
                            DataViewEntriesAcct1.RowFilter = strFilter
                        Case 2
                            DataViewEntriesAcct2.RowFilter = strFilter
                        Case 3
                            DataViewEntriesAcct3.RowFilter = strFilter
                        Case 4
                            DataViewEntriesAcct4.RowFilter = strFilter
                        Case 5
                            DataViewEntriesAcct5.RowFilter = strFilter
                        Case 6
                            DataViewEntriesAcct6.RowFilter = strFilter
                        Case 7
                            DataViewEntriesAcct7.RowFilter = strFilter
                        Case 8
                            DataViewEntriesAcct8.RowFilter = strFilter
                        Case 9
                            DataViewEntriesAcct9.RowFilter = strFilter
                    End Select
                    ' Debugging gates one message box per account, showing its position and the
                    ' filter just applied.
                    If Debugging Then MsgBox("Main-SetEntriesDadaviewFilters[ " & Row & "]" & strFilter, , "Debug")
                Next

            Else
                'NO T-Accounts
                MsgBox("There are no Active T-Accounts to Filter in the T-Accounts Entries!", vbCritical, "Breeze T-Accounts")
            End If

            Return True


        Catch ex As Exception
            MsgBox("set Entries Data View Filters Error Caused By: " & ex.Message, , "Debug")

        End Try
    End Function

    ''' <summary>
    ''' ShowAccountNumber has no declared type, so the If below converts it to Boolean at run time.
    ''' </summary>
    Private Sub DebugDataGridAcctNumber(ByVal ShowAccountNumber)
        Try
            Dim column As DataGridViewColumn
            Dim DataGridViewAcct As DataGridView = Nothing
            Dim Row As Integer

            ' Loops over all nine grids in fixed order; if a grid has fewer than three columns,
            ' the indexing throws, the loop stops and the later grids keep their current layout.
            For Row = 1 To 9
                Select Case Row
                    Case 1
                        DataGridViewAcct = DataGridViewAcct1
                    Case 2
                        DataGridViewAcct = DataGridViewAcct2
                    Case 3
                        DataGridViewAcct = DataGridViewAcct3
                    Case 4
                        DataGridViewAcct = DataGridViewAcct4
                    Case 5
                        DataGridViewAcct = DataGridViewAcct5
                    Case 6
                        DataGridViewAcct = DataGridViewAcct6
                    Case 7
                        DataGridViewAcct = DataGridViewAcct7
                    Case 8
                        DataGridViewAcct = DataGridViewAcct8
                    Case 9
                        DataGridViewAcct = DataGridViewAcct9
                End Select

                'Set Column Widths
                column = DataGridViewAcct.Columns(1)
                ' Columns(1) is the second column because the collection is zero-based; it gets
                ' width 20, and its visibility follows ShowAccountNumber.
                column.Width = 20
                If ShowAccountNumber Then
                    column.Visible = True
                Else
                    column.Visible = False
                End If

                ' The third column only gets a width of 30 and its visibility is left unchanged.
                column = DataGridViewAcct.Columns(2)
                column.Width = 30
            Next

        Catch ex As Exception

            MsgBox("Debug Data Grid Acct Number Error Caused By: " & ex.Message, , "Debug")

        End Try
    End Sub

    Private Sub DebugDataViewFilters()
        Try
            Dim Row As Integer
            Dim strFilter As String
            strFilter = ""

            ' Shows one modal box per view, nine in all even when fewer accounts are active, so
            ' views beyond the active count show whatever filter they currently hold.
            For Row = 1 To 9

                Select Case Row
                    Case 1
                        strFilter = DataViewEntriesAcct1.RowFilter
                    Case 2
                        strFilter = DataViewEntriesAcct2.RowFilter
                    Case 3
                        strFilter = DataViewEntriesAcct3.RowFilter
                    Case 4
                        strFilter = DataViewEntriesAcct4.RowFilter
                    Case 5
                        strFilter = DataViewEntriesAcct5.RowFilter
                    Case 6
                        strFilter = DataViewEntriesAcct6.RowFilter
                    Case 7
                        strFilter = DataViewEntriesAcct7.RowFilter
                    Case 8
                        strFilter = DataViewEntriesAcct8.RowFilter
                    Case 9
                        strFilter = DataViewEntriesAcct9.RowFilter
                End Select
                MsgBox("DataviewEntries" & Row & " RowFilter: " & strFilter, , "Debug")

            Next

        Catch ex As Exception

            MsgBox("Debug DataView Filters Error Caused By: " & ex.Message, , "Debug")

        End Try
    End Sub

    'Menu
    Private Sub mnuClearTAccountEntriesOnly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClearTAccountEntriesOnly.Click
        ' Passes False to ClearTAccountEntries; the flag's meaning is defined by that routine.
        ClearTAccountEntries(False)
    End Sub

    'Toolstrip
    Private Sub ToolStripButtonFileNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonFileNew.Click

        NewFile()
    End Sub

    Private Sub ToolStripButtonFileOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonFileOpen.Click

        OpenFile()

    End Sub

    Private Sub ToolStripButtonFileSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonFileSave.Click
        ' Calls SaveFile with False; like the other toolbar handlers here, this one has no error
        ' handling of its own, so any exception the called routine lets escape propagates out of
        ' the click.
        SaveFile(False)
    End Sub

    Private Sub ToolStripButtonFileClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonFileClose.Click
        CloseFile()
    End Sub

    Private Sub ToolStripButtonLedgerAccounts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonLedgerAccounts.Click
        EditLedgerAccount()

    End Sub

    Private Sub ToolStripButtonJournalEntries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonJournalEntries.Click

        EditJournalEntries()
    End Sub

    Private Sub ToolStripButtonAnalyticalView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonAnalyticalView.Click

        SwitchAnalyticalStateView()
    End Sub
    Private Sub ToolStripButtonShowAccountingEquation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonShowAccountingEquation.Click
        SwitchAccountingEquationView()
    End Sub

    Private Sub ToolStripButtonFilterCondense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonFilterCondense.Click

        SwitchFilterView()

    End Sub

    Private Sub ToolStripButtonRefreshTaccounts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonRefreshTaccounts.Click

        RefreshTAccountDisplay()
    End Sub

    Private Sub ToolStripButtonBookkeepingPostedEntries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonBookkeepingPostedEntries.Click

        BookkeepingPostedJournalEntries()

    End Sub

    Private Sub mnuHelpRegistrion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpRegistrion.Click

        Try


            ' ShowDialog shows the form modally, so the main form waits until it closes; an error
            ' while building the form is reported the same way as an error while showing it.
            Dim formRegister As New frmLicense_Register()
            formRegister.ShowDialog()

        Catch ex As Exception

            MsgBox("Open Registration Form Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")

        End Try
    End Sub

    Private Sub mnuLicenseCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLicenseCreate.Click

    End Sub

    Private Sub mnuHelpAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpAbout.Click
        Try
            Dim formAbout As New frmAbout()
            formAbout.ShowDialog()

        Catch ex As Exception

            MsgBox("Open About Form Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")

        End Try
    End Sub

    Private Sub mnuHelpContents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpContents.Click

        ' This menu item and the toolbar Help button make the same call, so both open the table of
        ' contents view.
        ShowHelp(Me, HelpNavigator.TableOfContents, "")

    End Sub

    Private Sub mnuHelpIndex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpIndex.Click
        ShowHelpIndex(Me)

    End Sub

    Private Sub ToolStripButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonHelp.Click
        ShowHelp(Me, HelpNavigator.TableOfContents, "")

    End Sub
    Public Function StartupOptions() As Boolean
        '******************************************************************************
        'Purpose:   Shows 1st time run
        'Inputs:    none
        'Outputs:    boolean  True when no stored value is found
        'Revision History
        'Date       Changed  By          Reason
        'Dec 2007
        '******************************************************************************

        Try
            'can start new, open file
            If Len(GetValue("Value2")) = 0 Then
                ' Len counts Nothing as zero, so a missing stored value and an empty one both
                ' return True.
                Return True
            Else
                Return False
            End If


        Catch ex As System.Exception
            ' After the message the function ends without a Return, so it yields False.
            MsgBox("Show Startup Options Error Caused By: " & ex.Message, vbCritical, "Breeze T-Accounts")

        End Try

    End Function


    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components is released only on an explicit Dispose call, not during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block makes sure the base form is disposed even if releasing components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
