' Lists customer or vendor accounts in DataGridView1 so the user can pick one, and edits or adds
' accounts in a side panel. The accounts list is filled through AccountsTableAdapter with the
' connection string from Class_center.ActiveDBConnection. Enter hands the chosen code and name
' back through tx_customerCode, tx_customerName, CheckBox_selected and DialogResult, and Escape
' cancels. GroupBox1 is the side panel: it is shown by widening the form to 800 and hidden
' whenever the grid takes focus. The panel is opened either for an existing account through the
' "more" column, which loads its client row into DataGridView_clients, or for a new one through
' Button2.
Namespace talvovio
Public Class Form_buyer_list
    ''' <summary>
    ''' While hidden, Mono's DataGridView has not added its new row yet but still takes its last row
    ''' for the new row, so the one client row in DataGridView_clients reads as empty. The hidden grid
    ''' takes no input: it gets no new row.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        DataGridView_clients.AllowUserToAddRows = False
    End Sub

    Private Sub Form_buyer_list_Activated(sender As Object, e As EventArgs) Handles Me.Activated

    End Sub

    Private Sub Form_buyer_list_BindingContextChanged(sender As Object, e As EventArgs) Handles Me.BindingContextChanged

    End Sub

    Private Sub Form_buyer_list_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus

    End Sub

    Private Sub Form_buyer_list_HandleCreated(sender As Object, e As EventArgs) Handles Me.HandleCreated

    End Sub

    Private Sub Form_buyer_list_Layout(sender As Object, e As LayoutEventArgs) Handles Me.Layout

    End Sub

    ''' <summary>
    ''' The connection is closed before its string is replaced, then reopened. When neither check
    ''' box is ticked, the grid stays empty. Focusing the grid runs DataGridView1_GotFocus, so the
    ''' form opens with the panel collapsed.
    ''' </summary>
    Private Sub Form_buyer_list_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AccountsTableAdapter.Connection.Close()
        AccountsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection

        AccountsTableAdapter.Connection.Open()
        If CheckBox_Customers.Checked Then
            AccountsTableAdapter.FillByCustomers(Me.DataSet_accounts.accounts)
        ElseIf CheckBox_Vendors.Checked Then
            AccountsTableAdapter.FillByVendors(Me.DataSet_accounts.accounts)
        End If
        DataGridView1.Focus()
    End Sub


    ''' <summary>
    ''' Each focus on the grid collapses the panel to width 490. Both save handlers end by focusing
    ''' the grid, and that is what closes the panel after a save.
    ''' </summary>
    Private Sub DataGridView1_GotFocus(sender As Object, e As EventArgs) Handles DataGridView1.GotFocus
        GroupBox1.Visible = False
        Me.Width = 490
    End Sub

    Private Sub DataGridView1_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' The row is taken from AccountsBindingSource.Position, and cells are looked up by
            ' column Name rather than by index.
            tx_customerCode.Text = DataGridView1.Rows(AccountsBindingSource.Position).Cells(_column_Id.Name).Value
            tx_customerName.Text = DataGridView1.Rows(AccountsBindingSource.Position).Cells(_column_Accname.Name).Value
            ' CheckBox_selected gives the caller a second flag beside DialogResult: it is True
            ' after Enter and False after Escape.
            CheckBox_selected.Checked = True
            ' Ending the dialog through DialogResult: Mono leaves the calling (modal) form disabled
            ' when a modal form only hides itself.
            DialogResult = DialogResult.OK
            Me.Hide()
        End If
        If e.KeyCode = Keys.Escape Then
            CheckBox_selected.Checked = False
            DialogResult = DialogResult.Cancel
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Finds the code for the typed name. A name already used shows its existing ID and disables
    ''' saving. An empty name gives code 0, and any other name takes LastIDforAccounts. For example,
    ''' a new name with LastIDforAccounts returning 57 shows "57" and enables Bt_new_save. The timer
    ''' turns itself off at the end, so each enable yields one check.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If NameToIDAccounts(tx_new_customerName.Text.Trim) > -1 Then
            tx_new_code.Text = NameToIDAccounts(tx_new_customerName.Text.Trim)
            Bt_new_save.Enabled = False
        Else
            If tx_new_customerName.Text.Trim.Length = 0 Then
                tx_new_code.Text = 0
            Else
                tx_new_code.Text = LastIDforAccounts()
            End If
            ' The text is compared with 0 through Visual Basic's implicit string-to-number
            ' conversion.
            If tx_new_code.Text > 0 Then
                Bt_new_save.Enabled = True
            Else
                Bt_new_save.Enabled = False
            End If
        End If
        Timer1.Enabled = False
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Bt_new_save.Click
        ' The timer is stopped first so that a pending tick cannot rewrite tx_new_code or the save
        ' button state while saving.
        Timer1.Enabled = False
        If NameToIDAccounts(tx_new_customerName.Text) > -1 Then
            MessageBox.Show("This name has been used before in: " & NameToIDAccounts(tx_new_customerName.Text).ToString, "", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign, False)
            tx_new_customerName.Focus()
            Exit Sub
        End If
        ' The code is fetched again from LastIDforAccounts just before saving, which replaces
        ' whatever the panel was showing.
        tx_new_code.Text = LastIDforAccounts()
        ' whichType is 1 for customer and 2 for vendor. It stays 0 only if neither radio button is
        ' checked, and in that case neither save branch below runs.
        Dim whichType As Integer = 0
        If RadioButton_Customer.Checked Then
            whichType = 1
        End If
        If RadioButton_Vendor.Checked Then
            whichType = 2
        End If
        ' The customer branch passes 11000 and Type_details_account_customer; the vendor branch
        ' passes 20000 and Type_details_account_vendor. Save_CLient stores the client details, and
        ' AddAccounts then creates the account under the same code.
        If RadioButton_Customer.Checked Then
            'whichdatabase, , type 1customer 2vendor 3agent 4other, agentparent,id, name, description, business, isGroup, gender, phone, tel,tel2, mobile, mobile2, fax, fax2, address,city, country, billingaddress, billingemail, deliveryaddress, deliveryemail, image, imagealbum, parentid
            Save_CLient(11000, whichType, 0, tx_new_code.Text, tx_new_customerName.Text, "Added in Client list", TextBox_business.Text, False, False, 0, tx_tel.Text, tx_tel.Text, "", tx_mobile.Text, tx_mobile2.Text, tx_fax.Text, tx_fax2.Text, tx_address.Text, tx_city.Text, tx_country.Text, tx_billing.Text, tx_email.Text, tx_delivery.Text, tx_email.Text, Nothing, 0)
            AddAccounts(tx_new_code.Text, tx_new_customerName.Text, 11000, 2, 1, "", Type_details_account_customer)
        End If
        If RadioButton_Vendor.Checked Then
            Save_CLient(20000, whichType, 0, tx_new_code.Text, tx_new_customerName.Text, "Added in Client list", TextBox_business.Text, False, False, 0, tx_tel.Text, tx_tel.Text, "", tx_mobile.Text, tx_mobile2.Text, tx_fax.Text, tx_fax2.Text, tx_address.Text, tx_city.Text, tx_country.Text, tx_billing.Text, tx_email.Text, tx_delivery.Text, tx_email.Text, Nothing, 0)
            AddAccounts(tx_new_code.Text, tx_new_customerName.Text, 20000, 2, 2, "", Type_details_account_vendor)
        End If
        ' The list is reloaded and the name box emptied. Focusing the grid then collapses the
        ' panel.
        AccountsTableAdapter.FillByCustomers(Me.DataSet_accounts.accounts)
        tx_new_customerName.Text = ""
        DataGridView1.Refresh()
        DataGridView1.Focus()
    End Sub

    ''' <summary>
    ''' Only clicks in the "more" column react. The code and name come from the current row.
    ''' Placeholders are shown, and GroupBox1.Refresh paints the opened panel before the blocking
    ''' database fill.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        If e.ColumnIndex = _Column_more.Index Then
            tx_mobile.Text = ""
            tx_new_code.Text = DataGridView1.Rows(AccountsBindingSource.Position).Cells(_column_Id.Name).Value
            tx_new_customerName.Text = DataGridView1.Rows(AccountsBindingSource.Position).Cells(_column_Accname.Name).Value
            putwaittxt()
            Me.Width = 800
            GroupBox1.Visible = True
            GroupBox1.Refresh()
            ClientsTableAdapter.Connection.Close()
            ClientsTableAdapter.Connection.ConnectionString = ActiveDBConnection

            ClientsTableAdapter.Connection.Open()
            ' tx_new_code.Text is passed as the client's account ID. The fields below are read
            ' from the first row of DataGridView_clients.
            ClientsTableAdapter.FillByClientAccountID(Me.DataSet_Clients.clients, tx_new_code.Text)
            TextBox_business.Text = DataGridView_clients.Rows(0).Cells(_Column_Clinet_Business.Name).Value
            tx_mobile.Text = DataGridView_clients.Rows(0).Cells(_Column_Clinet_Mobile.Name).Value
            tx_mobile2.Text = DataGridView_clients.Rows(0).Cells(_Column_Clinet_Mobile2.Name).Value
            tx_billing.Text = DataGridView_clients.Rows(0).Cells(_Column_Clinet_BillingAddress.Name).Value
            tx_delivery.Text = DataGridView_clients.Rows(0).Cells(_Column_Clinet_DeliveryAddress.Name).Value
            tx_city.Text = DataGridView_clients.Rows(0).Cells(_Column_Clinet_City.Name).Value
            tx_country.Text = DataGridView_clients.Rows(0).Cells(_Column_Clinet_Country.Name).Value
            tx_tel.Text = DataGridView_clients.Rows(0).Cells(_Column_Clinet_Tel.Name).Value
            tx_tel2.Text = DataGridView_clients.Rows(0).Cells(_Column_Clinet_Tel2.Name).Value
            tx_fax.Text = DataGridView_clients.Rows(0).Cells(_Column_Clinet_Fax.Name).Value
            tx_fax2.Text = DataGridView_clients.Rows(0).Cells(_Column_Clinet_Fax2.Name).Value
            tx_address.Text = DataGridView_clients.Rows(0).Cells(_Column_Clinet_Address.Name).Value
            ' tx_email shows the billing email; the save handlers pass it for both billing and
            ' delivery email.
            tx_email.Text = DataGridView_clients.Rows(0).Cells(_Column_Clinet_BillingEmail.Name).Value

            ' Switches the panel to edit mode, so bt_Change_save is the visible button instead of
            ' Bt_new_save.
            CheckBox_new.Checked = False
            Bt_new_save.Visible = False
            bt_Change_save.Visible = True
            GroupBox1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter in the name or mobile boxes moves focus forward to the next tab stop, wrapping around
    ''' at the end.
    ''' </summary>
    Private Sub tx_new_customerName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles tx_new_customerName.KeyPress, tx_mobile.KeyPress, tx_mobile2.KeyPress
        If e.KeyChar = Chr(13) Then
            Me.SelectNextControl(CType(sender, Control), True, True, True, True)
        End If
    End Sub

    Private Sub tx_new_customerName_TextChanged(sender As Object, e As EventArgs) Handles tx_new_customerName.TextChanged

    End Sub

    ''' <summary>
    ''' The two radio buttons are kept opposite to each other. The recursion ends because
    ''' CheckedChanged fires only when the value actually changes. Checking the customer button also
    ''' ticks CheckBox_Customers, and that check box's handler reloads the grid.
    ''' </summary>
    Private Sub RadioButton_Customer_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_Customer.CheckedChanged
        If RadioButton_Customer.Checked Then
            CheckBox_Customers.Checked = True
            RadioButton_Vendor.Checked = False
        Else
            RadioButton_Vendor.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the customer radio button; checking this one ticks CheckBox_Vendors.
    ''' </summary>
    Private Sub RadioButton_Vendor_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_Vendor.CheckedChanged
        If RadioButton_Vendor.Checked Then
            CheckBox_Vendors.Checked = True
            RadioButton_Customer.Checked = False
        Else
            RadioButton_Customer.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps the two check boxes opposite, then clears and refills the list. For example, unticking
    ''' Customers sets Vendors, whose handler loads vendors; control then returns here, clears the
    ''' dataset and loads vendors again. Only this Customers branch reapplies ActiveDBConnection.
    ''' </summary>
    Private Sub CheckBox_Customers_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_Customers.CheckedChanged
        If Not CheckBox_Customers.Checked Then
            CheckBox_Vendors.Checked = True
        Else
            CheckBox_Vendors.Checked = False
        End If
        DataSet_accounts.Clear()
        If CheckBox_Customers.Checked Then
            CheckBox_Vendors.Checked = False
            RadioButton_Customer.Checked = True
            _column_Accname.HeaderText = "Customer Name"
            AccountsTableAdapter.Connection.Close()
            AccountsTableAdapter.Connection.ConnectionString = Class_center.ActiveDBConnection

            AccountsTableAdapter.Connection.Open()
            AccountsTableAdapter.FillByCustomers(Me.DataSet_accounts.accounts)
        ElseIf CheckBox_Vendors.Checked Then
            AccountsTableAdapter.FillByVendors(Me.DataSet_accounts.accounts)

        End If
        DataGridView1.Refresh()
    End Sub

    ''' <summary>
    ''' The opposite check box is set first, and the fill then follows whichever box is ticked.
    ''' Unlike the Customers handler, this one does not clear the dataset.
    ''' </summary>
    Private Sub CheckBox_Vendors_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_Vendors.CheckedChanged
        If CheckBox_Vendors.Checked Then
            CheckBox_Customers.Checked = False
        Else
            CheckBox_Customers.Checked = True
        End If

        If CheckBox_Customers.Checked Then
            AccountsTableAdapter.FillByCustomers(Me.DataSet_accounts.accounts)
        ElseIf CheckBox_Vendors.Checked Then
            AccountsTableAdapter.FillByVendors(Me.DataSet_accounts.accounts)
        End If
        DataGridView1.Refresh()
    End Sub

    ''' <summary>
    ''' Ticking copies the address into billing and delivery. Unticking leaves both as they are.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            tx_billing.Text = tx_address.Text
            tx_delivery.Text = tx_address.Text
        End If
    End Sub

    ''' <summary>
    ''' CheckBox1 is ticked whenever all three boxes are equal, including when all three are empty.
    ''' Ticking it runs CheckBox1_CheckedChanged, which copies text that is already equal. The
    ''' integers 1 and 0 convert to True and False.
    ''' </summary>
    Private Sub tx_delivery_TextChanged(sender As Object, e As EventArgs) Handles tx_delivery.TextChanged, tx_billing.TextChanged, tx_address.TextChanged
        If tx_delivery.Text = tx_address.Text _
            And tx_billing.Text = tx_address.Text Then
            CheckBox1.Checked = 1
        Else
            CheckBox1.Checked = 0
        End If
    End Sub

    ''' <summary>
    ''' The label acts as a hint and shows only while the business box is blank.
    ''' </summary>
    Private Sub TextBox_business_TextChanged(sender As Object, e As EventArgs) Handles TextBox_business.TextChanged
        If TextBox_business.Text.Trim.Length > 0 Then
            Label_nameOfCompany.Visible = False
        Else
            Label_nameOfCompany.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Fills the detail boxes with a placeholder while the client row loads. Because address,
    ''' billing and delivery receive the same text, CheckBox1 becomes ticked until the real values
    ''' arrive.
    ''' </summary>
    Sub putwaittxt()
        tx_mobile.Text = "Please wait, loading..."
        tx_mobile2.Text = "Please wait, loading..."
        tx_billing.Text = "Please wait, loading..."
        tx_delivery.Text = "Please wait, loading..."
        tx_city.Text = "Please wait, loading..."
        tx_country.Text = "Please wait, loading..."
        tx_tel.Text = "Please wait, loading..."
        tx_tel2.Text = "Please wait, loading..."
        TextBox_business.Text = "Please wait, loading..."
        tx_fax.Text = "Please wait, loading..."
        tx_fax2.Text = "Please wait, loading..."
        tx_address.Text = "Please wait, loading..."
        tx_email.Text = "Please wait, loading..."
    End Sub

    ''' <summary>
    ''' Blanks the name and the detail boxes but leaves tx_new_code as it is.
    ''' </summary>
    Sub cleartxtx()
        tx_new_customerName.Text = ""
        tx_mobile.Text = ""
        tx_mobile2.Text = ""
        tx_billing.Text = ""
        tx_delivery.Text = ""
        tx_city.Text = ""
        tx_country.Text = ""
        tx_tel.Text = ""
        tx_tel2.Text = ""
        TextBox_business.Text = ""
        tx_fax.Text = ""
        tx_fax2.Text = ""
        tx_address.Text = ""
        tx_email.Text = ""
    End Sub

    ''' <summary>
    ''' Opens the panel in new mode. The code is fetched before cleartxtx, which leaves the code box
    ''' untouched.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        CheckBox_new.Checked = True
        tx_new_code.Text = LastIDforAccounts()
        cleartxtx()
        Me.Width = 800
        GroupBox1.Visible = True
        GroupBox1.Refresh()

        Bt_new_save.Visible = True
        bt_Change_save.Visible = False

        tx_new_customerName.Focus()
    End Sub

    ''' <summary>
    ''' Saves edits to an existing account, whose code comes from the "more" click. Either a name or
    ''' a business name is required.
    ''' </summary>
    Private Sub bt_Change_save_Click(sender As Object, e As EventArgs) Handles bt_Change_save.Click
        If tx_new_customerName.Text.Trim.Length = 0 And TextBox_business.Text.Trim.Length = 0 Then
            MsgBox("Please enter name of client or his/her business (Name of Client's company) ")
            tx_new_customerName.Focus()

            Exit Sub
        End If

        Dim whichType As Integer = 0
        If RadioButton_Customer.Checked Then
            whichType = 1
        End If
        If RadioButton_Vendor.Checked Then
            whichType = 2
        End If
        ' A blank client name is replaced by the trimmed business name, so UpdateAccounts always
        ' receives a non-empty name.
        If tx_new_customerName.Text.Trim.Length = 0 Then
            tx_new_customerName.Text = TextBox_business.Text.Trim
        End If
        If RadioButton_Customer.Checked Then
            CLient_update(11000, whichType, 0, tx_new_code.Text, tx_new_customerName.Text, "Added in Client list", TextBox_business.Text, False, False, 0, tx_tel.Text, tx_tel.Text, "", tx_mobile.Text, tx_mobile2.Text, tx_fax.Text, tx_fax2.Text, tx_address.Text, tx_city.Text, tx_country.Text, tx_billing.Text, tx_email.Text, tx_delivery.Text, tx_email.Text, Nothing, 0)
            UpdateAccounts(tx_new_code.Text, tx_new_customerName.Text)
        End If
        If RadioButton_Vendor.Checked Then
            CLient_update(20000, whichType, 0, tx_new_code.Text, tx_new_customerName.Text, "Added in Client list", TextBox_business.Text, False, False, 0, tx_tel.Text, tx_tel.Text, "", tx_mobile.Text, tx_mobile2.Text, tx_fax.Text, tx_fax2.Text, tx_address.Text, tx_city.Text, tx_country.Text, tx_billing.Text, tx_email.Text, tx_delivery.Text, tx_email.Text, Nothing, 0)
            UpdateAccounts(tx_new_code.Text, tx_new_customerName.Text)

        End If
        ' After saving, the boxes are cleared and the customer list is reloaded. Focusing the grid
        ' then collapses the panel.
        cleartxtx()
        AccountsTableAdapter.FillByCustomers(Me.DataSet_accounts.accounts)

        tx_new_customerName.Text = ""
        DataGridView1.Refresh()
        DataGridView1.Focus()
    End Sub


End Class
End Namespace
