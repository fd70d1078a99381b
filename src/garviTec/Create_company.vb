' Collects a new company's name, contact fields and an optional logo, then builds a SQL Server
' Compact data file for it and records it in the companies list. A default file name and path are
' derived from the company name, the next company code and the day's date, and are refreshed on
' load, on browse and when the name box loses focus. Create runs in a fixed order: create the
' empty database, build tables in 100 progress steps, add the default chart of accounts, insert
' the company row with the logo as JPEG bytes, then register the file and decide whether it
' becomes the active company.
Imports System.IO
Imports System.Data.SqlServerCe
Imports System.Data
Namespace garviTec
Public Class Create_company
    ''' <summary>
    ''' Rebuilds the default name and path before opening the dialog, so the dialog starts from the
    ''' current company name; if the user cancels, the regenerated default path is kept, and Create
    ''' is shown either way.
    ''' </summary>
    Private Sub Btn_browse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_browse.Click

        SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.CurrentDirectory
        addfilename()
        SaveFileDialog1.FileName = Txt_filename.Text
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Txt_datafilepath.Text = SaveFileDialog1.FileName
        End If

        Btn_create.Visible = True

    End Sub

    Private Sub Btn_create_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_create.Click

        ' Only the company name is checked here; an unusable data file path surfaces as a
        ' CreateDatabase error below.
        If Txt_company.Text.Trim.Length = 0 Then
            MsgBox("Please enter a company name")
            Txt_company.Focus()
        Else

            ' Hiding Create while the work runs keeps a second click from starting another build;
            ' the Refresh calls repaint now because the loop below keeps the UI thread busy until
            ' it ends.
            Btn_create.Visible = False
            GroupBox2.Visible = True
            GroupBox2.Refresh()

            Label_process.Text = "Please wait, ... creating data file"
            Label_process.Refresh()

            Dim uniondata As Boolean
            Dim centerclass As New Class_center()

            Dim mydatafile As String = Txt_datafilepath.Text

            ' The connection string is built from the path alone and is reused below to open the
            ' connection for the company insert.
            Dim myconstring As String = "Data Source = " & mydatafile & ";"

            Dim myengine As New SqlServerCe.SqlCeEngine(myconstring)

            ' SqlCeEngine.CreateDatabase raises an error if the file already exists, so the path
            ' must name a new file; the error is shown and Create comes back for another path.
            Try
                myengine.CreateDatabase()
            Catch myex As Exception
                MsgBox(myex.Message)
                Btn_create.Visible = True : GroupBox2.Visible = False
                Exit Sub
            End Try

            Dim i As Integer

            ' Create_tables is called once per step with the step number 1 to 100, and the
            ' progress bar takes the same value, so the percentage shown equals the step reached.
            For i = 1 To 100
                Label_process.Text = "Please wait, ... creating data file " & i.ToString & "%"
                Label_process.Refresh()
                Label3.Refresh()
                Class_center.Create_tables(Txt_datafilepath.Text, i)
                ProgressBar1.Value = i
                ProgressBar1.Refresh()
            Next

            ' The new file becomes the current company data file before initialrecords.addrecords
            ' is called, and it stays that way even when the branch below registers the company as
            ' inactive.
            Class_center.companydatafile = Txt_datafilepath.Text
            Label_process.Text = "Please wait, ... Adding default Chart of Accounts"
            Label_process.Refresh()
            initialrecords.addrecords()
            Label_process.Text = "Chart of account has been added !"
            Label_process.Refresh()
            ' A separate connection on the same connection string writes the single company row.
            Dim adapter As New SqlCeDataAdapter()
            Dim mydata As New DataTable()

            Dim cmd As SqlCeCommand = New SqlCeCommand()
            Dim sqlconnect As SqlCeConnection = New SqlCeConnection()
            adapter.SelectCommand = cmd
            sqlconnect.ConnectionString = myconstring
            cmd.Connection = sqlconnect
            cmd.CommandType = CommandType.Text
            sqlconnect.Open()

            Dim logoimg As SqlCeParameter
            logoimg = New SqlCeParameter
            logoimg.ParameterName = "imagee"
            logoimg.SqlDbType = SqlDbType.Image
            logoimg.Direction = ParameterDirection.Input

            ' With no logo the column receives DBNull; otherwise the displayed image is stored as
            ' the JPEG bytes returned by ConvertImage.
            If PictureBox_logo.BackgroundImage Is Nothing Then
                logoimg.Value = DBNull.Value
            Else
                logoimg.Value = ConvertImage(PictureBox_logo.BackgroundImage)
            End If

            cmd.Parameters.Add(logoimg)
            cmd.Parameters.AddWithValue("@name1", Txt_company.Text)
            cmd.Parameters.AddWithValue("@fax", Tx_fax.Text)
            cmd.Parameters.AddWithValue("@details1", Tx_comments.Text)
            cmd.Parameters.AddWithValue("@internet", Tx_webpage.Text)
            cmd.Parameters.AddWithValue("@email", Tx_email.Text)

            cmd.CommandText = "INSERT INTO company (name1,logoimg,address1,fax,details1,internet,email) VALUES (@name1, @imagee ,'',@fax,@details1,@internet,@email)"

            Try

                ' An insert failure is only shown; the method carries on and still registers the
                ' data file.
                cmd.ExecuteNonQuery()


            Catch myex As Exception

                MsgBox(myex.Message)

            End Try

            Label_process.Text = "Company information has been added"
            Label_process.Refresh()
            ' The next code is taken before the cleanup delete below, as sql_base_lastcode plus
            ' one; if it returns 4, the new registry row gets code 5.
            Dim lastcd As Integer = Class_center.sql_base_lastcode() + 1
            ' Removes registry rows that have neither a code nor a data file before the new row is
            ' added.
            Dim sql As String = "delete from companies where datafile is NULL AND code is null;"
            Class_center.sql_base_cmd(sql)

            Dim setactive As String
            Dim sqlmdi As String
            Dim setupdate As String

            ' Single quotes are doubled because these values are pasted inside quoted literals in
            ' the SQL text below; Joe's becomes Joe''s.
            Dim safecompany As String = Txt_company.Text.Replace("'", "''")
            Dim safecomments As String = Tx_comments.Text.Replace("'", "''")
            Dim safedatafile As String = Txt_datafilepath.Text.Replace("'", "''")

            uniondata = False

            ' The question is asked only when companies already exist; the first company gets no
            ' prompt and becomes active through the condition below.
            If Class_center.sql_base_lastcode > 0 Then
                If MessageBox.Show("Would you like to set this datafile as default active company ?", "", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                    uniondata = True
                End If
            End If

            ' Clearing every active=1 row before inserting the new row with active=1 leaves the
            ' new company as the only one this update marks active, and the status bar shows its
            ' path.
            If Class_center.sql_base_lastcode() = 0 Or uniondata = True Then
                setupdate = "UPDATE companies SET active = 0 WHERE active=1;"
                setactive = "insert into companies(code,title,description,active,datafile) values (" & lastcd.ToString & ",'" & safecompany & "', '" & safecomments & "',1,'" & safedatafile & "');"
                Class_center.sql_base_cmd(setupdate)
                Class_center.sql_base_cmd(setactive)
                MDIParent1.ToolStripStatusLabel.Text = Txt_datafilepath.Text
                Class_center.companydatafile = Txt_datafilepath.Text
            Else

                ' When the user declines, the new company is still made active if
                ' myvars.existdatafile is False; only when it is True is the row added with active
                ' = 0 and the status bar left unchanged.
                If myvars.existdatafile = False Then

                    setupdate = "UPDATE companies SET active = 0 WHERE active=1;"
                    Class_center.sql_base_cmd(setupdate)
                    setactive = "insert into companies(code,title,description,active,datafile) values (" & lastcd.ToString & ",'" & safecompany & "','" & safecomments & "',1,'" & safedatafile & "');"
                    Class_center.sql_base_cmd(setactive)

                    MDIParent1.ToolStripStatusLabel.Text = Txt_datafilepath.Text
                    Class_center.companydatafile = Txt_datafilepath.Text

                Else

                    sqlmdi = "insert into companies(code,title,description,active,datafile) values (" & lastcd.ToString & ",'" & safecompany & "','" & safecomments & "',0,'" & safedatafile & "');"
                    Class_center.sql_base_cmd(sqlmdi)

                End If

            End If

            ' Set on every path that reaches here, so a later create in the same session whose
            ' prompt is declined is registered as inactive.
            myvars.existdatafile = True

            MsgBox("Database:" & Txt_filename.Text & vbCr & " has been created on: " & vbCr & Txt_datafilepath.Text.ToString)

            MDIParent1.Show()

            Me.Close()


        End If

    End Sub

    ''' <summary>
    ''' Enter in these boxes moves focus to the next control, as Tab would.
    ''' </summary>
    Private Sub Create_company_KeyPress(ByVal sender As System.Object, _
 ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_company.KeyPress, Tx_phone.KeyPress, Tx_fax.KeyPress, Tx_email.KeyPress, Tx_webpage.KeyPress, Tx_comments.KeyPress
        If e.KeyChar = Chr(13) Then
            SendKeys.Send("{tab}")
        End If
    End Sub

    Private Sub Create_company_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' File > New Company shows this same form again in the session: it starts as new, not as the
        ' last company left it (Create hidden, the wait panel over it, that company's fields).
        Btn_create.Visible = True : GroupBox2.Visible = False : ProgressBar1.Value = 0
        Txt_company.Text = "" : Tx_phone.Text = "" : Tx_fax.Text = "" : Tx_email.Text = "" : Tx_webpage.Text = "" : Tx_comments.Text = ""
        PictureBox_logo.BackgroundImage = Nothing
        addfilename()

    End Sub

    ''' <summary>
    ''' Txt_company also has the handler above, so Enter in it sends the Tab and, when the name is
    ''' not empty, also focuses Create.
    ''' </summary>
    Private Sub Txt_company_KeyPress(ByVal sender As System.Object, _
  ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_company.KeyPress
        If Txt_company.Text.Length > 0 And e.KeyChar = Chr(13) Then
            Btn_create.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The path is refreshed on leaving the box rather than on each keystroke, since TextChanged
    ''' below updates only the file name.
    ''' </summary>
    Private Sub Txt_company_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_company.LostFocus
        addfilename()
    End Sub

    ''' <summary>
    ''' Builds the name as company, "_N", next code, "_", then year, month and day with no zero
    ''' padding, so month 3 and day 7 add the digits 37; company Store with sql_base_lastcode 3
    ''' gives Store_N4_ followed by those digits. The path is the current directory, that name and
    ''' .iti_data, replacing any path chosen earlier.
    ''' </summary>
    Sub addfilename()
        Dim lastcd As Integer = Class_center.sql_base_lastcode() + 1
        ' The code is kept in Label_company so Txt_company_TextChanged can reuse it without
        ' querying again.
        Label_company.Text = lastcd
        Txt_filename.Text = Txt_company.Text & "_N" & Label_company.Text & "_" & Now.Year.ToString & Now.Month.ToString & Now.Day.ToString

        Txt_datafilepath.Text = My.Computer.FileSystem.CurrentDirectory & "\" & Txt_filename.Text & ".iti_data"
    End Sub

    Private Sub Txt_datafilepath_KeyPress(ByVal sender As System.Object, _
 ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_datafilepath.KeyPress
        If Txt_datafilepath.Text.Length > 0 And e.KeyChar = Chr(13) Then
            Btn_create.Focus()
        End If
    End Sub

    Private Sub Txt_datafilepath_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_datafilepath.TextChanged

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_logo.Click


        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' This path loads the image at full size, without the 250 pixel width limit applied by
            ' Button_logo. A file that is not an image makes Image.FromFile throw; the error is shown.
            Try
                PictureBox_logo.BackgroundImage = Image.FromFile(OpenFileDialog1.FileName)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tx_webpage.TextChanged

    End Sub

    Private Sub Button_logo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_logo.Click

        Dim dialogresult1 As DialogResult = OpenFileDialog1.ShowDialog()

        If dialogresult1 = DialogResult.OK AndAlso Not IsNothing(OpenFileDialog1.FileName) Then

            ' A file that is not an image makes Image.FromFile throw; the error is shown and the logo stays.
            Try
                ' rp is the whole-number shrink factor: Width / 250 is rounded into an Integer, so
                ' width 1000 gives 4 and a 250 wide result, width 600 gives 2.4 stored as 2 and a
                ' 300 wide result; images up to 250 wide keep factor 1.
                Dim rp As Integer = 1
                If Image.FromFile(OpenFileDialog1.FileName).Width > 250 Then
                    rp = Image.FromFile(OpenFileDialog1.FileName).Width / 250

                End If
                Dim x As New Single
                x = Single.Parse(rp.ToString)

                Dim sourceimg As New Bitmap(Image.FromFile(OpenFileDialog1.FileName))

                ' Both sides are divided by the same factor, so the logo keeps its proportions.
                Dim resized As New Bitmap(CInt(sourceimg.Width / x), CInt(sourceimg.Height / x))
                Dim graph As Graphics = Graphics.FromImage(resized)
                graph.DrawImage(sourceimg, 0, 0, resized.Width + 1, resized.Height + 1)
                PictureBox_logo.BackgroundImage = resized
                PictureBox_logo.Refresh()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Save leaves the stream positioned at its end, so Position is reset to 0 before reading; the
    ''' array declared with upper bound Length - 1 holds exactly Length bytes.
    ''' </summary>
    Function ConvertImage(ByVal myImage As Image) As Byte()
        Dim myStream As New System.IO.MemoryStream
        myImage.Save(myStream, System.Drawing.Imaging.ImageFormat.Jpeg)
        Dim myImageData(CInt(myStream.Length() - 1)) As Byte
        myStream.Position = 0
        myStream.Read(myImageData, 0, CInt(myStream.Length))

        Return myImageData

    End Function


    Private Sub Txt_company_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txt_company.TextChanged
        ' Updates only the file name on each keystroke, reusing the code already in Label_company;
        ' the path catches up when the box loses focus or on browse.
        Txt_filename.Text = Txt_company.Text & "_N" & Label_company.Text & "_" & Now.Year.ToString & Now.Month.ToString & Now.Day.ToString
    End Sub
End Class
End Namespace
