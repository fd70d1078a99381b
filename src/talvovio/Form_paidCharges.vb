Namespace talvovio
Public Class Form_paidCharges
    ''' <summary>
    ''' Mono's BindingSource drops a DataMember set before a DataSource that is another BindingSource
    ''' (the designer's order), leaving the grid on that BindingSource's read-only list: set it again
    ''' before the grid binds. With a new row, Mono's grid opens a pending row in the list's
    ''' BindingSource and then shows none of the vouchers filled after it: the read-only list gets no
    ''' new row.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        VoucherdtlsBindingSource1.DataMember = "voucher_dtls"
        DataGridView_list.AllowUserToAddRows = False
    End Sub

    ''' <summary>
    ''' When an added row is committed, the DataView raises ItemAdded for it a second time: .NET's grid
    ''' ignores the repeat, Mono's appends a grid row with no data row behind it (always the last),
    ''' which is dropped here. Mono's grid also leaves the first row added to an empty grid without a
    ''' current cell (.NET's follows the binding position onto it), which Bt_AddRow_Click reads.
    ''' </summary>
    Private Sub VoucherdtlsBindingSource1_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles VoucherdtlsBindingSource1.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            If DataGridView1.Rows.Count > VoucherdtlsBindingSource1.Count Then DataGridView1.Rows.RemoveAt(DataGridView1.Rows.Count - 1)
            If DataGridView1.CurrentRow Is Nothing Then DataGridView1.CurrentCell = DataGridView1(0, e.NewIndex)
        End If
    End Sub


    ''' <summary>
    ''' If no currency matches the base symbol, pos stays 0 and the first item is selected. An empty
    ''' list makes this assignment throw.
    ''' </summary>
    Private Sub Form_paidCharges_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim mylist As List(Of String) = listofCurrencies()
        Dim baseCurrency As String = BaseCurrencySymbol()


        Dim pos As Integer = 0
        For i = 0 To mylist.Count - 1
            ComboBox1.Items.Add(mylist(i))
            If mylist(i) = baseCurrency Then
                pos = i
            End If
        Next
        ComboBox1.SelectedIndex = pos

        Bt_new_Click(sender, e)
        SendKeys.Send("{TAB}")
        tx_voucherID.Focus()
    End Sub


    ''' <summary>
    ''' Clears any loaded voucher, takes the next system ID and reopens the details adapter on the
    ''' active connection. Each new voucher starts with cash account 10000.
    ''' </summary>
    Private Sub Bt_new_Click(sender As Object, e As EventArgs) Handles Bt_new.Click
        DataGridView_list.Visible = False
        ' Mono's grid stays on an edited cell of the rows cleared below (a line left in edit, such as a blank
        ' New Row line): the edit is dropped first, or the grid keeps pointing at a row that is gone.
        DataGridView1.CancelEdit()
        DataSet_journal.Clear()
        tx_voucher_system_id.Text = LastIDforJournalEntry()
        Voucher_dtlsTableAdapter.Connection.Close()
        Voucher_dtlsTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        Voucher_dtlsTableAdapter.Connection.Open()

        tx_CashID.Text = 10000
        Tx_CashAccountName.Text = IDtoaccName(tx_CashID.Text)

        tx_voucherID.Focus()
    End Sub

    ''' <summary>
    ''' RemoveCurrent removes the row at the binding position, which the click has made current.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        If e.ColumnIndex = _Column_delete.Index AndAlso e.RowIndex >= 0 Then
            VoucherdtlsBindingSource1.RemoveCurrent()
            calculat_total()
            DataGridView1.Focus()
        End If
    End Sub


    ''' <summary>
    ''' An emptied account ID becomes 0, and only a positive ID looks up its name.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        If e.ColumnIndex = _Column_AccountID.Index Then
            If IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountID.Index).Value) Then
                DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountID.Index).Value = 0
            ElseIf DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountID.Index).Value > 0 Then
                DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountName.Index).Value = IDtoaccName(DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountID.Index).Value)
            End If
        End If
        If e.ColumnIndex = _Column_Amount.Index Then
            calculat_total()
        End If
    End Sub

    ''' <summary>
    ''' The grid is EditProgrammatically, so these columns have to start editing here. S/N is
    ''' skipped with TAB.
    ''' </summary>
    Private Sub DataGridView1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEnter

        If e.ColumnIndex = _column_CurrencyName.Index Then
        End If

        If e.ColumnIndex = _Column_Sortno.Index Then
            SendKeys.Send("{TAB}")
        End If

        If e.ColumnIndex = _Column_Amount.Index Or e.ColumnIndex = _Column_AccountID.Index Or e.ColumnIndex = _Column_Description.Index Then
            DataGridView1.BeginEdit(True)
        End If

    End Sub

    ''' <summary>
    ''' A zero account ID or a blank name opens the expense picker. The checkbox is reset first so
    ''' an earlier pick is not reused when the dialog is closed without choosing.
    ''' </summary>
    Private Sub DataGridView1_CellLeave(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellLeave
        ' Clearing the voucher makes Mono's grid leave its current cell after the rows behind it are
        ' gone (their cells read Nothing): there is no row to look at then.
        If VoucherdtlsBindingSource1.Count = 0 Then Exit Sub
        If e.ColumnIndex = _Column_AccountID.Index AndAlso (DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountID.Index).Value = 0 _
                    Or DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountName.Index).Value.ToString.Trim.Length = 0) Then
            Form_list_expenses.CheckBox_selected.Checked = False
            Form_list_expenses.ShowDialog()
            If Form_list_expenses.CheckBox_selected.Checked Then
                DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountID.Index).Value = Form_list_expenses.TextBox_accountID.Text
                DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountName.Index).Value = Form_list_expenses.TextBox_AccountName.Text
            End If
        End If

    End Sub

    Private Sub tx_CashID_KeyDown(sender As Object, e As KeyEventArgs) Handles tx_CashID.KeyDown

    End Sub
    ''' <summary>
    ''' Enter with a blank or 0 ID opens the asset account picker. Focus always ends on
    ''' tx_voucherID, even after the grid is focused. Letters are rejected, but punctuation is not.
    ''' </summary>
    Private Sub tx_CashID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tx_CashID.KeyPress
        If e.KeyChar = Chr(13) Then
            If IsDBNull(tx_CashID.Text) Then tx_CashID.Text = 0
            If tx_CashID.Text.Trim = "" Then tx_CashID.Text = 0
            If e.KeyChar = Chr(13) And tx_CashID.Text = 0 Then
                Form_list_accounts_Assets.ShowDialog()
                If Form_list_accounts_Assets.CheckBox_selected.Checked Then
                    tx_CashID.Text = Form_list_accounts_Assets.TextBox_accountID.Text
                    Tx_CashAccountName.Text = Form_list_accounts_Assets.TextBox_AccountName.Text
                    DataGridView1.Focus()
                End If
            End If
            tx_voucherID.Focus()
        Else
            Dim digits As String = "0123456789"
            If Char.IsLetterOrDigit(e.KeyChar) And digits.IndexOf(e.KeyChar) = -1 Then
                MsgBox("Please enter digit only for user ID")
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sending UP after TAB cancels the grid's own move down on Enter, so Enter moves right along
    ''' the same row. The last row has no row below it, so UP is skipped there.
    ''' </summary>
    Private Sub DataGridView1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DataGridView1.KeyPress
        If e.KeyChar = Chr(13) Then
            SendKeys.Send("{TAB}")
            If DataGridView1.CurrentRow.Index < DataGridView1.Rows.Count - 1 Then
                SendKeys.Send("{UP}")
            End If
        End If
    End Sub

    Private Sub tx_voucherID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tx_voucherID.KeyPress
        If e.KeyChar = Chr(13) Then
            tx_comments.Focus()
        End If
    End Sub

    Private Sub tx_voucherID_TextChanged(sender As Object, e As EventArgs) Handles tx_voucherID.TextChanged

    End Sub


    ''' <summary>
    ''' Enter in the comments box adds the first grid row.
    ''' </summary>
    Private Sub tx_comments_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tx_comments.KeyPress
        If e.KeyChar = Chr(13) Then
            Bt_AddRow_Click(e, e)
            DataGridView1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Sortno is one more than the highest sortno of the other rows, so it is 1-based. CurrencyID and CurrencyRate are
    ''' always 1; only the currency name follows ComboBox1.
    ''' </summary>
    Private Sub Bt_AddRow_Click(sender As Object, e As EventArgs) Handles Bt_AddRow.Click
        VoucherdtlsBindingSource1.AddNew()
        VoucherdtlsBindingSource1.MoveLast()
        Dim r As Integer = DataGridView1.CurrentRow.Index
        Dim nextSort As Integer = 1
        For Each row As DataGridViewRow In DataGridView1.Rows
            If row.Index <> r AndAlso IsNumeric(row.Cells(_Column_Sortno.Name).Value) AndAlso CInt(row.Cells(_Column_Sortno.Name).Value) >= nextSort Then nextSort = CInt(row.Cells(_Column_Sortno.Name).Value) + 1
        Next
        DataGridView1.Rows(r).Cells(_Column_Sortno.Name).Value = nextSort
        DataGridView1.Rows(r).Cells(_Column_AccountID.Name).Value = 0
        DataGridView1.Rows(r).Cells(_Column_AccountName.Name).Value = ""
        DataGridView1.Rows(r).Cells(_Column_Description.Name).Value = ""
        DataGridView1.Rows(r).Cells(_Column_Amount.Name).Value = 0
        DataGridView1.Rows(r).Cells(_Column_CurrencyRate.Name).Value = 1
        DataGridView1.Rows(r).Cells(_Column_CurrencyID.Name).Value = 1
        DataGridView1.Rows(r).Cells(_column_CurrencyName.Name).Value = ComboBox1.Text
        ' Mono's grid is already editing the new row's cell in the current column and keeps its empty
        ' text, which it does not commit to a number cell (the cursor could not leave an empty amount):
        ' the edit takes the values just set.
        DataGridView1.RefreshEdit()
        calculat_total()
        DataGridView1.CurrentCell = DataGridView1.Rows(r).Cells(_Column_AccountID.Name)
        DataGridView1.Focus()

    End Sub
    ''' <summary>
    ''' Text + Value adds as numbers and does not join strings, because the cell value is numeric.
    ''' For example, amounts 25 and 10.5 give "0" + 25 = 25, then "25" + 10.5 = 35.5. A DBNull
    ''' amount would throw here.
    ''' </summary>
    Public Sub calculat_total()
        TextBox_total.Text = 0
        For i = 0 To DataGridView1.Rows.Count - 1
            TextBox_total.Text = TextBox_total.Text + DataGridView1.Rows(i).Cells(_Column_Amount.Name).Value
        Next
    End Sub

    Private Sub DateTimePicker1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DateTimePicker1.KeyPress
        If e.KeyChar = Chr(13) Then
            tx_comments.Focus()
        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub
    ''' <summary>
    ''' Each grid row is saved as two detail entries: a debit to the expense account with the cash
    ''' account as its counterpart, and a matching credit to the cash account with the expense
    ''' account as its counterpart. Details are written only when the header insert returns True.
    ''' </summary>
    Private Sub BT_post_Click(sender As Object, e As EventArgs) Handles BT_post.Click
        If insertvouchersHeader(tx_voucher_system_id.Text, tx_voucher_system_id.Text, tx_voucherID.Text, 0, DateTimePicker1.Value, Now, 1, tx_comments.Text, 61, 1, 1, 125478) Then
            Dim _i As Integer = 0
            For _i = 0 To DataGridView1.Rows.Count - 1
                Dim sortno As Integer = DataGridView1.Rows(_i).Cells(_Column_Sortno.Name).Value
                Dim accountID As Integer = DataGridView1.Rows(_i).Cells(_Column_AccountID.Name).Value
                Dim accountName As String = DataGridView1.Rows(_i).Cells(_Column_AccountName.Name).Value
                Dim description As String = DataGridView1.Rows(_i).Cells(_Column_Description.Name).Value
                Dim amount As Decimal = DataGridView1.Rows(_i).Cells(_Column_Amount.Name).Value
                Dim currencyName As String = DataGridView1.Rows(_i).Cells(_column_CurrencyName.Name).Value
                Dim caccountID As Integer = tx_CashID.Text
                insertvouchersdetails(sortno * 2 - 1, sortno * 2 - 1, accountID, accountName, description, amount, 0, 1, 1, 0, currencyName, tx_voucher_system_id.Text,
                                          DateTimePicker1.Value, tx_CashID.Text, Tx_CashAccountName.Text, VoucherType_expense_payment,
                                          amount, 0)

                ' The debit entry takes sortno * 2 - 1 and the credit entry sortno * 2, so row 1 writes sortno 1 and 2.
                insertvouchersdetails(sortno * 2, sortno * 2, caccountID, Tx_CashAccountName.Text, description, 0, amount, 1, 1, 0, currencyName, tx_voucher_system_id.Text,
                         DateTimePicker1.Value, accountID, accountName, VoucherType_expense_payment, 0, amount)
            Next
            MsgBox("Expense Voucher has been saved")
            Bt_new_Click(e, e)
        End If
    End Sub

    ''' <summary>
    ''' After a confirmed, successful delete the list is reloaded from the database.
    ''' </summary>
    Private Sub DataGridView_list_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_list.CellContentClick
        If e.ColumnIndex = _Column_edit_Delete.Index AndAlso e.RowIndex >= 0 Then
            Dim v As Integer = DataGridView_list.Rows(e.RowIndex).Cells(_column_Et_Voucherid.Name).Value
            If MsgBox("Are you sure to Delete voucher #: " & v.ToString, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If Delete_vouchers(v) Then
                    MsgBox("deleted")
                    Button_list_Click(e, e)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clearing the DataSet also empties the voucher_dtls rows still being edited in DataGridView1.
    ''' </summary>
    Private Sub Button_list_Click(sender As Object, e As EventArgs) Handles Button_list.Click
        Voucher_hdrTableAdapter.Connection.Close()
        Voucher_hdrTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        Voucher_hdrTableAdapter.Connection.Open()
        ' As in Bt_new_Click: a line left in edit is dropped before the rows are cleared.
        DataGridView1.CancelEdit()
        DataSet_journal.Clear()
        Voucher_hdrTableAdapter.FillByExpenseVouchers_61(DataSet_journal.voucher_hdr)
        ' The shade goes to the front first, so the list group box that follows is raised above
        ' it.
        Panel_shade.BringToFront()
        GroupBox_list.Visible = True
        GroupBox_list.BringToFront()
        Panel_shade.Visible = True
        DataGridView_list.Visible = True
        DataGridView_list.BringToFront()
        DataGridView_list.Refresh()
        DataGridView_list.Focus()
    End Sub

    Private Sub GroupBox2_Enter(sender As Object, e As EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub

    Private Sub Label15_Click(sender As Object, e As EventArgs) Handles Label15.Click

    End Sub


    Private Sub Tx_CashAccountName_TextChanged(sender As Object, e As EventArgs) Handles Tx_CashAccountName.TextChanged

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        GroupBox_list.Visible = False
        Panel_shade.Visible = False
    End Sub

    Private Sub tx_CashID_TextChanged(sender As Object, e As EventArgs) Handles tx_CashID.TextChanged

    End Sub

    Private Sub tx_CashID_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles tx_CashID.Validating

    End Sub
End Class
End Namespace
