' Saves four database connection settings to XML through Class_xml in encrypted form and reads
' them back decrypted into a second set of text boxes. Both directions build their cipher from the
' trimmed password text box, so reading expects the same password text that was present when
' writing.
Imports System.Security.Cryptography
Namespace talvovio
Public Class Form_xml

    Public Function enc(ss As String) As String
        ' The key is read afresh on every call, so editing the password box between calls changes
        ' the key used.
        Dim crpt As Simple3Des = New Simple3Des(TextBox_password.Text.Trim)
        Dim encryptedData As String = crpt.EncryptData(ss)
        Return encryptedData
    End Function
    Public Function decr(ssR As String) As String

        Dim crpt As Simple3Des = New Simple3Des(TextBox_password.Text.Trim)
        Try
            Dim decryptedData As String = crpt.DecryptData(ssR)
            Return decryptedData
        Catch ex As Exception
            ' On any decryption failure the exception message is returned and ends up displayed in
            ' the field instead of a setting.
            Return ex.Message
        End Try
    End Function
    Private Sub bt_write_Click(sender As Object, e As EventArgs) Handles bt_write.Click
        ' Arguments go in the order server, password, user, database, and the confirmation box
        ' appears only when Write_xml returns True.
        If Class_xml.Write_xml(enc(tx_server.Text), _
                               enc(tx_password.Text), _
                               enc(tx_user.Text), _
                               enc(tx_database.Text)) = True Then

            MsgBox("Writen")
        End If
    End Sub

    Public Sub Bt_Read_Click(sender As Object, e As EventArgs) Handles Bt_Read.Click
        rTx_server.Text = decr(Class_xml.read_server)
        rTx_pass.Text = decr(Class_xml.read_pasrd)
        rTx_user.Text = decr(Class_xml.read_userid)
        rTx_database.Text = decr(Class_xml.read_dbbase)
    End Sub


    Public Sub Button_default_Click(sender As Object, e As EventArgs) Handles Button_default.Click
        ' The defaults are encrypted with the current password box text as well, and no
        ' confirmation is shown.
        Class_xml.Write_xml(enc("(localdb)\talvoviodata"), _
enc("-----"), _
enc("-----"), _
enc("iti_books"))

    End Sub

    Private Sub Form_xml_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
End Namespace
