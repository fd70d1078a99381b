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

    End Class

End Namespace
