' Records purchase invoices. The user enters the supplier, invoice number, date and comments in
' text boxes, and item rows in DataGridView1, which is bound through InvoicedetailsBindingSource
' to DataSet_invoice.invoice_details. calculate_total rebuilds every line total and the invoice
' totals from the grid cells and the extra, tax and discount boxes. BT_post_Click checks the
' input, creates or updates the supplier, writes the header, rows and a two-line voucher, then
' resets the form through Bt_new_Click. BT_list_Click and DataGridView2_CellClick reload saved
' purchases, and BT_Print_Click passes the form's values to Form_report_invoice. Writing
' Tx_BuyerName also rewrites tx_buyerID and the contact boxes, through Tx_BuyerName_TextChanged.
Imports Microsoft.Reporting.WinForms

Namespace talvovio
Public Class Form_purchase


    ''' <summary>
    ''' Runs once when the form loads. It fills the currency combo, then calls Bt_new_Click so the
    ''' form opens on a blank purchase with the next voucher number.
    ''' </summary>
    Private Sub Form_sales_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'THIS PROCEDURE IS THE MAIN LOAD PROCEDURE --> INITIALISE VARIABLES HERE ----

        Tx_subTotal.Text = 0
        ' The amount boxes start at 0 so that calculate_total and the numeric comparisons in
        ' BT_post_Click find numbers rather than empty text.
        Tx_extra.Text = 0
        tx_discount.Text = 0
        tx_taxAmount.Text = 0
        Tx_Total.Text = 0

        '-------------------Define the currency combo to the baseline currency of files-----------------

        '-----------fill combobox with the list of currencies
        Dim cur As List(Of String) = Class_center.listofCurrencies
        Dim defaultsymbol As String = Class_center.BaseCurrencySymbol

        ' If no listed currency equals the base symbol, index 0 stays, so the first currency is
        ' selected. If the symbol appears more than once, the last match wins.
        Dim defaultsymbolindex As Integer = 0

        For j As Integer = 0 To cur.Count - 1
            ComboBox1.Items.Add(cur(j))
            If cur(j) = defaultsymbol Then
                defaultsymbolindex = j
            End If
        Next

        'set default index to thje baseline currency---------
        ComboBox1.SelectedIndex = defaultsymbolindex


        ' Give the default display of the invoice ready for entery-----------------

        Bt_new_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Clears the buyer fields and takes a fresh voucher number. It reloads the detail rows stored
    ''' under that number, recomputes totals and builds the invoice number from the voucher.
    ''' </summary>
    Private Sub Bt_new_Click(sender As Object, e As EventArgs) Handles Bt_new.Click

        '-------------------CLON OFF ALL LINES OF THE INVOICE---------
        tx_voucherNo.Text = Class_center.LastIDforSalesInvoice


        With Invoice_detailsTableAdapter
            ' ADO.NET lets a connection's ConnectionString be changed only while the connection is
            ' closed. So it is closed first, pointed at the active database, then reopened before
            ' the fill.
            .Connection.Close()
            .Connection.ConnectionString = Class_center.ActiveDBConnection

            .Connection.Open()

            ' Fills invoice_details with the rows saved under the new voucher number, so the grid
            ' shows only that voucher's lines.
            .FillByInvoiceID(Me.DataSet_invoice.invoice_details, tx_voucherNo.Text)

        End With

        ' The salesperson ID is fixed at 1, and BT_post_Click parses this box as an integer when
        ' posting.
        tx_salesperson_id.Text = 1

        Tx_deliveryAddress.Text = ""
        Tx_Buyer_address.Text = ""
        Tx_Buyer_phone.Text = ""
        Tx_BuyerName.Text = ""
        tx_buyerID.Text = 0

        calculate_total()

        tx_comments.Text = ""

        ' For example, voucher 57 gives invoice number "PUR-57"; the user may overwrite it before
        ' posting.
        tx_invoiceno.Text = "PUR-" & tx_voucherNo.Text.ToString
        tx_invoiceno.Focus()

    End Sub

    ''' <summary>
    ''' Enter on the buyer ID box does one of two things. With an empty box or 0, it opens the buyer
    ''' list. With a positive ID, it fills the name, phone and address from that account.
    ''' </summary>
    Private Sub tx_buyerID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tx_buyerID.KeyPress
        ' An empty box is turned into "0", so the next check treats a bare Enter as a request for
        ' the buyer list.
        If e.KeyChar = Chr(13) And tx_buyerID.Text.Trim.Length = 0 Then
            tx_buyerID.Text = 0
        End If

        ' The text is compared with 0 as a number. After a selection from the list, the chosen
        ' code is already in the box, so the positive-ID branch below also runs on the same key
        ' press.
        If e.KeyChar = Chr(13) And tx_buyerID.Text = 0 Then
            '' Display buyers window ---
            Form_buyer_list.CheckBox_selected.Checked = False
            Form_buyer_list.CheckBox_Customers.Checked = True
            Form_buyer_list.ShowDialog()
            ' The list form marks a choice by ticking CheckBox_selected; the box was cleared
            ' before ShowDialog, so a closed dialog with no choice takes the Else branch.
            If Form_buyer_list.CheckBox_selected.Checked = True Then
                tx_buyerID.Text = Form_buyer_list.tx_customerCode.Text
                Tx_BuyerName.Text = Form_buyer_list.tx_customerName.Text
                ' A blank item row is added so the grid is ready for the first line once a
                ' supplier is chosen.
                AddRow()
                Me.SelectNextControl(sender, True, True, True, True)
            Else
                MessageBox.Show("Please select a client", "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, False)
                tx_buyerID.Focus()
            End If
        End If


        If e.KeyChar = Chr(13) And tx_buyerID.Text > 0 Then
            '----------?Check if it is a valid existant buyer ID
            'check if the CLientID is a vaalid integer

            Dim strinputtoparse As String
            ' The starting value is discarded: Integer.TryParse overwrites result whether it
            ' succeeds or fails.
            Dim result As Integer = 7

            strinputtoparse = tx_buyerID.Text

            If Integer.TryParse(strinputtoparse, result) Then
                If Integer.Parse(tx_buyerID.Text) > 0 Then
                    ' Setting the name raises Tx_BuyerName_TextChanged, which may itself rewrite
                    ' tx_buyerID and the phone and address boxes before the next two lines run.
                    Tx_BuyerName.Text = Class_center.IDtoaccName(tx_buyerID.Text)
                    Tx_Buyer_phone.Text = Class_clients.AccountID_to_tel(tx_buyerID.Text)
                    Tx_Buyer_address.Text = Class_clients.AccountID_to_address(tx_buyerID.Text)
                End If
            Else

                ' Text that is not an integer clears the buyer details rather than keeping those
                ' of an earlier buyer.
                Tx_BuyerName.Text = ""
                Tx_Buyer_phone.Text = ""
                Tx_Buyer_address.Text = ""

            End If
        End If
    End Sub

    ''' <summary>
    ''' Ensures the grid always has a row to type into when it gains focus; totals are left as they
    ''' are.
    ''' </summary>
    Private Sub DataGridView1_GotFocus(sender As Object, e As EventArgs) Handles DataGridView1.GotFocus

        'this procedure adds a row in the datafrid if there is no row. BUT NOT CALCULATING TOTAL
        If DataGridView1.Rows.Count = 0 Then
            AddRow()


        End If

    End Sub

    ''' <summary>
    ''' Entering the sort-number or total column sends a Tab, so the cursor skips the two columns
    ''' that calculate_total fills.
    ''' </summary>
    Private Sub DataGridView1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        If e.ColumnIndex = Sortno_Column.Index Or e.ColumnIndex = Total_Column.Index Then

            SendKeys.Send("{TAB}")

        End If
    End Sub

    ''' <summary>
    ''' After an item ID is edited, it checks the ID against the goods list and opens the goods list
    ''' if the ID is unknown. It then moves the cursor to that row's quantity cell. Every edit
    ''' recomputes the totals.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        '==============      CELL END EDIT ==============================================

        If e.ColumnIndex = ItemID_Column.Index Then

            Dim tmpitemid As Integer

            tmpitemid = DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value


            ' An Integer compared with Nothing is compared with 0. So an ID of 0, or one whose
            ' item name is blank, opens the goods list for a choice.
            If tmpitemid = Nothing Or Class_center.ItemID_to_name(tmpitemid).Trim.Length = 0 Then
                Form_list_goods.ShowDialog()
                DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Name).Value = Form_list_goods.Tx_code.Text
                tmpitemid = DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value
            End If

            ' Uses the binding source position rather than e.RowIndex to choose the row whose Qty
            ' cell takes focus. The move waits until the grid has finished ending the edit: set
            ' here, while a Tab or click to another cell is ending it, it is a reentrant call (.NET
            ' throws; Mono's own move wins).
            Dim qtyCell As DataGridViewCell = DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Qty_Column.Index)
            Me.BeginInvoke(New MethodInvoker(Sub() DataGridView1.CurrentCell = qtyCell))

        End If

        ' Calculate the total price of this item and diplay in total column
        ' Display also the total of all products, excluding tax
        calculate_total()



    End Sub

    ''' <summary>
    ''' Enter is swallowed and replaced by Tab, so Enter moves across the row instead of down to the
    ''' next row.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(sender As Object, e As KeyEventArgs) Handles DataGridView1.KeyDown


        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            SendKeys.Send("{TAB}")

        End If


        If e.KeyCode = Keys.Delete Then
            ' Delete removes the bound data row under the cursor, and sortRow then renumbers the
            ' rows or adds a blank one.
            InvoicedetailsBindingSource.RemoveCurrent()
            sortRow()
        End If

    End Sub

    ''' <summary>
    ''' A click in the load column of the saved-purchase list copies that header's fields into the
    ''' form and reloads its item rows. It then hides the list and enables printing. Header clicks
    ''' (row -1) are ignored.
    ''' </summary>
    Private Sub DataGridView2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        If e.ColumnIndex = SalesLoad_Column.Index AndAlso e.RowIndex >= 0 Then
            tx_voucherNo.Text = DataGridView2.Rows(e.RowIndex).Cells(Id_Column_invoice_lists.Name).Value
            tx_buyerID.Text = DataGridView2.Rows(e.RowIndex).Cells(ClientID_Column_invoice_lists.Name).Value

            tx_comments.Text = DataGridView2.Rows(e.RowIndex).Cells(Description_Column_invoice_lists.Name).Value.ToString
            Dim fdate As String = DataGridView2.Rows(e.RowIndex).Cells(Fdate_Column_invoice_lists.Name).Value.ToString

            Tx_deliveryAddress.Text = DataGridView2.Rows(e.RowIndex).Cells(DeliveryAddress_Column_invoice_lists.Name).Value.ToString

            ' Setting the name runs Tx_BuyerName_TextChanged, which may fill the phone and
            ' address; the two lines below then blank them again.
            Tx_BuyerName.Text = Class_center.IDtoaccName(tx_buyerID.Text)
            Tx_Buyer_address.Text = ""
            Tx_Buyer_phone.Text = ""

            tx_invoiceno.Text = DataGridView2.Rows(e.RowIndex).Cells(Invno_Column_invoice_lists.Name).Value.ToString


            ' Clearing before the fill drops the rows of the purchase shown before, so the grid
            ' holds only the loaded voucher's lines.
            Invoice_detailsTableAdapter.ClearBeforeFill = True

            Invoice_detailsTableAdapter.FillByInvoiceID(Me.DataSet_invoice.invoice_details, tx_voucherNo.Text)

            calculate_total()
            DataGridView1.Refresh()

            DataGridView2.Visible = False
            ' Printing is enabled only after a saved purchase is loaded; BT_Print_Click disables
            ' it again.
            BT_Print.Enabled = True

            'Calculate the total amount of the invoice
            calculate_total()
            tx_invoiceno.Focus()

        End If

    End Sub

    ''' <summary>
    ''' On leaving the item ID cell, an empty or 0 ID opens the goods list, and a positive ID fills
    ''' the description. Leaving the price cell of the last row adds a new row once that row holds
    ''' an item and a positive total.
    ''' </summary>
    Private Sub DataGridView1_CellLeave(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellLeave


        '-----------CELL LEAVE PROCEDURE ---------

        '---------------------------Check the value of ItemID_column
        '--if it is empty open LIST OF GOODS and close when a product has been selected
        If e.ColumnIndex = ItemID_Column.Index Then

            ' OrElse stops before the comparison with 0 when the cell holds DBNull.
            If IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value) OrElse DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value = 0 Then

                Form_list_goods.ShowDialog()
                DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Name).Value = Form_list_goods.Tx_code.Text
            End If

            ' IF NOT NULL then fill the item description with the name of the ItemID ----------
            If Not IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value) Then
                If DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value > 0 Then
                    Dim MyItemID As Integer = DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value

                    ' The description joins name, model, brand and country with single spaces, so
                    ' a missing part leaves a doubled space.
                    DataGridView1.Rows(e.RowIndex).Cells(ItemDescrption_Column.Index).Value = Class_center.ItemID_to_name(MyItemID) & " " & Class_center.ItemID_to_model(MyItemID) & " " & Class_center.ItemID_to_brand(MyItemID) & " " & Class_center.ItemID_to_country(MyItemID)

                End If
            End If
        End If


        ' IF there is a value in the last row and last column "TOTAL COLUMN" 
        ' and rowindex is the last row--> ADD A NEW ROW
        If Not IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(Total_Column.Name).Value) And Not IsDBNull(DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value) Then
            ' For example, with item 12, quantity 2 and price 5 on the last row, the total is 10.
            ' Leaving the price cell then adds a row; a zero price does not.
            If e.RowIndex = DataGridView1.Rows.Count - 1 And e.ColumnIndex = Price_Column.Index And DataGridView1.Rows(e.RowIndex).Cells(Total_Column.Name).Value > 0 And DataGridView1.Rows(e.RowIndex).Cells(ItemID_Column.Index).Value > 0 Then

                AddRow()

            End If
        End If


    End Sub

    ''' <summary>
    ''' Rebuilds every line total and both invoice totals from scratch, and renumbers the sort
    ''' column 1, 2, 3 in grid order as it goes.
    ''' </summary>
    Sub calculate_total()
        Tx_subTotal.Text = 0
        Tx_Total.Text = 0
        For i As Integer = 0 To Me.DataGridView1.Rows.Count - 1
            DataGridView1.Rows(i).Cells(Sortno_Column.Name).Value = i + 1
            If Not IsDBNull(DataGridView1.Rows(i).Cells(Qty_Column.Name).Value) And Not IsDBNull(DataGridView1.Rows(i).Cells(Price_Column.Name).Value) Then
                Dim l_total As Decimal = 0.0
                ' Line total = quantity × price − line discount, where an empty discount counts as
                ' 0. For example, 3 × 4 − 2 = 10. A row with an empty quantity or price gets a
                ' total of 0.
                l_total = ((DataGridView1.Rows(i).Cells(Qty_Column.Name).Value * DataGridView1.Rows(i).Cells(Price_Column.Name).Value) - (IIf((IsDBNull(DataGridView1.Rows(i).Cells(Discount_Column.Name).Value)), 0, (DataGridView1.Rows(i).Cells(Discount_Column.Name).Value))))
                DataGridView1.Rows(i).Cells(Total_Column.Name).Value = l_total
            Else
                DataGridView1.Rows(i).Cells(Total_Column.Name).Value = 0
            End If
            ' With late binding, text plus a number is added as numbers, so the box accumulates
            ' the sum of line totals.
            Tx_subTotal.Text = Tx_subTotal.Text + Me.DataGridView1.Rows(i).Cells(Total_Column.Name).Value
        Next
        Dim extraAmount As Double
        Dim taxAmount As Double
        Dim discountAmount As Double
        ' TryParse leaves 0 when a box is blank or not a number, so such boxes add nothing to the
        ' total.
        Double.TryParse(Me.Tx_extra.Text, extraAmount)
        Double.TryParse(Me.tx_taxAmount.Text, taxAmount)
        Double.TryParse(Me.tx_discount.Text, discountAmount)
        ' Total = subtotal + extra + tax − discount. For example, 10 + 1 + 2 − 3 = 10.
        Tx_Total.Text = CDbl(Tx_subTotal.Text) + extraAmount + taxAmount - discountAmount


    End Sub

    ''' <summary>
    ''' Adds a data row through the binding source and sets its default cell values through the grid
    ''' row at the binding position.
    ''' </summary>
    Sub AddRow()

        'This procedure add a new row to the datagridview to prepare for another entry

        InvoicedetailsBindingSource.AddNew()
        ' Mono's BindingSource.AddNew leaves Position where it was: move it to the new (last) row.
        InvoicedetailsBindingSource.MoveLast()
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Id_Column.Index).Value = 10
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(ItemID_Column.Index).Value = 0
        ' This number is provisional; the next calculate_total or sortRow renumbers rows to their
        ' grid position.
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Sortno_Column.Index).Value = DataGridView1.Rows.Count + 1
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(ItemDescrption_Column.Index).Value = ""
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(StoreID_Column.Index).Value = 1
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Price_Column.Index).Value = 0
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(Qty_Column.Index).Value = 0
        ' The currency cell stores the combo's selected index, not the symbol text.
        DataGridView1.Rows(InvoicedetailsBindingSource.Position).Cells(_column_Currency.Index).Value = ComboBox1.SelectedIndex

        CheckBox1.Checked = True

    End Sub

    ''' <summary>
    ''' Walks the string and shifts each digit character's code by &amp;H6C0; for example, "5"
    ''' (&amp;H35) becomes the character &amp;H6F5. Other characters are copied unchanged.
    ''' </summary>
    Function FarsiNumber(ByVal str As String) As Integer
        Dim chX As Char
        Dim newX As String = ""
        For Each chX In str.ToCharArray
            If (IsNumeric(chX)) Then
                newX = newX & ChrW(&H6C0 + AscW(chX))
            Else
                newX = newX & chX.ToString
            End If
        Next
        Return newX
    End Function

    ''' <summary>
    ''' After a deletion, it renumbers the rows when more than one remains. With one or none, it
    ''' adds a blank row instead.
    ''' </summary>
    Sub sortRow()
        '--------------------------SET SORT NUMBERS AFTER DELETING A ROW-----------------------'
        If InvoicedetailsBindingSource.Count > 1 Then
            For i As Integer = 0 To InvoicedetailsBindingSource.Count - 1
                DataGridView1.Rows(i).Cells(Sortno_Column.Index).Value = i + 1
            Next
        Else
            AddRow()
        End If

    End Sub

    ''' <summary>
    ''' Posting needs a buyer ID and a nonzero total. It then creates the supplier if the name is
    ''' new, or updates the supplier's contact fields. Next it writes the header and each item row,
    ''' adds a two-line voucher and starts a new purchase.
    ''' </summary>
    Private Sub BT_post_Click(sender As Object, e As EventArgs) Handles BT_post.Click

        '================== post items of the invoice ======================

        If tx_buyerID.Text = 0 Or Tx_Total.Text = 0 Then


            ' Both checks run, so when both fail, both messages show and focus ends on the grid.
            If tx_buyerID.Text = 0 Then
                MsgBox("Who is the vendor of this purchase?")
                tx_buyerID.SelectAll()
                tx_buyerID.Focus()
            End If

            If Tx_Total.Text = 0 Then
                MsgBox("Minimum one item should be entered in Purchase")
                DataGridView1.Focus()
            End If


        Else

            ' IF the name of the invoice is not existing in accounts-- add a record of the supplier

            If Class_center.NameToIDAccounts(Tx_BuyerName.Text.Trim()) = -1 Then

                ' Reached when the typed name matches no account, which the lookup reports as -1.
                ' The client record and the account are created under the ID in tx_buyerID, which
                ' Tx_BuyerName_TextChanged set from LastIDforAccounts. A supplier is a vendor:
                ' Accounts Payable 20000, as Form_buyer_list files vendors.
                Class_clients.Save_CLient(20000, 2, 0, tx_buyerID.Text, Tx_BuyerName.Text, "", "", False, False, 0, "", Tx_Buyer_phone.Text, "", "", "", "", "", Tx_Buyer_address.Text, "", "", "", "", Tx_deliveryAddress.Text, "", Nothing, 0)

                Class_center.AddAccounts(tx_buyerID.Text, Tx_BuyerName.Text, 20000, 2, 2, "", Class_vouchers.Type_details_account_vendor)

            Else
                'IF EXIST update the tel and address FIELDS
                Class_clients.Update_Client_tel_mobile(tx_buyerID.Text, Tx_Buyer_phone.Text, Tx_Buyer_address.Text, Tx_deliveryAddress.Text)

            End If


            ' Header and rows are written only if PostNewInvoice reports success; otherwise the
            ' form keeps its contents and no message appears.
            Dim i As Integer
            ' Declare the dimensions of variables
            Dim cell_ItemID As Integer
            Dim cell_qty As Decimal
            Dim cell_price As Decimal
            Dim cell_Desc As String

            Dim cell_serial As String

            'A new invoice is posted to the database ---> we call the Class_invoice to destributed codes
            If Class_invoices.PostNewInvoice(Integer.Parse(tx_voucherNo.Text), Class_center.CurrencySymbol2id(ComboBox1.SelectedItem), Class_vouchers.VoucherType_purchase, DateTimePicker1.Value.Date, "", tx_invoiceno.Text.ToString, "", tx_comments.Text.ToString, Integer.Parse(tx_buyerID.Text), Tx_deliveryAddress.Text, Integer.Parse(tx_salesperson_id.Text), "", "") = True Then

                ' Rows already stored under this voucher number are cleared first, so re-posting a
                ' loaded purchase writes its current grid rows instead of adding to the old ones.
                Class_invoices.DeleteInvoice_rows(tx_voucherNo.Text)

                'Then all ROWS of the FORM are posted to the database ---call class invoice to destributed codes ----------
                For i = 0 To Me.DataGridView1.Rows.Count - 1
                    '====loop through all rows==========================================================================
                    cell_ItemID = DataGridView1.Rows(i).Cells(ItemID_Column.Name).Value

                    ' The loop stops at the first row whose item ID is 0. The blank row added by
                    ' AddRow is therefore not posted, and neither is any row after it.
                    If cell_ItemID = 0 Then
                        Exit For
                    End If

                    cell_qty = DataGridView1.Rows(i).Cells(Qty_Column.Name).Value
                    cell_price = DataGridView1.Rows(i).Cells(Price_Column.Name).Value
                    cell_Desc = Class_center.ItemID_to_name(cell_ItemID) & " " & Class_center.ItemID_to_model(cell_ItemID) & " " & Class_center.ItemID_to_brand(cell_ItemID)
                    cell_serial = DataGridView1.Rows(i).Cells(Me.SerialnoDataGridViewTextBoxColumn.Name).Value.ToString
                    ' The grid index i is passed as the row's position within the invoice.
                    Class_invoices.PostNewInvoice_rows(0, Class_vouchers.VoucherType_purchase, CInt(tx_voucherNo.Text), i, cell_ItemID, cell_qty, cell_price, cell_Desc, cell_serial)

                Next

                'POST AFTER SAVING ARRANGE THE TOTAL AMOUNT TO BE CREDIT TO THE CUSTOMER
                'AND DEBIT PAYMENT ACCOUNT
                If Class_vouchers.insertvouchersHeader(tx_voucherNo.Text, tx_voucherNo.Text, tx_invoiceno.Text, False, DateTimePicker1.Value.Date, Now.Date, 1, tx_comments.Text, Class_vouchers.VoucherType_purchase, 1, 1, 125478) Then
                    ' The two detail lines carry the same total in opposite amount columns, one
                    ' against account 52 and one against the supplier's account, so the voucher
                    ' balances.
                    Class_vouchers.insertvouchersdetails(1, 1, 52, "Purchase", tx_comments.Text, Tx_Total.Text, 0, 1, 1, 0, "USD", tx_voucherNo.Text, DateTimePicker1.Value.Date, 1, "", Class_vouchers.VoucherType_purchase, Tx_Total.Text, 0)
                    Class_vouchers.insertvouchersdetails(1, 1, tx_buyerID.Text, Tx_BuyerName.Text, tx_comments.Text, 0, Tx_Total.Text, 1, 1, 0, "USD", tx_voucherNo.Text, DateTimePicker1.Value.Date, 1, "", Class_vouchers.VoucherType_purchase, 0, Tx_Total.Text)
                End If


                MsgBox("Purchase has been saved")


                'prepare new sales page
                Bt_new_Click(sender, e)

            End If
        End If

    End Sub

    ''' <summary>
    ''' Loads only purchase headers from the active database and lays the list over the form. If no
    ''' purchase is saved, it shows a message instead.
    ''' </summary>
    Private Sub BT_list_Click(sender As Object, e As EventArgs) Handles BT_list.Click

        Invoice_headerTableAdapter.ClearBeforeFill = True
        ' The designer's connection names the first book: list the active book's purchases.
        Invoice_headerTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        Invoice_headerTableAdapter.FillOnlyPurchase(DataSet_invoice.Invoice_header)

        DataGridView2.Refresh()

        If DataGridView2.Rows.Count > 0 Then
            ' Fill docking plus BringToFront makes the list cover the invoice until a row is
            ' loaded, which hides it again.
            DataGridView2.Dock = DockStyle.Fill
            DataGridView2.BringToFront()
            DataGridView2.Visible = True
            DataGridView2.Focus()
        Else
            MsgBox("There is no saved invoice !")
        End If



    End Sub

    ''' <summary>
    ''' Tells the report form which voucher to show and passes text values from this form and the
    ''' active profile as report parameters. It then opens the report and disables printing until
    ''' another purchase is loaded.
    ''' </summary>
    Private Sub BT_Print_Click(sender As Object, e As EventArgs) Handles BT_Print.Click
        Form_report_invoice.Tx_invoiceID.Text = tx_voucherNo.Text
        '--------------DECLATE REPORT PARAMETERS--------------------
        Dim parameter_BuyerName As New ReportParameter("Para_BuyerName", Me.Tx_BuyerName.Text.ToString, True)

        Dim parameter_Total As ReportParameter
        Dim parameter_vatpercent As ReportParameter
        Dim parameter_Buyertels As ReportParameter
        Dim para_yourterlephone As ReportParameter
        Dim parameter_companyname As ReportParameter
        Dim parameter_YourStreet As ReportParameter

        ' The third argument marks the parameter as visible in the report viewer.
        Dim para_invoiceID As New ReportParameter("Para_voucherNo", Me.tx_voucherNo.Text.ToString, True)
        Dim parameter_fdate As New ReportParameter("Para_fdate", Me.DateTimePicker1.Value.ToShortDateString, True)
        Dim parameter_invoiceno As New ReportParameter("Para_invoiceno", Me.tx_invoiceno.Text.ToString, True)


        Dim parameter_comments As ReportParameter
        Dim parameter_deliveryAddress As ReportParameter


        Dim parameter_extra As ReportParameter
        Dim parameter_Discount As ReportParameter
        Dim parameter_subtotal As ReportParameter
        Dim p_subtotal As ReportParameter
        Dim parameter_salesperson As ReportParameter

        Dim tempStr_subtotal As String

        parameter_comments = New ReportParameter("Para_comments", Me.tx_comments.Text, True)

        parameter_deliveryAddress = New ReportParameter("Para_DeliveryAddress", Me.Tx_deliveryAddress.Text, True)

        parameter_YourStreet = New ReportParameter("Para_YourStreet", Class_center.ActiveProfile_to_OfficeAddress & "" & Class_center.ActiveProfile_to_city & " " & Class_center.ActiveProfile_to_country, True)
        parameter_companyname = New ReportParameter("Para_yourcompany", Class_center.ActiveProfile_to_name, True)

        para_yourterlephone = New ReportParameter("Para_YourTelephone", "Tel: " & Class_center.ActiveProfile_to_tel & " Fax: " & Class_center.ActiveProfile_to_fax, True)

        parameter_Buyertels = New ReportParameter("Para_buyerTels", "Tel: " & Me.Tx_Buyer_phone.Text & " Address: " & Me.Tx_Buyer_address.Text, True)


        parameter_vatpercent = New ReportParameter("para_vat", Me.tx_taxAmount.Text, True)

        parameter_extra = New ReportParameter("para_extra", Me.Tx_extra.Text, True)
        parameter_Discount = New ReportParameter("para_discount", Me.tx_discount.Text, True)

        parameter_Total = New ReportParameter("para_total", Me.Tx_Total.Text, True)

        parameter_salesperson = New ReportParameter("Para_salesperson", Me.Tx_SalesPersonName.Text, True)

        tempStr_subtotal = Me.Tx_subTotal.Text.ToString
        parameter_subtotal = New ReportParameter("para_subtotal", tempStr_subtotal, True)

        p_subtotal = New ReportParameter("p_subtotal", tempStr_subtotal, True)

        '------------ADD REPORT PARAMETERS TO THE REPORT-------------------

        Form_report_invoice.ReportViewer1.LocalReport.SetParameters(p_subtotal)

        Form_report_invoice.ReportViewer1.LocalReport.SetParameters(parameter_salesperson)
        Form_report_invoice.ReportViewer1.LocalReport.SetParameters(parameter_Buyertels)

        Form_report_invoice.ReportViewer1.LocalReport.SetParameters(parameter_YourStreet)
        Form_report_invoice.ReportViewer1.LocalReport.SetParameters(parameter_companyname)

        Form_report_invoice.ReportViewer1.LocalReport.SetParameters(para_yourterlephone)

        Form_report_invoice.ReportViewer1.LocalReport.SetParameters(parameter_BuyerName)
        Form_report_invoice.ReportViewer1.LocalReport.SetParameters(para_invoiceID)
        Form_report_invoice.ReportViewer1.LocalReport.SetParameters(parameter_fdate)
        Form_report_invoice.ReportViewer1.LocalReport.SetParameters(parameter_invoiceno)

        Form_report_invoice.ReportViewer1.LocalReport.SetParameters(parameter_comments)
        Form_report_invoice.ReportViewer1.LocalReport.SetParameters(parameter_deliveryAddress)

        '--------------- END OF REPORT PARAMETERS------------

        BT_Print.Enabled = False
        BT_Print.Refresh()
        ' The report form is shown without a dialog, so this form stays usable while the report is
        ' open.
        Form_report_invoice.Show()

    End Sub

    ''' <summary>
    ''' Keeps tx_buyerID in step with the typed name. A known account name fills the ID and the
    ''' stored phone, address and delivery address, and a blank name sets the ID to 0. Any other
    ''' name gets LastIDforAccounts, the ID under which BT_post_Click creates the new supplier.
    ''' </summary>
    Private Sub Tx_BuyerName_TextChanged(sender As Object, e As EventArgs) Handles Tx_BuyerName.TextChanged
        ' The name lookup runs twice, here and on the next line, so each keystroke in the name box
        ' makes two lookups for a known name.
        If Class_center.NameToIDAccounts(Tx_BuyerName.Text.Trim()) > -1 Then
            tx_buyerID.Text = Class_center.NameToIDAccounts(Tx_BuyerName.Text.Trim())
            Tx_Buyer_phone.Text = Class_clients.AccountID_to_tel(tx_buyerID.Text)
            Tx_Buyer_address.Text = Class_clients.AccountID_to_address(tx_buyerID.Text)
            Tx_deliveryAddress.Text = Class_clients.AccountID_to_DeliveryAddress(tx_buyerID.Text)

        ElseIf Tx_BuyerName.Text.Trim.Trim.Length = 0 Then
            tx_buyerID.Text = 0
        Else
            tx_buyerID.Text = Class_center.LastIDforAccounts
        End If
    End Sub

    ''' <summary>
    ''' The Enter-key handlers below chain the header fields in order: invoice number, date,
    ''' comments, buyer ID. The delivery address then leads into the grid.
    ''' </summary>
    Private Sub DateTimePicker1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles DateTimePicker1.KeyPress
        If e.KeyChar = Chr(13) Then
            tx_comments.Focus()
        End If

    End Sub

    Private Sub Tx_deliveryAddress_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Tx_deliveryAddress.KeyPress
        If e.KeyChar = Chr(13) Then
            DataGridView1.Focus()
        End If
    End Sub

    Private Sub tx_invoiceno_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tx_invoiceno.KeyPress
        If e.KeyChar = Chr(13) Then
            DateTimePicker1.Focus()
        End If
    End Sub

    Private Sub tx_comments_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tx_comments.KeyPress
        If e.KeyChar = Chr(13) Then
            tx_buyerID.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Phone and address move to the next control in tab order, so their place in that chain
    ''' depends on the form's tab order.
    ''' </summary>
    Private Sub Tx_Buyer_phone_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Tx_Buyer_phone.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.SelectNextControl(sender, True, True, True, True)
        End If
    End Sub

    Private Sub Tx_Buyer_address_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Tx_Buyer_address.KeyPress

        If e.KeyChar = Chr(13) Then

            Me.SelectNextControl(sender, True, True, True, True)
        End If

    End Sub

    ''' <summary>
    ''' Leaving any amount box recomputes the totals; a subtotal typed by hand is replaced by the
    ''' sum of the line totals.
    ''' </summary>
    Private Sub Tx_subTotal_Leave(sender As Object, e As EventArgs) Handles Tx_subTotal.Leave
        calculate_total()
    End Sub

    Private Sub Tx_extra_Leave(sender As Object, e As EventArgs) Handles Tx_extra.Leave
        calculate_total()
    End Sub

    Private Sub tx_discount_Leave(sender As Object, e As EventArgs) Handles tx_discount.Leave
        calculate_total()
    End Sub

    Private Sub tx_taxAmount_Leave(sender As Object, e As EventArgs) Handles tx_taxAmount.Leave
        calculate_total()

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub tx_buyerID_TextChanged(sender As Object, e As EventArgs) Handles tx_buyerID.TextChanged

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' When a new row is committed, the DataView raises ItemAdded for it a second time. .NET's grid
    ''' ignores the repeat; Mono's appends a grid row with no data row behind it (always the last),
    ''' which the loops over DataGridView1.Rows then meet. That extra grid row is dropped here.
    ''' </summary>
    Private Sub InvoicedetailsBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles InvoicedetailsBindingSource.ListChanged
        ' Only the surplus of grid rows over bound items is removed, so when the counts match, the
        ' handler leaves the grid unchanged.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso DataGridView1.Rows.Count > InvoicedetailsBindingSource.Count Then
            DataGridView1.Rows.RemoveAt(DataGridView1.Rows.Count - 1)
        End If
    End Sub
End Class
End Namespace
