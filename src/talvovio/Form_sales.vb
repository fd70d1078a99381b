' Runs a sales invoice screen with three parts: a header of invoice number, date, comments and
' buyer; a grid of item lines bound to InvoicedetailsBindingSource; and totals boxes, plus a list
' of saved invoices that can be loaded or printed. Enter moves focus from the invoice number to
' the date, the comments and the buyer ID, and the buyer's phone and address boxes pass it along
' in tab order; Enter on the delivery address moves into the grid, where Enter acts as Tab. Edits
' end in calculate_total, which renumbers rows, writes each line amount and formats the totals
' with the currency symbol that ComboBox1_SelectedIndexChanged puts into the thread culture.
' Posting writes the buyer, the invoice header, its rows and a two-line voucher, then Bt_new_Click
' clears the form for the next voucher number.
Namespace talvovio
Public Class Form_sales

    ''' <summary>
    ''' Selecting the base currency raises ComboBox1_SelectedIndexChanged, so the thread culture
    ''' carries its symbol before Bt_new_Click computes and formats the first totals.
    ''' </summary>
    Private Sub Form_sales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The boxes start at "0". calculate_total counts an extra, tax or discount box that is
        ' empty or holds no number as 0.
        Tx_subTotal.Text = 0
        Tx_extra.Text = 0
        tx_discount.Text = 0
        tx_taxAmount.Text = 0
        Tx_Total.Text = 0
        '-----
        'refresh list of currencies
        ComboBox1.Items.Clear()
        Dim liscurrencies As List(Of String) = listofCurrencies()

        Dim defaultcurrency As String
        defaultcurrency = Class_center.BaseCurrencySymbol

        ' Stays 0 when no listed currency equals the base symbol, so the first one is chosen; if
        ' several match, the last match wins.
        Dim defaulindex = 0
        For n = 0 To liscurrencies.Count - 1
            ComboBox1.Items.Add(liscurrencies(n))

            If liscurrencies(n) = defaultcurrency Then
                defaulindex = n
            End If

        Next
        ComboBox1.SelectedIndex = defaulindex
        '----------------
        Bt_new_Click(sender, e)


    End Sub

    Private Sub Bt_new_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_new.Click

        ' While MDIParent1.ispad is False, a new invoice is refused once LastIDforSalesInvoice
        ' returns more than 10, and the buy form is shown instead of a blank form.
        If (MDIParent1.ispad = False And LastIDforSalesInvoice() > 10) Then
            MsgBox("Your trial version has been expired, Please register it to use it unlimited")
            Form_buy.ShowDialog()
            Exit Sub
        End If


        ComboBox1.Enabled = True

        Label_nochagneCurrency.Visible = False

        ' This one number keys the detail fill below, the INV- invoice number, and on posting the
        ' header, the rows and the voucher.
        tx_voucherNo.Text = LastIDforSalesInvoice()


        ' An open connection does not accept a new ConnectionString, so it is closed first and
        ' reopened on the string ActiveDBConnection returns.
        Invoice_detailsTableAdapter.Connection.Close()
        Invoice_detailsTableAdapter.Connection.ConnectionString = ActiveDBConnection()


        Invoice_detailsTableAdapter.Connection.Open()

        Invoice_detailsTableAdapter.FillByInvoiceID(Me.DataSet_invoice.invoice_details, tx_voucherNo.Text)
        tx_salesperson_id.Text = 1
        Tx_deliveryAddress.Text = ""
        Tx_Buyer_address.Text = ""
        Tx_Buyer_phone.Text = ""
        Tx_BuyerName.Text = ""
        tx_buyerID.Text = 0
        ' Run after the fill so the row numbers and totals match whatever lines the fill brought
        ' into the grid.
        calculate_total()
        tx_comments.Text = ""
        ' For example, voucher 12 gives INV-12, which the user may overwrite before posting.
        tx_invoiceno.Text = "INV-" & tx_voucherNo.Text.ToString
        tx_invoiceno.Focus()
    End Sub

    Private Sub tx_buyerID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tx_buyerID.KeyPress


        If (tx_buyerID.Text.Trim.Length = 0) Then
            tx_buyerID.Text = 0
        End If


        ' Val reads leading digits only: "abc" gives 0 and opens the list, while "12ab" gives 12 and
        ' reaches the TryParse guard below.
        If (e.KeyChar = Chr(13) And Val(tx_buyerID.Text) = 0) Then

            ' CheckBox_selected is cleared before the dialog opens, so closing it without picking
            ' a customer reads as no selection; the list is set to customers.
            Form_buyer_list.CheckBox_selected.Checked = False
            Form_buyer_list.CheckBox_Customers.Checked = True
            Form_buyer_list.ShowDialog()

            If (Form_buyer_list.CheckBox_selected.Checked = True) Then
                tx_buyerID.Text = Form_buyer_list.tx_customerCode.Text
                ' Setting the name raises Tx_BuyerName_TextChanged, which looks that name up, may
                ' replace tx_buyerID with the ID found, and fills the phone and addresses.
                Tx_BuyerName.Text = Form_buyer_list.tx_customerName.Text
                ' A first item line is added so the grid has a row to edit when focus moves on.
                AddRow()
                SelectNextControl(sender, True, True, True, True)
            Else
                MessageBox.Show("Please select a client", "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, False)
                tx_buyerID.Focus()
            End If

        End If

        ' A positive ID typed by hand is looked up directly instead of through the list dialog.
        If (e.KeyChar = Chr(13) And Val(tx_buyerID.Text) > 0) Then
            Dim str As String
            str = tx_buyerID.Text
            Dim Value As Integer = 7
            If Integer.TryParse(str, Value) Then
                If (Integer.Parse(tx_buyerID.Text) > 0) Then

                    Tx_BuyerName.Text = Class_center.IDtoaccName(tx_buyerID.Text)
                    Tx_Buyer_phone.Text = Class_clients.AccountID_to_tel(tx_buyerID.Text)
                    Tx_Buyer_address.Text = Class_clients.AccountID_to_address(tx_buyerID.Text)
                End If
            Else
                ' Text that only starts with digits clears the buyer details instead of looking
                ' them up.
                Tx_BuyerName.Text = ""
                Tx_Buyer_phone.Text = ""
                Tx_Buyer_address.Text = ""

            End If

        End If

    End Sub
    Private Sub DataGridView1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.GotFocus
        ' An empty grid gets a line as soon as it takes focus, so there is always a cell to type
        ' into.
        If (DataGridView1.Rows.Count = 0) Then
            AddRow()
        End If
    End Sub
    Private Sub DataGridView1_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEnter

        ' Row number and line amount are written by calculate_total, so a Tab moves the cursor
        ' past them.
        If (e.ColumnIndex = Sortno_Column.Index Or e.ColumnIndex = Total_Column.Index) Then
            SendKeys.Send("{TAB}")

        End If

    End Sub
    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        If (e.ColumnIndex = ItemID_Column.Index) Then


            Dim get_itemID As Integer = DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value

            ' An ID of 0, or one with no item name, opens the goods list, and the code picked
            ' there replaces the typed value.
            If (get_itemID = 0 Or Class_center.ItemID_to_name(get_itemID).Trim.Length = 0) Then
                Form_list_goods.ShowDialog()
                DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Name).Value = Form_list_goods.Tx_code.Text
                get_itemID = DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value
            End If

            ' After the item is set, focus moves to Qty on the binding source's current row. The move
            ' waits until the grid has finished ending the edit: set here, while a Tab or click to
            ' another cell is ending it, it is a reentrant call (.NET throws; Mono's own move wins).
            Dim qtyCell As DataGridViewCell = DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Qty_Column.Index)
            Me.BeginInvoke(New MethodInvoker(Sub() DataGridView1.CurrentCell = qtyCell))

        End If

        ' Runs after an edit of any cell, so quantity, price or discount changes reach the line
        ' amount and the totals at once.
        calculate_total()
    End Sub
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' SuppressKeyPress stops the grid's own Enter, which would move down a row; the Tab
            ' sent instead moves right, and CellEnter skips the number and amount columns.
            e.SuppressKeyPress = True
            SendKeys.Send("{TAB}")

        End If

        If (e.KeyCode = Keys.Delete) Then
            ' Delete removes only the binding source's current row; sortRow then renumbers the
            ' rest, or adds a blank line when one or none is left.
            InvoicedetailsBindingSource.RemoveCurrent()
            sortRow()

        End If


    End Sub
    Private Sub DataGridView2_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        ' A click on a column header has row index -1: there is no list row to act on.
        If (e.RowIndex < 0) Then Exit Sub
        If (e.ColumnIndex = Column_delete_list.Index) Then
            If MessageBox.Show("Are you sure to delete invoice no: " & DataGridView2.Rows(e.RowIndex).Cells(Id_Column_invoice_lists.Name).Value.ToString(), "Deleting invoice", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = System.Windows.Forms.DialogResult.Yes Then

            End If

        End If
        If (e.ColumnIndex = Column_print.Index) Then
            ' GroupBox_print stays visible while the modal report is open; the invoice ID is
            ' handed over through the report's Tx_invoiceID box.
            GroupBox_print.Visible = True
            GroupBox_print.Refresh()
            GroupBox_list.Refresh()
            Form_report_invoice.Tx_invoiceID.Text = DataGridView2.Rows(e.RowIndex).Cells(Id_Column_invoice_lists.Name).Value
            Form_report_invoice.ShowDialog()
            ' After the report closes, both the print notice and the invoice list are hidden.
            GroupBox_print.Visible = False
            GroupBox_list.SendToBack()
            GroupBox_list.Visible = False
            Exit Sub
        End If

        If (e.ColumnIndex = SalesLoad_Column.Index) Then

            ' Loading copies the header fields from the list row into the form, then refills the
            ' detail grid for that voucher number.
            tx_voucherNo.Text = DataGridView2.Rows(e.RowIndex).Cells(Id_Column_invoice_lists.Name).Value

            tx_buyerID.Text = DataGridView2.Rows(e.RowIndex).Cells(ClientID_Column_invoice_lists.Name).Value
            tx_comments.Text = DataGridView2.Rows(e.RowIndex).Cells(Description_Column_invoice_lists.Name).Value.ToString()
            Dim fdate As String = DataGridView2.Rows(e.RowIndex).Cells(Fdate_Column_invoice_lists.Name).Value.ToString()

            ' Setting the name first raises Tx_BuyerName_TextChanged; the three lines after it
            ' then overwrite the phone and addresses from the ID.
            Tx_BuyerName.Text = Class_center.IDtoaccName(tx_buyerID.Text)
            Tx_Buyer_address.Text = Class_center.ClientAccountID2address(tx_buyerID.Text)
            Tx_Buyer_phone.Text = Class_center.ClientAccountID2tel(tx_buyerID.Text)
            Tx_deliveryAddress.Text = Class_center.ClientAccountID2DeliveryAddress(tx_buyerID.Text)
            tx_invoiceno.Text = DataGridView2.Rows(e.RowIndex).Cells(Invno_Column_invoice_lists.Name).Value.ToString()
            ' ClearBeforeFill empties invoice_details first, so the grid shows only this voucher's
            ' lines.
            Invoice_detailsTableAdapter.ClearBeforeFill = True
            Invoice_detailsTableAdapter.FillByInvoiceID(Me.DataSet_invoice.invoice_details, tx_voucherNo.Text)
            calculate_total()
            DataGridView1.Refresh()
            GroupBox_list.Visible = False
            BT_Print.Enabled = True

            calculate_total()
            ' A list row with no currency is given ID 1 in the grid before its symbol is looked
            ' up.
            If (IsDBNull(DataGridView2.Rows(e.RowIndex).Cells(CurrencyID_Column_invoice_lists.Name).Value)) Then
                DataGridView2.Rows(e.RowIndex).Cells(CurrencyID_Column_invoice_lists.Name).Value = 1
            End If

            Dim Selected_currency As String = id2CurrencySymbol(DataGridView2.Rows(e.RowIndex).Cells(CurrencyID_Column_invoice_lists.Name).Value)

            ComboBox1.Text = Selected_currency
            ' A loaded invoice keeps its saved currency, so the box is locked and the label says
            ' so; Bt_new_Click unlocks it.
            ComboBox1.Enabled = False
            Label_nochagneCurrency.Visible = True


            tx_invoiceno.Focus()
        End If

    End Sub

    Private Sub DataGridView1_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellLeave

        If (e.ColumnIndex = ItemID_Column.Index) Then
            ' Unlike CellEndEdit, this runs even when the item cell was never edited, so passing
            ' over an empty item cell opens the goods list.
            If (IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value) OrElse DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value = 0) Then
                Form_list_goods.ShowDialog()
                DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Name).Value = Form_list_goods.Tx_code.Text
            End If
            If (Not (IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value)) AndAlso DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value > 0) Then
                Dim itemid As Integer
                itemid = DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value
                ' The shown description joins name, model, brand and country, separated by single
                ' spaces.
                DataGridView1.Rows(e.RowIndex).Cells(ItemDescrption_Column.Index).Value = Class_center.ItemID_to_name(itemid) & " " & Class_center.ItemID_to_model(itemid) & " " & Class_center.ItemID_to_brand(itemid) & " " & Class_center.ItemID_to_country(itemid)
            End If

        End If

        ' A new line is added only when leaving the Price cell of the last row, and only if that
        ' row has an item and a positive amount. AndAlso keeps the comparisons off a DBNull amount
        ' (a new line has none until calculate_total runs).
        If (Not IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(Total_Column.Name).Value) And Not IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value) _
                    AndAlso e.RowIndex = DataGridView1.Rows.Count - 1 AndAlso e.ColumnIndex = Price_Column.Index AndAlso DataGridView1.Rows(e.RowIndex).Cells(Total_Column.Name).Value > 0 AndAlso DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value > 0) Then

            AddRow()

        End If
    End Sub
    ''' <summary>
    ''' Rebuilds every figure from the grid. Each row gets its 1-based number and an amount of
    ''' quantity times price less its discount; the amounts sum into the subtotal; extra and tax are
    ''' added and the discount box taken off. For example, qty 3, price 20 and discount 5 give 55;
    ''' with that subtotal, extra 10, tax 5 and discount 0, the total is 70 before formatting.
    ''' </summary>
    Sub calculate_total()
        Tx_subTotal.Text = 0
        Tx_Total.Text = 0
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(i).Cells(Sortno_Column.Name).Value = i + 1
            ' A row missing quantity or price gets amount 0, and a missing line discount is read
            ' as 0.
            If (Not IsDBNull(DataGridView1.Rows(i).Cells(Qty_Column.Name).Value) And Not IsDBNull(DataGridView1.Rows(i).Cells(Price_Column.Name).Value)) Then
                Dim sum As Decimal
                sum = 0
                sum = DataGridView1.Rows(i).Cells(Qty_Column.Name).Value * DataGridView1.Rows(i).Cells(Price_Column.Name).Value - IIf(IsDBNull(DataGridView1.Rows(i).Cells(Discount_Column.Name).Value), 0, DataGridView1.Rows(i).Cells(Discount_Column.Name).Value)
                DataGridView1.Rows(i).Cells(Total_Column.Name).Value = sum
            Else
                DataGridView1.Rows(i).Cells(Total_Column.Name).Value = 0
            End If
            ' The running subtotal is kept as plain numeric text in the box so that Decimal.Parse
            ' can read it back on each pass.
            Tx_subTotal.Text = Decimal.Parse(Tx_subTotal.Text) + Decimal.Parse(DataGridView1.Rows(i).Cells(Total_Column.Name).Value)

        Next
        Tx_Total.Text = 0
        ' A box cleared or mistyped counts as 0 (TryParse reads numbers as Decimal.Parse does, in
        ' the current culture).
        Dim extraAmount, taxAmount, discountAmount As Decimal
        Decimal.TryParse(Tx_extra.Text, extraAmount)
        Decimal.TryParse(tx_taxAmount.Text, taxAmount)
        Decimal.TryParse(tx_discount.Text, discountAmount)
        Tx_Total.Text = Decimal.Parse(Tx_subTotal.Text) + extraAmount + taxAmount - discountAmount
        ' Formatting comes after every Decimal.Parse of these boxes and uses the currency symbol
        ' of the thread culture.
        Tx_Total.Text = FormatCurrency(Tx_Total.Text)
        Tx_subTotal.Text = FormatCurrency(Tx_subTotal.Text)
    End Sub
    ''' <summary>
    ''' Adds a blank item line through the binding source and fills its cells with starting values:
    ''' item 0, an empty description, price and quantity 0, and fixed ID and store values.
    ''' </summary>
    Sub AddRow()

        InvoicedetailsBindingSource.AddNew()
        ' Mono's BindingSource.AddNew leaves Position where it was: move it to the new (last) row.
        InvoicedetailsBindingSource.MoveLast()
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Id_Column.Index).Value = 10
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(ItemID_Column.Index).Value = 0
        ' Rows.Count already includes the new row here; calculate_total and sortRow later rewrite
        ' the number from the row's position.
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Sortno_Column.Index).Value = DataGridView1.Rows.Count + 1
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(ItemDescrption_Column.Index).Value = ""
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(StoreID_Column.Index).Value = 1
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Price_Column.Index).Value = 0
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Qty_Column.Index).Value = 0
        CheckBox1.Checked = True
    End Sub
    Public Function FarsiNumber(ByVal str As String) As Integer
        Dim res As String = ""
        Dim ch As Char
        Dim chrs As Char()
        chrs = str.ToCharArray
        For Each ch In chrs
            If (IsNumeric(ch)) Then
                res &= ChrW(&H6C0 + AscW(ch))
            Else
                res &= ch.ToString
            End If
        Next
        Return res
    End Function
    Sub sortRow()

        ' Only renumbers when there are two or more lines; with one line or none, it adds a blank
        ' line instead.
        If InvoicedetailsBindingSource.Count > 1 Then
            For i As Integer = 0 To InvoicedetailsBindingSource.Count - 1

                DataGridView1.Rows(i).Cells(Sortno_Column.Index).Value = i + 1
            Next
        Else
            AddRow()
        End If
    End Sub
    ''' <summary>
    ''' Checks the lines and the buyer, then saves in order: the buyer, the invoice header, the item
    ''' rows, and a voucher header with two detail lines. Nothing after PostNewInvoice runs if it
    ''' returns False.
    ''' </summary>
    Private Sub BT_post_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_post.Click


        ' The trailing blank line left by AddRow is dropped if any of its item, description, price
        ' or quantity is empty or 0; only the last line is checked.
        InvoicedetailsBindingSource.MoveLast()
        If (DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(ItemID_Column.Index).Value = 0 Or DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(ItemDescrption_Column.Index).Value = "" Or DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Price_Column.Index).Value = 0 Or DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Qty_Column.Index).Value = 0) Then

            InvoicedetailsBindingSource.RemoveCurrent()
        End If
        If (InvoicedetailsBindingSource.Count = 0) Then
            MsgBox("Minimum one item should be entered in Invoice")
            AddRow()
            Exit Sub
        End If
        ' A missing buyer and an empty total are each reported, and either one stops the post,
        ' since saving happens only in the Else branch.
        If (Val(tx_buyerID.Text) = 0 Or Tx_Total.Text = 0) Then
            If (Val(tx_buyerID.Text) = 0) Then
                MsgBox("Who is the buyer of this invoice?")

                tx_buyerID.SelectAll()


                tx_buyerID.Focus()
            End If
            '-------
            If (Tx_Total.Text = 0) Then
                MsgBox("Minimum one item should be entered in Invoice")
                DataGridView1.Focus()
                Exit Sub
            End If
            '----
        Else

            '--------Add buyer if he is new
            If (Class_center.NameToIDAccounts(Tx_BuyerName.Text.Trim()) = -1) Then

                Class_clients.Save_CLient(11000, 1, 0, tx_buyerID.Text, Tx_BuyerName.Text, "", "", False, False, 0, "", Tx_Buyer_phone.Text, "", "", "", "", "", Tx_Buyer_address.Text, "", "", "", "", Tx_deliveryAddress.Text, "", Nothing, 0)

                AddAccounts(tx_buyerID.Text, Tx_BuyerName.Text, 11000, 2, 1, "", Class_vouchers.Type_details_account_customer)
            Else
                Class_clients.Update_Client_tel_mobile(tx_buyerID.Text, Tx_Buyer_phone.Text, Tx_Buyer_address.Text, Tx_deliveryAddress.Text)

            End If
            '-------------

            If (PostNewInvoice(Integer.Parse(tx_voucherNo.Text), CurrencySymbol2id(CType(ComboBox1.SelectedItem, String)), VoucherType_invoice, DateTimePicker1.Value, "", tx_invoiceno.Text.ToString, "", tx_comments.Text.ToString, Integer.Parse(tx_buyerID.Text), Tx_deliveryAddress.Text, Integer.Parse(tx_salesperson_id.Text), "", "")) Then
                DeleteInvoice_rows((tx_voucherNo.Text))
                For i As Integer = 0 To DataGridView1.Rows.Count - 1
                    Dim itemid As Integer
                    itemid = DataGridView1.Rows(i).Cells(ItemID_Column.Name).Value
                    ' Rows are written in grid order with their index as row number; the first
                    ' line with item 0 ends the loop, so no line after it is saved.
                    If (itemid = 0) Then Exit For
                    Dim price As Decimal
                    Dim qty As Decimal
                    qty = DataGridView1.Rows(i).Cells(Qty_Column.Name).Value
                    price = DataGridView1.Rows(i).Cells(Price_Column.Name).Value
                    ' This saved description leaves out the country, unlike the one CellLeave
                    ' shows in the grid.
                    Dim dect As String = Class_center.ItemID_to_name(itemid) & " " & Class_center.ItemID_to_model(itemid) & " " & Class_center.ItemID_to_brand(itemid)
                    Dim serialno As String

                    serialno = DataGridView1.Rows(i).Cells(SerialnoDataGridViewTextBoxColumn.Name).Value.ToString
                    PostNewInvoice_rows(0, VoucherType_invoice, tx_voucherNo.Text, i, itemid, qty, price, dect, serialno)
                Next
                '----------------------------------------------------------
                If (insertvouchersHeader(tx_voucherNo.Text, tx_voucherNo.Text, tx_invoiceno.Text, False, DateTimePicker1.Value.Date, Now.Date, 1, tx_comments.Text, VoucherType_invoice, 1, 1, 125478)) Then
                    insertvouchersdetails(1, 1, 40, "Sales", tx_comments.Text, 0D, Tx_Total.Text, 1, CurrencySymbol2id(CType(ComboBox1.SelectedItem, String)), 0D, CType(ComboBox1.SelectedItem, String), tx_voucherNo.Text, DateTimePicker1.Value.Date, 1, "", VoucherType_invoice, 0D, Tx_Total.Text)
                    insertvouchersdetails(1, 1, tx_buyerID.Text, Tx_BuyerName.Text, tx_comments.Text, Tx_Total.Text, 0D, 1, CurrencySymbol2id(CType(ComboBox1.SelectedItem, String)), 0D, CType(ComboBox1.SelectedItem, String), tx_voucherNo.Text, DateTimePicker1.Value.Date, 1, "", VoucherType_invoice, Tx_Total.Text, 0D)
                End If

                '-----------------------------
                MsgBox("Invoice has been saved")
                ' Clearing through Bt_new_Click brings the next voucher number and a blank grid.
                Bt_new_Click(sender, e)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Refills the invoice headers and shows the list over the form at its top-left corner; when no
    ''' invoice is saved, only a message appears.
    ''' </summary>
    Private Sub BT_list_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_list.Click
        Invoice_headerTableAdapter.ClearBeforeFill = True
        Invoice_headerTableAdapter.FillOnlyInvoices(Me.DataSet_invoice.Invoice_header)

        DataGridView2.Refresh()
        If DataGridView2.Rows.Count > 0 Then
            GroupBox_list.BringToFront()
            GroupBox_list.Left = 0
            GroupBox_list.Top = 0
            GroupBox_list.Visible = True
            DataGridView2.Visible = True
            DataGridView2.Focus()

        Else
            MsgBox("There is no saved invoice !")
        End If
    End Sub
    Private Sub BT_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Print.Click

        ' Printing needs the voucher number to exist as a saved invoice, so a new form must be
        ' posted, or a saved one loaded from the list, first.
        If (Class_center.invID2Exits(tx_voucherNo.Text) = False) Then
            MessageBox.Show("There is no invoice saved with this voucher number")
            Exit Sub
        End If

        Form_report_invoice.Tx_invoiceID.Text = tx_voucherNo.Text
        GroupBox_print.Visible = True
        GroupBox_print.Refresh()
        Form_report_invoice.ShowDialog()
        GroupBox_print.Visible = False


    End Sub

    ''' <summary>
    ''' Runs on every change of the name, typed or set by code. A known name brings its ID, phone
    ''' and addresses; an empty name sets ID 0; any other name takes LastIDforAccounts as the ID a
    ''' new buyer is saved under when posting.
    ''' </summary>
    Private Sub Tx_BuyerName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx_BuyerName.TextChanged
        If (Class_center.NameToIDAccounts(Tx_BuyerName.Text.Trim()) > -1) Then
            tx_buyerID.Text = Class_center.NameToIDAccounts(Tx_BuyerName.Text.Trim())

            Tx_Buyer_phone.Text = Class_clients.AccountID_to_tel(tx_buyerID.Text)
            Tx_Buyer_address.Text = Class_clients.AccountID_to_address(tx_buyerID.Text)
            Tx_deliveryAddress.Text = Class_clients.AccountID_to_DeliveryAddress(tx_buyerID.Text)
        Else
            If Tx_BuyerName.Text.Trim.Trim.Length = 0 Then
                tx_buyerID.Text = 0
            Else
                tx_buyerID.Text = Class_center.LastIDforAccounts
            End If
        End If


    End Sub

    Private Sub DateTimePicker1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DateTimePicker1.KeyPress
        ' Enter on the date moves to the comments, next in the Enter chain.
        If e.KeyChar = Chr(13) Then
            tx_comments.Focus()
        End If

    End Sub

    Private Sub Tx_deliveryAddress_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tx_deliveryAddress.KeyPress
        ' The delivery address ends the header chain; Enter moves into the grid, whose GotFocus
        ' adds a line if it is empty.
        If e.KeyChar = Chr(13) Then
            DataGridView1.Focus()
        End If
    End Sub

    Private Sub tx_invoiceno_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tx_invoiceno.KeyPress
        ' The invoice number is the first stop of the Enter chain and hands on to the date.
        If e.KeyChar = Chr(13) Then
            DateTimePicker1.Focus()
        End If
    End Sub

    Private Sub tx_comments_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tx_comments.KeyPress
        ' From the comments, Enter goes to the buyer ID, where a second Enter looks up or picks
        ' the buyer.
        If e.KeyChar = Chr(13) Then
            tx_buyerID.Focus()
        End If
    End Sub

    Private Sub Tx_Buyer_phone_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tx_Buyer_phone.KeyPress
        ' Enter moves to the next control in tab order.
        If e.KeyChar = Chr(13) Then
            SelectNextControl(sender, True, True, True, True)
        End If
    End Sub

    Private Sub Tx_Buyer_address_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tx_Buyer_address.KeyPress
        If e.KeyChar = Chr(13) Then
            SelectNextControl(sender, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Leaving the subtotal box rebuilds it from the grid, so a typed subtotal is replaced.
    ''' </summary>
    Private Sub Tx_subTotal_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tx_subTotal.Leave
        calculate_total()
    End Sub

    ''' <summary>
    ''' Leaving a totals box recomputes, so the new figure reaches the total and the boxes are
    ''' reformatted.
    ''' </summary>
    Private Sub Tx_extra_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tx_extra.Leave
        calculate_total()
    End Sub

    Private Sub tx_discount_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tx_discount.Leave
        calculate_total()
    End Sub

    Private Sub tx_taxAmount_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tx_taxAmount.Leave
        calculate_total()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closes the invoice list without loading anything.
        GroupBox_list.Visible = False
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The combo box text is trimmed for the label and for the culture's currency symbol.
        Label_selectedCurrency.Text = "Selected currency for this invoice is: " & ComboBox1.SelectedItem.ToString.Trim

        ' The thread's CurrentCulture can be read-only, so a clone is changed and set as both the
        ' culture and the UI culture; FormatCurrency in calculate_total then shows the chosen
        ' symbol.
        Dim us As System.Globalization.CultureInfo = System.Globalization.CultureInfo.CurrentCulture.Clone()
        us.NumberFormat.CurrencySymbol = ComboBox1.SelectedItem.ToString.Trim
        System.Threading.Thread.CurrentThread.CurrentCulture = us
        System.Threading.Thread.CurrentThread.CurrentUICulture = us

        calculate_total()


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim i As Integer = DataGridView1.Rows.Count - 1
        ' OrElse keeps Rows(i) from being read when the grid is empty and i is -1; otherwise the
        ' last line must have an amount and an item before another is added.
        If i < 0 OrElse (Not IsDBNull(DataGridView1.Rows(i).Cells(Total_Column.Name).Value) And Not IsDBNull(DataGridView1.Rows(i).Cells(ItemID_Column.Index).Value)) Then
            AddRow()
        Else
            MsgBox("To add new row, Please complete last row")
        End If
    End Sub

    ''' <summary>
    ''' When a new row is committed, the DataView raises ItemAdded for it a second time. .NET's grid
    ''' ignores the repeat; Mono's appends a grid row with no data row behind it (always the last),
    ''' which the loops over DataGridView1.Rows then meet. That extra grid row is dropped here.
    ''' </summary>
    Private Sub InvoicedetailsBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles InvoicedetailsBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso DataGridView1.Rows.Count > InvoicedetailsBindingSource.Count Then
            DataGridView1.Rows.RemoveAt(DataGridView1.Rows.Count - 1)
        End If
    End Sub
End Class
End Namespace
