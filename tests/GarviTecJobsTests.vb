Imports Xunit

Namespace Tests

    ' garviTec's new company, vouchers, chart of accounts and reports through the forms' own handlers, on a company made as GarviTecDataSetTests makes it.
    Public Class GarviTecJobsTests

        ' The main window Create_company shows last, kept from loading: its Load asks the web for the latest version.
        Private Class MainWindow
            Inherits garviTec.MDIParent1
            Protected Overrides Sub SetVisibleCore(ByVal value As Boolean)
            End Sub
        End Class

        ' File > New Company: Create_company shown modal, as the program shows its default instance each time.
        Private Shared Sub NewCompanyDialog(ByVal f As garviTec.Create_company, ByVal name As String, ByVal comments As String)
            StartTests.Playing(Sub() f.ShowDialog(), StartTests.Sees(Of garviTec.Create_company)(Sub(c)
                                                                                                  ' typed into the boxes as they are shown; leaving the name box names the data file
                                                                                                  c.Txt_company.Focus() : c.Txt_company.Text = name : c.Tx_comments.Focus() : c.Tx_comments.Text &= comments
                                                                                                  c.Btn_create.PerformClick()
                                                                                                  If c.Visible Then c.Close() ' Create left hidden creates nothing
                                                                                              End Sub))
        End Sub

        <Fact>
        Public Sub New_company_twice_in_a_session_each_with_its_own_fields()
            Dim baseiti As String = IO.Path.Combine(Application.StartupPath, "base.iti")
            Dim made As Boolean = Not IO.File.Exists(baseiti)
            Dim cwd As String = Environment.CurrentDirectory
            Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName ' where the data files go
            Dim forms As Object = GetType(garviTec.startup).Assembly.GetType("My.MyProject").GetProperty("Forms", System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.NonPublic).GetValue(Nothing)
            Try
                If made Then Call New garviTec.startup().createfile()
                forms.m_MDIParent1 = New MainWindow()
                Using f As New garviTec.Create_company()
                    NewCompanyDialog(f, "Alpha", "first comment")
                    NewCompanyDialog(f, "Beta", "")
                End Using
                Assert.Equal("Beta", garviTec.Class_center.company_title_2()) ' the active company
                Dim w As New garviTec.Welcome
                w.listcompanies()
                Assert.Equal({"Alpha first comment False", "Beta  True"}, w.BaseDataSet1.companies.Where(Function(r) r.title = "Alpha" OrElse r.title = "Beta").Select(Function(r) r.title & " " & r.description & " " & r.ACTIVE).ToArray())
                ' A text file picked as the logo shows its error. Browse picks Alpha's file and the overwrite is accepted:
                ' Create says the file is there and comes back.
                Dim createShown As Boolean = False
                Dim notImage As String = IO.Path.Combine(Environment.CurrentDirectory, "logo.txt")
                IO.File.WriteAllText(notImage, "not an image")
                Using f As New garviTec.Create_company()
                    StartTests.Playing(Sub() f.ShowDialog(), StartTests.Sees(Of garviTec.Create_company)(Sub(c) c.Button_logo.PerformClick()), StartTests.Chooses(notImage),
                        StartTests.Sees(Of garviTec.Create_company)(Sub(c) c.Btn_browse.PerformClick()),
                        StartTests.Chooses(w.BaseDataSet1.companies.Single(Function(r) r.title = "Alpha").datafile),
                        StartTests.Sees(Of garviTec.Create_company)(Sub(c)
                                                                        c.Txt_company.Text = "Gamma" : c.Btn_create.PerformClick()
                                                                        createShown = c.Btn_create.Visible AndAlso Not c.GroupBox2.Visible
                                                                        c.Close()
                                                                    End Sub))
                End Using
                Assert.True(createShown)
            Finally
                forms.m_MDIParent1 = Nothing
                Environment.CurrentDirectory = cwd
                If made Then
                    For Each p In IO.Directory.GetFiles(Application.StartupPath, "base.iti*")
                        IO.File.Delete(p)
                    Next
                End If
            End Try
        End Sub

        ' General Journal > New: a voucher of debit 100 and credit 60 (Journals list refused, none stored yet) saved
        ' temporarily; New Voucher; the form closed and opened again; Post refused; + Add Row, a credit of 40; Post.
        <Fact>
        Public Sub Journal_voucher_is_posted_balanced_and_one_saved_temporarily_comes_back()
            GarviTecDataSetTests.NewCompany()
            Dim main As New garviTec.MDIParent1()
            ' The account and the amount typed into the last row, then Tab to its Details (which totals the voucher and adds a row).
            Dim typed = Sub(g As DataGridView, account As Integer, column As Integer, amount As Decimal)
                            Dim r As Integer = g.Rows.Count - 1
                            For Each c In {New KeyValuePair(Of Integer, Decimal)(1, account), New KeyValuePair(Of Integer, Decimal)(column, amount)}
                                g.CurrentCell = g(c.Key, r) : g.BeginEdit(True) : g.EditingControl.Text = c.Value.ToString() : g.EndEdit()
                            Next
                            g.CurrentCell = g(3, r)
                        End Sub
            Dim shown As String() = Nothing
            Dim msgs = StartTests.Playing(Sub()
                                              main.NewJournalEntryToolStripMenuItem.PerformClick()
                                              main.NewJournalEntryToolStripMenuItem.PerformClick()
                                          End Sub,
                StartTests.Sees(Of garviTec.GJEntry)(Sub(f)
                                                         f.DateTimePicker1.Value = #3/10/2024# : f.TextBox_RefNo.Text = "R-7" : f.TextBox_Comments.Text = "March rent, part paid"
                                                         f.Button1.PerformClick()
                                                         typed(f.DataGridView1, 60, 4, 100D)
                                                         typed(f.DataGridView1, 84, 5, 60D)
                                                         f.Button_journalList.PerformClick() ' none stored yet: refused, the voucher stays
                                                         f.Button_SaveUnposted.PerformClick()
                                                         f.Button_new.PerformClick() ' New Voucher on the cleared form keeps voucher 1
                                                         f.Close()
                                                     End Sub),
                StartTests.Sees(Of garviTec.GJEntry)(Sub(f)
                                                         shown = {f.TextBox_internalno.Text, f.DateTimePicker1.Value.ToShortDateString(), f.TextBox_RefNo.Text, f.TextBox_Comments.Text, f.TextBox_total_debit.Text, f.TextBox_total_credit.Text, f.TextBox_balance_credit.Text}
                                                         f.Button_save.PerformClick()
                                                         f.Button1.PerformClick()
                                                         typed(f.DataGridView1, 84, 5, 40D)
                                                         f.Button_save.PerformClick()
                                                         f.Close()
                                                     End Sub))
            Assert.Equal({"1", #3/10/2024#.ToShortDateString(), "R-7", "March rent, part paid", "100", "60", "40"}, shown) ' voucher 1 is back as it was saved
            Assert.Equal({"There is no posted voucher", "Journal number:1 Unposted Has been saved",
                          "Out of balance journal could not be saved" & vbCr & "Journal is out of balance in Credit column as: 40" & vbCr & "Please add new row in Debit with amount:40",
                          "Are you sure to save and post this voucher?", "Journal number:1 Has been saved"}, msgs)
            ' All three lines posted under number 1 (unposted rows are deleted after posting), none under 2.
            Assert.Equal({100D, -100D}, {garviTec.Class_center.account_balance(60), garviTec.Class_center.account_balance(84)})
            Assert.Equal(1, garviTec.Class_center.sql_lastdigit_datafile("acctrans", "number"))
            Using l As New garviTec.GJ_lists() ' Journals list: every stored line of voucher 1 holds its comment
                l.Show()
                Assert.Equal({"March rent, part paid"}, l.Report_DataSet_oneGJ.acctrans.Select(Function(r) r.comments).Distinct())
            End Using
        End Sub

        ' One line on a cash voucher form (cash_in, cash_out, expenseForm), then a blank last row, which posting drops;
        ' the form opens empty (a journal saved temporarily stays out) and leaving the blank row's account cell keeps the total.
        Private Shared Sub PostLine(ByVal f As Form, ByVal grid As DataGridView, ByVal addRow As Action, ByVal post As Button, ByVal account As Integer, ByVal amount As Decimal)
            Using f
                f.Show()
                Assert.Equal(0, grid.Rows.Count)
                addRow()
                grid(1, 0).Value = account : grid(2, 0).Value = garviTec.Class_center.sql_internal2name(account) : grid(4, 0).Value = amount
                addRow()
                grid.CurrentCell = grid(3, 1) : Assert.Equal(amount.ToString(), f.Controls.Find("TextBox_total", True)(0).Text)
                Answering(Sub() post.PerformClick())
                Assert.Equal(0, grid.Rows.Count)
            End Using
        End Sub

        ' A line whose blank last row has its amount cleared (that row is dropped), then a voucher of a blank row only, which
        ' is refused.
        Private Shared Sub PostLineThenBlankOnly(ByVal f As Form, ByVal grid As DataGridView, ByVal addRow As Action, ByVal post As Button, ByVal account As Integer, ByVal amount As Decimal)
            Using f
                f.Show()
                addRow()
                grid(1, 0).Value = account : grid(2, 0).Value = garviTec.Class_center.sql_internal2name(account) : grid(4, 0).Value = amount
                addRow() : grid(4, 1).Value = DBNull.Value
                Answering(Sub() post.PerformClick())
                addRow()
                Assert.Equal({"Are you sure to save and post this voucher?", "Please add rows of voucher first !"}, StartTests.Playing(Sub() post.PerformClick()))
            End Using
        End Sub

        ' Lines of 70 and 25, the first deleted by its Delete button: the total is the line left; then every row is deleted,
        ' the only one last.
        Private Shared Sub DeleteLines(ByVal f As Form, ByVal grid As DataGridView, ByVal addRow As Action, ByVal account As Integer)
            Dim click As Action = Sub() Answering(Sub() GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(5, 0)}))
            Using f
                f.Show()
                addRow() : grid(1, 0).Value = account : grid(4, 0).Value = 70D
                addRow() : grid(1, 1).Value = account : grid(4, 1).Value = 25D
                grid.CurrentCell = grid(5, 0) : click()
                Assert.Equal({"25", "25"}, {grid(4, 0).Value.ToString(), f.Controls.Find("TextBox_total", True)(0).Text})
                While grid.Rows.Count > 0
                    grid.CurrentCell = grid(5, 0) : click()
                End While
            End Using
        End Sub

        <Fact>
        Public Sub Cash_receipt_payment_and_expense_post_both_sides_to_acctrans()
            GarviTecDataSetTests.NewCompany()
            Using g As New garviTec.GJEntry() ' a journal line of 9 on Insurance Expense (57) saved temporarily
                g.Show() : g.Button1.PerformClick() : g.DataGridView1(1, 0).Value = 57 : g.DataGridView1(4, 0).Value = 9D : g.Button1.PerformClick()
                Answering(Sub() g.Button_SaveUnposted.PerformClick())
            End Using
            Dim ci As New garviTec.cash_in() : PostLine(ci, ci.DataGridView1, AddressOf ci.newrowadd, ci.Button_save, 63, 70D)
            Dim co As New garviTec.cash_out() : PostLine(co, co.DataGridView1, AddressOf co.newrowadd, co.Button_save, 78, 25D)
            Dim ex As New garviTec.expenseForm() : PostLine(ex, ex.DataGridView1, AddressOf ex.newrowadd, ex.Button_save, 84, 8D)
            ' Each line is posted against the cash account the form shows first (Cash on Hand, 60).
            Assert.Equal({-70D, 25D, 8D, 37D}, {63, 78, 84, 60}.Select(Function(a) garviTec.Class_center.account_balance(a)).ToArray())
            ' A cash payment of 12 whose blank last row had its amount cleared (the row is dropped), then one of a blank row only.
            Dim cp As New garviTec.cash_out() : PostLineThenBlankOnly(cp, cp.DataGridView1, AddressOf cp.newrowadd, cp.Button_save, 79, 12D)
            Assert.Equal({12D, 25D}, {79, 60}.Select(Function(a) garviTec.Class_center.account_balance(a)).ToArray())
            ' The same on a cash receipt of 5.
            Dim cr As New garviTec.cash_in() : PostLineThenBlankOnly(cr, cr.DataGridView1, AddressOf cr.newrowadd, cr.Button_save, 63, 5D)
            Assert.Equal({-75D, 30D}, {63, 60}.Select(Function(a) garviTec.Class_center.account_balance(a)).ToArray())
            Assert.Equal(9D, garviTec.Class_center.account_balance(57)) ' the journal saved temporarily is kept, once
            Dim di As New garviTec.cash_in() : DeleteLines(di, di.DataGridView1, AddressOf di.newrowadd, 63)
            Dim dp As New garviTec.cash_out() : DeleteLines(dp, dp.DataGridView1, AddressOf dp.newrowadd, 78)
            Dim de As New garviTec.expenseForm() : DeleteLines(de, de.DataGridView1, AddressOf de.newrowadd, 84)
        End Sub

        <Fact>
        Public Sub Chart_of_accounts_adds_and_renames_an_account_and_adds_a_group_under_its_proposed_code()
            GarviTecDataSetTests.NewCompany()
            garviTec.Class_center.sql_cmd_datafile("delete from accounts where upid = 25 and level = 1") ' Equity, with no groups yet (the tree rebuilds pass through its node)
            Using f As New garviTec.Accounts()
                f.Show()
                f.newacc("Assets", "Accounts Receivable") ' the Customer button
                f.TextBox_accountname.Text = "Customer Z"
                f.Button_add.PerformClick()
                Dim added As Integer = garviTec.Class_center.sql_lastdigit_datafile("accounts", "internal")
                Assert.Equal({"Customer Z", "A", "1"}, {garviTec.Class_center.sql_internal2name(added), garviTec.Class_center.sql_internal2TypeField(added), garviTec.Class_levels.upidfinder(added, 2).ToString()})
                f.TreeView_accounts.SelectedNode = f.TreeView_accounts.Nodes.Find(added.ToString(), True)(0)
                f.TextBox_accountname.Text = "Customer Y"
                Answering(Sub() f.Button_update.PerformClick())
                Assert.Equal("Customer Y", garviTec.Class_center.sql_internal2name(added))
                f.Button5.PerformClick() ' Edit Groups, on the type shown first (Assets)
                Assert.Equal("1510", f.TextBox_GroupCode.Text) ' the proposed code: Assets' last group code 1500 + 10
                f.Text_nG_Groupname.Text = "Deposits"
                f.ButtonAdd.PerformClick()
                Dim group As Integer = garviTec.Class_center.sql_lastdigit_datafile("accounts", "internal")
                Assert.Equal({"Deposits", "A", "1510"}, {garviTec.Class_center.sql_internal2name(group), garviTec.Class_center.sql_internal2TypeField(group), garviTec.Class_center.sql_internal2code(group)})
                Assert.NotNull(f.TreeView_accounts.Nodes.Find(group.ToString(), True).SingleOrDefault())
                f.Button5.PerformClick() ' Edit Groups again; Equity, with no groups yet, picked in its type box
                f.ComboBox_AccountType.SelectedIndex = f.ComboBox_AccountType.FindStringExact("Equity")
                Assert.Equal("3010", f.TextBox_GroupCode.Text) ' Equity's first group code
                f.Text_nG_Groupname.Text = "Capital"
                f.ButtonAdd.PerformClick()
                Assert.Equal({"Capital", "3010"}, {garviTec.Class_center.sql_internal2name(group + 1), garviTec.Class_center.sql_internal2code(group + 1)})
            End Using
        End Sub

        ' Voucher 7: Cash on Hand 100 debit against Rent 100 credit; cash receipt 8 of 40 from Customer #1.
        Private Shared Sub TwoVouchers()
            GarviTecDataSetTests.NewCompany()
            GarviTecDataSetTests.Voucher(7, "GJ", 60, 100D, 0D, True)
            GarviTecDataSetTests.Voucher(7, "GJ", 84, 0D, 100D, True)
            GarviTecDataSetTests.Voucher(8, "CI", 60, 40D, 0D, True)
            GarviTecDataSetTests.Voucher(8, "CI", 63, 0D, 40D, True)
        End Sub

        <Fact>
        Public Sub Journals_list_shows_the_vouchers_and_one_voucher_goes_to_the_report()
            TwoVouchers()
            Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "voucher-" & Guid.NewGuid().ToString("N") & ".pdf")
            Using l As New garviTec.GJ_lists()
                l.Show()
                Assert.Equal(New Decimal() {7D, 8D}, l.DataSet_acctrans.acctrans.Select(Function(r) r.NUMBER).ToArray())
                l.Button1.PerformClick() ' Print at once: the first voucher, no row clicked
                Using r As garviTec.account_one_reports = Application.OpenForms.OfType(Of garviTec.account_one_reports)().Single()
                    Dim p = r.ReportViewer1.LocalReport.GetParameters()
                    Assert.Equal({"7", #1/15/2024#.ToShortDateString(), "R7"}, {p("JNumber").Values(0), p("JDate").Values(0), p("refno").Values(0)})
                    ' The viewer's Export > PDF; its save dialog gets the file name typed and Save pressed.
                    Dim export = CType(r.ReportViewer1.Controls.OfType(Of ToolStrip)().Single().Items("ExportButton"), ToolStripDropDownButton).DropDownItems("ExportPDF")
                    StartTests.Playing(Sub() export.PerformClick(), StartTests.Chooses(file))
                End Using
            End Using
            Try
                Dim text As String = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & file & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True}).StandardOutput.ReadToEnd()
                Assert.Matches("Cash on Hand[\s|]+100[\s|]+0\s", text) ' each line's account name, debit and credit
                Assert.Matches("Rent or Lease Expense[\s|]+0[\s|]+100\s", text)
            Finally
                IO.File.Delete(file)
            End Try
        End Sub

        <Fact>
        Public Sub Trial_balance_has_one_row_per_account_with_a_balance_and_equal_totals()
            TwoVouchers()
            Using f As New garviTec.trial_balance()
                f.Show()
                Assert.Equal({"140", "-140"}, {f.TextBox_totalDebit.Text, f.TextBox_totalCredit.Text})
                f.Button1.PerformClick() ' Refresh report clears the old rows first
                Assert.Equal({"140", "-140"}, {f.TextBox_totalDebit.Text, f.TextBox_totalCredit.Text})
                Assert.Equal({"60", "63", "84"}, f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) "" & r.Cells(2).Value).OrderBy(Function(x) x).ToArray())
                ' Voucher 9: sales tax of 10 received in cash, on the chart's Sales Tax Payable.
                Dim tax As Integer = f.Data_tablesDataSet_accounts.accounts.Single(Function(a) a.NAME = "Sales Tax Payable").INTERNAL
                GarviTecDataSetTests.Voucher(9, "GJ", 60, 10D, 0D, True)
                GarviTecDataSetTests.Voucher(9, "GJ", tax, 0D, 10D, True)
                f.Button1.PerformClick()
                Assert.Equal({"150", "-150"}, {f.TextBox_totalDebit.Text, f.TextBox_totalCredit.Text})
            End Using
        End Sub

        <Fact>
        Public Sub Balances_sheet_stores_each_balance_and_lists_the_accounts_that_have_one()
            TwoVouchers()
            Using f As New garviTec.Trial_Balance_Report()
                f.Show()
                Dim t = Date.Now.AddSeconds(10)
                While f.Timer1.Enabled AndAlso Date.Now < t
                    Application.DoEvents()
                End While
                Assert.Equal({"60 140", "63 -40", "84 -100"}, f.DataSet_accounts_report.accounts.Select(Function(a) a.INTERNAL & " " & a.balance.ToString("0")).OrderBy(Function(x) x).ToArray())
            End Using
        End Sub

        <Fact>
        Public Sub Account_statement_report_gives_the_account_balance()
            TwoVouchers()
            ' as GJEntry stores a line: its empty side and report details null
            garviTec.Class_center.sql_cmd_datafile("UPDATE acctrans SET credita = NULL, RPDETAILS = NULL WHERE credita = 0")
            Using f As New garviTec.acc_statement_report()
                f.Show()
                f.Text_N_accountcode.Text = "60"
                f.openaccount()
                Assert.Equal("Cash on Hand", f.Text_N_accountname.Text)
                Assert.Equal({100D, 140D}, f.DataSet_acctrans_report_001.acctrans.Select(Function(r) r.balance).ToArray())
                Assert.Equal("140", f.ReportViewer1.LocalReport.GetParameters()("Balance").Values(0))
            End Using
        End Sub

    End Class

End Namespace
