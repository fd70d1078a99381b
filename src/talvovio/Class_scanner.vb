Namespace talvovio
''' <summary>
''' Declares no members, so it holds no state and has no behaviour.
''' </summary>
Public Class Class_scanner

End Class
End Namespace
