Imports Xunit
Imports talvovio

Namespace Tests

    ' Form_profile, Form_changePass, Form_acounts_statement, Form_print_creceipt and
    ' Form_gold_labratory_profile through their own methods, on a book made by Class_center.
    Public Class TalvovioFormsTests

        ''' <summary>
        ''' Each test calls this first, so it runs on a new book titled "Forms Co" in a fresh
        ''' temporary folder, with any forms left open by an earlier test disposed beforehand.
        ''' </summary>
        Friend Shared Sub NewBook()
            TestSupport.NewBook("Forms Co")
        End Sub

        <Fact>
        Public Sub Profile_first_save_inserts_it_and_reads_back_with_logo()
            NewBook()
            ' A new book has no active profile yet, so the first SaveProfile below has to insert
            ' the row rather than update it.
            Assert.False(Class_center.ActiveProfile_to_exist())
            Dim f As New Form_profile()
            ' With no profile row to read, loading leaves every field empty, as the next assertion
            ' checks.
            f.LoadProfile()
            Assert.Equal("", f.TextBox_name.Text)
            f.TextBox_name.Text = "Forms Trading"
            f.TextBox_city.Text = "Kabul"
            f.TextBox_country.Text = "Afghanistan"
            f.TextBox_tel.Text = "123"
            f.TextBox_fax.Text = "456"
            f.TextBox_address.Text = "Main road 1"
            f.TextBox_email.Text = "a@b.example"
            f.TextBox_website.Text = "www.b.example"
            f.TextBox_pobox.Text = "77"
            ' An 8x6 bitmap with one red pixel at (1,1) lets the read-back check both the stored
            ' logo's size and one pixel's colour.
            Dim logo As New Bitmap(8, 6)
            logo.SetPixel(1, 1, Color.Red)
            f.PictureBox_logo.Image = logo
            ' A text file picked as the logo: its error is shown and the logo stays.
            Dim notImage As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".txt")
            IO.File.WriteAllText(notImage, "not an image")
            ' Playing runs the click on Button_logo while the file dialog is answered with the
            ' text file. The one message it collects is the error shown for a file that is not an
            ' image.
            Assert.Equal(1, StartTests.Playing(Sub() StartTests.Click(f.Button_logo), StartTests.Chooses(notImage)).Count)
            ' Assert.Same rather than Equal: the picture box must still hold the very same Bitmap
            ' object, so the failed load did not replace the logo.
            Assert.Same(logo, f.PictureBox_logo.Image)
            Assert.True(f.SaveProfile())
            ' A second save updates the same row.
            f.TextBox_city.Text = "Herat"
            ' Both saves return True, and the second form later reads "Herat", so the second save
            ' rewrote the stored profile with the new city.
            Assert.True(f.SaveProfile())

            ' A new form instance can only get its values from the database, so every field
            ' checked below went through storage and not through f's controls.
            Dim g As New Form_profile()
            g.LoadProfile()
            Assert.Equal("Forms Trading", g.TextBox_name.Text)
            Assert.Equal("Herat", g.TextBox_city.Text)
            Assert.Equal("Afghanistan", g.TextBox_country.Text)
            Assert.Equal("123", g.TextBox_tel.Text)
            Assert.Equal("456", g.TextBox_fax.Text)
            Assert.Equal("Main road 1", g.TextBox_address.Text)
            Assert.Equal("a@b.example", g.TextBox_email.Text)
            Assert.Equal("www.b.example", g.TextBox_website.Text)
            Assert.Equal("77", g.TextBox_pobox.Text)
            Assert.Equal(New Size(8, 6), g.PictureBox_logo.Image.Size)
            ' The colours are compared by ToArgb because Color equality also compares names, and
            ' Color.Red would not equal the unnamed colour read back from the pixel.
            Assert.Equal(Color.Red.ToArgb(), CType(g.PictureBox_logo.Image, Bitmap).GetPixel(1, 1).ToArgb())
        End Sub

        <Fact>
        Public Sub Change_password_refuses_an_empty_or_wrong_old_one_and_takes_the_right_one()
            NewBook()
            ' User 5 is created with the password "old" and made the current user, because
            ' ChangePassword works on Class_users.Talvovio_userid.
            Class_users.AddUser(5, "old", "Clerk", "", 1, False)
            Class_users.Talvovio_userid = 5
            Dim f As New Form_changePass()
            f.TextBox_pass1.Text = "new"
            f.TextBox_pass2.Text = "new"
            ' The old password box is still empty, so the change is refused even though both new
            ' entries match.
            Assert.False(f.ChangePassword())
            f.TextBox_oldPass.Text = "wrong"
            Assert.False(f.ChangePassword())
            ' After two refusals the stored password is still "old", so a failed attempt changes
            ' nothing.
            Assert.True(Class_users.checkPasswordUsers(5, "old"))

            f.TextBox_oldPass.Text = "old"
            Assert.True(f.ChangePassword())
            ' Only with the right old password does the change go through: "old" is no longer
            ' accepted and "new" is.
            Assert.False(Class_users.checkPasswordUsers(5, "old"))
            Assert.True(Class_users.checkPasswordUsers(5, "new"))
        End Sub

        <Fact>
        Public Sub Statement_lists_the_accounts_lines_with_a_running_balance()
            NewBook()
            Dim d As Date = #3/10/2024#
            ' Account 10000 (Cash) gets three of these four lines: a debit of 100, a credit of 30
            ' and a debit of 50. The second line is the Buyer side of voucher 1.
            Class_vouchers.insertvouchersdetails(1, 1, 10000, "Cash", "sale", 100D, 0D, 1, 1, 1D, "USD", 1, d, 11001, "Buyer", Class_vouchers.VoucherType_Cash_Receive, 100D, 0D)
            Class_vouchers.insertvouchersdetails(2, 2, 11001, "Buyer", "sale", 0D, 100D, 1, 1, 1D, "USD", 1, d, 10000, "Cash", Class_vouchers.VoucherType_Cash_Receive, 0D, 100D)
            Class_vouchers.insertvouchersdetails(3, 1, 10000, "Cash", "rent", 0D, 30D, 1, 1, 1D, "USD", 2, d, 60000, "Rent", Class_vouchers.VoucherType_Cash_payment, 0D, 30D)
            Class_vouchers.insertvouchersdetails(4, 1, 10000, "Cash", "fee", 50D, 0D, 1, 1, 1D, "USD", 3, d, 11001, "Buyer", Class_vouchers.VoucherType_Cash_Receive, 50D, 0D)

            Dim f As New Form_acounts_statement()
            ' The form is shown before ShowStatement is called, and it is closed in Finally so a
            ' failed assertion does not leave it open for the next test.
            f.Show()
            Try
                ' For account 10000 the lines give 100 - 30 + 50 = 120, the value returned.
                Assert.Equal(120D, f.ShowStatement(10000))
                Dim rows = f.DataSet_journal.voucher_dtls
                ' Only the three Cash lines are listed. The Buyer line of voucher 1 is left out.
                Assert.Equal(3, rows.Count)
                Dim balance As Decimal = 0
                For Each r In rows
                    Assert.Equal(10000, r.accountID)
                    ' The running balance taken in row order is 100, then 70, then 120, and each
                    ' must match that row's balance column.
                    balance += r.debit - r.credit
                    Assert.Equal(balance, r.balance)
                Next
                ' The label shows the final balance formatted with two decimals.
                Assert.Equal("Balance: " & FormatNumber(120D, 2), f.Label_balance.Text)
            Finally
                f.Close()
            End Try
        End Sub

        <Fact>
        Public Sub Cash_receipt_print_shows_the_vouchers_lines()
            NewBook()
            Dim d As Date = #3/10/2024#
            ' Voucher 7 has two lines of 75 (a Cash debit and a Buyer credit). Voucher 8's line of
            ' 5 must not appear on the receipt.
            Class_vouchers.insertvouchersdetails(1, 1, 10000, "Cash", "paid in", 75D, 0D, 1, 1, 1D, "USD", 7, d, 11001, "Buyer", Class_vouchers.VoucherType_Cash_Receive, 75D, 0D)
            Class_vouchers.insertvouchersdetails(2, 2, 11001, "Buyer", "paid in", 0D, 75D, 1, 1, 1D, "USD", 7, d, 10000, "Cash", Class_vouchers.VoucherType_Cash_Receive, 0D, 75D)
            Class_vouchers.insertvouchersdetails(3, 1, 10000, "Cash", "other", 5D, 0D, 1, 1, 1D, "USD", 8, d, 11001, "Buyer", Class_vouchers.VoucherType_Cash_Receive, 5D, 0D)

            ' As Form_ReceiptCash's print button does: the visible voucher number as the parameter.
            Dim f As New Form_print_creceipt()
            ' The ReportParameter type is found through the form's assembly at run time. "CR-7" is
            ' the voucher number as the user sees it.
            Dim parameterType As Type = GetType(Form_print_creceipt).Assembly.GetType("Microsoft.Reporting.WinForms.ReportParameter")
            f.ReportViewer1.LocalReport.SetParameters(Activator.CreateInstance(parameterType, "ReportParameter_voucherno", "CR-7", True))
            f.Show()
            Try
                ' FillReceipt returns 7, the number behind "CR-7", and fills the report's first
                ' data source.
                Assert.Equal(7, f.FillReceipt())
                ' Each bound row's debit plus credit gives its amount, so voucher 7's two lines
                ' both give 75 and voucher 8's 5 is absent.
                Dim shown = CType(f.ReportViewer1.LocalReport.DataSources(0).Value, BindingSource).List.Cast(Of DataRowView)().Select(Function(v) CDec(v("debit")) + CDec(v("credit"))).ToArray()
                Assert.Equal(New Decimal() {75D, 75D}, shown)
            Finally
                f.Close()
            End Try
        End Sub

        <Fact>
        Public Sub Gold_laboratory_profile_is_saved_and_read_back()
            NewBook()
            Dim f As New Form_gold_labratory_profile()
            ' After LoadProfile the book must report a gold laboratory profile, which SaveProfile
            ' below then fills in.
            f.LoadProfile()
            Assert.True(Class_center.ProfileExistinGold())
            f.TextBox_labName.Text = "Assay Lab"
            f.TextBox_manager.Text = "M. Karimi"
            f.TextBox_phone.Text = "0700"
            f.TextBox_address.Text = "Gold street"
            f.TextBox_city.Text = "Mazar"
            f.TextBox_text1.Text = "Packet text"
            f.TextBox_footer.Text = "Thank you"
            Assert.True(f.SaveProfile())

            ' A fresh form reads the values back, so they must have come from storage.
            Dim g As New Form_gold_labratory_profile()
            g.LoadProfile()
            Assert.Equal("Assay Lab", g.TextBox_labName.Text)
            Assert.Equal("M. Karimi", g.TextBox_manager.Text)
            Assert.Equal("0700", g.TextBox_phone.Text)
            Assert.Equal("Gold street", g.TextBox_address.Text)
            Assert.Equal("Mazar", g.TextBox_city.Text)
            Assert.Equal("Packet text", g.TextBox_text1.Text)
            Assert.Equal("Thank you", g.TextBox_footer.Text)
        End Sub

    End Class

End Namespace
