Namespace garviTec
Partial Class DataSet_onlyCashaccounts
    Partial Class accountsDataTable

    End Class

End Class
End Namespace
