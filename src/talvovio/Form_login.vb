Namespace talvovio
''' <summary>
''' Both buttons only close the form. Cancel also returns DialogResult.Cancel, set in the designer.
''' </summary>
Public Class Form_login

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        ' The user name box takes the numeric user id; checkusers returns "_none_" for a wrong id
        ' or password, and the caller reads CheckBox1 once the form has closed.
        Dim usrName As String = Class_users.checkusers(Val(UsernameTextBox.Text), PasswordTextBox.Text)
        If usrName <> "_none_" Then
            Class_users.Talvovio_userid = Val(UsernameTextBox.Text)
            Class_users.Talvovio_userName = usrName
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
        End If
        Me.Close()
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        CheckBox1.Checked = False
        Me.Close()
    End Sub

End Class
End Namespace
