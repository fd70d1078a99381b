Imports Xunit
Imports talvovio

Namespace Tests

    ''' <summary>talvovio's data code (Class_center) over the SqlClient stand-in, on a temporary SQL root.</summary>
    Public Class SqlClientTests
        Implements IDisposable

        ''' <summary>
        ''' Catalog names made by this test instance; Dispose deletes their files, so every name
        ''' created must be added here.
        ''' </summary>
        Private ReadOnly made As New List(Of String)

        ''' <summary>The base catalog and one book, made as Form_Start and Form_CreateBook make them.</summary>
        Private Function NewBook() As String
            TestSupport.NewSqlRoot()
            ' The server, connection suffix and base catalog name are shared Class_center fields
            ' that the calls below build their connections from.
            Class_center.mmsrv = "(localdb)\talvoviodata"
            Class_center.tahesh = ";Integrated Security=True;"
            ' A GUID-based name keeps each test's base catalog apart from the others.
            Class_center.Basedibi = "tbase_" & Guid.NewGuid().ToString("N")
            made.Add(Class_center.Basedibi)
            ' The base catalog and its tables must exist before createBook can register a book in
            ' it.
            Assert.True(Class_center.createBaseDB())
            Assert.True(Class_center.AddTablesToBase())
            Return AddBook("Test Co")
        End Function

        Private Function AddBook(ByVal title As String) As String
            Dim name As String = "tbk_" & Guid.NewGuid().ToString("N")
            made.Add(name)
            ' LastIDforBooks gives the next free book ID; after createBook and addTables the new
            ' book is the active one, as the test below checks.
            Assert.True(Class_center.createBook(Class_center.LastIDforBooks(), name, title, "", "", "", "", "", ""))
            Assert.True(Class_center.addTables())
            Return name
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            For Each name As String In made
                ' Each catalog may leave a data file, a log file and -wal and -shm side files;
                ' IO.File.Delete ignores a name that does not exist, so suffixes never created do
                ' no harm.
                For Each suffix As String In {".mdf", "_log.ldf", ".mdf-wal", ".mdf-shm"}
                    IO.File.Delete(IO.Path.Combine(Application.UserAppDataPath, name & suffix))
                Next
            Next
        End Sub

        <Fact>
        Public Sub Base_catalog_and_books_are_created_listed_and_switched()
            Dim first As String = NewBook()
            Assert.True(Class_center.AnyBooksExist())
            Assert.Equal(first, Class_center.ActiveDataBase())
            Assert.Equal("Test Co", Class_center.ActiveDataBaseName())
            Dim second As String = AddBook("Second Co")
            Assert.Equal(second, Class_center.ActiveDataBase())
            ' Two books exist, IDs 1 and 2, so the next free ID is 3.
            Assert.Equal(3, Class_center.LastIDforBooks())
            ' Switches back to the first book by its ID.
            Class_center.ActiveBook(1)
            Assert.Equal(first, Class_center.ActiveDataBase())
            ' A catalog that was never created does not open, so the next free name is iti_bk_3.
            Assert.True(Class_center.CheckDB_Exists(second))
            Assert.False(Class_center.CheckDB_Exists("iti_bk_3"))
            Assert.Equal("iti_bk_3", Class_center.LastNameforBooks())
        End Sub

        <Fact>
        Public Sub Account_helpers_insert_find_rename_and_delete_ignoring_case()
            NewBook()
            ' The fourth argument, 2, is the level that IDtoacclevel reads back below.
            Assert.True(Class_center.AddAccounts(99000, "Test Account", 6, 2, 6, "", 0))
            ' The name lookup matches whatever the letter case.
            Assert.Equal(99000, Class_center.NameToIDAccounts("test ACCOUNT"))
            Assert.True(Class_center.SaveAccountName(99000, "Renamed"))
            Assert.Equal("Renamed", Class_center.IDtoaccName(99000))
            Assert.Equal(2, Class_center.IDtoacclevel(99000))
            ' "delete accounts where ..." (no FROM) as SQL Server takes it.
            Assert.True(Class_center.DeleteAccountByID(99000))
            ' -1 is what NameToIDAccounts gives when no account has the name, which shows the row
            ' is gone.
            Assert.Equal(-1, Class_center.NameToIDAccounts("Renamed"))
        End Sub

        <Fact>
        Public Sub Currency_rates_read_back_as_decimals_and_update_through_the_parenthesised_table()
            NewBook()
            ' A new book starts with USD as base currency and EUR at 0.86; the rate lookup ignores
            ' case.
            Assert.Equal("USD", Class_center.BaseCurrencySymbol())
            Assert.Equal(0.86D, Class_center.Currency_Rate("eur"))
            ' "Update(currency) SET ..." as the program sends it.
            Assert.True(Class_center.UpdateCurrencyRates(2, "EUR", 2, 0, Today))
            ' The rate reads back as exactly 2, a Decimal with no rounding.
            Assert.Equal(2D, Class_center.Currency_Rate("EUR"))
        End Sub

        <Fact>
        Public Sub Accounts_TableAdapter_fills_its_typed_table_from_the_active_book()
            NewBook()
            Dim adapter As New talvovio.DataSet_accountsTableAdapters.accountsTableAdapter()
            ' The adapter's own connection string is replaced so that it reads the active book.
            adapter.Connection.ConnectionString = Class_center.ActiveDBConnection()
            Dim ds As New talvovio.DataSet_accounts()
            ' Fill returns the number of rows it loaded; only three of the seeded accounts match
            ' this query.
            Assert.Equal(3, adapter.FillByExpenses_Level2andUP(ds.accounts))
            Dim names = ds.accounts.Select(Function(r) r.accname).OrderBy(Function(n) n).ToList()
            ' Sorted so that the check does not depend on the order in which the rows come back.
            Assert.Equal({"Cleaning Expense", "Elevator monthly expense", "Mid-day Meals of Stuffs"}, names)
        End Sub

    End Class

End Namespace
