' This form records metal test receipts and lists the saved tests. On load, it fills the tests
' table and the customer accounts from the connection string returned by ActiveDBConnection().
' Shown, Bt_new and each successful post call NewTest, which resets the entry fields. Pressing
' Enter in the customer box either resolves or creates an account, or opens the buyer list to pick
' one. Bt_post checks the fields, saves through AddTestGold and refills the grid. Selecting a tab
' rewrites the grid's names and dates, and a print cell click passes that row's values to
' Form_print_pakat as report parameters.
Imports Microsoft.Reporting.WinForms
Namespace talvovio
Public Class Form_Test

    ''' <summary>
    ''' Enter or Tab moves focus forward to the next tab stop, wrapping past the last control,
    ''' without inserting the key. Otherwise, only digits, the decimal point and Backspace get
    ''' through; setting Handled drops any other key before it reaches the box.
    ''' </summary>
    Private Sub checkDigitkeypress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Tx_SampleWeight.KeyPress, Tx_MainWeight.KeyPress
        If e.KeyChar = vbCr Or e.KeyChar = vbTab Then
            Me.SelectNextControl(sender, True, True, True, True)
            Exit Sub
        End If

        Dim AllowedKeyPress As String = "0123456789."
        ' IndexOf returns -1 for a character outside the list, so "a" is dropped while "7", "." or
        ' Backspace pass.
        If AllowedKeyPress.IndexOf(e.KeyChar) = -1 And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' This has the same Enter/Tab and filtering rules as checkDigitkeypress, but without the
    ''' decimal point, because the day, month and year boxes hold whole numbers.
    ''' </summary>
    Private Sub checkOnlyDigitkeypress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Tx_Date_day.KeyPress, Tx_Date_year.KeyPress, Tx_Date_month.KeyPress
        If e.KeyChar = vbCr Or e.KeyChar = vbTab Then
            Me.SelectNextControl(sender, True, True, True, True)
            Exit Sub
        End If

        Dim AllowedKeyPress As String = "0123456789"
        If AllowedKeyPress.IndexOf(e.KeyChar) = -1 And e.KeyChar <> ControlChars.Back Then
            e.Handled = True
        End If
    End Sub

    Private Sub Form_Test_Activated(sender As Object, e As EventArgs) Handles Me.Activated
    End Sub

    Private Sub Form_Test_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection is closed before its string is replaced and reopened afterwards, so Fill
        ' runs against the database from ActiveDBConnection().
        Gold_testsTableAdapter.Connection.Close()
        Gold_testsTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        Gold_testsTableAdapter.Connection.Open()
        Gold_testsTableAdapter.Fill(Me.DataSet_Gold.Gold_tests)

        AccountsTableAdapter.Connection.Close()
        AccountsTableAdapter.Connection.ConnectionString = ActiveDBConnection()
        AccountsTableAdapter.Connection.Open()
        AccountsTableAdapter.FillByCustomers(Me.DataSet_accounts.accounts)

        ' The list is cleared and rebuilt from the accname of every row that FillByCustomers
        ' loaded, so the customer box suggests only those names.
        Tx_Customer.AutoCompleteCustomSource.Clear()
        For i As Integer = 0 To Me.DataSet_accounts.accounts.Count - 1
            Tx_Customer.AutoCompleteCustomSource.Add(Me.DataSet_accounts.accounts.Rows(i).Item("accname"))
        Next

    End Sub


    ''' <summary>
    ''' NewTest is called on Shown, by Bt_new and after each successful save. It puts the current
    ''' date parts, the ID from LastIDforTestInvoice and the number from LastTestNoforTestInvoice
    ''' into the boxes, and resets the remaining fields.
    ''' </summary>
    Public Sub NewTest()
        FarsiKeyboard()
        Tx_Date_day.Text = MiladiToShamsiDay(Now)
        Tx_Date_month.Text = MiladiToShamsiMonth(Now)
        Tx_Date_year.Text = MiladiToShamsiYear(Now)
        Tx_ID.Text = LastIDforTestInvoice()
        Tx_pakatno.Text = LastTestNoforTestInvoice()
        Tx_PakatSerialNo.Text = ""
        RB_Gold.Checked = True
        RB_Jewelery.Checked = False
        RB_Pelatinuim.Checked = False
        RB_Silver.Checked = False
        RB_Unkonwen.Checked = False
        Tx_Customer.Text = ""
        Tx_CustomerPhone.Text = ""
        Tx_CustomerShop.Text = ""
        ' The weights start at 0 so that Bt_post refuses to save until both are typed in.
        Tx_MainWeight.Text = 0
        Tx_SampleWeight.Text = 0
        ' Hour and minute are not zero-padded, so 9:05 is written as "9:5".
        Tx_Time.Text = TimeOfDay.Hour.ToString + ":" + TimeOfDay.Minute.ToString


        ' Focus returns to the entry tab and the customer box, ready for the next receipt.
        TabControl1.SelectedTab = TabPage1
        Tx_Customer.Focus()
    End Sub

    ''' <summary>
    ''' Each metal handler clears the other four boxes when its own box becomes checked, so at most
    ''' one metal type is set at a time. Bt_post relies on this when it maps the choice to a single
    ''' number.
    ''' </summary>
    Private Sub RB_Gold_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Gold.CheckedChanged
        If RB_Gold.Checked Then
            RB_Jewelery.Checked = False
            RB_Pelatinuim.Checked = False
            RB_Silver.Checked = False
            RB_Unkonwen.Checked = False
        End If
    End Sub
    Private Sub RB_Silver_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Silver.CheckedChanged
        If RB_Silver.Checked Then
            RB_Gold.Checked = False
            RB_Jewelery.Checked = False
            RB_Pelatinuim.Checked = False
            RB_Unkonwen.Checked = False
        End If
    End Sub
    Private Sub RB_Pelatinuim_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Pelatinuim.CheckedChanged
        If RB_Pelatinuim.Checked Then
            RB_Gold.Checked = False
            RB_Jewelery.Checked = False
            RB_Silver.Checked = False
            RB_Unkonwen.Checked = False
        End If
    End Sub

    Private Sub RB_Jewelery_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Jewelery.CheckedChanged
        If RB_Jewelery.Checked Then
            RB_Gold.Checked = False
            RB_Pelatinuim.Checked = False
            RB_Silver.Checked = False
            RB_Unkonwen.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' This is the last of the five handlers, following the same clearing rule for the unknown
    ''' type.
    ''' </summary>
    Private Sub RB_Unkonwen_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Unkonwen.CheckedChanged
        If RB_Unkonwen.Checked Then
            RB_Gold.Checked = False
            RB_Jewelery.Checked = False
            RB_Pelatinuim.Checked = False
            RB_Silver.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Enter with a name looks the name up. Enter on an empty box opens the buyer list instead.
    ''' Other keys are left alone.
    ''' </summary>
    Private Sub Tx_Customer_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Tx_Customer.KeyPress
        If e.KeyChar = vbCr And Tx_Customer.Text.Trim.Length > 0 Then
            ' Is tx_customer in the list of acounts?
            tx_customer_id.Text = NameToIDAccounts(Tx_Customer.Text.Trim)
            ' NameToIDAccounts gives -1 when the trimmed name is not found. The Text is compared
            ' numerically here, so any other ID means an existing account, and focus does not
            ' move.
            If tx_customer_id.Text = -1 Then
                ' Not Found Add a new accounts
                Dim newid = LastIDforAccounts()
                ' A new account is created under the ID from LastIDforAccounts. The name is added
                ' to the autocomplete list so the next entry finds it, and its ID goes into
                ' tx_customer_id for the save.
                AddAccounts(newid, Tx_Customer.Text.Trim, 31, 4, 1, "اضافه در فرم ثبت قبض آزمابشگاه", Type_details_account_customer)
                Tx_Customer.AutoCompleteCustomSource.Add(Tx_Customer.Text)
                tx_customer_id.Text = newid
                MsgBox("یک حساب جدید جهت نام: " + Tx_Customer.Text + " ایجاد شد")
                Tx_CustomerPhone.Focus()
            End If
        End If
        If e.KeyChar = vbCr And Tx_Customer.Text.Trim.Length = 0 Then

            ' The checkbox is cleared before the dialog opens, so only a choice made in this visit
            ' leaves it checked. It is cleared again after the name and code are copied back.
            Form_buyer_list.CheckBox_selected.Checked = False
            Form_buyer_list.ShowDialog()
            If Form_buyer_list.CheckBox_selected.Checked Then
                Tx_Customer.Text = Form_buyer_list.tx_customerName.Text
                tx_customer_id.Text = Form_buyer_list.tx_customerCode.Text
                Form_buyer_list.CheckBox_selected.Checked = False
                Tx_MainWeight.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Val reads each box as a number up to its first stray character, so an empty box or a lone
    ''' decimal point reads as 0. NewTest sets both weights to 0, so nothing is saved until both
    ''' weights are entered.
    ''' </summary>
    Private Sub Bt_post_Click(sender As Object, e As EventArgs) Handles Bt_post.Click
        ' All seven conditions must hold. Only a zero main or sample weight produces a message in
        ' the Else branch; a missing customer, number or date part returns without one.
        If Val(Tx_MainWeight.Text) > 0 And Val(Tx_SampleWeight.Text) > 0 And Tx_Customer.Text.Length > 0 And Val(Tx_pakatno.Text) > 0 And Val(Tx_Date_day.Text) > 0 And Val(Tx_Date_month.Text) > 0 And Val(Tx_Date_year.Text) > 0 Then
            ' The date parts are joined as yymmdd, two digits each, e.g. year 98, month 7, day 5 gives
            ' 980705: the list tab and the receipt split this back into two-character pieces. The year
            ' box holds the year less 1300 (105 for 1405), so its last two digits are kept.
            Dim dat As Integer = Val(Format(Val(Tx_Date_year.Text) Mod 100, "00") + Format(Val(Tx_Date_month.Text), "00") + Format(Val(Tx_Date_day.Text), "00"))
            ' The metal number is 1 for gold, 2 for silver, 3 for platinum, 4 for jewelry and 5
            ' for unknown, or 0 if no box is checked.
            Dim metaltype As Integer = 0
            If RB_Gold.Checked Then
                metaltype = 1
            ElseIf RB_Silver.Checked Then
                metaltype = 2
            ElseIf RB_Pelatinuim.Checked Then
                metaltype = 3
            ElseIf RB_Jewelery.Checked Then
                metaltype = 4
            ElseIf RB_Unkonwen.Checked Then
                metaltype = 5
            End If

            ' The row stores Now as a timestamp alongside the yymmdd number and the typed time
            ' text. The form is reset only when AddTestGold returns True, so a failed save keeps
            ' the entries for another try.
            If AddTestGold(Tx_ID.Text, Tx_pakatno.Text, 0, tx_customer_id.Text, Val(Tx_MainWeight.Text), Val(Tx_SampleWeight.Text), Now, dat, metaltype, Tx_Time.Text) Then
                MessageBox.Show("ثبت شد")
                NewTest()
            End If
            ' The grid is refilled whether or not the save succeeded.
            Gold_testsTableAdapter.Fill(Me.DataSet_Gold.Gold_tests)
        Else
            ' The main weight is checked before the sample weight, so with both at 0 only the
            ' first message appears.
            If Val(Tx_MainWeight.Text) = 0 Then
                MessageBox.Show("وزن نمونه اصلی را وارد کنید")
                Tx_MainWeight.Focus()
                Exit Sub
            End If
            If Val(Tx_SampleWeight.Text) = 0 Then
                MessageBox.Show("وزن نمونه را وارد کنید")
                Tx_SampleWeight.Focus()
                Exit Sub
            End If

        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Only clicks in the print column act. The row's ID, customer, date, weights and number
        ' are combined with the lab details and handed to the report.
        If e.ColumnIndex = print_column.Index Then

            Form_print_pakat.TextBox1.Text = DataGridView1.Rows(e.RowIndex).Cells(Id_Column.Index).Value
            Dim CostomerName As String = IDtoaccName(DataGridView1.Rows(e.RowIndex).Cells(clientID_column.Index).Value)
            Dim MainWeight As String
            Dim SampleWeight As String
            Dim Pakat_No As String
            Dim Manager As String
            Dim Footer As String
            Dim FDate As String

            Dim LabName As String = Gold_LabName()
            Dim LAddress As String = Gold_L_Address()
            Dim LPhone1 As String = Gold_L_Phone1()
            Dim Ltext1 As String = Gold_Text1()
            ' This is the same date repair as the list tab: a stored 980705, or an already cut
            ' "98/07/05", becomes "98/07/05".
            Dim FullDate As String = DataGridView1.Rows(e.RowIndex).Cells(FDate_Column.Index).Value.ToString.Replace("/", "").PadLeft(6, "0"c)

            FDate = FullDate.Substring(0, 2) + "/" + FullDate.Substring(2, 2) + "/" + FullDate.Substring(4, 2)
            MainWeight = FormatNumber(DataGridView1.Rows(e.RowIndex).Cells(MainWeight_column.Index).Value)
            SampleWeight = FormatNumber(DataGridView1.Rows(e.RowIndex).Cells(SampleWeight_column.Index).Value)
            Pakat_No = DataGridView1.Rows(e.RowIndex).Cells(Testno_Column.Index).Value.ToString
            Manager = Gold_Manager()
            Footer = Gold_Footer()


            ' Each ReportParameter takes a name, a value, and True to make the parameter visible.
            ' The names must match the parameters declared in Form_print_pakat's report.
            Dim parametr_name As New Microsoft.Reporting.WinForms.ReportParameter("CustomerName_Parameter", CostomerName, True)
            Dim parametr_LName As New Microsoft.Reporting.WinForms.ReportParameter("Lname_Parameter", LabName, True)
            Dim parametr_LAddress As New Microsoft.Reporting.WinForms.ReportParameter("LAddress_Parameter", LAddress, True)
            Dim parametr_LPhone1 As New Microsoft.Reporting.WinForms.ReportParameter("LPhone_Parameter", LPhone1, True)
            Dim parametr_LText1 As New Microsoft.Reporting.WinForms.ReportParameter("Ltext1_Parameter", Ltext1, True)

            Dim parametr_FDate As New Microsoft.Reporting.WinForms.ReportParameter("FDate_Parameter", FDate, True)
            Dim parametr_Weight As New Microsoft.Reporting.WinForms.ReportParameter("Weight_Parameter", MainWeight, True)
            Dim parametr_sample As New Microsoft.Reporting.WinForms.ReportParameter("Sample_Parameter", SampleWeight, True)
            Dim parametr_Pakat_No As New Microsoft.Reporting.WinForms.ReportParameter("Pakat_No_Parameter", Pakat_No, True)
            Dim parametr_Footer As New Microsoft.Reporting.WinForms.ReportParameter("Footer_Parameter", Footer, True)
            Dim parametr_Manager As New Microsoft.Reporting.WinForms.ReportParameter("Manager_Parameter", Manager, True)

            ' Every parameter is set on the report before the print form's load routine runs
            ' below, so the report is built with this row's values.
            Form_print_pakat.ReportViewer1.LocalReport.SetParameters(parametr_name)
            Form_print_pakat.ReportViewer1.LocalReport.SetParameters(parametr_LName)
            Form_print_pakat.ReportViewer1.LocalReport.SetParameters(parametr_LAddress)
            Form_print_pakat.ReportViewer1.LocalReport.SetParameters(parametr_LPhone1)
            Form_print_pakat.ReportViewer1.LocalReport.SetParameters(parametr_LText1)

            Form_print_pakat.ReportViewer1.LocalReport.SetParameters(parametr_FDate)
            Form_print_pakat.ReportViewer1.LocalReport.SetParameters(parametr_Weight)
            Form_print_pakat.ReportViewer1.LocalReport.SetParameters(parametr_sample)
            Form_print_pakat.ReportViewer1.LocalReport.SetParameters(parametr_Pakat_No)
            Form_print_pakat.ReportViewer1.LocalReport.SetParameters(parametr_Footer)
            Form_print_pakat.ReportViewer1.LocalReport.SetParameters(parametr_Manager)

            ' Form_print_pakat_Load is called directly with this handler's sender and e, rather
            ' than by showing the form here.
            Form_print_pakat.Form_print_pakat_Load(sender, e)
        End If
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The lab profile is opened as a modal dialog.
        Form_gold_labratory_profile.ShowDialog()
    End Sub

    Private Sub Tx_pakatno_TextChanged(sender As Object, e As EventArgs) Handles Tx_pakatno.TextChanged

    End Sub

    Private Sub Bt_new_Click(sender As Object, e As EventArgs) Handles Bt_new.Click
        NewTest()
    End Sub

    Private Sub Tx_Customer_TextChanged(sender As Object, e As EventArgs) Handles Tx_Customer.TextChanged

    End Sub

    Private Sub Form_Test_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Shown fires after Load, so NewTest runs only after both tables are filled.
        NewTest()
    End Sub

    ''' <summary>
    ''' This runs on every tab selection. For each grid row, it fills in the customer name from the
    ''' client ID, the metal name from the type number and a slashed date.
    ''' </summary>
    Private Sub TabControl1_Selected(sender As Object, e As TabControlEventArgs) Handles TabControl1.Selected
        Dim FullDate As String
        ' Mono raises Selected before it shows the page: the grid, shown later, makes its handle then and
        ' reads its rows again, dropping the metal names set below. The page is shown first.
        e.TabPage.Show()
        For i As Integer = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows(i).Cells(ClientName_Column.Name).Value = IDtoaccName(DataGridView1.Rows(i).Cells(clientID_column.Name).Value)

            ' 980705 becomes 98/07/05; a year 00 to 09 lost its leading zero in the stored number
            ' (50924 is 05/09/24); a date already cut on an earlier visit is read without its slashes.
            FullDate = CStr(DataGridView1.Rows(i).Cells(FDate_Column.Name).Value).Replace("/", "").PadLeft(6, "0"c)
            FullDate = FullDate.Substring(0, 2) + "/" + FullDate.Substring(2, 2) + "/" + FullDate.Substring(4, 2)
            DataGridView1.Rows(i).Cells(FDate_Column.Name).Value = FullDate
            DataGridView1.Rows(i).Cells(MetalName_Column.Name).Value = ID2MetalName(DataGridView1.Rows(i).Cells(MetalType_Column.Name).Value)
        Next


    End Sub

    Private Sub TabControl1_RightToLeftLayoutChanged(sender As Object, e As EventArgs) Handles TabControl1.RightToLeftLayoutChanged

    End Sub

    ''' <summary>
    ''' A weight typed as ".5" becomes "0.5", and Val then rewrites it as a number, giving 0.5. A
    ''' lone "." becomes "0." and then "0", which Bt_post treats as missing.
    ''' </summary>
    Private Sub Tx_MainWeight_LostFocus(sender As Object, e As EventArgs) Handles Tx_MainWeight.LostFocus
        If Tx_MainWeight.Text.Trim.StartsWith(".") Then
            Tx_MainWeight.Text = "0" + Tx_MainWeight.Text.Trim
            Tx_MainWeight.Text = Val(Tx_MainWeight.Text)
        End If
    End Sub

    Private Sub Tx_MainWeight_TextChanged(sender As Object, e As EventArgs) Handles Tx_MainWeight.TextChanged

    End Sub

    ''' <summary>
    ''' This has the same leading-point repair as the main weight box, for the sample weight.
    ''' </summary>
    Private Sub Tx_SampleWeight_LostFocus(sender As Object, e As EventArgs) Handles Tx_SampleWeight.LostFocus

        If Tx_SampleWeight.Text.Trim.StartsWith(".") Then
            Tx_SampleWeight.Text = "0" + Tx_SampleWeight.Text.Trim
            Tx_SampleWeight.Text = Val(Tx_SampleWeight.Text)
        End If
    End Sub

    Private Sub Tx_SampleWeight_TextChanged(sender As Object, e As EventArgs) Handles Tx_SampleWeight.TextChanged

    End Sub
End Class
End Namespace
