' Stand-in for System.Data.SqlServerCe (SQL Server Compact 3.5/4.0, native Windows code that cannot
' be had here): a database file ("Data Source = path") is a SQLite file, worked through the shared
' plumbing in stubs/Sqlite over Mono.Data.Sqlite.
Imports System.Data.Common
Imports Mono.Data.Sqlite
Imports SqlStub

Namespace System.Data.SqlServerCe

    Public NotInheritable Class SqlCeConnection
        Inherits StubConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides ReadOnly Property Database As String
            Get
                Return DataSource
            End Get
        End Property

        ''' <summary>The file a "Data Source = ..." names (|DataDirectory| and Windows separators resolved). File Mode and the other keys are not used.</summary>
        Friend Shared Function FileOf(ByVal connectionString As String) As String
            Dim d = ParseConnectionString(connectionString)
            Dim src As String = If(d.ContainsKey("datasource"), d("datasource"), If(d.ContainsKey("source"), d("source"), ""))
            If src.IndexOf("|DataDirectory|", StringComparison.OrdinalIgnoreCase) >= 0 Then
                Dim dataDir As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(dataDir) Then dataDir = AppDomain.CurrentDomain.BaseDirectory
                src = Text.RegularExpressions.Regex.Replace(src, "\|DataDirectory\|[\\/]?", dataDir.TrimEnd("\"c, "/"c) & "\", Text.RegularExpressions.RegexOptions.IgnoreCase)
            End If
            Return LocalPath(src)
        End Function

        Protected Overrides Function ResolveFile() As String
            Dim path As String = FileOf(ConnectionString)
            If path.Length = 0 OrElse Not IO.File.Exists(path) Then
                ' A missing file is raised as InvalidOperationException here, while the real
                ' SqlCeConnection.Open raises SqlCeException.
                Throw New InvalidOperationException("The database file cannot be found. Check the path to the database. [ Data Source = " & DataSource & " ]")
            End If
            Return path
        End Function

        Protected Overrides Function NewTransaction(ByVal inner As SqliteTransaction) As StubTransaction
            Return New SqlCeTransaction(Me, inner)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New SqlCeCommand() With {.Connection = Me}
        End Function
    End Class

    Public NotInheritable Class SqlCeCommand
        Inherits StubCommand

        Private ReadOnly _parameters As New SqlCeParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal commandText As String, ByVal connection As SqlCeConnection)
            Me.CommandText = commandText
            Me.Connection = connection
        End Sub

        Public Shadows Property Connection As SqlCeConnection
            Get
                Return CType(DbConnection, SqlCeConnection)
            End Get
            Set(ByVal value As SqlCeConnection)
                DbConnection = value
            End Set
        End Property

        Public Shadows Property Transaction As SqlCeTransaction
            Get
                Return CType(DbTransaction, SqlCeTransaction)
            End Get
            Set(ByVal value As SqlCeTransaction)
                DbTransaction = value
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As SqlCeParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Shadows Function ExecuteReader() As SqlCeDataReader
            Return CType(ExecuteDbDataReader(CommandBehavior.Default), SqlCeDataReader)
        End Function

        Protected Overrides Function NewReader(ByVal inner As SqliteDataReader, ByVal command As SqliteCommand, ByVal behavior As CommandBehavior) As StubDataReader
            Return New SqlCeDataReader(inner, command, behavior, Connection)
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New SqlCeParameter()
        End Function
    End Class

    Public NotInheritable Class SqlCeDataReader
        Inherits StubDataReader

        Friend Sub New(ByVal inner As SqliteDataReader, ByVal command As SqliteCommand, ByVal behavior As CommandBehavior, ByVal connection As SqlCeConnection)
            MyBase.New(inner, command, behavior, connection)
        End Sub
    End Class

    Public NotInheritable Class SqlCeParameter
        Inherits StubParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal value As Object)
            MyBase.New(parameterName, dbType, size, direction, isNullable, precision, scale, sourceColumn, sourceVersion, value)
        End Sub
    End Class

    Public NotInheritable Class SqlCeParameterCollection
        Inherits StubParameterCollection(Of SqlCeParameter)
    End Class

    Public NotInheritable Class SqlCeTransaction
        Inherits StubTransaction

        Friend Sub New(ByVal connection As SqlCeConnection, ByVal inner As SqliteTransaction)
            MyBase.New(connection, inner)
        End Sub
    End Class

    Public NotInheritable Class SqlCeDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Shadows Property SelectCommand As SqlCeCommand
            Get
                Return CType(MyBase.SelectCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As SqlCeCommand
            Get
                Return CType(MyBase.InsertCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As SqlCeCommand
            Get
                Return CType(MyBase.UpdateCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As SqlCeCommand
            Get
                Return CType(MyBase.DeleteCommand, SqlCeCommand)
            End Get
            Set(ByVal value As SqlCeCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

    ''' <summary>SqlCeEngine(connectionString).CreateDatabase: a new, empty database file.</summary>
    Public NotInheritable Class SqlCeEngine

        ''' <summary>
        ''' Only CreateDatabase is offered, while the real SqlCeEngine also has Compact, Shrink,
        ''' Repair and Verify.
        ''' </summary>
        Public Property LocalConnectionString As String

        Public Sub New(ByVal connectionString As String)
            LocalConnectionString = connectionString
        End Sub

        Public Sub CreateDatabase()
            Dim path As String = SqlCeConnection.FileOf(LocalConnectionString)
            If IO.File.Exists(path) Then
                ' An existing file is raised as InvalidOperationException here, while the real
                ' SqlCeEngine.CreateDatabase raises SqlCeException.
                Throw New InvalidOperationException("The database file already exists. [ File name = " & path & " ]")
            End If
            SqlDialect.CreateFile(path)
        End Sub
    End Class

End Namespace
