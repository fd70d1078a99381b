Namespace garviTec
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Accounts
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
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node1")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("assets", New System.Windows.Forms.TreeNode() {TreeNode21})
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Accounts))
        Me.TextBox_accountname_fa = New System.Windows.Forms.TextBox()
        Me.TextBox_level = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button_Cancel = New System.Windows.Forms.Button()
        Me.Button_update = New System.Windows.Forms.Button()
        Me.Label_internalcode = New System.Windows.Forms.Label()
        Me.CheckBox_posting = New System.Windows.Forms.CheckBox()
        Me.TextBox_accountcode = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button_add = New System.Windows.Forms.Button()
        Me.label_account_name = New System.Windows.Forms.Label()
        Me.TextBox_accountname = New System.Windows.Forms.TextBox()
        Me.Btn_new = New System.Windows.Forms.Button()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewCashAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewExpenseAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewIncomeAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridview3 = New System.Windows.Forms.DataGridView()
        Me.Column_upid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_TYPE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_accode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_acname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_LEVEL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_internal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_posting = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Internal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LEVEL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.upid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_Edit = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Group = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_delete = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.AccountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Data_tablesDataSet_accounts = New garviTec.Data_tablesDataSet_accounts()
        Me.Button_print = New System.Windows.Forms.Button()
        Me.TreeView_accounts = New System.Windows.Forms.TreeView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AccountsTableAdapter = New garviTec.Data_tablesDataSet_accountsTableAdapters.accountsTableAdapter()
        Me.Label_Title = New System.Windows.Forms.Label()
        Me.GroupBox_group = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox_internalCodeLast = New System.Windows.Forms.TextBox()
        Me.TextBox_GroupCode = New System.Windows.Forms.TextBox()
        Me.ComboBox_AccountType = New System.Windows.Forms.ComboBox()
        Me.BindingSource_types = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource_group = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Text_nG_GroupCode = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Text_nG_Groupname = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ButtonAdd = New System.Windows.Forms.Button()
        Me.GroupBox_new = New System.Windows.Forms.GroupBox()
        Me.Label_upid = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox_types = New System.Windows.Forms.ComboBox()
        Me.ComboBox_groups = New System.Windows.Forms.ComboBox()
        Me.CheckBox_manual = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BindingSource_account_in_one_group = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.DataGridView_main = New System.Windows.Forms.DataGridView()
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_accCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_accname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column_internal2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewButtonColumn2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.GroupBox_noAccount = New System.Windows.Forms.GroupBox()
        Me.Button_NoAccount = New System.Windows.Forms.Button()
        Me.Label_noAccount = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.DataGridview3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Data_tablesDataSet_accounts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox_group.SuspendLayout()
        CType(Me.BindingSource_types, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource_group, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_new.SuspendLayout()
        CType(Me.BindingSource_account_in_one_group, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_noAccount.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox_accountname_fa
        '
        Me.TextBox_accountname_fa.Location = New System.Drawing.Point(116, 129)
        Me.TextBox_accountname_fa.Name = "TextBox_accountname_fa"
        Me.TextBox_accountname_fa.Size = New System.Drawing.Size(231, 20)
        Me.TextBox_accountname_fa.TabIndex = 24
        Me.TextBox_accountname_fa.Visible = False
        '
        'TextBox_level
        '
        Me.TextBox_level.Location = New System.Drawing.Point(116, 171)
        Me.TextBox_level.Name = "TextBox_level"
        Me.TextBox_level.ReadOnly = True
        Me.TextBox_level.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_level.TabIndex = 23
        Me.TextBox_level.Text = "0"
        Me.TextBox_level.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(32, 174)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 13)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Account level:"
        Me.Label5.Visible = False
        '
        'Button_Cancel
        '
        Me.Button_Cancel.FlatAppearance.BorderSize = 0
        Me.Button_Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Cancel.Location = New System.Drawing.Point(365, 13)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(26, 23)
        Me.Button_Cancel.TabIndex = 19
        Me.Button_Cancel.UseVisualStyleBackColor = True
        '
        'Button_update
        '
        Me.Button_update.Enabled = False
        Me.Button_update.Location = New System.Drawing.Point(271, 160)
        Me.Button_update.Name = "Button_update"
        Me.Button_update.Size = New System.Drawing.Size(75, 23)
        Me.Button_update.TabIndex = 5
        Me.Button_update.Text = "Save"
        Me.Button_update.UseVisualStyleBackColor = True
        '
        'Label_internalcode
        '
        Me.Label_internalcode.AutoSize = True
        Me.Label_internalcode.ForeColor = System.Drawing.Color.DarkGray
        Me.Label_internalcode.Location = New System.Drawing.Point(243, 103)
        Me.Label_internalcode.Name = "Label_internalcode"
        Me.Label_internalcode.Size = New System.Drawing.Size(71, 13)
        Me.Label_internalcode.TabIndex = 17
        Me.Label_internalcode.Text = "Internal code"
        '
        'CheckBox_posting
        '
        Me.CheckBox_posting.AutoSize = True
        Me.CheckBox_posting.Checked = True
        Me.CheckBox_posting.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_posting.Enabled = False
        Me.CheckBox_posting.Location = New System.Drawing.Point(322, 105)
        Me.CheckBox_posting.Name = "CheckBox_posting"
        Me.CheckBox_posting.Size = New System.Drawing.Size(61, 17)
        Me.CheckBox_posting.TabIndex = 14
        Me.CheckBox_posting.Text = "Posting"
        Me.CheckBox_posting.UseVisualStyleBackColor = True
        '
        'TextBox_accountcode
        '
        Me.TextBox_accountcode.Location = New System.Drawing.Point(116, 101)
        Me.TextBox_accountcode.Name = "TextBox_accountcode"
        Me.TextBox_accountcode.Size = New System.Drawing.Size(121, 20)
        Me.TextBox_accountcode.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(32, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Account Code:"
        '
        'Button_add
        '
        Me.Button_add.Location = New System.Drawing.Point(310, 160)
        Me.Button_add.Name = "Button_add"
        Me.Button_add.Size = New System.Drawing.Size(75, 23)
        Me.Button_add.TabIndex = 2
        Me.Button_add.Text = "Add"
        Me.Button_add.UseVisualStyleBackColor = True
        '
        'label_account_name
        '
        Me.label_account_name.AutoSize = True
        Me.label_account_name.Location = New System.Drawing.Point(27, 129)
        Me.label_account_name.Name = "label_account_name"
        Me.label_account_name.Size = New System.Drawing.Size(80, 13)
        Me.label_account_name.TabIndex = 1
        Me.label_account_name.Text = "Account Name:"
        '
        'TextBox_accountname
        '
        Me.TextBox_accountname.Location = New System.Drawing.Point(116, 129)
        Me.TextBox_accountname.Name = "TextBox_accountname"
        Me.TextBox_accountname.Size = New System.Drawing.Size(231, 20)
        Me.TextBox_accountname.TabIndex = 4
        '
        'Btn_new
        '
        Me.Btn_new.ContextMenuStrip = Me.ContextMenuStrip2
        Me.Btn_new.Location = New System.Drawing.Point(96, 11)
        Me.Btn_new.Name = "Btn_new"
        Me.Btn_new.Size = New System.Drawing.Size(118, 22)
        Me.Btn_new.TabIndex = 2
        Me.Btn_new.Text = "New Account"
        Me.Btn_new.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.NewCashAccountToolStripMenuItem, Me.NewExpenseAccountToolStripMenuItem, Me.NewIncomeAccountToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(192, 136)
        Me.ContextMenuStrip2.Text = "New Vendor"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(191, 22)
        Me.ToolStripMenuItem1.Text = "New Vendor"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(191, 22)
        Me.ToolStripMenuItem2.Text = "New Customer"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(191, 22)
        Me.ToolStripMenuItem3.Text = "New Bank account"
        '
        'NewCashAccountToolStripMenuItem
        '
        Me.NewCashAccountToolStripMenuItem.Name = "NewCashAccountToolStripMenuItem"
        Me.NewCashAccountToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.NewCashAccountToolStripMenuItem.Text = "New Cash account"
        '
        'NewExpenseAccountToolStripMenuItem
        '
        Me.NewExpenseAccountToolStripMenuItem.Name = "NewExpenseAccountToolStripMenuItem"
        Me.NewExpenseAccountToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.NewExpenseAccountToolStripMenuItem.Text = "New Expense Account"
        '
        'NewIncomeAccountToolStripMenuItem
        '
        Me.NewIncomeAccountToolStripMenuItem.Name = "NewIncomeAccountToolStripMenuItem"
        Me.NewIncomeAccountToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.NewIncomeAccountToolStripMenuItem.Text = "New Income Account"
        '
        'DataGridview3
        '
        Me.DataGridview3.AllowUserToAddRows = False
        Me.DataGridview3.AllowUserToDeleteRows = False
        Me.DataGridview3.AllowUserToOrderColumns = True
        Me.DataGridview3.AllowUserToResizeColumns = False
        Me.DataGridview3.AllowUserToResizeRows = False
        Me.DataGridview3.AutoGenerateColumns = False
        Me.DataGridview3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridview3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_upid, Me.Column_TYPE, Me.Column_accode, Me.Column_acname, Me.Column_LEVEL, Me.Column_internal, Me.Column_posting, Me.Internal, Me.Column1, Me.LEVEL, Me.upid, Me.Column_Edit, Me.Group, Me.Column_delete})
        Me.DataGridview3.DataSource = Me.AccountsBindingSource
        Me.DataGridview3.Location = New System.Drawing.Point(1152, 479)
        Me.DataGridview3.Name = "DataGridview3"
        Me.DataGridview3.RowHeadersVisible = False
        Me.DataGridview3.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridview3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridview3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridview3.ShowCellErrors = False
        Me.DataGridview3.ShowCellToolTips = False
        Me.DataGridview3.ShowEditingIcon = False
        Me.DataGridview3.ShowRowErrors = False
        Me.DataGridview3.Size = New System.Drawing.Size(835, 402)
        Me.DataGridview3.TabIndex = 4
        '
        'Column_upid
        '
        Me.Column_upid.DataPropertyName = "upid"
        Me.Column_upid.HeaderText = "upid"
        Me.Column_upid.Name = "Column_upid"
        Me.Column_upid.Visible = False
        '
        'Column_TYPE
        '
        Me.Column_TYPE.DataPropertyName = "TYPE"
        Me.Column_TYPE.HeaderText = "TYPE"
        Me.Column_TYPE.Name = "Column_TYPE"
        Me.Column_TYPE.Visible = False
        '
        'Column_accode
        '
        Me.Column_accode.DataPropertyName = "CODE"
        Me.Column_accode.HeaderText = "CODE"
        Me.Column_accode.Name = "Column_accode"
        Me.Column_accode.Width = 75
        '
        'Column_acname
        '
        Me.Column_acname.DataPropertyName = "NAME"
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.SteelBlue
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.Color.Black
        Me.Column_acname.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column_acname.HeaderText = "Account Name"
        Me.Column_acname.Name = "Column_acname"
        Me.Column_acname.Width = 300
        '
        'Column_LEVEL
        '
        Me.Column_LEVEL.DataPropertyName = "LEVEL"
        Me.Column_LEVEL.HeaderText = "LEVEL"
        Me.Column_LEVEL.Name = "Column_LEVEL"
        Me.Column_LEVEL.Visible = False
        '
        'Column_internal
        '
        Me.Column_internal.DataPropertyName = "INTERNAL"
        Me.Column_internal.HeaderText = "S/No"
        Me.Column_internal.Name = "Column_internal"
        Me.Column_internal.Visible = False
        Me.Column_internal.Width = 50
        '
        'Column_posting
        '
        Me.Column_posting.DataPropertyName = "posting"
        Me.Column_posting.HeaderText = "posting"
        Me.Column_posting.Name = "Column_posting"
        Me.Column_posting.Visible = False
        '
        'Internal
        '
        Me.Internal.DataPropertyName = "INTERNAL"
        Me.Internal.HeaderText = "internal"
        Me.Internal.Name = "Internal"
        Me.Internal.Visible = False
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "INTERNAL"
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        '
        'LEVEL
        '
        Me.LEVEL.DataPropertyName = "LEVEL"
        Me.LEVEL.HeaderText = "LEVEL"
        Me.LEVEL.Name = "LEVEL"
        '
        'upid
        '
        Me.upid.DataPropertyName = "upid"
        Me.upid.HeaderText = "upid"
        Me.upid.Name = "upid"
        '
        'Column_Edit
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Blue
        Me.Column_Edit.DefaultCellStyle = DataGridViewCellStyle16
        Me.Column_Edit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Column_Edit.HeaderText = "Edit"
        Me.Column_Edit.Name = "Column_Edit"
        Me.Column_Edit.Text = "Edit"
        Me.Column_Edit.ToolTipText = "Edit Account"
        Me.Column_Edit.UseColumnTextForButtonValue = True
        Me.Column_Edit.Width = 50
        '
        'Group
        '
        Me.Group.HeaderText = "Group"
        Me.Group.Name = "Group"
        Me.Group.Visible = False
        '
        'Column_delete
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Red
        Me.Column_delete.DefaultCellStyle = DataGridViewCellStyle17
        Me.Column_delete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Column_delete.HeaderText = "Delete"
        Me.Column_delete.Name = "Column_delete"
        Me.Column_delete.Text = "Delete"
        Me.Column_delete.UseColumnTextForButtonValue = True
        Me.Column_delete.Width = 75
        '
        'AccountsBindingSource
        '
        Me.AccountsBindingSource.DataMember = "accounts"
        Me.AccountsBindingSource.DataSource = Me.Data_tablesDataSet_accounts
        '
        'Data_tablesDataSet_accounts
        '
        Me.Data_tablesDataSet_accounts.DataSetName = "Data_tablesDataSet_accounts"
        Me.Data_tablesDataSet_accounts.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button_print
        '
        Me.Button_print.Location = New System.Drawing.Point(756, 11)
        Me.Button_print.Name = "Button_print"
        Me.Button_print.Size = New System.Drawing.Size(106, 23)
        Me.Button_print.TabIndex = 5
        Me.Button_print.Text = "UnVisible ! -Print Accounts list"
        Me.Button_print.UseVisualStyleBackColor = True
        Me.Button_print.Visible = False
        '
        'TreeView_accounts
        '
        Me.TreeView_accounts.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TreeView_accounts.HotTracking = True
        Me.TreeView_accounts.Location = New System.Drawing.Point(15, 47)
        Me.TreeView_accounts.Name = "TreeView_accounts"
        TreeNode21.Name = "Node1"
        TreeNode21.Text = "Node1"
        TreeNode20.Name = "1000"
        TreeNode20.Text = "assets"
        Me.TreeView_accounts.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode20})
        Me.TreeView_accounts.ShowNodeToolTips = True
        Me.TreeView_accounts.Size = New System.Drawing.Size(324, 401)
        Me.TreeView_accounts.TabIndex = 6
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddAccountToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(145, 26)
        '
        'AddAccountToolStripMenuItem
        '
        Me.AddAccountToolStripMenuItem.Name = "AddAccountToolStripMenuItem"
        Me.AddAccountToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.AddAccountToolStripMenuItem.Text = "Add Account"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 463)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'AccountsTableAdapter
        '
        Me.AccountsTableAdapter.ClearBeforeFill = True
        '
        'Label_Title
        '
        Me.Label_Title.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_Title.ForeColor = System.Drawing.Color.Black
        Me.Label_Title.Location = New System.Drawing.Point(357, 47)
        Me.Label_Title.Name = "Label_Title"
        Me.Label_Title.Size = New System.Drawing.Size(503, 23)
        Me.Label_Title.TabIndex = 9
        Me.Label_Title.Text = "...."
        Me.Label_Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox_group
        '
        Me.GroupBox_group.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.GroupBox_group.Controls.Add(Me.Button3)
        Me.GroupBox_group.Controls.Add(Me.TextBox_internalCodeLast)
        Me.GroupBox_group.Controls.Add(Me.TextBox_GroupCode)
        Me.GroupBox_group.Controls.Add(Me.ComboBox_AccountType)
        Me.GroupBox_group.Controls.Add(Me.DataGridView2)
        Me.GroupBox_group.Controls.Add(Me.Button2)
        Me.GroupBox_group.Controls.Add(Me.Text_nG_GroupCode)
        Me.GroupBox_group.Controls.Add(Me.Button1)
        Me.GroupBox_group.Controls.Add(Me.Label8)
        Me.GroupBox_group.Controls.Add(Me.Text_nG_Groupname)
        Me.GroupBox_group.Controls.Add(Me.Label10)
        Me.GroupBox_group.Controls.Add(Me.Label11)
        Me.GroupBox_group.Controls.Add(Me.ButtonAdd)
        Me.GroupBox_group.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox_group.ForeColor = System.Drawing.Color.Black
        Me.GroupBox_group.Location = New System.Drawing.Point(480, 394)
        Me.GroupBox_group.Name = "GroupBox_group"
        Me.GroupBox_group.Size = New System.Drawing.Size(456, 432)
        Me.GroupBox_group.TabIndex = 25
        Me.GroupBox_group.TabStop = False
        Me.GroupBox_group.Text = "Edit Group for Accounts"
        Me.GroupBox_group.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(392, 14)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(41, 23)
        Me.Button3.TabIndex = 28
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TextBox_internalCodeLast
        '
        Me.TextBox_internalCodeLast.Location = New System.Drawing.Point(298, 69)
        Me.TextBox_internalCodeLast.Name = "TextBox_internalCodeLast"
        Me.TextBox_internalCodeLast.Size = New System.Drawing.Size(74, 20)
        Me.TextBox_internalCodeLast.TabIndex = 27
        Me.TextBox_internalCodeLast.Visible = False
        '
        'TextBox_GroupCode
        '
        Me.TextBox_GroupCode.Location = New System.Drawing.Point(102, 69)
        Me.TextBox_GroupCode.Name = "TextBox_GroupCode"
        Me.TextBox_GroupCode.Size = New System.Drawing.Size(75, 20)
        Me.TextBox_GroupCode.TabIndex = 26
        '
        'ComboBox_AccountType
        '
        Me.ComboBox_AccountType.DataSource = Me.BindingSource_types
        Me.ComboBox_AccountType.DisplayMember = "NAME"
        Me.ComboBox_AccountType.FormattingEnabled = True
        Me.ComboBox_AccountType.Location = New System.Drawing.Point(102, 34)
        Me.ComboBox_AccountType.Name = "ComboBox_AccountType"
        Me.ComboBox_AccountType.Size = New System.Drawing.Size(153, 21)
        Me.ComboBox_AccountType.TabIndex = 25
        Me.ComboBox_AccountType.ValueMember = "INTERNAL"
        '
        'BindingSource_types
        '
        Me.BindingSource_types.DataMember = "accounts"
        Me.BindingSource_types.DataSource = Me.Data_tablesDataSet_accounts
        Me.BindingSource_types.Filter = "level = 0"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.DataGridView2.DataSource = Me.BindingSource_group
        Me.DataGridView2.Location = New System.Drawing.Point(16, 125)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView2.Size = New System.Drawing.Size(417, 293)
        Me.DataGridView2.TabIndex = 24
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "CODE"
        Me.DataGridViewTextBoxColumn3.HeaderText = "CODE"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 120
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "NAME"
        Me.DataGridViewTextBoxColumn4.HeaderText = "NAME"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 250
        '
        'BindingSource_group
        '
        Me.BindingSource_group.DataMember = "accounts"
        Me.BindingSource_group.DataSource = Me.Data_tablesDataSet_accounts
        Me.BindingSource_group.Filter = "level=1"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(349, 90)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "Save"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Text_nG_GroupCode
        '
        Me.Text_nG_GroupCode.Location = New System.Drawing.Point(261, 34)
        Me.Text_nG_GroupCode.Name = "Text_nG_GroupCode"
        Me.Text_nG_GroupCode.ReadOnly = True
        Me.Text_nG_GroupCode.Size = New System.Drawing.Size(82, 20)
        Me.Text_nG_GroupCode.TabIndex = 20
        Me.Text_nG_GroupCode.Text = "0"
        '
        'Button1
        '
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(213, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(26, 23)
        Me.Button1.TabIndex = 19
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(214, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(71, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Internal code"
        Me.Label8.Visible = False
        '
        'Text_nG_Groupname
        '
        Me.Text_nG_Groupname.Location = New System.Drawing.Point(102, 92)
        Me.Text_nG_Groupname.Name = "Text_nG_Groupname"
        Me.Text_nG_Groupname.Size = New System.Drawing.Size(161, 20)
        Me.Text_nG_Groupname.TabIndex = 9
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(13, 95)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(83, 13)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Name of Group:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(13, 37)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Account Type:"
        '
        'ButtonAdd
        '
        Me.ButtonAdd.Location = New System.Drawing.Point(268, 89)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAdd.TabIndex = 2
        Me.ButtonAdd.Text = "Add"
        Me.ButtonAdd.UseVisualStyleBackColor = True
        '
        'GroupBox_new
        '
        Me.GroupBox_new.Controls.Add(Me.Label_upid)
        Me.GroupBox_new.Controls.Add(Me.Button_add)
        Me.GroupBox_new.Controls.Add(Me.Button_Cancel)
        Me.GroupBox_new.Controls.Add(Me.TextBox_accountname)
        Me.GroupBox_new.Controls.Add(Me.Label5)
        Me.GroupBox_new.Controls.Add(Me.TextBox_level)
        Me.GroupBox_new.Controls.Add(Me.Label_internalcode)
        Me.GroupBox_new.Controls.Add(Me.TextBox_accountname_fa)
        Me.GroupBox_new.Controls.Add(Me.Button_update)
        Me.GroupBox_new.Controls.Add(Me.Label12)
        Me.GroupBox_new.Controls.Add(Me.Label9)
        Me.GroupBox_new.Controls.Add(Me.ComboBox_types)
        Me.GroupBox_new.Controls.Add(Me.ComboBox_groups)
        Me.GroupBox_new.Controls.Add(Me.CheckBox_posting)
        Me.GroupBox_new.Controls.Add(Me.TextBox_accountcode)
        Me.GroupBox_new.Controls.Add(Me.Label4)
        Me.GroupBox_new.Controls.Add(Me.label_account_name)
        Me.GroupBox_new.Location = New System.Drawing.Point(413, 128)
        Me.GroupBox_new.Name = "GroupBox_new"
        Me.GroupBox_new.Size = New System.Drawing.Size(397, 201)
        Me.GroupBox_new.TabIndex = 26
        Me.GroupBox_new.TabStop = False
        Me.GroupBox_new.Text = "New account"
        Me.GroupBox_new.Visible = False
        '
        'Label_upid
        '
        Me.Label_upid.AutoSize = True
        Me.Label_upid.ForeColor = System.Drawing.Color.DarkGray
        Me.Label_upid.Location = New System.Drawing.Point(287, 54)
        Me.Label_upid.Name = "Label_upid"
        Me.Label_upid.Size = New System.Drawing.Size(71, 13)
        Me.Label_upid.TabIndex = 25
        Me.Label_upid.Text = "Internal code"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(67, 55)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 13)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Group:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 26)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(95, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Type of Accounts:"
        '
        'ComboBox_types
        '
        Me.ComboBox_types.DataSource = Me.BindingSource_types
        Me.ComboBox_types.DisplayMember = "NAME"
        Me.ComboBox_types.FormattingEnabled = True
        Me.ComboBox_types.Location = New System.Drawing.Point(116, 21)
        Me.ComboBox_types.Name = "ComboBox_types"
        Me.ComboBox_types.Size = New System.Drawing.Size(167, 21)
        Me.ComboBox_types.TabIndex = 1
        Me.ComboBox_types.ValueMember = "INTERNAL"
        '
        'ComboBox_groups
        '
        Me.ComboBox_groups.DataSource = Me.BindingSource_group
        Me.ComboBox_groups.DisplayMember = "NAME"
        Me.ComboBox_groups.FormattingEnabled = True
        Me.ComboBox_groups.Location = New System.Drawing.Point(116, 51)
        Me.ComboBox_groups.Name = "ComboBox_groups"
        Me.ComboBox_groups.Size = New System.Drawing.Size(167, 21)
        Me.ComboBox_groups.TabIndex = 2
        Me.ComboBox_groups.ValueMember = "INTERNAL"
        '
        'CheckBox_manual
        '
        Me.CheckBox_manual.AutoSize = True
        Me.CheckBox_manual.Checked = True
        Me.CheckBox_manual.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_manual.Location = New System.Drawing.Point(188, 77)
        Me.CheckBox_manual.Name = "CheckBox_manual"
        Me.CheckBox_manual.Size = New System.Drawing.Size(110, 17)
        Me.CheckBox_manual.TabIndex = 27
        Me.CheckBox_manual.Text = "CheckBox manual"
        Me.CheckBox_manual.UseVisualStyleBackColor = True
        Me.CheckBox_manual.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(335, 484)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 13)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "TextBox_upid"
        Me.Label2.Visible = False
        '
        'BindingSource_account_in_one_group
        '
        Me.BindingSource_account_in_one_group.DataMember = "accounts"
        Me.BindingSource_account_in_one_group.DataSource = Me.Data_tablesDataSet_accounts
        Me.BindingSource_account_in_one_group.Filter = ""
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(15, 11)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 30
        Me.Button5.Text = "Edit Groups"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(48, 154)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 31
        Me.TextBox1.Text = "Incomes"
        Me.TextBox1.Visible = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(170, 154)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(159, 23)
        Me.Button6.TabIndex = 32
        Me.Button6.Text = "find and select new account in table"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'DataGridView_main
        '
        Me.DataGridView_main.AllowUserToAddRows = False
        Me.DataGridView_main.AllowUserToDeleteRows = False
        Me.DataGridView_main.AllowUserToOrderColumns = True
        Me.DataGridView_main.AllowUserToResizeColumns = False
        Me.DataGridView_main.AllowUserToResizeRows = False
        Me.DataGridView_main.AutoGenerateColumns = False
        Me.DataGridView_main.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_main.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewButtonColumn1, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.Column_accCode, Me.Column_accname, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewCheckBoxColumn1, Me.Column_internal2, Me.DataGridViewTextBoxColumn13, Me.DataGridViewButtonColumn2})
        Me.DataGridView_main.DataSource = Me.AccountsBindingSource
        Me.DataGridView_main.Location = New System.Drawing.Point(356, 77)
        Me.DataGridView_main.Name = "DataGridView_main"
        Me.DataGridView_main.RowHeadersVisible = False
        Me.DataGridView_main.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView_main.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView_main.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_main.ShowCellErrors = False
        Me.DataGridView_main.ShowCellToolTips = False
        Me.DataGridView_main.ShowEditingIcon = False
        Me.DataGridView_main.ShowRowErrors = False
        Me.DataGridView_main.Size = New System.Drawing.Size(504, 370)
        Me.DataGridView_main.TabIndex = 34
        '
        'DataGridViewButtonColumn1
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewButtonColumn1.DefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridViewButtonColumn1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewButtonColumn1.HeaderText = "Edit"
        Me.DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        Me.DataGridViewButtonColumn1.Text = "Edit"
        Me.DataGridViewButtonColumn1.ToolTipText = "Edit Account"
        Me.DataGridViewButtonColumn1.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn1.Visible = False
        Me.DataGridViewButtonColumn1.Width = 50
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "upid"
        Me.DataGridViewTextBoxColumn1.HeaderText = "upid"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "TYPE"
        Me.DataGridViewTextBoxColumn2.HeaderText = "TYPE"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Visible = False
        '
        'Column_accCode
        '
        Me.Column_accCode.DataPropertyName = "CODE"
        Me.Column_accCode.HeaderText = "CODE"
        Me.Column_accCode.Name = "Column_accCode"
        Me.Column_accCode.ReadOnly = True
        Me.Column_accCode.Width = 150
        '
        'Column_accname
        '
        Me.Column_accname.DataPropertyName = "NAME"
        Me.Column_accname.HeaderText = "Account Name"
        Me.Column_accname.Name = "Column_accname"
        Me.Column_accname.Width = 350
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "LEVEL"
        Me.DataGridViewTextBoxColumn7.HeaderText = "LEVEL"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Visible = False
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "INTERNAL"
        Me.DataGridViewTextBoxColumn8.HeaderText = "S/No"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Visible = False
        Me.DataGridViewTextBoxColumn8.Width = 50
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "posting"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "posting"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Visible = False
        '
        'Column_internal2
        '
        Me.Column_internal2.DataPropertyName = "INTERNAL"
        Me.Column_internal2.HeaderText = "internal"
        Me.Column_internal2.Name = "Column_internal2"
        Me.Column_internal2.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "Group"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Visible = False
        '
        'DataGridViewButtonColumn2
        '
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewButtonColumn2.DefaultCellStyle = DataGridViewCellStyle22
        Me.DataGridViewButtonColumn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewButtonColumn2.HeaderText = "Delete"
        Me.DataGridViewButtonColumn2.Name = "DataGridViewButtonColumn2"
        Me.DataGridViewButtonColumn2.Text = "Delete"
        Me.DataGridViewButtonColumn2.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn2.Visible = False
        Me.DataGridViewButtonColumn2.Width = 75
        '
        'GroupBox_noAccount
        '
        Me.GroupBox_noAccount.Controls.Add(Me.Button_NoAccount)
        Me.GroupBox_noAccount.Controls.Add(Me.Label_noAccount)
        Me.GroupBox_noAccount.Location = New System.Drawing.Point(388, 182)
        Me.GroupBox_noAccount.Name = "GroupBox_noAccount"
        Me.GroupBox_noAccount.Size = New System.Drawing.Size(422, 100)
        Me.GroupBox_noAccount.TabIndex = 35
        Me.GroupBox_noAccount.TabStop = False
        Me.GroupBox_noAccount.Visible = False
        '
        'Button_NoAccount
        '
        Me.Button_NoAccount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_NoAccount.AutoSize = True
        Me.Button_NoAccount.Location = New System.Drawing.Point(28, 67)
        Me.Button_NoAccount.Name = "Button_NoAccount"
        Me.Button_NoAccount.Size = New System.Drawing.Size(113, 23)
        Me.Button_NoAccount.TabIndex = 1
        Me.Button_NoAccount.Text = "Add new account to"
        Me.Button_NoAccount.UseVisualStyleBackColor = True
        '
        'Label_noAccount
        '
        Me.Label_noAccount.AutoSize = True
        Me.Label_noAccount.Location = New System.Drawing.Point(25, 36)
        Me.Label_noAccount.Name = "Label_noAccount"
        Me.Label_noAccount.Size = New System.Drawing.Size(38, 13)
        Me.Label_noAccount.TabIndex = 0
        Me.Label_noAccount.Text = "Label3"
        '
        'Button7
        '
        Me.Button7.ContextMenuStrip = Me.ContextMenuStrip2
        Me.Button7.Location = New System.Drawing.Point(236, 11)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(58, 22)
        Me.Button7.TabIndex = 36
        Me.Button7.Text = "Vendor"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.ContextMenuStrip = Me.ContextMenuStrip2
        Me.Button8.Location = New System.Drawing.Point(299, 11)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(58, 22)
        Me.Button8.TabIndex = 37
        Me.Button8.Text = "Customer"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.ContextMenuStrip = Me.ContextMenuStrip2
        Me.Button9.Location = New System.Drawing.Point(448, 11)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(84, 22)
        Me.Button9.TabIndex = 38
        Me.Button9.Text = "Bank Account"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.ContextMenuStrip = Me.ContextMenuStrip2
        Me.Button10.Location = New System.Drawing.Point(360, 11)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(82, 22)
        Me.Button10.TabIndex = 39
        Me.Button10.Text = "Cash Account"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.ContextMenuStrip = Me.ContextMenuStrip2
        Me.Button11.Location = New System.Drawing.Point(537, 11)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(58, 22)
        Me.Button11.TabIndex = 40
        Me.Button11.Text = "Income"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.ContextMenuStrip = Me.ContextMenuStrip2
        Me.Button12.Location = New System.Drawing.Point(600, 11)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(58, 22)
        Me.Button12.TabIndex = 41
        Me.Button12.Text = "Expense"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(220, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 31)
        Me.Label3.TabIndex = 42
        Me.Label3.Text = "("
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(654, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 31)
        Me.Label6.TabIndex = 43
        Me.Label6.Text = ")"
        '
        'Accounts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(889, 488)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.GroupBox_new)
        Me.Controls.Add(Me.GroupBox_group)
        Me.Controls.Add(Me.GroupBox_noAccount)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CheckBox_manual)
        Me.Controls.Add(Me.Label_Title)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TreeView_accounts)
        Me.Controls.Add(Me.DataGridview3)
        Me.Controls.Add(Me.Btn_new)
        Me.Controls.Add(Me.Button_print)
        Me.Controls.Add(Me.DataGridView_main)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Accounts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Accounts (Modify / Add)"
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.DataGridview3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Data_tablesDataSet_accounts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox_group.ResumeLayout(False)
        Me.GroupBox_group.PerformLayout()
        CType(Me.BindingSource_types, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource_group, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_new.ResumeLayout(False)
        Me.GroupBox_new.PerformLayout()
        CType(Me.BindingSource_account_in_one_group, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_noAccount.ResumeLayout(False)
        Me.GroupBox_noAccount.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents INTERNALDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INACTIVEDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ACCCODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NAMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TYPEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents POSTTODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GROUPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LEVELDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ROLLDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CASHFLOWDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Button_add As System.Windows.Forms.Button
    Friend WithEvents label_account_name As System.Windows.Forms.Label
    Friend WithEvents TextBox_accountname As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_accountcode As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label_internalcode As System.Windows.Forms.Label
    Friend WithEvents Btn_new As System.Windows.Forms.Button
    Friend WithEvents DataGridview3 As System.Windows.Forms.DataGridView
    Friend WithEvents Data_tablesDataSet_accounts As garviTec.Data_tablesDataSet_accounts
    Friend WithEvents AccountsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountsTableAdapter As garviTec.Data_tablesDataSet_accountsTableAdapters.accountsTableAdapter
    Friend WithEvents Button_print As System.Windows.Forms.Button
    Friend WithEvents Button_update As System.Windows.Forms.Button
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
    Friend WithEvents CheckBox_posting As System.Windows.Forms.CheckBox
    Friend WithEvents TreeView_accounts As System.Windows.Forms.TreeView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_level As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_accountname_fa As System.Windows.Forms.TextBox
    Friend WithEvents Label_Title As System.Windows.Forms.Label
    Friend WithEvents GroupBox_group As System.Windows.Forms.GroupBox
    Friend WithEvents Text_nG_GroupCode As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Text_nG_Groupname As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents GroupBox_new As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox_groups As System.Windows.Forms.ComboBox
    Friend WithEvents BindingSource_group As System.Windows.Forms.BindingSource
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_types As System.Windows.Forms.ComboBox
    Friend WithEvents BindingSource_types As System.Windows.Forms.BindingSource
    Friend WithEvents CheckBox_manual As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewCashAccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BindingSource_account_in_one_group As System.Windows.Forms.BindingSource
    Friend WithEvents NewExpenseAccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewIncomeAccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label_upid As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents ComboBox_AccountType As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox_GroupCode As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_internalCodeLast As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Column_Edit As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column_upid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_TYPE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Group As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_accode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_acname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_LEVEL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_internal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_posting As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column_delete As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Internal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LEVEL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents upid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView_main As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox_noAccount As System.Windows.Forms.GroupBox
    Friend WithEvents Label_noAccount As System.Windows.Forms.Label
    Friend WithEvents Button_NoAccount As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddAccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewButtonColumn1 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_accCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_accname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column_internal2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewButtonColumn2 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
End Namespace
