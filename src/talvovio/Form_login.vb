Namespace garviTec
''' <summary>
''' Both buttons only close the form. Cancel also returns DialogResult.Cancel, set in the designer.
''' </summary>
Public Class LoginForm1

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click

        Me.Close()
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click

        Me.Close()
    End Sub

End Class
End Namespace
