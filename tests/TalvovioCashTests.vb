Imports Xunit
Imports talvovio

Namespace Tests

    ' talvovio T17-T19, T22, T26 through the forms' own handlers, on a book made as TalvovioFormsTests makes it.
    Public Class TalvovioCashTests

        ' Runs act while a timer answers each message box it opens with Yes (under Mono a message box is a form).
        Private Shared Sub Answering(ByVal act As Action)
            Using t As New Timer With {.Interval = 50}
                AddHandler t.Tick, Sub()
                                       For Each o As Form In New ArrayList(Application.OpenForms)
                                           If o.GetType().Name = "MessageBoxForm" Then o.DialogResult = DialogResult.Yes
                                       Next
                                   End Sub
                t.Start()
                act()
                t.Stop()
            End Using
        End Sub

        ' One voucher line as a user enters it: New Row, the account number typed into its cell, then the
        ' other cells.
        Private Shared Sub AddLine(ByVal addRow As Button, ByVal g As DataGridView, ByVal accountColumn As Integer, ByVal account As Integer, ByVal text As String, ByVal amount As Decimal)
            addRow.PerformClick()
            Dim r As Integer = g.Rows.Count - 1
            g.EditingControl.Text = account.ToString()
            g.EndEdit()
            g(accountColumn + 2, r).Value = text
            g(accountColumn + 3, r).Value = amount
        End Sub

        ' The lines of voucher v as written to the book.
        Private Shared Function Lines(ByVal v As Integer) As DataSet_journal.voucher_dtlsDataTable
            Dim t As New DataSet_journal.voucher_dtlsDataTable()
            Dim a As New DataSet_journalTableAdapters.voucher_dtlsTableAdapter()
            a.Connection.ConnectionString = Class_center.ActiveDBConnection()
            a.FillByVoucherID(t, v)
            Return t
        End Function

        <Fact>
        Public Sub Expense_voucher_pays_each_line_from_cash_and_is_listed()
            TalvovioFormsTests.NewBook()
            Using f As New Form_paidCharges()
                f.Show()
                f.tx_voucherID.Text = "EX-1"
                AddLine(f.Bt_AddRow, f.DataGridView1, f._Column_AccountID.Index, 70000, "lift", 25D)
                Assert.Equal("Elevator monthly expense", f.DataGridView1(f._Column_AccountName.Index, 0).Value)
                AddLine(f.Bt_AddRow, f.DataGridView1, f._Column_AccountID.Index, 72000, "soap", 10.5D)
                Assert.Equal(2, f.DataGridView1.Rows.Count)
                f.calculat_total()
                Assert.Equal("35.5", f.TextBox_total.Text)
                Answering(Sub() f.BT_post.PerformClick())
                Assert.Equal(0, f.DataGridView1.Rows.Count)
                Dim l = Lines(1)
                Assert.Equal(4, l.Count)
                Assert.Equal({70000, 10000, 72000, 10000}, l.Select(Function(x) x.accountID).ToArray())
                Assert.Equal({25D, 0D, 10.5D, 0D}, l.Select(Function(x) x.debit).ToArray())
                Assert.Equal({0D, 25D, 0D, 10.5D}, l.Select(Function(x) x.credit).ToArray())
                f.Button_list.PerformClick()
                Assert.Equal("EX-1", f.DataSet_journal.voucher_hdr.Single().RefID)
            End Using
        End Sub

        <Fact>
        Public Sub Cash_payment_is_listed_among_cash_payments()
            TalvovioFormsTests.NewBook()
            Using f As New Form_PaidCash()
                f.Show()
                f.tx_voucherID.Text = "CP-1"
                AddLine(f.Bt_AddRow, f.DataGridView1, f._Column_AccountID.Index, 20000, "invoice 9", 40D)
                Answering(Sub() f.BT_post.PerformClick())
                Assert.Equal({40D, 0D}, Lines(1).Select(Function(x) x.debit).ToArray())
                f.Button_list.PerformClick()
                Dim h = f.DataSet_journal.voucher_hdr.Single()
                Assert.Equal("CP-1", h.RefID)
                Assert.Equal(Class_vouchers.VoucherType_Cash_payment, h.VoucherType)
            End Using
        End Sub

        <Fact>
        Public Sub Cash_receipt_is_saved_and_only_an_admin_deletes_it()
            TalvovioFormsTests.NewBook()
            Class_users.AddUser(1, "pw", "Admin", "", 1, True)
            Class_users.AddUser(2, "pw", "Clerk", "", 1, False)
            Using f As New Form_ReceiptCash()
                f.Show()
                AddLine(f.Bt_AddRow, f.DataGridView1, f._Column_AccountID.Index, 11000, "paid in", 75D)
                Assert.Equal("CR-1", f.tx_voucherID.Text)
                Answering(Sub() f.BT_post.PerformClick())
                Dim l = Lines(1)
                Assert.Equal({10000, 11000}, l.Select(Function(x) x.accountID).ToArray())
                Assert.Equal({75D, 0D}, l.Select(Function(x) x.debit).ToArray())
                Assert.Equal("CR-2", f.tx_voucherID.Text)

                Dim clickDelete As Action = Sub() GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.DataGridView_list, {New DataGridViewCellEventArgs(f._Column_Delete.Index, 0)})
                Class_users.Talvovio_userid = 2
                f.Button_list.PerformClick()
                Assert.Equal("CR-1", f.DataSet_journal.voucher_hdr.Single().RefID)
                Answering(clickDelete)
                Assert.Equal(2, Lines(1).Count)

                Class_users.Talvovio_userid = 1
                Answering(clickDelete)
                Assert.Equal(0, Lines(1).Count)
                Assert.Equal(0, f.DataSet_journal.voucher_hdr.Count)
            End Using
        End Sub

    End Class

End Namespace
