Imports System.Data.SqlClient
Namespace talvovio
Public Class Class_users
    ''' <summary>
    ''' These three Shared fields keep one value each for the whole process. None of the methods in
    ''' this class reads or assigns them.
    ''' </summary>
    Public Shared Talvovio_userid As Integer
    Public Shared Talvovio_userName As String
    Public Shared Talvovio_AdminUser As Boolean
    ''' <summary>
    ''' Sets the password of the users row whose id is _usrID. It returns True when a row was
    ''' updated. It returns False when no row has that id or when the update throws.
    ''' </summary>
    Public Shared Function ChangePassword_User(_usrID As Integer, _pswd As String) As Boolean
        Dim IsChangedPassword As Boolean = False
        Dim SQLcmd As SqlCommand = New SqlCommand()
        Dim sqlConn As SqlConnection = New SqlConnection()
        sqlConn.ConnectionString = ActiveDBConnection()
        sqlConn.Close()
        While sqlConn.State = ConnectionState.Closed
            Try
                sqlConn.Open()
            Catch ex As Exception
                Throw
            End Try
        End While

        SQLcmd.Connection = sqlConn
        SQLcmd.CommandType = CommandType.Text
        SQLcmd.CommandText = "update [users]  set [password] = @password  where [id] = " + _usrID.ToString
        ' If _pswd is Nothing, this ToString call throws before the Try below is reached, so the
        ' method throws instead of returning False.
        SQLcmd.Parameters.AddWithValue("@password", _pswd.ToString)

        Dim isinserted As Boolean
        Try

            isinserted = SQLcmd.ExecuteNonQuery()
        Catch ex As Exception
            isinserted = False
        End Try

        sqlConn.Close()
        Return isinserted
    End Function
    ''' <summary>
    ''' Inserts a users row. The id, the admin flag and branchID are joined into the SQL as numbers;
    ''' password, name and email are sent as parameters. A Nothing name or email is stored as "",
    ''' while a Nothing _pswd throws at its ToString call.
    ''' </summary>
    Public Shared Function AddUser(_usrID As Integer, _pswd As String, _userName As String, _email As String, _branchID As Integer, _admin As Boolean) As Boolean
        Dim isinserted As Boolean = False
        Dim SQLcmd As SqlCommand = New SqlCommand()
        Dim sqlConn As SqlConnection = New SqlConnection()
        sqlConn.ConnectionString = ActiveDBConnection()

        sqlConn.Close()

        While sqlConn.State = ConnectionState.Closed
            Try
                sqlConn.Open()
            Catch ex As Exception
                Throw
            End Try
        End While

        SQLcmd.Connection = sqlConn
        SQLcmd.CommandType = CommandType.Text
        ' The flag is written as 0 or 1. For example, id 7, branch 3 and _admin True give
        ' "VALUES(7, @password, @name, @email, 1,3)".
        Dim admin As Integer = 0
        If _admin Then
            admin = 1
        End If
        SQLcmd.CommandText = "INSERT INTO [users] ([id], [password], [name], [email], [admin], [branchID])VALUES(" + _usrID.ToString() + ", @password, @name, @email, " + admin.ToString + "," + _branchID.ToString + ")"
        SQLcmd.Parameters.AddWithValue("@password", _pswd.ToString())
        SQLcmd.Parameters.AddWithValue("@name", If(_userName, ""))
        SQLcmd.Parameters.AddWithValue("@email", If(_email, ""))

        ' An insert error reaches the caller after the connection is closed.
        Try
            isinserted = SQLcmd.ExecuteNonQuery()
        Finally
            sqlConn.Close()
        End Try
        Return isinserted
    End Function
    ''' <summary>
    ''' Returns the id column of every branch row as text, in whatever order the server returns it,
    ''' because the query has no ORDER BY. An empty table gives an empty list.
    ''' </summary>
    Public Shared Function listofbranches() As IList(Of String)
        Dim SQLcmd As SqlCommand = New SqlCommand()
        Dim sqlConn As SqlConnection = New SqlConnection()
        sqlConn.ConnectionString = ActiveDBConnection()
        sqlConn.Close()


        While sqlConn.State = ConnectionState.Closed
            Try
                sqlConn.Open()
            Catch ex As Exception
                Throw
            End Try
        End While

        SQLcmd.Connection = sqlConn
        SQLcmd.CommandType = CommandType.Text
        'for select
        SQLcmd.CommandText = "Select * from branch"

        Dim names As Generic.List(Of String) = New Generic.List(Of String)
        ' The Using block disposes the reader before the connection is closed below.
        Using reader As SqlDataReader = SQLcmd.ExecuteReader
            While reader.Read
                ' IIf returns an Object, which is converted to String when it is added. An id of 5
                ' becomes "5", and a NULL id becomes "0".
                names.Add(IIf(IsDBNull(reader("id")), 0, reader("id")))
            End While
        End Using
        sqlConn.Close()
        Return names
    End Function

    ''' <summary>
    ''' Reads the admin column of the row whose id is _usrID. It returns False when there is no such
    ''' row or when admin is NULL. Otherwise the stored value is converted to Boolean on return.
    ''' </summary>
    Public Shared Function checkAdminofUser(_usrID As Integer) As Boolean
        Dim folderPath As String
        Dim isAdmin As Boolean = False
        Dim SQLcmd As SqlCommand = New SqlCommand()
        Dim sqlConn As SqlConnection = New SqlConnection()
        sqlConn.ConnectionString = ActiveDBConnection()
        sqlConn.Close()

        While sqlConn.State = ConnectionState.Closed
            Try
                sqlConn.Open()
            Catch ex As Exception
                Throw
            End Try
        End While
        Dim reader As SqlDataReader

        SQLcmd.Connection = sqlConn
        SQLcmd.CommandType = CommandType.Text

        folderPath = Application.StartupPath

        SQLcmd.CommandText = "select * from users where(id=" + _usrID.ToString + ");"

        reader = SQLcmd.ExecuteReader()

        ' Only the first returned row is read.
        If reader.HasRows = True Then
            reader.Read()
            isAdmin = IIf(IsDBNull(reader("admin")), False, reader("admin"))
        Else
            isAdmin = False
        End If
        sqlConn.Close()
        Return isAdmin
    End Function

    ''' <summary>
    ''' Login check. It returns the name of the user whose id and password both match. It returns ""
    ''' when that name is NULL and the literal "_none_" when nothing matches. Callers must therefore
    ''' test for "_none_", and a user actually named "_none_" cannot be told apart from a failed
    ''' match. How the password comparison treats case depends on the column's collation.
    ''' </summary>
    Public Shared Function checkusers(_usrID As Integer, _pswd As String) As String
        Dim folderPath As String
        Dim isvalidUser As String = "_none_"
        Dim SQLcmd As SqlCommand = New SqlCommand()
        Dim sqlConn As SqlConnection = New SqlConnection()
        sqlConn.ConnectionString = ActiveDBConnection()
        sqlConn.Close()

        While sqlConn.State = ConnectionState.Closed
            Try
                sqlConn.Open()
            Catch ex As Exception
                Throw
            End Try
        End While
        Dim reader As SqlDataReader

        SQLcmd.Connection = sqlConn
        SQLcmd.CommandType = CommandType.Text

        folderPath = Application.StartupPath

        SQLcmd.CommandText = "select * from users where(id=" + _usrID.ToString + " and password = @password);"
        ' A Nothing password is compared as "".
        SQLcmd.Parameters.AddWithValue("@password", If(_pswd, ""))

        reader = SQLcmd.ExecuteReader()

        If reader.HasRows = True Then
            reader.Read()
            isvalidUser = IIf(IsDBNull(reader("name")), "", reader("name"))
        Else
            isvalidUser = "_none_"
        End If
        sqlConn.Close()
        Return isvalidUser
    End Function
    ''' <summary>
    ''' Runs the same id-and-password query as checkusers, but only checks whether a row exists. A
    ''' match gives True and no match gives False.
    ''' </summary>
    Public Shared Function checkPasswordUsers(_usrID As Integer, _pswd As String) As Boolean
        Dim folderPath As String
        Dim isvalidUser As Boolean = False
        Dim SQLcmd As SqlCommand = New SqlCommand()
        Dim sqlConn As SqlConnection = New SqlConnection()
        sqlConn.ConnectionString = ActiveDBConnection()
        sqlConn.Close()

        While sqlConn.State = ConnectionState.Closed
            Try
                sqlConn.Open()
            Catch ex As Exception
                Throw
            End Try
        End While
        Dim reader As SqlDataReader

        SQLcmd.Connection = sqlConn
        SQLcmd.CommandType = CommandType.Text

        folderPath = Application.StartupPath

        SQLcmd.CommandText = "select * from users where(id=" + _usrID.ToString + " and password = @password);"
        SQLcmd.Parameters.AddWithValue("@password", If(_pswd, ""))

        reader = SQLcmd.ExecuteReader()

        If reader.HasRows = True Then
            isvalidUser = True
        Else
            isvalidUser = False
        End If
        sqlConn.Close()
        Return isvalidUser
    End Function
    ''' <summary>
    ''' Runs the same query and returns the same result as the two-argument checkusers. The result
    ''' depends only on _usrID and _pswd.
    ''' </summary>
    Public Shared Function checkusers(_usrID As Integer, _pswd As String, _userName As String, _email As String) As String
        Dim folderPath As String
        Dim isvalidUser As String = "_none_"
        Dim SQLcmd As SqlCommand = New SqlCommand()
        Dim sqlConn As SqlConnection = New SqlConnection()
        sqlConn.ConnectionString = ActiveDBConnection()
        sqlConn.Close()

        While sqlConn.State = ConnectionState.Closed
            Try
                sqlConn.Open()
            Catch ex As Exception
                Throw
            End Try
        End While
        Dim reader As SqlDataReader

        SQLcmd.Connection = sqlConn
        SQLcmd.CommandType = CommandType.Text

        folderPath = Application.StartupPath

        SQLcmd.CommandText = "select * from users where(id=" + _usrID.ToString + " and password = @password);"
        SQLcmd.Parameters.AddWithValue("@password", If(_pswd, ""))

        reader = SQLcmd.ExecuteReader()

        If reader.HasRows = True Then
            reader.Read()
            isvalidUser = IIf(IsDBNull(reader("name")), "", reader("name"))
        Else
            isvalidUser = "_none_"
        End If
        sqlConn.Close()
        Return isvalidUser
    End Function
    ''' <summary>
    ''' Returns True when the users table has at least one row. An empty table gives False.
    ''' </summary>
    Public Shared Function HasUsers() As Boolean
        Dim folderPath As String
        Dim hasUsersConnected As Boolean = False
        Dim SQLcmd As SqlCommand = New SqlCommand()
        Dim sqlConn As SqlConnection = New SqlConnection()
        sqlConn.ConnectionString = ActiveDBConnection()
        sqlConn.Close()

        While sqlConn.State = ConnectionState.Closed
            Try
                sqlConn.Open()
            Catch ex As Exception
                Throw
            End Try
        End While
        Dim reader As SqlDataReader

        SQLcmd.Connection = sqlConn
        SQLcmd.CommandType = CommandType.Text

        folderPath = Application.StartupPath

        SQLcmd.CommandText = "select * from users;"

        reader = SQLcmd.ExecuteReader()

        If reader.HasRows = True Then
            hasUsersConnected = True
        Else
            hasUsersConnected = False
        End If
        sqlConn.Close()
        Return hasUsersConnected
    End Function
End Class
End Namespace
