Imports Xunit
Imports talvovio

Namespace Tests

    ' What the SQL stand-ins keep in their SQLite files (stubs/Sqlite), seen through talvovio's own code:
    ' a book's data file holds its rows once the program has ended, and dates sort as dates.
    Public Class SqliteLayerTests

        <Fact>
        Public Sub Book_file_copied_after_exit_is_recovered_with_the_last_sessions_rows()
            TalvovioFormsTests.NewBook()
            Dim file As String = IO.Path.Combine(Application.UserAppDataPath, Class_center.ActiveDataBase() & ".mdf")
            ' The main window points the forms' adapters at the book and leaves their connections open.
            Dim main As New MDIParent1()
            main.Show()
            Class_users.AddUser(4, "pw", "Old Clerk", "", 1, False)
            TestSupport.Answering(Sub() main.ComboBox1.SelectedItem = "EUR")
            main.خروجToolStripMenuItem.PerformClick()
            ' The data file alone, as a user copies it, is recovered by another installation.
            Dim copy As String = IO.Path.Combine(IO.Path.GetTempPath(), "copy-" & Guid.NewGuid().ToString("N") & ".mdf")
            IO.File.Copy(file, copy)
            TalvovioFormsTests.NewBook()
            TestSupport.Answering(Sub() Assert.True(Class_center.attachDB("Recovered", "oldbook", copy, copy.Replace(".mdf", "_log.ldf"))))
            Assert.Equal("Old Clerk", Class_users.checkusers(4, "pw"))
            Assert.Equal("EUR", Class_center.BaseCurrencySymbol())
        End Sub

        <Fact>
        Public Sub Statement_lists_a_December_line_before_the_next_Januarys()
            ' Class_vouchers writes each date with ToShortDateString: here day first.
            Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
            Try
                TalvovioFormsTests.NewBook()
                Class_vouchers.insertvouchersdetails(1, 1, 10000, "Cash", "fee", 0D, 30D, 1, 1, 1D, "USD", 2, #1/5/2026#, 11001, "Buyer", Class_vouchers.VoucherType_Cash_payment, 0D, 30D)
                Class_vouchers.insertvouchersdetails(2, 1, 10000, "Cash", "receipt", 100D, 0D, 1, 1, 1D, "USD", 1, #12/28/2025#, 11001, "Buyer", Class_vouchers.VoucherType_Cash_Receive, 100D, 0D)
                Dim f As New Form_acounts_statement()
                f.Show()
                Assert.Equal(70D, f.ShowStatement(10000))
                Dim rows = f.DataSet_journal.voucher_dtls
                Assert.Equal({#12/28/2025#, #1/5/2026#}, rows.Select(Function(r) r.vdate).ToArray())
                Assert.Equal({100D, 70D}, rows.Select(Function(r) r.balance).ToArray())
                f.Close()
            Finally
                Threading.Thread.CurrentThread.CurrentCulture = culture
            End Try
        End Sub

    End Class

End Namespace
