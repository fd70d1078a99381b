' Lets the user view and edit the single company record kept in a SQL Server CE data file,
' including a logo image stored as bytes. Load fills the text boxes and picture box from the first
' row of the company table. Picking a file scales the image and puts it in PictureBox_logo, which
' holds the logo until Save. Save deletes every company row through sql_cmd_datafile, then inserts
' one new row from the controls and closes the form.
Imports System.IO
Imports System.Data.SqlServerCe
Namespace garviTec
Public Class company

    Private Sub company_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sqlcmd As SqlCeCommand, dataread As SqlCeDataReader
        Dim da As New SqlCeDataAdapter
        Dim dt As New DataTable
        Dim con As SqlCeConnection, constring As String
        ' Both Load and Save_Click open the file named by companydatafile, so they always read and
        ' write the same database.
        constring = "Data Source = " & companydatafile
        sqlcmd = New SqlCeCommand
        con = New SqlCeConnection
        da.SelectCommand = sqlcmd
        con.ConnectionString = constring
        sqlcmd.Connection = con
        sqlcmd.CommandType = CommandType.Text
        con.Open()
        sqlcmd.CommandText = "Select * from company"
        sqlcmd.ExecuteNonQuery()
        ' Fill reads every row into dt, but only the first row is used below, since Save keeps the
        ' table to one row.
        da.Fill(dt)
        con.Close()
        sqlcmd.Dispose()
        ' An empty table, as before the first save, leaves the fields blank except for a prompt in
        ' the name box.
        If dt.Rows.Count > 0 Then
            Tx_name.Text = dt.Rows(0).Item("name1").ToString
            Tx_logopath.Text = dt.Rows(0).Item("logo").ToString
            Tx_Email.Text = dt.Rows(0).Item("email").ToString
            Tx_Address.Text = dt.Rows(0).Item("address1").ToString
            Tx_Fax.Text = dt.Rows(0).Item("fax").ToString
            Tx_Details.Text = dt.Rows(0).Item("details1").ToString
            Tx_web.Text = dt.Rows(0).Item("internet").ToString
            ' A null logoimg, written by Save when there is no picture, clears the picture box.
            If IsDBNull(dt.Rows(0).Item("logoimg")) Then
                PictureBox_logo.BackgroundImage = Nothing
            Else
                Dim data As Byte() = CType(dt.Rows(0).Item("logoimg"), Byte())
                ' The MemoryStream is not closed, because GDI+ needs the source stream to stay
                ' open for as long as the image is used.
                Dim ms As New IO.MemoryStream(CType(dt.Rows(0).Item("logoimg"), Byte()))
                PictureBox_logo.BackgroundImage = Image.FromStream(ms)
            End If

        Else
            Tx_name.Text = "Enter your company name"
        End If

    End Sub

    Private Sub Button_selectphoto_Click(sender As Object, e As EventArgs) Handles Button_selectphoto.Click

        OpenFileDialog1.DefaultExt = "jpg"
        ' Whether a file is loaded depends on the File.Exists test below, not on the dialog's
        ' result.
        OpenFileDialog1.ShowDialog()
        Dim bmp, bmp_source As Bitmap
        Dim g As Graphics
        Dim my_x As Integer
        Dim my_des As Single

        If File.Exists(OpenFileDialog1.FileName) Then
            ' A file that is not an image (picked or typed) makes Image.FromFile throw; the error is
            ' shown and the logo and its path stay as they were.
            Try
                my_x = 1
                If Image.FromFile(OpenFileDialog1.FileName).Width() > 250 Then
                    ' The quotient is rounded to an Integer, so scaling is by whole steps: a width
                    ' of 800 gives 3.2, then 3, and a 266-pixel logo; 300 gives 1 and stays 300
                    ' wide.
                    my_x = Image.FromFile(OpenFileDialog1.FileName).Width() / 250
                End If
                ' The scale factor is turned into a Single so the divisions below give fractional
                ' sizes before CInt rounds them.
                my_des = Single.Parse(my_x.ToString)
                bmp_source = New Bitmap(Image.FromFile(OpenFileDialog1.FileName))
                bmp = New Bitmap(CInt(bmp_source.Width / my_des), CInt(bmp_source.Height / my_des))
                g = Graphics.FromImage(bmp)
                ' The target rectangle is one pixel wider and taller than bmp, so the source
                ' reaches the far edges; the extra pixel is clipped.
                g.DrawImage(bmp_source, 0, 0, bmp.Width + 1, bmp.Height + 1)
                PictureBox_logo.BackgroundImage = bmp
                PictureBox_logo.Refresh()
                Tx_logopath.Text = OpenFileDialog1.FileName
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub


    Private Sub Save_Click(sender As Object, e As EventArgs) Handles Save.Click

        ' The insert runs only when sql_cmd_datafile reports the delete succeeded. Because the
        ' rows are deleted first, a failed insert leaves the table without a company row until
        ' Save is used again.
        If sql_cmd_datafile("delete from company") Then
            Dim sqlcmd As SqlCeCommand, da As New SqlCeDataAdapter
            Dim dt As New DataTable, con As SqlCeConnection, constring As String
            constring = "Data Source = " & companydatafile
            sqlcmd = New SqlCeCommand
            con = New SqlCeConnection
            da.SelectCommand = sqlcmd
            con.ConnectionString = constring
            sqlcmd.Connection = con
            sqlcmd.CommandType = CommandType.Text
            con.Open()

            Dim myParam As New SqlCeParameter

            myParam.ParameterName = "imagee"
            myParam.SqlDbType = SqlDbType.Image
            myParam.Direction = ParameterDirection.Input
            ' An empty picture box is stored as DBNull, so the next Load clears the picture
            ' instead of decoding an empty array.
            If PictureBox_logo.BackgroundImage Is Nothing Then
                myParam.Value = DBNull.Value
            Else
                ' The logo is re-encoded as JPEG whatever format the file had.
                myParam.Value = ConvertImage(PictureBox_logo.BackgroundImage)
            End If

            sqlcmd.Parameters.Add(myParam)
            sqlcmd.Parameters.AddWithValue("@name1", Tx_name.Text)
            sqlcmd.Parameters.AddWithValue("@address1", Tx_Address.Text)
            sqlcmd.Parameters.AddWithValue("@fax", Tx_Fax.Text)
            sqlcmd.Parameters.AddWithValue("@details1", Tx_Details.Text)
            sqlcmd.Parameters.AddWithValue("@internet", Tx_web.Text)
            sqlcmd.Parameters.AddWithValue("@email", Tx_Email.Text)
            sqlcmd.CommandText = "INSERT INTO company (name1,logoimg,address1,fax,details1,internet,email) VALUES (" & _
                                        "@name1, @imagee ," & _
                                       "@address1," & _
                                       "@fax," & _
                                       "@details1," & _
                                       "@internet," & _
                                       "@email)"

            ' A failed insert is shown and the form stays open with what was typed, to be saved again.
            Try
                sqlcmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try

            MsgBox("The Changes has been saved")
            Me.Close()
        End If

    End Sub


    Private Sub Tx_name_TextChanged(sender As Object, e As EventArgs) Handles Tx_name.TextChanged
        ' Setting Tx_name.Text in Load also raises this event, so loading a record or the prompt
        ' turns Save on.
        Save.Enabled = True
    End Sub

    ' The function ConvertImage() will return an array of bytes that
    ' represents the image so that it can be saved as binary data to the
    ' SQL Image field.
    Function ConvertImage(ByVal myimage As Image) As Byte()
        ' Initialize variable to return.
        Dim ImageAsBytes As Byte()

        ' Initialize stream variable to receive data from image.
        Dim stream As New MemoryStream

        ' With no image the stream stays empty, so the array below is New Byte(-1) {}, which has
        ' zero length.
        If myimage Is Nothing Then
        Else
            ' Save image to the stream object.
            myimage.Save(stream, Drawing.Imaging.ImageFormat.Jpeg)
        End If


        ' Initialize the array to the size of the stream.
        ImageAsBytes = New Byte(stream.Length - 1) {}

        ' Reset the stream position property.
        stream.Position = 0

        ' Read the data from the stream.
        stream.Read(ImageAsBytes, 0, stream.Length)

        ' Return the image as an array of bytes.
        Return ImageAsBytes
    End Function 'ConvertImage


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Clearing the picture makes the next Save store a null logo.
        PictureBox_logo.BackgroundImage = Nothing
    End Sub

    Private Sub PictureBox_logo_Click(sender As Object, e As EventArgs) Handles PictureBox_logo.Click
        ' Clicking the picture opens the same file picker as the select button.
        Button_selectphoto_Click(e, e)
    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub

End Class
End Namespace
