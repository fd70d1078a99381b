Imports System.Data.SqlClient
Namespace talvovio
Public Class Class_vouchers


    ''' <summary>
    ''' Voucher type codes stored in the VoucherType columns and turned into labels by
    ''' TypeofVoucher. They are Shared fields, not constants, so the Select Case in TypeofVoucher
    ''' compares against whatever values they hold at run time.
    ''' </summary>
    Public Shared VoucherType_expense_payment As Integer = 61

    Public Shared VoucherType_Cash_payment As Integer = 50
    Public Shared VoucherType_Cash_Receive As Integer = 51


    Public Shared VoucherType_invoice As Integer = 2
    Public Shared VoucherType_purchase As Integer = 1


    Public Shared Type_details_account_cash As Integer = 1
    Public Shared Type_details_account_customer As Integer = 2
    Public Shared Type_details_account_vendor As Integer = 3
    Public Shared Type_details_account_inventory As Integer = 4

    ''' <summary>
    ''' Saves a voucher header. It first deletes every header and detail row with the same
    ''' voucherid, then inserts one header row, so calling it again for an existing voucher replaces
    ''' it. Because the details are deleted too, detail lines must be written with
    ''' insertvouchersdetails after this call, not before. The result is the insert's row count
    ''' converted to Boolean: 0 gives False, any other count gives True.
    ''' </summary>
    Public Shared Function insertvouchersHeader(ByVal _id As Integer, ByVal _voucherid As Integer, ByVal _RefID As String, ByVal _isTemp As Boolean, ByVal _date As Date, ByVal _EntryDate As Date, ByVal _operatorID As Integer, ByVal _comments As String, ByVal _VoucherType As Integer, ByVal _StoreID As Integer, ByVal _currencyID As Integer, ByVal _CurrencyRate As Decimal) As Boolean

        ' The operatorID argument is discarded, and Class_users.Talvovio_userid is stored instead.
        _operatorID = Class_users.Talvovio_userid
        Dim mycmd As New SqlClient.SqlCommand
        Using conn As New SqlClient.SqlConnection
            conn.ConnectionString = Class_center.ActiveDBConnection
            ' Close on a connection that was never opened does nothing. The state check below then
            ' opens it, and any failure to open is rethrown to the caller.
            conn.Close()
