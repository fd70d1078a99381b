Imports System.Data.OleDb
Imports System.Data.SqlClient
Namespace talvovio
Public Class Class_invoices
    ''' <summary>
    ''' Writes one row to Invoice_header; _voucherNo goes into the id column. The Boolean result
    ''' comes from the row count of the insert, so one inserted row gives True. Any database
    ''' exception reaches the caller after the Finally has closed the connection.
    ''' </summary>
    Public Shared Function PostNewInvoice(_voucherNo As Integer, _CurrencyID As Integer, _vtype As Integer, _date As Date, _fdate As String, _invoiceno As String, _refno As String, _description As String, _clientID As Integer, _deliveryAddress As String, _SalesPersonID As Integer, _PrintTextHeader As String, _PrintTextFooter As String) As Boolean
        Dim SQLcmd As SqlCommand = New SqlCommand()
        Dim sqlConn As SqlConnection = New SqlConnection()
        sqlConn.ConnectionString = ActiveDBConnection()
        ' A new connection is already closed, so this Close has no effect and the loop below opens
        ' it.
        sqlConn.Close()
        ' If Open succeeds the state leaves Closed and the loop ends. If Open fails, the Catch
        ' rethrows, so the call ends with that exception instead of trying again.
        While sqlConn.State = ConnectionState.Closed
            Try
                sqlConn.Open()
            Catch ex As Exception
                Throw
            End Try
        End While

        SQLcmd.Connection = sqlConn
        SQLcmd.CommandType = CommandType.Text


        Dim imageConverter As ImageConverter = New ImageConverter()
        ' Parameters are bound by name, so the order in which they are added below does not have
        ' to follow the column list. It does not matter, for example, that @type comes before
        ' @CurrencyID. Each placeholder here must have a parameter with the same name.
        SQLcmd.CommandText = "INSERT INTO [Invoice_header] ([id],[CurrencyID], [type],[date], [fdate], [invno], [refno], [description], [clientID],[deliveryAddress], [SalesPersonID], [PrintTextHeader], [PrintTextFooter]) VALUES (@id, @CurrencyID, @type, @date, @fdate, @invno, @refno, @description, @clientID, @deliveryAddress, @SalesPersonID, @PrintTextHeader, @PrintTextFooter)"


        ' In this SqlParameter constructor the tenth argument is the value that is sent. The
        ' source column, row version and the three empty schema strings only matter when the
        ' parameter is used with a data adapter.
        SQLcmd.Parameters.Add(New SqlParameter("@id", SqlDbType.Int, 0, ParameterDirection.Input, 0, 0, "id", DataRowVersion.Current, False, _voucherNo, "", "", ""))
        SQLcmd.Parameters.Add(New SqlParameter("@type", SqlDbType.Int, 0, ParameterDirection.Input, 0, 0, "type", DataRowVersion.Current, False, _vtype, "", "", ""))
        SQLcmd.Parameters.Add(New SqlParameter("@CurrencyID", SqlDbType.Int, 0, ParameterDirection.Input, 0, 0, "CurrencyID", DataRowVersion.Current, False, _CurrencyID, "", "", ""))
        ' SqlDbType.Date stores only the calendar part of _date, so the time of day is dropped.
        ' _fdate is sent separately as fixed-length text.
        SQLcmd.Parameters.Add(New SqlParameter("@date", SqlDbType.Date, 0, ParameterDirection.Input, 0, 0, "date", DataRowVersion.Current, False, _date, "", "", ""))
        SQLcmd.Parameters.Add(New SqlParameter("@fdate", SqlDbType.NChar, 0, ParameterDirection.Input, 0, 0, "fdate", DataRowVersion.Current, False, _fdate, "", "", ""))
        SQLcmd.Parameters.Add(New SqlParameter("@invno", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "invno", DataRowVersion.Current, False, _invoiceno, "", "", ""))
        SQLcmd.Parameters.Add(New SqlParameter("@refno", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "refno", DataRowVersion.Current, False, _refno, "", "", ""))
        SQLcmd.Parameters.Add(New SqlParameter("@description", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "description", DataRowVersion.Current, False, _description, "", "", ""))
        SQLcmd.Parameters.Add(New SqlParameter("@clientID", SqlDbType.Int, 0, ParameterDirection.Input, 0, 0, "clientID", DataRowVersion.Current, False, _clientID, "", "", ""))
        SQLcmd.Parameters.Add(New SqlParameter("@deliveryAddress", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "deliveryAddress", DataRowVersion.Current, False, _deliveryAddress, "", "", ""))
        SQLcmd.Parameters.Add(New SqlParameter("@SalesPersonID", SqlDbType.Int, 0, ParameterDirection.Input, 0, 0, "SalesPersonID", DataRowVersion.Current, False, _SalesPersonID, "", "", ""))
        SQLcmd.Parameters.Add(New SqlParameter("@PrintTextHeader", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "PrintTextHeader", DataRowVersion.Current, False, _PrintTextHeader, "", "", ""))
        SQLcmd.Parameters.Add(New SqlParameter("@PrintTextFooter", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "PrintTextFooter", DataRowVersion.Current, False, _PrintTextFooter, "", "", ""))


        ' ExecuteNonQuery returns the number of rows affected. Assigning that Integer to a Boolean
        ' gives True for any nonzero count: 1 becomes True and 0 becomes False.
        Dim isinserted As Boolean
        Try
            isinserted = SQLcmd.ExecuteNonQuery()
        Finally
            sqlConn.Close()
        End Try
        Return isinserted
    End Function

    ''' <summary>
    ''' Removes every invoice_details row whose invoiceID equals _id, which is the key that
    ''' PostNewInvoice_rows writes into that column. It returns True when at least one row was
    ''' deleted and False when none matched.
    ''' </summary>
    Public Shared Function DeleteInvoice_rows(_id As Integer) As Boolean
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


        Dim imageConverter As ImageConverter = New ImageConverter()

        ' _id is an Integer, so only its digits, with an optional minus sign, are joined into the
        ' SQL. For example, _id = 42 gives "where invoiceID = 42".
        SQLcmd.CommandText = "DELETE From [invoice_details]  where invoiceID = " + _id.ToString
        ' The deleted-row count becomes a Boolean. Three deleted rows give 3, which becomes True;
        ' no matching rows give 0, which becomes False.
        Dim isinserted As Boolean = SQLcmd.ExecuteNonQuery()
        sqlConn.Close()

        Return isinserted
    End Function

    ''' <summary>
    ''' Writes one detail row tied to a header through _invoiceID, with _sortno stored next to it.
    ''' The result and the way errors are handled are the same as for PostNewInvoice.
    ''' </summary>
    Public Shared Function PostNewInvoice_rows(_id As Integer, _vtype As Integer, _invoiceID As Integer, _sortno As Integer, _itemID As Integer, _qty As Decimal, _price As Decimal, _itemDescrption As String, _serialno As String) As Boolean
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


        Dim imageConverter As ImageConverter = New ImageConverter()
        ' The column names and parameter names must keep the same spelling. If they are renamed,
        ' change both together.
        SQLcmd.CommandText = "INSERT INTO [invoice_details] ([id], [vtype], [invoiceID], [sortno], [itemID], [qty], [price], [itemDescrption], [serialno]) VALUES (@id,@vtype, @invoiceID, @sortno, @itemID, @qty, @price, @itemDescrption,@serialno)"

        SQLcmd.Parameters.Add(New SqlParameter("@id", SqlDbType.Int, 0, ParameterDirection.Input, 0, 0, "id", DataRowVersion.Current, False, _id, "", "", ""))
        SQLcmd.Parameters.Add(New SqlParameter("@vtype", SqlDbType.Int, 0, ParameterDirection.Input, 0, 0, "vtype", DataRowVersion.Current, False, _vtype, "", "", ""))
        SQLcmd.Parameters.Add(New SqlParameter("@invoiceID", SqlDbType.Int, 0, ParameterDirection.Input, 0, 0, "invoiceID", DataRowVersion.Current, False, _invoiceID, "", "", ""))
        SQLcmd.Parameters.Add(New SqlParameter("@sortno", SqlDbType.Int, 0, ParameterDirection.Input, 0, 0, "sortno", DataRowVersion.Current, False, _sortno, "", "", ""))
        SQLcmd.Parameters.Add(New SqlParameter("@itemID", SqlDbType.Int, 0, ParameterDirection.Input, 0, 0, "itemID", DataRowVersion.Current, False, _itemID, "", "", ""))
        ' Quantity is declared as decimal with precision 18 and scale 3. Price, below, uses scale
        ' 2.
        SQLcmd.Parameters.Add(New SqlParameter("@qty", SqlDbType.Decimal, 0, ParameterDirection.Input, 18, 3, "qty", DataRowVersion.Current, False, _qty, "", "", ""))
        SQLcmd.Parameters.Add(New SqlParameter("@price", SqlDbType.Decimal, 0, ParameterDirection.Input, 18, 2, "price", DataRowVersion.Current, False, _price, "", "", ""))
        SQLcmd.Parameters.Add(New SqlParameter("@itemDescrption", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "itemDescrption", DataRowVersion.Current, False, _itemDescrption, "", "", ""))
        SQLcmd.Parameters.Add(New SqlParameter("@serialno", SqlDbType.NVarChar, 0, ParameterDirection.Input, 0, 0, "serialno", DataRowVersion.Current, False, _serialno, "", "", ""))


        ' A nonzero row count becomes True. Exceptions reach the caller after the Finally closes
        ' the connection.
        Dim isinserted As Boolean
        Try
            isinserted = SQLcmd.ExecuteNonQuery()
        Finally
            sqlConn.Close()
        End Try
        Return isinserted
    End Function


End Class
End Namespace
