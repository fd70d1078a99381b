Namespace Tests

    Public Module TestSupport

        ' A fresh folder for the SqlClient stand-in's master registry and catalogs (SQLSTUB_ROOT).
        Public Function NewSqlRoot() As String
            Dim root As String = IO.Path.Combine(IO.Path.GetTempPath(), "sqlstub-" & Guid.NewGuid().ToString("N"))
            IO.Directory.CreateDirectory(root)
            Environment.SetEnvironmentVariable("SQLSTUB_ROOT", root)
            Return root
        End Function

    End Module

End Namespace
