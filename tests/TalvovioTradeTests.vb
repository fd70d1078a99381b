Imports Xunit
Imports talvovio

Namespace Tests

    ' Items, clients, sales, purchase and stock report through the forms' own buttons
    ' (their message boxes answered), on a book made by Class_center.
    Public Class TalvovioTradeTests

        Private Shared Sub NewBook()
            TestSupport.NewBook("Trade Co")
        End Sub

        ' Types a buyer and lines into Form_sales or Form_purchase as a user does and clicks the form's own post button.
        Private Shared Sub Invoice(f As Form, buyer As String, ParamArray lines As Decimal()())
            TestSupport.Answering(Typed(f, buyer, lines))
        End Sub

        ' Adds a line, empties its item cell and leaves it for Qty; the goods list that opens is closed. Returns the grid.
        Private Shared Function NullItemLeft(f As Form) As DataGridView
            CObj(f).AddRow()
            Dim g As DataGridView = f.Controls.Find("DataGridView1", True)(0)
            g.CurrentCell = g("ItemID_Column", 0)
            g("ItemID_Column", 0).Value = DBNull.Value
            StartTests.Playing(Sub() g.CurrentCell = g("Qty_Column", 0), StartTests.Sees(Of Form_list_goods)(Sub(l) l.Close()))
            Return g
        End Function

        ' Types a buyer and lines into the form (the grid keeps its blank line after the last price); returns
        ' the click on its post button.
        Private Shared Function Typed(f As Form, buyer As String, ParamArray lines As Decimal()()) As Action
            If Not f.Visible Then f.Show()
            Dim c = Function(name As String) f.Controls.Find(name, True)(0)
            c("Tx_BuyerName").Text = buyer
            Dim g As DataGridView = c("DataGridView1")
            For Each line In lines
                CObj(f).AddRow()
                For k As Integer = 0 To 2
                    g.Rows(g.Rows.Count - 1).Cells({"ItemID_Column", "Qty_Column", "Price_Column"}(k)).Value = line(k)
                Next
            Next
            CObj(f).AddRow()
            CObj(f).calculate_total()
            Return Sub() CType(c("BT_post"), Button).PerformClick()
        End Function

        ' The stored voucher's lines as account:debit:credit.
        Private Shared Function Voucher(id As Integer) As String()
            Dim v As New DataSet_journal.voucher_dtlsDataTable()
            Dim j As New DataSet_journalTableAdapters.voucher_dtlsTableAdapter()
            j.Connection.ConnectionString = Class_center.ActiveDBConnection()
            j.FillByVoucherID(v, id)
            Return v.Select(Function(r) r.accountID & ":" & CInt(r.debit) & ":" & CInt(r.credit)).OrderBy(Function(x) x).ToArray()
        End Function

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
                ' A service has no picture (stored as NULL): the list tab shows it with none.
                f.Bt_New.PerformClick()
                f.CheckBox_service.Checked = True
                f.TX_Name.Text = "Repair"
                ' Its serial keeps its IMEI through the save and an update (the grid is written back in full).
                f.TabControl1.SelectedTab = f.TabPage_Serials
                f.Tx_serialNo.Text = "SN-7"
                f.TX_imei.Text = "351234567890123"
                f.Button1.PerformClick()
                TestSupport.Answering(Sub() f.BT_Save.PerformClick())
                f.Button3.PerformClick()
                Assert.Equal("Repair", f.DataGridView1.Rows(1).Cells(f.Name_Column.Index).FormattedValue)
                Assert.Null(f.DataGridView1.Rows(1).Cells(f.Image_Column.Index).FormattedValue)
                GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.DataGridView1, {New DataGridViewCellEventArgs(0, 1)})
                TestSupport.Answering(Sub() f.Bt_update.PerformClick())
            Finally
                f.Close()
            End Try
            Dim serials As New DataSet_items.serialsDataTable()
            f.SerialsTableAdapter.FillByItemSerialID(serials, 1)
            Assert.Equal({"SN-1", "SN-2", "SN-3"}, serials.Select(Function(r) r.serialno).ToArray())
            Assert.True(Class_center.SerialNoExistinRecords("SN-2", 1))
            f.SerialsTableAdapter.FillByItemSerialID(serials, 2)
            Assert.Equal("351234567890123", serials.Single().imei)
        End Sub

        ' The form opened as Bt_Items opens it (no adapter set by hand): the list's Edit cell loads the
        ' item's serials from the active book.
        <Fact>
        Public Sub Item_form_reads_an_items_serials_from_the_active_book()
            NewBook()
            Items()
            Assert.True(Class_center.Save_SerialNoforItemID("SN-9", 2, True))
            Using f As New Form_goods()
                f.Show()
                f.Button3.PerformClick()
                GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.DataGridView1, {New DataGridViewCellEventArgs(0, 1)})
                Assert.Equal("Laptop", f.TX_Name.Text)
                Assert.Equal({"SN-9"}, f.DataSet_items.serials.Select(Function(r) r.serialno).ToArray())
            End Using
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
            Invoice(f, "Ali", {1D, 2D, 150D}, {2D, 1D, 800D})
            Dim ali As Integer = Class_center.NameToIDAccounts("Ali")
            Assert.Equal(11000, Class_center.IDtoparent(ali))
            Dim hdr As New DataSet_invoice.Invoice_headerDataTable()
            Dim a As New DataSet_invoiceTableAdapters.Invoice_headerTableAdapter()
            a.Connection.ConnectionString = Class_center.ActiveDBConnection()
            a.FillOnlyInvoices(hdr)
            Assert.Equal(ali, hdr.Single().clientID)
            Dim rows As New DataSet_invoice.invoice_detailsDataTable()
            Dim d As New DataSet_invoiceTableAdapters.invoice_detailsTableAdapter()
            d.Connection.ConnectionString = Class_center.ActiveDBConnection()
            d.FillByInvoiceID(rows, 1)
            Assert.Equal({300D, 800D}, rows.Select(Function(r) r.qty * r.price).ToArray())
            Assert.Equal({"40:0:1100", ali & ":1100:0"}, Voucher(1))
            ' A click on the header of the list's delete, print or load column (.NET raises CellClick with row -1; Mono's
            ' OnCellClick can't take a header, so the form's handler is called) does nothing.
            For Each c In {f.Column_delete_list, f.Column_print, f.SalesLoad_Column}
                GetType(Form_sales).GetMethod("DataGridView2_CellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.DataGridView2, New DataGridViewCellEventArgs(c.Index, -1)})
            Next

            ' The next invoice: leaving an item cell that holds a null opens the goods list, whose first item fills the line.
            Dim g As DataGridView = NullItemLeft(f)
            Assert.Equal("Phone X1 Acme Korea", g(f.ItemDescrption_Column.Index, 0).Value)
            ' The item cell edited and left for Price: once the grid has moved, the cursor goes on to Qty of that line.
            g.CurrentCell = g(f.ItemID_Column.Index, 0)
            g.BeginEdit(True)
            g.CurrentCell = g(f.Price_Column.Index, 0)
            Application.DoEvents()
            Assert.Equal(f.Qty_Column.Index, g.CurrentCell.ColumnIndex)
            ' A buyer ID typed with letters, then Enter: it is no number, so the buyer is cleared.
            f.Tx_BuyerName.Text = "Ali"
            f.tx_buyerID.Text = "12ab"
            GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.tx_buyerID, {New KeyPressEventArgs(ChrW(13))})
            Assert.Equal("", f.Tx_BuyerName.Text)
            Assert.Equal("0", f.tx_buyerID.Text)
            ' Posted with letters left in the buyer ID box, the invoice asks for its buyer.
            g(f.Qty_Column.Index, 0).Value = 1D
            g(f.Price_Column.Index, 0).Value = 10D
            f.calculate_total()
            ' The extra box cleared and left counts as 0.
            f.Tx_extra.Text = ""
            GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.Tx_extra, {EventArgs.Empty})
            Assert.Equal(FormatCurrency(10), f.Tx_Total.Text)
            f.tx_buyerID.Text = "abc"
            Assert.Equal({"Who is the buyer of this invoice?"}, StartTests.Playing(Sub() f.BT_post.PerformClick()))
        End Sub

        <Fact>
        Public Sub Trial_gate_refuses_the_eleventh_sales_invoice()
            NewBook()
            Items()
            Call New MDIParent1().check_register()
            Assert.False(MDIParent1.ispad)
            Dim f As New Form_sales()
            For n As Integer = 1 To 9 ' each post opens the next invoice, the tenth at last (a Form_buy would fail it at the time limit)
                Invoice(f, "Ali", {1D, 1D, 10D})
            Next
            ' The tenth is posted; the invoice after it is refused: the expiry message, then Form_buy.
            Dim msgs = StartTests.Playing(Typed(f, "Ali", {1D, 1D, 10D}), StartTests.Sees(Of Form_buy)(Sub(b) b.Close()))
            Assert.Equal({"Invoice has been saved", "Your trial version has been expired, Please register it to use it unlimited"}, msgs)
        End Sub

        <Fact>
        Public Sub Purchase_is_posted_and_the_stock_report_counts_it()
            NewBook()
            Items()
            Dim p As New Form_purchase()
            Invoice(p, "Bazaar", {1D, 10D, 100D}, {2D, 3D, 500D})
            ' The next purchase: leaving an item cell that holds a null opens the goods list, whose first item fills the line.
            Assert.Equal(1, NullItemLeft(p)(p.ItemID_Column.Index, 0).Value)
            Invoice(New Form_sales(), "Ali", {1D, 4D, 150D})
            Dim bazaar As Integer = Class_center.NameToIDAccounts("Bazaar")
            Assert.Equal(20000, Class_center.IDtoparent(bazaar))
            Assert.Equal({"52:2500:0", bazaar & ":0:2500"}, Voucher(1))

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
                ' The Laptop has no picture: chosen after the Phone, the Phone's picture does not stay.
                f.DataGridView2.CurrentCell = phone.Cells(f.Name_Column.Name)
                Assert.NotNull(f.PictureBox_main.BackgroundImage)
                f.DataGridView2.CurrentCell = f.DataGridView2.Rows(1).Cells(f.Name_Column.Name)
                Assert.Null(f.PictureBox_main.BackgroundImage)
            Finally
                f.Close()
            End Try
        End Sub

        ' The list reads the active book, and its purchases only (not the sales invoice of that book).
        <Fact>
        Public Sub Purchase_list_shows_the_active_books_purchases()
            NewBook()
            Items()
            Invoice(New Form_purchase(), "Bazaar", {1D, 10D, 100D})
            Assert.True(Class_center.createBook(2, Class_center.LastNameforBooks(), "Second Co", "", "", "", "", "", ""))
            Assert.True(Class_center.addTables())
            Items()
            Invoice(New Form_sales(), "Ali", {1D, 1D, 5D})
            Invoice(New Form_purchase(), "Other", {1D, 1D, 5D}, {2D, 1D, 5D})
            Dim f As New Form_purchase()
            f.Show()
            Try
                f.BT_list.PerformClick()
                Assert.Equal("PUR-2", f.DataSet_invoice.Invoice_header.Single().invno)
            Finally
                f.Close()
            End Try
        End Sub

    End Class

End Namespace
