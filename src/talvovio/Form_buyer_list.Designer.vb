Namespace talvovio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_buyer_list
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_buyer_list))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me._Column_more = New System.Windows.Forms.DataGridViewButtonColumn()
        Me._column_Id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_Accname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_accounts = New talvovio.DataSet_accounts()
        Me.tx_customerCode = New System.Windows.Forms.TextBox()
        Me.tx_customerName = New System.Windows.Forms.TextBox()
        Me.CheckBox_selected = New System.Windows.Forms.CheckBox()
        Me.tx_new_customerName = New System.Windows.Forms.TextBox()
        Me.tx_new_code = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Bt_new_save = New System.Windows.Forms.Button()
        Me.AccountsTableAdapter = New talvovio.DataSet_accountsTableAdapters.accountsTableAdapter()
        Me.tx_mobile = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tx_mobile2 = New System.Windows.Forms.TextBox()
        Me.CheckBox_Customers = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Vendors = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RadioButton_Vendor = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Customer = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox_business = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.tx_address = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.tx_email = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.tx_fax2 = New System.Windows.Forms.TextBox()
        Me.tx_fax = New System.Windows.Forms.TextBox()
        Me.Label_nameOfCompany = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tx_city = New System.Windows.Forms.TextBox()
        Me.tx_country = New System.Windows.Forms.TextBox()
        Me.tx_billing = New System.Windows.Forms.TextBox()
        Me.tx_delivery = New System.Windows.Forms.TextBox()
        Me.tx_tel2 = New System.Windows.Forms.TextBox()
        Me.tx_tel = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DataGridView_clients = New System.Windows.Forms.DataGridView()
        Me.AccountID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Clinet_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Clinet_Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Clinet_Business = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Clinet_Phone = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Clinet_Tel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Clinet_Tel2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Clinet_Mobile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Clinet_Mobile2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Clinet_Fax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Clinet_Fax2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Clinet_Address = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Clinet_City = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Clinet_Country = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Clinet_BillingAddress = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Clinet_BillingEmail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Clinet_DeliveryAddress = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Clinet_DeliveryEmail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Clinet_Image = New System.Windows.Forms.DataGridViewImageColumn()
        Me._Column_Clinet_ImageAlbum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Clinet_Parentid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Clients = New talvovio.DataSet_Clients()
        Me.ClientsTableAdapter = New talvovio.DataSet_ClientsTableAdapters.clientsTableAdapter()
        Me.CheckBox_new = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.bt_Change_save = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_accounts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView_clients, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Clients, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeight = 30
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._Column_more, Me._column_Id, Me._column_Accname})
        Me.DataGridView1.DataSource = Me.AccountsBindingSource
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView1.Location = New System.Drawing.Point(11, 28)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 50
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.ShowCellErrors = False
        Me.DataGridView1.ShowCellToolTips = False
        Me.DataGridView1.ShowEditingIcon = False
        Me.DataGridView1.Size = New System.Drawing.Size(453, 484)
        Me.DataGridView1.StandardTab = True
        Me.DataGridView1.TabIndex = 0
        '
        '_Column_more
        '
        Me._Column_more.HeaderText = "Edit"
        Me._Column_more.Name = "_Column_more"
        Me._Column_more.Width = 30
        '
        '_column_Id
        '
        Me._column_Id.DataPropertyName = "id"
        Me._column_Id.HeaderText = "Account #"
        Me._column_Id.Name = "_column_Id"
        '
        '_column_Accname
        '
        Me._column_Accname.DataPropertyName = "accname"
        Me._column_Accname.HeaderText = "Client Name"
        Me._column_Accname.Name = "_column_Accname"
        Me._column_Accname.Width = 320
        '
        'AccountsBindingSource
        '
        Me.AccountsBindingSource.AllowNew = False
        Me.AccountsBindingSource.DataMember = "accounts"
        Me.AccountsBindingSource.DataSource = Me.DataSet_accounts
        '
        'DataSet_accounts
        '
        Me.DataSet_accounts.DataSetName = "DataSet_accounts"
        Me.DataSet_accounts.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tx_customerCode
        '
        Me.tx_customerCode.Location = New System.Drawing.Point(54, 439)
        Me.tx_customerCode.Name = "tx_customerCode"
        Me.tx_customerCode.Size = New System.Drawing.Size(100, 20)
        Me.tx_customerCode.TabIndex = 1
        Me.tx_customerCode.Text = "0"
        Me.tx_customerCode.Visible = False
        '
        'tx_customerName
        '
        Me.tx_customerName.Location = New System.Drawing.Point(160, 440)
        Me.tx_customerName.Name = "tx_customerName"
        Me.tx_customerName.Size = New System.Drawing.Size(299, 20)
        Me.tx_customerName.TabIndex = 2
        Me.tx_customerName.Visible = False
        '
        'CheckBox_selected
        '
        Me.CheckBox_selected.AutoSize = True
        Me.CheckBox_selected.Location = New System.Drawing.Point(376, 86)
        Me.CheckBox_selected.Name = "CheckBox_selected"
        Me.CheckBox_selected.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox_selected.TabIndex = 4
        Me.CheckBox_selected.Text = "CheckBox2"
        Me.CheckBox_selected.UseVisualStyleBackColor = True
        Me.CheckBox_selected.Visible = False
        '
        'tx_new_customerName
        '
        Me.tx_new_customerName.Location = New System.Drawing.Point(54, 61)
        Me.tx_new_customerName.Name = "tx_new_customerName"
        Me.tx_new_customerName.Size = New System.Drawing.Size(230, 20)
        Me.tx_new_customerName.TabIndex = 0
        '
        'tx_new_code
        '
        Me.tx_new_code.Enabled = False
        Me.tx_new_code.Location = New System.Drawing.Point(54, 37)
        Me.tx_new_code.Name = "tx_new_code"
        Me.tx_new_code.ReadOnly = True
        Me.tx_new_code.Size = New System.Drawing.Size(153, 20)
        Me.tx_new_code.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Business:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(33, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 13)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "ID:"
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'Bt_new_save
        '
        Me.Bt_new_save.Location = New System.Drawing.Point(160, 452)
        Me.Bt_new_save.Name = "Bt_new_save"
        Me.Bt_new_save.Size = New System.Drawing.Size(125, 23)
        Me.Bt_new_save.TabIndex = 4
        Me.Bt_new_save.Text = "Save New Account"
        Me.Bt_new_save.UseVisualStyleBackColor = True
        '
        'AccountsTableAdapter
        '
        Me.AccountsTableAdapter.ClearBeforeFill = True
        '
        'tx_mobile
        '
        Me.tx_mobile.Location = New System.Drawing.Point(54, 146)
        Me.tx_mobile.Name = "tx_mobile"
        Me.tx_mobile.Size = New System.Drawing.Size(230, 20)
        Me.tx_mobile.TabIndex = 2
        Me.tx_mobile.Text = " "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label2.Location = New System.Drawing.Point(8, 173)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Mobile2:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label5.Location = New System.Drawing.Point(14, 149)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Mobile:"
        '
        'tx_mobile2
        '
        Me.tx_mobile2.Location = New System.Drawing.Point(54, 170)
        Me.tx_mobile2.Name = "tx_mobile2"
        Me.tx_mobile2.Size = New System.Drawing.Size(230, 20)
        Me.tx_mobile2.TabIndex = 3
        Me.tx_mobile2.Text = " "
        '
        'CheckBox_Customers
        '
        Me.CheckBox_Customers.AutoSize = True
        Me.CheckBox_Customers.Checked = True
        Me.CheckBox_Customers.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Customers.Location = New System.Drawing.Point(282, 8)
        Me.CheckBox_Customers.Name = "CheckBox_Customers"
        Me.CheckBox_Customers.Size = New System.Drawing.Size(77, 17)
        Me.CheckBox_Customers.TabIndex = 16
        Me.CheckBox_Customers.Text = "Customers"
        Me.CheckBox_Customers.UseVisualStyleBackColor = True
        '
        'CheckBox_Vendors
        '
        Me.CheckBox_Vendors.AutoSize = True
        Me.CheckBox_Vendors.Checked = True
        Me.CheckBox_Vendors.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Vendors.Location = New System.Drawing.Point(391, 8)
        Me.CheckBox_Vendors.Name = "CheckBox_Vendors"
        Me.CheckBox_Vendors.Size = New System.Drawing.Size(65, 17)
        Me.CheckBox_Vendors.TabIndex = 17
        Me.CheckBox_Vendors.Text = "Vendors"
        Me.CheckBox_Vendors.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(363, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(11, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "|"
        '
        'RadioButton_Vendor
        '
        Me.RadioButton_Vendor.AutoSize = True
        Me.RadioButton_Vendor.Location = New System.Drawing.Point(223, 36)
        Me.RadioButton_Vendor.Name = "RadioButton_Vendor"
        Me.RadioButton_Vendor.Size = New System.Drawing.Size(59, 17)
        Me.RadioButton_Vendor.TabIndex = 21
        Me.RadioButton_Vendor.Text = "Vendor"
        Me.RadioButton_Vendor.UseVisualStyleBackColor = True
        '
        'RadioButton_Customer
        '
        Me.RadioButton_Customer.AutoSize = True
        Me.RadioButton_Customer.Checked = True
        Me.RadioButton_Customer.Location = New System.Drawing.Point(223, 13)
        Me.RadioButton_Customer.Name = "RadioButton_Customer"
        Me.RadioButton_Customer.Size = New System.Drawing.Size(71, 17)
        Me.RadioButton_Customer.TabIndex = 22
        Me.RadioButton_Customer.TabStop = True
        Me.RadioButton_Customer.Text = "Customer"
        Me.RadioButton_Customer.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(147, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(124, 13)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "Type of Clients to show:"
        '
        'TextBox_business
        '
        Me.TextBox_business.Location = New System.Drawing.Point(54, 87)
        Me.TextBox_business.Name = "TextBox_business"
        Me.TextBox_business.Size = New System.Drawing.Size(230, 20)
        Me.TextBox_business.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GroupBox1.Controls.Add(Me.bt_Change_save)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.tx_address)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.tx_email)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.tx_fax2)
        Me.GroupBox1.Controls.Add(Me.tx_fax)
        Me.GroupBox1.Controls.Add(Me.Label_nameOfCompany)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.tx_city)
        Me.GroupBox1.Controls.Add(Me.tx_country)
        Me.GroupBox1.Controls.Add(Me.tx_billing)
        Me.GroupBox1.Controls.Add(Me.RadioButton_Customer)
        Me.GroupBox1.Controls.Add(Me.RadioButton_Vendor)
        Me.GroupBox1.Controls.Add(Me.tx_delivery)
        Me.GroupBox1.Controls.Add(Me.tx_tel2)
        Me.GroupBox1.Controls.Add(Me.tx_tel)
        Me.GroupBox1.Controls.Add(Me.TextBox_business)
        Me.GroupBox1.Controls.Add(Me.Bt_new_save)
        Me.GroupBox1.Controls.Add(Me.tx_new_code)
        Me.GroupBox1.Controls.Add(Me.tx_mobile)
        Me.GroupBox1.Controls.Add(Me.tx_mobile2)
        Me.GroupBox1.Controls.Add(Me.tx_new_customerName)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(476, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(299, 484)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "More information"
        Me.GroupBox1.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(55, 334)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(214, 17)
        Me.CheckBox1.TabIndex = 42
        Me.CheckBox1.Text = "Billing & Delivery Address as same above"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'tx_address
        '
        Me.tx_address.Location = New System.Drawing.Point(53, 309)
        Me.tx_address.Name = "tx_address"
        Me.tx_address.Size = New System.Drawing.Size(230, 20)
        Me.tx_address.TabIndex = 40
        Me.tx_address.Text = " "
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label18.Location = New System.Drawing.Point(15, 312)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(38, 12)
        Me.Label18.TabIndex = 41
        Me.Label18.Text = "Office:"
        '
        'tx_email
        '
        Me.tx_email.Location = New System.Drawing.Point(54, 112)
        Me.tx_email.Name = "tx_email"
        Me.tx_email.Size = New System.Drawing.Size(230, 20)
        Me.tx_email.TabIndex = 38
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(20, 115)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(35, 13)
        Me.Label19.TabIndex = 39
        Me.Label19.Text = "Email:"
        '
        'tx_fax2
        '
        Me.tx_fax2.Location = New System.Drawing.Point(54, 266)
        Me.tx_fax2.Name = "tx_fax2"
        Me.tx_fax2.Size = New System.Drawing.Size(230, 20)
        Me.tx_fax2.TabIndex = 35
        Me.tx_fax2.Text = " "
        '
        'tx_fax
        '
        Me.tx_fax.Location = New System.Drawing.Point(54, 242)
        Me.tx_fax.Name = "tx_fax"
        Me.tx_fax.Size = New System.Drawing.Size(230, 20)
        Me.tx_fax.TabIndex = 34
        Me.tx_fax.Text = " "
        '
        'Label_nameOfCompany
        '
        Me.Label_nameOfCompany.AutoSize = True
        Me.Label_nameOfCompany.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label_nameOfCompany.Location = New System.Drawing.Point(187, 90)
        Me.Label_nameOfCompany.Name = "Label_nameOfCompany"
        Me.Label_nameOfCompany.Size = New System.Drawing.Size(95, 13)
        Me.Label_nameOfCompany.TabIndex = 33
        Me.Label_nameOfCompany.Text = "Name of Company"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Enabled = False
        Me.Label14.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label14.Location = New System.Drawing.Point(12, 291)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(225, 13)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "------------------  Addresses  ---------------------"
        '
        'tx_city
        '
        Me.tx_city.Location = New System.Drawing.Point(54, 428)
        Me.tx_city.Name = "tx_city"
        Me.tx_city.Size = New System.Drawing.Size(230, 20)
        Me.tx_city.TabIndex = 31
        Me.tx_city.Text = " "
        '
        'tx_country
        '
        Me.tx_country.Location = New System.Drawing.Point(54, 404)
        Me.tx_country.Name = "tx_country"
        Me.tx_country.Size = New System.Drawing.Size(230, 20)
        Me.tx_country.TabIndex = 30
        Me.tx_country.Text = " "
        '
        'tx_billing
        '
        Me.tx_billing.Location = New System.Drawing.Point(54, 380)
        Me.tx_billing.Name = "tx_billing"
        Me.tx_billing.Size = New System.Drawing.Size(230, 20)
        Me.tx_billing.TabIndex = 29
        Me.tx_billing.Text = " "
        '
        'tx_delivery
        '
        Me.tx_delivery.Location = New System.Drawing.Point(54, 356)
        Me.tx_delivery.Name = "tx_delivery"
        Me.tx_delivery.Size = New System.Drawing.Size(230, 20)
        Me.tx_delivery.TabIndex = 18
        Me.tx_delivery.Text = " "
        '
        'tx_tel2
        '
        Me.tx_tel2.Location = New System.Drawing.Point(54, 218)
        Me.tx_tel2.Name = "tx_tel2"
        Me.tx_tel2.Size = New System.Drawing.Size(230, 20)
        Me.tx_tel2.TabIndex = 17
        Me.tx_tel2.Text = " "
        '
        'tx_tel
        '
        Me.tx_tel.Location = New System.Drawing.Point(54, 194)
        Me.tx_tel.Name = "tx_tel"
        Me.tx_tel.Size = New System.Drawing.Size(230, 20)
        Me.tx_tel.TabIndex = 16
        Me.tx_tel.Text = " "
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label16.Location = New System.Drawing.Point(26, 244)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(29, 13)
        Me.Label16.TabIndex = 37
        Me.Label16.Text = "Fax:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label17.Location = New System.Drawing.Point(20, 269)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(35, 13)
        Me.Label17.TabIndex = 36
        Me.Label17.Text = "Fax2:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(17, 64)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(38, 13)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Name:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label13.Location = New System.Drawing.Point(30, 196)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(25, 13)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "Tel:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label12.Location = New System.Drawing.Point(24, 221)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(31, 13)
        Me.Label12.TabIndex = 27
        Me.Label12.Text = "Tel2:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(5, 407)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 12)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Country:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label10.Location = New System.Drawing.Point(14, 383)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(39, 12)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Billing:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label9.Location = New System.Drawing.Point(2, 359)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(51, 12)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Delivery:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label8.Location = New System.Drawing.Point(25, 431)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 12)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "City:"
        '
        'DataGridView_clients
        '
        Me.DataGridView_clients.AutoGenerateColumns = False
        Me.DataGridView_clients.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_clients.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AccountID, Me._Column_Clinet_Name, Me._Column_Clinet_Description, Me._Column_Clinet_Business, Me._Column_Clinet_Phone, Me._Column_Clinet_Tel, Me._Column_Clinet_Tel2, Me._Column_Clinet_Mobile, Me._Column_Clinet_Mobile2, Me._Column_Clinet_Fax, Me._Column_Clinet_Fax2, Me._Column_Clinet_Address, Me._Column_Clinet_City, Me._Column_Clinet_Country, Me._Column_Clinet_BillingAddress, Me._Column_Clinet_BillingEmail, Me._Column_Clinet_DeliveryAddress, Me._Column_Clinet_DeliveryEmail, Me._Column_Clinet_Image, Me._Column_Clinet_ImageAlbum, Me._Column_Clinet_Parentid})
        Me.DataGridView_clients.DataSource = Me.ClientsBindingSource
        Me.DataGridView_clients.Location = New System.Drawing.Point(173, 269)
        Me.DataGridView_clients.Name = "DataGridView_clients"
        Me.DataGridView_clients.Size = New System.Drawing.Size(240, 150)
        Me.DataGridView_clients.TabIndex = 25
        Me.DataGridView_clients.Visible = False
        '
        'AccountID
        '
        Me.AccountID.DataPropertyName = "AccountID"
        Me.AccountID.HeaderText = "AccountID"
        Me.AccountID.Name = "AccountID"
        '
        '_Column_Clinet_Name
        '
        Me._Column_Clinet_Name.DataPropertyName = "name"
        Me._Column_Clinet_Name.HeaderText = "name"
        Me._Column_Clinet_Name.Name = "_Column_Clinet_Name"
        '
        '_Column_Clinet_Description
        '
        Me._Column_Clinet_Description.DataPropertyName = "description"
        Me._Column_Clinet_Description.HeaderText = "description"
        Me._Column_Clinet_Description.Name = "_Column_Clinet_Description"
        '
        '_Column_Clinet_Business
        '
        Me._Column_Clinet_Business.DataPropertyName = "business"
        Me._Column_Clinet_Business.HeaderText = "business"
        Me._Column_Clinet_Business.Name = "_Column_Clinet_Business"
        '
        '_Column_Clinet_Phone
        '
        Me._Column_Clinet_Phone.DataPropertyName = "phone"
        Me._Column_Clinet_Phone.HeaderText = "phone"
        Me._Column_Clinet_Phone.Name = "_Column_Clinet_Phone"
        '
        '_Column_Clinet_Tel
        '
        Me._Column_Clinet_Tel.DataPropertyName = "tel"
        Me._Column_Clinet_Tel.HeaderText = "tel"
        Me._Column_Clinet_Tel.Name = "_Column_Clinet_Tel"
        '
        '_Column_Clinet_Tel2
        '
        Me._Column_Clinet_Tel2.DataPropertyName = "tel2"
        Me._Column_Clinet_Tel2.HeaderText = "tel2"
        Me._Column_Clinet_Tel2.Name = "_Column_Clinet_Tel2"
        '
        '_Column_Clinet_Mobile
        '
        Me._Column_Clinet_Mobile.DataPropertyName = "mobile"
        Me._Column_Clinet_Mobile.HeaderText = "mobile"
        Me._Column_Clinet_Mobile.Name = "_Column_Clinet_Mobile"
        '
        '_Column_Clinet_Mobile2
        '
        Me._Column_Clinet_Mobile2.DataPropertyName = "mobile2"
        Me._Column_Clinet_Mobile2.HeaderText = "mobile2"
        Me._Column_Clinet_Mobile2.Name = "_Column_Clinet_Mobile2"
        '
        '_Column_Clinet_Fax
        '
        Me._Column_Clinet_Fax.DataPropertyName = "fax"
        Me._Column_Clinet_Fax.HeaderText = "fax"
        Me._Column_Clinet_Fax.Name = "_Column_Clinet_Fax"
        '
        '_Column_Clinet_Fax2
        '
        Me._Column_Clinet_Fax2.DataPropertyName = "fax2"
        Me._Column_Clinet_Fax2.HeaderText = "fax2"
        Me._Column_Clinet_Fax2.Name = "_Column_Clinet_Fax2"
        '
        '_Column_Clinet_Address
        '
        Me._Column_Clinet_Address.DataPropertyName = "address"
        Me._Column_Clinet_Address.HeaderText = "address"
        Me._Column_Clinet_Address.Name = "_Column_Clinet_Address"
        '
        '_Column_Clinet_City
        '
        Me._Column_Clinet_City.DataPropertyName = "city"
        Me._Column_Clinet_City.HeaderText = "city"
        Me._Column_Clinet_City.Name = "_Column_Clinet_City"
        '
        '_Column_Clinet_Country
        '
        Me._Column_Clinet_Country.DataPropertyName = "country"
        Me._Column_Clinet_Country.HeaderText = "country"
        Me._Column_Clinet_Country.Name = "_Column_Clinet_Country"
        '
        '_Column_Clinet_BillingAddress
        '
        Me._Column_Clinet_BillingAddress.DataPropertyName = "billingAddress"
        Me._Column_Clinet_BillingAddress.HeaderText = "billingAddress"
        Me._Column_Clinet_BillingAddress.Name = "_Column_Clinet_BillingAddress"
        '
        '_Column_Clinet_BillingEmail
        '
        Me._Column_Clinet_BillingEmail.DataPropertyName = "BillingEmail"
        Me._Column_Clinet_BillingEmail.HeaderText = "BillingEmail"
        Me._Column_Clinet_BillingEmail.Name = "_Column_Clinet_BillingEmail"
        '
        '_Column_Clinet_DeliveryAddress
        '
        Me._Column_Clinet_DeliveryAddress.DataPropertyName = "DeliveryAddress"
        Me._Column_Clinet_DeliveryAddress.HeaderText = "DeliveryAddress"
        Me._Column_Clinet_DeliveryAddress.Name = "_Column_Clinet_DeliveryAddress"
        '
        '_Column_Clinet_DeliveryEmail
        '
        Me._Column_Clinet_DeliveryEmail.DataPropertyName = "DeliveryEmail"
        Me._Column_Clinet_DeliveryEmail.HeaderText = "DeliveryEmail"
        Me._Column_Clinet_DeliveryEmail.Name = "_Column_Clinet_DeliveryEmail"
        '
        '_Column_Clinet_Image
        '
        Me._Column_Clinet_Image.DataPropertyName = "image"
        Me._Column_Clinet_Image.HeaderText = "image"
        Me._Column_Clinet_Image.Name = "_Column_Clinet_Image"
        '
        '_Column_Clinet_ImageAlbum
        '
        Me._Column_Clinet_ImageAlbum.DataPropertyName = "imageAlbum"
        Me._Column_Clinet_ImageAlbum.HeaderText = "imageAlbum"
        Me._Column_Clinet_ImageAlbum.Name = "_Column_Clinet_ImageAlbum"
        '
        '_Column_Clinet_Parentid
        '
        Me._Column_Clinet_Parentid.DataPropertyName = "parentid"
        Me._Column_Clinet_Parentid.HeaderText = "parentid"
        Me._Column_Clinet_Parentid.Name = "_Column_Clinet_Parentid"
        '
        'ClientsBindingSource
        '
        Me.ClientsBindingSource.DataMember = "clients"
        Me.ClientsBindingSource.DataSource = Me.DataSet_Clients
        '
        'DataSet_Clients
        '
        Me.DataSet_Clients.DataSetName = "DataSet_Clients"
        Me.DataSet_Clients.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ClientsTableAdapter
        '
        Me.ClientsTableAdapter.ClearBeforeFill = True
        '
        'CheckBox_new
        '
        Me.CheckBox_new.AutoSize = True
        Me.CheckBox_new.Location = New System.Drawing.Point(376, 485)
        Me.CheckBox_new.Name = "CheckBox_new"
        Me.CheckBox_new.Size = New System.Drawing.Size(99, 17)
        Me.CheckBox_new.TabIndex = 26
        Me.CheckBox_new.Text = "CheckBox_new"
        Me.CheckBox_new.UseVisualStyleBackColor = True
        Me.CheckBox_new.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(13, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(89, 23)
        Me.Button2.TabIndex = 27
        Me.Button2.Text = "New Account"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'bt_Change_save
        '
        Me.bt_Change_save.Location = New System.Drawing.Point(55, 452)
        Me.bt_Change_save.Name = "bt_Change_save"
        Me.bt_Change_save.Size = New System.Drawing.Size(100, 23)
        Me.bt_Change_save.TabIndex = 43
        Me.bt_Change_save.Text = "Save Changes"
        Me.bt_Change_save.UseVisualStyleBackColor = True
        '
        'Form_buyer_list
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 518)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.CheckBox_new)
        Me.Controls.Add(Me.DataGridView_clients)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.CheckBox_Vendors)
        Me.Controls.Add(Me.CheckBox_Customers)
        Me.Controls.Add(Me.CheckBox_selected)
        Me.Controls.Add(Me.tx_customerName)
        Me.Controls.Add(Me.tx_customerCode)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_buyer_list"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "clients List"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_accounts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView_clients, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Clients, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_accounts As talvovio.DataSet_accounts
    Friend WithEvents AccountsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountsTableAdapter As talvovio.DataSet_accountsTableAdapters.accountsTableAdapter
    Friend WithEvents tx_customerCode As System.Windows.Forms.TextBox
    Friend WithEvents tx_customerName As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_selected As System.Windows.Forms.CheckBox
    Friend WithEvents tx_new_customerName As System.Windows.Forms.TextBox
    Friend WithEvents tx_new_code As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Bt_new_save As System.Windows.Forms.Button
    Friend WithEvents tx_mobile As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tx_mobile2 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox_Customers As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Vendors As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RadioButton_Vendor As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Customer As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox_business As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tx_delivery As System.Windows.Forms.TextBox
    Friend WithEvents tx_tel2 As System.Windows.Forms.TextBox
    Friend WithEvents tx_tel As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label_nameOfCompany As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tx_city As System.Windows.Forms.TextBox
    Friend WithEvents tx_country As System.Windows.Forms.TextBox
    Friend WithEvents tx_billing As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView_clients As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_Clients As talvovio.DataSet_Clients
    Friend WithEvents ClientsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientsTableAdapter As talvovio.DataSet_ClientsTableAdapters.clientsTableAdapter
    Friend WithEvents _Column_more As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents _column_Id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_Accname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Clinet_Name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Clinet_Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Clinet_Business As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Clinet_Phone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Clinet_Tel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Clinet_Tel2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Clinet_Mobile As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Clinet_Mobile2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Clinet_Fax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Clinet_Fax2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Clinet_Address As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Clinet_City As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Clinet_Country As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Clinet_BillingAddress As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Clinet_BillingEmail As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Clinet_DeliveryAddress As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Clinet_DeliveryEmail As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Clinet_Image As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents _Column_Clinet_ImageAlbum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Clinet_Parentid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tx_fax2 As System.Windows.Forms.TextBox
    Friend WithEvents tx_fax As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents tx_email As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents tx_address As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_new As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents bt_Change_save As System.Windows.Forms.Button
End Class
End Namespace
