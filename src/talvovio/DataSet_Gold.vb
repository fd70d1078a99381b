Namespace talvovio
Partial Class DataSet_Gold

    Partial Class Gold_testsDataTable

    End Class

End Class
End Namespace
