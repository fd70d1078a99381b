Imports Xunit
Imports talvovio

Namespace Tests

    ' Items, clients, sales, purchase, invoice print and stock report (T12-T16, T21) through the
    ' forms' own methods and the Class_center/Class_invoices/Class_clients/Class_vouchers helpers
    ' their Save/Post buttons call (those buttons end in a message box), on a book made by Class_center.
    Public Class TalvovioTradeTests

        Private Shared Sub NewBook()
            Dim root As String = TestSupport.NewSqlRoot()
            Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", IO.Path.Combine(root, "config"))
            Environment.SetEnvironmentVariable("XDG_DATA_HOME", IO.Path.Combine(root, "data"))
            Class_center.Basedibi = "iti_books"
            Class_center.mmsrv = "(localdb)\talvoviodata"
            Class_center.tahesh = ";Integrated Security=True;"
            Assert.True(Class_center.createBaseDB())
            Assert.True(Class_center.AddTablesToBase())
            Assert.True(Class_center.createBook(1, Class_center.LastNameforBooks(), "Trade Co", "", "", "", "", "", ""))
            Assert.True(Class_center.addTables())
        End Sub

        ' As BT_post_Click of Form_sales (vtype 2) and Form_purchase (vtype 1) post an invoice:
        ' header, lines, voucher header and its two lines (sales 40 / purchases 52 against the client).
        Private Shared Sub Post(vtype As Integer, clientId As Integer, clientName As String, ParamArray lines As Decimal()())
            Dim no As Integer = Class_center.LastIDforSalesInvoice()
            Assert.True(Class_invoices.PostNewInvoice(no, 1, vtype, #3/10/2024#, "", "INV-" & no, "", "", clientId, "", 1, "", ""))
            Class_invoices.DeleteInvoice_rows(no)
            Dim total As Decimal = 0
            For i As Integer = 0 To lines.Length - 1
                Class_invoices.PostNewInvoice_rows(0, vtype, no, i, CInt(lines(i)(0)), lines(i)(1), lines(i)(2), Class_center.ItemID_to_name(CInt(lines(i)(0))), "")
                total += lines(i)(1) * lines(i)(2)
            Next
            Assert.True(Class_vouchers.insertvouchersHeader(no, no, "INV-" & no, False, #3/10/2024#, Now.Date, 1, "", vtype, 1, 1, 125478))
            Dim other As Integer = If(vtype = 2, 40, 52)
            Class_vouchers.insertvouchersdetails(1, 1, other, If(vtype = 2, "Sales", "Purchase"), "", If(vtype = 2, 0D, total), If(vtype = 2, total, 0D), 1, 1, 0D, "USD", no, #3/10/2024#, 1, "", vtype, 0D, 0D)
            Class_vouchers.insertvouchersdetails(1, 1, clientId, clientName, "", If(vtype = 2, total, 0D), If(vtype = 2, 0D, total), 1, 1, 0D, "USD", no, #3/10/2024#, 1, "", vtype, 0D, 0D)
        End Sub

        Private Shared Sub Items()
            Assert.True(Class_center.SaveNewItems(1, "", "Phone", "X1", "Acme", "", "", New Bitmap(4, 3), "Korea", "", ""))
            Assert.True(Class_center.SaveNewItems(2, "", "Laptop", "L5", "", "", "", Nothing, "", "", ""))
        End Sub

        <Fact>
        Public Sub Item_is_saved_and_edited_with_its_image_and_serials()
            NewBook()
            Dim logo As New Bitmap(8, 6)
            logo.SetPixel(2, 3, Color.Blue)
            Assert.True(Class_center.SaveNewItems(Class_center.LastIDforItems(), "C-1", "Phone", "X1", "Acme", "B1", "P1", logo, "Korea", "T1", "Black"))
            ' A service has no picture: stored as NULL.
            Assert.True(Class_center.SaveNewItems(Class_center.LastIDforItems(), "", "Repair", "", "", "", "", Nothing, "", "", ""))
            Assert.True(Class_center.UpdateItemsbyID(1, 1, "C-1", "Phone", "X2", "Acme", "B1", "P1", logo, "Korea", "T1", "Red"))
            Assert.Equal("X2", Class_center.ItemID_to_model(1))
            Assert.Equal("Red", Class_center.ItemID_to_color(1))
            Dim back As Bitmap = New ImageConverter().ConvertFrom(Class_center.ItemID_to_image(1))
            Assert.Equal(Color.Blue.ToArgb(), back.GetPixel(2, 3).ToArgb())

            ' Serials: the form's Save button (Button1) adds grid rows one after another.
            Dim f As New Form_goods()
            f.SerialsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
            f.Show()
            Try
                f.TX_itemID.Text = "1"
                f.TabControl1.SelectedTab = f.TabPage_Serials
                For Each sn In {"SN-1", "SN-2", "SN-3"}
                    f.Tx_serialNo.Text = sn
                    f.Button1.PerformClick()
                Next
                Assert.Equal(3, f.DataGridView_serials.Rows.Count)
                For i As Integer = 0 To 2
                    Class_center.Save_SerialNoforItemID(f.DataGridView_serials.Rows(i).Cells(1).Value, 1, f.DataGridView_serials.Rows(i).Cells(2).Value)
                Next
            Finally
                f.Close()
            End Try
            Dim serials As New DataSet_items.serialsDataTable()
            f.SerialsTableAdapter.FillByItemSerialID(serials, 1)
            Assert.Equal({"SN-1", "SN-2", "SN-3"}, serials.Select(Function(r) r.serialno).ToArray())
            Assert.True(Class_center.SerialNoExistinRecords("SN-2", 1))
        End Sub

        <Fact>
        Public Sub Client_and_vendor_are_saved_with_their_accounts_and_edited()
            NewBook()
            Dim f As New Form_buyer_list()
            f.Show()
            Try
                f.Button2.PerformClick()
                f.tx_new_customerName.Text = "Ali Traders"
                f.tx_tel.Text = "0700"
                f.tx_city.Text = "Kabul"
                f.Bt_new_save.PerformClick()
                f.Button2.PerformClick()
                f.RadioButton_Vendor.Checked = True
                f.tx_new_customerName.Text = "Bazaar Supply"
                f.Bt_new_save.PerformClick()
            Finally
                f.Close()
            End Try
            Dim customer As Integer = Class_center.NameToIDAccounts("Ali Traders")
            Dim vendor As Integer = Class_center.NameToIDAccounts("Bazaar Supply")
            Assert.Equal(11000, Class_center.IDtoparent(customer))
            Assert.Equal(20000, Class_center.IDtoparent(vendor))
            Assert.Equal("Kabul", Class_center.ClientAccountID2city(customer))

            ' Edit: the list's Edit cell loads the client from the hidden clients grid.
            Dim g As New Form_buyer_list()
            g.Show()
            Try
                g.CheckBox_Customers.Checked = True
                Dim edit = GetType(Form_buyer_list).GetMethod("DataGridView1_CellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                edit.Invoke(g, {g.DataGridView1, New DataGridViewCellEventArgs(g._Column_more.Index, 0)})
                Assert.Equal("0700", g.tx_tel.Text)
                Assert.Equal("Kabul", g.tx_city.Text)
                g.tx_tel.Text = "0799"
                g.bt_Change_save.PerformClick()
            Finally
                g.Close()
            End Try
            Assert.Equal("0799", Class_clients.AccountID_to_tel(customer))
            Assert.Equal("Kabul", Class_center.ClientAccountID2city(customer))
        End Sub

        <Fact>
        Public Sub Sales_invoice_lines_add_up_and_post_header_rows_and_voucher()
            NewBook()
            Items()
            Dim f As New Form_sales()
            f.Show()
            Try
                For Each line In {New Decimal() {1, 2, 150}, New Decimal() {2, 1, 800}}
                    f.AddRow()
                    Dim r = f.DataGridView1.Rows(f.DataGridView1.Rows.Count - 1)
                    r.Cells(f.ItemID_Column.Index).Value = line(0)
                    r.Cells(f.Qty_Column.Index).Value = line(1)
                    r.Cells(f.Price_Column.Index).Value = line(2)
                Next
                f.calculate_total()
                Assert.Equal(2, f.DataGridView1.Rows.Count)
                Assert.Equal(1100D, CDec(f.Tx_Total.Text))
            Finally
                f.Close()
            End Try

            Post(2, 72001, "Ali", {1D, 2D, 150D}, {2D, 1D, 800D})
            Dim hdr As New DataSet_invoice.Invoice_headerDataTable()
            Dim a As New DataSet_invoiceTableAdapters.Invoice_headerTableAdapter()
            a.Connection.ConnectionString = Class_center.ActiveDBConnection()
            a.FillOnlyInvoices(hdr)
            Assert.Equal(1, hdr.Count)
            Assert.Equal(72001, hdr(0).clientID)
            Dim rows As New DataSet_invoice.invoice_detailsDataTable()
            Dim d As New DataSet_invoiceTableAdapters.invoice_detailsTableAdapter()
            d.Connection.ConnectionString = Class_center.ActiveDBConnection()
            d.FillByInvoiceID(rows, 1)
            Assert.Equal({300D, 800D}, rows.Select(Function(r) r.qty * r.price).ToArray())
            Dim v As New DataSet_journal.voucher_dtlsDataTable()
            Dim j As New DataSet_journalTableAdapters.voucher_dtlsTableAdapter()
            j.Connection.ConnectionString = Class_center.ActiveDBConnection()
            j.FillByVoucherID(v, 1)
            Assert.Equal({"40:0:1100", "72001:1100:0"}, v.Select(Function(r) r.accountID & ":" & CInt(r.debit) & ":" & CInt(r.credit)).OrderBy(Function(s) s).ToArray())
        End Sub

        <Fact>
        Public Sub Trial_gate_refuses_the_eleventh_sales_invoice()
            NewBook()
            Items()
            Dim m As New MDIParent1()
            m.check_register()
            Assert.False(MDIParent1.ispad)
            For n As Integer = 1 To 10
                ' Form_sales.Bt_new_Click's gate: unregistered and more than ten invoices.
                Assert.False(MDIParent1.ispad = False And Class_center.LastIDforSalesInvoice() > 10)
                Post(2, 72001, "Ali", {1D, 1D, 10D})
            Next
            Assert.True(MDIParent1.ispad = False And Class_center.LastIDforSalesInvoice() > 10)
        End Sub

        <Fact>
        Public Sub Purchase_is_posted_and_the_stock_report_counts_it()
            NewBook()
            Items()
            Post(1, 72002, "Bazaar", {1D, 10D, 100D}, {2D, 3D, 500D})
            Post(2, 72001, "Ali", {1D, 4D, 150D})
            Dim v As New DataSet_journal.voucher_dtlsDataTable()
            Dim j As New DataSet_journalTableAdapters.voucher_dtlsTableAdapter()
            j.Connection.ConnectionString = Class_center.ActiveDBConnection()
            j.FillByVoucherID(v, 1)
            Assert.Equal({"52:2500:0", "72002:0:2500"}, v.Select(Function(r) r.accountID & ":" & CInt(r.debit) & ":" & CInt(r.credit)).OrderBy(Function(s) s).ToArray())

            Class_users.Talvovio_userid = 0
            Dim f As New Form_rpt_items()
            f.Show()
            Try
                Dim phone = f.DataGridView2.Rows(0)
                Assert.Equal("10", phone.Cells(f.Column_QtyOfPurchase.Name).Value.ToString())
                Assert.Equal("4", phone.Cells(f.Column_QtyOfSales.Name).Value.ToString())
                ' Bought 10 at 100, sold 4 at 150: 600 - (1000 - 6 * 100) = 200.
                Assert.Equal(200D, CDec(phone.Cells(f.Column_profit.Name).Value))
                Assert.Equal("3", f.DataGridView2.Rows(1).Cells(f.Column_QtyOfPurchase.Name).Value.ToString())
            Finally
                f.Close()
            End Try
        End Sub

        <Fact>
        Public Sub Invoice_report_shows_the_invoice_rows_and_parameters()
            NewBook()
            Items()
            Post(2, 72001, "Ali", {1D, 2D, 150D}, {2D, 1D, 800D})
            Dim f As New Form_report_invoice()
            f.Tx_invoiceID.Text = "1"
            Try
                f.Show()
            Catch ex As Drawing.Printing.InvalidPrinterException
                ' The page setup needs an installed printer; the report is filled before it.
            End Try
            Try
                Dim shown = CType(f.ReportViewer2.LocalReport.DataSources(0).Value, BindingSource).List.Cast(Of DataRowView)().Select(Function(r) CDec(r("qty")) * CDec(r("price"))).ToArray()
                Assert.Equal({300D, 800D}, shown)
                Assert.Equal("1,100", f.Tx_Total.Text)
            Finally
                f.Close()
            End Try
        End Sub

        <Fact>
        Public Sub Purchase_list_shows_the_active_books_purchases()
            NewBook()
            Items()
            Post(1, 72002, "Bazaar", {1D, 10D, 100D})
            Assert.True(Class_center.createBook(2, Class_center.LastNameforBooks(), "Second Co", "", "", "", "", "", ""))
            Assert.True(Class_center.addTables())
            Items()
            Post(1, 72009, "Other", {1D, 1D, 5D}, {2D, 1D, 5D})
            Dim f As New Form_purchase()
            f.Show()
            Try
                f.BT_list.PerformClick()
                Assert.Equal(72009, f.DataSet_invoice.Invoice_header.Single().clientID)
            Finally
                f.Close()
            End Try
        End Sub

    End Class

End Namespace
