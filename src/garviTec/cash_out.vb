' A cash payment voucher form: each grid row names an account, a description and an amount, and
' saving posts every row as a pair of acctrans records under the voucher number shown. One record
' is against the cash account chosen in ComboBox1 and one against the row's account, with the
' amount in opposite positions of the two calls. The voucher number is one more than what
' sql_lastdigit_datafile returns for acctrans.number. Starting a new voucher deletes that number's
' unposted rows and computes the next number. Enter keys walk the user from the date through the
' reference and comments into the grid, where rows are added as each amount is filled.
Namespace garviTec
Public Class cash_out
    ''' <summary>
    ''' Set True by a first Enter in TextBox_Comments when it holds text, so only a second Enter in
    ''' a row adds a grid row; any other key there sets it back to False.
    ''' </summary>
    Public leaveedit As Boolean
    ''' <summary>
    ''' Only its connection is set in the shown code: Load points it at the company data file along
    ''' with the other two adapters.
    ''' </summary>
    Public myadapt As New garviTec.AccTrans_DataSetTableAdapters.acctrans_cashTableAdapter

    Private Sub cash_receipt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        DateTimePicker1.Focus()
    End Sub

    ''' <summary>
    ''' Takes the next voucher number the same way Load and Button_new do.
    ''' </summary>
    Sub NewGJ()
        TextBox_internalno.Text = sql_lastdigit_datafile("acctrans", "number") + 1
    End Sub

    ''' <summary>
    ''' Walks from the last row to the first, so removing a row never shifts a row that is still to
    ''' be checked.
    ''' </summary>
    Sub deleteBlankRow()
        For index As Integer = DataGridView1.Rows.Count - 1 To 0 Step -1
            ' A row goes if its name (column 2) is null or blank, or its amount (column 4) is null
            ' or zero, so a row with an account but no amount is never posted.
            If IsDBNull(DataGridView1(2, index).Value) OrElse DataGridView1(2, index).Value.ToString().Trim() = "" OrElse IsDBNull(DataGridView1(4, index).Value) = True OrElse DataGridView1(4, index).Value = 0 Then
                DataGridView1.Rows.Remove(DataGridView1.Rows(index))
            End If
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_save.Click
        If AcctransBindingSource.Count = 0 Then
            MsgBox("Please add rows of voucher first !")
            Exit Sub
        End If
        If MessageBox.Show("Are you sure to save and post this voucher?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = vbYes Then
            ' Blank rows are dropped only after the empty check above, so the count is checked
            ' again once they are removed.
            deleteBlankRow()
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("Please add rows of voucher first !")
                Exit Sub
            End If
            Dim cashaccountinternal As Integer = ComboBox1.SelectedValue
            Dim cashaccountname As String = ComboBox1.Text
            Dim descrip As String
            Dim internal As Integer
            Dim accnm As String

            Dim value2 As Integer = 0
            ' Every remaining row gives two records with the same voucher number, reference, date
            ' and sort index.
            For index As Integer = 0 To DataGridView1.Rows.Count - 1
                internal = DataGridView1(1, index).Value
                accnm = DataGridView1(2, index).Value
                descrip = DataGridView1(3, index).Value
                Dim debitamt As Decimal = DataGridView1(4, index).Value

                ' Cash side: the voucher's cash account from ComboBox1, with the row amount in the
                ' position after the zero.
                value2 = AddRecordAcctrans(TextBox_internalno.Text, TextBox_RefNo.Text, "CO", 0, "", DateTimePicker1.Value.ToShortDateString, index, ComboBox1.SelectedValue, cashaccountname, "", 0, debitamt, descrip, "Cash Payment: " & descrip, "پرداخت نقدی", False, TextBox_Comments.Text, "شرح فارسی", True)
                ' Row side: the row's own account and name, with the amount in the position before
                ' the zero, the reverse of the cash record above.
                value2 = AddRecordAcctrans(TextBox_internalno.Text, TextBox_RefNo.Text, "CO", 0, "", DateTimePicker1.Value.ToShortDateString, index, internal, accnm, "", debitamt, 0, descrip, "Cash Receipt: " & descrip, "دریافت نقدی", False, TextBox_Comments.Text, "شرح فارسی", True)

            Next

            MsgBox("Cash Payment No:" & TextBox_internalno.Text & " Has been saved")
            ' Starting the next voucher also deletes this voucher number's unposted acctrans rows.
            Button_new_Click(e, e)

        End If
    End Sub

    Private Sub DateTimePicker1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DateTimePicker1.KeyPress
        If e.KeyChar = Chr(13) Then
            TextBox_RefNo.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Starting to edit either amount column zeroes the other, so a row keeps an amount in only one
    ''' of columns 4 and 5.
    ''' </summary>
    Private Sub DataGridView1_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles DataGridView1.CellBeginEdit
        If e.ColumnIndex = 5 Then
            DataGridView1.Item(4, e.RowIndex).Value = 0
        End If
        If e.ColumnIndex = 4 Then
            DataGridView1.Item(5, e.RowIndex).Value = 0
        End If
    End Sub
    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        If e.ColumnIndex = 1 Then
            ' A non-empty account number fills column 2 with the name sql_internal2name returns
            ' for it.
            If DataGridView1.Item(e.ColumnIndex, e.RowIndex).Value.ToString.Length > 0 Then
                DataGridView1.Item(2, e.RowIndex).Value = sql_internal2name(DataGridView1.Item(e.ColumnIndex, e.RowIndex).Value)
            End If

        End If
        If e.ColumnIndex = 4 Then
            totalamount()

        End If

    End Sub

    Private Sub DataGridView1_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellLeave
        ' As in GJEntry: clearing the voucher makes Mono's grid leave its current cell before it
        ' drops its rows; with no row left there is no last row to read.
        If AcctransBindingSource.Count = 0 Then Exit Sub
        If e.ColumnIndex = 1 Then
            ' Looks at the last row, not at e.RowIndex, since new entries are always typed into
            ' the last row.
            If DataGridView1.Item(1, AcctransBindingSource.Count - 1).Value.ToString.Length > 0 Then
                DataGridView1.Item(2, AcctransBindingSource.Count - 1).Value = sql_internal2name(DataGridView1.Item(1, AcctransBindingSource.Count - 1).Value)
            End If

        End If

        ' totalamount runs after calculatebalances, so the total shown is always rebuilt from
        ' column 4.
        If e.ColumnIndex = 4 Or e.ColumnIndex = 5 Then
            calculatebalances()
            totalamount()

        End If
        ' A new row is added only when the cursor leaves a cell of the last row while that row has
        ' both an account above zero and an amount above zero, so an incomplete row never gets
        ' another row below it.
        If Not (IsDBNull(DataGridView1.Item(INTERNAL_Column.Name, AcctransBindingSource.Count - 1).Value) = True) And Not (IsDBNull(DataGridView1.Item(Debit_Column.Name, AcctransBindingSource.Count - 1).Value) = True) AndAlso ((DataGridView1.Item(INTERNAL_Column.Name, AcctransBindingSource.Count - 1).Value > 0 And DataGridView1.Item(Debit_Column.Name, AcctransBindingSource.Count - 1).Value > 0) And Me.DataGridView1.CurrentCell.RowIndex = AcctransBindingSource.Count - 1) Then
            newrowadd()
        End If
    End Sub

    ' The grid's own Enter handling moves the current cell down a row before KeyPress runs, so the
    ' row Enter was pressed on is kept here.
    Private enterrow As Integer
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        If e.KeyCode = Keys.Enter AndAlso DataGridView1.CurrentCell IsNot Nothing Then enterrow = DataGridView1.CurrentCell.RowIndex
    End Sub

    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        ' A period typed in the account column offers to delete the current row.
        If e.KeyChar = Chr(46) Then
            If DataGridView1.CurrentCell.ColumnIndex = 1 Then
                If MsgBox("Delete row?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    AcctransBindingSource.RemoveCurrent()
                End If
            End If
        End If
        ' Enter moves one step along the row; SendKeys queues a Tab, so CurrentCell has not yet
        ' changed when the later column checks run.
        If e.KeyChar = Chr(13) Then
            If DataGridView1.CurrentCell.ColumnIndex = 0 Then
                SendKeys.Send("{tab}")
            End If
            If DataGridView1.CurrentCell.ColumnIndex = 1 Then
                ' Reads the row saved in enterrow by KeyDown. An empty or zero account opens the
                ' vendors dialog to pick one.
                If (DataGridView1.Item(1, enterrow).Value.ToString.Trim.Length = 0 OrElse DataGridView1.Item(1, enterrow).Value = 0) Then
                    Accounts_list.TextBox1.Text = ""
                    ' The label is reset to 0 first, so closing the dialog without a choice leaves
                    ' the check below false and the row unchanged.
                    vendors.Label_selectedInternal.Text = 0
                    vendors.ShowDialog()
                    If Int32.Parse(vendors.Label_selectedInternal.Text) > 0 Then
                        DataGridView1.Item(1, enterrow).Value = Int32.Parse(vendors.Label_selectedInternal.Text)
                        DataGridView1.Item(2, enterrow).Value = vendors.Label_SelectedCustomerName.Text
                    End If
                End If
                ' Two Tabs skip the name column, which the lookup fills, and land on the
                ' description.
                SendKeys.Send("{tab}")
                SendKeys.Send("{tab}")
            End If
            If DataGridView1.CurrentCell.ColumnIndex = 2 Then
                SendKeys.Send("{tab}")
            End If
            If DataGridView1.CurrentCell.ColumnIndex = 3 Then
                SendKeys.Send("{tab}")
            End If
            ' With an amount above zero Enter adds the next row; with zero it tabs on to column 5.
            If DataGridView1.CurrentCell.ColumnIndex = 4 Then
                If DataGridView1.Item(4, AcctransBindingSource.Count - 1).Value > 0 Then
                    DataGridView1.Item(5, AcctransBindingSource.Count - 1).Value = 0
                    newrowadd()
                Else
                    SendKeys.Send("{tab}")
                End If
            End If
            ' With a column 5 amount above zero its column 4 is zeroed and a row added; otherwise
            ' the cursor goes back to column 4.
            If DataGridView1.CurrentCell.ColumnIndex = 5 Then
                If DataGridView1.Item(5, AcctransBindingSource.Count - 1).Value > 0 Then
                    DataGridView1.Item(4, AcctransBindingSource.Count - 1).Value = 0
                    newrowadd()
                Else
                    DataGridView1.CurrentCell = DataGridView1.Item(4, AcctransBindingSource.Count - 1)
                End If


            End If

        End If
    End Sub
    ''' <summary>
    ''' Turns the form and the grid right-to-left and puts Persian headers on three columns; Load
    ''' calls it only when rtol is set.
    ''' </summary>
    Sub rtoleft()
        Me.RightToLeft = RightToLeft.Yes
        DataGridView1.RightToLeft = RightToLeft.Yes
        SortnoDataGridViewTextBoxColumn1.HeaderText = "ردیف"
        AccnameDataGridViewTextBoxColumn1.HeaderText = "نام حساب"
        DETAILSDataGridViewTextBoxColumn1.HeaderText = "توضیحات"
    End Sub
    ''' <summary>
    ''' Keeps TextBox1 showing the chosen date as a Shamsi short date; Load first shows it as a long
    ''' date.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        Dim shamsiDate As New garviTec.shamsi()
        TextBox1.Text = shamsiDate(garviTec.shamsi.DateFormat.ShortDate, DateTimePicker1.Value)
    End Sub

    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        newrowadd()
    End Sub
    ''' <summary>
    ''' Totals the rows first, then appends a row numbered by its 1-based position with account 0,
    ''' empty texts and amount 0. Example: with 2 rows it adds a row numbered 3.
    ''' </summary>
    Sub newrowadd()
        totalamount()
        AcctransBindingSource.AddNew()
        DataGridView1.Item(0, AcctransBindingSource.Count - 1).Value = AcctransBindingSource.Count
        DataGridView1.Item(1, AcctransBindingSource.Count - 1).Value = 0
        DataGridView1.Item(2, AcctransBindingSource.Count - 1).Value = ""
        DataGridView1.Item(3, AcctransBindingSource.Count - 1).Value = ""
        DataGridView1.Item(4, AcctransBindingSource.Count - 1).Value = 0
        ' Puts the cursor on the new row's account cell, where Enter opens the account picker.
        DataGridView1.CurrentCell = DataGridView1.Item(1, AcctransBindingSource.Count - 1)
        DataGridView1.Refresh()
        DataGridView1.Focus()
    End Sub
    ''' <summary>
    ''' Enter in the reference box goes to the comments and Escape goes back to the date.
    ''' </summary>
    Private Sub GJEntry_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_RefNo.KeyPress, MyBase.KeyPress
        If e.KeyChar = Chr(13) Then
            TextBox_Comments.Focus()
        End If
        If e.KeyChar = Chr(27) Then
            DateTimePicker1.Focus()
        End If
    End Sub

    Private Sub Button_journalList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_journalList.Click
        ' The journal list opens only when sql_exists_voucher_in_table reports a posted voucher.
        If sql_exists_voucher_in_table() Then
            GJ_lists.Show()
        Else
            MessageBox.Show("There is no posted voucher", "Vouchers in Journal Entries", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub TextBox_Comments_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_Comments.KeyPress
        If e.KeyChar = Chr(27) Then
            TextBox_RefNo.Focus()
        End If


        ' Example: typing "rent" sets leaveedit False; the first Enter only sets it True, a second
        ' Enter adds a row. With empty comments one Enter adds a row.
        If e.KeyChar <> Chr(13) Then
            leaveedit = False
        End If
        If e.KeyChar = Chr(13) Then
            If TextBox_Comments.Text.Trim.Length = 0 Then
                Button1_Click_2(e, e)
            End If
            If leaveedit = True Then
                Button1_Click_2(e, e)
            End If
            leaveedit = True
        End If
    End Sub

    Private Sub GJEntry_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        DateTimePicker1.Focus()
    End Sub

    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' Acts only on the delete button column and not on the header row (index -1).
        If e.ColumnIndex = Delete.Index AndAlso e.RowIndex >= 0 Then
            If MessageBox.Show("Delete row " & DataGridView1.Item(0, e.RowIndex).Value.ToString & " ?", "Delete row", MessageBoxButtons.YesNo) = vbYes Then
                ' RemoveCurrent removes the binding source's current item.
                AcctransBindingSource.RemoveCurrent()
                DataGridView1.Refresh()
                calculatebalances()
                ' Renumbers column 0 as 1, 2, 3… so the numbers stay contiguous after a deletion;
                ' sortrows also refreshes the total.
                sortrows()
                DataGridView1.Refresh()
                If AcctransBindingSource.Count > 0 Then
                    DataGridView1.CurrentCell = DataGridView1.Item(1, AcctransBindingSource.Count - 1)
                End If
                DataGridView1.Focus()
            End If
        End If
    End Sub

    Sub sortrows()
        For index As Integer = 0 To AcctransBindingSource.Count - 1
            DataGridView1.Item(0, index).Value = index + 1
        Next
        totalamount()
    End Sub
    ''' <summary>
    ''' Adds each row's column 5 value onto whatever TextBox_total already holds.
    ''' </summary>
    Sub calculatebalances()
        For Index = 0 To AcctransBindingSource.Count - 1
            TextBox_total.Text = TextBox_total.Text + DataGridView1.Item(5, Index).Value
        Next
    End Sub
    Private Sub Button_new_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_new.Click
        ' Removes the unposted rows stored under the voucher number shown, not those of another
        ' voucher saved with "Save temporarly" (a journal's).
        sql_cmd_datafile("delete from acctrans where (posted = 0) and (number = @number) ;", CInt(TextBox_internalno.Text))
        ' Clearing the in-memory table empties the grid before the new number is shown.
        Me.DataSet_acctrans.acctrans.Clear()
        TextBox_internalno.Text = sql_lastdigit_datafile("acctrans", "number") + 1
        DataGridView1.Refresh()
        TextBox_Comments.Text = ""
        TextBox_RefNo.Text = ""
        DateTimePicker1.Focus()
    End Sub

    Private Sub Button_SaveUnposted_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SaveUnposted.Click
        ' Writes the in-memory rows to the data file. The designer keeps this button hidden, and the
        ' rows go in with posted and NUMBER empty, so FillByUnPosted (posted = 0) does not read them back.
        AcctransTableAdapter.Update(Me.DataSet_acctrans.acctrans)
        ' Button_new_Click runs after the table is cleared and deletes unposted rows stored under
        ' the number shown.
        Me.DataSet_acctrans.acctrans.Clear()
        MessageBox.Show("Journal number:" & TextBox_internalno.Text & " Unposted Has been saved", "Temporarly saving", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Button_new_Click(e, e)
    End Sub

    Private Sub cash_receipt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        leaveedit = False
        Dim str As String
        ' Every adapter's connection is closed before its connection string is changed, since
        ' ADO.NET does not allow a connection string to change on an open connection.
        str = "Data Source=" & companydatafile ' conection string
        Accounts_list.accounttypes = 0
        Accounts_list.Refresh()
        ' Accounts lacking an internal number, name or code are deleted from the data file before
        ' any account list is filled.
        sql_cmd_datafile("delete from accounts where internal is NULL OR name is null OR code is null ;")
        If Not IsNothing(str) Then
            AcctransTableAdapter.Connection.Close()
            AcctransTableAdapter.Connection.ConnectionString = str
            AcctransTableAdapter.Connection.Open()
            myadapt.Connection.Close()
            myadapt.Connection.ConnectionString = str
            myadapt.Connection.Open()
            AccountsTableAdapter.Connection.Close()
            AccountsTableAdapter.Connection.ConnectionString = str
            AccountsTableAdapter.Connection.Open()
        End If
        AccountsTableAdapter.Fill(Me.DataSet_onlyCashaccounts1.accounts)
        ' As in cash_in: Mono's combo box leaves the first cash account unselected when its list is
        ' filled after binding (.NET's follows the list position).
        ComboBox1.SelectedIndex = BindingSource_onlycashAccounts.Position
        ' Reloads the unposted rows (posted = 0).
        AcctransTableAdapter.FillByUnPosted(DataSet_acctrans.acctrans)
        ' A journal saved temporarily (its rows TYPE GJ) is unposted too; it stays out of this voucher.
        AcctransBindingSource.Filter = "TYPE IS NULL OR TYPE <> 'GJ'"
        ' The voucher number is taken only after the unposted rows are loaded.
        TextBox_internalno.Text = sql_lastdigit_datafile("acctrans", "number") + 1
        Dim shamsiDate As New garviTec.shamsi()
        TextBox1.Text = shamsiDate(garviTec.shamsi.DateFormat.LongDate, DateTimePicker1.Value)
        If rtol Then
            rtoleft()
        End If
        DateTimePicker1.Focus()
    End Sub
    ''' <summary>
    ''' Rebuilds the total from zero by summing column 4 over all grid rows; VB's + turns the text
    ''' into a number, so "0" plus 150 plus 50 gives 200.
    ''' </summary>
    Public Sub totalamount()
        TextBox_total.Text = 0
        For Index = 0 To DataGridView1.Rows.Count - 1
            TextBox_total.Text = TextBox_total.Text + DataGridView1.Rows(Index).Cells(4).Value
        Next
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ' As in GJEntry: Mono's grid adds a row with no data row behind it (always the last) when the
    ' DataView repeats ItemAdded for a committed new row; .NET's grid ignores the repeat.
    Private Sub AcctransBindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles AcctransBindingSource.ListChanged
        ' Drops the grid's last row only when an add leaves the grid with more rows than the
        ' binding source.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso DataGridView1.Rows.Count > AcctransBindingSource.Count Then
            DataGridView1.Rows.RemoveAt(DataGridView1.Rows.Count - 1)
        End If
    End Sub

End Class
End Namespace
