Namespace garviTec
Partial Class DataSet_accounts_report

    Partial Class accountsDataTable

    End Class

End Class
End Namespace
