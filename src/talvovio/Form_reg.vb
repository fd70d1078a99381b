Imports System.IO

Namespace talvovio
Public Class Form_reg

    Public Function decr(ssR As String) As String
        ' Every registration file is decrypted with this fixed key, so any file produced with a
        ' different key cannot be read.
        Dim crypto = New Simple3Des("ENCRYPTION_KEY_PLACEHOLDER")
        Dim plainText As String
        Try
            plainText = crypto.DecryptData(ssR)
            Return plainText
        Catch ex As Exception
            ' On any decryption error, the exception text is returned in place of plaintext, and
            ' the caller shows it just like decoded data.
            Return ex.Message
        End Try
    End Function
    Private Sub Button_register_online_Click(sender As Object, e As EventArgs) Handles Button_register_online.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If
        Dim textIn As String
        Dim display As String = ""
        textIn = File.ReadAllText(OpenFileDialog1.FileName)
        display = decr(textIn)

        ' The decrypted text carries underscore-delimited tags. Opening tags become readable
        ' labels and closing tags are dropped. For example, "_name_Ann_/name_" becomes "Name:
        ' Ann".
        display = display.Replace("_name_", "Name: ")
        display = display.Replace("_/name_", "")

        display = display.Replace("_email_", "Email: ")
        display = display.Replace("_/email_", "")

        display = display.Replace("_/country_", "")
        display = display.Replace("_/city_", "")
        display = display.Replace("_/address_", "")

        display = display.Replace("_/n2_", "")
        display = display.Replace("_/n1_", "")

        display = display.Replace("_emailpaypal_", "Email of Paypal: ")
        display = display.Replace("_/emailpaypal_", "")

        display = display.Replace("_country_", "Country: ")
        display = display.Replace("_city_", "City: ")
        display = display.Replace("_address_", "Address: ")

        display = display.Replace("_n1_", "CPU ID: ")
        ' The _n2_ tag also starts a new line, so the manufacturer appears on its own line.
        display = display.Replace("_n2_", vbCrLf & "Manufactor: ")

        ' The same text is copied to the clipboard and then shown, so the user can paste it
        ' elsewhere.
        Clipboard.SetText(display)
        MsgBox(display)
    End Sub
End Class
End Namespace
