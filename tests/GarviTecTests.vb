Imports Xunit

Namespace Tests

    ' garviTec: the company picker (Welcome), upidfinder and lng.
    Public Class GarviTecTests

        ' A company file made as Create_company makes it: empty database file, Create_tables 1 to 100, then the default chart.
        Private Shared Function NewCompany() As String
            Dim f As String = IO.Path.Combine(IO.Path.GetTempPath(), "garvi-" & Guid.NewGuid().ToString("N") & ".iti_data")
            IO.File.WriteAllBytes(f, New Byte() {}) ' what SqlCeEngine.CreateDatabase leaves
            For i = 1 To 100
                garviTec.Class_center.Create_tables(f, i)
            Next
            garviTec.Class_center.companydatafile = f
            garviTec.initialrecords.addrecords()
            Return f
        End Function

        <Fact>
        Public Sub Welcome_registers_opens_and_switches_companies_with_one_active()
            ' base.iti lives beside the program (here the test runner), as startup and Class_center keep it.
            Dim baseiti As String = IO.Path.Combine(Application.StartupPath, "base.iti")
            Dim made As Boolean = Not IO.File.Exists(baseiti)
            Try
                If made Then Call New garviTec.startup().createfile()
                Dim f As String = NewCompany()
                garviTec.Class_center.sql_cmd_datafile("INSERT INTO company (name1) VALUES ('First Co')")
                Dim g As String = NewCompany()
                Dim w As New garviTec.Welcome
                w.listcompanies()
                w.opencompany(f)
                w.listcompanies()
                w.opencompany(g)
                Assert.Equal(g, garviTec.Class_center.companydatafile)
                Assert.True(garviTec.myvars.existdatafile)
                Assert.Equal("Cash on Hand", garviTec.Class_center.sql_internal2name(60))
                w.listcompanies()
                w.opencompany(f) ' back to a listed company: no second row for it
                w.listcompanies()
                Dim mine = w.BaseDataSet1.companies.Where(Function(r) r.datafile = f OrElse r.datafile = g).ToList()
                Assert.Equal(2, mine.Count)
                Assert.Equal("First Co", mine.Single(Function(r) r.datafile = f).title)
                Assert.Equal(f, w.BaseDataSet1.companies.Single(Function(r) r.ACTIVE).datafile)
                Assert.Equal(f, garviTec.Class_center.companydatafile)
            Finally
                If made Then
                    For Each p In IO.Directory.GetFiles(Application.StartupPath, "base.iti*")
                        IO.File.Delete(p)
                    Next
                End If
            End Try
        End Sub

        <Fact>
        Public Sub Upidfinder_gives_the_root_of_a_level_two_account()
            NewCompany()
            Assert.Equal(1D, garviTec.Class_levels.upidfinder(60, 2))  ' Cash on Hand -> Cash -> Assets
            Assert.Equal(1D, garviTec.Class_levels.upidfinder(80, 2))  ' Bank account # 1 -> Checking Account -> Assets
            Assert.Equal(12D, garviTec.Class_levels.upidfinder(78, 2)) ' Supplier # 1 -> Accounts Payable -> Liability
            Assert.Equal(41D, garviTec.Class_levels.upidfinder(83, 2)) ' Payroll Tax Expense -> Tax Expense -> Expenses
        End Sub

        <Fact>
        Public Sub Lng_gives_the_programs_Farsi_caption_and_falls_back_to_the_text()
            Assert.Equal("Debit", garviTec.Class_lg.lng("Debit", 1))
            Assert.Equal("بدهکار", garviTec.Class_lg.lng("Debit", 2))
            Assert.Equal("توضیحات", garviTec.Class_lg.lng("DETAILS", 2))
            Assert.Equal("Balance in Words:", garviTec.Class_lg.lng("Balance in Words:", 2))
        End Sub

    End Class

End Namespace
