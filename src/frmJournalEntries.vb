''' <summary>
''' Lets the user edit unposted journal entries in two linked grids and post the balanced ones into
''' the posted tables of frmMain's dataset. The top grid (BindingSource1) lists entry headers.
''' Choosing Details stores the current header's number in JENumber and filters the bottom grid
''' (BindingSourceEntries) to that entry's lines, optionally narrowed to the active T-accounts.
''' Debit and credit totals are computed from frmMain.DataSet11 and shown in the status strip,
''' either after each edit when main-form auto calculate is checked or on demand. Posting copies
''' postable headers and their non-zero lines, verifies the counts, then reloads and saves through
''' frmMain, with SetControls resyncing toolbar and status after most actions.
''' </summary>
Public Class frmJournalEntries
    ''' <summary>
    ''' Stays False until the Load handler's Finally block sets it, so any calculation requested
    ''' while the form is still loading returns at once from CalculateJournalEntry.
    ''' </summary>
    Public ReadyToCalculate As Boolean
    ''' <summary>
    ''' When True, PostJournalEntryBatch gives every posted header and line the number 0 instead of
    ''' the next posted number, and closes this form after a successful post.
    ''' </summary>
    Private mPostingOpeningAccountBalances As Boolean
    Public Property PostingOpeningAccountBalances() As Boolean
        Get
            Return mPostingOpeningAccountBalances
        End Get
        Set(ByVal value As Boolean)
            mPostingOpeningAccountBalances = value
        End Set
    End Property
    Private Sub mnuFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Set True by PostLedgerAccountsOpeningBalance once the T-account entries have been cleared.
    ''' It is set back to False when the user declines there or when a batch posts successfully.
    ''' </summary>
    Private mPostLedgerAccountOpenBalanceRefresh As Boolean
    Public Property PostLedgerAccountOpenBalanceRefresh() As Boolean
        Get
            Return mPostLedgerAccountOpenBalanceRefresh
        End Get
        Set(ByVal value As Boolean)
            mPostLedgerAccountOpenBalanceRefresh = value
        End Set
    End Property

    Private Sub DataGridView1_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged

    End Sub

    Private Sub BindingSource1_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingSource1.CurrentChanged
    End Sub
    ''' <summary>
    ''' Entry number of the header last made current by SetCurrentJENumber. Every detail filter,
    ''' total and status caption in this form uses it, so it must be refreshed before them whenever
    ''' the header selection changes. It starts at 0, which is also the opening-balance placeholder
    ''' number.
    ''' </summary>
    Private JENumber As Integer = 0
    ''' <summary>
    ''' OR-chain of AccountNumber tests built by SetAccountFilterStringBottom. When it is Nothing or
    ''' empty, Len returns 0 and only the entry number filters the detail grid.
    ''' </summary>
    Private AccountFilterString As String
    ''' <summary>
    ''' Reads the current header's Number into JENumber and rebuilds the whole detail filter, so it
    ''' also drops any condense clause that SetFilterCondenseBottom appended. For entry 7 with
    ''' AccountFilterString "AccountNumber = 101 or  AccountNumber = 200", the filter becomes
    ''' EntryNumber = 7 And (AccountNumber = 101 or  AccountNumber = 200). EditDetails checks for an
    ''' empty header list before calling here.
    ''' </summary>
    Private Sub SetCurrentJENumber()
        Try
            Dim rowView As System.Data.DataRowView = Me.BindingSource1.Current
            JENumber = CInt(rowView("Number"))
            If Len(AccountFilterString) > 0 Then
                ' The account chain is wrapped in parentheses because And binds tighter than Or in
                ' a row filter. Without them, lines of other entries posted to the last account
                ' would also show.
                Me.BindingSourceEntries.Filter = "EntryNumber = " & JENumber & " And (" & AccountFilterString & ")"
            Else
                Me.BindingSourceEntries.Filter = "EntryNumber = " & JENumber
            End If

        Catch ex As Exception
            MsgBox("Journal Header Link To Entries Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            ' Running SetControls in Finally refreshes the status caption with the new JENumber,
            ' and does so even when reading the row failed.
            SetControls()
        End Try
    End Sub

    ''' <summary>
    ''' Recalculation after a detail edit happens only while the main form's auto-calculate menu is
    ''' checked. The work is handed to frmMain.CalculateAfterEdit as a delegate together with this
    ''' grid. Otherwise the totals wait for Recalculate or Foot Entry Only.
    ''' </summary>
    Private Sub DataGridView2_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellValueChanged
        If frmMain.mnuToolsAutoCalculate.Checked = True Then
            frmMain.CalculateAfterEdit(Sub() CalculateJournalEntry(), {DataGridView2})
        End If
    End Sub

    ''' <summary>
    ''' With FootOnly False it first runs frmMain.Calculate, then foots the current entry from the
    ''' full dtEntries table rather than the filtered binding source, so an account filter on the
    ''' grid does not change the totals. Compute returns DBNull when no line matches, and that is
    ''' replaced by 0. Example: debits of 100 and 50 with one credit of 150 show 150.00, 150.00 and
    ''' a net of 0.00.
    ''' </summary>
    Private Sub CalculateJournalEntry(Optional ByVal FootOnly As Boolean = False)
        Try

            ' The guard sits inside Try, so the Finally block still restores the cursor and calls
            ' SetControls when the calculation is skipped.
            If ReadyToCalculate = False Then Exit Sub
            Me.Cursor = Cursors.WaitCursor
            ToolStripStatusLabelCalculate.Text = "Calculating ..."
            ' DoEvents lets the wait cursor and the "Calculating ..." caption paint before the
            ' possibly long frmMain.Calculate call.
            Application.DoEvents()
            If FootOnly = False Then frmMain.Calculate()
            Dim totaldebit As Object = frmMain.DataSet11.dtEntries.Compute("Sum(Debit)", "EntryNumber = " & JENumber)
            If IsDBNull(totaldebit) Then totaldebit = 0
            ToolStripStatusLabelTlDR.Text = FormatNumber(totaldebit, 2)  'text for total debit number
            Dim totalcredit As Object = frmMain.DataSet11.dtEntries.Compute("Sum(Credit)", "EntryNumber = " & JENumber)
            If IsDBNull(totalcredit) Then totalcredit = 0
            ToolStripStatusLabelTlCR.Text = FormatNumber(totalcredit, 2)  'text for total credit number
            ' Net is debit minus credit, so a positive figure means the entry's debits exceed its
            ' credits, and 0.00 means the entry balances.
            ToolStripStatusLabelNetDRCR.Text = FormatNumber(totaldebit - totalcredit, 2)  'text for Net DR Cr number
            Application.DoEvents()
        Catch ex As Exception
            MsgBox("Data Grid Entries Calculate Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            Me.Cursor = Cursors.Default
            Application.DoEvents()
            SetControls()
        End Try
    End Sub
    ''' <summary>
    ''' Full recalculation, including frmMain.Calculate, followed by footing the current entry.
    ''' </summary>
    Private Sub mnuToolsRecalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuToolsRecalculate.Click
        Try
            CalculateJournalEntry()
        Catch ex As Exception
            MsgBox("Recalculate Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub
    ''' <summary>
    ''' Order matters: SetCurrentJENumber fixes JENumber and the detail filter before EditHeader
    ''' puts the form into header mode with the detail grid hidden. Recalculate and Foot Entry Only
    ''' copy the main form's Recalculate enabled state once, at load. ReadyToCalculate is set in
    ''' Finally, so calculation is allowed even if an earlier step failed.
    ''' </summary>
    Private Sub frmJournalEntries_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            SetCurrentJENumber()
            EditHeader()
            mnuToolsRecalculate.Enabled = frmMain.mnuToolsRecalculate.Enabled
            mnuToolsFootEntryOnly.Enabled = mnuToolsRecalculate.Enabled

        Catch ex As Exception
            MsgBox("Journal Form Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            ReadyToCalculate = True
            SetControls()
        End Try
    End Sub
    ''' <summary>
    ''' Keeps the status caption and toolbar buttons in step with the menu items that EditHeader and
    ''' EditDetails toggle, so it must run after those change menu state. The journal entry report
    ''' is available only in header mode, that is, while Edit Details is still enabled.
    ''' </summary>
    Private Sub SetControls()
        Try
            If frmMain.mnuToolsAutoCalculate.Checked = True Then
                ToolStripStatusLabelCalculate.Text = "Auto Calculate on JE# [" & JENumber & "]"
            Else
                ToolStripStatusLabelCalculate.Text = "Manual Calculate on JE# [" & JENumber & "]"
            End If
            '----------- Toolstrip Buttons -------------------------
            ToolStripButtonEditHeaderGrid.Enabled = mnuEditHeader.Enabled
            ToolStripButtonEditBottomGrid.Enabled = mnuEditDetails.Enabled
            ' While the top condense filter is on, its toolbar button is disabled. Turning the
            ' filter off is then done through the menu item, EditHeader or a successful post.
            If mnuViewFilterCondenseTop.Checked = True Then
                ToolStripButtonFilterCondenseTopGrid.Enabled = False
            Else
                ToolStripButtonFilterCondenseTopGrid.Enabled = mnuViewFilterCondenseTop.Enabled
            End If
            If mnuEditDetails.Enabled = True Then
                mnuReportsJournalEntry.Enabled = False
            Else
                mnuReportsJournalEntry.Enabled = True
            End If
        Catch
        Finally
            Application.DoEvents()
        End Try
    End Sub
    ''' <summary>
    ''' Resets the three totals to 0.00 so that figures from the previous entry are not shown when
    ''' details are opened for another entry before any calculation.
    ''' </summary>
    Private Sub ClearStatus()
        ToolStripStatusLabelTlDR.Text = FormatNumber(0, 2)  'text for total debit number
        ToolStripStatusLabelTlCR.Text = FormatNumber(0, 2)  'text for total credit number
        ToolStripStatusLabelNetDRCR.Text = FormatNumber(0, 2)  'text for Net DR Cr number
    End Sub

    ''' <summary>
    ''' Skips frmMain.Calculate and only sums the current entry's debits and credits.
    ''' </summary>
    Private Sub mnuToolsFootEntryOnly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuToolsFootEntryOnly.Click
        CalculateJournalEntry(True)
    End Sub
    ''' <summary>
    ''' Header mode clears both condense filters; clearing the bottom one reapplies the entry filter
    ''' through SetCurrentJENumber. It also hides the detail grid and totals and re-enables the
    ''' header grid and the Details commands. Passing -1 to SetHeaderColumnColors paints the date
    ''' and explanation columns white.
    ''' </summary>
    Private Sub EditHeader()
        Try
            ToolStripStatusLabelEditMode.Text = "Edit Mode: Header"
            mnuViewFilterCondenseTop.Enabled = True
            ' Unchecking before the filter is cleared keeps the menu check matching the filter, so
            ' the next SwitchFilterCondenseTop turns condensing back on.
            mnuViewFilterCondenseTop.Checked = False
            SetFilterCondenseTop(False)
            SetFilterCondenseBottom(False)
            mnuViewFilterCondenseBottom.Enabled = False
            mnuViewFilterCondenseBottom.Checked = False
            ButtonShowDetails.Enabled = True
            mnuEditDetails.Enabled = True
            DataGridView1.Enabled = True
            DataGridView2.Visible = False
            ToolStripStatusLabelCalculate.Visible = False
            ToolStripStatusLabel1.Visible = False
            ToolStripStatusLabelTlDR.Visible = False
            ToolStripStatusLabel2.Visible = False
            ToolStripStatusLabelTlCR.Visible = False
            ToolStripStatusLabel3.Visible = False
            ToolStripStatusLabelNetDRCR.Visible = False
            ClearStatus()
            SetHeaderColumnColors(-1)
        Catch ex As Exception
            MsgBox("Set Edit Header Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            SetControls()
        End Try
    End Sub
    ''' <summary>
    ''' The argument is only tested against zero. Any nonzero value, such as the -1 from EditHeader,
    ''' paints _DateColumn and ExplanationColumn white. BorderStyle.None, which is zero and comes
    ''' from EditDetails, paints them light gray while the header grid is locked. Other columns are
    ''' left unchanged.
    ''' </summary>
    Private Sub SetHeaderColumnColors(ByVal IsEnabled As BorderStyle)
        Try
            Dim col As DataGridViewColumn
            For Each col In Me.DataGridView1.Columns
                If IsEnabled <> 0 Then
                    Select Case col.Name
                        Case "_DateColumn"
                            col.DefaultCellStyle.BackColor = Color.White
                        Case "ExplanationColumn"
                            col.DefaultCellStyle.BackColor = Color.White
                    End Select
                Else
                    Select Case col.Name
                        Case "_DateColumn"
                            col.DefaultCellStyle.BackColor = Color.LightGray
                        Case "ExplanationColumn"
                            col.DefaultCellStyle.BackColor = Color.LightGray
                    End Select
                End If
            Next
        Catch ex As Exception
            MsgBox("Set Header Column Color Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub
    ''' <summary>
    ''' Detail mode needs a current header, so an empty top grid, for example one fully condensed,
    ''' aborts with a message. Otherwise it re-reads JENumber, resets the bottom condense filter,
    ''' locks the header grid, shows the totals, and foots the entry at once when auto calculate is
    ''' on.
    ''' </summary>
    Private Sub EditDetails()

        Try
            ' The Exit Sub joined by the colon is inside Try, so Finally still calls SetControls.
            If BindingSource1.Count = 0 Then MsgBox("There are no Header records to provide Details for! Remove the Filter for the Top Grid first.", MsgBoxStyle.Exclamation, "Breeze T-Accounts") : Exit Sub
            SetCurrentJENumber()
            ToolStripStatusLabelEditMode.Text = "Edit Mode: Details"
            mnuViewFilterCondenseTop.Enabled = False
            mnuViewFilterCondenseBottom.Enabled = True
            mnuViewFilterCondenseBottom.Checked = False
            ButtonShowDetails.Enabled = False
            mnuEditDetails.Enabled = False
            SetFilterCondenseBottom(False)
            SetHeaderColumnColors(BorderStyle.None)
            ' Disabling the header grid keeps BindingSource1.Current, and therefore JENumber,
            ' fixed while details are edited. EditHeader re-enables it.
            DataGridView1.Enabled = False
            DataGridView2.Visible = True
            ToolStripStatusLabelCalculate.Visible = True
            ToolStripStatusLabel1.Visible = True
            ToolStripStatusLabelTlDR.Visible = True
            ToolStripStatusLabel2.Visible = True
            ToolStripStatusLabelTlCR.Visible = True
            ToolStripStatusLabel3.Visible = True
            ToolStripStatusLabelNetDRCR.Visible = True
            If frmMain.mnuToolsAutoCalculate.Checked = True Then
                CalculateJournalEntry()
            End If
        Catch ex As Exception
            MsgBox("Set Edit Details Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            SetControls()
        End Try
    End Sub
    Private Sub mnuEditDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditDetails.Click
        EditDetails()
    End Sub

    Private Sub mnuEditHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditHeader.Click
        EditHeader()
    End Sub

    Private Sub DataGridView1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        EditDetails()
    End Sub

    ''' <summary>
    ''' Cancelling the failing edit lets the grid restore the cell's previous value. Any exception
    ''' from the cancel is ignored.
    ''' </summary>
    Private Sub DataGridView1_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError
        Try
            MsgBox("Header Data Grid Edit Error. The current edit will be cancelled!", MsgBoxStyle.Critical, "Breeze T-Accounts")
            DataGridView1.CancelEdit()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DataGridView2_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView2.DataError
        Try
            MsgBox("Detail Data Grid Edit Error. The current edit will be cancelled!", MsgBoxStyle.Critical, "Breeze T-Accounts")
            DataGridView2.CancelEdit()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Condensing hides header rows whose Debit and Credit are both 0, which are empty entries. An
    ''' empty filter string shows all headers again.
    ''' </summary>
    Private Sub SetFilterCondenseTop(Optional ByVal Condense As Boolean = False)
        Try
            If Condense Then
                BindingSource1.Filter = "Debit <> 0 OR Credit <> 0"
            Else
                BindingSource1.Filter = ""
            End If
        Catch ex As Exception
            MsgBox("Set Filter Condense Top Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub
    ''' <summary>
    ''' Flips the menu check and the filter together so they stay in step, then SetControls updates
    ''' the toolbar button.
    ''' </summary>
    Private Sub SwitchFilterCondenseTop()
        Try
            If mnuViewFilterCondenseTop.Checked Then
                mnuViewFilterCondenseTop.Checked = False
                SetFilterCondenseTop()
            Else
                mnuViewFilterCondenseTop.Checked = True
                SetFilterCondenseTop(True)
            End If
        Catch ex As Exception
            MsgBox("Switch Filter Condense Top Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            SetControls()
        End Try
    End Sub
    ''' <summary>
    ''' Condensing appends a clause to the current detail filter, so it relies on SetCurrentJENumber
    ''' having built that filter; entry 7 becomes EntryNumber = 7 and (Debit &lt;&gt; 0 OR Credit
    ''' &lt;&gt; 0). Clearing does not strip the clause but rebuilds the whole filter through
    ''' SetCurrentJENumber.
    ''' </summary>
    Private Sub SetFilterCondenseBottom(Optional ByVal Condense As Boolean = False)
        Try
            If Condense Then
                BindingSourceEntries.Filter = BindingSourceEntries.Filter & " and (Debit <> 0 OR Credit <> 0) "
            Else
                SetCurrentJENumber()
            End If
        Catch ex As Exception
            MsgBox("Set Filter Condense Bottom Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub
    ''' <summary>
    ''' ActiveTAccts is read from index 1 up to Count, so it is treated as one-based. Accounts 101
    ''' and 200 give AccountNumber = 101 or  AccountNumber = 200, and an empty list leaves the
    ''' string empty. The result takes effect only the next time SetCurrentJENumber runs.
    ''' </summary>
    Public Sub SetAccountFilterStringBottom()
        Try
            AccountFilterString = ""
            Dim x As Integer
            For x = 1 To frmMain.ActiveTAccts.Count
                If x = 1 Then
                    AccountFilterString = "AccountNumber = " & frmMain.ActiveTAccts(x)
                Else
                    AccountFilterString = AccountFilterString & " or  AccountNumber = " & frmMain.ActiveTAccts(x)
                End If
            Next x
        Catch ex As Exception
            MsgBox("Set Account Filter Bottom Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try

    End Sub
    ''' <summary>
    ''' Same toggle as the top grid: the menu check and the bottom filter flip together.
    ''' </summary>
    Private Sub SwitchFilterCondenseBottom()
        Try
            If mnuViewFilterCondenseBottom.Checked Then
                mnuViewFilterCondenseBottom.Checked = False
                SetFilterCondenseBottom()
            Else
                mnuViewFilterCondenseBottom.Checked = True
                SetFilterCondenseBottom(True)
            End If
        Catch
        Finally
            SetControls()
        End Try
    End Sub
    Private Sub mnuViewFilterCondenseBottom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewFilterCondenseBottom.Click
        SwitchFilterCondenseBottom()
    End Sub

    Private Sub mnuViewFilterCondenseTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewFilterCondenseTop.Click
        SwitchFilterCondenseTop()
    End Sub

    Private Sub ButtonShowDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonShowDetails.Click
        EditDetails()
    End Sub

    ''' <summary>
    ''' Returns True only when every postable entry was copied and the counts check out; each early
    ''' exit returns False. It resets the flags, marks postable headers and asks for confirmation.
    ''' It then copies each postable header and its non-zero lines into dtJournalHeader_Posted and
    ''' dtEntries_Posted and flags the source rows Posted. Finally it compares the Posted counts
    ''' with what it processed before reloading and saving through frmMain.
    ''' </summary>
    Private Function PostJournalEntryBatch() As Boolean  'post all postable entries
        Try

            If CheckRegistration() = False Then Exit Function
            '----------- Check to see if a file is open ----------------
            If frmMain.FileIsOpen = False Then MsgBox("Journal Entries can only be posted to the General Ledger in a open file. There is no file open!", MsgBoxStyle.Critical, "Breeze T-Accounts") : Exit Function
            Dim AllDebitsAndCreditsPosted As Boolean = False
            Dim EntryCount As Integer
            ToolStripStatusLabelPosting.Visible = True  'display to user the post is in progress and to be patient
            Me.Cursor = Cursors.WaitCursor
            Application.DoEvents()
            ' Flags are cleared first so the Posted counts checked after the loop include only
            ' rows from this run.
            ClearPostStatus()
            Dim drJH As DataSet1.dtJournalHeaderRow
            For Each drJH In frmMain.DataSet11.dtJournalHeader  'calculate postable stats
                ' A header qualifies when Value is 0 and both Debit and Credit are nonzero. Debit
                ' 500 and Credit 500 with Value 0 qualifies; a header with Credit 0 does not, even
                ' when Value is 0.
                If drJH.Value = 0 And drJH.Debit <> 0 And drJH.Credit <> 0 Then   'value here only a supeficial method
                    drJH.Postable = True  'only balanced entries are postable
                Else
                    drJH.Postable = False
                End If
                ' AcceptChanges commits the flag at once and leaves the row Unchanged, so these
                ' flags are not held as pending edits.
                drJH.AcceptChanges()
            Next
            ' Counts the rows matching Postable = True. A DBNull result is turned into 0 before
            ' the comparison.
            Dim PostableCount As Object = frmMain.DataSet11.dtJournalHeader.Compute("Count(Postable)", "Postable = True")
            If IsDBNull(PostableCount) Then PostableCount = 0
            If PostableCount = 0 Then MsgBox("PROCEDURE CANCELLED: There are no Postable Entries!", MsgBoxStyle.Exclamation, "Breeze T-Accounts") : Exit Function
            ' DefaultButton2 makes No the default, so pressing Enter cancels the post.
            If MsgBox("CONFIRMATION REQUIRED: review the Postable field in the Top Grid for Checked entries. Only Checked entries will be posted. Unchecked entries may be empty or out of balance and will not be posted. Post Now?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Breeze T-Accounts") = MsgBoxResult.No Then Exit Function
            '------------------------------------------------------------------------------------------------
            Dim PostingEntries() As DataSet1.dtJournalHeaderRow = frmMain.DataSet11.dtJournalHeader.Select("Postable = " & True)
            Dim drE As DataSet1.dtEntriesRow
            Dim drPE() As DataSet1.dtEntriesRow
            For Each drJH In PostingEntries
                ToolStripStatusLabelPosting.Text = "Posting Entry Number [" & drJH.Number & "]"
                Application.DoEvents()
                ' The next posted number is recomputed from the posted table for each entry, so
                ' the numbers run on in sequence. With Max(Number) 12, the next two entries become
                ' 13 and 14, and an empty table starts at 1. Opening balances always use 0.
                Dim newHeaderNumber As Object = frmMain.DataSet11.dtJournalHeader_Posted.Compute("Max(Number)", "")
                If IsDBNull(newHeaderNumber) Then newHeaderNumber = 0
                If mPostingOpeningAccountBalances = True Then
                    newHeaderNumber = 0
                Else
                    newHeaderNumber += 1
                End If
                Dim drFH As DataSet1.dtJournalHeader_PostedRow = frmMain.DataSet11.dtJournalHeader_Posted.NewRow
                drFH.Number = CInt(newHeaderNumber)
                ' TAccount_EntryNumber keeps the unposted entry's number next to the new posted
                ' number.
                drFH.TAccount_EntryNumber = drJH.Number
                drFH._Date = drJH._Date
                drFH.Explanation = drJH.Explanation
                frmMain.DataSet11.dtJournalHeader_Posted.Rows.Add(drFH)
                'post the entry numbers
                drPE = frmMain.DataSet11.dtEntries.Select("EntryNumber = " & drJH.Number)
                ' EntryCount includes zero lines that are not copied, because every line is
                ' flagged Posted below, so the final check compares like with like.
                EntryCount = EntryCount + drPE.Count  'accumulate the entry count of debits and credits by accounts posted
                Dim drEP As DataSet1.dtEntries_PostedRow
                For Each drE In drPE
                    ' Lines with zero debit and zero credit, such as opening-balance rows left
                    ' blank, are not copied but are still marked Posted.
                    If drE.Debit <> 0 Or drE.Credit <> 0 Then
                        drEP = frmMain.DataSet11.dtEntries_Posted.NewRow()
                        drEP.EntryNumber = CInt(newHeaderNumber)
                        drEP.AccountNumber = drE.AccountNumber
                        drEP.Debit = drE.Debit
                        drEP.Credit = drE.Credit
                        ' SortDate holds the header date as short-date text.
                        drEP.SortDate = FormatDateTime(drFH._Date, DateFormat.ShortDate)
                        frmMain.DataSet11.dtEntries_Posted.Rows.Add(drEP)
                    End If
                    drE.Posted = True
                    drE.AcceptChanges()
                Next
                drJH.Posted = True
                drJH.AcceptChanges()
            Next
            '---------------------------------------------------------------------------------
            Dim sFilter As String = "Posted = " & True
            ' Posted headers must equal the postable entries selected, and Posted lines must equal
            ' the lines visited. Because ClearPostStatus ran first, no earlier flags are counted.
            Dim HeaderCount As Object = frmMain.DataSet11.dtJournalHeader.Compute("Count(Number)", sFilter)
            Dim EntCount As Object = frmMain.DataSet11.dtEntries.Compute("Count(EntryNumber)", sFilter)
            If HeaderCount = PostingEntries.Count And EntCount = EntryCount Then AllDebitsAndCreditsPosted = True
            '----------------------------------------------------------------------------------
            If AllDebitsAndCreditsPosted = True Then
                '--------- Once posted, reset to unposted to mark open balance fresh and clear out old data and refresh reporting ---------------------
                mPostLedgerAccountOpenBalanceRefresh = False
                ' The top condense filter and the main form's condensed view are switched off
                ' before the journal tables are cleared and reloaded.
                If mnuViewFilterCondenseTop.Checked Then SwitchFilterCondenseTop() '--- unfilter taccounts
                If frmMain.mnuViewFilterCondensed.Checked Then frmMain.SwitchFilterView() '-- unfilter Posted Entries condense
                frmMain.ClearJournalEntriesOnly()
                frmMain.LoadNewJournalEntriesOnly()
                frmMain.SaveFile(False)
                MsgBox("All POSTABLE Journal Entries in the batch were successfully posted and saved to the file. ", MsgBoxStyle.Information, "Breeze T-Accounts")
                ' After an opening-balance post, the form closes itself.
                If mPostingOpeningAccountBalances Then Me.Close()
                Return True
            Else
                MsgBox("Not all Journal Entries in the batch were successfully posted and saved to the file. The unposted remaining entries may require correction such as the entry may not be balanced!", MsgBoxStyle.Critical, "Breeze T-Accounts")
                Return False
            End If
        Catch ex As Exception
            MsgBox(" Post Journal Entry Batch Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            ' Finally hides the posting label and restores the cursor on every exit path,
            ' including the early Exit Function returns.
            ToolStripStatusLabelPosting.Visible = False
            Me.Cursor = Cursors.Default
            Application.DoEvents()
        End Try
    End Function
    ''' <summary>
    ''' Resets Posted and Postable on every unposted header and Posted on every line, committing
    ''' each row with AcceptChanges.
    ''' </summary>
    Public Function ClearPostStatus()
        Try
            For Each rjh In frmMain.DataSet11.dtJournalHeader
                rjh.Posted = False
                rjh.Postable = False
                rjh.AcceptChanges()
            Next
            For Each re In frmMain.DataSet11.dtEntries
                re.Posted = False
                re.AcceptChanges()
            Next
        Catch ex As Exception
            MsgBox("Clear Postable Status Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Function

    Private Sub mnuPostToGeneralLedger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPostToGeneralLedger.Click
        ' When Debugging is set, the detail rows are listed in message boxes before posting
        ' starts.
        If Debugging Then DebugEntriesBindingSource()
        PostJournalEntryBatch()

    End Sub
    ''' <summary>
    ''' First lists each row of this form's filtered detail binding source. Then it lists each row
    ''' of the main dataset's dtEntries with a Yes/No prompt, where No stops the second list. Both
    ''' loops run 1 to Count and subtract 1 for the zero-based Item.
    ''' </summary>
    Private Sub DebugEntriesBindingSource()
        Try
            For x = 1 To Me.BindingSourceEntries.Count
                Dim rowView As System.Data.DataRowView = Me.BindingSourceEntries.Item(x - 1)
                MsgBox("This form binding source: Entry#[" & rowView("EntryNumber") & "] Account# [" & rowView("AccountNumber") & "] Debit [" & rowView("Debit") & "] Credit [" & rowView("Credit") & "]", MsgBoxStyle.OkOnly, "DEBUG")
            Next
            Dim dr As DataSet1.dtEntriesRow
            For x = 1 To frmMain.DataSet11.dtEntries.Count
                dr = frmMain.DataSet11.dtEntries.Item(x - 1)
                If MsgBox("Main form dataset Entry#[" & dr("EntryNumber") & "] Account# [" & dr("AccountNumber") & "] Debit [" & dr("Debit") & "] Credit [" & dr("Credit") & "] Continue?", MsgBoxStyle.YesNo, "DEBUG") = MsgBoxResult.No Then Exit For
            Next
        Catch ex As Exception
            MsgBox("Debug Entries Binding Source Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub

    ''' <summary>
    ''' Prepares an opening-balance entry numbered 0. After confirmation it clears the T-account
    ''' entries through frmMain and deletes any earlier posted entry 0 if the user agrees. It then
    ''' adds an unposted header 0 and one line per ledger account for data entry. It returns True
    ''' only when that placeholder entry was added; declining or failing at any step returns False.
    ''' </summary>
    Public Function PostLedgerAccountsOpeningBalance() As Boolean
        Try
            If MsgBox("This procedure will first clear all T-Account Debit and Credit entries. The T-Account Display can be Refreshed from the View menu on the main form. Proceed?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Breeze T-Accounts") = MsgBoxResult.No Then mPostLedgerAccountOpenBalanceRefresh = False : Exit Function
            '------- Clear the T-Accounts display and raw data ------------------
            If Not frmMain.ClearTAccountEntries(True) Then Exit Function
            '------------------- Now clear any previous placeholder 0 entry and header fot the Opening Balance -----------
            mPostLedgerAccountOpenBalanceRefresh = True
            ' An existing posted header numbered 0 means opening balances were posted before.
            If frmMain.DataSet11.dtJournalHeader_Posted.Compute("Count(Number)", "Number = 0") > 0 Then
                '---- There is already an existing Opening Balance for the Ledger Accounts
                If MsgBox("The Ledger Accounts Opening Balances have already been posted and cannot be edited. Changes can now only be made by posting a new Journal Entry to adjust each Ledger Account Opening Balance. The existing Ledger Accounts Opening Balance Posted Entry will be deleted first. Proceed?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.Critical, "Breeze T-Accounts") = MsgBoxResult.Yes Then
                    '- Delete the existing Opening Balance from both Account and Journal Entry dataset Posted
                    '->> Do not save the file havigthe posted entries fixed with placeholder 0 in anticipation of manually accumulating the opening balances in a new Posted Journal Entry
                    Dim dr As DataRow
                    ' Select returns an array, so removing rows from the table while looping over
                    ' it does not disturb the loop. Remove drops the rows outright, and
                    ' AcceptChanges then commits the table.
                    For Each dr In frmMain.DataSet11.dtEntries_Posted.Select("EntryNumber =  0")
                        frmMain.DataSet11.dtEntries_Posted.Rows.Remove(dr)
                    Next
                    frmMain.DataSet11.dtEntries_Posted.AcceptChanges()
                    For Each dr In frmMain.DataSet11.dtJournalHeader_Posted.Select("Number =  0")
                        frmMain.DataSet11.dtJournalHeader_Posted.Rows.Remove(dr)
                    Next
                    frmMain.DataSet11.dtJournalHeader_Posted.AcceptChanges()
                    If MsgBox("The existing Ledger Accounts Opening Balance Posted Entry has successfully been deleted but has not yet been saved. If this is all you want to do then exit and Save the file. You can now also Post a new entry for the Ledger Accounts Opening Balances by proceeding. Proceed to Post new entry?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Breeze T-Accounts") = MsgBoxResult.Yes Then
                        '-- set a placehoder with a temporary number 0 for the Opening Ledger Account Balances on the Journal Entry header used for data entry prior to posting
                        GoTo AddHeader
                    End If
                End If
                ' Reached when the user declines either prompt; the posted entry 0 may already be
                ' removed in memory at this point.
                Exit Function
            End If
' Reached by GoTo after deleting the old entry, or directly when no posted opening balance exists.
AddHeader:
            Dim dataRow As DataSet1.dtJournalHeaderRow = frmMain.DataSet11.dtJournalHeader.NewRow
            dataRow.Number = 0 'temporary placeholder for the raw data table Journal Entries on matching Entry Number to Account Number
            dataRow._Date = Now
            dataRow.Explanation = "Opening Balance"
            frmMain.DataSet11.dtJournalHeader.Rows.Add(dataRow)
            frmMain.DataSet11.dtJournalHeader.AcceptChanges()
            ' ------ now add a placeholder of an empty sample Ledger Accounts Opening 0 Debit/Credit unposted multline Journal Entry for data entry------
            For Each dr In frmMain.DataSet11.dtLedgerAccounts
                Dim dataRowE As DataSet1.dtEntriesRow = frmMain.DataSet11.dtEntries.NewRow
                dataRowE.AccountNumber = dr.Number
                dataRowE.EntryNumber = 0 'temporary placeholder for the raw data table Journal Entries on matching Entry Number to Account Number
                frmMain.DataSet11.dtEntries.Rows.Add(dataRowE)
            Next
            frmMain.DataSet11.dtEntries.AcceptChanges()
            frmMain.Calculate()  'calculates unposted entries for empty data set of zeros prior to data entry
            Return True
        Catch ex As Exception
            MsgBox("Post Ledger Accounts Opening Balance Error Caused By: " & ex.Message & ". To preserve Posted Entries integrity, close any open file without saving and then re-open!", MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Function

    ''' <summary>
    ''' The toolbar buttons below repeat menu commands, and SetControls keeps their enabled state in
    ''' step.
    ''' </summary>
    Private Sub ToolStripButtonEditHeaderGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonEditHeaderGrid.Click
        EditHeader()

    End Sub

    Private Sub ToolStripButtonEditBottomGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonEditBottomGrid.Click
        EditDetails()

    End Sub

    Private Sub ToolStripButtonFilterCondenseTopGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonFilterCondenseTopGrid.Click
        SwitchFilterCondenseTop()
    End Sub

    Private Sub ToolStripButtonPostToGL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonPostToGL.Click
        PostJournalEntryBatch()

    End Sub

    ''' <summary>
    ''' Renders the embedded journal-entry report over dtEntries for the current header's lines,
    ''' narrowed to the active T-accounts. The calculate status label is saved first and restored in
    ''' Finally, because the label is handed to RenderReport.
    ''' </summary>
    Private Sub mnuReportsJournalEntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportsJournalEntry.Click
        Dim holdstatus As String = ToolStripStatusLabelCalculate.Text
        Try
            Dim sJFilterString As String = ""
            Dim sTFilterString As String = ""
            Dim iNumber As Integer
            Dim rowView As System.Data.DataRowView = Me.BindingSource1.Current
            ' Unlike SetCurrentJENumber, this reads the current header directly and leaves
            ' JENumber and the grid filter unchanged.
            iNumber = rowView("Number")
            sTFilterString = "EntryNumber = " & iNumber
            Dim x As Integer
            For x = 1 To frmMain.ActiveTAccts.Count
                If x = 1 Then
                    sJFilterString = "AccountNumber = " & frmMain.ActiveTAccts(x)
                Else
                    sJFilterString = sJFilterString & " or AccountNumber = " & frmMain.ActiveTAccts(x)
                End If
            Next x
            ' For example, entry 5 with accounts 101 and 200 gives (EntryNumber = 5) and
            ' (AccountNumber = 101 or AccountNumber = 200). With no active T-accounts the entry
            ' alone filters.
            sTFilterString = "(" & sTFilterString & ")" & If(Len(sJFilterString) > 0, " and (" & sJFilterString & ")", "")
            Dim parms As ReportSettings
            parms.ReportHeaderLine = "Breeze T-Accounts"
            parms.ReportDateLine = FormatDateTime(Now, DateFormat.LongDate)
            parms.SourceForm = Me
            parms.SourceDataset = frmMain.DataSet11
            parms.SourceDataTable = frmMain.DataSet11.Tables("dtEntries")
            parms.ReportDataSourceName = "DataSetEntries"
            parms.ReportFilter = sTFilterString
            parms.ReportSort = "EntryNumber, AccountNumber"
            parms.ReportEmbeddedRdlc = "TAcctAnalyzer.TAccountsJournalEntry.rdlc"
            parms.StatusLabel = ToolStripStatusLabelCalculate
            parms.ProgressBar = ToolStripProgressBar1
            RenderReport(parms)
        Catch ex As Exception
            MsgBox("Run T-Accounts Display Report Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            ToolStripStatusLabelCalculate.Text = holdstatus
        End Try
    End Sub

    Private Sub mnuHelpTopic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpTopic.Click
        ShowHelpTopic(Me, "GeneralJournalEntries.html")
    End Sub

    ''' <summary>
    ''' The toolbar button and the menu item open the same help page.
    ''' </summary>
    Private Sub ToolStripButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonHelp.Click
        ShowHelpTopic(Me, "GeneralJournalEntries.html")
    End Sub
End Class
