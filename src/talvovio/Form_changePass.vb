Namespace talvovio
''' <summary>
''' Works on the user id and name that Form_login stores after a successful login; both are only
''' read here, never set.
''' </summary>
Public Class Form_changePass

    Private Sub Form_changePass_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label_user.Text = "User: " & Talvovio_userName
        TextBox_oldPass.Text = ""
        TextBox_pass1.Text = ""
        TextBox_pass2.Text = ""
    End Sub

    ''' <summary>
    ''' Sets the logged-in user's password. An empty or wrong old password, or two new entries that
    ''' differ, are refused and nothing is changed. Returns True when the new password was stored.
    ''' </summary>
    Public Function ChangePassword() As Boolean
        If TextBox_oldPass.Text = "" Then
            Label_message.Text = "Please enter your old password"
            Return False
        End If
        ' The old password is checked before the new entries are compared, so a wrong old password
        ' is reported even when the two new ones also differ.
        If Not checkPasswordUsers(Talvovio_userid, TextBox_oldPass.Text) Then
            Label_message.Text = "The old password is wrong"
            Return False
        End If
        ' Only equality is checked, so two empty new entries pass.
        If TextBox_pass1.Text <> TextBox_pass2.Text Then
            Label_message.Text = "Please enter the new password twice the same"
            Return False
        End If
        If ChangePassword_User(Talvovio_userid, TextBox_pass1.Text) Then
            Return True
        End If
        ' Reached only when ChangePassword_User returns False.
        Label_message.Text = "The password could not be changed"
        Return False
    End Function

    Private Sub Button_change_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_change.Click
        If ChangePassword() Then
            MsgBox("Your password has been changed")
            Close()
        Else
            ' Label_message holds the reason ChangePassword gave for refusing, shown again in a
            ' box.
            MsgBox(Label_message.Text)
            TextBox_oldPass.Focus()
        End If
    End Sub

    Private Sub Button_cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_cancel.Click
        Close()
    End Sub
End Class
End Namespace
