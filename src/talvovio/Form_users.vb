' Collects a new user's ID, name, password, email and branch, checks them, then passes them to
' AddUser and closes the form. On load the branch list comes from listofbranches, and the ID box
' accepts only digits.
Namespace talvovio
Public Class Form_users

    Private Sub TextBox_userID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_userID.TextChanged
        ' An emptied box is refilled with 0 and selected, so the next digit typed replaces it.
        If TextBox_userID.Text = "" Then
            TextBox_userID.Text = 0
            TextBox_userID.SelectAll()
        End If

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Names are trimmed before the length check, so " bob " counts as 3 characters and is
        ' rejected.
        If TextBox_UserName.Text.Trim.Length < 4 Then
            MsgBox("Please enter a name for user")
            TextBox_UserName.Focus()
        Else
            ' The two passwords are compared after trimming, but AddUser receives the untrimmed
            ' TextBox_pass1 text.
            If TextBox_pass1.Text.Trim <> TextBox_pass2.Text.Trim Then
                MsgBox("Please enter password twist same in textbox of passwords")
                TextBox_pass1.Focus()
            Else

                If TextBox_userID.Text.Trim.Length = 0 Then
                    MsgBox("Please select a digit for user ID")
                    TextBox_userID.Focus()

                Else

                    If CheckBox1.Checked = True Then

                        AddUser(TextBox_userID.Text, TextBox_pass1.Text, TextBox_UserName.Text, TextBox_Email.Text, ComboBox1.Text, True)
                    Else
                        AddUser(TextBox_userID.Text, TextBox_pass1.Text, TextBox_UserName.Text, TextBox_Email.Text, ComboBox1.Text, False)
                    End If
                    MsgBox("User:" & TextBox_UserName.Text & " has been added")
                    Close()

                End If
            End If

        End If

    End Sub

    Private Sub TextBox_userID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_userID.KeyPress
        Dim chararacteres As String
        chararacteres = "0123456789"

        ' Control characters such as Backspace still pass, so digits can be deleted; any other
        ' non-digit key is swallowed by setting Handled.
        If (chararacteres.IndexOf(e.KeyChar) = -1) AndAlso Not Char.IsControl(e.KeyChar) Then
            MsgBox("Please enter digit only for user ID")
            e.Handled = True

        End If


    End Sub

    Private Sub Form_users_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim liste_inventory As List(Of String)
        liste_inventory = listofbranches()
        For i = 0 To liste_inventory.Count - 1
            ComboBox1.Items.Add(liste_inventory(i))
        Next
        ' If listofbranches returns no branches, the branch text falls back to 1.
        If ComboBox1.Items.Count > 0 Then
            ComboBox1.SelectedIndex = 0
        Else
            ComboBox1.Text = 1
        End If


    End Sub
End Class
End Namespace
