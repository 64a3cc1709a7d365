' Computes and displays the T-account figures from DataSet11 and the calculation runs after grid
' edits. Calculate first commits pending changes in the tables. It then foots debits and credits
' for up to nine active T-accounts through FootLedgerAccount and puts each balance on its debit or
' credit side. Next it sums dtAccountTypes by type for the accounting equation, and finally totals
' the journal header and entries. A progress bar and status label report each stage. When a cell
' of the first account grid changes and auto-calculate is on, the edit handler defers Calculate
' through CalculateAfterEdit, which restores each grid's current cell once the calculation has
' reset the rows.
Partial Public Class frmMain

    ''' <summary>
    ''' Runs the calculation once the grid has finished the edit that raised CellValueChanged. Under
    ''' Mono, Calculate's AcceptChanges resets the grids' rows, which ends a running edit again and
    ''' raises CellValueChanged once more; the reset also moves each grid's current cell, so the cell
    ''' the user went to is made current again.
    ''' </summary>
    Public Sub CalculateAfterEdit(ByVal calculation As MethodInvoker, ByVal grids As IEnumerable)
        ' BeginInvoke returns at once and queues the lambda on the UI thread, so the handler that
        ' called this finishes before the grids are touched.
        BeginInvoke(New MethodInvoker(Sub()
                                          ' Each grid's current cell address is saved before
                                          ' calculation() rebuilds the rows; an address of (-1,-1)
                                          ' means the grid had no current cell. Cast fails if
                                          ' grids holds anything other than DataGridView, and
                                          ' ToDictionary fails if the same grid is listed twice.
                                          Dim cells = grids.Cast(Of DataGridView).ToDictionary(Function(g) g, Function(g) g.CurrentCellAddress)
                                          calculation()
                                          For Each cell In cells
                                              ' Only a saved row that still exists is made current
                                              ' again. For example, if a grid had row 5 current
                                              ' but shows 3 rows after the reset, its current cell
                                              ' is left as the reset put it.
                                              If cell.Value.Y >= 0 AndAlso cell.Value.Y < cell.Key.RowCount Then cell.Key.CurrentCell = cell.Key(cell.Value.X, cell.Value.Y)
                                          Next
                                      End Sub))
    End Sub

    ''' <summary>
    ''' Every output field is rewritten on each call, and the progress bar climbs from 0 to 100 as
    ''' the stages finish.
    ''' </summary>
    Public Sub Calculate()
        Try
            ToolStripStatusLabel1.Text = "Calculating ..."
            ToolStripProgressBar1.Visible = True
            Cursor = Cursors.WaitCursor
            ' DoEvents lets the status text, progress bar and wait cursor paint before the work
            ' begins.
            Application.DoEvents()

            ' Accepting changes table by table and then for the whole set commits all pending
            ' edits before Compute reads the data; this is the step that resets the grids' rows
            ' and is why CalculateAfterEdit restores current cells.
            DataSet11.dtAccountTypes.AcceptChanges()
            DataSet11.dtLedgerAccounts.AcceptChanges()
            DataSet11.dtEntries.AcceptChanges()
            DataSet11.dtJournalHeader.AcceptChanges()
            DataSet11.AcceptChanges()

            ToolStripProgressBar1.Value = 0
            Application.DoEvents()

            Dim acctNumber As Integer
            Dim pos As Integer = 1
            ' ActiveTAccts positions start at 1. When fewer than pos accounts are active, account
            ' number 0 is footed instead, which gives 0.00 unless entries carry AccountNumber 0.
            If ActiveTAccts.Count >= pos Then acctNumber = ActiveTAccts.Item(pos) Else acctNumber = 0

            Dim footDr1 As Double = FootLedgerAccount(acctNumber, False)
            Dim footCr1 As Double = FootLedgerAccount(acctNumber, True)
            TxtAcct1_FootDr.Text = FormatNumber(footDr1, 2)
            TxtAcct1_FootCR.Text = FormatNumber(footCr1, 2)
            ' Balance equals debits minus credits and is shown on one side only. With Dr 500 and
            ' Cr 200, 300.00 goes in BalanceDr and 0.00 in BalanceCr. With Dr 100 and Cr 250, -150
            ' becomes 150.00 in BalanceCr. A zero balance goes on the debit side.
            Dim bal As Double = footDr1 - footCr1
            If bal >= 0 Then
                TxtAcct1_BalanceDr.Text = FormatNumber(bal, 2)
                TxtAcct1_BalanceCr.Text = FormatNumber(0, 2)
            Else
                TxtAcct1_BalanceDr.Text = FormatNumber(0, 2)
                TxtAcct1_BalanceCr.Text = FormatNumber(bal * -1, 2)
            End If
            ToolStripProgressBar1.Value = 10
            Application.DoEvents()

            ' Positions 2 through 9 repeat the position-1 steps, each writing to its own set of
            ' text boxes; the progress value is raised after each account.
            pos = 2
            If ActiveTAccts.Count >= pos Then acctNumber = ActiveTAccts.Item(pos) Else acctNumber = 0
            Dim footDr2 As Double = FootLedgerAccount(acctNumber, False)
            Dim footCr2 As Double = FootLedgerAccount(acctNumber, True)
            TxtAcct2_FootDr.Text = FormatNumber(footDr2, 2)
            TxtAcct2_FootCR.Text = FormatNumber(footCr2, 2)
            Dim bal2 As Double = footDr2 - footCr2
            If bal2 >= 0 Then
                TxtAcct2_BalanceDr.Text = FormatNumber(bal2, 2)
                TxtAcct2_BalanceCr.Text = FormatNumber(0, 2)
            Else
                TxtAcct2_BalanceDr.Text = FormatNumber(0, 2)
                TxtAcct2_BalanceCr.Text = FormatNumber(bal2 * -1, 2)
            End If
            ToolStripProgressBar1.Value = 15
            Application.DoEvents()

            pos = 3
            If ActiveTAccts.Count >= pos Then acctNumber = ActiveTAccts.Item(pos) Else acctNumber = 0
            Dim footDr3 As Double = FootLedgerAccount(acctNumber, False)
            Dim footCr3 As Double = FootLedgerAccount(acctNumber, True)
            TxtAcct3_FootDr.Text = FormatNumber(footDr3, 2)
            TxtAcct3_FootCR.Text = FormatNumber(footCr3, 2)
            Dim bal3 As Double = footDr3 - footCr3
            If bal3 >= 0 Then
                TxtAcct3_BalanceDr.Text = FormatNumber(bal3, 2)
                TxtAcct3_BalanceCr.Text = FormatNumber(0, 2)
            Else
                TxtAcct3_BalanceDr.Text = FormatNumber(0, 2)
                TxtAcct3_BalanceCr.Text = FormatNumber(bal3 * -1, 2)
            End If
            ToolStripProgressBar1.Value = 20
            Application.DoEvents()

            pos = 4
            If ActiveTAccts.Count >= pos Then acctNumber = ActiveTAccts.Item(pos) Else acctNumber = 0
            Dim footDr4 As Double = FootLedgerAccount(acctNumber, False)
            Dim footCr4 As Double = FootLedgerAccount(acctNumber, True)
            TxtAcct4_FootDr.Text = FormatNumber(footDr4, 2)
            TxtAcct4_FootCR.Text = FormatNumber(footCr4, 2)
            Dim bal4 As Double = footDr4 - footCr4
            If bal4 >= 0 Then
                TxtAcct4_BalanceDr.Text = FormatNumber(bal4, 2)
                TxtAcct4_BalanceCr.Text = FormatNumber(0, 2)
            Else
                TxtAcct4_BalanceDr.Text = FormatNumber(0, 2)
                TxtAcct4_BalanceCr.Text = FormatNumber(bal4 * -1, 2)
            End If
            ToolStripProgressBar1.Value = 25
            Application.DoEvents()

            pos = 5
            If ActiveTAccts.Count >= pos Then acctNumber = ActiveTAccts.Item(pos) Else acctNumber = 0
            Dim footDr5 As Double = FootLedgerAccount(acctNumber, False)
            Dim footCr5 As Double = FootLedgerAccount(acctNumber, True)
            TxtAcct5_FootDr.Text = FormatNumber(footDr5, 2)
            TxtAcct5_FootCR.Text = FormatNumber(footCr5, 2)
            Dim bal5 As Double = footDr5 - footCr5
            If bal5 >= 0 Then
                TxtAcct5_BalanceDr.Text = FormatNumber(bal5, 2)
                TxtAcct5_BalanceCr.Text = FormatNumber(0, 2)
            Else
                TxtAcct5_BalanceDr.Text = FormatNumber(0, 2)
                TxtAcct5_BalanceCr.Text = FormatNumber(bal5 * -1, 2)
            End If
            ToolStripProgressBar1.Value = 30
            Application.DoEvents()

            pos = 6
            If ActiveTAccts.Count >= pos Then acctNumber = ActiveTAccts.Item(pos) Else acctNumber = 0
            Dim footDr6 As Double = FootLedgerAccount(acctNumber, False)
            Dim footCr6 As Double = FootLedgerAccount(acctNumber, True)
            TxtAcct6_FootDr.Text = FormatNumber(footDr6, 2)
            TxtAcct6_FootCR.Text = FormatNumber(footCr6, 2)
            Dim bal6 As Double = footDr6 - footCr6
            If bal6 >= 0 Then
                TxtAcct6_BalanceDr.Text = FormatNumber(bal6, 2)
                TxtAcct6_BalanceCr.Text = FormatNumber(0, 2)
            Else
                TxtAcct6_BalanceDr.Text = FormatNumber(0, 2)
                TxtAcct6_BalanceCr.Text = FormatNumber(bal6 * -1, 2)
            End If
            ToolStripProgressBar1.Value = 35
            Application.DoEvents()

            pos = 7
            If ActiveTAccts.Count >= pos Then acctNumber = ActiveTAccts.Item(pos) Else acctNumber = 0
            Dim footDr7 As Double = FootLedgerAccount(acctNumber, False)
            Dim footCr7 As Double = FootLedgerAccount(acctNumber, True)
            TxtAcct7_FootDr.Text = FormatNumber(footDr7, 2)
            TxtAcct7_FootCR.Text = FormatNumber(footCr7, 2)
            Dim bal7 As Double = footDr7 - footCr7
            If bal7 >= 0 Then
                TxtAcct7_BalanceDr.Text = FormatNumber(bal7, 2)
                TxtAcct7_BalanceCr.Text = FormatNumber(0, 2)
            Else
                TxtAcct7_BalanceDr.Text = FormatNumber(0, 2)
                TxtAcct7_BalanceCr.Text = FormatNumber(bal7 * -1, 2)
            End If
            ToolStripProgressBar1.Value = 45
            Application.DoEvents()

            pos = 8
            If ActiveTAccts.Count >= pos Then acctNumber = ActiveTAccts.Item(pos) Else acctNumber = 0
            Dim footDr8 As Double = FootLedgerAccount(acctNumber, False)
            Dim footCr8 As Double = FootLedgerAccount(acctNumber, True)
            TxtAcct8_FootDr.Text = FormatNumber(footDr8, 2)
            TxtAcct8_FootCR.Text = FormatNumber(footCr8, 2)
            Dim bal8 As Double = footDr8 - footCr8
            If bal8 >= 0 Then
                TxtAcct8_BalanceDr.Text = FormatNumber(bal8, 2)
                TxtAcct8_BalanceCr.Text = FormatNumber(0, 2)
            Else
                TxtAcct8_BalanceDr.Text = FormatNumber(0, 2)
                TxtAcct8_BalanceCr.Text = FormatNumber(bal8 * -1, 2)
            End If
            ToolStripProgressBar1.Value = 55
            Application.DoEvents()

            pos = 9
            If ActiveTAccts.Count >= pos Then acctNumber = ActiveTAccts.Item(pos) Else acctNumber = 0
            Dim footDr9 As Double = FootLedgerAccount(acctNumber, False)
            Dim footCr9 As Double = FootLedgerAccount(acctNumber, True)
            TxtAcct9_FootDr.Text = FormatNumber(footDr9, 2)
            TxtAcct9_FootCR.Text = FormatNumber(footCr9, 2)
            Dim bal9 As Double = footDr9 - footCr9
            If bal9 >= 0 Then
                TxtAcct9_BalanceDr.Text = FormatNumber(bal9, 2)
                TxtAcct9_BalanceCr.Text = FormatNumber(0, 2)
            Else
                TxtAcct9_BalanceDr.Text = FormatNumber(0, 2)
                TxtAcct9_BalanceCr.Text = FormatNumber(bal9 * -1, 2)
            End If
            ToolStripProgressBar1.Value = 65
            Application.DoEvents()

            '*** ACCOUNT TYPE SUMMARY ***
            '   Calculate the Net Dr/(CR)
            Dim netDRCR As Double
            ' With no rows to sum, as in an empty ledger, Compute returns DBNull, which counts as
            ' 0 here and in the sums below.
            Dim sum As Object = DataSet11.dtAccountTypes.Compute("Sum(Value)", "")
            netDRCR = If(IsDBNull(sum), 0, sum)
            TxtAccountTypeSummaryNetDRCR.Text = FormatNumber(netDRCR, 2)
            ' Colour shows the sign of the summed values: zero is dark green, a debit surplus is
            ' black and a credit surplus is red.
            If netDRCR = 0 Then
                TxtAccountTypeSummaryNetDRCR.ForeColor = Color.DarkGreen
            ElseIf netDRCR > 0 Then
                TxtAccountTypeSummaryNetDRCR.ForeColor = Color.Black
            Else
                TxtAccountTypeSummaryNetDRCR.ForeColor = Color.Red
            End If
            ToolStripProgressBar1.Value = 70
            Application.DoEvents()

            ' *** EQUATION ***
            '  TOTAL   = assets (Dr) + liabilities (Dr Cr) + equity (Dr Cr)
            '  EQUITY  = liabilities (Cr Dr) + revenue (Cr Dr) + expenses (Cr Dr)

            ' *** TOTAL Assets = Cr(Dr) ***
            Dim assets As Double
            ' Each total sums Value over the dtAccountTypes rows whose Type equals the given
            ' element of cAccountTypes, with elements 1 to 5 used below.
            sum = DataSet11.dtAccountTypes.Compute("Sum(Value)", "Type = '" & cAccountTypes(1) & "'")
            assets = If(IsDBNull(sum), 0, sum)
            TxtAcctEquationAssets.Text = FormatNumber(assets, 2)

            ' *** TOTAL Liabilities = Cr(Dr) ***
            Dim liabs As Double
            '       Calculate Liabilities Cr as zero base (reversing credit into a positive value)
            sum = DataSet11.dtAccountTypes.Compute("Sum(Value)", "Type = '" & cAccountTypes(2) & "'")
            liabs = If(IsDBNull(sum), 0, sum) * -1
            TxtAcctEquationLiabilities.Text = FormatNumber(liabs, 2)

            ' *** TOTAL Equity = Cr(Dr) ***
            Dim equity As Double
            '       Calculate Equity Cr as zero base (reversing credit into a positive value)
            sum = DataSet11.dtAccountTypes.Compute("Sum(Value)", "Type = '" & cAccountTypes(3) & "'")
            equity = If(IsDBNull(sum), 0, sum)
            Dim revenue As Double
            sum = DataSet11.dtAccountTypes.Compute("Sum(Value)", "Type = '" & cAccountTypes(4) & "'") 'Revenue (Cr Dr)
            revenue = If(IsDBNull(sum), 0, sum)
            Dim expenses As Double
            sum = DataSet11.dtAccountTypes.Compute("Sum(Value)", "Type = '" & cAccountTypes(5) & "'") 'Expense (Dr Cr)
            expenses = If(IsDBNull(sum), 0, sum)
            Dim totalEquity As Double
            ' Equity, revenue and expenses are summed as stored and then negated. For example,
            ' equity -1000, revenue -300 and expenses 100 give -1200, which becomes a totalEquity
            ' of 1200.
            totalEquity = equity + revenue + expenses
            totalEquity = totalEquity * -1
            TxtAcctEquationEquity.Text = FormatNumber(totalEquity, 2)

            'Net Difference
            Dim net As Double = assets - (liabs + totalEquity)
            TxtAcctEquationNet.Text = FormatNumber(net, 2)
            ' Net is assets minus liabilities and totalEquity. Assets 2000, liabilities 800 and
            ' totalEquity 1200 give 0, a green figure and the balanced-scale image. A positive net
            ' shows the debit scale; a negative net shows the credit scale in red. The test is an
            ' exact Double comparison.
            If net = 0 Then
                TxtAcctEquationNet.ForeColor = Color.DarkGreen
                PictureBoxAcctEquation.Image = My.Resources.ScaleBal
            ElseIf net > 0 Then
                TxtAcctEquationNet.ForeColor = Color.Black
                PictureBoxAcctEquation.Image = My.Resources.ScaleDebit
            Else
                TxtAcctEquationNet.ForeColor = Color.Red
                PictureBoxAcctEquation.Image = My.Resources.ScaleCredit
            End If
            ToolStripProgressBar1.Value = 80
            Application.DoEvents()

            '   Update Equation Equity by Type Boxes
            TxtAcctEquationEquitybyType.Text = FormatNumber(equity * -1, 2)
            ' Equity and revenue are negated for display, while expenses are shown as stored,
            ' matching the signs that went into totalEquity.
            TxtAcctEquationEquitybyTypeRevenue.Text = FormatNumber(revenue * -1, 2)
            TxtAcctEquationEquitybyTypeExpenses.Text = FormatNumber(expenses, 2)
            ToolStripProgressBar1.Value = 90
            Application.DoEvents()

            '*** JOURNAL ENTRY SUMMARY ***
            '   Calculate the Net Dr/(CR)
            Dim netDRCRJERecords As Double
            ' The journal summary is the plain sum of every header's Value, with DBNull taken as
            ' 0.
            sum = DataSet11.dtJournalHeader.Compute("Sum(Value)", "")
            netDRCRJERecords = If(IsDBNull(sum), 0, sum)
            TxtJournalEntrySummaryNetDRCR.Text = FormatNumber(netDRCRJERecords, 2)

            ' *** JOURNAL ENTRY RECORDS TOTAL DEBITS, TOTAL CREDITS, AND NETDRCR IN FOOTER ***
            Dim NoFilter As String = ""
            Dim Debits As Double
            Dim Credits As Double
            ' The footer totals cover every entry row, unfiltered. Difference is Debits minus
            ' Credits, so 0.00 means the entries balance.
            sum = DataSet11.dtEntries.Compute("Sum(Debit)", NoFilter)
            Debits = If(IsDBNull(sum), 0, sum)
            sum = DataSet11.dtEntries.Compute("Sum(Credit)", NoFilter)
            Credits = If(IsDBNull(sum), 0, sum)
            TextBoxTotalDebits.Text = FormatNumber(Debits, 2)
            TextBoxTotalCredits.Text = FormatNumber(Credits, 2)
            TextBoxDifferenceTLDRCR.Text = FormatNumber(Debits - Credits, 2)
            ToolStripProgressBar1.Value = 100
            Application.DoEvents()
        Catch ex As Exception
            ' Any failure stops the calculation at that stage. Fields not yet reached keep the
            ' text from the previous run.
            MsgBox("Calculate Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        Finally
            ' Finally resets the status, progress bar and cursor whether the calculation finished
            ' or failed.
            ToolStripStatusLabel1.Text = "Ready"
            ToolStripProgressBar1.Visible = False
            Cursor = Cursors.Default
            Application.DoEvents()
        End Try
    End Sub

    ''' <summary>
    ''' Sums the Credit column, or the Debit column when CalcCredit is False, over entry rows
    ''' matching the account, with a filter such as "AccountNumber = 7". A sum of DBNull or any
    ''' exception gives 0, so one account that cannot be footed shows 0.00 rather than ending
    ''' Calculate.
    ''' </summary>
    Private Function FootLedgerAccount(ByVal TAcctNumber As Integer, ByVal CalcCredit As Boolean) As Double
        ' Called by Calculate
        Dim sum As Object
        Try
            If CalcCredit Then
                sum = DataSet11.dtEntries.Compute("Sum(Credit)", "AccountNumber = " & TAcctNumber)
            Else
                sum = DataSet11.dtEntries.Compute("Sum(Debit)", "AccountNumber = " & TAcctNumber)
            End If
            If IsDBNull(sum) Then sum = 0
            FootLedgerAccount = CDbl(sum)
        Catch ex As Exception
            FootLedgerAccount = 0
        End Try
    End Function

    ''' <summary>
    ''' Only edits in the first account grid are handled here. All of cDataGrids is passed along so
    ''' every grid's current cell can be restored after the reset.
    ''' </summary>
    Private Sub DataGridViewAcct1_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridViewAcct1.CellValueChanged
        Try
            ' Calculation runs only when ReadyToCalculate is set and the Auto Calculate menu item
            ' is checked; otherwise the edit leaves the totals as they were until Calculate is
            ' next called.
            If ReadyToCalculate Then
                If mnuToolsAutoCalculate.Checked Then
                    CalculateAfterEdit(AddressOf Calculate, cDataGrids)
                End If
            End If

        Catch ex As Exception
            MsgBox("Data Grid 1 Calculate Error Caused By: " & ex.Message, MsgBoxStyle.Critical, "Breeze T-Accounts")
        End Try
    End Sub

End Class
