Namespace talvovio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIParent1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIParent1))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.مدیریتدورههایحسابداریToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProfilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditCurrenctProfileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectOtherCompanyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ایجاددورهحسابداریجدیدToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.لیستدورههایحسابداریToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.بازیابیوفعالسازیفایلاطلاعاتقبلیToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.خدماتآنلاینToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.دریافتآخریننرخارزToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsersManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CreateAUserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeYourLoginPasswordToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutGarviTecToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisitWebPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TalvovioWebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThisVersionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.خروجToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStrip_createuser = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.userID_ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabel_currency = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabel_1euroPrice = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusLabel_OneSelectCurrency_dollar = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel9 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBox_ReadyToUser = New System.Windows.Forms.CheckBox()
        Me.Label_update = New System.Windows.Forms.Label()
        Me.GroupBox_menu1 = New System.Windows.Forms.GroupBox()
        Me.Label_registered_Version = New System.Windows.Forms.LinkLabel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.LabelLabel_profile_address = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button_update_profile = New System.Windows.Forms.Button()
        Me.LabelLabel_profile_tel = New System.Windows.Forms.Label()
        Me.Label_profile_company = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button_prepareDataServer = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Bt_cashReceipt = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Bt_SOA = New System.Windows.Forms.Button()
        Me.Bt_CashPayment = New System.Windows.Forms.Button()
        Me.BT_Expense = New System.Windows.Forms.Button()
        Me.Bt_Items = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.CurrencyManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_menu1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.مدیریتدورههایحسابداریToolStripMenuItem, Me.خدماتآنلاینToolStripMenuItem, Me.SettingToolStripMenuItem, Me.AboutGarviTecToolStripMenuItem, Me.خروجToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(1206, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'مدیریتدورههایحسابداریToolStripMenuItem
        '
        Me.مدیریتدورههایحسابداریToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProfilesToolStripMenuItem, Me.ToolStripMenuItem1, Me.SelectOtherCompanyToolStripMenuItem, Me.ToolStripMenuItem7, Me.ایجاددورهحسابداریجدیدToolStripMenuItem, Me.لیستدورههایحسابداریToolStripMenuItem, Me.ToolStripMenuItem9, Me.بازیابیوفعالسازیفایلاطلاعاتقبلیToolStripMenuItem, Me.ToolStripMenuItem8})
        Me.مدیریتدورههایحسابداریToolStripMenuItem.Name = "مدیریتدورههایحسابداریToolStripMenuItem"
        Me.مدیریتدورههایحسابداریToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
        Me.مدیریتدورههایحسابداریToolStripMenuItem.Text = "Files"
        '
        'ProfilesToolStripMenuItem
        '
        Me.ProfilesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditCurrenctProfileToolStripMenuItem})
        Me.ProfilesToolStripMenuItem.Name = "ProfilesToolStripMenuItem"
        Me.ProfilesToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ProfilesToolStripMenuItem.Text = "Profiles"
        '
        'EditCurrenctProfileToolStripMenuItem
        '
        Me.EditCurrenctProfileToolStripMenuItem.Name = "EditCurrenctProfileToolStripMenuItem"
        Me.EditCurrenctProfileToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.EditCurrenctProfileToolStripMenuItem.Text = "Edit Currenct Profile"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(186, 6)
        '
        'SelectOtherCompanyToolStripMenuItem
        '
        Me.SelectOtherCompanyToolStripMenuItem.Name = "SelectOtherCompanyToolStripMenuItem"
        Me.SelectOtherCompanyToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.SelectOtherCompanyToolStripMenuItem.Text = "Select other company"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(186, 6)
        '
        'ایجاددورهحسابداریجدیدToolStripMenuItem
        '
        Me.ایجاددورهحسابداریجدیدToolStripMenuItem.Name = "ایجاددورهحسابداریجدیدToolStripMenuItem"
        Me.ایجاددورهحسابداریجدیدToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.ایجاددورهحسابداریجدیدToolStripMenuItem.Text = "New Company"
        '
        'لیستدورههایحسابداریToolStripMenuItem
        '
        Me.لیستدورههایحسابداریToolStripMenuItem.Name = "لیستدورههایحسابداریToolStripMenuItem"
        Me.لیستدورههایحسابداریToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.لیستدورههایحسابداریToolStripMenuItem.Text = "Edit Companies"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(186, 6)
        '
        'بازیابیوفعالسازیفایلاطلاعاتقبلیToolStripMenuItem
        '
        Me.بازیابیوفعالسازیفایلاطلاعاتقبلیToolStripMenuItem.Name = "بازیابیوفعالسازیفایلاطلاعاتقبلیToolStripMenuItem"
        Me.بازیابیوفعالسازیفایلاطلاعاتقبلیToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.بازیابیوفعالسازیفایلاطلاعاتقبلیToolStripMenuItem.Text = "Recover Data File"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(186, 6)
        '
        'خدماتآنلاینToolStripMenuItem
        '
        Me.خدماتآنلاینToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrencyManagementToolStripMenuItem, Me.دریافتآخریننرخارزToolStripMenuItem})
        Me.خدماتآنلاینToolStripMenuItem.Name = "خدماتآنلاینToolStripMenuItem"
        Me.خدماتآنلاینToolStripMenuItem.Size = New System.Drawing.Size(75, 20)
        Me.خدماتآنلاینToolStripMenuItem.Text = "Currencies"
        '
        'دریافتآخریننرخارزToolStripMenuItem
        '
        Me.دریافتآخریننرخارزToolStripMenuItem.Name = "دریافتآخریننرخارزToolStripMenuItem"
        Me.دریافتآخریننرخارزToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.دریافتآخریننرخارزToolStripMenuItem.Text = "Update Currencies Rates"
        '
        'SettingToolStripMenuItem
        '
        Me.SettingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UsersManagementToolStripMenuItem})
        Me.SettingToolStripMenuItem.Name = "SettingToolStripMenuItem"
        Me.SettingToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.SettingToolStripMenuItem.Text = "Setting"
        '
        'UsersManagementToolStripMenuItem
        '
        Me.UsersManagementToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateAUserToolStripMenuItem, Me.ChangeYourLoginPasswordToolStripMenuItem1})
        Me.UsersManagementToolStripMenuItem.Name = "UsersManagementToolStripMenuItem"
        Me.UsersManagementToolStripMenuItem.Size = New System.Drawing.Size(176, 22)
        Me.UsersManagementToolStripMenuItem.Text = "Users Management"
        '
        'CreateAUserToolStripMenuItem
        '
        Me.CreateAUserToolStripMenuItem.Name = "CreateAUserToolStripMenuItem"
        Me.CreateAUserToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.CreateAUserToolStripMenuItem.Text = "Create A User"
        '
        'ChangeYourLoginPasswordToolStripMenuItem1
        '
        Me.ChangeYourLoginPasswordToolStripMenuItem1.Name = "ChangeYourLoginPasswordToolStripMenuItem1"
        Me.ChangeYourLoginPasswordToolStripMenuItem1.Size = New System.Drawing.Size(225, 22)
        Me.ChangeYourLoginPasswordToolStripMenuItem1.Text = "Change your login password"
        '
        'AboutGarviTecToolStripMenuItem
        '
        Me.AboutGarviTecToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VisitWebPageToolStripMenuItem, Me.TalvovioWebsiteToolStripMenuItem, Me.ThisVersionToolStripMenuItem})
        Me.AboutGarviTecToolStripMenuItem.Name = "AboutGarviTecToolStripMenuItem"
        Me.AboutGarviTecToolStripMenuItem.Size = New System.Drawing.Size(89, 20)
        Me.AboutGarviTecToolStripMenuItem.Text = "About garviTec"
        '
        'VisitWebPageToolStripMenuItem
        '
        Me.VisitWebPageToolStripMenuItem.Name = "VisitWebPageToolStripMenuItem"
        Me.VisitWebPageToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.VisitWebPageToolStripMenuItem.Text = "garviTec Web page"
        '
        'TalvovioWebsiteToolStripMenuItem
        '
        Me.TalvovioWebsiteToolStripMenuItem.Name = "TalvovioWebsiteToolStripMenuItem"
        Me.TalvovioWebsiteToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.TalvovioWebsiteToolStripMenuItem.Text = "Talvovio Website"
        '
        'ThisVersionToolStripMenuItem
        '
        Me.ThisVersionToolStripMenuItem.Name = "ThisVersionToolStripMenuItem"
        Me.ThisVersionToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ThisVersionToolStripMenuItem.Text = "This Version"
        '
        'خروجToolStripMenuItem
        '
        Me.خروجToolStripMenuItem.Name = "خروجToolStripMenuItem"
        Me.خروجToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.خروجToolStripMenuItem.Text = "Exit"
        '
        'ToolStrip
        '
        Me.ToolStrip.ImageScalingSize = New System.Drawing.Size(25, 25)
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton2, Me.ToolStripSeparator1, Me.ToolStripButton1, Me.ToolStripSeparator3, Me.ToolStripSeparator2, Me.ToolStrip_createuser})
        Me.ToolStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(1206, 32)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.b092
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(29, 29)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        Me.ToolStripButton2.ToolTipText = "New Company"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.DeskotpSalesOffice_32_32
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(29, 29)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStrip_createuser
        '
        Me.ToolStrip_createuser.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStrip_createuser.Image = My.Resources.Resources.icon_clients
        Me.ToolStrip_createuser.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStrip_createuser.Name = "ToolStrip_createuser"
        Me.ToolStrip_createuser.Size = New System.Drawing.Size(29, 29)
        Me.ToolStrip_createuser.Text = "Create User"
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.userID_ToolStripStatusLabel, Me.ToolStripStatusLabel8, Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel6, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel5, Me.StatusLabel_currency, Me.ToolStripStatusLabel4, Me.StatusLabel_1euroPrice, Me.ToolStripStatusLabel3, Me.StatusLabel_OneSelectCurrency_dollar, Me.ToolStripStatusLabel9})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 505)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1206, 24)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'userID_ToolStripStatusLabel
        '
        Me.userID_ToolStripStatusLabel.IsLink = True
        Me.userID_ToolStripStatusLabel.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.userID_ToolStripStatusLabel.Name = "userID_ToolStripStatusLabel"
        Me.userID_ToolStripStatusLabel.Size = New System.Drawing.Size(40, 19)
        Me.userID_ToolStripStatusLabel.Text = "userID"
        Me.userID_ToolStripStatusLabel.Visible = False
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(22, 19)
        Me.ToolStripStatusLabel8.Text = " | "
        Me.ToolStripStatusLabel8.Visible = False
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.IsLink = True
        Me.ToolStripStatusLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.ToolStripStatusLabel1.LinkColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(151, 19)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel_server"
        Me.ToolStripStatusLabel1.Visible = False
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(22, 19)
        Me.ToolStripStatusLabel6.Text = " | "
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(167, 19)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel_database"
        Me.ToolStripStatusLabel2.Visible = False
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(22, 19)
        Me.ToolStripStatusLabel5.Text = " | "
        '
        'StatusLabel_currency
        '
        Me.StatusLabel_currency.IsLink = True
        Me.StatusLabel_currency.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.StatusLabel_currency.LinkColor = System.Drawing.Color.Red
        Me.StatusLabel_currency.Name = "StatusLabel_currency"
        Me.StatusLabel_currency.Size = New System.Drawing.Size(120, 19)
        Me.StatusLabel_currency.Text = "StatusLabel_Currency"
        Me.StatusLabel_currency.Visible = False
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(22, 19)
        Me.ToolStripStatusLabel4.Text = " | "
        '
        'StatusLabel_1euroPrice
        '
        Me.StatusLabel_1euroPrice.IsLink = True
        Me.StatusLabel_1euroPrice.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.StatusLabel_1euroPrice.LinkColor = System.Drawing.Color.Green
        Me.StatusLabel_1euroPrice.Name = "StatusLabel_1euroPrice"
        Me.StatusLabel_1euroPrice.Size = New System.Drawing.Size(128, 19)
        Me.StatusLabel_1euroPrice.Text = "StatusLabel_1euroPrice"
        Me.StatusLabel_1euroPrice.Visible = False
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(22, 19)
        Me.ToolStripStatusLabel3.Text = " | "
        '
        'StatusLabel_OneSelectCurrency_dollar
        '
        Me.StatusLabel_OneSelectCurrency_dollar.IsLink = True
        Me.StatusLabel_OneSelectCurrency_dollar.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.StatusLabel_OneSelectCurrency_dollar.LinkColor = System.Drawing.Color.Green
        Me.StatusLabel_OneSelectCurrency_dollar.Name = "StatusLabel_OneSelectCurrency_dollar"
        Me.StatusLabel_OneSelectCurrency_dollar.Size = New System.Drawing.Size(151, 19)
        Me.StatusLabel_OneSelectCurrency_dollar.Text = "StatusLabel_OneDollarPrice"
        Me.StatusLabel_OneSelectCurrency_dollar.Visible = False
        '
        'ToolStripStatusLabel9
        '
        Me.ToolStripStatusLabel9.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusLabel9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripStatusLabel9.Name = "ToolStripStatusLabel9"
        Me.ToolStripStatusLabel9.Size = New System.Drawing.Size(22, 19)
        Me.ToolStripStatusLabel9.Text = " | "
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.Secur07
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Location = New System.Drawing.Point(1121, 2)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(37, 30)
        Me.PictureBox3.TabIndex = 29
        Me.PictureBox3.TabStop = False
        Me.ToolTip.SetToolTip(Me.PictureBox3, "Click to logout")
        '
        'ComboBox1
        '
        Me.ComboBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(1067, 434)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(106, 21)
        Me.ComboBox1.TabIndex = 23
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(986, 438)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Home Currency:"
        '
        'CheckBox_ReadyToUser
        '
        Me.CheckBox_ReadyToUser.AutoSize = True
        Me.CheckBox_ReadyToUser.Location = New System.Drawing.Point(716, 183)
        Me.CheckBox_ReadyToUser.Name = "CheckBox_ReadyToUser"
        Me.CheckBox_ReadyToUser.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox_ReadyToUser.TabIndex = 25
        Me.CheckBox_ReadyToUser.Text = "CheckBox1"
        Me.CheckBox_ReadyToUser.UseVisualStyleBackColor = True
        Me.CheckBox_ReadyToUser.Visible = False
        '
        'Label_update
        '
        Me.Label_update.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label_update.AutoSize = True
        Me.Label_update.Location = New System.Drawing.Point(1041, 36)
        Me.Label_update.Name = "Label_update"
        Me.Label_update.Size = New System.Drawing.Size(117, 13)
        Me.Label_update.TabIndex = 27
        Me.Label_update.Text = "Updated on : 01/12/17"
        '
        'GroupBox_menu1
        '
        Me.GroupBox_menu1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_menu1.BackgroundImage = My.Resources.Resources.bg_b
        Me.GroupBox_menu1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox_menu1.Controls.Add(Me.Label_registered_Version)
        Me.GroupBox_menu1.Controls.Add(Me.Button7)
        Me.GroupBox_menu1.Controls.Add(Me.CheckBox_ReadyToUser)
        Me.GroupBox_menu1.Controls.Add(Me.Button6)
        Me.GroupBox_menu1.Controls.Add(Me.Button3)
        Me.GroupBox_menu1.Controls.Add(Me.LabelLabel_profile_address)
        Me.GroupBox_menu1.Controls.Add(Me.GroupBox1)
        Me.GroupBox_menu1.Controls.Add(Me.GroupBox2)
        Me.GroupBox_menu1.Controls.Add(Me.Label4)
        Me.GroupBox_menu1.Controls.Add(Me.Button_prepareDataServer)
        Me.GroupBox_menu1.Controls.Add(Me.Button5)
        Me.GroupBox_menu1.Controls.Add(Me.Button4)
        Me.GroupBox_menu1.Controls.Add(Me.Bt_cashReceipt)
        Me.GroupBox_menu1.Controls.Add(Me.PictureBox1)
        Me.GroupBox_menu1.Controls.Add(Me.Bt_SOA)
        Me.GroupBox_menu1.Controls.Add(Me.Bt_CashPayment)
        Me.GroupBox_menu1.Controls.Add(Me.BT_Expense)
        Me.GroupBox_menu1.Controls.Add(Me.Bt_Items)
        Me.GroupBox_menu1.Controls.Add(Me.Button2)
        Me.GroupBox_menu1.Controls.Add(Me.Button1)
        Me.GroupBox_menu1.Controls.Add(Me.PictureBox2)
        Me.GroupBox_menu1.Location = New System.Drawing.Point(15, 60)
        Me.GroupBox_menu1.Name = "GroupBox_menu1"
        Me.GroupBox_menu1.Size = New System.Drawing.Size(1178, 431)
        Me.GroupBox_menu1.TabIndex = 21
        Me.GroupBox_menu1.TabStop = False
        Me.GroupBox_menu1.Text = "Invoice"
        Me.GroupBox_menu1.Visible = False
        '
        'Label_registered_Version
        '
        Me.Label_registered_Version.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label_registered_Version.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.Label_registered_Version.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.Label_registered_Version.LinkVisited = True
        Me.Label_registered_Version.Location = New System.Drawing.Point(23, 403)
        Me.Label_registered_Version.Name = "Label_registered_Version"
        Me.Label_registered_Version.Size = New System.Drawing.Size(687, 23)
        Me.Label_registered_Version.TabIndex = 1000
        Me.Label_registered_Version.TabStop = True
        Me.Label_registered_Version.Text = "Trial Version !!,  Please Click here to register it"
        '
        'Button7
        '
        Me.Button7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button7.Image = My.Resources.Resources.DeskotpSalesOffice_32_32
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.Location = New System.Drawing.Point(970, 396)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(188, 30)
        Me.Button7.TabIndex = 38
        Me.Button7.Text = "Update Currencies"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Image = My.Resources.Resources.Dock___áFinder___alt
        Me.Button6.Location = New System.Drawing.Point(519, 99)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(231, 57)
        Me.Button6.TabIndex = 37
        Me.Button6.Text = "Chat of Accounts"
        Me.Button6.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.voucher1
        Me.Button3.Location = New System.Drawing.Point(519, 36)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(231, 57)
        Me.Button3.TabIndex = 36
        Me.Button3.Text = "Journal Entry"
        Me.Button3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'LabelLabel_profile_address
        '
        Me.LabelLabel_profile_address.Location = New System.Drawing.Point(483, 317)
        Me.LabelLabel_profile_address.Name = "LabelLabel_profile_address"
        Me.LabelLabel_profile_address.Size = New System.Drawing.Size(183, 23)
        Me.LabelLabel_profile_address.TabIndex = 35
        Me.LabelLabel_profile_address.Text = "Label6"
        Me.LabelLabel_profile_address.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ProgressBar1)
        Me.GroupBox1.Location = New System.Drawing.Point(402, 225)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(508, 80)
        Me.GroupBox1.TabIndex = 16
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Preparing Dataserver...."
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(441, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(186, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Preparing Dataserver, ... Please wait"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(23, 25)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(467, 23)
        Me.ProgressBar1.TabIndex = 14
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Button_update_profile)
        Me.GroupBox2.Controls.Add(Me.LabelLabel_profile_tel)
        Me.GroupBox2.Controls.Add(Me.Label_profile_company)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(23, 295)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(231, 100)
        Me.GroupBox2.TabIndex = 32
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Profile of open company"
        '
        'Button_update_profile
        '
        Me.Button_update_profile.Image = My.Resources.Resources.tearoff_icon
        Me.Button_update_profile.Location = New System.Drawing.Point(205, 8)
        Me.Button_update_profile.Name = "Button_update_profile"
        Me.Button_update_profile.Size = New System.Drawing.Size(24, 24)
        Me.Button_update_profile.TabIndex = 35
        Me.Button_update_profile.UseVisualStyleBackColor = True
        '
        'LabelLabel_profile_tel
        '
        Me.LabelLabel_profile_tel.Location = New System.Drawing.Point(11, 36)
        Me.LabelLabel_profile_tel.Name = "LabelLabel_profile_tel"
        Me.LabelLabel_profile_tel.Size = New System.Drawing.Size(183, 44)
        Me.LabelLabel_profile_tel.TabIndex = 34
        Me.LabelLabel_profile_tel.Text = "Label5"
        '
        'Label_profile_company
        '
        Me.Label_profile_company.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label_profile_company.Location = New System.Drawing.Point(11, 17)
        Me.Label_profile_company.Name = "Label_profile_company"
        Me.Label_profile_company.Size = New System.Drawing.Size(183, 23)
        Me.Label_profile_company.TabIndex = 33
        Me.Label_profile_company.Text = "Label3"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.Label4.Location = New System.Drawing.Point(1048, 328)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 12)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "A financial software by "
        '
        'Button_prepareDataServer
        '
        Me.Button_prepareDataServer.Location = New System.Drawing.Point(321, 240)
        Me.Button_prepareDataServer.Name = "Button_prepareDataServer"
        Me.Button_prepareDataServer.Size = New System.Drawing.Size(75, 23)
        Me.Button_prepareDataServer.TabIndex = 14
        Me.Button_prepareDataServer.Text = "Button pre pare data tables"
        Me.Button_prepareDataServer.UseVisualStyleBackColor = True
        Me.Button_prepareDataServer.Visible = False
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.Image = My.Resources.Resources.Ali_Co_06134
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(927, 162)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(231, 57)
        Me.Button5.TabIndex = 27
        Me.Button5.Text = "Stocks Turnover"
        Me.Button5.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Image = My.Resources.Resources.in_stock_icon
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.Location = New System.Drawing.Point(272, 36)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(231, 57)
        Me.Button4.TabIndex = 26
        Me.Button4.Text = "New Purchase"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Bt_cashReceipt
        '
        Me.Bt_cashReceipt.Image = My.Resources.Resources.cash2
        Me.Bt_cashReceipt.Location = New System.Drawing.Point(23, 99)
        Me.Bt_cashReceipt.Name = "Bt_cashReceipt"
        Me.Bt_cashReceipt.Size = New System.Drawing.Size(231, 57)
        Me.Bt_cashReceipt.TabIndex = 24
        Me.Bt_cashReceipt.Text = "Cash Receipt"
        Me.Bt_cashReceipt.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Bt_cashReceipt.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.talvovio_text_350x80
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(1051, 342)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(107, 29)
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'Bt_SOA
        '
        Me.Bt_SOA.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Bt_SOA.Image = My.Resources.Resources.Ali_Co_06013
        Me.Bt_SOA.Location = New System.Drawing.Point(927, 99)
        Me.Bt_SOA.Name = "Bt_SOA"
        Me.Bt_SOA.Size = New System.Drawing.Size(231, 57)
        Me.Bt_SOA.TabIndex = 23
        Me.Bt_SOA.Text = "Statment of Account"
        Me.Bt_SOA.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Bt_SOA.UseVisualStyleBackColor = True
        '
        'Bt_CashPayment
        '
        Me.Bt_CashPayment.Image = My.Resources.Resources.bundle
        Me.Bt_CashPayment.Location = New System.Drawing.Point(272, 99)
        Me.Bt_CashPayment.Name = "Bt_CashPayment"
        Me.Bt_CashPayment.Size = New System.Drawing.Size(231, 57)
        Me.Bt_CashPayment.TabIndex = 22
        Me.Bt_CashPayment.Text = "Cash Payment"
        Me.Bt_CashPayment.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Bt_CashPayment.UseVisualStyleBackColor = True
        '
        'BT_Expense
        '
        Me.BT_Expense.Image = My.Resources.Resources.info_invoice
        Me.BT_Expense.Location = New System.Drawing.Point(272, 162)
        Me.BT_Expense.Name = "BT_Expense"
        Me.BT_Expense.Size = New System.Drawing.Size(231, 57)
        Me.BT_Expense.TabIndex = 21
        Me.BT_Expense.Text = "Expense Entry"
        Me.BT_Expense.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.BT_Expense.UseVisualStyleBackColor = True
        '
        'Bt_Items
        '
        Me.Bt_Items.Image = My.Resources.Resources.Ali_Co_06134
        Me.Bt_Items.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_Items.Location = New System.Drawing.Point(23, 162)
        Me.Bt_Items.Name = "Bt_Items"
        Me.Bt_Items.Size = New System.Drawing.Size(231, 57)
        Me.Bt_Items.TabIndex = 18
        Me.Bt_Items.Text = "List of (Items / Goods/ Products)"
        Me.Bt_Items.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Bt_Items.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.Image = My.Resources.Resources.icon_clients
        Me.Button2.Location = New System.Drawing.Point(927, 36)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(231, 57)
        Me.Button2.TabIndex = 19
        Me.Button2.Text = "List of Clients (Customers / Vendors)"
        Me.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.shopping_cart_accept_icon
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(23, 36)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(231, 57)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "New Invoice"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.garvitec
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Location = New System.Drawing.Point(1051, 295)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(107, 33)
        Me.PictureBox2.TabIndex = 29
        Me.PictureBox2.TabStop = False
        '
        'CurrencyManagementToolStripMenuItem
        '
        Me.CurrencyManagementToolStripMenuItem.Name = "CurrencyManagementToolStripMenuItem"
        Me.CurrencyManagementToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.CurrencyManagementToolStripMenuItem.Text = "Currency Management"
        '
        'MDIParent1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1206, 529)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label_update)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox_menu1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "MDIParent1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "garviTec Accounting"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_menu1.ResumeLayout(False)
        Me.GroupBox_menu1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents مدیریتدورههایحسابداریToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ایجاددورهحسابداریجدیدToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents لیستدورههایحسابداریToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents خروجToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents خدماتآنلاینToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents دریافتآخریننرخارزToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents بازیابیوفعالسازیفایلاطلاعاتقبلیToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SelectOtherCompanyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button_prepareDataServer As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ProfilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditCurrenctProfileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Bt_Items As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox_menu1 As System.Windows.Forms.GroupBox
    Friend WithEvents BT_Expense As System.Windows.Forms.Button
    Friend WithEvents SettingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusLabel_currency As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusLabel_OneSelectCurrency_dollar As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatusLabel_1euroPrice As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_ReadyToUser As System.Windows.Forms.CheckBox
    Friend WithEvents Bt_CashPayment As System.Windows.Forms.Button
    Friend WithEvents Bt_SOA As System.Windows.Forms.Button
    Friend WithEvents Bt_cashReceipt As System.Windows.Forms.Button
    Friend WithEvents Label_update As System.Windows.Forms.Label
    Friend WithEvents UsersManagementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CreateAUserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents userID_ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel8 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelLabel_profile_address As System.Windows.Forms.Label
    Friend WithEvents LabelLabel_profile_tel As System.Windows.Forms.Label
    Friend WithEvents Label_profile_company As System.Windows.Forms.Label
    Friend WithEvents AboutGarviTecToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisitWebPageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TalvovioWebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThisVersionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ToolStripStatusLabel9 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ChangeYourLoginPasswordToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStrip_createuser As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label_registered_Version As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Button_update_profile As System.Windows.Forms.Button
    Friend WithEvents CurrencyManagementToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
End Namespace
