' Builds a trial balance in two forms at once: rows in a bound grid, and a stack of labels in a
' flow panel. On load, the form deletes account rows that lack an internal id or a name. It then
' points the accounts adapter at the company data file, fills the accounts table and runs the
' report by calling the button handler directly. The report walks every account and asks
' account_balance for its signed balance. Positive balances go to the debit column and negative
' ones to credit, while zero balances are skipped; the grid columns are then summed into two total
' boxes.
Namespace garviTec
Public Class trial_balance
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Clearing the panel first means a rerun replaces the previous report instead of appending
        ' to it.
        FlowLayoutPanel1.Controls.Clear()

        'show title
        Dim l As New Label
        l.AutoSize = False : l.Width = 950 : l.ForeColor = Color.Black
        l.Font = New Font("Verdana", 14, FontStyle.Bold) : l.TextAlign = ContentAlignment.MiddleCenter
        l.Text = company_title_2()
        FlowLayoutPanel1.Controls.Add(l)

        ' An empty full-width label fills a whole flow row, so it works as a blank spacer line
        ' between the two titles.
        Dim dl As New Label
        dl.AutoSize = False : dl.Width = 950
        FlowLayoutPanel1.Controls.Add(dl)
        'title
        Dim l0 As New Label
        l0.AutoSize = False : l0.Width = 950 : l0.TextAlign = ContentAlignment.MiddleCenter
        l0.Font = New Font("Verdana", 12, FontStyle.Bold)
        l0.Text = "Trial Balance as at " & Now.Date.ToLongDateString
        FlowLayoutPanel1.Controls.Add(l0)

        Dim dl_2 As New Label
        dl_2.AutoSize = False : dl_2.Width = 950
        FlowLayoutPanel1.Controls.Add(dl_2)
        'header
        Dim l1 As New Label, l2 As New Label, l3 As New Label
        ' The widths 440, 250 and 250 add up to 940, which fits inside the 950-wide rows, so the
        ' three headings share one line.
        l1.AutoSize = False : l1.Width = 440
        l2.AutoSize = False : l2.Width = 250
        l3.AutoSize = False : l3.Width = 250
        l1.Text = "Account Description" : l2.Text = "Debit" : l3.Text = "Credit"
        FlowLayoutPanel1.Controls.Add(l1)
        FlowLayoutPanel1.Controls.Add(l2)
        FlowLayoutPanel1.Controls.Add(l3)

        '------------------
        Dim l_condition_debit_value_or_credit_value As Decimal

        'clear old entries
        While TrialbalanceBindingSource.Count > 0
            ' RemoveCurrent drops whichever item is current, and repeating it until Count is zero
            ' empties the list, so rows from an earlier run are not summed into this run's totals.
            TrialbalanceBindingSource.RemoveCurrent()
        End While

        ' The loop below runs on the UI thread without yielding, so each Refresh forces the
        ' progress box to repaint while the work goes on.
        GroupBox1.Visible = True : GroupBox1.Refresh()

        l_condition_debit_value_or_credit_value = 0
        ' This holds the last index, not the count: one account gives 0, and an empty table gives
        ' -1, so the loop body never runs.
        Dim accounts_count As Integer = Data_tablesDataSet_accounts.accounts.Count - 1
        Dim l_list_of_account As New Label
        l_list_of_account.AutoSize = False : l_list_of_account.Width = 950 : l_list_of_account.ForeColor = Color.Blue
        l_list_of_account.Text = "Expenses Accounts"

        Dim l_list_of_account_BALANCE As New Label
        l_list_of_account_BALANCE.AutoSize = False : l_list_of_account_BALANCE.Width = 950 : l_list_of_account_BALANCE.ForeColor = Color.Blue
        l_list_of_account_BALANCE.Text = "ASSETS ACCOUNTS"

        For i = 0 To accounts_count
            ' The heading label is added only at the first expense row, so the heading appears
            ' once in the panel rather than once per account.
            If Data_tablesDataSet_accounts.accounts.Item(i).TYPE = "X" AndAlso Not FlowLayoutPanel1.Controls.Contains(l_list_of_account) Then
                'expenes title
                FlowLayoutPanel1.Controls.Add(l_list_of_account)
            End If

            If Data_tablesDataSet_accounts.accounts.Item(i).TYPE = "A" AndAlso Not FlowLayoutPanel1.Controls.Contains(l_list_of_account_BALANCE) Then
                FlowLayoutPanel1.Controls.Add(l_list_of_account_BALANCE)
            End If

            'number data
            ProgressBar1.Value = If(accounts_count > 0, Int((i * 100) / accounts_count), 100)
            ' The percentage shown is i*100 over the last index; for example, i=3 of last index 6
            ' gives 50. A single account gives 100 directly, which avoids dividing by zero.
            GroupBox1.Text = "Please wait, .... " & ProgressBar1.Value().ToString.Trim & " % has been prepared"
            GroupBox1.Refresh()
            'get balance
            l_condition_debit_value_or_credit_value = account_balance(Convert.ToInt32(Data_tablesDataSet_accounts.accounts.Item(i).INTERNAL))
            ' Zero matches neither case, so an account with a zero balance gets no grid row and no
            ' panel labels.
            Select Case (l_condition_debit_value_or_credit_value)
                Case Is > 0 'debit amount

                    'add value
                    TrialbalanceBindingSource.AddNew()
                    ' Cells 0 to 6 hold the index, type, internal id, code, name, debit and
                    ' credit. Writing at Count - 1 targets the row AddNew just appended, which
                    ' relies on the grid rows staying level with the list (see the ListChanged
                    ' handler).
                    DataGridView1.Item(0, TrialbalanceBindingSource.Count - 1).Value = i
                    DataGridView1.Item(1, TrialbalanceBindingSource.Count - 1).Value = Data_tablesDataSet_accounts.accounts.Item(i).TYPE
                    DataGridView1.Item(2, TrialbalanceBindingSource.Count - 1).Value = Data_tablesDataSet_accounts.accounts.Item(i).INTERNAL
                    DataGridView1.Item(3, TrialbalanceBindingSource.Count - 1).Value = Data_tablesDataSet_accounts.accounts.Item(i).CODE
                    DataGridView1.Item(4, TrialbalanceBindingSource.Count - 1).Value = Data_tablesDataSet_accounts.accounts.Item(i).NAME
                    DataGridView1.Item(5, TrialbalanceBindingSource.Count - 1).Value = l_condition_debit_value_or_credit_value
                    DataGridView1.Item(6, TrialbalanceBindingSource.Count - 1).Value = 0

                    '----------------------------------------------------------------------------------------------------------------------------
                    Dim la1 As New Label, la2 As New Label, la3 As New Label
                    ' la3 is added before la2, so the balance lands under the Debit heading and
                    ' the 0 under Credit; 400+200+200 keeps each account on one flow row.
                    la1.AutoSize = False : la1.Width = 400
                    la3.AutoSize = False : la3.Width = 200
                    la2.AutoSize = False : la2.Width = 200
                    la1.Text = Data_tablesDataSet_accounts.accounts.Item(i).NAME & " (#" & Data_tablesDataSet_accounts.accounts.Item(i).INTERNAL.ToString & ")"
                    la3.Text = l_condition_debit_value_or_credit_value
                    la2.Text = 0
                    FlowLayoutPanel1.Controls.Add(la1)

                    FlowLayoutPanel1.Controls.Add(la3)
                    FlowLayoutPanel1.Controls.Add(la2)


                Case Is < 0 'credit amount

                    ' This mirrors the debit case, but the amount goes into column 6 with its
                    ' negative sign kept: a balance of -250 gives debit 0 and credit -250.
                    TrialbalanceBindingSource.AddNew()
                    DataGridView1.Item(0, TrialbalanceBindingSource.Count - 1).Value = i
                    DataGridView1.Item(1, TrialbalanceBindingSource.Count - 1).Value = Data_tablesDataSet_accounts.accounts.Item(i).TYPE
                    DataGridView1.Item(2, TrialbalanceBindingSource.Count - 1).Value = Data_tablesDataSet_accounts.accounts.Item(i).INTERNAL
                    DataGridView1.Item(3, TrialbalanceBindingSource.Count - 1).Value = Data_tablesDataSet_accounts.accounts.Item(i).CODE
                    DataGridView1.Item(4, TrialbalanceBindingSource.Count - 1).Value = Data_tablesDataSet_accounts.accounts.Item(i).NAME
                    DataGridView1.Item(5, TrialbalanceBindingSource.Count - 1).Value = 0
                    DataGridView1.Item(6, TrialbalanceBindingSource.Count - 1).Value = l_condition_debit_value_or_credit_value
                    '------------------------------------------------------------------------------
                    Dim la11 As New Label, la22 As New Label, la33 As New Label
                    la11.AutoSize = False : la11.Width = 400
                    la33.AutoSize = False : la33.Width = 200
                    la22.AutoSize = False : la22.Width = 200
                    la11.Text = Data_tablesDataSet_accounts.accounts.Item(i).NAME & " (#" & Data_tablesDataSet_accounts.accounts.Item(i).INTERNAL.ToString & ")"
                    ' la33 carries the 0 and is added second, and la22 carries the signed amount
                    ' and is added third, which puts the credit under the Credit heading.
                    la33.Text = 0
                    la22.Text = l_condition_debit_value_or_credit_value
                    FlowLayoutPanel1.Controls.Add(la11)
                    FlowLayoutPanel1.Controls.Add(la33)
                    FlowLayoutPanel1.Controls.Add(la22)



            End Select

        Next

        Dim dl_3 As New Label
        dl_3.AutoSize = False : dl_3.Width = 440 : dl_3.ForeColor = Color.Red
        DataGridView1.Refresh()
        DataGridView1.Visible = True 'lets show the report

        'show the total credit and total debit
        TextBox_totalDebit.Text = 0 : TextBox_totalCredit.Text = 0
        ' Text is a string, but adding a numeric cell to it does numeric addition in VB, so the
        ' boxes accumulate sums; debits of 100 and 50 give 150. The credit total comes out
        ' negative because credits are stored signed.
        For i4 = 0 To DataGridView1.Rows.Count - 1
            TextBox_totalDebit.Text += DataGridView1.Rows(i4).Cells("DebitDataGridViewTextBoxColumn").Value
            TextBox_totalCredit.Text += DataGridView1.Rows(i4).Cells("CreditDataGridViewTextBoxColumn").Value
        Next

        ' The total labels use 440, 250 and 250, the same widths as the header row, so the totals
        ' line up under Debit and Credit.
        Dim la222 As New Label, la332 As New Label
        la332.AutoSize = False : la332.Width = 250
        la222.AutoSize = False : la222.Width = 250
        dl_3.Text = "Total"
        la332.Text = TextBox_totalDebit.Text
        la222.Text = TextBox_totalCredit.Text
        'add the label
        FlowLayoutPanel1.Controls.Add(dl_3)
        FlowLayoutPanel1.Controls.Add(la332)
        FlowLayoutPanel1.Controls.Add(la222)


        ' The progress box is hidden again once the totals row has been added.
        GroupBox1.Visible = False : GroupBox1.Refresh()

        DataGridView1.Refresh()

    End Sub

    Private Sub trial_balance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim stam As String
        stam = "Data Source=" & companydatafile
        ' Running this delete before the fill keeps the report loop to accounts with both an
        ' internal id and a name. The loop reads INTERNAL for every account and NAME for every
        ' nonzero one.
        sql_cmd_datafile("delete from accounts where internal is NULL OR name is null;")

        ' The connection string can only be changed on a closed connection, so the connection is
        ' closed first and reopened after the new data file is set.
        AccountsTableAdapter.Connection.Close()
        AccountsTableAdapter.Connection.ConnectionString = stam
        AccountsTableAdapter.Connection.Open()

        ' The table must be filled before the report runs, because the button handler reads only
        ' this in-memory table.
        AccountsTableAdapter.FillBySortOnType(Me.Data_tablesDataSet_accounts.accounts)

        'run the report
        Button1_Click(e, e)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Printing uses PrintDocument1's current settings with no dialog.
        PrintDocument1.Print()

    End Sub

    ' As in GJEntry: Mono's grid adds a row with no data row behind it (always the last) when the
    ' DataView repeats ItemAdded for a committed new row; .NET's grid ignores the repeat.
    Private Sub TrialbalanceBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles TrialbalanceBindingSource.ListChanged
        ' The row-count comparison makes the trim fire only when the grid is ahead of the list, so
        ' on a grid that ignores the repeat nothing is removed.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso DataGridView1.Rows.Count > TrialbalanceBindingSource.Count Then
            DataGridView1.Rows.RemoveAt(DataGridView1.Rows.Count - 1)
        End If
    End Sub
End Class
End Namespace
