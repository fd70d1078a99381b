' Declares an empty class in the garviTec namespace, with no members.
Namespace garviTec
Public Class exit_button

End Class
End Namespace
