' Runs the cash receipt voucher form. The user enters a date, a reference and a comment, then
' fills grid rows, each with an account and an amount. Saving writes every row as two
' AddRecordAcctrans records of type CI under the voucher number shown: one for the row's account
' and one for the cash account chosen in ComboBox1, with the amount on opposite sides. Load points
' the adapters at the company data file, loads the cash accounts and the unposted non-GJ rows, and
' proposes the next voucher number. Key handlers move focus from the date to the reference, the
' comments and the grid, where Enter steps across columns and appends rows.
Namespace garviTec
Public Class cash_in
    ''' <summary>
    ''' Set by TextBox_Comments_KeyPress: True after an Enter with no other key since, so a second
    ''' Enter in a row adds a grid row; any other key clears it, and Load starts it False.
    ''' </summary>
    Public leaveedit As Boolean
    ''' <summary>
    ''' Load points this adapter's connection at the company data file, together with the other two
    ''' adapters.
    ''' </summary>
    Public myadapt As New AccTrans_DataSetTableAdapters.acctrans_cashTableAdapter
    ''' <summary>
    ''' Focus on the form always goes to the date picker, which is the first field of the entry
    ''' chain.
    ''' </summary>
    Private Sub cash_receipt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        DateTimePicker1.Focus()
    End Sub
    Public Sub NewGJ()
        ' Proposes one more than what sql_lastdigit_datafile returns for acctrans.number; a return
        ' of 41 gives 42. Load and Button_new_Click use the same expression.
        TextBox_internalno.Text = (sql_lastdigit_datafile("acctrans", "number") + 1)
    End Sub
    Public Sub deleteBlankRow()
        ' Walks from the last row down, so removing a row does not shift the indices still to be
        ' visited. A row is removed when column 2 is blank or column 4 is empty or zero.
        For b As Integer = DataGridView1.Rows.Count - 1 To 0 Step -1
            If (IsDBNull(DataGridView1.Item(2, b).Value) OrElse DataGridView1.Item(2, b).Value.ToString.Trim = "" OrElse IsDBNull(DataGridView1.Item(4, b).Value) OrElse (DataGridView1.Item(4, b).Value = 0)) Then

                DataGridView1.Rows.Remove(DataGridView1.Rows.Item(b))

            End If

        Next
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_save.Click
        ' This first check counts binding-source rows, blank ones included.
        If AcctransBindingSource.Count = 0 Then
            MsgBox("Please add rows of voucher first !")


        ElseIf MessageBox.Show("Are you sure to save and post this voucher?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' Blank rows are stripped only after the user confirms, so answering No leaves the
            ' grid as it was; the count is checked again once they are removed.
            deleteBlankRow()
            If DataGridView1.Rows.Count = 0 Then
                MsgBox("Please add rows of voucher first !")
                Exit Sub
            End If
            Dim a As New AccTrans_DataSetTableAdapters.acctransTableAdapter
            Dim reco As Integer = 0

            ' Each remaining row produces a pair of records sharing the voucher number, reference,
            ' date, type CI and row index i.
            For i = 0 To DataGridView1.Rows.Count - 1

                Dim sort As Integer = DataGridView1(1, i).Value
                Dim internal As String = DataGridView1(2, i).Value
                Dim accountName As String = DataGridView1(3, i).Value
                Dim debit As Decimal = DataGridView1(4, i).Value
                ' This is the row's own record: it takes columns 1 to 3 and passes the amount as
                ' the second of the two amount arguments, with zero as the first.
                reco = AddRecordAcctrans(TextBox_internalno.Text, TextBox_RefNo.Text, "CI", 0, "", DateTimePicker1.Value.ToShortDateString, i, sort, internal, "", Decimal.Zero, debit, accountName, "Cash Payment: " & accountName, "پرداخت نقدی", False, TextBox_Comments.Text, "شرح فارسی", True)
                ' This is the cash-side record: the account comes from ComboBox1 and the amount
                ' moves to the first amount argument. A row of 500 gives (0, 500) for its account
                ' and (500, 0) for the cash account.
                reco = AddRecordAcctrans(TextBox_internalno.Text, TextBox_RefNo.Text, "CI", 0, "", DateTimePicker1.Value.ToShortDateString, i, ComboBox1.SelectedValue, ComboBox1.Text, "", debit, Decimal.Zero, accountName, "Cash Receipt: " & accountName, "دریافت نقدی", False, TextBox_Comments.Text, "شرح فارسی", True)

            Next

            MsgBox("Cash Receipt No:" & TextBox_internalno.Text & " Has been saved")
            ' Resets the form: the grid is cleared and the next voucher number is proposed.
            Button_new_Click(e, e)
        End If
    End Sub
    Private Sub DateTimePicker1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DateTimePicker1.KeyPress
        If e.KeyChar = Chr(Keys.Enter) Then
            TextBox_RefNo.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Starting an edit in one amount column zeroes the other column on that row, so a row carries
    ''' its amount in column 4 or column 5, never both at once.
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
            ' Once column 1 is committed with text, column 2 gets the name that sql_internal2name
            ' returns for it; an empty cell leaves column 2 as it is.
            If DataGridView1.Item(e.ColumnIndex, e.RowIndex).Value.ToString.Length > 0 Then
                DataGridView1.Item(2, e.RowIndex).Value = sql_internal2name(DataGridView1.Item(e.ColumnIndex, e.RowIndex).Value)

            End If
        End If
    End Sub
    Private Sub DataGridView1_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellLeave

        totalamount()
        ' As in GJEntry: clearing the voucher makes Mono's grid leave its current cell before it
        ' drops its rows; with no row left there is no last row to read.
        If AcctransBindingSource.Count = 0 Then Exit Sub
        ' This works on the last row rather than e.RowIndex, because new entries are always typed
        ' into the last row.
        If e.ColumnIndex = 1 Then
            If DataGridView1.Item(1, AcctransBindingSource.Count - 1).Value.ToString.Length > 0 Then
                DataGridView1.Item(2, AcctransBindingSource.Count - 1).Value = sql_internal2name(DataGridView1.Item(1, AcctransBindingSource.Count - 1).Value)

            End If
        End If
        If e.ColumnIndex = 4 Or e.ColumnIndex = 5 Then
            ' totalamount first resets the total to the column 4 sum, and calculatebalances then
            ' adds column 5 to it.
            totalamount()
            calculatebalances()
        End If
        ' A row is appended only when the last row has a positive account and a positive amount
        ' and the cursor is still on that row; leaving a cell on any other row adds nothing.
        If Not IsDBNull(DataGridView1.Item(INTERNAL_Column.Name, AcctransBindingSource.Count - 1).Value) And Not IsDBNull(DataGridView1.Item(Debit_Column.Name, AcctransBindingSource.Count - 1).Value) Then
            If ((DataGridView1.Item(INTERNAL_Column.Name, AcctransBindingSource.Count - 1).Value > 0 And DataGridView1.Item(Debit_Column.Name, AcctransBindingSource.Count - 1).Value > 0) AndAlso DataGridView1.CurrentCell.RowIndex = AcctransBindingSource.Count - 1) Then
                newrowadd()
            End If

        End If
    End Sub
    ' The grid's own Enter handling moves the current cell down a row before KeyPress runs, so the
    ' row Enter was pressed on is kept here.
    Private enterrow As Integer
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        ' Without a current cell, enterrow keeps the row recorded by the previous Enter.
        If e.KeyCode = Keys.Enter AndAlso DataGridView1.CurrentCell IsNot Nothing Then enterrow = DataGridView1.CurrentCell.RowIndex
    End Sub
    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        ' A "." typed in the account column offers to delete the current row.
        If e.KeyChar = "." Then
            If DataGridView1.CurrentCell.ColumnIndex = 1 Then
                If MsgBox("Delete row?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    AcctransBindingSource.RemoveCurrent()
                End If
            End If
        End If
        If e.KeyChar = Chr(Keys.Enter) Then
            If DataGridView1.CurrentCell.ColumnIndex = 0 Then
                SendKeys.Send("{tab}")
            End If
            If DataGridView1.CurrentCell.ColumnIndex = 1 Then ' to show account list
                ' This reads the row recorded in KeyDown. The account picker opens only when that
                ' row has no account yet, meaning blank or 0.
                If (DataGridView1.Item(1, enterrow).Value.ToString.Trim.Length = 0 OrElse DataGridView1.Item(1, enterrow).Value = 0) Then

                    ' Resetting to 0 means that closing the picker without a choice leaves 0, so
                    ' nothing is written to the row.
                    customers.Label_selectedInternal.Text = 0
                    customers.ShowDialog()
                    If Integer.Parse(customers.Label_selectedInternal.Text) > 0 Then
                        DataGridView1.Item(1, enterrow).Value = Integer.Parse(customers.Label_selectedInternal.Text)
                        DataGridView1.Item(2, enterrow).Value = customers.Label_SelectedCustomerName.Text
                    End If
                End If
                ' Two tabs from column 1 pass over the name column.
                SendKeys.Send("{tab}")
                SendKeys.Send("{tab}")
            End If
            If DataGridView1.CurrentCell.ColumnIndex = 2 Then
                SendKeys.Send("{tab}")


            End If
            If DataGridView1.CurrentCell.ColumnIndex = 3 Then
                SendKeys.Send("{tab}")


            End If


            If DataGridView1.CurrentCell.ColumnIndex = 4 Then
                ' Both amount branches test the last row. A positive column 4 zeroes column 5 and
                ' starts a new row; otherwise Tab moves on to column 5.
                If (DataGridView1.Item(4, AcctransBindingSource.Count - 1).Value > 0) Then
                    DataGridView1.Item(5, AcctransBindingSource.Count - 1).Value = 0
                    Call newrowadd()
                Else
                    SendKeys.Send("{tab}")
                End If
            End If
            If DataGridView1.CurrentCell.ColumnIndex = 5 Then
                ' A positive column 5 zeroes column 4 and starts a new row; otherwise the cursor
                ' goes back to column 4 of the last row.
                If (DataGridView1.Item(5, AcctransBindingSource.Count - 1).Value > 0) Then
                    DataGridView1.Item(4, AcctransBindingSource.Count - 1).Value = 0
                    Call newrowadd()
                Else
                    DataGridView1.CurrentCell = DataGridView1.Item(4, AcctransBindingSource.Count - 1)
                End If


            End If
        End If
    End Sub
    Sub rtoleft()
        ' Load calls this only when rtol is set. It mirrors the form and the grid and gives three
        ' columns Persian headers.
        Me.RightToLeft = Windows.Forms.RightToLeft.Yes
        Me.DataGridView1.RightToLeft = Windows.Forms.RightToLeft.Yes
        SortnoDataGridViewTextBoxColumn1.HeaderText = "ردیف"
        AccnameDataGridViewTextBoxColumn1.HeaderText = "نام حساب"
        DETAILSDataGridViewTextBoxColumn1.HeaderText = "توضیحات"

    End Sub
    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged
        Dim dateconv As New shamsi

        ' TextBox1 shows the chosen date converted by shamsi in its short format; Load writes the
        ' long format when the form opens.
        TextBox1.Text = dateconv(shamsi.DateFormat.ShortDate, DateTimePicker1.Value)
    End Sub
    Private Sub Button1_Click_2(sender As Object, e As EventArgs) Handles Button1.Click
        Call newrowadd()
    End Sub

    Sub newrowadd()
        ' The total is refreshed before the row is added, so it covers only the rows that already
        ' exist.
        totalamount()
        Me.AcctransBindingSource.AddNew()
        ' The new row's number is the new count, so a fourth row gets 4. Its account is 0, its
        ' text cells are blank and column 4 is 0, while column 5 is left unset.
        DataGridView1.Item(0, AcctransBindingSource.Count - 1).Value = AcctransBindingSource.Count
        DataGridView1.Item(1, AcctransBindingSource.Count - 1).Value = 0
        DataGridView1.Item(2, AcctransBindingSource.Count - 1).Value = ""
        DataGridView1.Item(3, AcctransBindingSource.Count - 1).Value = ""
        DataGridView1.Item(4, AcctransBindingSource.Count - 1).Value = 0

        ' The cursor lands on the new row's account column, ready for Enter to open the picker.
        DataGridView1.CurrentCell = DataGridView1.Item(1, AcctransBindingSource.Count - 1)
        DataGridView1.Refresh()


        DataGridView1.Focus()
    End Sub

    Private Sub GJEntry_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress, TextBox_RefNo.KeyPress
        ' The form and the reference box share this handler: Enter goes on to the comments, and
        ' Escape goes back to the date.
        If e.KeyChar = Chr(Keys.Enter) Then
            TextBox_Comments.Focus()
        End If
        If e.KeyChar = Chr(Keys.Escape) Then
            DateTimePicker1.Focus()
        End If
    End Sub

    Private Sub Button_journalList_Click(sender As Object, e As EventArgs) Handles Button_journalList.Click

        ' The journal list opens only when sql_exists_voucher_in_table reports a voucher;
        ' otherwise a notice is shown.
        If sql_exists_voucher_in_table() Then
            GJ_lists.Show()
        Else
            MessageBox.Show("There is no posted voucher", "Vouchers in Journal Entries", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub TextBox_Comments_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox_Comments.KeyPress
        If e.KeyChar = Chr(Keys.Escape) Then
            TextBox_RefNo.Focus()
        End If
        ' Enter with empty comments adds a grid row at once. With text, the first Enter only arms
        ' leaveedit; typing "rent" then pressing Enter twice gives one new row.
        If (e.KeyChar <> Chr(Keys.Enter)) Then
            leaveedit = False
        End If
        If e.KeyChar = Chr(Keys.Enter) Then
            If TextBox_Comments.Text.Trim.Length = 0 Then
                Button1_Click_2(e, e)
            End If
            If (leaveedit = True) Then
                Button1_Click_2(e, e)
            End If
            leaveedit = True
        End If
    End Sub

    Private Sub GJEntry_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        DateTimePicker1.Focus()
    End Sub

    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A click on the Delete column of a data row asks first. It then removes the binding
        ' source's current row, adds column 5 to the total and renumbers the rows.
        If e.ColumnIndex = Delete.Index AndAlso e.RowIndex >= 0 Then
            If MessageBox.Show("Delete row " & DataGridView1(0, e.RowIndex).Value.ToString & " ?", "Delete row", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                AcctransBindingSource.RemoveCurrent()
                DataGridView1.Refresh()
                calculatebalances()
                sortrows()
                DataGridView1.Refresh()
                ' When the last remaining row is deleted, there is no cell left to select.
                If AcctransBindingSource.Count > 0 Then
                    DataGridView1.CurrentCell = DataGridView1.Item(1, AcctransBindingSource.Count - 1)
                End If
                DataGridView1.Focus()
            End If
        End If
    End Sub
    Sub sortrows()

        ' Renumbers column 0 from 1 in binding-source order; deleting row 2 of 4 leaves 1, 2, 3.
        For i = 0 To AcctransBindingSource.Count - 1
            DataGridView1.Item(0, i).Value = i + 1

        Next
    End Sub
    Sub totalamount()

        ' Text is assigned a number and added to numbers, which needs Option Strict off. "+" with
        ' a string and a number adds them instead of joining them, so "0" + 100 + 250 gives 350.
        TextBox_total.Text = 0

        ' This sums column 4 over every grid row.
        For b = 0 To DataGridView1.Rows.Count - 1
            TextBox_total.Text = TextBox_total.Text + DataGridView1.Rows(b).Cells(4).Value

        Next
    End Sub
    Sub calculatebalances()

        ' Column 5 is added to the total already in place, without resetting it. With column 4
        ' values 100 and 0 and column 5 values 0 and 50, totalamount followed by this gives 150.
        For i = 0 To AcctransBindingSource.Count - 1
            TextBox_total.Text = TextBox_total.Text + DataGridView1.Item(5, i).Value
        Next
    End Sub

    Private Sub Button_new_Click(sender As Object, e As EventArgs) Handles Button_new.Click
        ' Starting a new voucher deletes the unposted rows stored under the voucher number shown,
        ' not those of another voucher saved temporarily (a journal's).
        sql_cmd_datafile("delete from acctrans where (posted = 0) and (number = @number) ;", CInt(TextBox_internalno.Text))
        ' Clearing the dataset empties the grid. The next number is read after the delete, so that
        ' delete can lower it.
        Me.DataSet_acctrans.acctrans.Clear()

        TextBox_internalno.Text = (sql_lastdigit_datafile("acctrans", "number") + 1)

        DataGridView1.Refresh()
        TextBox_Comments.Text = ""
        TextBox_RefNo.Text = ""
        DateTimePicker1.Focus()
    End Sub

    Private Sub Button_SaveUnposted_Click(sender As Object, e As EventArgs) Handles Button_SaveUnposted.Click
        ' Writes the grid rows through the table adapter without posting them. The designer keeps
        ' this button hidden, and the rows go in with posted and NUMBER empty (the grid has no such
        ' columns), so FillByUnPosted (posted = 0) does not load them again.
        AcctransTableAdapter.Update(Me.DataSet_acctrans.acctrans)
        Me.DataSet_acctrans.acctrans.Clear()

        MessageBox.Show("Journal number:" & TextBox_internalno.Text & " Unposted Has been saved", "Temporarly saving", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Button_new_Click(e, e)

    End Sub

    Private Sub cash_receipt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        leaveedit = False
        ' All three adapters are closed, given this connection string and reopened, so every query
        ' reads the company data file.
        Dim mystr As String = "Data Source=" & companydatafile

        Accounts_list.accounttypes = 0
        Accounts_list.Refresh()
        ' Account rows missing an internal number, a name or a code are removed before any list is
        ' filled.
        sql_cmd_datafile("delete from accounts where internal is NULL OR name is null OR code is null ;")
        AcctransTableAdapter.Connection.Close()
        AcctransTableAdapter.Connection.ConnectionString = mystr

        AcctransTableAdapter.Connection.Open()
        myadapt.Connection.Close()
        myadapt.Connection.ConnectionString = mystr
        myadapt.Connection.Open()
        AccountsTableAdapter.Connection.Close()
        AccountsTableAdapter.Connection.ConnectionString = mystr
        AccountsTableAdapter.Connection.Open()
        ' This fills the cash-account list that ComboBox1 shows. Its selected value becomes the
        ' cash side of every saved row.
        Me.AccountsTableAdapter.Fill(Me.DataSet_onlyCashaccounts1.accounts)
        ' Mono's combo box shows the first cash account but leaves it unselected when its list is
        ' filled after binding (.NET's follows the list position), so the posting would read no
        ' SelectedValue; it is set to the list position here.
        ComboBox1.SelectedIndex = BindingSource_onlycashAccounts.Position

        ' Unposted rows are loaded into the grid so that earlier work can be resumed.
        Me.AcctransTableAdapter.FillByUnPosted(Me.DataSet_acctrans.acctrans)
        ' A journal saved temporarily (its rows TYPE GJ) is unposted too; it stays out of this voucher.
        AcctransBindingSource.Filter = "TYPE IS NULL OR TYPE <> 'GJ'"
        TextBox_internalno.Text = (sql_lastdigit_datafile("acctrans", "number") + 1)
        Dim dateconv As New shamsi
        TextBox1.Text = dateconv(shamsi.DateFormat.LongDate, DateTimePicker1.Value)
        If rtol Then
            rtoleft()
        End If
        DateTimePicker1.Focus()
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ' As in GJEntry: Mono's grid adds a row with no data row behind it (always the last) when the
    ' DataView repeats ItemAdded for a committed new row; .NET's grid ignores the repeat.
    Private Sub AcctransBindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles AcctransBindingSource.ListChanged
        ' Compares the grid's row count with the binding source's count, so only a surplus last
        ' row is removed.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso DataGridView1.Rows.Count > AcctransBindingSource.Count Then
            DataGridView1.Rows.RemoveAt(DataGridView1.Rows.Count - 1)
        End If
    End Sub


End Class
End Namespace
