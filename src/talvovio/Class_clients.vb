' Reads and writes rows of the clients table in SQL Server through Shared functions. Each function
' opens its own SqlConnection from the string returned by Class_center.ActiveDBConnection and
' closes it before returning. Save_CLient inserts a client; CLient_update and
' Update_Client_tel_mobile rewrite columns of the rows matched by AccountID; the AccountID_to_
' functions read one column of the first matching row as text. No state is shared between calls
' and no call order is needed. Text values travel as parameters with Nothing turned into an empty
' string, while integer and flag values are spliced into the SQL text.
Imports System.Data
Imports System.Data.SqlClient
Namespace talvovio
''' <summary>
''' Holds only Shared functions, so callers use it without creating an instance.
''' </summary>
Public Class Class_clients

    ''' <summary>
    ''' Overwrites tel, address and DeliveryAddress on every clients row whose AccountID equals
    ''' _AccountID; the mobile column is not written. The return is the affected row count converted
    ''' to Boolean, so 0 rows gives False and 1 or more gives True.
    ''' </summary>
    Public Shared Function Update_Client_tel_mobile(_AccountID As Integer, _tel As String, _address As String, _DeliveryAddress As String) As Boolean
        Dim cmd As New SqlCommand()
        Dim conn As SqlConnection
        Dim result As Boolean = False

        conn = New SqlConnection()


        ' The connection string is fetched on every call, so whatever ActiveDBConnection returns
        ' at that moment is the database used.
        conn.ConnectionString = Class_center.ActiveDBConnection()

        ' Closing a connection that was never opened does nothing, so the state is still Closed
        ' when the loop below tests it.
        conn.Close()

        ' A failed Open is passed on to the caller. The Close just above leaves the state Closed,
        ' so the loop always makes one attempt.
        Do While conn.State = ConnectionState.Closed
            Try
                conn.Open()

            Catch ex As Exception
                Throw
            End Try

        Loop


        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        ' The account id is appended as decimal text rather than as a parameter; for _AccountID =
        ' 42 the filter reads where AccountID =42.
        cmd.CommandText = "update clients set [tel]= @tel" & _
             "  ,[address] = @address" & _
             ", DeliveryAddress = @DeliveryAddress" & _
             " where  AccountID =" & _AccountID.ToString
        ' If(x, "") sends an empty string when the caller passes Nothing, so these columns get ''
        ' rather than NULL.
        cmd.Parameters.AddWithValue("@tel", If(_tel, ""))
        cmd.Parameters.AddWithValue("@address", If(_address, ""))
        cmd.Parameters.AddWithValue("@DeliveryAddress", If(_DeliveryAddress, ""))

        Try
            ' ExecuteNonQuery returns an Integer that VB converts implicitly to Boolean: 0 becomes
            ' False and any other count becomes True.
            result = cmd.ExecuteNonQuery()
        Finally
            ' The Finally closes the connection whether the update succeeds or throws; an
            ' exception still reaches the caller after the close.
            conn.Close()
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Inserts one clients row with the id and AccountID values supplied by the caller. Optional
    ''' strings default to empty, the flags to False and the integers to 0, so a call with only the
    ''' five required arguments writes empty text, 0 for both flags and 0 for LastVoucherID and
    ''' imageAlbum. Returns True when the insert reports at least one affected row.
    ''' </summary>
    Public Shared Function Save_CLient(_parentID As Integer, _clientType As Integer, _id As Integer, _AccountID As Integer, _name As String, _
                                       Optional _description As String = "", _
                                       Optional _business As String = "", _
                                       Optional _HasBought As Boolean = False, _
                                       Optional _HasSell As Boolean = False, _
                                       Optional _LastVoucherID As Integer = 0, _
                                       Optional _phone As String = "", _
                                       Optional _tel As String = "", _
                                       Optional _tel2 As String = "", _
                                       Optional _mobile As String = "", _
                                       Optional _mobile2 As String = "", _
                                       Optional _fax As String = "", _
                                       Optional _fax2 As String = "", _
                                       Optional _address As String = "", _
                                       Optional _city As String = "", _
                                       Optional _country As String = "", _
                                       Optional _billingAddress As String = "", _
                                       Optional _BillingEmail As String = "", _
                                       Optional _DeliveryAddress As String = "", _
                                       Optional _DeliveryEmail As String = "", _
                                       Optional _image As Image = Nothing, _
                                       Optional _imageAlbum As Integer = 0 _
                                       ) As Boolean

        Dim cmd As New SqlCommand()
        Dim conn As SqlConnection
        Dim result As Boolean = False

        conn = New SqlConnection()


        conn.ConnectionString = Class_center.ActiveDBConnection()

        conn.Close()

        Do While conn.State = ConnectionState.Closed
            Try
                conn.Open()

            Catch ex As Exception
                Throw
            End Try

        Loop

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        ' The column list and the VALUES list must stay in the same order. id, AccountID, the two
        ' flags, LastVoucherID and imageAlbum are spliced in as text, and the rest are named
        ' parameters bound below. Example: _HasBought = True, _HasSell = False and _LastVoucherID
        ' = 7 produce the fragment ,1,0,7 between @business and @phone.
        cmd.CommandText = "INSERT INTO clients([id],[AccountID],[name],[description],[business],[HasBought],[HasSell],[LastVoucherID],[phone],[tel],[tel2],[mobile],[mobile2],[fax],[fax2],[address],[city],[country],[billingAddress],[BillingEmail],[DeliveryAddress],[DeliveryEmail],[imageAlbum]) VALUES " & _
                            "(" & _id.ToString & "," & _AccountID.ToString & ",@name" & _
                            ",@description" & _
                            ",@business" & _
                            "," & IIf(_HasBought = True, "1", "0") & "," & IIf(_HasSell = True, "1", "0") & "," & _LastVoucherID.ToString & "" & _
                            ",@phone" & _
                            ",@tel" & _
                            ",@tel2" & _
                            ",@mobile" & _
                            ",@mobile2" & _
                            ",@fax" & _
                            ",@fax2" & _
                            ",@address" & _
                            ",@city" & _
                            ",@country" & _
                            ",@billingAddress" & _
                            ",@BillingEmail" & _
                            ",@DeliveryAddress" & _
                            ",@DeliveryEmail" & _
                            "," & _imageAlbum.ToString & _
                            ")"
        ' Every @ placeholder in the text above needs a matching AddWithValue here, or
        ' ExecuteNonQuery fails. AddWithValue infers the type from the .NET String, so each value
        ' is sent as nvarchar.
        cmd.Parameters.AddWithValue("@name", If(_name, ""))
        cmd.Parameters.AddWithValue("@description", If(_description, ""))
        cmd.Parameters.AddWithValue("@business", If(_business, ""))
        cmd.Parameters.AddWithValue("@phone", If(_phone, ""))
        cmd.Parameters.AddWithValue("@tel", If(_tel, ""))
        cmd.Parameters.AddWithValue("@tel2", If(_tel2, ""))
        cmd.Parameters.AddWithValue("@mobile", If(_mobile, ""))
        cmd.Parameters.AddWithValue("@mobile2", If(_mobile2, ""))
        cmd.Parameters.AddWithValue("@fax", If(_fax, ""))
        cmd.Parameters.AddWithValue("@fax2", If(_fax2, ""))
        cmd.Parameters.AddWithValue("@address", If(_address, ""))
        cmd.Parameters.AddWithValue("@city", If(_city, ""))
        cmd.Parameters.AddWithValue("@country", If(_country, ""))
        cmd.Parameters.AddWithValue("@billingAddress", If(_billingAddress, ""))
        cmd.Parameters.AddWithValue("@BillingEmail", If(_BillingEmail, ""))
        cmd.Parameters.AddWithValue("@DeliveryAddress", If(_DeliveryAddress, ""))
        cmd.Parameters.AddWithValue("@DeliveryEmail", If(_DeliveryEmail, ""))

        Try
            result = cmd.ExecuteNonQuery()
        Finally
            conn.Close()
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Rewrites every listed column of the clients rows whose AccountID equals _AccountID. Omitted
    ''' optional arguments therefore overwrite stored values with empty text or 0 instead of leaving
    ''' them as they were. Unlike Save_CLient, it also writes parentid from _parentID.
    ''' </summary>
    Public Shared Function CLient_update(_parentID As Integer, _clientType As Integer, _id As Integer, _AccountID As Integer, _name As String, _
                                       Optional _description As String = "", _
                                       Optional _business As String = "", _
                                       Optional _HasBought As Boolean = False, _
                                       Optional _HasSell As Boolean = False, _
                                       Optional _LastVoucherID As Integer = 0, _
                                       Optional _phone As String = "", _
                                       Optional _tel As String = "", _
                                       Optional _tel2 As String = "", _
                                       Optional _mobile As String = "", _
                                       Optional _mobile2 As String = "", _
                                       Optional _fax As String = "", _
                                       Optional _fax2 As String = "", _
                                       Optional _address As String = "", _
                                       Optional _city As String = "", _
                                       Optional _country As String = "", _
                                       Optional _billingAddress As String = "", _
                                       Optional _BillingEmail As String = "", _
                                       Optional _DeliveryAddress As String = "", _
                                       Optional _DeliveryEmail As String = "", _
                                       Optional _image As Image = Nothing, _
                                       Optional _imageAlbum As Integer = 0 _
                                       ) As Boolean

        Dim cmd As New SqlCommand()
        Dim conn As SqlConnection
        Dim result As Boolean = False

        conn = New SqlConnection()


        conn.ConnectionString = Class_center.ActiveDBConnection()

        conn.Close()

        Do While conn.State = ConnectionState.Closed
            Try
                conn.Open()

            Catch ex As Exception
                Throw
            End Try

        Loop

        cmd.Connection = conn
        cmd.CommandType = CommandType.Text
        ' AccountID is set to the same value the WHERE clause matches, so the matched rows keep
        ' their account. Example: _AccountID = 42 and _HasBought = True give [AccountID]=42,
        ' [HasBought] = 1 and the filter where ( AccountID = 42 ).
        cmd.CommandText = "update clients set [AccountID]=" & _AccountID.ToString & _
                            ", [name]=@name" & _
                            ", [description] = @description" & _
                            ", [business] = @business" & _
                            ", [HasBought] = " & IIf(_HasBought, "1", "0") & "" & _
                            ", [HasSell] = " & IIf(_HasSell, "1", "0") & "" & _
                            ", [LastVoucherID] = " & _LastVoucherID.ToString & "" & _
                            ", [phone] = @phone" & _
                            ", [tel] = @tel" & _
                            ", [tel2] = @tel2" & _
                            ", [mobile] = @mobile" & _
                            ", [mobile2] = @mobile2" & _
                            ", [fax] = @fax" & _
                            ", [fax2] = @fax2" & _
                            ", [address] = @address" & _
                            ", [city] = @city" & _
                            ", [country] = @country" & _
                            ", [billingAddress] = @billingAddress" & _
                            ", [BillingEmail] = @BillingEmail" & _
                            ", [DeliveryAddress] = @DeliveryAddress" & _
                            ", [DeliveryEmail] = @DeliveryEmail" & _
                            ", [imageAlbum] = " & _imageAlbum.ToString & "" & _
                            ", [parentid] = " & _parentID.ToString & "" & _
                            " where ( AccountID = " & _AccountID.ToString & " )"
        ' These are the same parameters as in Save_CLient; their names must match the placeholders
        ' in the SET list.
        cmd.Parameters.AddWithValue("@name", If(_name, ""))
        cmd.Parameters.AddWithValue("@description", If(_description, ""))
        cmd.Parameters.AddWithValue("@business", If(_business, ""))
        cmd.Parameters.AddWithValue("@phone", If(_phone, ""))
        cmd.Parameters.AddWithValue("@tel", If(_tel, ""))
        cmd.Parameters.AddWithValue("@tel2", If(_tel2, ""))
        cmd.Parameters.AddWithValue("@mobile", If(_mobile, ""))
        cmd.Parameters.AddWithValue("@mobile2", If(_mobile2, ""))
        cmd.Parameters.AddWithValue("@fax", If(_fax, ""))
        cmd.Parameters.AddWithValue("@fax2", If(_fax2, ""))
        cmd.Parameters.AddWithValue("@address", If(_address, ""))
        cmd.Parameters.AddWithValue("@city", If(_city, ""))
        cmd.Parameters.AddWithValue("@country", If(_country, ""))
        cmd.Parameters.AddWithValue("@billingAddress", If(_billingAddress, ""))
        cmd.Parameters.AddWithValue("@BillingEmail", If(_BillingEmail, ""))
        cmd.Parameters.AddWithValue("@DeliveryAddress", If(_DeliveryAddress, ""))
        cmd.Parameters.AddWithValue("@DeliveryEmail", If(_DeliveryEmail, ""))


        Try
            result = cmd.ExecuteNonQuery()
        Finally
            conn.Close()
        End Try
        ' True when at least one row matched the account; an unknown AccountID returns False
        ' without an error.
        Return (result)
    End Function
    ''' <summary>
    ''' Returns the DeliveryAddress of the first clients row whose AccountID matches, or an empty
    ''' string when no row matches.
    ''' </summary>
    Public Shared Function AccountID_to_DeliveryAddress(_AccountID As Integer) As String
        Dim address As String


        ' A new connection is opened for every lookup, so reading three columns of one account
        ' through these functions opens three connections in turn.
        Dim command As New SqlCommand
        Dim connection As SqlConnection
        connection = New SqlConnection()


        connection.ConnectionString = Class_center.ActiveDBConnection()

        connection.Close()

        Do While connection.State = ConnectionState.Closed
            Try
                connection.Open()

            Catch ex As Exception
                Throw
            End Try

        Loop

        command.Connection = connection
        Dim nn As String
        command.CommandType = CommandType.Text
        nn = Application.StartupPath
        ' select * fetches the whole row although only one column is read, and that column is then
        ' looked up by name.
        command.CommandText = "select * from clients where AccountID =" & _AccountID.ToString

        Dim cs As SqlDataReader
        cs = command.ExecuteReader

        address = ""

        ' HasRows guards the single Read, so with no match the empty string set above is returned.
        ' With several matching rows only the first one the server returns is used, since the
        ' query has no ORDER BY.
        If cs.HasRows = True Then
            cs.Read()

            ' A NULL column comes back as DBNull, whose ToString is an empty string, so NULL and
            ' '' both give ''.
            address = cs("DeliveryAddress").ToString
        End If

        ' The value has already been copied into address before the connection closes.
        connection.Close()
        Return address
    End Function
    ''' <summary>
    ''' Same lookup as AccountID_to_DeliveryAddress, returning the mobile column instead.
    ''' </summary>
    Public Shared Function AccountID_to_mobile(_AccountID As Integer) As String
        Dim address As String


        Dim command As New SqlCommand
        Dim connection As SqlConnection
        connection = New SqlConnection()


        connection.ConnectionString = Class_center.ActiveDBConnection()

        connection.Close()

        Do While connection.State = ConnectionState.Closed
            Try
                connection.Open()

            Catch ex As Exception
                Throw
            End Try

        Loop

        command.Connection = connection
        Dim nn As String
        command.CommandType = CommandType.Text
        nn = Application.StartupPath
        command.CommandText = "select * from clients where AccountID =" & _AccountID.ToString

        Dim cs As SqlDataReader
        cs = command.ExecuteReader

        address = ""

        If cs.HasRows = True Then
            cs.Read()

            ' A stored NULL and a missing row both yield an empty string, so callers cannot tell
            ' them apart.
            address = cs("mobile").ToString
        End If

        connection.Close()
        Return address
    End Function
    ''' <summary>
    ''' Same lookup, returning the tel column as text exactly as stored, with no formatting.
    ''' </summary>
    Public Shared Function AccountID_to_tel(_AccountID As Integer) As String
        Dim address As String


        Dim command As New SqlCommand
        Dim connection As SqlConnection
        connection = New SqlConnection()


        connection.ConnectionString = Class_center.ActiveDBConnection()

        connection.Close()

        Do While connection.State = ConnectionState.Closed
            Try
                connection.Open()

            Catch ex As Exception
                Throw
            End Try

        Loop

        command.Connection = connection
        Dim nn As String
        command.CommandType = CommandType.Text
        nn = Application.StartupPath
        command.CommandText = "select * from clients where AccountID =" & _AccountID.ToString

        Dim cs As SqlDataReader
        cs = command.ExecuteReader

        address = ""

        If cs.HasRows = True Then
            cs.Read()

            address = cs("tel").ToString
        End If

        connection.Close()
        Return address
    End Function
    ''' <summary>
    ''' Same lookup, returning the address column.
    ''' </summary>
    Public Shared Function AccountID_to_address(_AccountID As Integer) As String
        Dim address As String


        Dim command As New SqlCommand
        Dim connection As SqlConnection
        connection = New SqlConnection()


        connection.ConnectionString = Class_center.ActiveDBConnection()

        connection.Close()

        Do While connection.State = ConnectionState.Closed
            Try
                connection.Open()

            Catch ex As Exception
                Throw
            End Try

        Loop

        command.Connection = connection
        Dim nn As String
        command.CommandType = CommandType.Text
        nn = Application.StartupPath
        command.CommandText = "select * from clients where AccountID =" & _AccountID.ToString

        Dim cs As SqlDataReader
        cs = command.ExecuteReader

        address = ""

        If cs.HasRows = True Then
            cs.Read()

            ' Callers get '' for an unknown account as well as for a stored NULL or empty address.
            address = cs("address").ToString
        End If

        connection.Close()
        Return address
    End Function
End Class
End Namespace
