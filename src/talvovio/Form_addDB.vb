Namespace talvovio
Public Class Form_addDB

    ''' <summary>
    ''' The Handles clause runs this once as the form loads, before it first appears.
    ''' </summary>
    Private Sub Form_addDB_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' The Handles clause runs this on each click of Button1.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    End Sub
End Class
End Namespace
