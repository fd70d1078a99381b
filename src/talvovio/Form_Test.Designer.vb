Namespace talvovio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Test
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
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Test))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Bt_post = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AccountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_accounts = New talvoVio.DataSet_accounts()
        Me.AccountsTableAdapter = New talvoVio.DataSet_accountsTableAdapters.accountsTableAdapter()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Bt_new = New System.Windows.Forms.Button()
        Me.Tx_MainWeight = New System.Windows.Forms.TextBox()
        Me.Tx_Date_month = New System.Windows.Forms.TextBox()
        Me.Tx_Date_year = New System.Windows.Forms.TextBox()
        Me.Tx_Date_day = New System.Windows.Forms.TextBox()
        Me.tx_customer_id = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Tx_ID = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Tx_CustomerShop = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Tx_CustomerPhone = New System.Windows.Forms.TextBox()
        Me.RB_Silver = New System.Windows.Forms.RadioButton()
        Me.RB_Pelatinuim = New System.Windows.Forms.RadioButton()
        Me.RB_Jewelery = New System.Windows.Forms.RadioButton()
        Me.RB_Unkonwen = New System.Windows.Forms.RadioButton()
        Me.RB_Gold = New System.Windows.Forms.RadioButton()
        Me.Tx_pakatno = New System.Windows.Forms.TextBox()
        Me.Tx_Customer = New System.Windows.Forms.TextBox()
        Me.Tx_PakatSerialNo = New System.Windows.Forms.TextBox()
        Me.Tx_Time = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Tx_SampleWeight = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.GoldtestsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Gold = New talvoVio.DataSet_Gold()
        Me.Gold_testsTableAdapter = New talvoVio.DataSet_GoldTableAdapters.Gold_testsTableAdapter()
        Me.print_column = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Testno_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClientName_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FDate_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MetalType_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MetalName_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeliveredDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PaidDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.RayResultDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.edit = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Id_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.clientID_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainWeight_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SampleWeight_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_accounts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GoldtestsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Gold, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.iconMaintenance
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(682, 20)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 40)
        Me.Button1.TabIndex = 30
        Me.Button1.Text = "تنظیم"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Image = My.Resources.Resources.printer
        Me.CheckBox1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox1.Location = New System.Drawing.Point(150, 292)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(148, 26)
        Me.CheckBox1.TabIndex = 29
        Me.CheckBox1.Text = "چاپ قبض بعد از ثبت"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Bt_post
        '
        Me.Bt_post.Image = My.Resources.Resources.SAVE
        Me.Bt_post.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bt_post.Location = New System.Drawing.Point(38, 284)
        Me.Bt_post.Name = "Bt_post"
        Me.Bt_post.Size = New System.Drawing.Size(106, 40)
        Me.Bt_post.TabIndex = 9
        Me.Bt_post.Text = "تایید و ثبت"
        Me.Bt_post.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Terafik", 18.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Teal
        Me.Label2.Location = New System.Drawing.Point(9, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(531, 41)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "ثبت دریافت نمونه جواهرات و فلزات گرانبها جهت تعیین عیار"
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
        'AccountsTableAdapter
        '
        Me.AccountsTableAdapter.ClearBeforeFill = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 66)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeftLayout = True
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(770, 367)
        Me.TabControl1.TabIndex = 33
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.Bt_new)
        Me.TabPage1.Controls.Add(Me.Tx_MainWeight)
        Me.TabPage1.Controls.Add(Me.Tx_Date_month)
        Me.TabPage1.Controls.Add(Me.Tx_Date_year)
        Me.TabPage1.Controls.Add(Me.CheckBox1)
        Me.TabPage1.Controls.Add(Me.Tx_Date_day)
        Me.TabPage1.Controls.Add(Me.Bt_post)
        Me.TabPage1.Controls.Add(Me.tx_customer_id)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Tx_ID)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Tx_CustomerShop)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Tx_CustomerPhone)
        Me.TabPage1.Controls.Add(Me.RB_Silver)
        Me.TabPage1.Controls.Add(Me.RB_Pelatinuim)
        Me.TabPage1.Controls.Add(Me.RB_Jewelery)
        Me.TabPage1.Controls.Add(Me.RB_Unkonwen)
        Me.TabPage1.Controls.Add(Me.RB_Gold)
        Me.TabPage1.Controls.Add(Me.Tx_pakatno)
        Me.TabPage1.Controls.Add(Me.Tx_Customer)
        Me.TabPage1.Controls.Add(Me.Tx_PakatSerialNo)
        Me.TabPage1.Controls.Add(Me.Tx_Time)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Tx_SampleWeight)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(762, 341)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "ثبت دریافت نمونه جواهرات و فلزات گرانبها جهت تعیین عیار"
        '
        'Bt_new
        '
        Me.Bt_new.Location = New System.Drawing.Point(556, 47)
        Me.Bt_new.Name = "Bt_new"
        Me.Bt_new.Size = New System.Drawing.Size(100, 23)
        Me.Bt_new.TabIndex = 64
        Me.Bt_new.Text = "دریافت نمونه جدید"
        Me.Bt_new.UseVisualStyleBackColor = True
        '
        'Tx_MainWeight
        '
        Me.Tx_MainWeight.Font = New System.Drawing.Font("Asman1", 12.0!)
        Me.Tx_MainWeight.Location = New System.Drawing.Point(44, 138)
        Me.Tx_MainWeight.Name = "Tx_MainWeight"
        Me.Tx_MainWeight.Size = New System.Drawing.Size(100, 27)
        Me.Tx_MainWeight.TabIndex = 7
        '
        'Tx_Date_month
        '
        Me.Tx_Date_month.Font = New System.Drawing.Font("Asman1", 10.0!)
        Me.Tx_Date_month.Location = New System.Drawing.Point(83, 76)
        Me.Tx_Date_month.MaxLength = 2
        Me.Tx_Date_month.Name = "Tx_Date_month"
        Me.Tx_Date_month.Size = New System.Drawing.Size(22, 24)
        Me.Tx_Date_month.TabIndex = 2
        '
        'Tx_Date_year
        '
        Me.Tx_Date_year.Font = New System.Drawing.Font("Asman1", 10.0!)
        Me.Tx_Date_year.Location = New System.Drawing.Point(47, 76)
        Me.Tx_Date_year.MaxLength = 2
        Me.Tx_Date_year.Name = "Tx_Date_year"
        Me.Tx_Date_year.Size = New System.Drawing.Size(22, 24)
        Me.Tx_Date_year.TabIndex = 3
        '
        'Tx_Date_day
        '
        Me.Tx_Date_day.Font = New System.Drawing.Font("Asman1", 10.0!)
        Me.Tx_Date_day.Location = New System.Drawing.Point(122, 76)
        Me.Tx_Date_day.MaxLength = 2
        Me.Tx_Date_day.Name = "Tx_Date_day"
        Me.Tx_Date_day.Size = New System.Drawing.Size(22, 24)
        Me.Tx_Date_day.TabIndex = 1
        '
        'tx_customer_id
        '
        Me.tx_customer_id.AutoCompleteCustomSource.AddRange(New String() {"فروشگاه نمونه", "کامران نیکو", "بهرام روشن", "سیاوش پارسا"})
        Me.tx_customer_id.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.tx_customer_id.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.tx_customer_id.Font = New System.Drawing.Font("Asman1", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx_customer_id.Location = New System.Drawing.Point(417, 107)
        Me.tx_customer_id.Name = "tx_customer_id"
        Me.tx_customer_id.Size = New System.Drawing.Size(100, 27)
        Me.tx_customer_id.TabIndex = 63
        Me.tx_customer_id.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(110, 82)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(11, 13)
        Me.Label14.TabIndex = 39
        Me.Label14.Text = "/"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(71, 82)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(11, 13)
        Me.Label10.TabIndex = 37
        Me.Label10.Text = "/"
        '
        'Tx_ID
        '
        Me.Tx_ID.Enabled = False
        Me.Tx_ID.Location = New System.Drawing.Point(46, 24)
        Me.Tx_ID.Name = "Tx_ID"
        Me.Tx_ID.ReadOnly = True
        Me.Tx_ID.Size = New System.Drawing.Size(100, 20)
        Me.Tx_ID.TabIndex = 62
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(151, 27)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(61, 13)
        Me.Label13.TabIndex = 61
        Me.Label13.Text = "شماره ثبت:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(661, 179)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 13)
        Me.Label12.TabIndex = 60
        Me.Label12.Text = "کارگاه:"
        '
        'Tx_CustomerShop
        '
        Me.Tx_CustomerShop.Font = New System.Drawing.Font("Asman1", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_CustomerShop.Location = New System.Drawing.Point(523, 172)
        Me.Tx_CustomerShop.Name = "Tx_CustomerShop"
        Me.Tx_CustomerShop.Size = New System.Drawing.Size(135, 27)
        Me.Tx_CustomerShop.TabIndex = 6
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(661, 146)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 13)
        Me.Label11.TabIndex = 58
        Me.Label11.Text = "تلفن:"
        '
        'Tx_CustomerPhone
        '
        Me.Tx_CustomerPhone.Font = New System.Drawing.Font("Asman1", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_CustomerPhone.Location = New System.Drawing.Point(523, 140)
        Me.Tx_CustomerPhone.Name = "Tx_CustomerPhone"
        Me.Tx_CustomerPhone.Size = New System.Drawing.Size(135, 27)
        Me.Tx_CustomerPhone.TabIndex = 5
        '
        'RB_Silver
        '
        Me.RB_Silver.AutoSize = True
        Me.RB_Silver.Location = New System.Drawing.Point(48, 215)
        Me.RB_Silver.Name = "RB_Silver"
        Me.RB_Silver.Size = New System.Drawing.Size(44, 17)
        Me.RB_Silver.TabIndex = 57
        Me.RB_Silver.TabStop = True
        Me.RB_Silver.Text = "نقره"
        Me.RB_Silver.UseVisualStyleBackColor = True
        '
        'RB_Pelatinuim
        '
        Me.RB_Pelatinuim.AutoSize = True
        Me.RB_Pelatinuim.Location = New System.Drawing.Point(93, 236)
        Me.RB_Pelatinuim.Name = "RB_Pelatinuim"
        Me.RB_Pelatinuim.Size = New System.Drawing.Size(51, 17)
        Me.RB_Pelatinuim.TabIndex = 56
        Me.RB_Pelatinuim.TabStop = True
        Me.RB_Pelatinuim.Text = "پلاتین"
        Me.RB_Pelatinuim.UseVisualStyleBackColor = True
        '
        'RB_Jewelery
        '
        Me.RB_Jewelery.AutoSize = True
        Me.RB_Jewelery.Location = New System.Drawing.Point(41, 238)
        Me.RB_Jewelery.Name = "RB_Jewelery"
        Me.RB_Jewelery.Size = New System.Drawing.Size(51, 17)
        Me.RB_Jewelery.TabIndex = 55
        Me.RB_Jewelery.TabStop = True
        Me.RB_Jewelery.Text = "سنگ"
        Me.RB_Jewelery.UseVisualStyleBackColor = True
        '
        'RB_Unkonwen
        '
        Me.RB_Unkonwen.AutoSize = True
        Me.RB_Unkonwen.Location = New System.Drawing.Point(75, 257)
        Me.RB_Unkonwen.Name = "RB_Unkonwen"
        Me.RB_Unkonwen.Size = New System.Drawing.Size(69, 17)
        Me.RB_Unkonwen.TabIndex = 54
        Me.RB_Unkonwen.TabStop = True
        Me.RB_Unkonwen.Text = "نامشخص"
        Me.RB_Unkonwen.UseVisualStyleBackColor = True
        '
        'RB_Gold
        '
        Me.RB_Gold.AutoSize = True
        Me.RB_Gold.Checked = True
        Me.RB_Gold.Location = New System.Drawing.Point(104, 212)
        Me.RB_Gold.Name = "RB_Gold"
        Me.RB_Gold.Size = New System.Drawing.Size(40, 17)
        Me.RB_Gold.TabIndex = 53
        Me.RB_Gold.TabStop = True
        Me.RB_Gold.Text = "طلا"
        Me.RB_Gold.UseVisualStyleBackColor = True
        '
        'Tx_pakatno
        '
        Me.Tx_pakatno.Font = New System.Drawing.Font("Asman1", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_pakatno.Location = New System.Drawing.Point(556, 76)
        Me.Tx_pakatno.Name = "Tx_pakatno"
        Me.Tx_pakatno.Size = New System.Drawing.Size(100, 27)
        Me.Tx_pakatno.TabIndex = 0
        '
        'Tx_Customer
        '
        Me.Tx_Customer.Font = New System.Drawing.Font("Asman1", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_Customer.Location = New System.Drawing.Point(523, 108)
        Me.Tx_Customer.Name = "Tx_Customer"
        Me.Tx_Customer.Size = New System.Drawing.Size(135, 27)
        Me.Tx_Customer.TabIndex = 4
        '
        'Tx_PakatSerialNo
        '
        Me.Tx_PakatSerialNo.Location = New System.Drawing.Point(558, 247)
        Me.Tx_PakatSerialNo.Name = "Tx_PakatSerialNo"
        Me.Tx_PakatSerialNo.Size = New System.Drawing.Size(100, 20)
        Me.Tx_PakatSerialNo.TabIndex = 35
        '
        'Tx_Time
        '
        Me.Tx_Time.Font = New System.Drawing.Font("Asman1", 12.0!)
        Me.Tx_Time.Location = New System.Drawing.Point(45, 105)
        Me.Tx_Time.Name = "Tx_Time"
        Me.Tx_Time.Size = New System.Drawing.Size(100, 27)
        Me.Tx_Time.TabIndex = 52
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(151, 179)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(82, 13)
        Me.Label9.TabIndex = 51
        Me.Label9.Text = "وزن نمونه تست:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(151, 217)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 13)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "نوع فلز:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(661, 113)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 13)
        Me.Label7.TabIndex = 49
        Me.Label7.Text = "آورنده طلا:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(151, 82)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 13)
        Me.Label6.TabIndex = 46
        Me.Label6.Text = "تاریخ:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(151, 111)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 13)
        Me.Label5.TabIndex = 44
        Me.Label5.Text = "ساعت تحویل نمونه:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(661, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 13)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "شماره پاکت:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(664, 250)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 13)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "سریال قبض:"
        '
        'Tx_SampleWeight
        '
        Me.Tx_SampleWeight.Font = New System.Drawing.Font("Asman1", 12.0!)
        Me.Tx_SampleWeight.Location = New System.Drawing.Point(47, 171)
        Me.Tx_SampleWeight.Name = "Tx_SampleWeight"
        Me.Tx_SampleWeight.Size = New System.Drawing.Size(100, 27)
        Me.Tx_SampleWeight.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(151, 146)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 13)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "وزن نمونه اصلی:"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Khaki
        Me.TabPage2.Controls.Add(Me.DataGridView1)
        Me.TabPage2.ForeColor = System.Drawing.Color.Black
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(762, 341)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "لیست نمونه های دریافت شده قبلی"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.print_column, Me.Testno_Column, Me.ClientName_Column, Me.FDate_Column, Me.MetalType_Column, Me.MetalName_Column, Me.DeliveredDataGridViewCheckBoxColumn, Me.PaidDataGridViewCheckBoxColumn, Me.RayResultDataGridViewTextBoxColumn, Me.edit, Me.Id_Column, Me.clientID_column, Me.MainWeight_column, Me.SampleWeight_column})
        Me.DataGridView1.DataSource = Me.GoldtestsBindingSource
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Asman1", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle38
        Me.DataGridView1.Location = New System.Drawing.Point(15, 22)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(741, 297)
        Me.DataGridView1.TabIndex = 0
        '
        'GoldtestsBindingSource
        '
        Me.GoldtestsBindingSource.DataMember = "Gold_tests"
        Me.GoldtestsBindingSource.DataSource = Me.DataSet_Gold
        '
        'DataSet_Gold
        '
        Me.DataSet_Gold.DataSetName = "DataSet_Gold"
        Me.DataSet_Gold.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Gold_testsTableAdapter
        '
        Me.Gold_testsTableAdapter.ClearBeforeFill = True
        '
        'print_column
        '
        Me.print_column.HeaderText = "چاپ"
        Me.print_column.Name = "print_column"
        Me.print_column.ReadOnly = True
        Me.print_column.Text = "چاپ"
        Me.print_column.UseColumnTextForButtonValue = True
        Me.print_column.Width = 35
        '
        'Testno_Column
        '
        Me.Testno_Column.DataPropertyName = "testno"
        Me.Testno_Column.HeaderText = "شماره پاکت"
        Me.Testno_Column.Name = "Testno_Column"
        Me.Testno_Column.ReadOnly = True
        '
        'ClientName_Column
        '
        Me.ClientName_Column.DataPropertyName = "ClientName"
        Me.ClientName_Column.HeaderText = "نام مشتری"
        Me.ClientName_Column.Name = "ClientName_Column"
        Me.ClientName_Column.ReadOnly = True
        Me.ClientName_Column.Width = 175
        '
        'FDate_Column
        '
        Me.FDate_Column.DataPropertyName = "FDate"
        DataGridViewCellStyle37.Format = "99/99/99"
        DataGridViewCellStyle37.NullValue = Nothing
        Me.FDate_Column.DefaultCellStyle = DataGridViewCellStyle37
        Me.FDate_Column.HeaderText = "تاریخ"
        Me.FDate_Column.Name = "FDate_Column"
        Me.FDate_Column.ReadOnly = True
        '
        'MetalType_Column
        '
        Me.MetalType_Column.DataPropertyName = "MetalType"
        Me.MetalType_Column.HeaderText = "فلز"
        Me.MetalType_Column.Name = "MetalType_Column"
        Me.MetalType_Column.ReadOnly = True
        Me.MetalType_Column.Visible = False
        Me.MetalType_Column.Width = 50
        '
        'MetalName_Column
        '
        Me.MetalName_Column.HeaderText = "نوع نمونه"
        Me.MetalName_Column.Name = "MetalName_Column"
        Me.MetalName_Column.ReadOnly = True
        '
        'DeliveredDataGridViewCheckBoxColumn
        '
        Me.DeliveredDataGridViewCheckBoxColumn.DataPropertyName = "Delivered"
        Me.DeliveredDataGridViewCheckBoxColumn.HeaderText = "تحویل پاکت"
        Me.DeliveredDataGridViewCheckBoxColumn.Name = "DeliveredDataGridViewCheckBoxColumn"
        Me.DeliveredDataGridViewCheckBoxColumn.ReadOnly = True
        Me.DeliveredDataGridViewCheckBoxColumn.Width = 75
        '
        'PaidDataGridViewCheckBoxColumn
        '
        Me.PaidDataGridViewCheckBoxColumn.DataPropertyName = "paid"
        Me.PaidDataGridViewCheckBoxColumn.HeaderText = "پرداخت"
        Me.PaidDataGridViewCheckBoxColumn.Name = "PaidDataGridViewCheckBoxColumn"
        Me.PaidDataGridViewCheckBoxColumn.ReadOnly = True
        Me.PaidDataGridViewCheckBoxColumn.Width = 50
        '
        'RayResultDataGridViewTextBoxColumn
        '
        Me.RayResultDataGridViewTextBoxColumn.DataPropertyName = "RayResult"
        Me.RayResultDataGridViewTextBoxColumn.HeaderText = "عیار"
        Me.RayResultDataGridViewTextBoxColumn.Name = "RayResultDataGridViewTextBoxColumn"
        Me.RayResultDataGridViewTextBoxColumn.ReadOnly = True
        Me.RayResultDataGridViewTextBoxColumn.Width = 75
        '
        'edit
        '
        Me.edit.HeaderText = "اصلاح"
        Me.edit.Name = "edit"
        Me.edit.ReadOnly = True
        Me.edit.Width = 50
        '
        'Id_Column
        '
        Me.Id_Column.DataPropertyName = "id"
        Me.Id_Column.HeaderText = "id"
        Me.Id_Column.Name = "Id_Column"
        Me.Id_Column.ReadOnly = True
        Me.Id_Column.Visible = False
        '
        'clientID_column
        '
        Me.clientID_column.DataPropertyName = "clientID"
        Me.clientID_column.HeaderText = "clientID"
        Me.clientID_column.Name = "clientID_column"
        Me.clientID_column.ReadOnly = True
        Me.clientID_column.Visible = False
        '
        'MainWeight_column
        '
        Me.MainWeight_column.DataPropertyName = "MainWeight"
        Me.MainWeight_column.HeaderText = "MainWeight"
        Me.MainWeight_column.Name = "MainWeight_column"
        Me.MainWeight_column.ReadOnly = True
        Me.MainWeight_column.Visible = False
        '
        'SampleWeight_column
        '
        Me.SampleWeight_column.DataPropertyName = "SampleWeight"
        Me.SampleWeight_column.HeaderText = "SampleWeight"
        Me.SampleWeight_column.Name = "SampleWeight_column"
        Me.SampleWeight_column.ReadOnly = True
        Me.SampleWeight_column.Visible = False
        '
        'Form_Test
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = My.Resources.Resources.b092
        Me.ClientSize = New System.Drawing.Size(790, 445)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_Test"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ثبت دریافت نمونه طلا جهت تعیین عیار"
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_accounts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GoldtestsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Gold, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Bt_post As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents AccountsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_accounts As talvoVio.DataSet_accounts
    Friend WithEvents AccountsTableAdapter As talvoVio.DataSet_accountsTableAdapters.accountsTableAdapter
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Tx_MainWeight As System.Windows.Forms.TextBox
    Friend WithEvents Tx_Date_month As System.Windows.Forms.TextBox
    Friend WithEvents Tx_Date_year As System.Windows.Forms.TextBox
    Friend WithEvents Tx_Date_day As System.Windows.Forms.TextBox
    Friend WithEvents tx_customer_id As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Tx_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Tx_CustomerShop As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Tx_CustomerPhone As System.Windows.Forms.TextBox
    Friend WithEvents RB_Silver As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Pelatinuim As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Jewelery As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Unkonwen As System.Windows.Forms.RadioButton
    Friend WithEvents RB_Gold As System.Windows.Forms.RadioButton
    Friend WithEvents Tx_pakatno As System.Windows.Forms.TextBox
    Friend WithEvents Tx_Customer As System.Windows.Forms.TextBox
    Friend WithEvents Tx_PakatSerialNo As System.Windows.Forms.TextBox
    Friend WithEvents Tx_Time As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Tx_SampleWeight As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_Gold As talvoVio.DataSet_Gold
    Friend WithEvents GoldtestsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Gold_testsTableAdapter As talvoVio.DataSet_GoldTableAdapters.Gold_testsTableAdapter
    Friend WithEvents Bt_new As System.Windows.Forms.Button
    Friend WithEvents print_column As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Testno_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClientName_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FDate_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MetalType_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MetalName_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeliveredDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PaidDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents RayResultDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents edit As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Id_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents clientID_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MainWeight_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SampleWeight_column As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
