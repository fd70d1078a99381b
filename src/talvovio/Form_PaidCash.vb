Namespace talvovio
Public Class Form_PaidCash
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

    Private Sub Form_paidCharges_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'mybase load
        'currency symbol
        Dim Currencies As List(Of String) = listofCurrencies()
        Dim BaseCurrency As String = BaseCurrencySymbol()
        Dim default_currency_index As Integer = 0

        ' If no currency matches BaseCurrencySymbol, index 0 stays selected. An empty list makes
        ' SelectedIndex = 0 throw.
        For i = 0 To Currencies.Count - 1
            Me.ComboBox1.Items().Add(Currencies(i))
            If Currencies(i) = BaseCurrency Then
                default_currency_index = i
            End If
        Next
        'set default currency index
        Me.ComboBox1.SelectedIndex = default_currency_index

        Bt_new_Click(sender, e)
        SendKeys.Send("{TAB}")
        tx_voucherID.Focus()
    End Sub

    Private Sub Bt_new_Click(sender As Object, e As EventArgs) Handles Bt_new.Click
        'hide list
        DataGridView_list.Visible = False
        ' Mono's grid stays on an edited cell of the rows cleared below (a line left in edit, such as a blank
        ' New Row line): the edit is dropped first, or the grid keeps pointing at a row that is gone.
        DataGridView1.CancelEdit()
        'display next voucher system ID
        DataSet_journal.Clear()
        tx_voucher_system_id.Text = LastIDforJournalEntry()


        ' ConnectionString can only be changed on a closed connection, hence close, set, then
        ' reopen.
        Voucher_dtlsTableAdapter.Connection.Close()
        Voucher_dtlsTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        Voucher_dtlsTableAdapter.Connection.Open()

        '10000 as a standard to our database
        tx_CashID.Text = 10000
        Tx_CashAccountName.Text = IDtoaccName(tx_CashID.Text)

        tx_voucherID.Focus()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit

        If e.ColumnIndex = _Column_AccountID.Index Then
            'account number changed
            If IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountID.Index).Value) Then
                ' DBNull is set to 0 so the > 0 test below and the = 0 test in CellLeave can
                ' compare it.
                DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountID.Index).Value = 0
            End If
            If DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountID.Index).Value > 0 Then
                DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountName.Index).Value = IDtoaccName(DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountID.Index).Value)
            End If
        End If
        If e.ColumnIndex = _Column_Amount.Index Then
            calculat_total()
        End If

    End Sub


    Private Sub DataGridView1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEnter


        If e.ColumnIndex = _column_CurrencyName.Index Then
        End If


        ' S/N is skipped on entry so the cursor lands on an editable cell.
        If e.ColumnIndex = _Column_Sortno.Index Then
            SendKeys.Send("{TAB}")
        End If


        ' The grid's EditMode is EditProgrammatically, so these cells only become editable through
        ' this BeginEdit.
        If e.ColumnIndex = _Column_Amount.Index Or e.ColumnIndex = _Column_AccountID.Index Or e.ColumnIndex = _Column_Description.Index Then
            DataGridView1.BeginEdit(True)
        End If

    End Sub

    Private Sub DataGridView1_CellLeave(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellLeave
        ' Clearing the voucher makes Mono's grid leave its current cell after the rows behind it are
        ' gone (their cells read Nothing): there is no row to look at then.
        If VoucherdtlsBindingSource1.Count = 0 Then Exit Sub

        ' Leaving Payee # with ID 0 or a blank name opens the vendor picker. CheckBox_selected is
        ' cleared first so a tick left from an earlier pick is not read as a new choice. On cancel
        ' the row stays as it was.
        If (e.ColumnIndex = _Column_AccountID.Index) _
            And (DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountID.Index).Value = 0 _
         Or DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountName.Index).Value.ToString.Trim.Length = 0) Then

            'select a vendor account
            Form_buyer_list.CheckBox_selected.Checked = False
            Form_buyer_list.CheckBox_Vendors.Checked = True
            Form_buyer_list.ShowDialog()
            If Form_buyer_list.CheckBox_selected.Checked = True Then
                DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountID.Index).Value = Form_buyer_list.tx_customerCode.Text
                DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountName.Index).Value = Form_buyer_list.tx_customerName.Text
            Else
                MessageBox.Show("Please select a client", "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, False)
            End If
        End If

    End Sub

    Private Sub tx_CashID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tx_CashID.KeyPress


        ' Val reads leading digits only: "abc" gives 0 and opens the picker, while "12ab" gives 12
        ' and does not.
        If (e.KeyChar = Chr(13)) AndAlso Val(tx_CashID.Text) = 0 Then
            'select a cash account
            Form_list_accounts_Assets.ShowDialog()
            If Form_list_accounts_Assets.CheckBox_selected.Checked = True Then
                tx_CashID.Text = Form_list_accounts_Assets.TextBox_accountID.Text
                Tx_CashAccountName.Text = Form_list_accounts_Assets.TextBox_AccountName.Text
                DataGridView1.Focus()
            End If
        End If

    End Sub

    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        If e.KeyChar = Chr(13) Then ' Enter key -> next cell
            SendKeys.Send("{TAB}")
            If (DataGridView1.CurrentRow.Index < DataGridView1.Rows.Count - 1) Then SendKeys.Send("{UP}")
        End If

    End Sub

    Private Sub tx_voucherID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tx_voucherID.KeyPress
        If e.KeyChar = Chr(13) Then
            tx_comments.Focus()
        End If
    End Sub

    Private Sub tx_voucherID_TextChanged(sender As Object, e As EventArgs) Handles tx_voucherID.TextChanged

    End Sub

    Private Sub tx_comments_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tx_comments.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Each Enter here adds another row.
            Bt_AddRow_Click(e, e)
            DataGridView1.Focus()
        End If
    End Sub

    Private Sub Bt_AddRow_Click(sender As Object, e As EventArgs) Handles Bt_AddRow.Click
        ' MoveLast makes the added row current, which CurrentRow.Index relies on below.
        VoucherdtlsBindingSource1.AddNew()
        VoucherdtlsBindingSource1.MoveLast()

        Dim A As Integer = DataGridView1.CurrentRow.Index
        ' AllowUserToAddRows is False, so Rows.Count after AddNew is the new row's 1-based
        ' position, e.g. 3 for the third row.
        DataGridView1.Rows(A).Cells(_Column_Sortno.Name).Value = DataGridView1.Rows.Count
        DataGridView1.Rows(A).Cells(_Column_AccountID.Name).Value = 0
        DataGridView1.Rows(A).Cells(_Column_AccountName.Name).Value = ""
        DataGridView1.Rows(A).Cells(_Column_Description.Name).Value = ""
        DataGridView1.Rows(A).Cells(_Column_Amount.Name).Value = 0

        ' Rate and currency ID are always 1 here; only the name follows ComboBox1.
        DataGridView1.Rows(A).Cells(_Column_CurrencyRate.Name).Value = 1
        DataGridView1.Rows(A).Cells(_Column_CurrencyID.Name).Value = 1
        DataGridView1.Rows(A).Cells(_column_CurrencyName.Name).Value = ComboBox1.Text

        ' Mono's grid is already editing the new row's cell in the current column and keeps its empty
        ' text, which it does not commit to a number cell (the cursor could not leave an empty amount):
        ' the edit takes the values just set.
        DataGridView1.RefreshEdit()

        calculat_total()

        'send cursor to the last row
        DataGridView1.CurrentCell = DataGridView1.Rows(A).Cells(_Column_AccountID.Name)
        DataGridView1.Focus()
    End Sub
    Sub calculat_total()
        TextBox_total.Text = 0
        For i = 0 To DataGridView1.Rows.Count - 1
            ' With one string and one numeric operand, + adds numerically: "0" + 150 gives 150,
            ' then "150" + 25.5 gives 175.5.
            TextBox_total.Text = TextBox_total.Text + DataGridView1.Rows(i).Cells(_Column_Amount.Name).Value
        Next
    End Sub

    Private Sub DateTimePicker1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DateTimePicker1.KeyPress
        If e.KeyChar = Chr(13) Then ' Enter key -> comments
            tx_comments.Focus()
        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    Private Sub BT_post_Click(sender As Object, e As EventArgs) Handles BT_post.Click
        ' Detail lines are written only when the header insert returns True, so a failed header
        ' leaves no orphan details.
        ' The header takes the cash-payment type (50) its lines and the payment list use.
        If insertvouchersHeader(tx_voucher_system_id.Text, tx_voucher_system_id.Text, tx_voucherID.Text, False, DateTimePicker1.Value, Now, 1, tx_comments.Text, VoucherType_Cash_payment, 1, 1, 125478) Then

            'insert segregated amounts
            Dim Ac_ID As Integer
            Dim ac_name As String
            Dim ac_description As String
            Dim ac_amount As Decimal
            Dim ac_currency As String
            Dim ac_sortno As Integer

            'insert cash ID
            Dim ac_cash_ID As Integer

            ' Every grid row becomes two detail lines, a debit to the payee and a credit to the
            ' cash account. There is no check on account or amount, so a row with amount 0 still
            ' writes both lines.
            For i = 0 To DataGridView1.Rows.Count - 1
                ' Bt_AddRow_Click fills every cell of a new row, so these implicit conversions do
                ' not meet DBNull for rows added there.
                ac_sortno = DataGridView1.Rows(i).Cells(_Column_Sortno.Name).Value
                Ac_ID = DataGridView1.Rows(i).Cells(_Column_AccountID.Name).Value
                ac_name = DataGridView1.Rows(i).Cells(_Column_AccountName.Name).Value
                ac_description = DataGridView1.Rows(i).Cells(_Column_Description.Name).Value
                ac_amount = DataGridView1.Rows(i).Cells(_Column_Amount.Name).Value
                ac_currency = DataGridView1.Rows(i).Cells(_column_CurrencyName.Name).Value


                'cash ID
                ac_cash_ID = tx_CashID.Text


                ' The debit line takes twice the row's sort number - 1 and the credit line takes
                ' twice the sort number. Each line names the other side's account as its counter account.
                insertvouchersdetails(ac_sortno * 2 - 1, ac_sortno * 2 - 1, Ac_ID, ac_name, ac_description, ac_amount, 0, 1, 1, 0, ac_currency, tx_voucher_system_id.Text, DateTimePicker1.Value, tx_CashID.Text, Tx_CashAccountName.Text, VoucherType_Cash_payment, ac_amount, 0)

                'Inserting Credit on CAsh account

                insertvouchersdetails(ac_sortno * 2, ac_sortno * 2, ac_cash_ID, Tx_CashAccountName.Text, ac_description, 0, ac_amount, 1, 1, 0, ac_currency, tx_voucher_system_id.Text, DateTimePicker1.Value, Ac_ID, ac_name, VoucherType_Cash_payment, 0, ac_amount)
            Next

            MsgBox("Cash Payment Voucher has been saved")
            ' The form is reset for the next voucher, which clears the rows just posted.
            Bt_new_Click(e, e)
        End If
    End Sub

    Private Sub DataGridView_list_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_list.CellContentClick
        Dim ID_system As Integer

        If e.ColumnIndex = _Column_edit_Delete.Index Then
            ID_system = DataGridView_list.Rows(e.RowIndex).Cells(_column_Et_Voucherid.Name).Value
            ' Delete_vouchers runs only when the user answers Yes.
            If MsgBox("deleted? " + ID_system.ToString, MsgBoxStyle.YesNo) = MsgBoxResult.Yes AndAlso Delete_vouchers(ID_system) Then
                MsgBox("deleted")
                ' The list is reloaded so the deleted voucher disappears.
                Button_list_Click(e, e)
            End If
        End If
    End Sub

    Private Sub Button_list_Click(sender As Object, e As EventArgs) Handles Button_list.Click
        Voucher_hdrTableAdapter.Connection.Close()
        Voucher_hdrTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        Voucher_hdrTableAdapter.Connection.Open()
        ' As in Bt_new_Click: a line left in edit is dropped before the rows are cleared.
        DataGridView1.CancelEdit()
        ' Clear also empties voucher_dtls, so an unsaved voucher in the entry grid is lost when
        ' the list opens.
        DataSet_journal.Clear()
        Voucher_hdrTableAdapter.FillByCashPayments(DataSet_journal.voucher_hdr)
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

    Private Sub tx_CashID_TextChanged(sender As Object, e As EventArgs) Handles tx_CashID.TextChanged

    End Sub
End Class
End Namespace
