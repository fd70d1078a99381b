Imports System.Data.SqlServerCe
Namespace garviTec
''' <summary>
''' Accounts_list calls upidfinder unqualified and Accounts/customers_list call
''' Class_levels.upidfinder, so this is a module.
''' </summary>
Public Module Class_levels
    ''' <summary>
    ''' Root (level 0) INTERNAL of the account whose INTERNAL is given and whose LEVEL is level:
    ''' upid is followed once per level in the active company's accounts table (a level-2 account's
    ''' upid is its group, the group's upid its root).
    ''' </summary>
    Public Function upidfinder(ByVal internal As Decimal, ByVal level As Integer) As Decimal
        Dim sqlcnt As New SqlCeConnection("Data Source = " & companydatafile)
        Dim cmd1 As New SqlCeCommand("select upid from accounts where internal = @internal", sqlcnt)
        cmd1.Parameters.AddWithValue("@internal", internal)
        sqlcnt.Open()
        For i = 1 To level
            cmd1.Parameters("@internal").Value = internal
            internal = cmd1.ExecuteScalar()
        Next
        sqlcnt.Close()
        cmd1.Dispose()
        Return internal
    End Function
End Module
End Namespace
