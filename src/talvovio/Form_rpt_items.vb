' Shows an inventory report. The item grid DataGridView2 is filled from the items table. For each
' item, that item's invoice-detail rows are loaded into DataGridView1 to work out bought and sold
' quantities, a running stock balance and a profit figure. TextBox_id is the hub: changing it, by
' entering a row or from the profit loop, runs TextBox_id_TextChanged, which writes its results
' into text boxes. Button1_Click walks every item, runs that handler, copies the text box results
' back into the item grid and sums them into a grand total. Both table adapters take their
' connection string from Class_center, are opened on load and are closed when the form closes.
Namespace talvovio
Public Class Form_rpt_items
    ''' <summary>
    ''' Mono's BindingSource drops a DataMember set before a DataSource that is another BindingSource
    ''' (the designer's order), leaving the grid on that BindingSource's read-only list: set it again
    ''' before the grid binds.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        InvoicedetailsBindingSource.DataMember = "invoice_details"
    End Sub

    ''' <summary>
    ''' Points both adapters at the active database before any query, closing each first since a
    ''' connection string is normally changed only on a closed connection. Only the items are filled
    ''' here; invoice details are fetched per item later.
    ''' </summary>
    Private Sub Form_rpt_items_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '=========================================
        Invoice_detailsTableAdapter.Connection.Close()
        Invoice_detailsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()

        Invoice_detailsTableAdapter.Connection.Open()
        ItemsTableAdapter.Connection.Close()
        ItemsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
        ItemsTableAdapter.Connection.Open()
        ItemsTableAdapter.Fill(DataSet_items.items)

        ' An empty inventory ends the form here. Otherwise the full profit pass runs at once, with
        ' the event args passed as sender, since Button1_Click never reads its sender.
        If (DataGridView2.Rows.Count = 0) Then
            MsgBox("There is no item in inventory for report")
            Me.Close()
        Else
            Button1_Click(e, e)
        End If

    End Sub

    ''' <summary>
    ''' Closes the two connections that Load opened.
    ''' </summary>
    Private Sub Form_rpt_items_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Invoice_detailsTableAdapter.Connection.Close()
        ItemsTableAdapter.Connection.Close()
    End Sub


    Private Sub DataGridView2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub


    ''' <summary>
    ''' Copies the entered item's fields into the detail boxes. Assigning TextBox_id raises
    ''' TextChanged when the id differs, which reloads that item's picture, detail rows and figures.
    ''' </summary>
    Private Sub DataGridView2_RowEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.RowEnter
        TextBox_id.Text = DataGridView2.Rows(e.RowIndex).Cells(Id_Column.Name).Value()
        TextBox_description.Text = DataGridView2.Rows(e.RowIndex).Cells(Name_Column.Name).Value()
        Label_details.Text = "Details & turnover of Item: " + TextBox_description.Text.Trim()
        TextBox_brand.Text = DataGridView2.Rows(e.RowIndex).Cells(Brand_Column.Name).Value()
        TextBox_model.Text = DataGridView2.Rows(e.RowIndex).Cells(Model_Column.Name).Value()

    End Sub

    Private Sub TextBox_id_TextChanged(sender As Object, e As EventArgs) Handles TextBox_id.TextChanged
        ''''show image


        TextBox_balance.Text = 0

        Dim imgconverter As New ImageConverter()
        Dim imgarray As Byte() = Nothing

        ' A non-numeric id or a failed image lookup lands in the Catch, which only clears the
        ' picture, so the figures below are still computed.
        Try
            imgarray = Class_center.ItemID_to_image(Integer.Parse(TextBox_id.Text))

            If imgarray Is Nothing OrElse imgarray.Length = 0 Then
                PictureBox_main.BackgroundImage = Nothing
                PictureBox_main.BackgroundImageLayout = ImageLayout.Zoom
            Else
                ' The previous image is disposed only after the new one is assigned, so the
                ' PictureBox never holds a disposed image.
                Dim oldImage As Image = PictureBox_main.BackgroundImage
                PictureBox_main.BackgroundImage = imgconverter.ConvertFrom(imgarray)
                If oldImage IsNot Nothing Then oldImage.Dispose()
                PictureBox_main.BackgroundImageLayout = ImageLayout.Zoom
            End If

        Catch ex As Exception
            imgarray = Nothing 'if exception occurs, make array nothing
            PictureBox_main.BackgroundImage = Nothing
        End Try

        ' Reloads the invoice-detail rows for this item. The loops below read DataGridView1 and
        ' expect it to show these rows.
        Invoice_detailsTableAdapter.FillByitemID(DataSet_invoice.invoice_details, CInt(TextBox_id.Text))

        Dim qtyofpurchase As Decimal
        qtyofpurchase = 0
        Dim qtyofsales As Decimal
        qtyofsales = 0
        Dim totalamountofpurchase As Decimal
        totalamountofpurchase = 0


        Dim avgunitprice As Decimal
        avgunitprice = 0

        Dim totalamountofsales As Decimal
        totalamountofsales = 0

        Dim totalqty As Decimal
        totalqty = 0
        Dim remaincost As Decimal
        remaincost = 0

        Dim costinstock As Decimal

        ' Purchase rows add to the bought quantity and to cost (price times quantity); invoice
        ' rows add to the sold quantity and revenue. Rows of any other voucher type count nowhere.
        ' totalqty counts only purchases, so it is the divisor for the average purchase price.
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).Cells(vtype_column.Name).Value = Class_vouchers.VoucherType_purchase Then
                qtyofpurchase = qtyofpurchase + (DataGridView1.Rows(i).Cells(Qty_Column.Name).Value)
                totalqty = totalqty + (DataGridView1.Rows(i).Cells(Qty_Column.Name).Value)
                totalamountofpurchase = (totalamountofpurchase) + (DataGridView1.Rows(i).Cells(Price_Column.Name).Value * DataGridView1.Rows(i).Cells(Qty_Column.Name).Value)

            End If

            If DataGridView1.Rows(i).Cells(vtype_column.Name).Value = Class_vouchers.VoucherType_invoice Then
                qtyofsales = qtyofsales + (DataGridView1.Rows(i).Cells(Qty_Column.Name).Value)
                totalamountofsales = totalamountofsales + (DataGridView1.Rows(i).Cells(Price_Column.Name).Value * DataGridView1.Rows(i).Cells(Qty_Column.Name).Value)

            End If

        Next

        TextBox_TotalQtyPurchase.Text = qtyofpurchase 'Total number bought
        TextBox_TotalQtySales.Text = qtyofsales 'Total number sales

        ' Decimal division by zero throws when nothing was bought, and the Catch turns that into
        ' an average of 0.
        Try
            avgunitprice = totalamountofpurchase / totalqty
        Catch ex As Exception
            avgunitprice = 0
        End Try

        ' Numbers the rows from 1 and keeps a running stock balance: a purchase adds its quantity
        ' to the balance of the row above, an invoice subtracts it, and the first row starts from
        ' plus or minus its own quantity. After the loop, TextBox_balance holds the last row's
        ' balance, which is the stock left. For example, buying 10 and then selling 4 gives
        ' balances of 10 and 6.
        For j As Integer = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(j).Cells(Sortno_Column.Name).Value = j + 1
            If j = 0 Then
                If DataGridView1.Rows(j).Cells(vtype_column.Name).Value = Class_vouchers.VoucherType_purchase Then
                    DataGridView1.Rows(j).Cells(Balance_column.Name).Value = DataGridView1.Rows(j).Cells(Qty_Column.Name).Value
                End If
                If DataGridView1.Rows(j).Cells(vtype_column.Name).Value = Class_vouchers.VoucherType_invoice Then
                    DataGridView1.Rows(j).Cells(Balance_column.Name).Value = (-1) * DataGridView1.Rows(j).Cells(Qty_Column.Name).Value
                End If
            Else
                If DataGridView1.Rows(j).Cells(vtype_column.Name).Value = Class_vouchers.VoucherType_purchase Then
                    DataGridView1.Rows(j).Cells(Balance_column.Name).Value = DataGridView1.Rows(j - 1).Cells(Balance_column.Name).Value + DataGridView1.Rows(j).Cells(Qty_Column.Name).Value
                End If
                If DataGridView1.Rows(j).Cells(vtype_column.Name).Value = Class_vouchers.VoucherType_invoice Then
                    DataGridView1.Rows(j).Cells(Balance_column.Name).Value = DataGridView1.Rows(j - 1).Cells(Balance_column.Name).Value - DataGridView1.Rows(j).Cells(Qty_Column.Name).Value
                End If
            End If
            TextBox_balance.Text = (DataGridView1.Rows(j).Cells(Balance_column.Name).Value)
            If DataGridView1.Rows(j).Cells(vtype_column.Name).Value = Class_vouchers.VoucherType_purchase Then
                DataGridView1.Rows(j).Cells(Description_Column.Name).Value = "Purchase:"
            End If
            If (DataGridView1.Rows(j).Cells(vtype_column.Name).Value = Class_vouchers.VoucherType_invoice) Then
                DataGridView1.Rows(j).Cells(Description_Column.Name).Value = "Invoice:"
            End If
        Next

        'my formula

        'cost per item = (total stock ($ when purchased)) / (number purchased)
        '              =  totalcost / totalqty

        'total cost in stock = (remaincost) + (number in stock)(avg cost per item)
        '                    = (remaincost) + (number in stock)(cost per item)

        costinstock = remaincost + (CDbl(TextBox_balance.Text) * avgunitprice)

        ' Profit is sales revenue minus the cost of what left stock, that is, purchase cost less
        ' the remaining stock valued at the average price (remaincost stays 0). For example, buy
        ' 10 at 5 (50) and sell 4 at 8 (32), leaving 6 worth 30: profit = 32 - (50 - 30) = 12.
        Try
            TextBox_pprofitDigit.Text = (totalamountofsales) - ((totalamountofpurchase + remaincost) - (costinstock))
            TextBox_profitLoss.Text = FormatCurrency((TextBox_pprofitDigit.Text))

            ' The label and colour come from parsing the currency text back to a number. If
            ' formatting or parsing throws, the Catch shows 0 and leaves the label and colour as
            ' they were.
            If CDbl(TextBox_profitLoss.Text) > 0 Then
                Label_ProfitLoss.Text = "Profit:"
                TextBox_profitLoss.ForeColor = Color.Green
            End If

            If CDbl(TextBox_profitLoss.Text) < 0 Then
                Label_ProfitLoss.Text = "Loss:"
                TextBox_profitLoss.ForeColor = Color.Red
            End If

            If CDbl(TextBox_profitLoss.Text) = 0 Then
                Label_ProfitLoss.Text = "Profit:"
                TextBox_profitLoss.ForeColor = Color.Black
            End If

        Catch ex As Exception
            TextBox_profitLoss.Text = 0
        End Try


        ' Mirrors the closing balance into TextBox1 with up to three decimals.
        TextBox1.Text = Format(Decimal.Parse(TextBox_balance.Text), "#######.###")

    End Sub

    ''' <summary>
    ''' Computes profit and quantities for every item by driving TextBox_id_TextChanged once per row
    ''' and reading its text box results. The detail panel and DataGridView1 therefore stay on
    ''' whichever item ran last until they are reset below.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button_calculateProfit.Click
        ProgressBar1.Visible = True
        ProgressBar1.Value = 0

        Dim grossTotal As Decimal


        grossTotal = 0
        TextBox_Total_Profit.Text = FormatCurrency(grossTotal)
        TextBox_Total_Profit.Text = 0

        For i As Integer = 0 To DataGridView2.Rows.Count - 1

            Try
                ' Gives the percent of rows done; for example, row 2 of 5 gives 2/4*100 = 50. With
                ' a single row the divisor is zero, and the empty Catch lets the loop go on.
                ProgressBar1.Value = Int((i / (DataGridView2.Rows.Count - 1)) * 100) 'build in progress bar
                ProgressBar1.Refresh()
            Catch ex As Exception

            End Try

            TextBox_id.Text = DataGridView2.Rows(i).Cells(Id_Column.Name).Value 'trigger id change event
            TextBox_TotalQtyPurchase.Text = 0
            TextBox_TotalQtySales.Text = 0

            ' The direct call runs the calculation even when the id equals the current one and so
            ' raised no TextChanged.
            TextBox_id_TextChanged(e, e) 'call subroutine 
            DataGridView2.Rows(i).Cells(Column_profit.Name).Value = TextBox_pprofitDigit.Text 'get profit of item
            DataGridView2.Rows(i).Cells(Column_QtyOfPurchase.Name).Value = TextBox_TotalQtyPurchase.Text
            DataGridView2.Rows(i).Cells(Column_QtyOfSales.Name).Value = TextBox_TotalQtySales.Text

            ' Select Case compares the profit text with numbers through late-bound conversion, so
            ' it relies on the handler having written a numeric string.
            Select Case (TextBox_pprofitDigit.Text)
                Case 0 'profit is 0
                    DataGridView2.Rows(i).Cells(Column_profit.Name).Style.ForeColor = Color.Black
                Case Is > 0 'profit
                    DataGridView2.Rows(i).Cells(Column_profit.Name).Style.ForeColor = Color.Green
                Case Is < 0 'loss
                    DataGridView2.Rows(i).Cells(Column_profit.Name).Style.ForeColor = Color.Red
            End Select
            grossTotal = grossTotal + CDbl(TextBox_pprofitDigit.Text)
        Next

        TextBox_Total_Profit.Text = FormatCurrency(grossTotal)
        Select Case (grossTotal)
            Case 0 'profit is 0
                TextBox_Total_Profit.ForeColor = Color.Black
            Case Is > 0 'profit
                TextBox_Total_Profit.ForeColor = Color.Green
            Case Is < 0 'loss
                TextBox_Total_Profit.ForeColor = Color.Red
        End Select

        'end profit calculation

        DataGridView2.Refresh() 'screen refresh
        ' Leaves the detail panel on the first item. Row 0 exists because Load closes the form
        ' when the grid is empty.
        TextBox_id.Text = DataGridView2.Rows(0).Cells(Id_Column.Name).Value
        TextBox_id_TextChanged(e, e)

        ProgressBar1.Visible = False

        ' The profit and quantity columns and the totals are computed for every user, but they are
        ' shown only when Class_users.checkAdminofUser returns True for the current user id.
        If Class_users.checkAdminofUser(Class_users.Talvovio_userid) = True Then 'manager or admin
            DataGridView2.Columns(Column_profit.Name).Visible = True
            DataGridView2.Columns(Column_QtyOfPurchase.Name).Visible = True
            DataGridView2.Columns(Column_QtyOfSales.Name).Visible = True
            Label_profit_loss.Visible = True
            TextBox_Total_Profit.Visible = True
            TextBox_profitLoss.Visible = True
            Label_ProfitLoss.Visible = True

        Else
            DataGridView2.Columns(Column_profit.Name).Visible = False
            DataGridView2.Columns(Column_QtyOfPurchase.Name).Visible = False
            DataGridView2.Columns(Column_QtyOfSales.Name).Visible = False
            Label_profit_loss.Visible = False
            TextBox_Total_Profit.Visible = False
            TextBox_profitLoss.Visible = False
            Label_ProfitLoss.Visible = False
        End If


    End Sub

End Class
End Namespace
