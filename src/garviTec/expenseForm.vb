' Expense-voucher entry form: the user picks a cash account in ComboBox1 and fills a grid of
' expense rows (account code, name, details, amount). Saving writes each row to acctrans as a pair
' of records through AddRecordAcctrans. On load, the unposted acctrans rows fill DataSet_acctrans,
' whose binding source feeds the grid, and the next voucher number is shown. Key and cell handlers
' drive entry: Enter moves through the columns, opens Accounts_list for a missing account code and
' appends rows through newrowadd, while totalamount keeps TextBox_total at the sum of the amount
' column. Saving and temporary saving both end in Button_new_Click, which clears the grid and
' takes a fresh number.
Namespace garviTec
Public Class expenseForm
    ''' <summary>
    ''' Set by TextBox_Comments_KeyPress after an Enter and cleared by any other key, so that a
    ''' second Enter straight after the first adds a grid row; Load starts it False.
    ''' </summary>
    Public leaveedit As Boolean
    Private Sub cash_receipt_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus
        DateTimePicker1.Focus()
    End Sub
    ''' <summary>
    ''' Numbers the voucher the same way as Load and Button_new_Click: one more than what
    ''' sql_lastdigit_datafile returns for acctrans.number, so 41 gives 42.
    ''' </summary>
    Sub NewGJ()
        TextBox_internalno.Text = sql_lastdigit_datafile("acctrans", "number") + 1

    End Sub
    ''' <summary>
    ''' Drops rows with no account name or no amount. It walks from the last row to the first so
    ''' that removing row i never shifts a row still to be checked. With rows (Rent, 500), ("", 200)
    ''' and (Fuel, 0), only the first row stays.
    ''' </summary>
    Sub deleteBlankRow()
        For i = DataGridView1.Rows.Count - 1 To 0 Step -1
            If IsDBNull(DataGridView1.Item(2, i).Value) _
            OrElse DataGridView1.Item(2, i).Value.ToString().Trim = "" _
            OrElse IsDBNull(DataGridView1.Item(4, i).Value) = True _
            OrElse DataGridView1.Item(4, i).Value = 0 _
            Then DataGridView1.Rows.Remove(DataGridView1.Rows.Item(i))
        Next i

    End Sub


    ''' <summary>
    ''' Checks for rows twice: once before the confirmation and again after deleteBlankRow, since
    ''' every row may turn out blank and be removed.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button_save.Click
        If AcctransBindingSource.Count = 0 Then MsgBox("Please add rows of voucher first !") : Exit Sub
        If MessageBox.Show("Are you sure to save and post this voucher?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            deleteBlankRow()
            If DataGridView1.Rows.Count = 0 Then MsgBox("Please add rows of voucher first !") : Exit Sub
            Dim cashaccount As Integer = ComboBox1.SelectedValue
            Dim cashaccountName = ComboBox1.SelectedText

            Dim detail As String, accno As Integer, accountname As String, debit As Decimal
            Dim num As Integer = 0
            ' Each grid row gives two acctrans records under the same voucher number, date and
            ' type "CH". With two rows the sort numbers run 1, 2 for the first row and 3, 4 for
            ' the second, so each cash record sits just before its expense record.
            For i = 0 To DataGridView1.Rows.Count - 1
                ' Columns read are 1 code, 2 name, 3 details and 4 amount; column 0 holds the row
                ' number set by newrowadd and sortrows.
                accno = DataGridView1.Item(1, i).Value
                accountname = DataGridView1.Item(2, i).Value
                detail = DataGridView1.Item(3, i).Value
                debit = DataGridView1.Item(4, i).Value
                ' Cash side. The amount goes in the slot after the zero, the mirror of the expense
                ' record below. Sort number is i * 2 + 1.
                num = AddRecordAcctrans(TextBox_internalno.Text, TextBox_RefNo.Text, "CH", 0, "", DateTimePicker1.Value.ToShortDateString, i * 2 + 1, _
                                            ComboBox1.SelectedValue, ComboBox1.Text.Trim, "", 0, debit, detail, "General Expense: " + detail, "پرداخت هزینه عمومی", _
                                            False, TextBox_Comments.Text, "شرح فارسی", True)

                ' Expense side. The amount goes in the slot before the zero. Sort number is i * 2 + 2.
                num = AddRecordAcctrans(TextBox_internalno.Text, TextBox_RefNo.Text, "CH", 0, "", DateTimePicker1.Value.ToShortDateString, i * 2 + 2, _
                                        accno, accountname, "", debit, 0, detail, "General Expense: " + detail, "هزینه عمومی", _
                                        False, TextBox_Comments.Text, "شرح فارسی", True)
            Next i
            MsgBox("Expense voucher No:" & TextBox_internalno.Text & " Has been saved")
            ' Resets the form and takes the next voucher number. This also deletes the acctrans
            ' rows with posted = 0 stored under this voucher's number.
            Button_new_Click(e, e)
        End If
    End Sub

    ''' <summary>
    ''' Enter in the date picker moves on to the reference number; GJEntry_KeyPress then takes Enter
    ''' from there to the comments.
    ''' </summary>
    Private Sub DateTimePicker1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DateTimePicker1.KeyPress
        If e.KeyChar = Chr(13) Then : TextBox_RefNo.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Relies on VB's late-bound +: the text box holds a string and the cell holds a number, so
    ''' each step adds numerically. "0" + 120 gives 120, then "120" + 30.5 gives 150.5. Rows just
    ''' made by newrowadd add their amount of 0.
    ''' </summary>
    Sub totalamount()
        TextBox_total.Text = 0
        For i = 0 To DataGridView1.Rows.Count - 1
            TextBox_total.Text = TextBox_total.Text + DataGridView1.Rows(i).Cells.Item(4).Value
        Next i
    End Sub

    ''' <summary>
    ''' After an edit of the account code (column 1), the name column is refilled from
    ''' sql_internal2name; after an edit of the amount (column 4), the total is redone.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        If e.ColumnIndex = 1 Then
            If DataGridView1.Item(e.ColumnIndex, e.RowIndex).Value.ToString.Length > 0 Then : DataGridView1.Item(2, e.RowIndex).Value = sql_internal2name(DataGridView1.Item(e.ColumnIndex, e.RowIndex).Value)
            End If
        End If
        If e.ColumnIndex = 4 Then : totalamount()
        End If
    End Sub

    Private Sub DataGridView1_CellLeave(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellLeave
        ' Summed first so the total stays right when neither sum below runs.
        totalamount()
        ' As in GJEntry: clearing the voucher makes Mono's grid leave its current cell before it
        ' drops its rows; with no row left there is no last row to read.
        If AcctransBindingSource.Count = 0 Then Exit Sub
        ' Unlike CellEndEdit, this looks up the name for the last row, whatever row was left.
        If e.ColumnIndex = 1 Then
            If DataGridView1.Item(1, AcctransBindingSource.Count - 1).Value.ToString.Length > 0 Then : DataGridView1.Item(2, AcctransBindingSource.Count - 1).Value = sql_internal2name(DataGridView1.Item(1, AcctransBindingSource.Count - 1).Value)
            End If
        End If
        ' calculatebalances writes the column 5 sum into TextBox_total, and totalamount right
        ' after overwrites it with the column 4 sum, so the box ends on column 4.
        If e.ColumnIndex = 4 Or e.ColumnIndex = 5 Then : calculatebalances() : totalamount()
        End If

        ' Leaving any cell while the current row is the last one and its amount is above zero
        ' appends a fresh row, so entry can go on without pressing Button1.
        If IsDBNull(DataGridView1.Item(4, AcctransBindingSource.Count - 1).Value) = False Then
            If DataGridView1.Item(4, AcctransBindingSource.Count - 1).Value > 0 Then
                If DataGridView1.CurrentCell.RowIndex = AcctransBindingSource.Count - 1 Then
                    Call totalamount()
                    newrowadd()
                End If
            End If
        End If
    End Sub
    ' The grid's own Enter handling moves the current cell down a row before KeyPress runs, so the
    ' row Enter was pressed on is kept here.
    Private enterrow As Integer
    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown
        ' Only Enter with a current cell updates enterrow; other keys leave the last value in
        ' place.
        If e.KeyCode = Keys.Enter AndAlso DataGridView1.CurrentCell IsNot Nothing Then enterrow = DataGridView1.CurrentCell.RowIndex
    End Sub
    Private Sub DataGridView1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DataGridView1.KeyPress
        If e.KeyChar = "."c Then
            ' A "." typed in the account column removes the current row once the user confirms.
            If DataGridView1.CurrentCell.ColumnIndex = 1 Then
                If MsgBox("Delete row?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then AcctransBindingSource.RemoveCurrent()
            End If
        End If

        ' Enter steps through the columns by sending Tab: one Tab from the row number, two from
        ' the account code to skip the name, and one each from name and details.
        If e.KeyChar = Chr(13) Then
            If DataGridView1.CurrentCell.ColumnIndex = 0 Then : SendKeys.Send("{tab}")
            End If
            If DataGridView1.CurrentCell.ColumnIndex = 1 Then
                ' Enter on an empty or zero account code opens Accounts_list (accounttypes = 1)
                ' and copies its choice into that row. The two tabs then skip the name column.
                If DataGridView1.Item(1, enterrow).Value.ToString.Trim.Length = 0 OrElse DataGridView1.Item(1, enterrow).Value = 0 Then
                    Accounts_list.TextBox1.Text = "" : Accounts_list.accounttypes = 1 : Accounts_list.ShowDialog()
                    DataGridView1.Item(1, enterrow).Value = Accounts_list.selectedaccount
                    DataGridView1.Item(2, enterrow).Value = Accounts_list.selectaccountname
                End If
                SendKeys.Send("{tab}") : SendKeys.Send("{tab}")
            End If
            If DataGridView1.CurrentCell.ColumnIndex = 2 Then : SendKeys.Send("{tab}")
            End If
            If DataGridView1.CurrentCell.ColumnIndex = 3 Then
                SendKeys.Send("{tab}")
            End If
            ' Columns 4 and 5 are read on the last row, not the current one. A positive amount in
            ' one column zeroes the other and appends a row. A zero in column 4 tabs on to column
            ' 5, and a zero in column 5 sends the cell back to column 4 of the last row.
            If DataGridView1.CurrentCell.ColumnIndex = 4 Then
                If DataGridView1.Item(4, AcctransBindingSource.Count - 1).Value > 0 Then
                    DataGridView1.Item(5, AcctransBindingSource.Count - 1).Value = 0 : newrowadd()
                Else
                    SendKeys.Send("{tab}")
                End If

            End If

            If DataGridView1.CurrentCell.ColumnIndex = 5 Then
                If DataGridView1.Item(5, AcctransBindingSource.Count - 1).Value > 0 Then
                    DataGridView1.Item(4, AcctransBindingSource.Count - 1).Value = 0 : newrowadd()
                Else
                    DataGridView1.CurrentCell = DataGridView1.Item(4, AcctransBindingSource.Count - 1)
                End If
            End If
        End If
    End Sub
 
    ''' <summary>
    ''' Called from Load when rtol is True; mirrors the form and the grid and sets Persian headers
    ''' for five grid columns.
    ''' </summary>
    Sub rtoleft()
        Me.RightToLeft = Windows.Forms.RightToLeft.Yes
        DataGridView1.RightToLeft = Windows.Forms.RightToLeft.Yes
        SortnoDataGridViewTextBoxColumn1.HeaderText = "ردیف"
        INTERNALDataGridViewTextBoxColumn1.HeaderText = "کد حساب"
        AccnameDataGridViewTextBoxColumn1.HeaderText = "نام حساب"
        DETAILSDataGridViewTextBoxColumn1.HeaderText = "توضیحات"
        DebitDataGridViewTextBoxColumn1.HeaderText = "بدهکار"
    End Sub

 
    ''' <summary>
    ''' Shows the picker's date through the shamsi default member in ShortDate form. Load fills the
    ''' same box in LongDate form, so the format changes once the date is changed.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        Dim u As New shamsi
        TextBox1.Text = u(shamsi.DateFormat.ShortDate, DateTimePicker1.Value)
    End Sub

    Private Sub Button1_Click_2(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        newrowadd()
    End Sub

    ''' <summary>
    ''' Fills the new row's cells directly: row number equal to the new count (the third row gets
    ''' 3), code 0, empty name and details, amount 0. It then puts the cursor on the code cell. The
    ''' zero code is what makes Enter there open Accounts_list, and the zero amount keeps the row
    ''' blank for deleteBlankRow until it is filled.
    ''' </summary>
    Sub newrowadd()
        AcctransBindingSource.AddNew()
        DataGridView1.Item(0, AcctransBindingSource.Count - 1).Value = AcctransBindingSource.Count
        DataGridView1.Item(1, AcctransBindingSource.Count - 1).Value = 0
        DataGridView1.Item(2, AcctransBindingSource.Count - 1).Value = ""
        DataGridView1.Item(3, AcctransBindingSource.Count - 1).Value = ""
        DataGridView1.Item(4, AcctransBindingSource.Count - 1).Value = 0
        DataGridView1.CurrentCell = DataGridView1.Item(1, AcctransBindingSource.Count - 1)
        DataGridView1.Refresh()
        DataGridView1.Focus()
    End Sub

    ''' <summary>
    ''' Enter in the reference box moves to the comments; Escape goes back to the date picker.
    ''' </summary>
    Private Sub GJEntry_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress, TextBox_RefNo.KeyPress
        If e.KeyChar = Chr(13) Then : TextBox_Comments.Focus()
        End If
        If e.KeyChar = Chr(27) Then
            DateTimePicker1.Focus()
        End If
    End Sub
    Public myadapt As New AccTrans_DataSetTableAdapters.acctrans_cashTableAdapter
    ''' <summary>
    ''' Fills a second dataset on its own adapter with the expense list and shows it in GroupBox1
    ''' over the form; Button2 closes that connection and hides the box. The connection is closed
    ''' first because a connection string can be changed only while the connection is closed.
    ''' </summary>
    Private Sub Button_journalList_Click(sender As System.Object, e As System.EventArgs) Handles Button_journalList.Click
        Dim cst As String = "Data Source=" & companydatafile
        AcctransTableAdapter1.Connection.Close()
        AcctransTableAdapter1.Connection.ConnectionString = cst
        AcctransTableAdapter1.Connection.Open()
        AcctransTableAdapter1.FillByExpenseList(Me.AccTrans_DataSet1.acctrans)


        GroupBox1.Location = New Point(13, 6)
        GroupBox1.Visible = True
        GroupBox1.Refresh()
    End Sub

    ''' <summary>
    ''' Enter on an empty comment adds a grid row at once. With text present, the first Enter only
    ''' sets leaveedit, and a second Enter straight after adds the row: typing "rent" then Enter,
    ''' Enter gives one new row. Escape goes back to the reference box.
    ''' </summary>
    Private Sub TextBox_Comments_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_Comments.KeyPress
        If e.KeyChar = Chr(27) Then : TextBox_RefNo.Focus()
        End If

        If Asc(e.KeyChar) <> 13 Then
            leaveedit = False
        End If

        If Asc(e.KeyChar) = 13 Then
            If TextBox_Comments.Text.Trim.Length = 0 Then
                Button1_Click_2(e, e)
            End If
            If leaveedit = True Then
                Button1_Click_2(e, e)
            End If
            leaveedit = True
        End If
    End Sub


    ''' <summary>
    ''' Each adapter's connection is pointed at companydatafile before its fill. Accounts rows
    ''' lacking internal, name or code are deleted before the cash accounts are filled, and the
    ''' grid's filter is set after its table is loaded.
    ''' </summary>
    Private Sub expenseForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        leaveedit = False
        Dim cst As String = "Data Source=" & companydatafile

        ' Sets the account list to type 1 here; KeyPress sets it again before each opening.
        Accounts_list.accounttypes = 1
        Accounts_list.Refresh()

        sql_cmd_datafile("delete from accounts where internal is NULL OR name is null OR code is null ;")

        AcctransTableAdapter.Connection.Close()
        AcctransTableAdapter.Connection.ConnectionString = cst
        AcctransTableAdapter.Connection.Open()
        ' Unposted acctrans rows (posted = 0) are loaded.
        AcctransTableAdapter.FillByUnPosted(Me.DataSet_acctrans.acctrans)
        ' A journal saved temporarily (its rows TYPE GJ) is unposted too; it stays out of this voucher.
        AcctransBindingSource.Filter = "TYPE IS NULL OR TYPE <> 'GJ'"

        AccountsTableAdapter.Connection.Close()
        AccountsTableAdapter.Connection.ConnectionString = cst
        AccountsTableAdapter.Connection.Open()
        AccountsTableAdapter.Fill(Me.DataSet_onlyCashaccounts1.accounts)
        ' As in cash_in: Mono's combo box leaves the first cash account unselected when its list is
        ' filled after binding (.NET's follows the list position).
        ComboBox1.SelectedIndex = BindingSource_onlycashAccounts.Position

        TextBox_internalno.Text = sql_lastdigit_datafile("acctrans", "number") + 1
        Dim u As New shamsi : TextBox1.Text = u(shamsi.DateFormat.LongDate, DateTimePicker1.Value)
        If rtol = True Then : rtoleft()
        End If

        DateTimePicker1.Focus()
    End Sub
    ''' <summary>
    ''' Shown and the form's GotFocus both send focus to the date picker, where entry starts.
    ''' </summary>
    Private Sub GJEntry_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        DateTimePicker1.Focus()

    End Sub
    ''' <summary>
    ''' A click in the Delete column removes the current binding row after confirmation. sortrows
    ''' then renumbers column 0 from 1, so deleting row 2 of 3 leaves 1, 2. Header clicks (row index
    ''' -1) are ignored.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.ColumnIndex = Delete.Index AndAlso e.RowIndex >= 0 Then
            If MessageBox.Show("Delete row " & DataGridView1.Item(0, e.RowIndex).Value.ToString & " ?", "Delete row", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                AcctransBindingSource.RemoveCurrent() : DataGridView1.Refresh() : calculatebalances() : sortrows() : DataGridView1.Refresh()
                If AcctransBindingSource.Count > 0 Then DataGridView1.CurrentCell = DataGridView1.Item(1, AcctransBindingSource.Count - 1)
                DataGridView1.Focus()
            End If
        End If
    End Sub
    Sub sortrows()
        For i = 0 To AcctransBindingSource.Count - 1
            DataGridView1.Item(0, i).Value = i + 1
        Next i
    End Sub
    ''' <summary>
    ''' Uses the same late-bound summing as totalamount, but over column 5 and up to the binding
    ''' source count.
    ''' </summary>
    Sub calculatebalances()
        TextBox_total.Text = 0
        For i = 0 To AcctransBindingSource.Count - 1

            TextBox_total.Text = TextBox_total.Text + DataGridView1.Item(5, i).Value
        Next i
    End Sub
 
    ''' <summary>
    ''' The number is read from TextBox_internalno before it is replaced, so the delete targets the
    ''' voucher just shown; CInt throws if the box holds no number.
    ''' </summary>
    Private Sub Button_new_Click(sender As System.Object, e As System.EventArgs) Handles Button_new.Click
        ' Discards the unposted acctrans rows stored under this voucher's number, not those of
        ' another voucher saved temporarily (a journal's).
        sql_cmd_datafile("delete from acctrans where (posted = 0) and (number = @number) ;", CInt(TextBox_internalno.Text))
        Me.DataSet_acctrans.acctrans.Clear()
        TextBox_internalno.Text = sql_lastdigit_datafile("acctrans", "number") + 1

        DataGridView1.Refresh()
        TextBox_Comments.Text = "" : TextBox_RefNo.Text = "" : DateTimePicker1.Focus()
    End Sub

    ''' <summary>
    ''' Sends the table's added, changed and deleted rows through AcctransTableAdapter.Update, then
    ''' clears the table and resets through Button_new_Click.
    ''' </summary>
    Private Sub Button_SaveUnposted_Click(sender As System.Object, e As System.EventArgs) Handles Button_SaveUnposted.Click
        AcctransTableAdapter.Update(Me.DataSet_acctrans.acctrans)
        Me.DataSet_acctrans.acctrans.Clear()
        MessageBox.Show("Journal number:" & TextBox_internalno.Text & " Unposted Has been saved", "Temporarly saving", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Button_new_Click(e, e)
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
 
    ''' <summary>
    ''' Closes the list's connection; Button_journalList_Click opens it again on its next use.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        AcctransTableAdapter1.Connection.Close()
        GroupBox1.Visible = False : GroupBox1.Refresh()
    End Sub

    ' As in GJEntry: Mono's grid adds a row with no data row behind it (always the last) when the
    ' DataView repeats ItemAdded for a committed new row; .NET's grid ignores the repeat.
    Private Sub AcctransBindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles AcctransBindingSource.ListChanged
        ' Only a count check: after an add, if the grid shows more rows than the binding source
        ' holds, its last row is removed.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso DataGridView1.Rows.Count > AcctransBindingSource.Count Then
            DataGridView1.Rows.RemoveAt(DataGridView1.Rows.Count - 1)
        End If
    End Sub

End Class
End Namespace
