Namespace garviTec
''' <summary>
''' Help > About: the product name and version of this build.
''' </summary>
Public Class About

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label_product.Text = Application.ProductName
        Label_version.Text = "Version: " & Application.ProductVersion
    End Sub

    Private Sub Button_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ok.Click
        Me.Close()
    End Sub

End Class
End Namespace
