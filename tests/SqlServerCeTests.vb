Imports Xunit
Imports garviTec

Namespace Tests

    ''' <summary>garviTec's data code (startup, Class_center, initialrecords, a TableAdapter) over the SqlServerCe stand-in.</summary>
    Public Class SqlServerCeTests
        Implements IDisposable

        ''' <summary>
        ''' Company file paths made by this test instance, deleted in Dispose.
        ''' </summary>
        Private ReadOnly made As New List(Of String)

        Public Sub Dispose() Implements IDisposable.Dispose
            For Each f As String In made
                ' The empty suffix deletes the file itself; -wal and -shm remove the side files
                ' that may be kept next to it.
                For Each suffix As String In {"", "-wal", "-shm"}
                    IO.File.Delete(f & suffix)
                Next
            Next
        End Sub

        ''' <summary>A company file as Create_company makes it: a new database file, Create_tables 1 to 100, the default chart.</summary>
        Private Function NewCompany() As String
            Dim f As String = IO.Path.Combine(IO.Path.GetTempPath(), "sqlce-" & Guid.NewGuid().ToString("N") & ".iti_data")
            made.Add(f)
            ' An empty file must exist before Create_tables can open it.
            IO.File.WriteAllBytes(f, New Byte() {}) ' what SqlCeEngine.CreateDatabase leaves: an empty database file
            ' Every table number from 1 to 100 is passed in turn on the same file.
            For i = 1 To 100
                Class_center.Create_tables(f, i)
            Next
            ' companydatafile is shared state: addrecords and the lookups in the tests below read
            ' the company file through it, so it must be set before seeding.
            Class_center.companydatafile = f
            initialrecords.addrecords()
            Return f
        End Function

        <Fact>
        Public Sub Postings_are_written_and_balanced_per_account()
            NewCompany()
            ' A freshly seeded company has no vouchers yet.
            Assert.False(Class_center.sql_exists_voucher_in_table())
            ' Each call returns 1 for the one row written; the first amount adds to the balance
            ' and the second subtracts, so 100.5 − 30.25 = 70.25 for account 60.
            Assert.Equal(1, Class_center.AddRecordAcctrans(1, "GJ1", "GJ", 0, "", #1/15/2024#, 1, 60, "Cash on Hand", "1010", 100.5D, 0D, "in", "", "", False, "", "", True))
            Assert.Equal(1, Class_center.AddRecordAcctrans(2, "GJ2", "GJ", 0, "", #1/16/2024#, 1, 60, "Cash on Hand", "1010", 0D, 30.25D, "out", "", "", False, "", "", True))
            Assert.True(Class_center.sql_exists_voucher_in_table())
            Assert.Equal(70.25D, Class_center.account_balance(60))
            Assert.Equal(0D, Class_center.account_balance(61)) ' no postings: the sums are NULL
            Assert.Equal("Cash on Hand", Class_center.sql_internal2name(60))
            ' The balance in words, as the account statement shows it: whole units, thousands kept.
            Class_center.AddRecordAcctrans(3, "GJ3", "GJ", 0, "", #1/17/2024#, 1, 60, "Cash on Hand", "1010", 1000D, 0D, "in", "", "", False, "", "", True)
            ' The balance is 70.25 + 1000 = 1070.25; ConvertNum drops the .25 and spells 1070.
            Assert.Equal("One Thousand And Seventy", Class_center.ConvertNum(Class_center.account_balance(60)))
        End Sub

        <Fact>
        Public Sub Lookups_compare_text_ignoring_case_and_read_nothing_for_a_missing_row()
            NewCompany()
            Assert.True(Class_center.sql_exists_data_in_table("accounts", "type", "x")) ' stored as 'X'
            Assert.True(Class_center.sql_exists_data_in_table("accounts", "name", "CASH ON HAND"))
            Assert.False(Class_center.sql_exists_data_in_table("accounts", "name", "no such account"))
            ' Internal number 999 has no account, so the lookup returns Nothing instead of
            ' throwing.
            Assert.Null(Class_center.sql_internal2code(999))
        End Sub

        <Fact>
        Public Sub Company_file_opens_by_a_windows_path_and_a_missing_file_fails_without_being_made()
            Dim f As String = NewCompany()
            ' The same file must still open when its separators are backslashes.
            Class_center.companydatafile = f.Replace("/", "\")
            Assert.Equal("Cash on Hand", Class_center.sql_internal2name(60))
            Dim missing As String = f & ".missing"
            Class_center.companydatafile = missing
            ' Opening a path that does not exist throws, and the next check shows that no empty
            ' file was left behind.
            Assert.ThrowsAny(Of Exception)(Function() Class_center.company_title_2())
            Assert.False(IO.File.Exists(missing))
        End Sub

        <Fact>
        Public Sub Cash_account_list_fills_from_the_company_file()
            Dim f As String = NewCompany()
            Dim adapter As New DataSet_onlyCashaccountsTableAdapters.accountsTableAdapter()
            ' The adapter's connection is pointed at the company file through a plain Data Source
            ' string.
            adapter.Connection.ConnectionString = "Data Source = " & f
            Dim ds As New DataSet_onlyCashaccounts()
            ' The seeded chart holds exactly two cash accounts, counted by Fill's return value.
            Assert.Equal(2, adapter.Fill(ds.accounts))
            Assert.Equal({"Cash on Hand", "Petty Cash"}, ds.accounts.Select(Function(r) r.NAME).OrderBy(Function(n) n).ToArray())
        End Sub

        <Fact>
        Public Sub Base_list_file_is_made_once()
            Dim baseiti As String = IO.Path.Combine(Application.StartupPath, "base.iti")
            ' base.iti lives next to the program and may be left from an earlier run; made records
            ' whether this test creates it, and so whether it must delete it.
            Dim made As Boolean = Not IO.File.Exists(baseiti)
            Try
                If made Then
                    ' createfile is called only when the file is absent, so that the first call is
                    ' expected to succeed.
                    Call New startup().createfile()
                    Assert.True(IO.File.Exists(baseiti))
                End If
                ' CreateDatabase refuses a file that exists.
                Assert.ThrowsAny(Of Exception)(Sub() Call New startup().createfile())
            Finally
                If made Then
                    ' The base.iti* pattern also removes any side files kept next to it.
                    For Each p In IO.Directory.GetFiles(Application.StartupPath, "base.iti*")
                        IO.File.Delete(p)
                    Next
                End If
            End Try
        End Sub

    End Class

End Namespace
