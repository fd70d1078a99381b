' Stand-in for the vendor's activation-key maker (Encryption.MakePassword, called by Form_buy's
' hidden button). Activation keys are made by the vendor only: this makes no key and refuses.
Namespace talvovio
Public Class Encryption
    Public Shared Function MakePassword(text As String, code As Integer) As String
        Throw New NotSupportedException("Activation keys are made by the vendor; this copy cannot make one.")
    End Function
End Class
End Namespace
