Namespace talvovio
Public Class Form_profile

    Private Sub Form_profile_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadProfile()
    End Sub

    ''' <summary>
    ''' Fills the fields from the active profile of the open book. A new company has no profile row
    ''' yet, and then the fields stay empty.
    ''' </summary>
    Public Sub LoadProfile()
        If ActiveProfile_to_exist() Then
            TextBox_name.Text = ActiveProfile_to_name()
            TextBox_city.Text = ActiveProfile_to_city()
            TextBox_country.Text = ActiveProfile_to_country()
            TextBox_tel.Text = ActiveProfile_to_tel()
            TextBox_fax.Text = ActiveProfile_to_fax()
            TextBox_address.Text = ActiveProfile_to_OfficeAddress()
            TextBox_email.Text = ActiveProfile_to_email()
            TextBox_website.Text = ActiveProfile_to_website()
            TextBox_pobox.Text = ActiveProfile_to_pobox()
            PictureBox_logo.Image = ActiveProfile_to_logo_image()
        End If
    End Sub

    ''' <summary>
    ''' Writes the fields and the logo to the active profile. The update helpers change only an
    ''' existing active row, so when the book has none yet, the first save inserts it as profile 1.
    ''' </summary>
    Public Function SaveProfile() As Boolean
        If Not ActiveProfile_to_exist() Then
            Save_Profile_active_IT(1, True, TextBox_name.Text, TextBox_city.Text, TextBox_country.Text, TextBox_tel.Text, TextBox_fax.Text, TextBox_address.Text)
        End If
        SaveProfile = Save_Profile_To_active(TextBox_name.Text, TextBox_city.Text, TextBox_country.Text, TextBox_tel.Text, TextBox_fax.Text, TextBox_address.Text, TextBox_email.Text, TextBox_website.Text, TextBox_pobox.Text)
        If PictureBox_logo.Image IsNot Nothing Then
            Save_Profile_image_To_active(PictureBox_logo.Image)
        End If
    End Function

    Private Sub Button_logo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_logo.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' A file that is not an image (All files, or a typed name) makes Image.FromFile throw;
            ' the error is shown and the logo stays.
            Try
                PictureBox_logo.Image = Image.FromFile(OpenFileDialog1.FileName)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button_save_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_save.Click
        If SaveProfile() Then
            ' The main window's profile box shows the saved profile at once.
            If Application.OpenForms.Item("MDIParent1") IsNot Nothing Then
                MDIParent1.Label_profile_company.Text = ActiveProfile_to_name()
                MDIParent1.LabelLabel_profile_address.Text = ActiveProfile_to_OfficeAddress() & vbCrLf & ActiveProfile_to_OfficeAddress1()
                MDIParent1.LabelLabel_profile_tel.Text = ActiveProfile_to_tel() & vbCrLf & ActiveProfile_to_tel2()
            End If
            MsgBox("Profile has been saved")
            Close()
        Else
            MsgBox("Profile could not be saved")
        End If
    End Sub

    Private Sub Button_close_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_close.Click
        Close()
    End Sub
End Class
End Namespace
