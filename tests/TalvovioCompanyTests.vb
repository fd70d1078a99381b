Imports Xunit
Imports talvovio

Namespace Tests

    ' The company, user, currency and registration jobs of the main window, through the forms'
    ' handlers and Class_center, on a book made by Class_center.
    Public Class TalvovioCompanyTests

        Private Shared Sub NewBook()
            TestSupport.NewBook("Company Co")
        End Sub

        <Fact>
        Public Sub New_company_from_Form_CreateBook_becomes_the_active_book()
            NewBook()
            Dim f As New Form_CreateBook()
            f.Show()
            ' The fresh company list holds book 1, so the next code is 2 and the database name is
            ' built from it.
            Assert.Equal("2", f.Tx_DbCode.Text)
            Assert.Equal("iti_bk_2", f.Tx_dbname.Text)
            f.Tx_business.Text = "Second Co"
            ' Create asks questions, which Answering answers.
            TestSupport.Answering(Sub() f.Bt_Create.PerformClick())
            ' The check box shows that creation succeeded.
            Assert.True(f.CheckBox_created.Checked)
            ' The new book becomes the active one.
            Assert.Equal("iti_bk_2", Class_center.ActiveDataBase())
            Assert.Equal("Second Co", Class_center.ActiveDataBaseName())
            Assert.Equal("USD", Class_center.BaseCurrencySymbol())
            ' An Other Expenses group has an id of its own, not one of the Expenses groups' ids.
            Assert.Equal(7, Class_center.IDtoparent(Class_center.NameToIDAccounts("Payroll Tax EXP")))
        End Sub

        <Fact>
        Public Sub Missing_book_at_start_then_companies_are_switched_and_renamed_through_Form_selectBook()
            NewBook()
            For Each b In {"Second Co", "Gone Co"}
                ' Each book takes the next id and name, giving books 2 and 3.
                Assert.True(Class_center.createBook(Class_center.LastIDforBooks(), Class_center.LastNameforBooks(), b, "", "", "", "", "", ""))
                ' addTables fills the book that createBook has just made.
                Assert.True(Class_center.addTables())
            Next
            ' Deleting the third book's data file leaves it missing at start.
            IO.File.Delete(IO.Path.Combine(Application.UserAppDataPath, "iti_bk_3.mdf"))
            Dim books As New List(Of String)
            Dim start As New Form_Start()
            ' Playing runs the start and hands each form that appears to the next step in order.
            ' It returns the messages shown along the way.
            Dim msgs = StartTests.Playing(Sub() start.Show(),
                StartTests.Sees(Of Form_selectBook)(Sub(f) f.Bt_select.PerformClick()),
                StartTests.Sees(Of MDIParent1)(Sub(m)
                                                   books.Add(m.ToolStripStatusLabel1.Text)
                                                   ' The menu click brings the selection form back.
                                                   m.SelectOtherCompanyToolStripMenuItem.PerformClick()
                                               End Sub),
                StartTests.Sees(Of Form_selectBook)(Sub(f)
                                                        ' Row 1, column 1 picks the second company.
                                                        f.DataGridView1.CurrentCell = f.DataGridView1(1, 1)
                                                        f.Bt_select.PerformClick()
                                                    End Sub),
                StartTests.Sees(Of MDIParent1)(Sub(m)
                                                   books.Add(m.ToolStripStatusLabel1.Text)
                                                   ' This menu click also leads to the selection form,
                                                   ' as the next step expects.
                                                   m.لیستدورههایحسابداریToolStripMenuItem.PerformClick()
                                               End Sub),
                StartTests.Sees(Of Form_selectBook)(Sub(f)
                                                        f.DataGridView1.CurrentCell = f.DataGridView1(1, 1)
                                                        ' Renames the second row's company title and saves
                                                        ' it before closing.
                                                        f.Tx_title.Text = "Renamed Co"
                                                        f.Bt_save.PerformClick()
                                                        f.Bt_close.PerformClick()
                                                    End Sub),
                StartTests.Sees(Of MDIParent1)(Sub(m)
                                                   books.Add(m.ToolStripStatusLabel1.Text)
                                                   ' The last step of the sequence.
                                                   m.خروجToolStripMenuItem.PerformClick()
                                               End Sub))
            ' The only message is for the missing third book.
            Assert.Equal({"Selected Database:iti_bk_3 is not available"}, msgs)
            ' The status label gives each visit's company, showing the switch and then the rename.
            Assert.Equal({"Database:  Company Co", "Database:  Second Co", "Database:  Renamed Co"}, books)
            ' The rename changes the title only; book 2 stays active.
            Assert.Equal("iti_bk_2", Class_center.ActiveDataBase())
            ' The missing book made active anyway: a read of it fails at once instead of retrying for ever.
            Class_center.ActiveBook(3)
            Dim failed As Exception = Nothing
            ' The read runs on its own thread so that a hang cannot block the test; as a
            ' background thread it also cannot keep the process alive.
            Dim reader As New Threading.Thread(Sub()
                                                   Try
                                                       Class_center.Currency_Rate("USD")
                                                   Catch ex As Exception
                                                       failed = ex
                                                   End Try
                                               End Sub) With {.IsBackground = True}
            reader.Start()
            ' The read must end within 10 s, and it must end with an exception.
            Assert.True(reader.Join(10000) AndAlso failed IsNot Nothing)
        End Sub

        <Fact>
        Public Sub Recovered_data_file_is_attached_and_becomes_the_active_book()
            NewBook()
            ' The data file sits in UserAppDataPath, named after the database.
            Dim file As String = IO.Path.Combine(Application.UserAppDataPath, Class_center.ActiveDataBase() & ".mdf")
            ' User 4 is stored in that book's file.
            Class_users.AddUser(4, "pw", "Old Clerk", "", 1, False)
            ' Another installation with its own company list recovers that file, as Form_attach does.
            NewBook()
            ' The log file name is derived from the data file name, for example x.mdf becomes
            ' x_log.ldf.
            TestSupport.Answering(Sub() Assert.True(Class_center.attachDB("Recovered", "oldbook", file, file.Replace(".mdf", "_log.ldf"))))
            Assert.Equal("oldbook", Class_center.ActiveDataBase())
            Assert.Equal("Recovered", Class_center.ActiveDataBaseName())
            ' The user stored before the attach is found, so the attached file's data is in use.
            Assert.Equal("Old Clerk", Class_users.checkusers(4, "pw"))
        End Sub

        <Fact>
        Public Sub User_is_added_with_the_branch_chosen_on_Form_users()
            NewBook()
            Dim branches As New DataSet_usersTableAdapters.branchTableAdapter()
            branches.Connection.ConnectionString = Class_center.ActiveDBConnection()
            ' Branch 3 is inserted through the adapter.
            branches.Insert(3, "Herat", "", False, "Herat", "", "", "", "", "", "", "", "", "", "", Nothing)
            Dim f As New Form_users()
            f.Show()
            ' The form offers branch 3.
            Assert.Equal("3", f.ComboBox1.Text)
            f.TextBox_userID.Text = "8"
            ' Emptied and typed again, the ID reads as typed: the digit replaces the 0 put into the empty box.
            f.TextBox_userID.Text = ""
            f.TextBox_userID.SelectedText = "8"
            f.TextBox_UserName.Text = "Clerk Eight"
            f.TextBox_pass1.Text = "pw8"
            f.TextBox_pass2.Text = "pw8"
            ' The save confirmation is answered.
            TestSupport.Answering(Sub() f.Button1.PerformClick())
            Dim users As New DataSet_usersTableAdapters.usersTableAdapter()
            users.Connection.ConnectionString = Class_center.ActiveDBConnection()
            ' Single also proves that exactly one user row exists.
            Dim row = users.GetDataByUsers().Single()
            Assert.Equal(8, row.id)
            Assert.Equal(3, row.branchID)
            ' No admin flag was chosen on the form.
            Assert.False(row.admin)
            ' The saved password logs the user in, returning the user's name.
            Assert.Equal("Clerk Eight", Class_users.checkusers(8, "pw8"))
        End Sub

        <Fact>
        Public Sub Home_currency_is_switched_to_one_base()
            NewBook()
            ' 100 EUR at the seeded rate 0.86 against the USD base.
            Assert.Equal(86D, Class_center.Rate_to_Base("EUR", 100D))
            ' Switches the base currency to EUR.
            Assert.True(Class_center.SetBaseCurrency("EUR"))
            Assert.Equal("EUR", Class_center.BaseCurrencySymbol())
            Dim ds As New DataSet_currency()
            Dim currency As New DataSet_currencyTableAdapters.currencyTableAdapter()
            currency.Connection.ConnectionString = Class_center.ActiveDBConnection()
            currency.Fill(ds.currency)
            ' Exactly one currency is marked as base afterwards, so USD lost its flag.
            Assert.Equal({"EUR"}, ds.currency.Where(Function(r) r.isbase).Select(Function(r) r.symbol).ToArray())
        End Sub

        <Fact>
        Public Sub Currency_added_by_hand_and_edited_rates_are_saved()
            NewBook()
            Dim f As New Form_read_online()
            f.Show()
            f.Tx_new_symbol.Text = "GBP"
            f.Tx_new_name.Text = "Pound"
            f.Tx_new_rate1.Text = "0.79"
            ' Adds GBP from the three new-currency boxes.
            TestSupport.Answering(Sub() f.Button4.PerformClick())
            ' The three seeded rows plus GBP.
            Assert.Equal(4, f.DataGridView2.Rows.Count)
            ' The rate typed into the grid is saved with the rest; the base stays the base.
            f.DataGridView2.Rows(2).Cells(f._column_Rate.Name).Value = 3.7D
            ' Save writes the grid's rates, including the edited cell.
            TestSupport.Answering(Sub() f.Bt_save.PerformClick())
            Assert.Equal(3.7D, Class_center.Currency_Rate("AED"))
            Assert.Equal(0.79D, Class_center.Currency_Rate("GBP"))
            Assert.Equal("USD", Class_center.BaseCurrencySymbol())
            ' Saving adds no rows.
            Assert.Equal(4, f.DataSet_currency.currency.Count)
            Assert.Equal("---", f.DataSet_currency.currency.First(Function(r) r.symbol = "EUR").SymbolName)
            ' A fractional rate written by id (AED is row 2 of the saved list) is kept as it is.
            Assert.True(Class_center.UpdateCurrencyRates(2, "AED", 3.75D, 0, Today))
            Assert.Equal(3.75D, Class_center.Currency_Rate("AED"))
        End Sub

        <Fact>
        Public Sub Registration_file_is_written_encrypted_and_the_copy_stays_unregistered()
            ' The registration file goes into a fresh folder.
            Dim path As String = IO.Path.Combine(TestSupport.NewSqlRoot(), "garvitec_register.txt")
            Dim f As New Form_buy()
            f.Show()
            f.tx_name.Text = "Ann Buyer"
            f.tx_email.Text = "ann@buyer.example"
            f.tx_emailPaypal.Text = "pay@buyer.example"
            f.tx_country.Text = "Afghanistan"
            f.tx_city.Text = "Herat"
            f.tx_address.Text = "Road 1"
            ' Playing runs the click, and the path is handed to the dialog step.
            StartTests.Playing(Sub() f.Button_register_online.PerformClick(), StartTests.Chooses(path))
            Dim text As String = IO.File.ReadAllText(path)
            ' The name does not appear as plain text.
            Assert.DoesNotContain("Ann", text)
            ' The content is valid, non-empty Base64.
            Assert.NotEmpty(Convert.FromBase64String(text))
            Dim main As New MDIParent1()
            main.check_register()
            ' Writing the file alone leaves the copy unregistered.
            Assert.False(MDIParent1.ispad)
        End Sub

    End Class

End Namespace
