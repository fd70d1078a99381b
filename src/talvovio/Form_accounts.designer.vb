Namespace talvovio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_accounts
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
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node4")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node5")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node7")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node8")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node6", New System.Windows.Forms.TreeNode() {TreeNode6, TreeNode7})
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node0", New System.Windows.Forms.TreeNode() {TreeNode4, TreeNode5, TreeNode8})
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node1")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node2")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node3")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_accounts))
        Me.TreeView_accounts = New System.Windows.Forms.TreeView()
        Me.AccountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_accounts = New talvovio.DataSet_accounts()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton_cashAccount = New System.Windows.Forms.RadioButton()
        Me.RadioButton_vendorAccount = New System.Windows.Forms.RadioButton()
        Me.RadioButton_inventory = New System.Windows.Forms.RadioButton()
        Me.RadioButton_CustomerAccount = New System.Windows.Forms.RadioButton()
        Me.Bt_NewAccountSave = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Lb_ParentName = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tx_AccountCode = New System.Windows.Forms.TextBox()
        Me.tx_ParentCode = New System.Windows.Forms.TextBox()
        Me.tx_Level = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tx_AccountName = New System.Windows.Forms.TextBox()
        Me.ComboBox_AccountType = New System.Windows.Forms.ComboBox()
        Me.Bt_TreeDesign = New System.Windows.Forms.Button()
        Me.AccountsTableAdapter = New talvovio.DataSet_accountsTableAdapters.accountsTableAdapter()
        Me.GroupBox_edit = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Bt_Delete_account = New System.Windows.Forms.Button()
        Me.tx_e_AccountName_bk = New System.Windows.Forms.TextBox()
        Me.Button_cancelEdit = New System.Windows.Forms.Button()
        Me.Bt_Save = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Lb_E_parent = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tx_e_AccountID = New System.Windows.Forms.TextBox()
        Me.tx_e_parent = New System.Windows.Forms.TextBox()
        Me.tx_e_level = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tx_e_AccountName = New System.Windows.Forms.TextBox()
        Me.ComboBox_E_acctype = New System.Windows.Forms.ComboBox()
        Me.TextBox_search = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_accounts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox_edit.SuspendLayout()
        Me.SuspendLayout()
        '
        'TreeView_accounts
        '
        Me.TreeView_accounts.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TreeView_accounts.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.TreeView_accounts.Location = New System.Drawing.Point(14, 41)
        Me.TreeView_accounts.Name = "TreeView_accounts"
        TreeNode4.Name = "Node4"
        TreeNode4.Text = "Node4"
        TreeNode5.Name = "Node5"
        TreeNode5.Text = "Node5"
        TreeNode6.Name = "Node7"
        TreeNode6.Text = "Node7"
        TreeNode7.Name = "Node8"
        TreeNode7.Text = "Node8"
        TreeNode8.Name = "Node6"
        TreeNode8.Text = "Node6"
        TreeNode9.Name = "Node0"
        TreeNode9.Text = "Node0"
        TreeNode10.Name = "Node1"
        TreeNode10.Text = "Node1"
        TreeNode11.Name = "Node2"
        TreeNode11.Text = "Node2"
        TreeNode12.Name = "Node3"
        TreeNode12.Text = "Node3"
        Me.TreeView_accounts.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode9, TreeNode10, TreeNode11, TreeNode12})
        Me.TreeView_accounts.RightToLeftLayout = True
        Me.TreeView_accounts.Size = New System.Drawing.Size(432, 541)
        Me.TreeView_accounts.TabIndex = 0
        '
        'AccountsBindingSource
        '
        Me.AccountsBindingSource.DataMember = "accounts"
        Me.AccountsBindingSource.DataSource = Me.DataSet_accounts
        '
        'DataSet_accounts
        '
        Me.DataSet_accounts.DataSetName = "DataSet_accounts"
        Me.DataSet_accounts.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.NavajoWhite
        Me.GroupBox1.Controls.Add(Me.RadioButton_cashAccount)
        Me.GroupBox1.Controls.Add(Me.RadioButton_vendorAccount)
        Me.GroupBox1.Controls.Add(Me.RadioButton_inventory)
        Me.GroupBox1.Controls.Add(Me.RadioButton_CustomerAccount)
        Me.GroupBox1.Controls.Add(Me.Bt_NewAccountSave)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Lb_ParentName)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.tx_AccountCode)
        Me.GroupBox1.Controls.Add(Me.tx_ParentCode)
        Me.GroupBox1.Controls.Add(Me.tx_Level)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.tx_AccountName)
        Me.GroupBox1.Controls.Add(Me.ComboBox_AccountType)
        Me.GroupBox1.Location = New System.Drawing.Point(461, 354)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(495, 230)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "New Account"
        '
        'RadioButton_cashAccount
        '
        Me.RadioButton_cashAccount.AutoSize = True
        Me.RadioButton_cashAccount.Location = New System.Drawing.Point(282, 160)
        Me.RadioButton_cashAccount.Name = "RadioButton_cashAccount"
        Me.RadioButton_cashAccount.Size = New System.Drawing.Size(91, 17)
        Me.RadioButton_cashAccount.TabIndex = 25
        Me.RadioButton_cashAccount.TabStop = True
        Me.RadioButton_cashAccount.Text = "Cash Account"
        Me.RadioButton_cashAccount.UseVisualStyleBackColor = True
        '
        'RadioButton_vendorAccount
        '
        Me.RadioButton_vendorAccount.AutoSize = True
        Me.RadioButton_vendorAccount.Location = New System.Drawing.Point(379, 160)
        Me.RadioButton_vendorAccount.Name = "RadioButton_vendorAccount"
        Me.RadioButton_vendorAccount.Size = New System.Drawing.Size(101, 17)
        Me.RadioButton_vendorAccount.TabIndex = 24
        Me.RadioButton_vendorAccount.TabStop = True
        Me.RadioButton_vendorAccount.Text = "Vendor Account"
        Me.RadioButton_vendorAccount.UseVisualStyleBackColor = True
        '
        'RadioButton_inventory
        '
        Me.RadioButton_inventory.AutoSize = True
        Me.RadioButton_inventory.Location = New System.Drawing.Point(203, 160)
        Me.RadioButton_inventory.Name = "RadioButton_inventory"
        Me.RadioButton_inventory.Size = New System.Drawing.Size(73, 17)
        Me.RadioButton_inventory.TabIndex = 23
        Me.RadioButton_inventory.TabStop = True
        Me.RadioButton_inventory.Text = "Inventory"
        Me.RadioButton_inventory.UseVisualStyleBackColor = True
        '
        'RadioButton_CustomerAccount
        '
        Me.RadioButton_CustomerAccount.AutoSize = True
        Me.RadioButton_CustomerAccount.Location = New System.Drawing.Point(379, 135)
        Me.RadioButton_CustomerAccount.Name = "RadioButton_CustomerAccount"
        Me.RadioButton_CustomerAccount.Size = New System.Drawing.Size(113, 17)
        Me.RadioButton_CustomerAccount.TabIndex = 21
        Me.RadioButton_CustomerAccount.TabStop = True
        Me.RadioButton_CustomerAccount.Text = "Customer Account"
        Me.RadioButton_CustomerAccount.UseVisualStyleBackColor = True
        '
        'Bt_NewAccountSave
        '
        Me.Bt_NewAccountSave.Location = New System.Drawing.Point(391, 183)
        Me.Bt_NewAccountSave.Name = "Bt_NewAccountSave"
        Me.Bt_NewAccountSave.Size = New System.Drawing.Size(85, 23)
        Me.Bt_NewAccountSave.TabIndex = 16
        Me.Bt_NewAccountSave.Text = "Save"
        Me.Bt_NewAccountSave.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(36, 162)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(61, 13)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "Account #:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(7, 96)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 13)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "Type of Account:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(1, 62)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(96, 13)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Parent Account #:"
        '
        'Lb_ParentName
        '
        Me.Lb_ParentName.Location = New System.Drawing.Point(205, 60)
        Me.Lb_ParentName.Name = "Lb_ParentName"
        Me.Lb_ParentName.Size = New System.Drawing.Size(261, 15)
        Me.Lb_ParentName.TabIndex = 16
        Me.Lb_ParentName.Text = "Parent Account Name"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(19, 28)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Account Level:"
        '
        'tx_AccountCode
        '
        Me.tx_AccountCode.Location = New System.Drawing.Point(99, 159)
        Me.tx_AccountCode.Name = "tx_AccountCode"
        Me.tx_AccountCode.Size = New System.Drawing.Size(100, 20)
        Me.tx_AccountCode.TabIndex = 14
        Me.tx_AccountCode.Text = "0"
        '
        'tx_ParentCode
        '
        Me.tx_ParentCode.Location = New System.Drawing.Point(99, 58)
        Me.tx_ParentCode.Name = "tx_ParentCode"
        Me.tx_ParentCode.Size = New System.Drawing.Size(100, 20)
        Me.tx_ParentCode.TabIndex = 12
        Me.tx_ParentCode.Text = "0"
        '
        'tx_Level
        '
        Me.tx_Level.Location = New System.Drawing.Point(99, 24)
        Me.tx_Level.Name = "tx_Level"
        Me.tx_Level.Size = New System.Drawing.Size(100, 20)
        Me.tx_Level.TabIndex = 10
        Me.tx_Level.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 188)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Account Name:"
        '
        'tx_AccountName
        '
        Me.tx_AccountName.Location = New System.Drawing.Point(99, 185)
        Me.tx_AccountName.Name = "tx_AccountName"
        Me.tx_AccountName.Size = New System.Drawing.Size(287, 20)
        Me.tx_AccountName.TabIndex = 15
        Me.tx_AccountName.Text = "Account Name"
        '
        'ComboBox_AccountType
        '
        Me.ComboBox_AccountType.FormattingEnabled = True
        Me.ComboBox_AccountType.Items.AddRange(New Object() {"Assets", "Liabilities", "Capital", "Incomes", "Cost of Sales", "Expenses", "Other Expenses"})
        Me.ComboBox_AccountType.Location = New System.Drawing.Point(99, 92)
        Me.ComboBox_AccountType.Name = "ComboBox_AccountType"
        Me.ComboBox_AccountType.Size = New System.Drawing.Size(229, 21)
        Me.ComboBox_AccountType.TabIndex = 0
        Me.ComboBox_AccountType.Text = "Type of Account"
        '
        'Bt_TreeDesign
        '
        Me.Bt_TreeDesign.Location = New System.Drawing.Point(289, 553)
        Me.Bt_TreeDesign.Name = "Bt_TreeDesign"
        Me.Bt_TreeDesign.Size = New System.Drawing.Size(148, 23)
        Me.Bt_TreeDesign.TabIndex = 22
        Me.Bt_TreeDesign.Text = "طراحی نمایش درختی"
        Me.Bt_TreeDesign.UseVisualStyleBackColor = True
        Me.Bt_TreeDesign.Visible = False
        '
        'AccountsTableAdapter
        '
        Me.AccountsTableAdapter.ClearBeforeFill = True
        '
        'GroupBox_edit
        '
        Me.GroupBox_edit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_edit.BackColor = System.Drawing.Color.LemonChiffon
        Me.GroupBox_edit.Controls.Add(Me.Label9)
        Me.GroupBox_edit.Controls.Add(Me.Bt_Delete_account)
        Me.GroupBox_edit.Controls.Add(Me.tx_e_AccountName_bk)
        Me.GroupBox_edit.Controls.Add(Me.Button_cancelEdit)
        Me.GroupBox_edit.Controls.Add(Me.Bt_Save)
        Me.GroupBox_edit.Controls.Add(Me.Label2)
        Me.GroupBox_edit.Controls.Add(Me.Label3)
        Me.GroupBox_edit.Controls.Add(Me.Label4)
        Me.GroupBox_edit.Controls.Add(Me.Lb_E_parent)
        Me.GroupBox_edit.Controls.Add(Me.Label6)
        Me.GroupBox_edit.Controls.Add(Me.tx_e_AccountID)
        Me.GroupBox_edit.Controls.Add(Me.tx_e_parent)
        Me.GroupBox_edit.Controls.Add(Me.tx_e_level)
        Me.GroupBox_edit.Controls.Add(Me.Label7)
        Me.GroupBox_edit.Controls.Add(Me.tx_e_AccountName)
        Me.GroupBox_edit.Controls.Add(Me.ComboBox_E_acctype)
        Me.GroupBox_edit.Location = New System.Drawing.Point(461, 39)
        Me.GroupBox_edit.Name = "GroupBox_edit"
        Me.GroupBox_edit.Size = New System.Drawing.Size(492, 283)
        Me.GroupBox_edit.TabIndex = 23
        Me.GroupBox_edit.TabStop = False
        Me.GroupBox_edit.Text = "Edit Account"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Terafik", 10.0!)
        Me.Label9.ForeColor = System.Drawing.Color.Teal
        Me.Label9.Location = New System.Drawing.Point(9, 87)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(455, 68)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "Level of Account"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Bt_Delete_account
        '
        Me.Bt_Delete_account.Location = New System.Drawing.Point(212, 221)
        Me.Bt_Delete_account.Name = "Bt_Delete_account"
        Me.Bt_Delete_account.Size = New System.Drawing.Size(107, 23)
        Me.Bt_Delete_account.TabIndex = 24
        Me.Bt_Delete_account.Text = "Delete This Account"
        Me.Bt_Delete_account.UseVisualStyleBackColor = True
        '
        'tx_e_AccountName_bk
        '
        Me.tx_e_AccountName_bk.Location = New System.Drawing.Point(221, 23)
        Me.tx_e_AccountName_bk.Name = "tx_e_AccountName_bk"
        Me.tx_e_AccountName_bk.Size = New System.Drawing.Size(163, 20)
        Me.tx_e_AccountName_bk.TabIndex = 23
        Me.tx_e_AccountName_bk.Text = "Account Name"
        Me.tx_e_AccountName_bk.Visible = False
        '
        'Button_cancelEdit
        '
        Me.Button_cancelEdit.Location = New System.Drawing.Point(387, 21)
        Me.Button_cancelEdit.Name = "Button_cancelEdit"
        Me.Button_cancelEdit.Size = New System.Drawing.Size(88, 23)
        Me.Button_cancelEdit.TabIndex = 22
        Me.Button_cancelEdit.Text = "Cancel"
        Me.Button_cancelEdit.UseVisualStyleBackColor = True
        Me.Button_cancelEdit.Visible = False
        '
        'Bt_Save
        '
        Me.Bt_Save.Enabled = False
        Me.Bt_Save.Location = New System.Drawing.Point(357, 248)
        Me.Bt_Save.Name = "Bt_Save"
        Me.Bt_Save.Size = New System.Drawing.Size(117, 23)
        Me.Bt_Save.TabIndex = 21
        Me.Bt_Save.Text = "Save Account name"
        Me.Bt_Save.UseVisualStyleBackColor = True
        Me.Bt_Save.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(38, 227)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Account #:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 198)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 13)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Type of Account:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 13)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Parent Account #:"
        '
        'Lb_E_parent
        '
        Me.Lb_E_parent.Location = New System.Drawing.Point(224, 55)
        Me.Lb_E_parent.Name = "Lb_E_parent"
        Me.Lb_E_parent.Size = New System.Drawing.Size(274, 15)
        Me.Lb_E_parent.TabIndex = 16
        Me.Lb_E_parent.Text = "Parent Account:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(17, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Account Level:"
        '
        'tx_e_AccountID
        '
        Me.tx_e_AccountID.Enabled = False
        Me.tx_e_AccountID.Location = New System.Drawing.Point(104, 222)
        Me.tx_e_AccountID.Name = "tx_e_AccountID"
        Me.tx_e_AccountID.Size = New System.Drawing.Size(100, 20)
        Me.tx_e_AccountID.TabIndex = 14
        Me.tx_e_AccountID.Text = "0"
        '
        'tx_e_parent
        '
        Me.tx_e_parent.Enabled = False
        Me.tx_e_parent.Location = New System.Drawing.Point(118, 50)
        Me.tx_e_parent.Name = "tx_e_parent"
        Me.tx_e_parent.Size = New System.Drawing.Size(100, 20)
        Me.tx_e_parent.TabIndex = 12
        Me.tx_e_parent.Text = "0"
        '
        'tx_e_level
        '
        Me.tx_e_level.Enabled = False
        Me.tx_e_level.Location = New System.Drawing.Point(118, 23)
        Me.tx_e_level.Name = "tx_e_level"
        Me.tx_e_level.Size = New System.Drawing.Size(100, 20)
        Me.tx_e_level.TabIndex = 10
        Me.tx_e_level.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(19, 253)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Account Name:"
        '
        'tx_e_AccountName
        '
        Me.tx_e_AccountName.Location = New System.Drawing.Point(104, 250)
        Me.tx_e_AccountName.Name = "tx_e_AccountName"
        Me.tx_e_AccountName.Size = New System.Drawing.Size(248, 20)
        Me.tx_e_AccountName.TabIndex = 1
        Me.tx_e_AccountName.Text = "Account Name"
        '
        'ComboBox_E_acctype
        '
        Me.ComboBox_E_acctype.Enabled = False
        Me.ComboBox_E_acctype.FormattingEnabled = True
        Me.ComboBox_E_acctype.Items.AddRange(New Object() {"Assets", "Liabilities", "Capital", "Incomes", "Cost of Sales", "Expenses", "Other Expenses"})
        Me.ComboBox_E_acctype.Location = New System.Drawing.Point(104, 195)
        Me.ComboBox_E_acctype.Name = "ComboBox_E_acctype"
        Me.ComboBox_E_acctype.Size = New System.Drawing.Size(212, 21)
        Me.ComboBox_E_acctype.TabIndex = 0
        Me.ComboBox_E_acctype.Text = "Account Type"
        '
        'TextBox_search
        '
        Me.TextBox_search.Location = New System.Drawing.Point(198, 11)
        Me.TextBox_search.Name = "TextBox_search"
        Me.TextBox_search.Size = New System.Drawing.Size(248, 20)
        Me.TextBox_search.TabIndex = 24
        Me.TextBox_search.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(109, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(86, 13)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Search Account:"
        Me.Label5.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1500
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(510, 16)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox1.TabIndex = 26
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(33, 553)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 26
        Me.Button1.Text = "Export Record SQL"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Form_accounts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(972, 597)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox_search)
        Me.Controls.Add(Me.GroupBox_edit)
        Me.Controls.Add(Me.Bt_TreeDesign)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TreeView_accounts)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_accounts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Chart of Accounts"
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_accounts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox_edit.ResumeLayout(False)
        Me.GroupBox_edit.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TreeView_accounts As System.Windows.Forms.TreeView
    Friend WithEvents DataSet_accounts As talvovio.DataSet_accounts
    Friend WithEvents AccountsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountsTableAdapter As talvovio.DataSet_accountsTableAdapters.accountsTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox_AccountType As System.Windows.Forms.ComboBox
    Friend WithEvents Bt_NewAccountSave As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Lb_ParentName As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tx_AccountCode As System.Windows.Forms.TextBox
    Friend WithEvents tx_ParentCode As System.Windows.Forms.TextBox
    Friend WithEvents tx_Level As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tx_AccountName As System.Windows.Forms.TextBox
    Friend WithEvents Bt_TreeDesign As System.Windows.Forms.Button
    Friend WithEvents GroupBox_edit As System.Windows.Forms.GroupBox
    Friend WithEvents Bt_Save As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Lb_E_parent As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tx_e_AccountID As System.Windows.Forms.TextBox
    Friend WithEvents tx_e_parent As System.Windows.Forms.TextBox
    Friend WithEvents tx_e_level As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents tx_e_AccountName As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_E_acctype As System.Windows.Forms.ComboBox
    Friend WithEvents Button_cancelEdit As System.Windows.Forms.Button
    Friend WithEvents tx_e_AccountName_bk As System.Windows.Forms.TextBox
    Friend WithEvents Bt_Delete_account As System.Windows.Forms.Button
    Friend WithEvents TextBox_search As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RadioButton_cashAccount As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_vendorAccount As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_inventory As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_CustomerAccount As System.Windows.Forms.RadioButton
End Class
End Namespace
