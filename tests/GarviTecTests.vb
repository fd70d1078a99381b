Imports Xunit

Namespace Tests

    ' garviTec: the company picker (Welcome), the company's info and logo, About/Register, upidfinder and lng.
    Public Class GarviTecTests

        ' A company file made as Create_company makes it: empty database file, Create_tables 1 to 100, then the default chart.
        Private Shared Function NewCompany() As String
            Dim f As String = IO.Path.Combine(IO.Path.GetTempPath(), "garvi-" & Guid.NewGuid().ToString("N") & ".iti_data")
            IO.File.WriteAllBytes(f, New Byte() {}) ' what SqlCeEngine.CreateDatabase leaves
            ' Create_tables is called once for each index from 1 through 100, in rising order, on
            ' the same empty file before any record is added.
            For i = 1 To 100
                garviTec.Class_center.Create_tables(f, i)
            Next
            ' addrecords takes no path, so companydatafile is set to the new file first; it still
            ' names this file after return, which is how the tests' later sql_ calls reach it
            ' without passing a path.
            garviTec.Class_center.companydatafile = f
            garviTec.initialrecords.addrecords()
            ' The path is returned for tests that reopen the company; callers that drop it still
            ' work on the file through companydatafile.
            Return f
        End Function

        <Fact>
        Public Sub Welcome_registers_opens_and_switches_companies_with_one_active()
            ' base.iti lives beside the program (here the test runner), as startup and Class_center keep it.
            Dim baseiti As String = IO.Path.Combine(Application.StartupPath, "base.iti")
            ' made is True only when base.iti was absent at the start, so the Finally block
            ' deletes only what this test created and never an existing base.iti.
            Dim made As Boolean = Not IO.File.Exists(baseiti)
            Try
                If made Then Call New garviTec.startup().createfile()
                Dim f As String = NewCompany()
                ' companydatafile still names f here, so only f's company table gets this row; g
                ' is made afterwards and has none.
                garviTec.Class_center.sql_cmd_datafile("INSERT INTO company (name1) VALUES ('First Co')")
                Dim g As String = NewCompany()
                ' listcompanies is called before each opencompany and again at the end, so the
                ' rows read from BaseDataSet1 reflect the last company opened.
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
                ' Only the rows for f and g are checked, because a base.iti that existed
                ' beforehand may list companies from other runs.
                Dim mine = w.BaseDataSet1.companies.Where(Function(r) r.datafile = f OrElse r.datafile = g).ToList()
                Assert.Equal(2, mine.Count)
                Assert.Equal("First Co", mine.Single(Function(r) r.datafile = f).title)
                ' Single over ACTIVE fails if more than one listed company is active, so this
                ' checks both that exactly one is active and that it is the company opened last.
                Assert.Equal(f, w.BaseDataSet1.companies.Single(Function(r) r.ACTIVE).datafile)
                Assert.Equal(f, garviTec.Class_center.companydatafile)
            Finally
                If made Then
                    ' The wildcard removes base.iti and any file in the startup folder whose name
                    ' begins with it.
                    For Each p In IO.Directory.GetFiles(Application.StartupPath, "base.iti*")
                        IO.File.Delete(p)
                    Next
                End If
            End Try
        End Sub

        <Fact>
        Public Sub Company_info_and_logo_are_edited_from_the_menu_and_shown_on_the_main_window()
            TestSupport.CloseForms()
            NewCompany()
            ' This row supplies the name and address the company form must load, checked as loaded
            ' below.
            garviTec.Class_center.sql_cmd_datafile("INSERT INTO company (name1, address1) VALUES ('First Co', 'Road 1')")
            Dim logo As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".png")
            ' The width of 600 is the number the main window's scaling check starts from; the
            ' height is not asserted.
            Using b As New Bitmap(600, 300)
                b.Save(logo)
            End Using
            Dim main As New garviTec.MDIParent1()
            Dim loaded As String() = Nothing, path As String = Nothing
            Dim notImage As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".txt")
            IO.File.WriteAllText(notImage, "not an image")
            ' The steps follow the order the dialogs appear: the company form, the logo file
            ' choice, the form again, the text file choice, then the form once more to read the
            ' path and press Save.
            Dim msgs = StartTests.Playing(Sub() main.EditCompanyToolStripMenuItem.PerformClick(),
                StartTests.Sees(Of garviTec.company)(Sub(c)
                                                         loaded = {c.Tx_name.Text, c.Tx_Address.Text}
                                                         c.Tx_name.Text = "Garvi Trading"
                                                         c.Button_selectphoto.PerformClick()
                                                     End Sub),
                StartTests.Chooses(logo),
                StartTests.Sees(Of garviTec.company)(Sub(c) c.Button_selectphoto.PerformClick()),
                StartTests.Chooses(notImage), ' a text file: its error is shown, the logo and its path stay
                StartTests.Sees(Of garviTec.company)(Sub(c)
                                                         path = c.Tx_logopath.Text
                                                         c.Save.PerformClick()
                                                     End Sub))
            Assert.Equal({"First Co", "Road 1"}, loaded)
            ' The rejected text file leaves the path at the PNG chosen first.
            Assert.Equal(logo, path)
            ' Two messages come back: the error shown for the text file and then the Save
            ' confirmation.
            Assert.Equal(2, msgs.Count)
            Assert.Equal("The Changes has been saved", msgs(1))
            main.loadlogo() ' as the main window's Paint does
            Dim mainLogo As PictureBox = main.Controls.Find("PictureBox_logo", True).Single()
            ' Garvi Trading is the name typed before Save, so the label shows the saved name
            ' rather than the inserted First Co.
            Assert.Equal("* Open Company: Garvi Trading", main.Label_company.Text)
            Assert.Equal(300, mainLogo.BackgroundImage.Width) ' 600 px scaled by 600 / 250, rounded to 2
            ' The logo and the company label open the same form.
            StartTests.Playing(Sub()
                                   ' Both clicks run in one action, so two company forms are
                                   ' expected in turn, each closed as soon as it appears.
                                   StartTests.Click(mainLogo)
                                   StartTests.Click(main.Label_company)
                               End Sub,
                StartTests.Sees(Of garviTec.company)(Sub(c) c.Close()),
                StartTests.Sees(Of garviTec.company)(Sub(c) c.Close()))
        End Sub

        <Fact>
        Public Sub Help_About_shows_the_version_and_Register_says_the_copy_is_free()
            TestSupport.CloseForms()
            Dim main As New garviTec.MDIParent1()
            Dim version As String = Nothing
            ' About is closed with its OK button; Register opens no form and only shows a message,
            ' which is the single entry expected in msgs.
            Dim msgs = StartTests.Playing(Sub()
                                              main.AboutToolStripMenuItem.PerformClick()
                                              main.RegisterToolStripMenuItem1.PerformClick()
                                          End Sub,
                StartTests.Sees(Of garviTec.About)(Sub(a)
                                                       version = a.Label_version.Text
                                                       a.Button_ok.PerformClick()
                                                   End Sub))
            Assert.Equal({"This version of garviTec accounting is free"}, msgs)
            ' The label is expected to show "Version: " followed by the assembly's informational
            ' version.
            Assert.Equal("Version: " & Reflection.CustomAttributeExtensions.GetCustomAttribute(Of Reflection.AssemblyInformationalVersionAttribute)(GetType(garviTec.About).Assembly).InformationalVersion, version)
        End Sub

        <Fact>
        Public Sub Upidfinder_gives_the_root_of_a_level_two_account()
            NewCompany()
            ' With level 2 the result is the account two parents up, and it is compared as a
            ' Decimal.
            Assert.Equal(1D, garviTec.Class_levels.upidfinder(60, 2))  ' Cash on Hand -> Cash -> Assets
            Assert.Equal(1D, garviTec.Class_levels.upidfinder(80, 2))  ' Bank account # 1 -> Checking Account -> Assets
            Assert.Equal(12D, garviTec.Class_levels.upidfinder(78, 2)) ' Supplier # 1 -> Accounts Payable -> Liability
            Assert.Equal(41D, garviTec.Class_levels.upidfinder(83, 2)) ' Payroll Tax Expense -> Tax Expense -> Expenses
        End Sub

        <Fact>
        Public Sub Lng_gives_the_programs_Farsi_caption_and_falls_back_to_the_text()
            ' With 1 the text comes back as given; with 2 the Farsi caption is returned, and text
            ' with no caption comes back unchanged.
            Assert.Equal("Debit", garviTec.Class_lg.lng("Debit", 1))
            Assert.Equal("بدهکار", garviTec.Class_lg.lng("Debit", 2))
            Assert.Equal("توضیحات", garviTec.Class_lg.lng("DETAILS", 2))
            Assert.Equal("Balance in Words:", garviTec.Class_lg.lng("Balance in Words:", 2))
        End Sub

    End Class

End Namespace