Reopen:
            If conn.State = ConnectionState.Closed Then
                Try
                    conn.Open()
                Catch ex As Exception
                    Throw
                End Try
            End If
            mycmd.Connection = conn
            mycmd.CommandType = CommandType.Text
            ' The two deletes and the insert run as separate statements on one connection with no
            ' transaction around them, so rows removed here stay removed if the insert then
            ' throws.
            mycmd.CommandText = "delete from voucher_hdr where ( voucherid  =  " & _voucherid.ToString & ")"
            Dim affectedrows As Boolean = mycmd.ExecuteNonQuery()
            mycmd.CommandText = "delete from voucher_dtls where ( voucherid  =  " & _voucherid.ToString & ")"
            affectedrows = mycmd.ExecuteNonQuery()



            ' Numeric arguments are concatenated into the SQL text, while the strings, the flag,
            ' the dates and the rate are passed as parameters. _RefID and _comments must not be
            ' Nothing, since ToString is called on them.
            mycmd.CommandText = "insert into voucher_hdr ( [id], [voucherid], [RefID], [isTemp], [date], [EntryDate] , [operatorID], [comments] ,[VoucherType] , [StoreID] ,  [currencyID], [CurrencyRate]) values (" & _id.ToString & ", " & _voucherid.ToString & ", @RefID, @isTemp, @date, @EntryDate, " & _operatorID.ToString & ", @comments, " & _VoucherType.ToString & ", " & _StoreID.ToString & ", " & _currencyID.ToString & ", @CurrencyRate)"
            mycmd.Parameters.AddWithValue("@RefID", _RefID.ToString)
            mycmd.Parameters.AddWithValue("@comments", _comments.ToString)
            mycmd.Parameters.AddWithValue("@isTemp", _isTemp)
            ' Only the calendar day of each date is kept; the time of day becomes midnight.
            mycmd.Parameters.AddWithValue("@date", _date.Date)
            mycmd.Parameters.AddWithValue("@EntryDate", _EntryDate.Date)
            mycmd.Parameters.AddWithValue("@CurrencyRate", _CurrencyRate)

            affectedrows = mycmd.ExecuteNonQuery()
            conn.Close()
            Return affectedrows
        End Using


    End Function


    ''' <summary>
    ''' Inserts one detail line of a voucher and deletes nothing. It should follow
    ''' insertvouchersHeader for the same voucherid, which clears the old lines, and nothing here
    ''' stops a repeated call from inserting the same line again.
    ''' </summary>
    Public Shared Function insertvouchersdetails(ByVal _ID As Integer, ByVal _sortno As Integer, ByVal _accountID As Integer, ByVal _accountName As String, ByVal _description As String, ByVal _debit As Decimal, ByVal _credit As Decimal, ByVal _StoreID As Integer, ByVal _CurrencyID As Integer, ByVal _CurrencyRate As Decimal, ByVal _CurrencyName As String, ByVal _voucherid As Integer, ByVal _date As Date, ByVal _op_accountID As Integer, ByVal _op_accountName As String, ByVal _vouchertype As Integer, ByVal _org_debit As Decimal, ByVal _org_credit As Decimal) As Boolean

        Dim mycmd As New SqlClient.SqlCommand
        Using conn As New SqlClient.SqlConnection
            conn.ConnectionString = Class_center.ActiveDBConnection
            conn.Close()
Reopen:
            If conn.State = ConnectionState.Closed Then
                Try
                    conn.Open()
                Catch ex As Exception
                    Throw
                End Try
            End If
            mycmd.Connection = conn
            mycmd.CommandType = CommandType.Text
            mycmd.CommandText = "insert into voucher_dtls ([ID],[sortno],[accountID],[accountName],[description],[debit],[credit],[StoreID],[CurrencyID],[CurrencyRate],[CurrencyName],[voucherid], [vdate],[op_accountID],[op_accountName], [vouchertype], [OrgCurency_debit], [OrgCurency_credit])VALUES(" & _ID.ToString & " ," & _sortno.ToString & ", " & _accountID.ToString & ", @accountName, @description, @debit, @credit, " & _StoreID.ToString & ", " & _CurrencyID.ToString & ", @CurrencyRate, @CurrencyName," & _voucherid.ToString & ", @vdate, " & _op_accountID.ToString & ",@op_accountName , " & _vouchertype.ToString & ", @org_debit, @org_credit)"
            ' accountName must not be Nothing. Description, currency name and op_accountName fall
            ' back to an empty string when they are Nothing.
            mycmd.Parameters.AddWithValue("@accountName", _accountName.ToString)
            mycmd.Parameters.AddWithValue("@description", If(_description, ""))
            mycmd.Parameters.AddWithValue("@CurrencyName", If(_CurrencyName, ""))
            mycmd.Parameters.AddWithValue("@op_accountName", If(_op_accountName, ""))
            mycmd.Parameters.AddWithValue("@debit", _debit)
            mycmd.Parameters.AddWithValue("@credit", _credit)
            mycmd.Parameters.AddWithValue("@CurrencyRate", _CurrencyRate)
            mycmd.Parameters.AddWithValue("@vdate", _date.Date)
            mycmd.Parameters.AddWithValue("@org_debit", _org_debit)
            mycmd.Parameters.AddWithValue("@org_credit", _org_credit)
            ' The row count from ExecuteNonQuery becomes True when one or more rows were inserted
            ' and False for zero.
            Dim affectedrows As Boolean = mycmd.ExecuteNonQuery()
            conn.Close()
            Return affectedrows
        End Using


    End Function

    ''' <summary>
    ''' Returns a display label for a voucher type code: for example, 61 gives "Expense Voucher".
    ''' Any code not listed, including 0, gives an empty string.
    ''' </summary>
    Public Shared Function TypeofVoucher(ByVal _vouchertype As Integer) As String
        Select Case _vouchertype
            Case VoucherType_purchase : Return "Purchase Voucher"
            Case VoucherType_invoice : Return "Sales Voucher"
            Case VoucherType_expense_payment : Return "Expense Voucher"
            Case VoucherType_Cash_payment : Return "Cash payment"
            Case VoucherType_Cash_Receive : Return "Cash Receive"


            Case Else : Return ""
        End Select
    End Function


    ''' <summary>
    ''' Removes a voucher's header row and all of its detail rows by voucherid. The returned Boolean
    ''' reflects only the detail delete, so a voucher with a header but no details returns False.
    ''' </summary>
    Public Shared Function Delete_vouchers(ByVal _voucherid As Integer) As Boolean
        Dim mycmd As New SqlClient.SqlCommand
        Dim conn As New SqlClient.SqlConnection
        conn.ConnectionString = Class_center.ActiveDBConnection
        conn.Close()
Reopen:
        If conn.State = ConnectionState.Closed Then
            Try
                conn.Open()
            Catch ex As Exception
                Throw
            End Try
        End If
        mycmd.Connection = conn
        mycmd.CommandType = CommandType.Text
        mycmd.CommandText = "delete from voucher_hdr where ( voucherid  =  " & _voucherid.ToString & ")"
        Dim affectedrows As Boolean = mycmd.ExecuteNonQuery()
        mycmd.CommandText = "delete from voucher_dtls where ( voucherid  =  " & _voucherid.ToString & ")"
        affectedrows = mycmd.ExecuteNonQuery()
        conn.Close()
        Return affectedrows

    End Function

End Class
End Namespace
