' Main MDI window of an accounting application. On load it sets a registration flag from the
' processor reported by WMI and shows the current user's status. It then runs reCheckSelectedBook,
' which fills the currency and database status labels, fills the currency combo, and repoints and
' reopens a fixed set of table-adapter connections that belong to other forms. Almost every other
' handler just opens another form from a menu item, button or status label. Shared state lives in
' ispad and payn, in Talvovio_userid and Talvovio_userName, and in CheckBox_ReadyToUser, which
' blocks the currency combo handler while the list is being refilled.
Imports System.Management
Namespace talvovio
Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared registration flag, written only by check_register. Because it is Shared, other forms
    ''' can read it without a reference to this window.
    ''' </summary>
    Public Shared ispad As Boolean = False
    ''' <summary>
    ''' Shared registrant name, shown after "Registered Version: ". Only the matching branch of
    ''' check_register assigns it, so otherwise it keeps its earlier value, which starts as an empty
    ''' string.
    ''' </summary>
    Public Shared payn As String = ""
    ''' <summary>
    ''' Counter behind the captions of ShowNewForm's child windows. It is never decremented, so
    ''' closing a window frees no number: the third window opened is "Window 3" even if the first
    ''' two are closed.
    ''' </summary>
    Private m_ChildFormNumber As Integer

    ''' <summary>
    ''' Creates a blank child window inside this MDI parent. Like several handlers below, it has no
    ''' Handles clause, so it runs only if it is attached to an event at run time or called
    ''' directly.
    ''' </summary>
    Private Sub ShowNewForm(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim ChildForm As New System.Windows.Forms.Form()
        ChildForm.MdiParent = Me
        ' Incrementing before the caption is built makes numbering start at 1 rather than 0.
        m_ChildFormNumber += 1
        ChildForm.Text = "Window " & m_ChildFormNumber
        ChildForm.Show()
    End Sub

    ''' <summary>
    ''' Shows an open dialog that starts in My Documents and offers .txt files, with All Files as
    ''' the second filter.
    ''' </summary>
    Private Sub OpenFile(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim OpenFileDialog As New OpenFileDialog()
        OpenFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        OpenFileDialog.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"

        ' Passing Me makes this window the dialog's owner, so it stays blocked until the dialog
        ' closes.
        If (OpenFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK) Then
            Dim FileName As String = OpenFileDialog.FileName

        End If
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim SaveFileDialog As New SaveFileDialog()
        SaveFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        SaveFileDialog.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"

        If (SaveFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK) Then
            Dim FileName As String = SaveFileDialog.FileName

        End If
    End Sub

    ''' <summary>
    ''' Closing the MDI parent raises FormClosed, whose handler below also closes Form_Start.
    ''' </summary>
    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        Me.Close()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' LayoutMdi arranges only the current MdiChildren. This handler and the next three differ only
    ''' in the MdiLayout value they pass.
    ''' </summary>
    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Close all child forms of the parent.
        For Each ChildForm As Form In Me.MdiChildren
            ' MdiChildren returns an array, so closing forms inside the loop does not disturb the
            ' iteration. A child whose FormClosing handler cancels stays open.
            ChildForm.Close()
        Next
    End Sub

    ''' <summary>
    ''' Closes Form_Start first and then this window. The FormClosed handler calls Form_Start.Close
    ''' again, which has no further effect once it is closed.
    ''' </summary>
    Private Sub خروجToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles خروجToolStripMenuItem.Click
        Form_Start.Close()
        Me.Close()
    End Sub

    Private Sub لیستدورههایحسابداریToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles لیستدورههایحسابداریToolStripMenuItem.Click
        ' ShowDialog blocks until the book list closes. This handler does not call
        ' reCheckSelectedBook afterwards, so the status labels and adapter connections are not
        ' refreshed here.
        Form_selectBook.ShowDialog()

    End Sub

    Private Sub ایجاددورهحسابداریجدیدToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ایجاددورهحسابداریجدیدToolStripMenuItem.Click
        ' Show is modeless, so this handler returns at once and the main window stays usable while
        ' Form_CreateBook is open.
        Form_CreateBook.Show()
    End Sub

    Private Sub دریافتآخریننرخارزToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles دریافتآخریننرخارزToolStripMenuItem.Click
        Form_read_online.ShowDialog()


    End Sub

    Private Sub لیستکالاهاToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Form_goods.ShowDialog()
    End Sub

    Private Sub حسابهایدفترکلToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Form_accounts.ShowDialog()
    End Sub

    Private Sub صدورفاکتورفروشToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Form_sales.ShowDialog()
    End Sub

    Private Sub مشاهدهومعرفیمشتریانToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Form_buyer_list.ShowDialog()
    End Sub

    ''' <summary>
    ''' A value of 1 from LastIDforItems is treated as "no items yet", so the user is sent to the
    ''' goods list instead of the sales form. Once the goods dialog closes, the sales form is not
    ''' opened; the button must be clicked again.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If LastIDforItems() = 1 Then
            MsgBox("No item or Goods has been added." & Chr(10) & "Items list form will be open" & Chr(10) & "Please add your items, Goods and services")
            Form_goods.ShowDialog()
        Else

            Form_sales.ShowDialog()
        End If

    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Form_Test.ShowDialog()

    End Sub

    Private Sub تنظیممشخصاتآزمایشگاهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Form_gold_labratory_profile.ShowDialog()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Form_Test.ShowDialog()

    End Sub

    ''' <summary>
    ''' Runs however this window is closed, whether from a menu item, the close box or
    ''' Application.Exit, so Form_Start never outlives it.
    ''' </summary>
    Private Sub MDIParent1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form_Start.Close()
    End Sub

    Private Sub بازیابیوفعالسازیفایلاطلاعاتقبلیToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles بازیابیوفعالسازیفایلاطلاعاتقبلیToolStripMenuItem.Click

        ' Modeless, like Form_CreateBook above.
        Form_attach.Show()

    End Sub


    Private Sub SelectOtherCompanyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectOtherCompanyToolStripMenuItem.Click
        Form_selectBook.ShowDialog()
    End Sub

    Private Sub صدورسندجدیدToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)

        Form_journal.ShowDialog()

    End Sub


    ''' <summary>
    ''' Reads the active connection string once into st, then closes and repoints every listed
    ''' adapter connection and reopens each one. ADO.NET connections refuse a new ConnectionString
    ''' while open, so the Close calls must come before the assignments. reCheckSelectedBook also
    ''' calls this handler directly.
    ''' </summary>
    Private Sub Button_prepareDataServer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_prepareDataServer.Click
        Dim st As String
        st = ActiveDBConnection()
        GroupBox1.BringToFront()

        ' Close on a connection that is already closed does nothing, so this block also works on
        ' the first run, when nothing has been opened yet.
        Form_goods.ImagesTableAdapter.Connection.Close()
        Form_PaidCash.Voucher_dtlsTableAdapter.Connection.Close()
        Form_goods.ItemsTableAdapter.Connection.Close()
        Form_ReceiptCash.Voucher_dtlsTableAdapter.Connection.Close()
        Form_accounts.AccountsTableAdapter.Connection.Close()
        Form_goods.AssembliesTableAdapter.Connection.Close()
        Form_goods.SerialsTableAdapter.Connection.Close()
        Form_sales.Invoice_headerTableAdapter.Connection.Close()
        Form_buyer_list.AccountsTableAdapter.Connection.Close()
        Form_sales.Invoice_detailsTableAdapter.Connection.Close()

        Form_accounts.AccountsTableAdapter.Connection.ConnectionString = st
        Form_goods.AssembliesTableAdapter.Connection.ConnectionString = st
        Form_ReceiptCash.Voucher_dtlsTableAdapter.Connection.ConnectionString = st
        Form_goods.ItemsTableAdapter.Connection.ConnectionString = st
        Form_PaidCash.Voucher_dtlsTableAdapter.Connection.ConnectionString = st
        Form_goods.ImagesTableAdapter.Connection.ConnectionString = st
        Form_goods.SerialsTableAdapter.Connection.ConnectionString = st
        Form_sales.Invoice_headerTableAdapter.Connection.ConnectionString = st
        ' This adapter gets a fresh call to ActiveDBConnection rather than the value held in st.
        Form_buyer_list.AccountsTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        Form_sales.Invoice_detailsTableAdapter.Connection.ConnectionString = st


        ' While the menu strip and the menu group are hidden, none of their commands can start
        ' another form. The Finally block below shows them again even if an Open fails.
        GroupBox_menu1.Visible = False
        MenuStrip.Visible = False

        GroupBox1.Visible = True


        ' The bar starts at 1 and ends at 100 after the tenth Open. The step sizes are uneven: 10,
        ' 20, 25, 30, 35, 50, 70, 80, 90, 100.
        ProgressBar1.Value = 1

        ' The adapters open one by one, and the progress bar rises from 1 to 100 in step. If any
        ' Open throws, MenuStrip and GroupBox_menu1 are shown again before the exception leaves.
        Try
            Form_accounts.AccountsTableAdapter.Connection.Open()
            ProgressBar1.Value = 10

            Form_goods.AssembliesTableAdapter.Connection.Open()
            ProgressBar1.Value = 20

            Form_ReceiptCash.Voucher_dtlsTableAdapter.Connection.Open()
            ProgressBar1.Value = 25

            Form_goods.ItemsTableAdapter.Connection.Open()
            ProgressBar1.Value = 30

            Form_PaidCash.Voucher_dtlsTableAdapter.Connection.Open()
            ProgressBar1.Value = 35

            Form_goods.ImagesTableAdapter.Connection.Open()
            ProgressBar1.Value = 50

            Form_goods.SerialsTableAdapter.Connection.Open()
            ProgressBar1.Value = 70

            Form_sales.Invoice_headerTableAdapter.Connection.Open()
            ProgressBar1.Value = 80

            Form_buyer_list.AccountsTableAdapter.Connection.Open()
            ProgressBar1.Value = 90

            Form_sales.Invoice_detailsTableAdapter.Connection.Open()
            ProgressBar1.Value = 100

        Finally
            MenuStrip.Visible = True
            GroupBox_menu1.Visible = True
        End Try


    End Sub

    ''' <summary>
    ''' Updates the user status label. Id 0 is handled like an administrator: the label becomes a
    ''' blue, enabled link, but its text asks the user to log in. VB's Or evaluates both operands,
    ''' so checkAdminofUser is called even when the id is 0.
    ''' </summary>
    Public Sub check_user()

        If checkAdminofUser(Talvovio_userid) Or Talvovio_userid = 0 Then

            If Talvovio_userid = 0 Then
                userID_ToolStripStatusLabel.Text = "Click here to active login"
            Else
                userID_ToolStripStatusLabel.Text = "User: " & Talvovio_userName & " (Admin)"
            End If

            userID_ToolStripStatusLabel.ForeColor = Color.Blue
            userID_ToolStripStatusLabel.Enabled = True
            userID_ToolStripStatusLabel.IsLink = True

        Else
            ' A non-admin gets a grey, disabled label. A disabled ToolStripItem raises no Click,
            ' so userID_ToolStripStatusLabel_Click cannot run for these users.
            userID_ToolStripStatusLabel.Text = "User: " & Talvovio_userName & " (Not Admin!)"
            userID_ToolStripStatusLabel.ForeColor = Color.Gray
            userID_ToolStripStatusLabel.Enabled = False
            userID_ToolStripStatusLabel.IsLink = False

        End If


    End Sub


    ''' <summary>
    ''' Runs the startup steps in order: registration label, then user label, then the book,
    ''' currency and connection setup in reCheckSelectedBook.
    ''' </summary>
    Private Sub MDIParent1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        check_register()
        Me.Text = "garviTec Accounting, Version: " & Application.ProductVersion

        check_user()


        GroupBox1.Visible = True
        ' Placeholder texts stay until reCheckSelectedBook replaces them. The Refresh below paints
        ' them at once, because the remaining work runs on the UI thread and would otherwise delay
        ' painting.
        StatusLabel_currency.Text = "Please wait ...."
        StatusLabel_OneSelectCurrency_dollar.Text = "Please wait ...."
        StatusLabel_1euroPrice.Text = "Please wait ...."
        ToolStripStatusLabel1.Text = "Please wait ...."
        ToolStripStatusLabel2.Text = "Please wait ...."

        Me.Refresh()

        ' Places the progress group 350 pixels from the top of the client area.
        GroupBox1.Top = 350
        GroupBox1.Visible = True

        Me.reCheckSelectedBook()

        Me.Refresh()
        ToolStripStatusLabel1.Visible = True
        ToolStripStatusLabel2.Visible = True
        userID_ToolStripStatusLabel.Visible = True
        StatusLabel_currency.Visible = True
        StatusLabel_1euroPrice.Visible = True
        StatusLabel_OneSelectCurrency_dollar.Visible = True
        Bt_CashPayment.Focus()

    End Sub


    ''' <summary>
    ''' Queries WMI for Win32_Processor and compares the ID and manufacturer against fixed values.
    ''' The loop overwrites both locals on each pass, so on a machine that reports several
    ''' processors only the last one is tested.
    ''' </summary>
    Sub check_register()


        Dim searcher As ManagementObjectSearcher = _
        New ManagementObjectSearcher("Select * from Win32_Processor")
        Dim queryCollection As ManagementObjectCollection = searcher.Get()
        Dim management As ManagementObject
        Dim regProcessorId As String = ""
        Dim manufacturer As String = ""
        Dim produstver As String = ""
        For Each management In queryCollection

            regProcessorId = management("ProcessorID").ToString()

            manufacturer = management("Manufacturer").ToString()

        Next
        ' And evaluates both comparisons, and both must match for ispad to become True. If either
        ' differs, the flag is cleared and payn is left unchanged.
        If regProcessorId = "BFEBFBFF00020652" And manufacturer = "GenuineIntel" Then
            ispad = True
            payn = "Mr. John Sample (Example)"
        Else
            ispad = False
        End If

        ' The label's text is chosen only from ispad, so it matches whatever the comparison above
        ' decided.
        If ispad = False Then
            Label_registered_Version.Text = "You are using a trial version of garviTec !!, Please register it"
        Else
            Label_registered_Version.Text = "Registered Version: " & payn

        End If
    End Sub


    ''' <summary>
    ''' Refreshes everything that depends on the selected book. CheckBox_ReadyToUser is cleared
    ''' first so that the SelectedIndexChanged events raised by Clear, Add and SelectedIndex below
    ''' do nothing; it is set again only at the end.
    ''' </summary>
    Sub reCheckSelectedBook()


        CheckBox_ReadyToUser.Checked = False

        Dim basecurrency As String

        basecurrency = BaseCurrencySymbol()
        StatusLabel_currency.Text = "Home Currency: " & basecurrency

        ' A label's rate is hidden when the home currency is that label's own currency. With "GBP"
        ' both labels show; with "USD" only the euro label shows; with "EUR" only the dollar label
        ' shows.
        If basecurrency = "USD" Then
            StatusLabel_OneSelectCurrency_dollar.Visible = False
        Else
            StatusLabel_OneSelectCurrency_dollar.Visible = True
        End If
        If basecurrency = "EUR" Then
            StatusLabel_1euroPrice.Visible = False
        Else
            StatusLabel_1euroPrice.Visible = True
        End If

        ' Currency_to_currency returns the label text directly, so any formatting of the rate
        ' comes from that function.
        StatusLabel_1euroPrice.Text = Currency_to_currency(basecurrency, "EUR")
        StatusLabel_OneSelectCurrency_dollar.Text = Currency_to_currency(basecurrency, "USD")

        ToolStripStatusLabel1.Text = "Database:  " & Class_center.ActiveDataBaseName
        ToolStripStatusLabel2.Text = "Actvie Book: " & ActiveDataBase()


        Me.Refresh()
        Dim mylist As List(Of String)
        mylist = listofCurrencies()

        ' Defaults to 0, so if the base currency is missing from the list the first entry is
        ' selected. With a duplicate, the last match wins. For example, with the list EUR, USD,
        ' GBP and a base of "USD", index ends as 1.
        Dim index As Integer = 0
        ComboBox1.Items.Clear()
        For i As Integer = 0 To mylist.Count - 1 Step 1
            ComboBox1.Items.Add(mylist(i))
            If mylist(i) = basecurrency Then
                index = i
            End If
        Next
        ' On an empty list, setting SelectedIndex to 0 throws ArgumentOutOfRangeException. The
        ' empty Catch absorbs it and leaves nothing selected.
        Try
            ComboBox1.SelectedIndex = index
        Catch ex As Exception

        End Try

        Me.Refresh()

        ' Placeholder arguments that let the click handler be reused as a plain call; the handler
        ' never reads them.
        Dim sender_ As New System.Object
        Dim e As New System.EventArgs

        ' By the time this call returns, its Finally block has already shown the menus. The lines
        ' below set them again and hide the progress group.
        Button_prepareDataServer_Click(sender_, e)
        GroupBox1.Visible = False

        MenuStrip.Visible = True
        GroupBox_menu1.Visible = True
        ' Only from this point does a user's choice in ComboBox1 change the stored base currency.
        CheckBox_ReadyToUser.Checked = True

        Label_profile_company.Text = ActiveProfile_to_name()
        ' Each profile label combines two values on separate lines joined by vbCrLf. An empty
        ' second value leaves a blank second line.
        LabelLabel_profile_address.Text = ActiveProfile_to_OfficeAddress() & vbCrLf & ActiveProfile_to_OfficeAddress1()
        LabelLabel_profile_tel.Text = ActiveProfile_to_tel() & vbCrLf & ActiveProfile_to_tel2()


    End Sub

    Private Sub MDIParent1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

    End Sub

    ''' <summary>
    ''' Shown fires once, after the first display, so GroupBox1 ends up hidden whatever state Load
    ''' left it in.
    ''' </summary>
    Private Sub MDIParent1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        GroupBox1.Visible = False

    End Sub

    Private Sub EditCurrenctProfileToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles EditCurrenctProfileToolStripMenuItem.Click
        Form_profile.ShowDialog()
    End Sub

    Private Sub Bt_Items_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bt_Items.Click
        Form_goods.ShowDialog()
    End Sub

    Private Sub Button2_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        Form_buyer_list.ShowDialog()
    End Sub

    Private Sub BT_Expense_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BT_Expense.Click
        Form_paidCharges.ShowDialog()

    End Sub

    Private Sub GroupBox_menu1_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles GroupBox_menu1.Enter

    End Sub

    Private Sub StatusLabel_OneDollarPrice_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StatusLabel_OneSelectCurrency_dollar.Click
        Form_read_online.ShowDialog()
    End Sub

    Private Sub StatusLabel_currency_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StatusLabel_currency.Click
        Form_read_online.ShowDialog()
    End Sub

    Private Sub StatusLabel_1euroPrice_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StatusLabel_1euroPrice.Click
        Form_read_online.ShowDialog()

    End Sub

    Private Sub ToolStripStatusLabel1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripStatusLabel1.Click
        Form_profile.ShowDialog()

    End Sub

    ''' <summary>
    ''' Acts only once reCheckSelectedBook has finished. If SetBaseCurrency returns False, the
    ''' labels are left unchanged and no message appears, but the combo keeps the new selection. For
    ''' example, picking "EUR" after a successful save hides the euro label and shows the dollar
    ''' rate measured against EUR.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        If CheckBox_ReadyToUser.Checked = True Then

            If SetBaseCurrency(ComboBox1.SelectedItem) Then
                Dim basecurrency As String

                basecurrency = BaseCurrencySymbol()

                If basecurrency = "USD" Then
                    StatusLabel_OneSelectCurrency_dollar.Visible = False
                Else
                    StatusLabel_OneSelectCurrency_dollar.Visible = True
                End If
                If basecurrency = "EUR" Then
                    StatusLabel_1euroPrice.Visible = False
                Else
                    StatusLabel_1euroPrice.Visible = True
                End If

                StatusLabel_currency.Text = "Home Currency: " & basecurrency
                StatusLabel_1euroPrice.Text = Currency_to_currency(basecurrency, "EUR")
                StatusLabel_OneSelectCurrency_dollar.Text = Currency_to_currency(basecurrency, "USD")

                MsgBox("Home currency has been changed to: " + ComboBox1.SelectedItem)

            End If
        End If
    End Sub


    Private Sub AccountStatementToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Form_acounts_statement.ShowDialog()
    End Sub

    Private Sub Bt_CashPayment_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bt_CashPayment.Click
        Form_PaidCash.ShowDialog()

    End Sub

    Private Sub Bt_SOA_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bt_SOA.Click
        Form_acounts_statement.ShowDialog()
    End Sub

    Private Sub Bt_cashReceipt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Bt_cashReceipt.Click
        Form_ReceiptCash.ShowDialog()
    End Sub

    Private Sub UsersManagementToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UsersManagementToolStripMenuItem.Click

    End Sub

    ''' <summary>
    ''' Id 0 opens the users form with no admin check. Any other id needs checkAdminofUser to return
    ''' True, otherwise a message box is shown. The status label handler and ToolStripButton4_Click
    ''' follow the same three branches.
    ''' </summary>
    Private Sub CreateAUserToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CreateAUserToolStripMenuItem.Click

        If Talvovio_userid = 0 Then
            Form_users.ShowDialog()
        ElseIf checkAdminofUser(Talvovio_userid) Then
            Form_users.ShowDialog()
        Else
            MsgBox("Only Administrators can managing users")

        End If

    End Sub

    Private Sub Label_update_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label_update.Click

    End Sub

    ''' <summary>
    ''' Id 0 opens Form_users rather than the password form, and only administrators reach
    ''' Form_changePass.
    ''' </summary>
    Private Sub ChangeYourLoginPasswordToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        If Talvovio_userid = 0 Then
            Form_users.ShowDialog()
        ElseIf checkAdminofUser(Talvovio_userid) Then

            Form_changePass.ShowDialog()


        Else
            MsgBox("Only Administrators can managing users")

        End If
    End Sub

    Private Sub CashOutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Forwards to the button handler, so the menu item and the button share one code path.
        Bt_CashPayment_Click(sender, e)
    End Sub

    Private Sub CashInToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)

        Bt_cashReceipt_Click(sender, e)
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs)
        Form_list_goods.ShowDialog()
    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        Form_purchase.ShowDialog()
    End Sub

    Private Sub Button5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button5.Click

        Form_rpt_items.ShowDialog()

    End Sub

    Private Sub Label3_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox2.Click
        ' The WebBrowser is created but added to no form. Navigate with True as the second
        ' argument asks for the address to open in a new browser window. The next three handlers
        ' do the same with other addresses.
        Dim webBrowser1 As New WebBrowser()
        webBrowser1.Navigate("http://garvitec.vendor.example", True)
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox1.Click
        Dim webBrowser1 As New WebBrowser()
        webBrowser1.Navigate("http://www.vendor.example", True)
    End Sub

    Private Sub VisitWebPageToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles VisitWebPageToolStripMenuItem.Click
        Dim webBrowser1 As New WebBrowser()
        webBrowser1.Navigate("http://www.garvitec.example", True)
    End Sub

    Private Sub TalvovioWebsiteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TalvovioWebsiteToolStripMenuItem.Click
        Dim webBrowser1 As New WebBrowser()
        webBrowser1.Navigate("http://www.vendor.example", True)
    End Sub

    Private Sub ThisVersionToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ThisVersionToolStripMenuItem.Click
        ' Reuses the splash screen as an information dialog, shown modally.
        SplashScreen1.ShowDialog()

    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton2.Click
        Form_CreateBook.Show()

    End Sub

    Private Sub Button6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button6.Click
        Form_accounts.ShowDialog()

    End Sub

    Private Sub Button3_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        Form_journal.ShowDialog()

    End Sub

    Private Sub Button7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button7.Click
        Form_read_online.ShowDialog()

    End Sub

    ''' <summary>
    ''' Unlike ChangeYourLoginPasswordToolStripMenuItem_Click, this handler makes no admin check:
    ''' any non-zero id gets the password form.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As Object, ByVal e As EventArgs)
        If Talvovio_userid = 0 Then
            Form_users.ShowDialog()


        Else
            Form_changePass.ShowDialog()

        End If
    End Sub

    Private Sub ChangeYourLoginPasswordToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ChangeYourLoginPasswordToolStripMenuItem1.Click
        If Talvovio_userid = 0 Then
            Form_users.ShowDialog()


        Else
            Form_changePass.ShowDialog()

        End If
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Same decision as Button1_Click: a value of 1 from LastIDforItems routes the user to the
        ' goods list first.
        If LastIDforItems() = 1 Then
            MsgBox("No item or Goods has been added." & Chr(10) & "Items list form will be open" & Chr(10) + "Please add your items, Goods and services")
            Form_goods.ShowDialog()
        Else

            Form_sales.ShowDialog()
        End If
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStrip_createuser.Click
        If Talvovio_userid = 0 Then
            Form_users.ShowDialog()
        ElseIf checkAdminofUser(Talvovio_userid) Then
            Form_users.ShowDialog()
        Else
            MsgBox("Only Administrators can managing users")

        End If

    End Sub

    ''' <summary>
    ''' Because check_user disables this label for non-admins, it is normally clickable only for id
    ''' 0 or for an administrator. The admin check is still repeated here.
    ''' </summary>
    Private Sub userID_ToolStripStatusLabel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles userID_ToolStripStatusLabel.Click
        If Talvovio_userid = 0 Then
            Form_users.ShowDialog()
        ElseIf checkAdminofUser(Talvovio_userid) Then
            Form_users.ShowDialog()
        Else
            MsgBox("Only Administrators can managing users")

        End If

    End Sub

    Private Sub Button8_Click(ByVal sender As Object, ByVal e As EventArgs)
        Form_buy.ShowDialog()
    End Sub

    Private Sub Label_registered_Version_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles Label_registered_Version.LinkClicked
        ' The registration label is a LinkLabel; clicking its link opens Form_buy modally.
        Form_buy.ShowDialog()
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox3.Click
        ' Clears both login boxes before showing the login dialog, so the last credentials are not
        ' filled in. After the dialog closes, a checked CheckBox1 is taken as a successful login
        ' and check_user refreshes the status label; otherwise Application.Exit closes every open
        ' form.
        If MessageBox.Show("Are you sure to logout?", "Logout from garviTec", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then

            Form_login.UsernameTextBox.Text = ""
            Form_login.PasswordTextBox.Text = ""
            Form_login.ShowDialog()
            If Form_login.CheckBox1.Checked Then
                check_user()
            Else
                Application.Exit()
            End If


        End If
    End Sub

    Private Sub Button_update_profile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_update_profile.Click
        Form_profile.ShowDialog()
    End Sub

    Private Sub CurrencyManagementToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CurrencyManagementToolStripMenuItem.Click
        Form_read_online.ShowDialog()


    End Sub
End Class
End Namespace
