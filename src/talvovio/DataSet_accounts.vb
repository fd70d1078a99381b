Namespace talvovio
Partial Class DataSet_accounts
End Class
End Namespace
