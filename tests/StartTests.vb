Imports Xunit
Imports talvovio

Namespace Tests

    Public Class StartTests

        ' Form_Start's first-start calls in its order, without its dialogs: default settings written and
        ' read back, server reached, base catalog and books table created, then Form_CreateBook's
        ' createBook + addTables for the first company. Returns the new book's catalog name.
        Private Shared Function FirstStart(Optional ByVal withBook As Boolean = True) As String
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
            If Not withBook Then Return Nothing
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

        ' Plays the user while act runs and until every step has run. The window shown last is on top: a
        ' message box there is answered Yes/OK (its text kept), as is a print dialog; another runs the next
        ' step when the step names its type. Each window is acted on once, after it has been on top a moment
        ' (as a user's click comes: Mono closes a dialog in steps, and one shown again at once never
        ' appeared), with the click posted to it, not made inside the timer's tick. After 60 s the window on
        ' top is closed, one by one, and the test fails: a modal window's loop ends only when its window
        ' closes (disposed, Mono's loop waits on for ever). Mono's own windows closed by then (message boxes,
        ' dialogs) are disposed here (left to the finalizer, these owned forms can fail at unload); the
        ' programs' own stay as the programs keep them. Returns the message boxes' texts.
        Friend Shared Function Playing(ByVal act As Action, ByVal ParamArray steps() As KeyValuePair(Of String, Action(Of Form))) As List(Of String)
            Dim msgs As New List(Of String), shown As New List(Of Form), answered As New HashSet(Of Form), seen As New HashSet(Of Form), top As Form = Nothing, since As Date
            Dim todo As New Queue(Of KeyValuePair(Of String, Action(Of Form)))(steps), left As Integer = steps.Length
            Dim until As Date = Now.AddSeconds(60), closed As New List(Of String)
            Using t As New Timer With {.Interval = 50}
                AddHandler t.Tick, Sub()
                                       shown.RemoveAll(Function(f) f.IsDisposed OrElse Not f.Visible)
                                       shown.AddRange(Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible AndAlso Not shown.Contains(f)).ToList())
                                       seen.UnionWith(shown)
                                       If shown.LastOrDefault() IsNot top Then since = Now
                                       top = shown.LastOrDefault()
                                       If top Is Nothing OrElse Now < since.AddMilliseconds(300) Then Return
                                       Dim w As Form = top, b As Button = w.Controls.OfType(Of Button)().FirstOrDefault(Function(x) x.Text = "Yes" OrElse x.Text = "OK")
                                       If Now > until Then
                                           closed.Add(w.GetType().Name)
                                           since = Now
                                           If w.Modal Then w.BeginInvoke(New Action(AddressOf w.Close)) Else w.Dispose()
                                       ElseIf b IsNot Nothing AndAlso {"MessageBoxForm", "DialogForm"}.Contains(w.GetType().Name) AndAlso answered.Add(w) Then
                                           Dim text = w.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                           If text IsNot Nothing Then msgs.Add(text.GetValue(w))
                                           w.BeginInvoke(New Action(AddressOf b.PerformClick))
                                       ElseIf todo.Count > 0 AndAlso todo.Peek().Key = w.GetType().Name AndAlso answered.Add(w) Then
                                           Dim s As Action(Of Form) = todo.Dequeue().Value
                                           w.BeginInvoke(Sub()
                                                             s(w)
                                                             answered.Remove(w) ' the next step may act on it again
                                                             left -= 1
                                                         End Sub)
                                       End If
                                   End Sub
                t.Start()
                act()
                Do While left > 0 AndAlso Now < until
                    Application.DoEvents()
                    Threading.Thread.Sleep(10)
                Loop
                t.Stop()
            End Using
            For Each f As Form In seen.Where(Function(x) Not x.Visible AndAlso x.GetType().Assembly Is GetType(Form).Assembly)
                f.Dispose()
            Next
            Assert.True(left = 0 AndAlso closed.Count = 0, "after 60 s, closed: " & String.Join(", ", closed) & "; steps left: " & String.Join(", ", todo.Select(Function(x) x.Key)) & "; messages: " & String.Join(" | ", msgs))
            Return msgs
        End Function

        ' A step of Playing: act on the window of type T once it is on top.
        Friend Shared Function Sees(Of T As Form)(ByVal act As Action(Of T)) As KeyValuePair(Of String, Action(Of Form))
            Return New KeyValuePair(Of String, Action(Of Form))(GetType(T).Name, Sub(f) act(DirectCast(f, T)))
        End Function

        ' A step of Playing: path typed into a file dialog (Mono's own form) as a user does, and Open or Save pressed.
        Friend Shared Function Chooses(ByVal path As String) As KeyValuePair(Of String, Action(Of Form))
            Dim field = Function(o As Object, t As Type, n As String) t.GetField(n, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(o)
            Return New KeyValuePair(Of String, Action(Of Form))("DialogForm", Sub(f)
                                                                                 Dim d As Object = field(f, f.GetType(), "owner")
                                                                                 field(d, GetType(FileDialog), "fileNameComboBox").Text = path
                                                                                 field(d, GetType(FileDialog), "openSaveButton").PerformClick()
                                                                             End Sub)
        End Function

        ' A user's click on a label or picture (they have no PerformClick).
        Friend Shared Sub Click(ByVal c As Control)
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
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

        ' A start after the first one ended before a company was made (the books catalog is there, no
        ' company): Form_CreateBook makes one and the main window opens on it.
        <Fact>
        Public Sub Start_without_a_company_creates_one_and_opens_the_main_window()
            FirstStart(withBook:=False)
            Dim book As String = Nothing
            Playing(Sub() Call New Form_Start().Show(),
                Sees(Of Form_CreateBook)(Sub(f)
                                             f.Tx_business.Text = "Started Co"
                                             f.Bt_Create.PerformClick()
                                         End Sub),
                Sees(Of MDIParent1)(Sub(m)
                                        book = m.ToolStripStatusLabel1.Text
                                        m.خروجToolStripMenuItem.PerformClick()
                                    End Sub))
            Assert.Equal("Database:  Started Co", book)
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

        <Fact>
        Public Sub Logout_logs_in_the_next_user_and_Exit_closes_the_program()
            FirstStart()
            Class_users.AddUser(7, "secret", "Manager", "", 1, True)
            Class_users.AddUser(8, "pw8", "Clerk", "", 1, False)
            Dim users As New List(Of String)
            Dim start As New Form_Start()
            Dim msgs = Playing(Sub() start.Show(),
                Sees(Of Form_login)(Sub(f) LogIn(f, "7", "secret")),
                Sees(Of MDIParent1)(Sub(m)
                                        users.Add(m.userID_ToolStripStatusLabel.Text)
                                        Click(m.PictureBox3)
                                    End Sub),
                Sees(Of Form_login)(Sub(f) LogIn(f, "8", "pw8")),
                Sees(Of MDIParent1)(Sub(m)
                                        users.Add(m.userID_ToolStripStatusLabel.Text)
                                        m.خروجToolStripMenuItem.PerformClick()
                                    End Sub))
            Assert.Equal({"Are you sure to logout?"}, msgs)
            Assert.Equal({"User: Manager (Admin)", "User: Clerk (Not Admin!)"}, users)
            Assert.False(Application.OpenForms.Cast(Of Form)().Any(Function(f) f.Visible))
        End Sub

        Private Shared Sub LogIn(ByVal f As Form_login, ByVal id As String, ByVal pass As String)
            f.UsernameTextBox.Text = id
            f.PasswordTextBox.Text = pass
            f.OK.PerformClick()
        End Sub

        <Fact>
        Public Sub This_Version_shows_the_programs_own_version()
            TestSupport.CloseForms()
            Dim version As String = Nothing
            Playing(Sub() Call New MDIParent1().ThisVersionToolStripMenuItem.PerformClick(),
                    Sees(Of SplashScreen1)(Sub(s)
                                               version = s.ApplicationTitle.Text & " " & s.Version.Text
                                               s.Button_OK.PerformClick()
                                           End Sub))
            Assert.Equal("talvovio Version " & GetType(SplashScreen1).Assembly.GetName().Version.ToString(), version)
        End Sub

    End Class

End Namespace
