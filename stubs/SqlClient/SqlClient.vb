' Stand-in for System.Data.SqlClient (SQL Server / LocalDB, which cannot run here). The server name
' in a connection string is only a name: each catalog is a SQLite file, and "master" is a registry
' of catalog names and files kept in a root folder (environment variable SQLSTUB_ROOT, else the
' user's application-data folder). The work is done by the shared plumbing in stubs/Sqlite.
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite
Imports SqlStub

Namespace System.Data.SqlClient

    ''' <summary>master: the catalog names and the SQLite files that hold them.</summary>
    Friend Module SqlServerCatalogs

        Public Function Root() As String
            Dim r As String = Environment.GetEnvironmentVariable("SQLSTUB_ROOT")
            If String.IsNullOrEmpty(r) Then r = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "SqlServerStub")
            IO.Directory.CreateDirectory(r)
            Return r
        End Function

        ''' <summary>The master file, made with its registry table the first time.</summary>
        Public Function MasterFile() As String
            Dim path As String = IO.Path.Combine(Root(), "master.db")
            Using c As New SqliteConnection("Data Source=" & path)
                c.Open()
                Using cmd As SqliteCommand = c.CreateCommand()
                    cmd.CommandText = "CREATE TABLE IF NOT EXISTS sysdatabases (name TEXT COLLATE NOCASE PRIMARY KEY, filename TEXT NOT NULL)"
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            Return path
        End Function

        ''' <summary>The file of a registered catalog, or Nothing.</summary>
        Public Function FileOf(ByVal name As String) As String
            Using c As New SqliteConnection("Data Source=" & MasterFile())
                c.Open()
                Using cmd As SqliteCommand = c.CreateCommand()
                    cmd.CommandText = "SELECT filename FROM sysdatabases WHERE name = @name"
                    cmd.Parameters.Add(New SqliteParameter("@name", name))
                    Return TryCast(cmd.ExecuteScalar(), String)
                End Using
            End Using
        End Function

        Public Sub Register(ByVal name As String, ByVal file As String)
            Using c As New SqliteConnection("Data Source=" & MasterFile())
                c.Open()
                Using cmd As SqliteCommand = c.CreateCommand()
                    cmd.CommandText = "INSERT INTO sysdatabases (name, filename) VALUES (@name, @file)"
                    cmd.Parameters.Add(New SqliteParameter("@name", name))
                    cmd.Parameters.Add(New SqliteParameter("@file", file))
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

        Private Function Unquote(ByVal identifier As String) As String
            Dim s As String = identifier.Trim()
            If s.StartsWith("[") AndAlso s.EndsWith("]") Then Return s.Substring(1, s.Length - 2).Replace("]]", "]")
            Return s
        End Function

        ''' <summary>
        ''' CREATE DATABASE [x] [ON [PRIMARY] (NAME = ..., FILENAME = N'...mdf') [LOG ON (...)]] [COLLATE ...] [FOR ATTACH]:
        ''' creates (or, FOR ATTACH, takes) the data file and registers the name. Nothing for any other statement.
        ''' </summary>
        Public Function CreateDatabase(ByVal sql As String) As Integer?
            Dim m As Match = Regex.Match(sql, "^\s*create\s+database\s+(\[(?:[^\]]|\]\])*\]|[^\s;]+)(.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If Not m.Success Then Return Nothing
            Dim name As String = Unquote(m.Groups(1).Value)
            Dim rest As String = m.Groups(2).Value
            Dim files As New List(Of String)
            For Each f As Match In Regex.Matches(rest, "FILENAME\s*=\s*N?'((?:[^']|'')*)'", RegexOptions.IgnoreCase)
                files.Add(LocalPath(f.Groups(1).Value.Replace("''", "'")))
            Next
            Dim attach As Boolean = Regex.IsMatch(rest, "\bFOR\s+ATTACH\b", RegexOptions.IgnoreCase)
            ' A name that is already registered, a missing FOR ATTACH file and a data file that
            ' already exists each raise InvalidOperationException here, whereas the real SqlClient
            ' reports such server errors as SqlException.
            If FileOf(name) IsNot Nothing Then
                Throw New InvalidOperationException("Database '" & name & "' already exists. Choose a different database name.")
            End If
            Dim dataFile As String = If(files.Count > 0, files(0), IO.Path.Combine(Root(), name & ".mdf"))
            If attach Then
                If Not IO.File.Exists(dataFile) Then
                    Throw New InvalidOperationException("Unable to open the physical file """ & dataFile & """. Operating system error 2: ""2(The system cannot find the file specified.)"".")
                End If
            Else
                For Each f As String In files
                    If IO.File.Exists(f) Then
                        Throw New InvalidOperationException("Cannot create file '" & f & "' because it already exists. Change the file path or the file name, and retry the operation.")
                    End If
                Next
                SqlDialect.CreateFile(dataFile)
                ' The log file SQL Server writes beside the data file.
                For i As Integer = 1 To files.Count - 1
                    ' Each file after the first, such as a LOG ON file, is created here as an
                    ' empty file, while SQL Server writes an actual log into it.
                    IO.File.WriteAllBytes(files(i), New Byte() {})
                Next
            End If
            Register(name, dataFile)
            Return -1
        End Function

    End Module

    Public NotInheritable Class SqlConnection
        Inherits StubConnection

        ''' <summary>
        ''' Only the parameterless constructor exists, while the real SqlConnection also has one
        ''' that takes the connection string.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>Initial Catalog (or Database) of the connection string; master when none is named.</summary>
        Public Overrides ReadOnly Property Database As String
            Get
                Dim d = ParseConnectionString(ConnectionString)
                If d.ContainsKey("initialcatalog") Then Return d("initialcatalog")
                If d.ContainsKey("database") Then Return d("database")
                ' With no catalog named this gives master even before Open, while the real
                ' SqlConnection.Database gives an empty string until the connection is opened.
                Return "master"
            End Get
        End Property

        Protected Overrides Function ResolveFile() As String
            Dim name As String = Database
            If String.Equals(name, "master", StringComparison.OrdinalIgnoreCase) Then Return MasterFile()
            Dim file As String = SqlServerCatalogs.FileOf(name)
            If file Is Nothing OrElse Not IO.File.Exists(file) Then
                ' A failed login is raised as InvalidOperationException here, while the real
                ' SqlClient raises SqlException.
                Throw New InvalidOperationException("Cannot open database """ & name & """ requested by the login. The login failed." & vbCrLf & "Login failed for user '" & Environment.UserName & "'.")
            End If
            Return file
        End Function

        Friend Overrides Function ServerStatement(ByVal sql As String) As Integer?
            Return SqlServerCatalogs.CreateDatabase(sql)
        End Function

        Protected Overrides Function NewTransaction(ByVal inner As SqliteTransaction) As StubTransaction
            Return New SqlTransaction(Me, inner)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCommand() With {.Connection = Me}
        End Function
    End Class

    Public NotInheritable Class SqlCommand
        Inherits StubCommand

        Private ReadOnly _parameters As New SqlParameterCollection()

        ''' <summary>
        ''' There is no (commandText, connection) constructor here, unlike the real SqlCommand,
        ''' which has one.
        ''' </summary>
        Public Sub New()
        End Sub

        Public Shadows Property Connection As SqlConnection
            Get
                Return CType(DbConnection, SqlConnection)
            End Get
            Set(ByVal value As SqlConnection)
                DbConnection = value
            End Set
        End Property

        Public Shadows Property Transaction As SqlTransaction
            Get
                Return CType(DbTransaction, SqlTransaction)
            End Get
            Set(ByVal value As SqlTransaction)
                DbTransaction = value
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As SqlParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Shadows Function ExecuteReader() As SqlDataReader
            Return CType(ExecuteDbDataReader(CommandBehavior.Default), SqlDataReader)
        End Function

        Protected Overrides Function NewReader(ByVal inner As SqliteDataReader, ByVal command As SqliteCommand, ByVal behavior As CommandBehavior) As StubDataReader
            Return New SqlDataReader(inner, command, behavior, Connection)
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlParameter()
        End Function
    End Class

    Public NotInheritable Class SqlDataReader
        Inherits StubDataReader

        Friend Sub New(ByVal inner As SqliteDataReader, ByVal command As SqliteCommand, ByVal behavior As CommandBehavior, ByVal connection As SqlConnection)
            MyBase.New(inner, command, behavior, connection)
        End Sub
    End Class

    Public NotInheritable Class SqlParameter
        Inherits StubParameter

        Public Sub New()
        End Sub

        ''' <summary>The 13-argument form the typed TableAdapters use (the xml schema collection names are not used).</summary>
        Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object, ByVal xmlSchemaCollectionDatabase As String, ByVal xmlSchemaCollectionOwningSchema As String, ByVal xmlSchemaCollectionName As String)
            MyBase.New(parameterName, dbType, size, direction, True, precision, scale, sourceColumn, sourceVersion, value)
            Me.SourceColumnNullMapping = sourceColumnNullMapping
        End Sub
    End Class

    Public NotInheritable Class SqlParameterCollection
        Inherits StubParameterCollection(Of SqlParameter)
    End Class

    Public NotInheritable Class SqlTransaction
        Inherits StubTransaction

        Friend Sub New(ByVal connection As SqlConnection, ByVal inner As SqliteTransaction)
            MyBase.New(connection, inner)
        End Sub
    End Class

    Public NotInheritable Class SqlDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As SqlConnection)
            Me.SelectCommand = New SqlCommand() With {.CommandText = selectCommandText, .Connection = selectConnection}
        End Sub

        Public Shadows Property SelectCommand As SqlCommand
            Get
                Return CType(MyBase.SelectCommand, SqlCommand)
            End Get
            Set(ByVal value As SqlCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As SqlCommand
            Get
                Return CType(MyBase.InsertCommand, SqlCommand)
            End Get
            Set(ByVal value As SqlCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As SqlCommand
            Get
                Return CType(MyBase.UpdateCommand, SqlCommand)
            End Get
            Set(ByVal value As SqlCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As SqlCommand
            Get
                Return CType(MyBase.DeleteCommand, SqlCommand)
            End Get
            Set(ByVal value As SqlCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

End Namespace
