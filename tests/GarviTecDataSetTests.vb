Imports Xunit

Namespace Tests

    ' garviTec's typed adapters over a company file made by its own Create_tables and initialrecords code.
    Public Class GarviTecDataSetTests

        ''' <summary>
        ''' Built once per test run by the first NewCompany call, then only copied, so every test
        ''' starts from the same seeded file without repeating the setup.
        ''' </summary>
        Private Shared template As String

        ' A fresh copy of a company file: every table, the default chart of accounts and a company row.
        Friend Shared Function NewCompany() As String
            TestSupport.CloseForms()
            ' The template is assigned only after all setup steps succeed, so a failed build
            ' leaves it Nothing and the next call starts again under a new file name.
            If template Is Nothing Then
                Dim t As String = IO.Path.Combine(IO.Path.GetTempPath(), "garvids-" & Guid.NewGuid().ToString("N") & ".iti_data")
                ' Create_tables is given a zero-length file to work on rather than a database
                ' created here.
                IO.File.WriteAllBytes(t, New Byte() {}) ' what SqlCeEngine.CreateDatabase leaves: an empty database file
                ' Create_tables is called on the same file with each number from 1 to 100 in turn.
                For i = 1 To 100
                    garviTec.Class_center.Create_tables(t, i)
                Next
                ' Set before addrecords and the insert, which are called with companydatafile
                ' naming the template.
                garviTec.Class_center.companydatafile = t
                garviTec.initialrecords.addrecords()
                ' Gives the company a row, which the company adapter test later reads back as
                ' NAME1 "Test Co".
                garviTec.Class_center.sql_cmd_datafile("INSERT INTO company (name1, email) VALUES ('Test Co', 'a@b.c')")
                template = t
            End If
            ' A new GUID-named copy per test keeps one test's writes from being seen by another.
            Dim f As String = IO.Path.Combine(IO.Path.GetTempPath(), "garvids-" & Guid.NewGuid().ToString("N") & ".iti_data")
            IO.File.Copy(template, f)
            ' Later helper calls such as Voucher, sql_cmd_datafile and account_balance are made
            ' with companydatafile naming this copy.
            garviTec.Class_center.companydatafile = f
            Return f
        End Function

        ' As the forms do: close, point at the company file, open.
        Private Shared Sub PointAt(ByVal c As Object, ByVal file As String)
            ' Takes the adapter's connection late-bound as Object; it is closed first because an
            ' ADO.NET connection string cannot be changed while the connection is open.
            c.Close()
            c.ConnectionString = "Data Source=" & file
            c.Open()
        End Sub

        ' One acctrans line carrying its account's name, as the voucher forms post it.
        Friend Shared Sub Voucher(ByVal number As Integer, ByVal type As String, ByVal account As Integer, ByVal debit As Decimal, ByVal credit As Decimal, ByVal posted As Boolean)
            ' The date is fixed and the voucher number doubles as the reference "R" & number; the
            ' account's name comes from sql_internal2name, and posted is the last argument.
            garviTec.Class_center.AddRecordAcctrans(number, "R" & number, type, 0, "", #1/15/2024#, 1, account, garviTec.Class_center.sql_internal2name(account), "", debit, credit, "d", "", "", False, "c", "", posted)
        End Sub

        <Fact>
        Public Sub Voucher_screens_load_unposted_rows_and_the_expense_list()
            Dim f = NewCompany()
            ' Voucher 1 is an unposted GJ pair, voucher 2 a posted CH pair, voucher 3 a single
            ' posted CI line, so FillByUnPosted should return only the two GJ rows.
            Voucher(1, "GJ", 60, 100D, 0D, False)
            Voucher(1, "GJ", 84, 0D, 100D, False)
            Voucher(2, "CH", 61, 0D, 40D, True)
            Voucher(2, "CH", 84, 40D, 0D, True)
            Voucher(3, "CI", 60, 25D, 0D, True)
            Dim a As New garviTec.AccTrans_DataSetTableAdapters.acctransTableAdapter
            PointAt(a.Connection, f)
            Dim ds As New garviTec.AccTrans_DataSet
            a.FillByUnPosted(ds.acctrans)
            Assert.Equal(2, ds.acctrans.Count)
            Assert.All(ds.acctrans, Sub(r) Assert.Equal("GJ", r.TYPE))
            ' Only voucher 2's two CH rows come back, and their debits are 0 + 40 = 40.
            a.FillByExpenseList(ds.acctrans)
            Assert.Equal(New Decimal() {2D, 2D}, ds.acctrans.Select(Function(r) r.NUMBER).ToArray())
            Assert.Equal(40D, ds.acctrans.Sum(Function(r) r.debit))
        End Sub

        <Fact>
        Public Sub Journal_list_shows_each_posted_voucher_once_and_one_voucher_by_number()
            Dim f = NewCompany()
            ' Voucher 7 has two posted rows, 8 one posted CH row and 9 is unposted;
            ' FillByGJournals yields 7 and 8 once each, so it lists CH as well as GJ and drops the
            ' unposted voucher.
            Voucher(7, "GJ", 60, 100D, 0D, True)
            Voucher(7, "GJ", 84, 0D, 100D, True)
            Voucher(8, "CH", 61, 0D, 40D, True)
            Voucher(9, "GJ", 60, 5D, 0D, False)
            Dim l As New garviTec.DataSet_acctransTableAdapters.acctransTableAdapter
            PointAt(l.Connection, f)
            Dim lists As New garviTec.DataSet_acctrans
            l.FillByGJournals(lists.acctrans)
            Assert.Equal(New Decimal() {7D, 8D}, lists.acctrans.Select(Function(r) r.NUMBER).ToArray())
            Assert.Equal("R7", lists.acctrans(0).voucherno)
            Dim one As New garviTec.Report_DataSet_oneGJTableAdapters.acctransTableAdapter
            PointAt(one.Connection, f)
            Dim gj As New garviTec.Report_DataSet_oneGJ
            ' The voucher number is passed as a string; both rows of voucher 7 return, crediting 0
            ' + 100 = 100.
            one.FillBy(gj.acctrans, "7")
            Assert.Equal(2, gj.acctrans.Count)
            Assert.Equal(100D, gj.acctrans.Sum(Function(r) r.credita))
            Dim co As New garviTec.DataSet_CompanyTableAdapters.companyTableAdapter
            PointAt(co.Connection, f)
            Dim c As New garviTec.DataSet_Company
            co.Fill(c.company)
            Assert.Equal("Test Co", c.company(0).NAME1)
            ' The statement report's running balance and details, over its own adapter's rows (no RPDETAILS stored).
            garviTec.Class_center.sql_cmd_datafile("update acctrans set RPDETAILS = NULL")
            Using r As New garviTec.acc_statement_report()
                PointAt(r.acctransTableAdapter.Connection, f)
                r.acctransTableAdapter.Fill(r.DataSet_acctrans_report_001.acctrans)
                Assert.Equal(4, r.DataSet_acctrans_report_001.acctrans.Count)
                ' The balance runs debit minus credit over all four rows, unposted voucher 9
                ' included: 100, 100 − 100 = 0, 0 − 40 = −40, −40 + 5 = −35.
                r.calculatebalance()
                Assert.Equal(New Decimal() {100D, 0D, -40D, -35D}, r.DataSet_acctrans_report_001.acctrans.Select(Function(x) x.balance).ToArray())
                ' With RPDETAILS cleared, calculatebalance writes it; the first GJ row gets
                ' "Journal Entry:" followed by its number 7 and its comment "d".
                Assert.Equal("Journal Entry:7 d", r.DataSet_acctrans_report_001.acctrans(0).RPDETAILS)
            End Using
        End Sub

        <Fact>
        Public Sub Account_pickers_list_charges_customers_vendors_and_top_hits()
            Dim f = NewCompany()
            ' Hits of 3 on account 84 and 9 on account 63; FillByHits returns exactly these two,
            ' 63 first, so higher hits come first.
            garviTec.Class_center.sql_cmd_datafile("update accounts set hits=3 where internal=84")
            garviTec.Class_center.sql_cmd_datafile("update accounts set hits=9 where internal=63")
            Dim a As New garviTec.Data_tablesDataSet_accountsTableAdapters.accountsTableAdapter
            PointAt(a.Connection, f)
            Dim ds As New garviTec.Data_tablesDataSet_accounts
            a.FillByCharges(ds.accounts)
            Assert.True(ds.accounts.Count > 20)
            Assert.All(ds.accounts, Sub(r) Assert.Equal("X", r.TYPE))
            Assert.Contains(ds.accounts, Function(r) r.LEVEL = 0 AndAlso r.NAME = "Expenses")
            a.FillByAccountsReceivable(ds.accounts)
            Assert.Equal(New String() {"Customer #1"}, ds.accounts.Select(Function(r) r.NAME).ToArray())
            a.FillByAccountsPayable(ds.accounts)
            Assert.Equal(New String() {"Supplier # 1", "Vendor # 1"}, ds.accounts.Select(Function(r) r.NAME).OrderBy(Function(n) n).ToArray())
            a.FillByHits(ds.accounts)
            Assert.Equal(New Decimal() {63D, 84D}, ds.accounts.Select(Function(r) r.INTERNAL).ToArray())
            a.FillBySortOnType(ds.accounts)
            Dim types = ds.accounts.Select(Function(r) r.TYPE).ToArray()
            ' The types must already be in ordinal order as returned, so FillBySortOnType sorts by
            ' TYPE in that order.
            Assert.Equal(types.OrderBy(Function(t) t, StringComparer.Ordinal).ToArray(), types)
        End Sub

        <Fact>
        Public Sub Account_list_search_emptied_leaves_no_account_highlighted()
            NewCompany()
            ' Set before the form is created so it loads with extracttree False.
            garviTec.myvars.extracttree = False
            Using l As New garviTec.Accounts_list()
                l.Show()
                ' Counts nodes with a yellow background across three tree levels: roots, their
                ' children and grandchildren.
                Dim yellow = Function() l.TreeView_accounts.Nodes.Cast(Of TreeNode)().SelectMany(Function(a) {a}.Concat(a.Nodes.Cast(Of TreeNode)().SelectMany(Function(b) {b}.Concat(b.Nodes.Cast(Of TreeNode)())))).Count(Function(n) n.BackColor = Color.Yellow)
                l.TextBox1.Text = "cash"
                Assert.True(yellow() > 0)
                l.TextBox1.Text = "" ' the last search character removed
                Assert.Equal(0, yellow())
            End Using
        End Sub

        <Fact>
        Public Sub Saving_journal_rows_through_the_adapter_writes_them_to_the_file()
            Dim f = NewCompany()
            Dim a As New garviTec.AccTrans_DataSetTableAdapters.acctransTableAdapter
            PointAt(a.Connection, f)
            Dim ds As New garviTec.AccTrans_DataSet
            ' Fills through the same adapter first so the table is used with that adapter before
            ' the new rows are added.
            a.FillByUnPosted(ds.acctrans)
            ' Each line holds sortno, account, debit and credit, with DBNull for the unused side.
            For Each line In {New Object() {1D, 60D, 250D, DBNull.Value}, New Object() {2D, 84D, DBNull.Value, 250D}}
                Dim r = ds.acctrans.NewacctransRow()
                ' debit and credita are set by column name so DBNull can be stored, which the
                ' typed Decimal properties would not take.
                r.sortno = line(0) : r.INTERNAL = line(1) : r("debit") = line(2) : r("credita") = line(3)
                r._DATE = #2/1/2024# : r.NUMBER = 5 : r.comments = "rent" : r.posted = True : r.TYPE = "GJ" : r.voucherno = "V5"
                ds.acctrans.AddacctransRow(r)
            Next
            Assert.Equal(2, a.Update(ds.acctrans))
            Assert.Equal(5, garviTec.Class_center.sql_lastdigit_datafile("acctrans", "number"))
            ' account_balance is debit minus credit: account 60 has a 250 debit and account 84 a
            ' 250 credit, giving −250.
            Assert.Equal(250D, garviTec.Class_center.account_balance(60))
            Assert.Equal(-250D, garviTec.Class_center.account_balance(84))
        End Sub

    End Class

End Namespace
