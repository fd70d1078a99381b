' Main MDI window of the accounting program. On load it reads the companies table from base.iti in
' the startup folder, takes the first company row marked active, and puts that row's data file
' path into companydatafile. It then downloads a version string from the web and sets Label2's
' text and colour by comparing it with the running version. Menu items, toolbar buttons and labels
' open other forms through their default instances: with Show the other form is modeless, and with
' ShowDialog it is modal. Report and journal-list buttons first call sql_exists_voucher_in_table
' and show a message instead when it returns False; every Paint redraws the company title and logo
' through loadlogo, and both Open Company actions rerun the load handler after the selection
' dialog closes so the active row is chosen afresh.
Imports System.Drawing.Printing
Imports System.IO
Imports garviTec.baseDataSet1
Namespace garviTec
Public Class MDIParent1

    Private m_ChildFormNumber As Integer

    ''' <summary>
    ''' Runs when this window is disposed. Application.Exit asks every other open form to close and
    ''' ends the message loop, so windows opened from here do not outlive the main window.
    ''' </summary>
    Private Sub MDIParent1_Disposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        Me.Close()
        Application.Exit()

    End Sub


    Private Sub MDIParent1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim myconnect As String = "Data Source=" & Class_center.companydatafile


        Me.Text = "garviTec Accounting, Version: " & Application.ProductVersion.Trim
        Me.Text = "garviTec accounting - Version: " & Application.ProductVersion.ToString
        ' The connection is closed before its connection string is changed, because a connection
        ' string can only be set on a closed connection. This also matters when the handler is
        ' called again from the Open Company actions, since the connection is still open from the
        ' previous run.
        Me.CompaniesTableAdapter.Connection.Close()
        Me.CompaniesTableAdapter.Connection.ConnectionString = "Data Source=" + System.Windows.Forms.Application.StartupPath + "\base.iti"
        Me.CompaniesTableAdapter.Connection.Open()
        Me.CompaniesTableAdapter.Fill(Me.BaseDataSet1.companies)
        ' Only the first row whose active column is True is used. For rows (A False, B True, C
        ' True), B's datafile is chosen. With no active row, the status label and companydatafile
        ' keep their previous values.
        For i = 0 To BaseDataSet1.companies.Rows.Count - 1
            If (BaseDataSet1.companies.Rows(i).Item("active") = True) Then
                ToolStripStatusLabel.Text = "Data file: " & BaseDataSet1.companies.Rows(i).Item("datafile").ToString
                companydatafile = BaseDataSet1.companies.Rows(i).Item("datafile").ToString
                Exit For
            End If
        Next i

        ' From here to the end of the method, every runtime error is skipped and execution carries
        ' on at the next statement, so a network failure during the version check never stops the
        ' window from loading. Failures above this line, such as opening base.iti, are not covered
        ' and still propagate.
        On Error Resume Next

        Dim Wclient As New System.Net.WebClient
        Dim result As String
        ' The download runs synchronously on the UI thread, so the window does not respond until
        ' it returns or fails.
        result = Wclient.DownloadString("http://www.talvovio.example/resourses/garvitec/adv_version.txt")
        If (result.Trim.Length = 0) Then
            Label2.ForeColor = Color.Black
            Label2.Text = "Please click here to check the latest version"
        Else
            Label2.ForeColor = Color.Green
            If (result.Trim = Application.ProductVersion.Trim) Then
                Label2.Text = "You have the Latest version of garviTec Accounting"
            Else
                Label2.ForeColor = Color.Red
                ' Here the reply is inserted untrimmed, so any surrounding whitespace appears in
                ' the label. Clicking the label opens the download page through Label2_Click.
                Label2.Text = "Available Version on Site: " & result & " | Click here to Update"

            End If
        End If

    End Sub

    ''' <summary>
    ''' Default form instances are used throughout. Show returns at once and leaves the other form
    ''' modeless; ShowDialog, used elsewhere, blocks this handler until that form closes.
    ''' </summary>
    Private Sub ShowNewForm(ByVal sender As Object, ByVal e As EventArgs) Handles NewToolStripMenuItem.Click, NewToolStripButton.Click
        Create_company.Show()
    End Sub
    Private Sub OpenFile(ByVal sender As Object, ByVal e As EventArgs) Handles OpenToolStripMenuItem.Click, OpenToolStripButton.Click
        Welcome.Show()

    End Sub


    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim saveFileDialog As New SaveFileDialog()
        saveFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        saveFileDialog.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"
        If saveFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Dim FileName As String = saveFileDialog.FileName
        End If
    End Sub

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Closing this window ends the program through its Disposed handler. The startup window
        ' cannot be shown again here: it closes itself at once, reopening this window.
        Me.Close()
    End Sub


    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Close all child forms of the parent.
        For Each ChildForm As Form In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub


    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        About.Show()
    End Sub
    Private Sub JournalEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim webbrowser_help As New WebBrowser
        webbrowser_help.Navigate("http://www.talvovio.example/download/accounting/?id=1")

    End Sub


    ''' <summary>
    ''' The Add/Modify menu item, the Chart of Accounts menu item and Button_chartOfAccounts all
    ''' open the same Accounts instance.
    ''' </summary>
    Private Sub AddModifyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddModifyToolStripMenuItem.Click
        Accounts.Show()

    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)


        Accounts.Show()
    End Sub


    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        account_one_reports.Show()

    End Sub

    Private Sub EntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EntryToolStripMenuItem.Click

    End Sub

    Private Sub OnlineManualToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnlineManualToolStripMenuItem.Click
        ' Process.Start with a web address opens it in the system's default browser; the other
        ' help, support and update links below work the same way.
        System.Diagnostics.Process.Start("http://www.talvovio.example/help/?id=1")
    End Sub

    Private Sub RegisterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterToolStripMenuItem.Click
        Dim webbrowser_help3 As New WebBrowser
        webbrowser_help3.Navigate("http://www.talvovio.example/order/?id=1")
    End Sub

    Private Sub EmailToSupportToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmailToSupportToolStripMenuItem1.Click
        System.Diagnostics.Process.Start("http://www.talvovio.example/contactus/?id=1")
    End Sub

    Private Sub VisitOurWebToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisitOurWebToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.talvovio.example/?id=1")
    End Sub

    Private Sub CheckLastVersionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckLastVersionToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.talvovio.example/updates/?id=1")
    End Sub

    Private Sub JournalBookToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JournalBookToolStripMenuItem.Click
        GJ_lists.Show()
    End Sub

    Private Sub AccountStatementToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccountStatementToolStripMenuItem1.Click
        account_statement.Show()

    End Sub

    ''' <summary>
    ''' Both statement menu items open the same account_statement instance.
    ''' </summary>
    Private Sub AccountStatementToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccountStatementToolStripMenuItem2.Click
        account_statement.Show()

    End Sub

    ''' <summary>
    ''' GJEntry opens modeless here but modal from NewJournalEntryToolStripMenuItem.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        GJEntry.Show()
    End Sub

    ''' <summary>
    ''' The report opens modally only when sql_exists_voucher_in_table returns True; otherwise an
    ''' information box sends the user to journal entry. The same check guards Button6,
    ''' LToolStripMenuItem, AccountsStatementToolStripMenuItem and Button4, each with its own
    ''' message text.
    ''' </summary>
    Private Sub Button2_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_account_statement.Click

        Dim result As Boolean = sql_exists_voucher_in_table()
        If result Then

            acc_statement_report.ShowDialog()
        Else
            MessageBox.Show("There is no statement of accounts !" & vbCrLf & "Please open General Journal entry form to post your vouchers", "Vouchers in Journal Entries", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim result As Boolean = sql_exists_voucher_in_table()
        If result Then

            GJ_lists.Show()
        Else
            MessageBox.Show("No voucher saved !" & vbCrLf & "Please open General Journal entry form to post your vouchers", "Vouchers in Journal Entries", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_chartOfAccounts.Click
        Accounts.Show()
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.MenuStrip.Visible = True

    End Sub


    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub ChartOfAccountsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChartOfAccountsToolStripMenuItem.Click
        Accounts.Show()
    End Sub

    Private Sub GeneralJournalEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GJEntry.ShowDialog()
    End Sub


    Private Sub ListOfPostedJournalsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        GJ_lists.Show()
    End Sub

    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        ' Button2 is the default button, so pressing Enter answers No. Only Yes closes the window
        ' and ends the program.
        If (MessageBox.Show("Are you sure to Exit?", "Exit from garviTec?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes) Then
            Me.Close()
            Application.Exit()
        End If

    End Sub

    Private Sub AboutToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.Show()

    End Sub

    ''' <summary>
    ''' Label2_Click below opens the download page from the label whose text the load handler's
    ''' version check sets.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        System.Diagnostics.Process.Start("http://www.talvovio.example/garvitec/")

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        System.Diagnostics.Process.Start("http://www.talvovio.example/garvitec/download")
    End Sub

    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        company.Show()

    End Sub

    Private Sub CompaniesListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompaniesListToolStripMenuItem.Click
        Create_company.ShowDialog()
    End Sub

    Private Sub OpenCompanyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenCompanyToolStripMenuItem.Click
        ' ShowDialog blocks until the selection window closes, so the load handler runs only
        ' afterwards. It reads the companies table again, chooses the active row afresh and
        ' repeats the online version check. Passing e as sender is harmless because the handler
        ' never reads its parameters.
        Welcome.ShowDialog()
        MDIParent1_Load(e, e)
    End Sub

    Private Sub Label_company_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label_company.Click
        company.ShowDialog()
    End Sub

    Private Sub LToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LToolStripMenuItem.Click
        Dim result As Boolean = sql_exists_voucher_in_table()
        If result Then

            GJ_lists.Show()
        Else
            MessageBox.Show("There is no posted journal entry !" & vbCrLf & "Please open General Journal entry form to post your vouchers", "Vouchers in Journal Entries", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub NewJournalEntryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewJournalEntryToolStripMenuItem.Click
        GJEntry.ShowDialog()
    End Sub

    Private Sub EditCompanyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditCompanyToolStripMenuItem.Click
        company.ShowDialog()
    End Sub
    ''' <summary>
    ''' Shows the active company's title in Label_company, or a prompt when the title is blank. It
    ''' then reads the company table from the file in companydatafile and shows the logo stored in
    ''' the first row. companydatafile must already point at an SQL Server Compact database with a
    ''' company table, or opening the connection or running the query fails.
    ''' </summary>
    Public Sub loadlogo()
        Me.Label_company.Text = "* Open Company: " & company_title(companydatafile)
        ' company_title is called a second time here, and a blank or whitespace-only result
        ' replaces the text just set.
        If company_title(companydatafile).Trim.Length = 0 Then Me.Label_company.Text = "Please click here to adjust company information !"
        Dim myConnectionString As String
        '--------
        ' working with logo 
        '------------------
        Dim dataAdapter As New SqlServerCe.SqlCeDataAdapter
        Dim dataTable_logo As New DataTable
        Dim sqlCommand As New SqlServerCe.SqlCeCommand
        Dim sqlConnection As New SqlServerCe.SqlCeConnection
        ' The connection string is built from the companydatafile chosen in the load handler, so
        ' switching companies changes which logo appears on the next paint.
        myConnectionString = "Data Source = " & companydatafile
        dataAdapter.SelectCommand = sqlCommand
        sqlConnection.ConnectionString = myConnectionString
        sqlCommand.Connection = sqlConnection
        sqlCommand.CommandType = CommandType.Text
        sqlConnection.Open()

        ' All rows are fetched, but only the first row's logoimg column is read below.
        sqlCommand.CommandText = "Select * from company"
        sqlCommand.ExecuteNonQuery()
        dataAdapter.Fill(dataTable_logo)
        sqlConnection.Close()
        sqlCommand.Dispose()

        ' If there are no rows, or the first row's logoimg is null, the logo already shown stays
        ' in place.
        If (dataTable_logo.Rows.Count > 0) Then

            If (IsDBNull(dataTable_logo.Rows(0)("logoimg"))) Then Exit Sub
            ' The implicit conversion from Object to Byte() compiles only with Option Strict off,
            ' and at run time the column must hold a byte array.
            Dim blob() As Byte = dataTable_logo.Rows(0)("logoimg")

            ' The MemoryStream is left open because an Image created by Image.FromStream needs its
            ' stream for the image's whole lifetime.
            Dim ms As New MemoryStream(blob)
            ' The old image is disposed only after both Image and BackgroundImage point at the new
            ' one, so the picture box never holds a disposed image. On a second call, logo L1 sits
            ' in both properties; after these lines both hold L2, and then L1 is disposed.
            Dim oldLogo As Image = PictureBox_logo.BackgroundImage
            PictureBox_logo.Image = PictureBox_logo.BackgroundImage
            PictureBox_logo.BackgroundImage = Image.FromStream(ms)
            PictureBox_logo.Image = PictureBox_logo.BackgroundImage
            If oldLogo IsNot Nothing Then oldLogo.Dispose()
        End If

    End Sub
    ''' <summary>
    ''' Every Paint of this form runs loadlogo, so each repaint opens the company database, queries
    ''' it and decodes a fresh logo image. Changes saved through the company forms therefore appear
    ''' on the next repaint without any other refresh call.
    ''' </summary>
    Private Sub MDIParent1_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        loadlogo()

    End Sub
    Private Sub PictureBox_logo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_logo.Click
        company.ShowDialog()
    End Sub
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Create_company.ShowDialog()

    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Welcome.ShowDialog()


        ' As with Open Company, the load handler runs only after the modal selection window
        ' closes, so the newly active company's data file is picked up.
        MDIParent1_Load(e, e)

    End Sub

    Private Sub DownloadUpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DownloadUpdateToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.talvovio.example/garvitec/download.aspx")

    End Sub

    Private Sub RegisterToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegisterToolStripMenuItem1.Click
        MsgBox("This version of garviTec accounting is free")
    End Sub

    Private Sub HowToUseGarviTecOnlineHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToUseGarviTecOnlineHelpToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.talvovio.example/garvitec/help")
    End Sub

    ''' <summary>
    ''' This ClickOnce update check is separate from the text-file version check the load handler
    ''' runs.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_checkUpdate.Click
        InstallUpdateSyncWithInfo()

    End Sub
    ''' <summary>
    ''' Checks for a ClickOnce update, then either asks the user or informs them, installs the
    ''' update and restarts the application. Each failure in the check shows a message and returns
    ''' without installing.
    ''' </summary>
    Private Sub InstallUpdateSyncWithInfo()
        Dim info As System.Deployment.Application.UpdateCheckInfo = Nothing

        Dim ad As System.Deployment.Application.ApplicationDeployment = Nothing

        Try
            ' CurrentDeployment throws InvalidDeploymentException when the program is not a ClickOnce
            ' deployment. This check is synchronous. Every catch block returns, so ad and info are
            ' set whenever the code below runs.
            ad = System.Deployment.Application.ApplicationDeployment.CurrentDeployment
            info = ad.CheckForDetailedUpdate()

        Catch dde As System.Deployment.Application.DeploymentDownloadException
            MessageBox.Show("The new version of the application cannot be downloaded at this time. " & ControlChars.Lf & ControlChars.Lf & "Please check your network connection, or try again later. Error: " & dde.Message)
            Return

        Catch ide As System.Deployment.Application.InvalidDeploymentException
            MessageBox.Show("This application cannot be updated. It is likely not a ClickOnce application. Error: " & ide.Message)
            Return

        Catch ioe As InvalidOperationException
            MessageBox.Show("This application cannot be updated. It is likely not a ClickOnce application. Error: " & ioe.Message)
            Return
        End Try
        ' UpdateAvailable is False when the server offers nothing newer, and in that case nothing
        ' is shown.
        If info.UpdateAvailable Then
            Dim doUpdate As Boolean = True

            ' For an optional update, any answer but OK skips installing. When the deployed
            ' version is below the server's minimum required version, an information box is shown
            ' and the update installs without a choice.
            If Not info.IsUpdateRequired Then
                Dim dr As DialogResult = MessageBox.Show("An update is available. Would you like to update the application now?", "Update Available", MessageBoxButtons.OKCancel)
                If Not (System.Windows.Forms.DialogResult.OK = dr) Then
                    doUpdate = False
                End If
            Else
                ' Display message to the user
                MessageBox.Show("This application has detected a mandatory update from your current " & "version to version " & info.MinimumRequiredVersion.ToString() & ". The application will now install the update and restart.", "Update Available", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            If doUpdate Then
                Try
                    ' Update downloads and installs synchronously, and Application.Restart then
                    ' starts the program again on the new version. Only download failures are
                    ' caught here; any other exception from Update propagates to the click
                    ' handler.
                    ad.Update()
                    MessageBox.Show("The application has been upgraded, and will now restart.")
                    Application.Restart()
                Catch dde As System.Deployment.Application.DeploymentDownloadException
                    MessageBox.Show("Cannot install the latest version of the application. " & ControlChars.Lf & ControlChars.Lf & "Please check your network connection, or try again later.")
                    Return
                End Try
            End If
        End If
    End Sub

    Private Sub TrialBalancesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrialBalancesToolStripMenuItem.Click
        ' Unlike Button4, this menu item opens trial_balance without checking for vouchers.
        trial_balance.ShowDialog()
    End Sub

    Private Sub AccountsStatementToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AccountsStatementToolStripMenuItem.Click
        Dim result As Boolean = sql_exists_voucher_in_table()
        If result Then
            acc_statement_report.ShowDialog()
        Else
            MessageBox.Show("There is no statement of accounts !" & vbCrLf & "Please open General Journal entry form to post your vouchers", "Vouchers in Journal Entries", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub Button4_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim result As Boolean = sql_exists_voucher_in_table()
        If result Then
            trial_balance.ShowDialog()
        Else
            MessageBox.Show("There is no Trial Balances of accounts !" & vbCrLf & "Please open General Journal entry form to post your vouchers", "Vouchers in Journal Entries", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' cash_in and cash_out open modally; the expense, trial balance report and items buttons below
    ''' open their forms modeless.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        cash_in.ShowDialog()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        cash_out.ShowDialog()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        expenseForm.Show()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Trial_Balance_Report.Show()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        items.Show()
    End Sub

    Private Sub Button11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
End Namespace
