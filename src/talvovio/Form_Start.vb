Namespace talvovio
Public Class Form_Start


    ''' <summary>
    ''' Clicking the status label closes the start form, which ends startup before any of the checks
    ''' in the Shown handler finish.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Runs the whole startup once the form is visible: an optional first-run script, loading
    ''' settings through Form_xml, building the credential part of the connection string, then
    ''' checking the server, the books database and the active book before opening the login or main
    ''' window. Any failed check closes this form.
    ''' </summary>
    Private Sub Form_Start_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        Dim ss As String
        Dim neww, scrp As String
        Me.Refresh()

        neww = Application.StartupPath & "\SqlLocalDB2016.msi"
        scrp = Application.StartupPath & "\as.iti"
        ss = Application.StartupPath & "\as.bat"
        Dim myconfigfile = Application.LocalUserAppDataPath + "\settings.xml"

        ' Runs only when the installer file sits beside the program and no settings file exists
        ' yet. The old as.bat is deleted first because File.Copy without an overwrite flag throws
        ' if the target exists; the batch is awaited, then removed.
        If System.IO.File.Exists(neww) And Not System.IO.File.Exists(myconfigfile) Then
            If System.IO.File.Exists(scrp) Then
                If System.IO.File.Exists(ss) = True Then
                    System.IO.File.Delete(ss)
                End If

                System.IO.File.Copy(scrp, ss)
                If System.IO.File.Exists(ss) Then
                    System.Diagnostics.Process.Start(ss).WaitForExit()
                    System.IO.File.Delete(ss)
                End If
            End If

        End If

        ' With no settings file, Form_xml's default handler runs first; the read handler always
        ' runs after it and fills the text boxes used below.
        If System.IO.File.Exists(myconfigfile) Then
        Else
            Form_xml.Button_default_Click(e, e)

        End If
        Form_xml.Bt_Read_Click(e, e)

        Basedibi = Form_xml.rTx_database.Text
        mmsrv = Form_xml.rTx_server.Text

        ' A server name containing "localdb" or ".\" gets Windows authentication. For example,
        ' "(localdb)\MSSQLLocalDB" gives Integrated Security; any other name gets the stored user
        ' and password, each quoted by CsValue.
        If mmsrv.Contains("localdb") Or mmsrv.Contains(".\") Then
            tahesh = ";Integrated Security=True;"
        Else
            tahesh = ";Persist Security Info=True;User ID=" & CsValue(Form_xml.rTx_user.Text) & ";Password=" & CsValue(Form_xml.rTx_pass.Text)
        End If

        Me.Refresh()
        FarsiKeyboard()
        wait(1)
        Label1.Text = "Connecting to data server"
        Label1.Refresh()
        ' If the server cannot be reached, the form closes and nothing else runs.
        If TESTCONNECTION() = False Then
            Me.Close()
            Exit Sub
        End If

        Label1.Text = "Please wait ..."
        Label1.Refresh()

        If CheckLocalDBInstalled() Then
            Label1.Text = "DataServer: OK"
            Label1.Refresh()
            If CheckDBBooksExists() Then
                Label1.Text = "DB Books exist, OK"
                Label1.Refresh()

                ' An active database of "none" means no book has been chosen yet and leads to the
                ' create-book branch below.
                If ActiveDataBase() <> "none" Then
                    If CheckDB_Exists(ActiveDataBase()) = False Then
                        MsgBox("Selected Database:" & ActiveDataBase() & " is not available")
                        Form_selectBook.BringToFront()
                        Form_selectBook.ShowDialog()
                        ' Closed without picking a book that opens: every call below would fail on the
                        ' missing catalog, so the program ends as on the other failed checks.
                        If CheckDB_Exists(ActiveDataBase()) = False Then
                            Me.Close()
                            Exit Sub
                        End If

                    End If
                    ' The form is hidden before the table updates, and it stays open underneath.
                    ' Closing it after a modal window returns is what ends the program.
                    Me.Hide()
                    Update_tables()
                    AddOneTable(35)
                    If HasUsers() = True Then
                        Form_login.ShowDialog()
                        ' Form_login reports a successful login through CheckBox1; when it is not
                        ' checked, the application exits.
                        If Form_login.CheckBox1.Checked Then
                            MDIParent1.ShowDialog()
                            ' Mono ignores Close on a form disabled by a modal dialog, so MDIParent1's Form_Start.Close()
                            ' is lost; the start form closes itself once the main window has closed.
                            Me.Close()
                        Else
                            Me.Close()
                            Application.Exit()
                        End If

                    Else
                        MDIParent1.BringToFront()
                        MDIParent1.ShowDialog()
                        Me.Close()
                    End If

                Else
                    ' No book is active, so one must be created. Form_CreateBook signals success
                    ' through CheckBox_created, and without it the program exits.
                    Form_CreateBook.ShowDialog()
                    If Form_CreateBook.CheckBox_created.Checked Then
                        Me.Hide()
                        MDIParent1.ShowDialog()
                        Me.Close()
                    Else
                        MsgBox("You should create a company to start!")
                        Application.Exit()
                    End If
                End If

            Else
                Try
                    ' The books database does not exist here, so it is built first and then filled
                    ' with tables. If either step returns False, nothing more happens. An
                    ' exception only shows its message.
                    If createBaseDB() Then
                        If AddTablesToBase() Then
                            Form_CreateBook.ShowDialog()
                            Me.Hide()
                            MDIParent1.BringToFront()
                            MDIParent1.ShowDialog()
                            Me.Close()
                        End If

                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try


            End If

        Else
            ' The data server is missing: show a message, pause, then close.
            MsgBox("Please re-install iGree accounting software")
            wait(5)
            Me.Close()
        End If

    End Sub

    ' A connection string value in double quotes (a quote inside doubled), so a ; or ' in a stored
    ' user name or password stays part of that value.
    Private Function CsValue(v As String) As String
        ' Example: a password of ab"c;d becomes "ab""c;d".
        Return """" & v.Replace("""", """""") & """"
    End Function

    Private Sub Form_Start_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Shows the assembly's product version on the splash form.
        Label2.Text = Application.ProductVersion
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click

    End Sub
End Class
End Namespace
