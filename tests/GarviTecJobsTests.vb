Imports Xunit

Namespace Tests

    ' garviTec jobs G5-G13 through the forms' own handlers, on a company made as GarviTecDataSetTests makes it.
    Public Class GarviTecJobsTests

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

        <Fact>
        Public Sub Journal_voucher_is_posted_balanced()
            GarviTecDataSetTests.NewCompany()
            Using f As New garviTec.GJEntry()
                f.Show()
                f.newrowadd()
                f.DataGridView1(1, 0).Value = 60 : f.DataGridView1(4, 0).Value = 250
                f.newrowadd()
                f.DataGridView1(1, 1).Value = 84 : f.DataGridView1(5, 1).Value = 250
                f.newrowadd()
                Assert.Equal(3, f.DataGridView1.Rows.Count) ' one grid row per voucher row (Mono adds one per commit)
                f.calculatebalances()
                Assert.Equal({"250", "250", "0", "0"}, {f.TextBox_total_debit.Text, f.TextBox_total_credit.Text, f.TextBox_balance_debit.Text, f.TextBox_balance_credit.Text})
                Answering(Sub() f.Button_save.PerformClick())
                Assert.Equal(0, f.DataGridView1.Rows.Count)
                Assert.Equal("2", f.TextBox_internalno.Text)
            End Using
            ' The new-voucher step after posting deletes unposted rows, so these balances are posted rows.
            Assert.Equal(250D, garviTec.Class_center.account_balance(60))
            Assert.Equal(-250D, garviTec.Class_center.account_balance(84))
        End Sub

        ' One line on a cash voucher form (cash_in, cash_out, expenseForm), then a blank last row, which posting drops.
        Private Shared Sub PostLine(ByVal f As Form, ByVal grid As DataGridView, ByVal addRow As Action, ByVal post As Button, ByVal account As Integer, ByVal amount As Decimal)
            Using f
                f.Show()
                addRow()
                grid(1, 0).Value = account : grid(2, 0).Value = garviTec.Class_center.sql_internal2name(account) : grid(4, 0).Value = amount
                addRow()
                Answering(Sub() post.PerformClick())
                Assert.Equal(0, grid.Rows.Count)
            End Using
        End Sub

        <Fact>
        Public Sub Cash_receipt_payment_and_expense_post_both_sides_to_acctrans()
            GarviTecDataSetTests.NewCompany()
            Dim ci As New garviTec.cash_in() : PostLine(ci, ci.DataGridView1, AddressOf ci.newrowadd, ci.Button_save, 63, 70D)
            Dim co As New garviTec.cash_out() : PostLine(co, co.DataGridView1, AddressOf co.newrowadd, co.Button_save, 78, 25D)
            Dim ex As New garviTec.expenseForm() : PostLine(ex, ex.DataGridView1, AddressOf ex.newrowadd, ex.Button_save, 84, 8D)
            ' Each line is posted against the cash account the form shows first (Cash on Hand, 60).
            Assert.Equal({-70D, 25D, 8D, 37D}, {63, 78, 84, 60}.Select(Function(a) garviTec.Class_center.account_balance(a)).ToArray())
        End Sub

    End Class

End Namespace
