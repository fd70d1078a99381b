' Drives a Windows Forms screen for entering a cash receipt voucher. The screen has a header
' (voucher number, date, comments, cash account, currency) and a grid of receipt lines bound
' through VoucherdtlsBindingSource1 to DataSet_journal. Bt_new_Click clears the dataset and
' proposes the next voucher id, and Bt_AddRow_Click appends a line with default values. Cell
' events fill in account names, open picker dialogs and keep TextBox_total current through
' calculat_total. BT_post_Click saves a header and then two detail entries per line with a
' positive amount, one debiting the cash account and one crediting the line's account. Both grids
' share DataSet_journal, so listing saved vouchers clears the lines being entered, and starting a
' new voucher clears the list.
Namespace talvovio
Public Class Form_ReceiptCash
    ''' <summary>
    ''' Mono's BindingSource drops a DataMember set before a DataSource that is another BindingSource
    ''' (the designer's order), leaving the grid on that BindingSource's read-only list: set it again
    ''' before the grid binds.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        VoucherdtlsBindingSource1.DataMember = "voucher_dtls"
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
            ' Column 0 only gives the new row a current cell; Bt_AddRow_Click then moves the
            ' cursor to the account column.
            If DataGridView1.CurrentRow Is Nothing Then DataGridView1.CurrentCell = DataGridView1(0, e.NewIndex)
        End If
    End Sub


    Private Sub Form_ReceiptCash_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim ListofCurrencies As List(Of String) = Class_center.listofCurrencies() ' get list of supported currency
        Dim BaseCurrency As String = Class_center.BaseCurrencySymbol 'get base currency
        Dim indexOfBaseCurrency As Integer = 0 ' the index of the base currency in the combobox
        For i As Integer = 0 To ListofCurrencies.Count - 1
            ComboBox1.Items.Add(ListofCurrencies.Item(i)) 'populate currencies in pulldownlist box with currency symbol
            ' If the base symbol appears more than once, the last match wins; if it is absent, the
            ' first currency stays selected.
            If ListofCurrencies.Item(i) = BaseCurrency Then
                indexOfBaseCurrency = i
            End If
        Next
        ' Setting the index raises ComboBox1_SelectedIndexChanged, so the thread's currency symbol
        ' is set before Bt_new_Click computes the first total.
        ComboBox1.SelectedIndex = indexOfBaseCurrency ' select the base currency by default
        Bt_new_Click(sender, e)
        SendKeys.Send("{TAB}")
        tx_voucherID.Focus()
    End Sub

    Private Sub Bt_new_Click(sender As Object, e As EventArgs) Handles Bt_new.Click
        DataGridView_list.Visible = False
        ' Mono's grid stays on an edited cell of the rows cleared below (a line left in edit, such as a blank
        ' New Row line): the edit is dropped first, or the grid keeps pointing at a row that is gone.
        DataGridView1.CancelEdit()
        DataSet_journal.Clear()

        ' The proposed id also forms the visible number, e.g. 57 gives "CR-57"; posting reuses
        ' both values.
        tx_voucher_system_id.Text = Class_center.LastIDforJournalEntry
        tx_voucherID.Text = "CR-" + tx_voucher_system_id.Text.ToString
        ' The connection string is only replaced while the connection is closed, hence the close,
        ' assign, open order.
        Voucher_dtlsTableAdapter.Connection.Close()
        Voucher_dtlsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection
        Voucher_dtlsTableAdapter.Connection.Open()


        ' The cash account starts on a fixed id, and its name is looked up next; CInt needs the
        ' box to hold digits.
        tx_CashID.Text = 10000

        Tx_CashAccountName.Text = Class_center.IDtoaccName(CInt(tx_CashID.Text))

        Me.Refresh()
        tx_voucherID.Focus()
    End Sub
 

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit

        If e.ColumnIndex = _Column_AccountID.Index Then

            ' A new or cleared cell holds DBNull, which is turned into 0 so the comparison below
            ' has a number.
            If IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountID.Index).Value) Then
                DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountID.Index).Value = 0
            End If


            ' Only a positive id is looked up; 0 leaves the name as it is, and CellLeave then asks
            ' for a client.
            If DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountID.Index).Value > 0 Then
                DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountName.Index).Value = Class_center.IDtoaccName(DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountID.Index).Value)
            End If
        End If
        If e.ColumnIndex = _Column_Amount.Index Then
            calculat_total()
        End If



    End Sub
    ''' <summary>
    ''' The handler runs on every cell the cursor lands on, including cells reached by the TAB that
    ''' DataGridView1_KeyPress sends.
    ''' </summary>
    Private Sub DataGridView1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        If e.ColumnIndex = _column_CurrencyName.Index Then

        End If
        If e.ColumnIndex = _Column_Sortno.Index Then
            ' The sort-number column is stepped over, so the cursor never stops on it.
            SendKeys.Send("{TAB}")
        End If
        ' These three columns open for editing as soon as they are entered, with their content
        ' selected so typing replaces it.
        If e.ColumnIndex = _Column_Amount.Index Or e.ColumnIndex = _Column_AccountID.Index Or e.ColumnIndex = _Column_Description.Index Then
            DataGridView1.BeginEdit(True)
        End If
    End Sub

    Private Sub DataGridView1_CellLeave(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellLeave
        ' Clearing the voucher makes Mono's grid leave its current cell after the rows behind it are
        ' gone (their cells read Nothing): there is no row to look at then.
        If VoucherdtlsBindingSource1.Count = 0 Then Exit Sub
        ' A line leaving the account column with id 0 or a blank name sends the user to the
        ' customer picker.
        If (e.ColumnIndex = _Column_AccountID.Index) And (DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountID.Index).Value = 0 Or DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountName.Index).Value.ToString().Trim.Length = 0) Then

            ' The selection flag is reset before the dialog opens, so a choice left from an
            ' earlier opening is not read as a new one.
            Form_buyer_list.CheckBox_selected.Checked = False
            Form_buyer_list.CheckBox_Customers.Checked = True
            Form_buyer_list.ShowDialog()

            If Form_buyer_list.CheckBox_selected.Checked Then
                DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountID.Index).Value = Form_buyer_list.tx_customerCode.Text
                DataGridView1.Rows(e.RowIndex).Cells(_Column_AccountName.Index).Value = Form_buyer_list.tx_customerName.Text
            Else
                ' CellLeave cannot hold the cursor, so the line keeps id 0 and the dialog opens
                ' again the next time the cell is left.
                MessageBox.Show("Please select a client", "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)

            End If


        End If

    End Sub

    Private Sub tx_CashID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tx_CashID.KeyPress
        ' An empty box becomes 0 so Val below gets a number.
        If IsNothing(tx_CashID.Text) Or tx_CashID.Text = "" Then
            tx_CashID.Text = 0
        End If

        ' Val yields 0 for a box whose text does not start with a number, e.g. "abc" gives 0 but
        ' "12ab" gives 12, so only a zero or non-numeric id opens the asset picker on Enter. An id
        ' typed by hand is kept, and its name is not looked up here.
        If e.KeyChar = Chr(13) AndAlso Val(tx_CashID.Text) = 0 Then
            Form_list_accounts_Assets.ShowDialog()
            If Form_list_accounts_Assets.CheckBox_selected.Checked Then
                tx_CashID.Text = Form_list_accounts_Assets.TextBox_accountID.Text
                Tx_CashAccountName.Text = Form_list_accounts_Assets.TextBox_AccountName.Text
                DataGridView1.Focus()
            End If
        End If

    End Sub

    Private Sub DataGridView1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DataGridView1.KeyPress
        If e.KeyChar = Chr(13) Then
            ' TAB moves to the next cell; on every row but the last, UP follows, taking the cursor
            ' back up after the grid's own Enter handling moves it down a row.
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

    Private Sub tx_comments_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tx_comments.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Each Enter in the comments box appends a new line, even when the previous one is
            ' still blank.
            Bt_AddRow_Click(e, e)
            DataGridView1.Focus()
        End If
    End Sub

    Private Sub Bt_AddRow_Click(sender As Object, e As EventArgs) Handles Bt_AddRow.Click
        ' AddNew appends a row to the bound list, and MoveLast puts the binding position on it, so
        ' CurrentRow below is the new line.
        VoucherdtlsBindingSource1.AddNew()
        VoucherdtlsBindingSource1.MoveLast()
        Dim currentrow As Integer = DataGridView1.CurrentRow.Index

        ' The sort number is the grid's row count after the add, e.g. 3 for the third line;
        ' posting derives the detail numbers from it.
        DataGridView1.Rows(currentrow).Cells(_Column_Sortno.Name).Value = DataGridView1.Rows.Count
        DataGridView1.Rows(currentrow).Cells(_Column_AccountID.Name).Value = 0
        DataGridView1.Rows(currentrow).Cells(_Column_AccountName.Name).Value = ""
        DataGridView1.Rows(currentrow).Cells(_Column_Description.Name).Value = ""
        DataGridView1.Rows(currentrow).Cells(_Column_Amount.Name).Value = 0
        ' Rate and currency id are fixed at 1 for every line; only the displayed currency name
        ' follows the combo box.
        DataGridView1.Rows(currentrow).Cells(_Column_CurrencyRate.Name).Value = 1
        DataGridView1.Rows(currentrow).Cells(_Column_CurrencyID.Name).Value = 1
        DataGridView1.Rows(currentrow).Cells(_column_CurrencyName.Name).Value = ComboBox1.Text

        ' Mono's grid is already editing the new row's cell in the current column and keeps its empty
        ' text, which it does not commit to a number cell (the cursor could not leave an empty amount):
        ' the edit takes the values just set.
        DataGridView1.RefreshEdit()

        calculat_total()
        ' Landing on the account cell raises CellEnter, which opens it for editing.
        DataGridView1.CurrentCell = DataGridView1.Rows(currentrow).Cells(_Column_AccountID.Name)
        DataGridView1.Focus()
    End Sub

    ''' <summary>
    ''' Sums every line's amount into TextBox_total and shows it as currency in the thread's current
    ''' culture.
    ''' </summary>
    Sub calculat_total()

        ' Starting from "0" keeps the sum numeric: VB's + between a string and a number converts
        ' both to Double and adds them, e.g. "0" + 150 gives 150, then "150" + 25 gives 175.
        TextBox_total.Text = 0
        For i As Integer = 0 To DataGridView1.Rows.Count - 1

            TextBox_total.Text = TextBox_total.Text + DataGridView1.Rows(i).Cells(_Column_Amount.Name).Value

        Next
        ' FormatCurrency uses the symbol that ComboBox1_SelectedIndexChanged put into the thread
        ' culture.
        TextBox_total.Text = FormatCurrency(TextBox_total.Text)


    End Sub

    Private Sub DateTimePicker1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DateTimePicker1.KeyPress
        If e.KeyChar = Chr(13) Then
            tx_comments.Focus()
        End If
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    Private Sub BT_post_Click(sender As Object, e As EventArgs) Handles BT_post.Click
        calculat_total()
        ' The system id is passed as both header ids, and currency id and rate come from the
        ' selected symbol. Lines are only written when the header insert returns True.
        If Class_vouchers.insertvouchersHeader(CInt(tx_voucher_system_id.Text), CInt(tx_voucher_system_id.Text), tx_voucherID.Text, False, DateTimePicker1.Value, Now, 1, tx_comments.Text, Class_vouchers.VoucherType_Cash_Receive, 1, Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), Class_center.Currency_Rate(ComboBox1.SelectedItem)) Then
            Dim index As Integer = 0
            For index = 0 To DataGridView1.Rows.Count - 1
                ' Lines with an amount of 0 or less are skipped, so blank default lines are not
                ' posted.
                If DataGridView1.Rows(index).Cells(_Column_Amount.Name).Value > 0 Then

                    Dim sortno As Integer = CInt(DataGridView1.Rows(index).Cells(_Column_Sortno.Name).Value)
                    Dim accountID As Integer = CInt(DataGridView1.Rows(index).Cells(_Column_AccountID.Name).Value)
                    Dim accountName As String = CStr(DataGridView1.Rows(index).Cells(_Column_AccountName.Name).Value)
                    Dim description As String = CStr(DataGridView1.Rows(index).Cells(_Column_Description.Name).Value)
                    Dim debit As Decimal = CDec(DataGridView1.Rows(index).Cells(_Column_Amount.Name).Value)

                    Dim currency_name As String = CStr(DataGridView1.Rows(index).Cells(_column_CurrencyName.Name).Value)

                    Dim cashAccountID As Integer = CInt(tx_CashID.Text)


                    Class_vouchers.insertvouchersdetails(sortno * 2 - 1, sortno * 2 - 1, cashAccountID, Tx_CashAccountName.Text, description, debit, 0, 1, 1, 0, currency_name, CInt(tx_voucher_system_id.Text), DateTimePicker1.Value, accountID, accountName, Class_vouchers.VoucherType_Cash_Receive, debit, 0)

                    Class_vouchers.insertvouchersdetails(sortno * 2, sortno * 2, accountID, accountName, description, 0, debit, 1, 1, 0, currency_name, CInt(tx_voucher_system_id.Text), DateTimePicker1.Value, CInt(tx_CashID.Text), Tx_CashAccountName.Text, Class_vouchers.VoucherType_Cash_Receive, 0, debit)

                End If
            Next
            MsgBox("Cash Receipt Voucher has been saved")
            ' After saving, the form moves to a fresh voucher with the next id.
            Bt_new_Click(e, e)

        End If

    End Sub

    Private Sub DataGridView_list_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView_list.CellContentClick
        If e.ColumnIndex = _Column_Delete.Index Then
            ' Only users that Class_users reports as administrators reach the confirmation.
            If Class_users.checkAdminofUser(Class_users.Talvovio_userid) Then
                Dim Voucherid As Integer = DataGridView_list.Rows(e.RowIndex).Cells(_column_Et_Voucherid.Name).Value
                ' The confirmation defaults to No (Button2), so pressing Enter does not delete.
                If MessageBox.Show("Are you sure to delete voucher No: " + Voucherid.ToString, "cap", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                    If Class_vouchers.Delete_vouchers(Voucherid) Then
                        MsgBox("deleted")
                        ' Reloading refreshes the list so the deleted voucher disappears from it.
                        Button_list_Click(e, e)
                    End If
                End If
            Else
                MsgBox("Sorry, You are not an administrator. Only administrators can delete vouchers")
            End If

        End If
    End Sub

    Private Sub Button_list_Click(sender As Object, e As EventArgs) Handles Button_list.Click

        Voucher_hdrTableAdapter.Connection.Close()
        Voucher_hdrTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection
        Voucher_hdrTableAdapter.Connection.Open()
        ' As in Bt_new_Click: a line left in edit is dropped before the rows are cleared.
        DataGridView1.CancelEdit()
        ' Clearing drops any unposted lines being entered, since they live in the same dataset as
        ' the headers.
        DataSet_journal.Clear()
        Voucher_hdrTableAdapter.FillByCashReceipt(DataSet_journal.voucher_hdr)
        DataGridView_list.Refresh()
        ' The panel is only brought on screen when at least one saved cash receipt exists;
        ' Button2_Click moves it away again.
        If DataSet_journal.voucher_hdr.Rows.Count > 0 Then
            GroupBox_book.Top = 10
            GroupBox_book.BringToFront()
            GroupBox_book.Visible = True

            DataGridView_list.Visible = True
            DataGridView_list.Focus()
        Else
            MsgBox("There is no saved voucher of cash receipt in book!")

        End If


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

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged

        ' The current culture may be read-only, so a clone is changed and then installed on the
        ' thread. This affects every later currency formatting on the thread, not only this form.
        Dim ci As System.Globalization.CultureInfo = CType(System.Globalization.CultureInfo.CurrentCulture.Clone(), System.Globalization.CultureInfo)
        ci.NumberFormat.CurrencySymbol = ComboBox1.SelectedItem.ToString().Trim()
        System.Threading.Thread.CurrentThread.CurrentCulture = ci
        System.Threading.Thread.CurrentThread.CurrentUICulture = ci
        calculat_total()
        For i As Integer = 0 To DataGridView1.Rows.Count - 1

            ' Every existing line is stamped with the new symbol, and new lines take it from
            ' ComboBox1.Text in Bt_AddRow_Click.
            DataGridView1.Rows(i).Cells(_column_CurrencyName.Name).Value = ComboBox1.SelectedItem.ToString().Trim()

        Next

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Behaves the same as Bt_AddRow.
        Bt_AddRow_Click(e, e)

    End Sub

    Private Sub BT_Print_Click(sender As Object, e As EventArgs) Handles BT_Print.Click
        ' The report is filtered by the number currently shown in tx_voucherID.
        Dim ReportParameter1 As New Microsoft.Reporting.WinForms.ReportParameter("ReportParameter_voucherno", tx_voucherID.Text.ToString, True)
        Form_print_creceipt.ReportViewer1.LocalReport.SetParameters(ReportParameter1)
        Form_print_creceipt.ShowDialog()


    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' The panel is moved off-screen as well as hidden; Button_list_Click puts it back at Top
        ' 10.
        GroupBox_book.Top = -500
        GroupBox_book.Visible = False
    End Sub
End Class
End Namespace
