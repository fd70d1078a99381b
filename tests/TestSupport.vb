Namespace Tests

    Public Module TestSupport

        ' A fresh folder for the SqlClient stand-in's master registry and catalogs (SQLSTUB_ROOT).
        Public Function NewSqlRoot() As String
            CloseForms()
            Dim root As String = IO.Path.Combine(IO.Path.GetTempPath(), "sqlstub-" & Guid.NewGuid().ToString("N"))
            IO.Directory.CreateDirectory(root)
            Environment.SetEnvironmentVariable("SQLSTUB_ROOT", root)
            Return root
        End Function

        ' A new company the way Form_Start / Form_CreateBook make it: base catalog, books table, book, tables.
        Public Sub NewBook(ByVal title As String)
            Dim root As String = NewSqlRoot()
            ' The .mdf files go under Application.UserAppDataPath: keep them in the test's folder.
            Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", IO.Path.Combine(root, "config"))
            Environment.SetEnvironmentVariable("XDG_DATA_HOME", IO.Path.Combine(root, "data"))
            talvovio.Class_center.Basedibi = "iti_books"
            talvovio.Class_center.mmsrv = "(localdb)\talvoviodata"
            talvovio.Class_center.tahesh = ";Integrated Security=True;"
            Xunit.Assert.True(talvovio.Class_center.createBaseDB())
            Xunit.Assert.True(talvovio.Class_center.AddTablesToBase())
            Xunit.Assert.True(talvovio.Class_center.createBook(1, talvovio.Class_center.LastNameforBooks(), title, "", "", "", "", "", ""))
            Xunit.Assert.True(talvovio.Class_center.addTables())
        End Sub

        ' A test starts without the forms an earlier test left open (their queued events, such as the
        ' programs' SendKeys, are delivered to them first, not to the next test's message boxes).
        Public Sub CloseForms()
            Application.DoEvents()
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                f.Dispose()
            Next
        End Sub

        ' Runs act while each message box (and print dialog) it opens is answered as a user would: a click on Yes (or OK).
        Public Sub Answering(ByVal act As Action)
            StartTests.Playing(act)
        End Sub

    End Module

End Namespace
