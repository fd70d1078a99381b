' Resizes images and loads a stored image from a SQL Server table by its id. Each resizer copies
' the source into a temporary Bitmap, paints it onto a new Bitmap of the target size, and disposes
' of the temporary Bitmap and the Graphics before returning. The loader opens a connection from
' Class_center.ActiveDBConnection and closes it in a Finally block.
Imports System.Data.SqlClient

Namespace talvovio
Public Class Class_images

    Public Shared Function ResizeImageByScale(ByVal _image As Image,
            ByVal _scale As Single) As Image
        Dim Scale As Single = _scale
        Dim FormTemp As Bitmap = New Bitmap(_image)
        ' Both sides are multiplied by the scale and rounded by CInt, so a 200×100 image at 0.5
        ' becomes 100×50.
        Dim FormCopy As Bitmap = New Bitmap(CInt(FormTemp.Width * Scale), CInt(FormTemp.Height * Scale))
        Dim Result As Graphics = Graphics.FromImage(FormCopy)
        Result.DrawImage(FormTemp, 0, 0, FormCopy.Width + 1, FormCopy.Height + 1)
        Result.Dispose()
        FormTemp.Dispose()
        Return FormCopy
    End Function

    Public Shared Function ResizeImageByPixel(ByVal _image As Image,
           ByVal _width As Integer) As Image
        Dim w As Single = _width
        Dim FormTemp As Bitmap = New Bitmap(_image)
        ' The height keeps the aspect ratio and is truncated by Int, so a 300×200 image at width
        ' 100 gets height 66.
        Dim h As Integer = CInt(Int(FormTemp.Height * (_width / FormTemp.Width)))
        Dim FormCopy As Bitmap = New Bitmap(_width, h)
        Dim Result As Graphics = Graphics.FromImage(FormCopy)
        Result.DrawImage(FormTemp, 0, 0, FormCopy.Width + 1, FormCopy.Height + 1)
        Result.Dispose()
        FormTemp.Dispose()
        Return FormCopy
    End Function

    Public Shared Function ID2OrgImage(ByVal ID As Integer) As Image
        Dim cmd As New SqlCommand
        Dim DbCon As New SqlConnection
        DbCon.ConnectionString = Class_center.ActiveDBConnection()
        DbCon.Close()
        ' A failed Open is passed on to the caller. The Close just above leaves the state Closed,
        ' so the loop always makes one attempt.
        While DbCon.State = ConnectionState.Closed
            Try
                DbCon.Open()
            Catch ex As Exception
                Throw
            End Try
        End While
        cmd.Connection = DbCon
        cmd.CommandType = CommandType.Text
        Dim s As String = Application.StartupPath
        cmd.CommandText = "select * from images  where(id = @id);"
        cmd.Parameters.AddWithValue("@id", ID)
        Dim F As Image = Nothing
        Try
            Dim reader As SqlDataReader = cmd.ExecuteReader()
            ' Only the first matching row is read; if there is no row, or originalImage is null,
            ' the result is Nothing.
            If reader.HasRows Then
                reader.Read()
                Dim converter As New ImageConverter()

                If IsDBNull(reader("originalImage")) Then
                    F = Nothing
                Else
                    ' ImageConverter turns the originalImage column value into an Image.
                    F = CType(converter.ConvertFrom(reader("originalImage")), Image)
                End If

            End If
        Finally
            DbCon.Close()
        End Try
        Return F
    End Function
End Class
End Namespace
