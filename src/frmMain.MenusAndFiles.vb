' Handles the main form's menu commands, grid edit events and file handling for the T-account and
' journal data held in DataSet11. Grid edits and file opens call Calculate only when
' ReadyToCalculate is True and the auto-calculate menu item is checked; otherwise recalculation
' waits for the Recalculate command. The view toggles keep each menu item's check mark in step
' with the state it controls, and most actions end with SetControls so the menus reflect the new
' state. Save, Open, New and Close share OpenFilePath and FileIsOpen: Open and Save set them,
' Close clears them, and Save asks for a path only when none is held or Save As forces it.
' Clearing routes through ClearAllAndReset, which reloads data and puts the view options back to
' their defaults.
Imports System.IO
Partial Public Class frmMain

    ''' <summary>
    ''' The grids numbered 2 to 9 all have this same CellValueChanged handler. An edit calls
    ''' CalculateAfterEdit with Calculate and cDataGrids only when ReadyToCalculate is True and the
    ''' auto-calculate menu item is checked. With auto-calculate off, edits build up until Tools
    ''' Recalculate is used. Any exception is shown in a message naming the grid rather than
    ''' escaping the event.
    ''' </summary>
    Private Sub DataGridViewAcct2_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewAcct2.CellValueChanged
        Try
            If ReadyToCalculate = True Then
                If mnuToolsAutoCalculate.Checked = True Then
                    CalculateAfterEdit(AddressOf Calculate, cDataGrids)
                End If
            End If
        Catch ex As Exception
            MsgBox("Data Grid 2 Calculate Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub
    ''' <summary>
    ''' Same gating and error handling as grid 2; only the grid number in the message differs.
    ''' </summary>
    Private Sub DataGridViewAcct3_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewAcct3.CellValueChanged
        Try
            If ReadyToCalculate = True Then
                If mnuToolsAutoCalculate.Checked = True Then
                    CalculateAfterEdit(AddressOf Calculate, cDataGrids)
                End If
            End If
        Catch ex As Exception
            MsgBox("Data Grid 3 Calculate Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub
    Private Sub DataGridViewAcct4_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewAcct4.CellValueChanged
        Try
            If ReadyToCalculate = True Then
                If mnuToolsAutoCalculate.Checked = True Then
                    CalculateAfterEdit(AddressOf Calculate, cDataGrids)
                End If
            End If
        Catch ex As Exception
            MsgBox("Data Grid 4 Calculate Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub
    Private Sub DataGridViewAcct5_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewAcct5.CellValueChanged
        Try
            If ReadyToCalculate = True Then
                If mnuToolsAutoCalculate.Checked = True Then
                    CalculateAfterEdit(AddressOf Calculate, cDataGrids)
                End If
            End If
        Catch ex As Exception
            MsgBox("Data Grid 5 Calculate Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub
    Private Sub DataGridViewAcct6_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewAcct6.CellValueChanged
        Try
            If ReadyToCalculate = True Then
                If mnuToolsAutoCalculate.Checked = True Then
                    CalculateAfterEdit(AddressOf Calculate, cDataGrids)
                End If
            End If
        Catch ex As Exception
            MsgBox("Data Grid 6 Calculate Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub
    Private Sub DataGridViewAcct7_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewAcct7.CellValueChanged
        Try
            If ReadyToCalculate = True Then
                If mnuToolsAutoCalculate.Checked = True Then
                    CalculateAfterEdit(AddressOf Calculate, cDataGrids)
                End If
            End If
        Catch ex As Exception
            MsgBox("Data Grid 7 Calculate Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub
    Private Sub DataGridViewAcct8_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewAcct8.CellValueChanged
        Try
            If ReadyToCalculate = True Then
                If mnuToolsAutoCalculate.Checked = True Then
                    CalculateAfterEdit(AddressOf Calculate, cDataGrids)
                End If
            End If
        Catch ex As Exception
            MsgBox("Data Grid 8 Calculate Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub
    Private Sub DataGridViewAcct9_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewAcct9.CellValueChanged
        Try
            If ReadyToCalculate = True Then
                If mnuToolsAutoCalculate.Checked = True Then
                    CalculateAfterEdit(AddressOf Calculate, cDataGrids)
                End If
            End If
        Catch ex As Exception
            MsgBox("Data Grid 9 Calculate Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub

    ''' <summary>
    ''' Recalculates on demand, whatever the auto-calculate setting or ReadyToCalculate is. This is
    ''' the path used when auto-calculate is unchecked, because that is the only time this menu item
    ''' is enabled.
    ''' </summary>
    Private Sub mnuToolsRecalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuToolsRecalculate.Click
        Calculate()
    End Sub

    Private Sub TxtAcct1_Name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtAcct1_Name.TextChanged

    End Sub

    Private Sub mnuViewAnalytical_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewAnalytical.Click
        SwitchAnalyticalStateView()
    End Sub

    ''' <summary>
    ''' Flips the Analytical menu check, then lets SetAnalyticalState apply whatever the check now
    ''' says, so the check mark alone decides the mode. SetControls runs in Finally, so the menus
    ''' are refreshed even when applying the state fails.
    ''' </summary>
    Private Sub SwitchAnalyticalStateView()
        Try
            If mnuViewAnalytical.Checked = True Then
                mnuViewAnalytical.Checked = False
            Else
                mnuViewAnalytical.Checked = True
            End If
            SetAnalyticalState()
        Catch ex As Exception
            MsgBox("Switch Analytical State Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            SetControls()
        End Try
    End Sub
    ''' <summary>
    ''' Toggles the accounting equation panel (SplitContainer1.Panel2) together with its menu check
    ''' so the two never disagree. Application.DoEvents in Finally lets the form repaint the split
    ''' layout before control returns.
    ''' </summary>
    Private Sub SwitchAccountingEquationView()
        Try
            If mnuViewShowAccountingEquation.Checked = True Then
                mnuViewShowAccountingEquation.Checked = False
                SplitContainer1.Panel2.Visible = False
            Else
                mnuViewShowAccountingEquation.Checked = True
                SplitContainer1.Panel2.Visible = True
            End If
        Catch ex As Exception
            MsgBox("Switch Analytical State Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            SetControls()
            Application.DoEvents()
        End Try
    End Sub
    ''' <summary>
    ''' The menu check and the argument passed to SetFilterCondense are always set to the same
    ''' value. After a call, the check therefore tells which filter mode is active. It is public so
    ''' other code can flip the condensed filter too.
    ''' </summary>
    Public Sub SwitchFilterView()
        Try
            If mnuViewFilterCondensed.Checked = True Then
                mnuViewFilterCondensed.Checked = False
                SetFilterCondense(False)
            Else
                mnuViewFilterCondensed.Checked = True
                SetFilterCondense(True)
            End If
        Catch ex As Exception
            MsgBox("Switch Filter Condensed Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            SetControls()
        End Try
    End Sub

    Private Sub mnuViewShowAccountingEquation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewShowAccountingEquation.Click
        SwitchAccountingEquationView()
    End Sub

    ''' <summary>
    ''' Auto-calculate and the Recalculate menu item are kept mutually exclusive. Turning auto off
    ''' enables Recalculate, and turning it on disables it, since edits then recalculate by
    ''' themselves.
    ''' </summary>
    Private Sub mnuToolsAutoCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuToolsAutoCalculate.Click
        If mnuToolsAutoCalculate.Checked = True Then
            mnuToolsAutoCalculate.Checked = False
            mnuToolsRecalculate.Enabled = True
        Else
            mnuToolsAutoCalculate.Checked = True
            mnuToolsRecalculate.Enabled = False
        End If
        SetControls()
    End Sub

    ''' <summary>
    ''' Replaces the grid's default error dialog for values that fail to parse or commit. The user
    ''' is told, then CancelEdit puts the cell back to its value before the edit. The empty Catch
    ''' stops an exception from CancelEdit from reaching the grid's event code. All nine grids use
    ''' this same pattern.
    ''' </summary>
    Private Sub DataGridViewAcct1_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridViewAcct1.DataError
        Try
            MsgBox("Account 1 Data Grid Edit Error. The current edit will be cancelled!", MsgBoxStyle.Critical, "Breeze T-Accounts")
            DataGridViewAcct1.CancelEdit()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub DataGridViewAcct2_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridViewAcct2.DataError
        Try
            MsgBox("Account 2 Data Grid Edit Error. The current edit will be cancelled!", MsgBoxStyle.Critical, "Breeze T-Accounts")
            DataGridViewAcct2.CancelEdit()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub DataGridViewAcct3_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridViewAcct3.DataError
        Try
            MsgBox("Account 3 Data Grid Edit Error. The current edit will be cancelled!", MsgBoxStyle.Critical, "Breeze T-Accounts")
            DataGridViewAcct3.CancelEdit()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub DataGridViewAcct4_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridViewAcct4.DataError
        Try
            MsgBox("Account 4 Data Grid Edit Error. The current edit will be cancelled!", MsgBoxStyle.Critical, "Breeze T-Accounts")
            DataGridViewAcct4.CancelEdit()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub DataGridViewAcct5_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridViewAcct5.DataError
        Try
            MsgBox("Account 5 Data Grid Edit Error. The current edit will be cancelled!", MsgBoxStyle.Critical, "Breeze T-Accounts")
            DataGridViewAcct5.CancelEdit()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub DataGridViewAcct6_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridViewAcct6.DataError
        Try
            MsgBox("Account 6 Data Grid Edit Error. The current edit will be cancelled!", MsgBoxStyle.Critical, "Breeze T-Accounts")
            DataGridViewAcct6.CancelEdit()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub DataGridViewAcct7_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridViewAcct7.DataError
        Try
            MsgBox("Account 7 Data Grid Edit Error. The current edit will be cancelled!", MsgBoxStyle.Critical, "Breeze T-Accounts")
            DataGridViewAcct7.CancelEdit()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub DataGridViewAcct8_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridViewAcct8.DataError
        Try
            MsgBox("Account 8 Data Grid Edit Error. The current edit will be cancelled!", MsgBoxStyle.Critical, "Breeze T-Accounts")
            DataGridViewAcct8.CancelEdit()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub DataGridViewAcct9_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridViewAcct9.DataError
        Try
            MsgBox("Account 9 Data Grid Edit Error. The current edit will be cancelled!", MsgBoxStyle.Critical, "Breeze T-Accounts")
            DataGridViewAcct9.CancelEdit()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub mnuViewFilterCondensed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewFilterCondensed.Click
        SwitchFilterView()
    End Sub

    ''' <summary>
    ''' Wipes and reloads all data through LoadNewData, then returns the views to their defaults.
    ''' WithPrompt asks the user first, and SetTaccountsDisplay also resets the active T-account
    ''' display and the entry filters. The two bypass flags are passed on to LoadNewData unchanged.
    ''' Callers that pass no prompt, such as New and Close, run it unconditionally.
    ''' </summary>
    Public Sub ClearAllAndReset(Optional ByVal WithPrompt As Boolean = False, Optional ByVal SetTaccountsDisplay As Boolean = False, Optional ByVal ByPassPostedEntries As Boolean = False, Optional ByVal BypassLedgerAccounts As Boolean = False)
        Try
            Dim DoIt As Boolean
            If WithPrompt = True Then
                Dim PromptLine As String
                'Safety check for caller as this will wipe out all journal entries - not just taccount entries - check for file open and then prompt will be different
                If FileIsOpen = True Then
                    ' With a file open, any posted bookkeeping headers or entry lines block the
                    ' reset outright, before any prompt, because clearing them and then saving
                    ' would overwrite them in the file. The Finally still runs SetControls on this
                    ' early exit.
                    If DataSet11.dtJournalHeader_Posted.Count > 0 Or DataSet11.dtEntries_Posted.Count > 0 Then
                        MsgBox("WARNING: There is an open file with Posted Entries for Bookkeeping. " & _
                               "The Clear All and Reset procedure clears all data including the Posted Entries which would result in a loss " & _
                               "of data if the file was then saved. Therefore this procedure call is being cancelled. Close the file instead.", MsgBoxStyle.Critical, "Breeze T-Accounts")
                        Exit Sub
                    End If

                    PromptLine = "The Clear All and Reset procedure will clear all data and reset variables. There is a file open so saving to the file after the Clear will also clear the file contents. This can result in a permanent loss of data. Close the open file first to prevent accidental loss of data. Proceed?"
                Else
                    PromptLine = "The Clear All and Reset procedure will clear all data and reset variables. Proceed?"
                End If
                ' DefaultButton2 makes No the default answer, so pressing Enter does not clear the
                ' data. Answering No leaves by Exit Sub, which also skips the view resets below.
                If MsgBox(PromptLine, MsgBoxStyle.Critical Or MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "Breeze T-Accounts") = MsgBoxResult.Yes Then
                    DoIt = True
                Else
                    Exit Sub
                End If
            Else
                DoIt = True
            End If

            ' DoIt can only be True here, because every path that would leave it False has already
            ' exited.
            If DoIt = True Then
                LoadNewData(ByPassPostedEntries, BypassLedgerAccounts)

                ' Done only on request; Tools Clear, New and Close all ask for it.
                If SetTaccountsDisplay = True Then
                    SetActiveTAccountsDisplay(False)
                    SetEntriesDataViewFilters()
                End If
            End If

            'Analytical State Not available in reset
            mnuViewAnalytical.Checked = False
            ' The view resets below run after every confirmed or unprompted reset. Each reset
            ' leaves analytical mode off, the condensed filter off and auto-calculate on.
            SetAnalyticalState()

            mnuViewShowAccountingEquation.Checked = False
            ' The check is cleared first and then toggled, so SwitchAccountingEquationView always
            ' ends with the menu checked and Panel2 visible. A reset therefore always shows the
            ' accounting equation panel.
            SwitchAccountingEquationView()

            mnuViewFilterCondensed.Checked = False
            SetFilterCondense(False)
            ' Auto-calculate is forced on and Calculate runs once, so the totals match the freshly
            ' loaded data.
            mnuToolsAutoCalculate.Checked = True
            Calculate()
        Catch ex As Exception
            MsgBox("Clear All and Reset Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            SetControls()
        End Try
    End Sub

    ''' <summary>
    ''' Clears only the working journal tables, dtEntries and dtJournalHeader; the posted tables are
    ''' not touched here. Returns True on success and False if a Clear throws, in which case
    ''' ClearTAccountEntries skips its reload.
    ''' </summary>
    Public Function ClearJournalEntriesOnly() As Boolean
        Try
            DataSet11.dtEntries.Clear()
            DataSet11.dtJournalHeader.Clear()
            ClearJournalEntriesOnly = True
        Catch ex As Exception
            MsgBox("Clear Journal Entries Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            SetControls()
        End Try
    End Function

    ''' <summary>
    ''' Asks for confirmation itself, so callers need not prompt. After clearing, a condensed filter
    ''' is switched back so the filter ends uncondensed. Unless ByPassReload is set, fresh journal
    ''' entries are then loaded and totals recalculated. Returns True once the user has answered Yes
    ''' and no exception escaped; it returns False on No or on an exception.
    ''' </summary>
    Public Function ClearTAccountEntries(Optional ByVal ByPassReload As Boolean = False) As Boolean
        Try
            If MsgBox("All T-Account Entries will be cleared. Proceed?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, _
                      "Breeze T-Accounts") = MsgBoxResult.Yes Then
                If ClearJournalEntriesOnly() = True Then
                    If mnuViewFilterCondensed.Checked = True Then
                        SwitchFilterView()
                    End If
                    If ByPassReload = False Then
                        LoadNewJournalEntriesOnly()
                        Calculate()
                    End If
                End If
                ClearTAccountEntries = True
            End If
        Catch ex As Exception
            MsgBox("Clear T-Account Entries Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            SetControls()
        End Try
    End Function

    Private Sub mnuToolsClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuToolsClear.Click
        ' Tools Clear always prompts and resets the T-account display. It bypasses neither posted
        ' entries nor ledger accounts when reloading.
        ClearAllAndReset(True, True, False, False)
    End Sub

    ''' <summary>
    ''' Returns True only after WriteXml completes. With ForceDialog (Save As), the dialog always
    ''' appears and the chosen path replaces OpenFilePath. Otherwise the held path is reused
    ''' silently, and the dialog appears only when no path is held. Cancelling a dialog or failing
    ''' CheckRegistration returns False without writing anything.
    ''' </summary>
    Public Function SaveFile(Optional ByVal ForceDialog As Boolean = False) As Boolean
        Try
            If CheckRegistration() = True Then
                If ForceDialog = True Then
                    If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                        OpenFilePath = SaveFileDialog1.FileName
                    Else
                        Exit Function
                    End If
                Else
                    If Len(OpenFilePath) > 0 Then
                        ' Only the name part is put into the dialog, so a later Save As opens with
                        ' the current file name filled in. The write itself still uses the full
                        ' OpenFilePath.
                        SaveFileDialog1.FileName = GetFileName(OpenFilePath)
                    Else
                        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                            OpenFilePath = SaveFileDialog1.FileName
                        Else
                            Exit Function
                        End If
                    End If
                End If
                ' frmProcessing is shown and DoEvents is pumped so the wait form paints before
                ' WriteXml blocks the UI thread.
                Me.Cursor = Cursors.WaitCursor
                ToolStripStatusLabel1.Text = "Saving data to file ..."
                frmProcessing.lblProcessing.Text = "Saving data to file ..."
                frmProcessing.Show()
                Application.DoEvents()
                ' WriteSchema stores the table layout along with the data, and OpenFile depends on
                ' it when it reads with ReadSchema. Setting FileIsOpen afterwards also marks a
                ' file as open when the data began unsaved, as after New.
                DataSet11.WriteXml(OpenFilePath, XmlWriteMode.WriteSchema)
                FileIsOpen = True
                SaveFile = True
            End If
        Catch ex As Exception
            MsgBox("Save File Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            ' On every exit this Finally refreshes the controls, closes the processing form and
            ' restores the cursor and status text. That includes cancelled dialogs and failed
            ' registration checks, where the processing form was never shown.
            SetControls()
            frmProcessing.Close()
            Me.Cursor = Cursors.Default
            ToolStripStatusLabel1.Text = "Ready"
            Application.DoEvents()
        End Try
    End Function
    ''' <summary>
    ''' Nothing changes unless registration passes and the user picks a file. The dataset is emptied
    ''' before reading, so if ReadXml throws, the previous data is not restored and the error is
    ''' only reported.
    ''' </summary>
    Private Function OpenFile() As Boolean
        Try
            If CheckRegistration() = True Then
                If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    Me.Cursor = Cursors.WaitCursor
                    ToolStripStatusLabel1.Text = "Opening file ..."
                    Application.DoEvents()
                    DataSet11.Clear()
                    ' ReadSchema takes the table definitions from the file, matching what SaveFile
                    ' writes with WriteSchema.
                    DataSet11.ReadXml(OpenFileDialog1.FileName, XmlReadMode.ReadSchema)
                    ' The path is taken only once ReadXml has succeeded, so later Saves go back to
                    ' the file that was opened, and never over a file that could not be read.
                    OpenFilePath = OpenFileDialog1.FileName
                    FileIsOpen = True
                    ' The T-account display is rebuilt for the loaded data. Totals are then
                    ' recalculated only under the same conditions as a grid edit, so with
                    ' auto-calculate off the user must use Recalculate.
                    SetActiveTAccountsDisplay(True)
                    If ReadyToCalculate = True Then
                        If mnuToolsAutoCalculate.Checked = True Then
                            Calculate()
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox("Open File Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            SetControls()
            Me.Cursor = Cursors.Default
            ToolStripStatusLabel1.Text = "Ready"
            Application.DoEvents()
        End Try
    End Function
    ''' <summary>
    ''' Requires registration and confirmation, then clears everything without a second prompt. It
    ''' goes straight to SaveFile so the new, empty data gets a file location at once. Cancelling
    ''' that dialog leaves the data cleared and OpenFilePath empty.
    ''' </summary>
    Private Function NewFile()
        Try
            If CheckRegistration() = True Then
                If MsgBox("The New File procedure will Clear all data and Reset to allow new data and " & _
                          "will then prompt for a new file location. To save existing data without clearing and " & _
                          "resetting go directly to the Save procedure! Proceed with New File procedure?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, _
                          "Breeze T-Accounts") = MsgBoxResult.Yes Then
                    ClearAllAndReset(False, True, False, False)
                    ' SaveFile(False) shows the dialog only when OpenFilePath is empty, so the path
                    ' is reset for it to ask for the new file's location.
                    OpenFilePath = ""
                    SaveFile(False)
                End If
            End If
        Catch ex As Exception
            MsgBox("New File Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            SetControls()
        End Try
    End Function
    ''' <summary>
    ''' When a file is open, the user may save first; answering No discards unsaved changes. Without
    ''' an open file, the reset runs with no prompt at all. Clearing the path and FileIsOpen at the
    ''' end makes the next Save ask for a location.
    ''' </summary>
    Private Function CloseFile()
        Try
            If FileIsOpen = True Then
                If MsgBox("Closing the open file will clear and reset data. Do you wish to save the current data first?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Breeze T-Accounts") = MsgBoxResult.Yes Then
                    ' A save that fails or is skipped leaves the file open with its data.
                    If SaveFile(False) = False Then Exit Function
                End If
            End If
            ClearAllAndReset(False, True, False, False)
            OpenFilePath = ""
            FileIsOpen = False
        Catch ex As Exception
            MsgBox("Close File Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            SetControls()
        End Try
    End Function

    Private Sub mnuFileOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileOpen.Click
        OpenFile()
    End Sub

    Private Sub mnuFileNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileNew.Click
        NewFile()
    End Sub

    ''' <summary>
    ''' Plain Save reuses the held path, while Save As below passes True to force the dialog.
    ''' </summary>
    Private Sub mnuFileSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileSave.Click
        SaveFile()
    End Sub

    Private Sub mnuFileClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileClose.Click
        CloseFile()
    End Sub

    Private Sub mnuFileSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileSaveAs.Click
        SaveFile(True)
    End Sub
    
    ''' <summary>
    ''' Path.GetFileName can throw on a path containing characters it rejects. In that case the
    ''' whole path is returned instead, so saving still goes ahead.
    ''' </summary>
    Private Function GetFileName(FilePath As String) As String
        Try
            GetFileName = Path.GetFileName(FilePath)
        Catch ex As Exception
            GetFileName = FilePath
        End Try
    End Function

    ''' <summary>
    ''' Prints the entries of the currently active T-accounts through RenderReport. It filters
    ''' dtEntries by account number and sorts by account, then by entry.
    ''' </summary>
    Private Sub mnuReportsTAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReportsTAccount.Click
        Try
            'ReportFilter for all accounts - use collection of account numbers to build this report filter = AccountNumber = 1010 or ...
            Dim i As Integer
            Dim ReportFilter As String
            ReportFilter = ""
            ' ActiveTAccts is read from index 1 up to Count. A single account 1010 gives
            ' "AccountNumber = 1010", and each further account is appended with " or ". An empty
            ' list leaves the filter empty, which the condensed branch below allows for.
            For i = 1 To ActiveTAccts.Count
                If i = 1 Then
                    ReportFilter = "AccountNumber = " & ActiveTAccts(i)
                Else
                    ReportFilter = ReportFilter & " or AccountNumber = " & ActiveTAccts(i)
                End If
            Next
            If mnuViewFilterCondensed.Checked = True Then
                ' The condensed view keeps only rows that carry an amount. Example:
                ' "(AccountNumber = 1010 or AccountNumber = 2010) and (Debit <> 0 OR Credit <> 0
                ' )". With no active T-accounts only the amount clause is left.
                ReportFilter = If(Len(ReportFilter) > 0, "(" & ReportFilter & ") and ", "") & "(Debit <> 0 OR Credit <> 0 )"
            End If
            'END ReportFilter

            Dim ReportSettings As modGlobal.ReportSettings
            ' The report reads the working dtEntries table, not the posted one, under the data
            ' source name DataSetEntries, with the embedded TAccounts layout. The status label and
            ' progress bar let rendering show its progress on this form.
            With ReportSettings
                .ReportHeaderLine = "Breeze T-Accounts"
                .ReportDateLine = FormatDateTime(Now, DateFormat.LongDate)
                .SourceForm = Me
                .SourceDataset = Me.DataSet11
                'Notice Change to the tabletoprint name of entries!!!
                .SourceDataTable = Me.DataSet11.Tables("dtEntries")
                .ReportDataSourceName = "DataSetEntries"
                .ReportFilter = ReportFilter
                .ReportSort = "AccountNumber, EntryNumber"
                .ReportEmbeddedRdlc = "TAcctAnalyzer.TAccounts.rdlc"
                .StatusLabel = ToolStripStatusLabel1
                .ProgressBar = ToolStripProgressBar1
            End With

            RenderReport(ReportSettings)
        Catch ex As Exception
            MsgBox("Run T-Accounts Display Report Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub

    Private Sub RefreshTAccountsDisplayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshTAccountsDisplayToolStripMenuItem.Click
        RefreshTAccountDisplay()
    End Sub

    ''' <summary>
    ''' Opens the posted-entries form modally, bound to dtEntries_Posted of this same dataset, so
    ''' changes made through that binding go into DataSet11 and are written by the next Save. It is
    ''' refused when registration fails or no file is open.
    ''' </summary>
    Private Sub BookkeepingPostedJournalEntries()
        Try
            If CheckRegistration() = False Then
                Exit Sub
            End If

            If FileIsOpen = False Then
                MsgBox("Bookkeeping with Posted General Journal Entries can only be done in a open file. There is no file open!", MsgBoxStyle.Critical, "Breeze T-Accounts")
                Exit Sub
            End If
            Dim frmBK As New frmPostedJournalEntries
            frmBK.BindingSource1.DataSource = DataSet11.dtEntries_Posted
            frmBK.ShowDialog()
            ' A form shown with ShowDialog is hidden, not disposed, when it closes, so it is
            ' disposed here explicitly.
            frmBK.Dispose()
        Catch ex As Exception
            MsgBox("Open Bookeeping - Posted Gnereal Journal Entries Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub

    Private Sub mnuBookkeepingPostedJournalEntries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBookkeepingPostedJournalEntries.Click
        BookkeepingPostedJournalEntries()
    End Sub

End Class
