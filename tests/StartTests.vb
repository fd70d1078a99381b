Imports Xunit
Imports talvovio

Namespace Tests

    Public Class StartTests

        ' Form_Start's first-start calls in its order, without its dialogs: default settings written and
        ' read back, server reached, base catalog and books table created, then Form_CreateBook's
        ' createBook + addTables for the first company. Returns the new book's catalog name.
        Private Shared Function FirstStart() As String
            Dim root As String = TestSupport.NewSqlRoot()
            ' The .mdf files go under Application.UserAppDataPath: keep them in the test's folder.
            Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", IO.Path.Combine(root, "config"))
            Environment.SetEnvironmentVariable("XDG_DATA_HOME", IO.Path.Combine(root, "data"))
            Dim xml As New Form_xml()
            xml.Button_default_Click(Nothing, Nothing)
            xml.Bt_Read_Click(Nothing, Nothing)
            Class_center.Basedibi = xml.rTx_database.Text
            Class_center.mmsrv = xml.rTx_server.Text
            Class_center.tahesh = ";Integrated Security=True;"
            Assert.True(Class_center.TESTCONNECTION())
            Assert.True(Class_center.CheckLocalDBInstalled())
            Assert.False(Class_center.CheckDBBooksExists())
            Assert.True(Class_center.createBaseDB())
            Assert.True(Class_center.AddTablesToBase())
            Dim dbname As String = Class_center.LastNameforBooks()
            Assert.True(Class_center.createBook(Class_center.LastIDforBooks(), dbname, "First company", "", "", "", "", "", ""))
            Assert.True(Class_center.addTables())
            Return dbname
        End Function

        ' Runs one statement on the active book through the program's own SqlConnection (the stand-in).
        Private Shared Sub Exec(sql As String)
            Dim conn As Object = Activator.CreateInstance(GetType(Class_center).Assembly.GetType("System.Data.SqlClient.SqlConnection"))
            conn.ConnectionString = Class_center.ActiveDBConnection()
            conn.Open()
            Dim cmd As Object = conn.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
            conn.Close()
        End Sub

        <Fact>
        Public Sub First_start_creates_settings_base_and_active_book()
            Dim dbname As String = FirstStart()
            ' settings.xml holds the defaults encrypted; Form_xml reads them back in clear.
            Assert.NotEqual("iti_books", Class_xml.read_dbbase())
            Assert.Equal("iti_books", Class_center.Basedibi)
            Assert.Equal("(localdb)\talvoviodata", Class_center.mmsrv)
            Assert.True(Class_center.CheckDBBooksExists())
            Assert.Equal(dbname, Class_center.ActiveDataBase())
            Assert.Equal("First company", Class_center.ActiveDataBaseName())
            Assert.True(Class_center.CheckDB_Exists(dbname))
            Assert.False(Class_users.HasUsers())
        End Sub

        <Fact>
        Public Sub Login_accepts_the_right_password_and_refuses_a_wrong_one()
            FirstStart()
            Class_users.AddUser(7, "secret", "Manager", "", 1, True)
            Assert.True(Class_users.HasUsers())

            Dim login As New Form_login()
            login.Show()
            login.UsernameTextBox.Text = "7"
            login.PasswordTextBox.Text = "wrong"
            login.OK.PerformClick()
            Assert.False(login.CheckBox1.Checked)

            login = New Form_login()
            login.Show()
            login.UsernameTextBox.Text = "7"
            login.PasswordTextBox.Text = "secret"
            login.OK.PerformClick()
            Assert.True(login.CheckBox1.Checked)
            Assert.Equal(7, Class_users.Talvovio_userid)
            Assert.Equal("Manager", Class_users.Talvovio_userName)
        End Sub

        <Fact>
        Public Sub Update_tables_leaves_a_current_book_and_brings_an_old_one_up()
            FirstStart()
            Assert.False(Class_center.Update_tables())

            ' A book from an older version: no Gold_tests table (the older script cut it to ld_tests),
            ' users without admin.
            Exec("DROP TABLE Gold_tests")
            Exec("ALTER TABLE users DROP COLUMN admin")
            Assert.True(Class_center.Update_tables())
            Assert.False(Class_center.Update_tables())
            Assert.Equal(1, Class_center.LastTestNoforTestInvoice())
            Class_users.AddUser(3, "pw", "Clerk", "", 1, True)
            Assert.True(Class_users.checkAdminofUser(3))
        End Sub

    End Class

End Namespace
