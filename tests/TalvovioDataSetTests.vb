Imports Xunit
Imports talvovio

Namespace Tests

    ' talvovio's typed DataSets filled by their own TableAdapters from a book that talvovio's own
    ' code created, rows written through the program's helpers (or the adapter's Insert where the
    ' program has no helper).
    Public Class TalvovioDataSetTests

        ' The steps of a first start: base catalog, books table, then Form_CreateBook's createBook and addTables.
        Private Shared Function NewBook() As String
            ' A fresh folder for the catalogs of this run.
            TestSupport.NewSqlRoot()
            ' Eight hex characters of a new GUID keep each run's catalog names distinct.
            Dim tag As String = Guid.NewGuid().ToString("N").Substring(0, 8)
            ' The server, base catalog name and connection option string are set before the create
            ' calls read them.
            Class_center.mmsrv = "(localdb)\talvovio"
            Class_center.Basedibi = "base_" & tag
            Class_center.tahesh = ";Integrated Security=True;"
            Assert.True(Class_center.createBaseDB())
            Assert.True(Class_center.AddTablesToBase())
            Assert.True(Class_center.createBook(1, "book_" & tag, "Test Co", "", "", "", "", "", ""))
            Assert.True(Class_center.addTables())
            ' The active connection after addTables points at the new book.
            Return Class_center.ActiveDBConnection()
        End Function

        <Fact>
        Public Sub Goods_items_images_assemblies_and_serials_fill_typed()
            Dim cs As String = NewBook()
            ' The id is taken before saving, and the item is expected back with that id.
            Dim itemID As Integer = Class_center.LastIDforItems()
            Assert.True(Class_center.SaveNewItems(itemID, "u1", "Widget", "W-1", "Acme", "123456", "P-9", New Bitmap(4, 4), "IR", "T-1", "red"))
            Assert.True(Class_center.Save_SerialNoforItemID("SN-001", itemID, True))
            ' Image 7 is stored in album 70 with sort number 1.
            Assert.True(Class_center.SaveNewAlbum(7, "front", 70, New Bitmap(8, 6), 1))

            Dim ds As New DataSet_items()
            Dim items As New DataSet_itemsTableAdapters.itemsTableAdapter()
            Dim images As New DataSet_itemsTableAdapters.imagesTableAdapter()
            Dim assemblies As New DataSet_itemsTableAdapters.assembliesTableAdapter()
            Dim serials As New DataSet_itemsTableAdapters.serialsTableAdapter()
            items.Connection.ConnectionString = cs
            images.Connection.ConnectionString = cs
            assemblies.Connection.ConnectionString = cs
            serials.Connection.ConnectionString = cs
            ' The assembly line is written through the adapter's Insert.
            assemblies.Insert(itemID, 5, 2.5D, "bolt", "M6", "F1", 1)

            ' Fill returns the number of rows read: one item.
            Assert.Equal(1, items.Fill(ds.items))
            Dim item As DataSet_items.itemsRow = ds.items(0)
            Assert.Equal(itemID, item.id)
            Assert.Equal("Widget", item.name)
            Assert.Equal("red", item.color)
            ' The 4x4 bitmap was stored as non-empty image data.
            Assert.True(item.image.Length > 0)
            ' The save helper left quantity on hand null.
            Assert.True(item.IsQtyOnHandNull())

            Assert.Equal(1, images.FillByAlbumID(ds.images, 70))
            Assert.Equal(7, ds.images(0).id)
            Assert.Equal("front", ds.images(0).description)
            Assert.Equal(1, ds.images(0).sortno)
            ' Filling again with all images still gives one row.
            Assert.Equal(1, images.Fill(ds.images))
            ' The original image was also stored.
            Assert.False(ds.images(0).IsoriginalImageNull())

            Assert.Equal(1, assemblies.FillByID(ds.assemblies, itemID))
            Assert.Equal(2.5D, ds.assemblies(0).qty)
            Assert.Equal("bolt", ds.assemblies(0).title)

            Assert.Equal(1, serials.FillByItemSerialID(ds.serials, itemID))
            Assert.Equal("SN-001", ds.serials(0).serialno)
            Assert.True(ds.serials(0).exist)
            ' The warranty start was left null.
            Assert.True(ds.serials(0).IsStartWarrantyNull())
        End Sub

        <Fact>
        Public Sub Invoice_and_voucher_headers_and_lines_fill_typed()
            Dim cs As String = NewBook()
            Dim day As New Date(2024, 3, 5)
            ' Invoice 11 is posted for client 3.
            Assert.True(Class_invoices.PostNewInvoice(11, 1, Class_vouchers.VoucherType_invoice, day, "1402/12/15", "INV-11", "R-1", "first sale", 3, "Main St", 0, "head", "foot"))
            Assert.True(Class_invoices.PostNewInvoice_rows(1, Class_vouchers.VoucherType_invoice, 11, 1, 4, 2.5D, 10.25D, "widget", "SN-001"))
            ' Voucher 21 is written with the cash receive type.
            Assert.True(Class_vouchers.insertvouchersHeader(21, 21, "INV-11", False, day, day, 0, "sale", Class_vouchers.VoucherType_Cash_Receive, 0, 1, 1D))
            ' One line debits 25.63 to account 10100.
            Assert.True(Class_vouchers.insertvouchersdetails(21, 1, 10100, "Cash", "sale", 25.63D, 0D, 0, 1, 1D, "USD", 21, day, 11000, "Customers", Class_vouchers.VoucherType_Cash_Receive, 25.63D, 0D))

            Dim inv As New DataSet_invoice()
            Dim headers As New DataSet_invoiceTableAdapters.Invoice_headerTableAdapter()
            Dim lines As New DataSet_invoiceTableAdapters.invoice_detailsTableAdapter()
            headers.Connection.ConnectionString = cs
            lines.Connection.ConnectionString = cs
            ' One invoice header is listed.
            Assert.Equal(1, headers.FillOnlyInvoices(inv.Invoice_header))
            Dim h As DataSet_invoice.Invoice_headerRow = inv.Invoice_header(0)
            Assert.Equal(11, h.id)
            Assert.Equal(day, h._date)
            Assert.Equal("INV-11", h.invno)
            Assert.Equal(3, h.clientID)
            ' The freight charge was left null.
            Assert.True(h.IsFrieghtChargeNull())
            Assert.Equal(1, lines.FillByInvoiceID(inv.invoice_details, 11))
            Dim l As DataSet_invoice.invoice_detailsRow = inv.invoice_details(0)
            Assert.Equal(2.5D, l.qty)
            Assert.Equal(10.25D, l.price)
            Assert.Equal(Class_vouchers.VoucherType_invoice, l.vtype)
            Assert.True(l.Isrow_balanceNull())

            Dim jr As New DataSet_journal()
            Dim hdr As New DataSet_journalTableAdapters.voucher_hdrTableAdapter()
            Dim dtls As New DataSet_journalTableAdapters.voucher_dtlsTableAdapter()
            hdr.Connection.ConnectionString = cs
            dtls.Connection.ConnectionString = cs
            ' The header is found by its cash receipt type.
            Assert.Equal(1, hdr.FillByCashReceipt(jr.voucher_hdr))
            Assert.Equal(21, jr.voucher_hdr(0).voucherid)
            Assert.False(jr.voucher_hdr(0).isTemp)
            Assert.Equal(day, jr.voucher_hdr(0)._date)
            Assert.Equal(1, dtls.FillByVoucherID(jr.voucher_dtls, 21))
            Dim d As DataSet_journal.voucher_dtlsRow = jr.voucher_dtls(0)
            Assert.Equal(25.63D, d.debit)
            Assert.Equal(day, d.vdate)
            Assert.Equal("Customers", d.Op_accountName)
            ' The same line is found again by its account.
            Assert.Equal(1, dtls.FillByAccountID(jr.voucher_dtls, 10100))

            ' The journal view (Form_journal) lists the same line from the active book.
            Using journal As New Form_journal()
                ' Showing the form fills its DataSet from the active book.
                journal.Show()
                Assert.Equal(25.63D, journal.DataSet_journal.voucher_dtls(0).debit)
            End Using
            ' A machine with comma decimals and day-first dates posts the same amount and day.
            Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
            ' The insert runs under a culture with comma decimals and day-first dates.
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
            Try
                Assert.True(Class_vouchers.insertvouchersdetails(22, 1, 10100, "Cash", "sale", 7.5D, 0D, 0, 1, 1D, "USD", 22, day, 11000, "Customers", Class_vouchers.VoucherType_Cash_Receive, 7.5D, 0D))
            Finally
                ' The original culture is restored even if the insert throws, so later tests keep
                ' it.
                Threading.Thread.CurrentThread.CurrentCulture = culture
            End Try
            Assert.Equal(1, dtls.FillByVoucherID(jr.voucher_dtls, 22))
            Assert.Equal(7.5D, jr.voucher_dtls(0).debit)
            ' The amount and day come back as posted.
            Assert.Equal(day, jr.voucher_dtls(0).vdate)
        End Sub

        <Fact>
        Public Sub Currency_list_fills_typed_with_the_initial_and_added_rates()
            Dim cs As String = NewBook()
            ' GBP is added as id 4, after the three seeded currencies.
            Assert.True(Class_center.insertCurrencyRates(4, "GBP", 0.79D, 0.78D, 0, New Date(2024, 3, 5), "Pound"))

            Dim ds As New DataSet_currency()
            Dim currency As New DataSet_currencyTableAdapters.currencyTableAdapter()
            currency.Connection.ConnectionString = cs
            ' Three seeded currencies plus GBP.
            Assert.Equal(4, currency.Fill(ds.currency))
            Dim usd As DataSet_currency.currencyRow = ds.currency.First(Function(r) r.symbol = "USD")
            Assert.True(usd.isbase)
            ' The base currency's rate is 1.
            Assert.Equal(1D, usd.rate)
            Dim gbp As DataSet_currency.currencyRow = ds.currency.First(Function(r) r.symbol = "GBP")
            Assert.False(gbp.isbase)
            ' The first rate passed in is stored as the rate.
            Assert.Equal(0.79D, gbp.rate)
            Assert.Equal("Pound", gbp.SymbolName)
        End Sub

    End Class

End Namespace
