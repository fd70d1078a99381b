' Stand-in plumbing shared by stubs/SqlClient (System.Data.SqlClient) and stubs/SqlServerCe
' (System.Data.SqlServerCe): the ADO.NET connection, command, parameter, reader and transaction
' behaviour of SQL Server / SQL Server Compact, carried out by SQLite through Mono.Data.Sqlite. As the
' servers' own files do, a database file holds every committed row (its write-ahead log is copied into
' it at each commit) and keeps a date or datetime column's values as dates in time order (ISO text).
Imports System.Data.Common
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace SqlStub

    ''' <summary>
    ''' The few T-SQL forms the programs send that SQLite rejects or reads otherwise, and how SQL
    ''' Server's column types come back to .NET.
    ''' </summary>
    Public Module SqlDialect

        Private ReadOnly ColumnDef As New Regex("(?<=(?:[(,]|\badd\b)\s*)(?<name>\[[^\]]+\]|\w+)\s+\[?(?<type>[a-z]\w*)\]?(?<len>\s*\(\s*(?:\d+\s*(?:,\s*\d+\s*)?|max\s*)\))?", RegexOptions.IgnoreCase)

        Private Function ColumnDefinition(ByVal m As Match) As String
            Dim type As String = m.Groups("type").Value
            Dim len As String = m.Groups("len").Value
            If len.ToLowerInvariant().Contains("max") Then len = ""
            Dim s As String = m.Groups("name").Value & " " & type & len
            If Regex.IsMatch(type, "^(n?varchar|n?char|n?text)$", RegexOptions.IgnoreCase) Then s &= " COLLATE NOCASE"
            Return s
        End Function

        ''' <summary>True for CREATE/ALTER/DROP batches, which SQL Server reports as -1 rows.</summary>
        Public Function IsDdl(ByVal sql As String) As Boolean
            Return Regex.IsMatch(sql, "^\s*(create|alter|drop)\b", RegexOptions.IgnoreCase)
        End Function

        Public Function Rewrite(ByVal sql As String) As String
            Dim s As String = If(sql, "")
            s = Regex.Replace(s, "(\[dbo\]|\bdbo)\.", "", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "\bdelete\s+(?!from\b)(\[?\w+\]?)(\s+where\b)", "delete from $1$2", RegexOptions.IgnoreCase)
            s = Regex.Replace(s, "\bupdate\s*\(\s*(\[?\w+\]?)\s*\)\s*set\b", "UPDATE $1 SET", RegexOptions.IgnoreCase)
            ' INSERT statements following one another with only spaces between them.
            s = Regex.Replace(s, "(?<=[^;\s])\s+(?=insert\s+into\b)", "; ", RegexOptions.IgnoreCase)
            If IsDdl(s) Then
                ' Control characters inside a CREATE TABLE text are read as spaces.
                s = Regex.Replace(s, "[\x00-\x1F]", " ")
                ' Column definitions: [type](n) -> type(n), (max) dropped, text columns compare case-insensitively.
                s = ColumnDef.Replace(s, AddressOf ColumnDefinition)
                ' A bit column stores any nonzero value as 1 (SQL Server's rule; the programs send -1 for True);
                ' a date or datetime column stores a date as ISO text (see DateText), which sorts and compares
                ' in time order, whatever text the program wrote (ToShortDateString in the current culture).
                Dim table As String = Regex.Match(s, "^\s*(?:create|alter)\s+table\s+\[?(\w+)\]?", RegexOptions.IgnoreCase).Groups(1).Value
                For Each m As Match In ColumnDef.Matches(s)
                    Dim col As String = m.Groups("name").Value.Trim("["c, "]"c)
                    Dim bit As Boolean = m.Groups("type").Value.ToLowerInvariant() = "bit"
                    Dim fix As String = If(bit, "1", "sqlstub_date(NEW.[" & col & "])")
                    If table <> "" AndAlso (bit OrElse ClrType(m.Groups("type").Value) Is GetType(DateTime)) Then
                        For Each ev As String In {"INSERT", "UPDATE OF [" & col & "]"}
                            s &= "; CREATE TRIGGER [" & If(bit, "bit_", "date_") & table & "_" & col & "_" & ev.Substring(0, 1) & "] AFTER " & ev & " ON [" & table & "] WHEN NEW.[" & col & "] " & If(bit, "NOT IN (0, 1)", "IS NOT " & fix) & " BEGIN UPDATE [" & table & "] SET [" & col & "] = " & fix & " WHERE rowid = NEW.rowid; END"
                        Next
                    End If
                Next
                ' ... and a dropped column takes its triggers with it.
                Dim dropped As Match = Regex.Match(s, "^\s*alter\s+table\s+\[?(\w+)\]?\s+drop\s+column\s+\[?(\w+)\]?", RegexOptions.IgnoreCase)
                If dropped.Success Then
                    For Each t As String In {"bit_", "date_"}
                        s = "DROP TRIGGER IF EXISTS [" & t & table & "_" & dropped.Groups(2).Value & "_I]; DROP TRIGGER IF EXISTS [" & t & table & "_" & dropped.Groups(2).Value & "_U]; " & s
                    Next
                End If
            End If
            Return s
        End Function

        ''' <summary>The .NET type SQL Server gives for a declared column type (Nothing: as stored).</summary>
        Public Function ClrType(ByVal declared As String) As Type
            Dim t As String = Regex.Match(If(declared, "").Replace("[", "").Replace("]", "").Trim().ToLowerInvariant(), "^\w*").Value
            Select Case t
                Case "int", "integer" : Return GetType(Integer)
                Case "bigint" : Return GetType(Long)
                Case "smallint" : Return GetType(Short)
                Case "tinyint" : Return GetType(Byte)
                Case "bit" : Return GetType(Boolean)
                Case "numeric", "decimal", "money", "smallmoney" : Return GetType(Decimal)
                Case "float" : Return GetType(Double)
                Case "real" : Return GetType(Single)
                Case "date", "datetime", "datetime2", "smalldatetime" : Return GetType(DateTime)
                Case "time" : Return GetType(TimeSpan)
                Case "image", "varbinary", "binary", "timestamp", "rowversion" : Return GetType(Byte())
                Case "uniqueidentifier" : Return GetType(Guid)
                Case "nvarchar", "varchar", "nchar", "char", "ntext", "text", "xml", "sysname" : Return GetType(String)
                Case Else : Return Nothing
            End Select
        End Function

        ''' <summary>A value as SQLite should store it (dates as ISO text, booleans as 0/1).</summary>
        Public Function ToStorage(ByVal value As Object) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
            If TypeOf value Is Boolean Then Return If(CBool(value), 1L, 0L)
            If TypeOf value Is DateTime Then Return CDate(value).ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
            If TypeOf value Is TimeSpan Then Return value.ToString()
            If TypeOf value Is Decimal Then
                Dim d As Decimal = CDec(value)
                If d = Decimal.Truncate(d) AndAlso Math.Abs(d) < 9.0E+18D Then Return CLng(d)
                Return CDbl(d)
            End If
            If TypeOf value Is Guid OrElse TypeOf value Is Char Then Return value.ToString()
            If TypeOf value Is [Enum] Then Return Convert.ToInt64(value)
            If TypeOf value Is Byte() OrElse TypeOf value Is String OrElse TypeOf value Is Double Then Return value
            If TypeOf value Is Single Then Return CDbl(value)
            If TypeOf value Is IConvertible Then
                Select Case Type.GetTypeCode(value.GetType())
                    Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32, TypeCode.Int64
                        Return Convert.ToInt64(value)
                End Select
            End If
            Return value.ToString()
        End Function

        Private ReadOnly IsoDate() As String = {"yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-dd"}

        ''' <summary>A date in text: ISO as stored here, else as the program writes it (current culture), else invariant.</summary>
        Public Function TryParseDate(ByVal s As String, ByRef d As DateTime) As Boolean
            Return DateTime.TryParseExact(s, IsoDate, CultureInfo.InvariantCulture, DateTimeStyles.None, d) OrElse
                DateTime.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.None, d) OrElse
                DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, d)
        End Function

        ''' <summary>A parameter value converted to its declared SqlDbType, as SQL Server converts it.</summary>
        Public Function Coerce(ByVal value As Object, ByVal type As SqlDbType, ByVal typeSet As Boolean) As Object
            If Not typeSet OrElse value Is Nothing OrElse TypeOf value Is DBNull Then Return value
            Select Case type
                Case SqlDbType.NVarChar, SqlDbType.VarChar, SqlDbType.NChar, SqlDbType.Char, SqlDbType.NText, SqlDbType.Text
                    If TypeOf value Is Byte() Then Return value
                    If TypeOf value Is DateTime Then Return value
                    Return Convert.ToString(value, CultureInfo.CurrentCulture)
                Case SqlDbType.Int : Return Convert.ToInt32(value, CultureInfo.CurrentCulture)
                Case SqlDbType.BigInt : Return Convert.ToInt64(value, CultureInfo.CurrentCulture)
                Case SqlDbType.SmallInt : Return Convert.ToInt16(value, CultureInfo.CurrentCulture)
                Case SqlDbType.Bit : Return Convert.ToBoolean(value, CultureInfo.CurrentCulture)
                Case SqlDbType.Decimal, SqlDbType.Money, SqlDbType.SmallMoney : Return Convert.ToDecimal(value, CultureInfo.CurrentCulture)
                Case SqlDbType.Float : Return Convert.ToDouble(value, CultureInfo.CurrentCulture)
                Case SqlDbType.DateTime, SqlDbType.Date, SqlDbType.SmallDateTime, SqlDbType.DateTime2
                    Return Convert.ToDateTime(value, CultureInfo.CurrentCulture)
            End Select
            Return value
        End Function

        Friend Function SqlDbTypeOf(ByVal value As Object) As SqlDbType
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return SqlDbType.NVarChar
            Select Case Type.GetTypeCode(value.GetType())
                Case TypeCode.Boolean : Return SqlDbType.Bit
                Case TypeCode.Byte : Return SqlDbType.TinyInt
                Case TypeCode.Int16 : Return SqlDbType.SmallInt
                Case TypeCode.Int32 : Return SqlDbType.Int
                Case TypeCode.Int64 : Return SqlDbType.BigInt
                Case TypeCode.Decimal : Return SqlDbType.Decimal
                Case TypeCode.Double : Return SqlDbType.Float
                Case TypeCode.Single : Return SqlDbType.Real
                Case TypeCode.DateTime : Return SqlDbType.DateTime
            End Select
            If TypeOf value Is Byte() Then Return SqlDbType.VarBinary
            If TypeOf value Is Guid Then Return SqlDbType.UniqueIdentifier
            Return SqlDbType.NVarChar
        End Function

        Friend Function DbTypeOf(ByVal t As SqlDbType) As DbType
            Select Case t
                Case SqlDbType.Bit : Return DbType.Boolean
                Case SqlDbType.TinyInt : Return DbType.Byte
                Case SqlDbType.SmallInt : Return DbType.Int16
                Case SqlDbType.Int : Return DbType.Int32
                Case SqlDbType.BigInt : Return DbType.Int64
                Case SqlDbType.Decimal : Return DbType.Decimal
                Case SqlDbType.Money, SqlDbType.SmallMoney : Return DbType.Currency
                Case SqlDbType.Float : Return DbType.Double
                Case SqlDbType.Real : Return DbType.Single
                Case SqlDbType.DateTime, SqlDbType.SmallDateTime : Return DbType.DateTime
                Case SqlDbType.Date : Return DbType.Date
                Case SqlDbType.Time : Return DbType.Time
                Case SqlDbType.Image, SqlDbType.VarBinary, SqlDbType.Binary, SqlDbType.Timestamp : Return DbType.Binary
                Case SqlDbType.UniqueIdentifier : Return DbType.Guid
                Case SqlDbType.VarChar, SqlDbType.Char, SqlDbType.Text : Return DbType.AnsiString
                Case Else : Return DbType.String
            End Select
        End Function

        Friend Function SqlDbTypeOf(ByVal t As DbType) As SqlDbType
            Select Case t
                Case DbType.Boolean : Return SqlDbType.Bit
                Case DbType.Byte : Return SqlDbType.TinyInt
                Case DbType.Int16 : Return SqlDbType.SmallInt
                Case DbType.Int32 : Return SqlDbType.Int
                Case DbType.Int64 : Return SqlDbType.BigInt
                Case DbType.Decimal, DbType.VarNumeric : Return SqlDbType.Decimal
                Case DbType.Currency : Return SqlDbType.Money
                Case DbType.Double : Return SqlDbType.Float
                Case DbType.Single : Return SqlDbType.Real
                Case DbType.DateTime, DbType.DateTime2 : Return SqlDbType.DateTime
                Case DbType.Date : Return SqlDbType.Date
                Case DbType.Time : Return SqlDbType.Time
                Case DbType.Binary : Return SqlDbType.VarBinary
                Case DbType.Guid : Return SqlDbType.UniqueIdentifier
                Case DbType.AnsiString : Return SqlDbType.VarChar
                Case Else : Return SqlDbType.NVarChar
            End Select
        End Function

        ''' <summary>A path as written by the Windows program ("C:\x\y" style separators) made usable here.</summary>
        Public Function LocalPath(ByVal path As String) As String
            Dim p As String = If(path, "").Trim()
            If IO.Path.DirectorySeparatorChar = "/"c Then p = p.Replace("\"c, "/"c)
            If p.Length = 0 Then Return p
            Return IO.Path.GetFullPath(p)
        End Function

        ''' <summary>Key/value pairs of a connection string; keys lower-cased without spaces.</summary>
        Public Function ParseConnectionString(ByVal cs As String) As Dictionary(Of String, String)
            Dim d As New Dictionary(Of String, String)
            For Each part As String In If(cs, "").Split(";"c)
                Dim eq As Integer = part.IndexOf("="c)
                If eq > 0 Then
                    Dim v As String = part.Substring(eq + 1).Trim()
                    If v.Length >= 2 AndAlso ((v.StartsWith("'") AndAlso v.EndsWith("'")) OrElse (v.StartsWith("""") AndAlso v.EndsWith(""""))) Then v = v.Substring(1, v.Length - 2)
                    d(part.Substring(0, eq).Replace(" ", "").ToLowerInvariant()) = v
                End If
            Next
            Return d
        End Function

        ''' <summary>Creates an empty SQLite database file.</summary>
        Public Sub CreateFile(ByVal path As String)
            Dim dir As String = IO.Path.GetDirectoryName(path)
            If dir.Length > 0 Then IO.Directory.CreateDirectory(dir)
            Using c As New SqliteConnection("Data Source=" & path)
                c.Open()
                Using cmd As SqliteCommand = c.CreateCommand()
                    cmd.CommandText = "PRAGMA journal_mode=WAL"
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

    End Module

    ''' <summary>
    ''' sqlstub_date(x), which the date columns' triggers call: date text (as TryParseDate reads it)
    ''' becomes the ISO text ToStorage writes for a DateTime; any other value stays as given.
    ''' </summary>
    <SqliteFunction(Name:="sqlstub_date", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class DateText
        Inherits SqliteFunction

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Dim d As DateTime
            If TypeOf args(0) Is String AndAlso TryParseDate(CStr(args(0)), d) Then Return ToStorage(d)
            Return args(0)
        End Function
    End Class

    ''' <summary>An open SQLite file behind a SqlConnection / SqlCeConnection.</summary>
    Public MustInherit Class StubConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Private _state As ConnectionState = ConnectionState.Closed
        Friend Native As SqliteConnection
        ' Readers still open on this connection: closing the connection closes them, as on the server.
        Friend Readers As New List(Of StubDataReader)

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(DateText))
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                ' Any text is accepted, even while the connection is open, while the real
                ' connections throw ArgumentException on an unknown keyword and
                ' InvalidOperationException when the string is changed on an open connection.
                _connectionString = If(value, "")
            End Set
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return _state
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim d = ParseConnectionString(_connectionString)
                ' Only a Data Source key counts here, while SqlClient also takes Server and
                ' Address as synonyms for it.
                Return If(d.ContainsKey("datasource"), d("datasource"), "")
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' This reports the SQLite library version, not a SQL Server version string such as
                ' the real ServerVersion gives.
                Return "SQLite " & SqliteConnection.SQLiteVersion
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            ' This always throws NotSupportedException, while the real SqlConnection switches the
            ' open connection to the named catalog.
            Throw New NotSupportedException()
        End Sub

        ''' <summary>The SQLite file this connection string names; throws as the server does when it cannot be opened.</summary>
        Protected MustOverride Function ResolveFile() As String

        Public Overrides Sub Open()
            If _state = ConnectionState.Open Then
                Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            End If
            Dim path As String = ResolveFile()
            Dim b As New SqliteConnectionStringBuilder()
            b.DataSource = path
            b.FailIfMissing = True
            b.DefaultTimeout = 10
            ' Write-ahead log: a reader left open by the program does not block other connections'
            ' writes (as SQL Server's row locks do not), and no open switches the journal back.
            Native = New SqliteConnection(b.ToString() & ";Journal Mode=WAL")
            Native.Open()
            ' Each commit also copies the log into the file itself (a passive checkpoint, which waits for
            ' no reader): the file holds every committed row, as SQL Server's and SQL Server Compact's
            ' files do once the program has ended, also while the program leaves connections open.
            Using c As SqliteCommand = Native.CreateCommand()
                c.CommandText = "PRAGMA wal_autocheckpoint=1"
                c.ExecuteNonQuery()
            End Using
            _state = ConnectionState.Open
            OnStateChange(New StateChangeEventArgs(ConnectionState.Closed, ConnectionState.Open))
        End Sub

        Public Overrides Sub Close()
            For Each r As StubDataReader In Readers.ToArray()
                If Not r.IsClosed Then r.Close()
            Next
            Readers.Clear()
            If Native IsNot Nothing Then
                Native.Dispose()
                Native = Nothing
            End If
            If _state = ConnectionState.Open Then
                _state = ConnectionState.Closed
                OnStateChange(New StateChangeEventArgs(ConnectionState.Open, ConnectionState.Closed))
            End If
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' The requested isolation level is ignored. On a closed connection Native is Nothing,
            ' so this fails with NullReferenceException where SqlClient throws
            ' InvalidOperationException.
            Return NewTransaction(Native.BeginTransaction())
        End Function

        Protected MustOverride Function NewTransaction(ByVal inner As SqliteTransaction) As StubTransaction

        ''' <summary>A statement the server itself answers (e.g. CREATE DATABASE on master); Nothing when SQLite should run it.</summary>
        Friend Overridable Function ServerStatement(ByVal sql As String) As Integer?
            Return Nothing
        End Function

        Friend Function Prepare(ByVal owner As StubCommand) As SqliteCommand
            ' The message names ExecuteReader for every execute method, while SqlClient names the
            ' method that was called.
            If _state <> ConnectionState.Open Then
                Throw New InvalidOperationException("ExecuteReader requires an open and available Connection. The connection's current state is closed.")
            End If
            Dim c As SqliteCommand = Native.CreateCommand()
            c.CommandText = Rewrite(owner.CommandText)
            c.CommandTimeout = owner.CommandTimeout
            For Each p As StubParameter In owner.Parameters
                ' Output and ReturnValue parameters are left unbound and never receive a value
                ' after execution, unlike SqlClient, which fills them from the server.
                If p.Direction = ParameterDirection.Input OrElse p.Direction = ParameterDirection.InputOutput Then
                    Dim name As String = p.ParameterName
                    If Not (name.StartsWith("@") OrElse name.StartsWith(":") OrElse name.StartsWith("$")) Then name = "@" & name
                    c.Parameters.Add(New SqliteParameter(name, ToStorage(Coerce(p.Value, p.SqlDbType, p.TypeSet))))
                End If
            Next
            ' A command with no Transaction still runs inside the connection's open SQLite
            ' transaction. SqlClient instead throws InvalidOperationException when the connection
            ' has a pending local transaction and the command's Transaction is not set.
            If owner.Transaction IsNot Nothing Then c.Transaction = CType(owner.Transaction, StubTransaction).Inner
            Return c
        End Function
    End Class

    Public MustInherit Class StubTransaction
        Inherits DbTransaction

        Friend Inner As SqliteTransaction
        Private _connection As StubConnection

        Protected Sub New(ByVal connection As StubConnection, ByVal inner As SqliteTransaction)
            _connection = connection
            Me.Inner = inner
        End Sub

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                ' This keeps returning the connection after Commit or Rollback, while the real
                ' SqlTransaction.Connection then gives null.
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                ' This is fixed at Serializable whatever level was asked for, while the real
                ' SqlTransaction reports the level passed to BeginTransaction, which is
                ' ReadCommitted by default.
                Return IsolationLevel.Serializable
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
        End Sub
    End Class

    Public Class StubParameter
        Inherits DbParameter

        Private _name As String = ""
        Private _value As Object
        Private _sqlDbType As SqlDbType = SqlDbType.NVarChar
        Friend TypeSet As Boolean
        Private _direction As ParameterDirection = ParameterDirection.Input
        Private _sourceColumn As String = ""
        Private _sourceVersion As DataRowVersion = DataRowVersion.Current

        Public Sub New()
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As SqlDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal value As Object)
            _name = If(parameterName, "")
            Me.SqlDbType = dbType
            Me.Size = size
            _direction = direction
            Me.IsNullable = isNullable
            Me.Precision = precision
            Me.Scale = scale
            Me.SourceColumn = sourceColumn
            _sourceVersion = sourceVersion
            _value = value
        End Sub

        Public Property SqlDbType As SqlDbType
            Get
                If Not TypeSet Then Return SqlDbTypeOf(_value)
                Return _sqlDbType
            End Get
            Set(ByVal value As SqlDbType)
                _sqlDbType = value
                TypeSet = True
            End Set
        End Property

        Public Overrides Property DbType As DbType
            Get
                Return DbTypeOf(SqlDbType)
            End Get
            Set(ByVal value As DbType)
                SqlDbType = SqlDbTypeOf(value)
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            TypeSet = False
        End Sub

        Public Overrides Property Direction As ParameterDirection
            Get
                Return _direction
            End Get
            Set(ByVal value As ParameterDirection)
                _direction = value
            End Set
        End Property

        Public Overrides Property IsNullable As Boolean

        Public Overrides Property ParameterName As String
            Get
                Return _name
            End Get
            Set(ByVal value As String)
                _name = If(value, "")
            End Set
        End Property

        ''' <summary>
        ''' Size, Precision and Scale are stored, but Prepare never applies them. A string longer
        ''' than Size is therefore sent whole, where SqlClient truncates the input to Size.
        ''' </summary>
        Public Overrides Property Size As Integer

        Public Overrides Property Precision As Byte

        Public Overrides Property Scale As Byte

        Public Overrides Property SourceColumn As String
            Get
                Return _sourceColumn
            End Get
            Set(ByVal value As String)
                _sourceColumn = If(value, "")
            End Set
        End Property

        Public Overrides Property SourceColumnNullMapping As Boolean

        Public Overrides Property SourceVersion As DataRowVersion
            Get
                Return _sourceVersion
            End Get
            Set(ByVal value As DataRowVersion)
                _sourceVersion = value
            End Set
        End Property

        Public Overrides Property Value As Object
            Get
                Return _value
            End Get
            Set(ByVal value As Object)
                _value = value
            End Set
        End Property

        ''' <summary>The name without its @ (SQL Server Compact accepts both).</summary>
        Friend ReadOnly Property BareName As String
            Get
                Return _name.TrimStart("@"c)
            End Get
        End Property
    End Class

    Public Class StubParameterCollection(Of P As {StubParameter, New})
        Inherits DbParameterCollection

        Private ReadOnly _items As New List(Of P)

        Default Public Shadows Property Item(ByVal index As Integer) As P
            Get
                Return _items(index)
            End Get
            Set(ByVal value As P)
                _items(index) = value
            End Set
        End Property

        Default Public Shadows Property Item(ByVal parameterName As String) As P
            Get
                Dim i As Integer = IndexOf(parameterName)
                If i < 0 Then Throw New IndexOutOfRangeException("An SqlParameter with ParameterName '" & parameterName & "' is not contained by this SqlParameterCollection.")
                Return _items(i)
            End Get
            Set(ByVal value As P)
                _items(IndexOf(parameterName)) = value
            End Set
        End Property

        ''' <summary>
        ''' Apart from AddWithValue, only Add(parameter) and Add(Object) exist, while the real
        ''' parameter collections also have Add(name, SqlDbType) and Add(name, SqlDbType, size).
        ''' </summary>
        Public Overloads Function Add(ByVal value As P) As P
            _items.Add(value)
            Return value
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As P
            Dim p As New P()
            p.ParameterName = parameterName
            p.Value = value
            Return Add(p)
        End Function

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            _items.Add(CType(value, P))
            Return _items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each v As Object In values
                Add(v)
            Next
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _items
            End Get
        End Property

        Public Overrides Sub Clear()
            _items.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return _items.Contains(TryCast(value, P))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(_items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _items.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _items(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return Item(parameterName)
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _items.IndexOf(TryCast(value, P))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Dim bare As String = If(parameterName, "").TrimStart("@"c)
            Return _items.FindIndex(Function(x) String.Equals(x.BareName, bare, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _items.Insert(index, CType(value, P))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            _items.Remove(CType(value, P))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            _items.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            _items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _items(index) = CType(value, P)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            _items(IndexOf(parameterName)) = CType(value, P)
        End Sub
    End Class

    Public MustInherit Class StubCommand
        Inherits DbCommand

        Private _text As String = ""
        Private _connection As StubConnection
        Private _transaction As StubTransaction

        Public Overrides Property CommandText As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = If(value, "")
            End Set
        End Property

        Public Overrides Property CommandTimeout As Integer = 30
        ''' <summary>
        ''' CommandType is stored but never read, because Prepare always sends CommandText as SQL
        ''' text. StoredProcedure and TableDirect are therefore not carried out as in the real
        ''' providers.
        ''' </summary>
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        ''' <summary>
        ''' This defaults to None, while the real SqlCommand defaults to Both.
        ''' </summary>
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, StubConnection)
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As DbTransaction)
                _transaction = CType(value, StubTransaction)
            End Set
        End Property

        ''' <summary>
        ''' This does nothing, while the real Cancel asks the server to stop a running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' This does nothing, while the real SqlCommand.Prepare creates a prepared version of the
        ''' command on the server.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New StubParameter()
        End Function

        Protected MustOverride Function NewReader(ByVal inner As SqliteDataReader, ByVal command As SqliteCommand, ByVal behavior As CommandBehavior) As StubDataReader

        Private Function Conn() As StubConnection
            If _connection Is Nothing Then Throw New InvalidOperationException("ExecuteNonQuery: Connection property has not been initialized.")
            Return _connection
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            If Conn().State = ConnectionState.Open Then
                Dim handled As Integer? = _connection.ServerStatement(_text)
                If handled.HasValue Then Return handled.Value
            End If
            Using c As SqliteCommand = Conn().Prepare(Me)
                Dim n As Integer = c.ExecuteNonQuery()
                If IsDdl(_text) Then Return -1
                Return n
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using r As DbDataReader = ExecuteDbDataReader(CommandBehavior.Default)
                If r.Read() AndAlso r.FieldCount > 0 Then Return r.GetValue(0)
                Return Nothing
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Dim c As SqliteCommand = Conn().Prepare(Me)
            Return NewReader(c.ExecuteReader(), c, behavior)
        End Function
    End Class

    ''' <summary>Rows read from SQLite, with values typed as SQL Server gives them.</summary>
    Public Class StubDataReader
        Inherits DbDataReader

        Private ReadOnly _inner As SqliteDataReader
        Private ReadOnly _command As SqliteCommand
        Private ReadOnly _behavior As CommandBehavior
        Private ReadOnly _connection As StubConnection

        Protected Friend Sub New(ByVal inner As SqliteDataReader, ByVal command As SqliteCommand, ByVal behavior As CommandBehavior, ByVal connection As StubConnection)
            _inner = inner
            _command = command
            _behavior = behavior
            _connection = connection
            If connection IsNot Nothing Then connection.Readers.Add(Me)
        End Sub

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return _inner.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return _inner.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _inner.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _inner.RecordsAffected
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Sub Close()
            If Not _inner.IsClosed Then _inner.Close()
            _command.Dispose()
            If (_behavior And CommandBehavior.CloseConnection) <> 0 Then _connection.Close()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Function Read() As Boolean
            Return _inner.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            Return _inner.NextResult()
        End Function

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return _inner.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            For i As Integer = 0 To _inner.FieldCount - 1
                If String.Equals(_inner.GetName(i), name, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Throw New IndexOutOfRangeException(name)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return _inner.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Dim t As Type = ClrType(_inner.GetDataTypeName(ordinal))
            If t IsNot Nothing Then Return t
            t = _inner.GetFieldType(ordinal)
            If t Is GetType(Long) Then Return GetType(Integer)
            If t Is GetType(Double) Then Return GetType(Decimal)
            Return t
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return _inner.IsDBNull(ordinal)
        End Function

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            If _inner.IsDBNull(ordinal) Then Return DBNull.Value
            Dim t As Type = ClrType(_inner.GetDataTypeName(ordinal))
            If t Is Nothing Then
                Dim v As Object = _inner.GetValue(ordinal)
                ' Expressions (count, max, sums) come back as SQL Server types them for int and numeric columns.
                If TypeOf v Is Long AndAlso CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue Then Return CInt(v)
                If TypeOf v Is Double Then Return CDec(v)
                Return v
            End If
            If t Is GetType(DateTime) Then
                Dim d As DateTime
                If TryParseDate(_inner.GetString(ordinal), d) Then Return d
                Return DateTime.Parse(_inner.GetString(ordinal), CultureInfo.CurrentCulture)
            End If
            If t Is GetType(TimeSpan) Then Return TimeSpan.Parse(_inner.GetString(ordinal), CultureInfo.InvariantCulture)
            If t Is GetType(String) Then
                Dim raw As Object = _inner.GetValue(ordinal)
                If TypeOf raw Is Byte() Then Return Text.Encoding.UTF8.GetString(CType(raw, Byte()))
                Return Convert.ToString(raw, CultureInfo.InvariantCulture)
            End If
            If t Is GetType(Guid) Then Return New Guid(_inner.GetValue(ordinal).ToString())
            If t Is GetType(Byte()) Then
                Dim raw As Object = _inner.GetValue(ordinal)
                If TypeOf raw Is String Then Return Text.Encoding.UTF8.GetBytes(CStr(raw))
                Return raw
            End If
            Return Convert.ChangeType(_inner.GetValue(ordinal), t, CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Dim n As Integer = Math.Min(values.Length, FieldCount)
            For i As Integer = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return CBool(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return CByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Dim b As Byte() = CType(GetValue(ordinal), Byte())
            If buffer Is Nothing Then Return b.Length
            Dim n As Integer = CInt(Math.Max(0, Math.Min(length, b.Length - dataOffset)))
            Array.Copy(b, dataOffset, buffer, bufferOffset, n)
            Return n
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return CStr(GetValue(ordinal))(0)
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Dim s As String = CStr(GetValue(ordinal))
            If buffer Is Nothing Then Return s.Length
            Dim n As Integer = CInt(Math.Max(0, Math.Min(length, s.Length - dataOffset)))
            s.CopyTo(CInt(dataOffset), buffer, bufferOffset, n)
            Return n
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As DateTime
            Return CDate(GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return CDec(GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return CDbl(GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return CSng(GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return CType(GetValue(ordinal), Guid)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return CShort(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return CInt(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return CLng(GetValue(ordinal))
        End Function

        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return CStr(GetValue(ordinal))
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Dim t As DataTable = _inner.GetSchemaTable()
            If t IsNot Nothing AndAlso t.Columns.Contains("DataType") Then
                For i As Integer = 0 To Math.Min(t.Rows.Count, FieldCount) - 1
                    t.Rows(i)("DataType") = GetFieldType(i)
                Next
            End If
            Return t
        End Function
    End Class

End Namespace
