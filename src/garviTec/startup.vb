' Starts the application by choosing English or Farsi, restyling the shared forms for that
' language, and then deciding which form to show. Loading the form runs the English path at once
' through the second button's handler. starter looks for base.iti beside the executable and
' creates it with an empty companies table when it is absent. When base.iti exists, starter reads
' the active company's data file path and opens MDIParent1 if that file exists, otherwise Welcome.
' Each branch of starter closes this startup form afterwards.
Imports System.IO
Imports System.Data.SqlServerCe
Namespace garviTec
Public Class startup


    ''' <summary>
    ''' Runs the English choice on load, passing the event args for both parameters since the
    ''' handler uses neither.
    ''' </summary>
    Private Sub startup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button2_Click(e, e)
    End Sub

    ''' <summary>
    ''' Both language handlers call this only after setting lnguageid, rtol and the captions, so
    ''' MDIParent1 or Welcome opens already styled.
    ''' </summary>
    Sub starter()
        ' base.iti holds the company list; when it is missing, starter creates it and sends the
        ' user to Welcome.
        If System.IO.File.Exists(Application.StartupPath.ToString.Trim + "\base.iti") Then                               ''' IF EXIST DATABASE THEN OPEN FORM WELCOME
            Dim cmd As SqlCeCommand
            Dim con As SqlCeConnection = Nothing
            cmd = Nothing
            Dim dr As SqlCeDataReader = Nothing
            Try
                con = New SqlCeConnection("Data Source = " & System.Windows.Forms.Application.StartupPath & "\base.iti")
                con.Open()
                cmd = New SqlCeCommand("SELECT * FROM companies where ACTIVE = 1", con)
                dr = cmd.ExecuteReader
                ' Only the first row is read, so if several companies have ACTIVE = 1 the reader's
                ' first one is used; with no active row the user goes to Welcome.
                If dr.Read Then
                    ' The stored path is checked on disk below because the file may have been
                    ' moved or deleted since it was recorded.
                    companydatafile = dr("datafile")
                    dr.Close()
                    cmd.Dispose()
                    ' A missing file shows its path in a message, with Chr(13) splitting it onto a
                    ' second line, and sends the user to Welcome to pick the file again.
                    If System.IO.File.Exists(companydatafile) Then
                        existdatafile = True
                        ' existdatafile is set True only on this branch; every other outcome sets
                        ' it False.
                        MDIParent1.Show()                                                       ''''''''''' datafile exist loading system core
                        close()
                    Else : MsgBox("Data file:" + companydatafile + " does'nt exist,..." + Chr(13) + "Please select data file again") : existdatafile = False
                        Welcome.Show()                                              ''''''''''''''<select file>
                        Close()
                    End If

                Else : existdatafile = False
                    Welcome.Show()                                                  '''''''''''<select file>
                    Close()
                End If

            Finally
                ' Finally runs on every branch, including after Close, so the connection to
                ' base.iti is closed even when the query throws.
                If dr IsNot Nothing Then dr.Dispose()
                If cmd IsNot Nothing Then cmd.Dispose()
                con.Close()
            End Try
        Else : existdatafile = False
            ' Creating the file first means a later run finds base.iti and reaches the query above
            ' instead of this branch.
            createfile()
            Welcome.Show()
            close()
        End If
    End Sub
    ''' <summary>
    ''' SqlCeEngine.CreateDatabase fails if the file already exists, so starter calls this only when
    ''' File.Exists returned False.
    ''' </summary>
    Sub createfile()
        Dim str As String = "Data Source = " & System.Windows.Forms.Application.StartupPath & "\base.iti"
        Dim sce As New SqlCeEngine(str)                                                                           '''' create main company >>> base.iti
        ' The database file must exist on disk before the connection below can open it.
        sce.CreateDatabase()
        Dim co As New SqlCeCommand                                                                                '''' create table companies to save comp info and
        Dim cn As New SqlCeConnection                                                                             '''' define connection to company's system data file
        cn.ConnectionString = str
        co.Connection = cn
        Try
            cn.Open()
            Dim strsql As String = ""
            co.CommandType = System.Data.CommandType.Text
            ' ACTIVE is the bit column that starter filters on with 1, and datafile holds a path
            ' of up to 254 characters.
            strsql = "CREATE TABLE companies ( code numeric , title nvarchar(100), description ntext, ACTIVE bit , datafile nvarchar(254) )"
            co.CommandText = strsql
            co.ExecuteNonQuery()
        Finally
            ' The command is disposed and the connection closed even when table creation throws,
            ' although the new database file remains.
            co.Dispose()
            cn.close()
        End Try
    End Sub

    ''' <summary>
    ''' Farsi choice: sets language id 2 and right-to-left, restyles the forms, then calls starter,
    ''' which has already called Close before the minimize line runs.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        extracttree = False
        rtol = True
        lnguageid = 2
        farsi()
        '''''''   END FARSI
        starter()
        WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' lnguageid must be set before english runs, because coommlan reads it.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        lnguageid = 1
        extracttree = False

        rtol = False
        english()

        starter()
    End Sub

    ''''' START FARSI ENVIONEMNT

    Sub farsi()
        ' The shared captions are translated first with lnguageid, which Button1_Click has already
        ' set to 2.
        coommlan()

        MDIParent1.Text = "سیستم حسابداری آسمان - نسخه سه سطحی"                                                                             ''''' TEXT
        MDIParent1.MenuStrip.Visible = False                                                                                                ''''' MENUSTRIP
        MDIParent1.RightToLeft = RightToLeft.Yes

        MDIParent1.Button1.Text = "ثبت سند حسابداری"
        MDIParent1.Button8.Text = "ثبت هزینه ها"
        ' The caption was just set to a Farsi literal, so lng receives that literal rather than
        ' the designer text.
        MDIParent1.Button1.Text = lng(MDIParent1.Button1.Text, 2)
        '' ************************ ACCOUNTS FORM
        Accounts.Label1.Text = lng(Accounts.Label1.Text, 2)
        Accounts.Label2.Text = lng(Accounts.Label2.Text, 2)
        Accounts.Label4.Text = lng(Accounts.Label4.Text, 2)
        Accounts.Label5.Text = lng(Accounts.Label5.Text, 2)
        Accounts.label_account_name.Text = lng(Accounts.label_account_name.Text, 2)
        Accounts.Button_update.Text = lng(Accounts.Button_update.Text, 2)
        Accounts.Text = "مدیریت و معرفی حسابهای دفاتر"
        Accounts.RightToLeft = RightToLeft.Yes
        Accounts.TreeView_accounts.RightToLeftLayout = True
        ' Fixed pixel positions move the tree and grid into the mirrored layout; english moves
        ' back only the new-account group box.
        Accounts.TreeView_accounts.Location = New Point(642, 47)
        Accounts.DataGridview3.RightToLeft = RightToLeft.Yes
        Accounts.DataGridview3.Location = New Point(115, 93)
        Accounts.Column_accode.HeaderText = "کد حساب"
        Accounts.Column_acname.Visible = False

        Accounts.Column_delete.HeaderText = "حذف"
        Accounts.Column_Edit.HeaderText = "ویرایش"
        Accounts.Column_internal.HeaderText = "کد مرجع"
        Accounts.Column_LEVEL.HeaderText = "سطح حساب"
        Accounts.Column_posting.HeaderText = "حساب تفضیلی"
        Accounts.Column_TYPE.HeaderText = "نوع حساب"
        Accounts.Column_upid.HeaderText = "حساب کل"
        '''''''''''''''''''''''   INSERTING FORM
        Accounts.GroupBox_new.Location = New Point(82, 138)
        Accounts.Btn_new.Text = lng(Accounts.Btn_new.Text, 2)
        Accounts.Button_print.Text = lng(Accounts.Button_print.Text, 2)
        Accounts.Button_add.Text = lng(Accounts.Button_add.Text, 2)
        ' Only one account name box is visible at a time, and english swaps these two flags back.
        Accounts.TextBox_accountname_fa.Visible = True                                                                 ''''' FARSI ENVIRIONMENT
        Accounts.TextBox_accountname.Visible = False
        ''''''''''''''''''''''''    SHOW JOURNAL ENTRY
        GJEntry.RightToLeft = RightToLeft.Yes

        '''' ********************* ACCOUNT STATEMENT
        account_statement.Column_fa_DATE.Visible = True
        ' The date columns follow the same swap: Farsi date shown and English date hidden,
        ' reversed in english.
        account_statement.Column_En_DATE.Visible = False
        account_statement.RightToLeft = RightToLeft.Yes
    End Sub

    Sub english()
        coommlan()
        ' The title carries the version string from Application.ProductVersion.
        MDIParent1.Text = "garviTec Accounting software, Version:" + Application.ProductVersion().ToString
        MDIParent1.MenuStrip.Visible = True
        rtol = False
        ' Assigning False converts to RightToLeft.No, undoing the mirrored layout that farsi
        ' applies.
        MDIParent1.RightToLeft = False
        ' Restores the group box from the (82, 138) position that farsi uses.
        Accounts.GroupBox_new.Location = New Point(333, 150)             ''' NEW ACCOUNT FORM LOCATION
        Accounts.TextBox_accountname_fa.Visible = False
        Accounts.TextBox_accountname.Visible = True
        account_statement.Column_fa_DATE.Visible = False
        account_statement.Column_En_DATE.Visible = True
        account_statement.RightToLeft = False

    End Sub

    ''' <summary>
    ''' Translates the account statement captions common to both languages by passing each current
    ''' text and lnguageid to lng, so callers must set lnguageid first.
    ''' </summary>
    Sub coommlan()
        ' ***************************** MoTAGHAEGER
        account_statement.Button_print.Text = lng(account_statement.Button_print.Text, lnguageid)
        account_statement.column_Accname.HeaderText = lng(account_statement.column_Accname.HeaderText, lnguageid)
        account_statement.Column_balance.HeaderText = lng(account_statement.Column_balance.HeaderText, lnguageid)
        account_statement.column_Credit.HeaderText = lng(account_statement.column_Credit.HeaderText, lnguageid)
        account_statement.column_Debit.HeaderText = lng(account_statement.column_Debit.HeaderText, lnguageid)
        account_statement.column_DETAILS.HeaderText = lng(account_statement.column_DETAILS.HeaderText, lnguageid)
        account_statement.Column_gjno.HeaderText = lng(account_statement.Column_gjno.HeaderText, lnguageid)
        account_statement.Column_INTERNAL.HeaderText = lng(account_statement.Column_INTERNAL.HeaderText, lnguageid)
        account_statement.Label1.Text = lng(account_statement.Label1.Text, lnguageid)
        account_statement.Label2.Text = lng(account_statement.Label2.Text, lnguageid)
        account_statement.Label3.Text = lng(account_statement.Label3.Text, lnguageid)
        account_statement.Label4.Text = lng(account_statement.Label4.Text, lnguageid)

    End Sub

End Class
End Namespace
