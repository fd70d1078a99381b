Namespace talvovio
Public Class Form_gold_labratory_profile

    Private Sub Form_gold_labratory_profile_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadProfile()
    End Sub

    ''' <summary>
    ''' Shows the active laboratory profile. A book without one gets the blank profile row first, so
    ''' the readers and UpdateGoldProfile have an active row to work on.
    ''' </summary>
    Public Sub LoadProfile()
        If Not ProfileExistinGold() Then
            AddBlankGoldProfile()
        End If
        TextBox_labName.Text = Gold_LabName()
        TextBox_manager.Text = Gold_Manager()
        TextBox_phone.Text = Gold_L_Phone1()
        TextBox_address.Text = Gold_L_Address()
        TextBox_city.Text = Gold_L_City()
        TextBox_text1.Text = Gold_Text1()
        TextBox_footer.Text = Gold_Footer()
    End Sub

    Public Function SaveProfile() As Boolean
        Return UpdateGoldProfile(TextBox_labName.Text, TextBox_phone.Text, TextBox_address.Text, TextBox_text1.Text, TextBox_city.Text, TextBox_manager.Text, TextBox_footer.Text)
    End Function

    Private Sub Button_save_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_save.Click
        If SaveProfile() Then
            MsgBox("Laboratory profile has been saved")
            Close()
        Else
            MsgBox("Laboratory profile could not be saved")
        End If
    End Sub

    Private Sub Button_close_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_close.Click
        Close()
    End Sub
End Class
End Namespace
