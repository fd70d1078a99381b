Namespace talvovio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_paidCharges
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.tx_comments = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tx_voucher_system_id = New System.Windows.Forms.TextBox()
        Me.tx_voucherID = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Tx_CashAccountName = New System.Windows.Forms.TextBox()
        Me.tx_CashID = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me._Column_delete = New System.Windows.Forms.DataGridViewButtonColumn()
        Me._Column_Sortno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_AccountID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_AccountName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_CurrencyName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_CurrencyID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_CurrencyRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VoucherdtlsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetjournalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_journal = New talvovio.DataSet_journal()
        Me.TextBox_total = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Bt_AddRow = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.DataGridView_list = New System.Windows.Forms.DataGridView()
        Me._column_Et_Voucherid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_et_RefID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_et_Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_et_Comments = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_edit_Edit = New System.Windows.Forms.DataGridViewButtonColumn()
        Me._Column_edit_Print = New System.Windows.Forms.DataGridViewButtonColumn()
        Me._Column_edit_Delete = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.VoucherhdrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button_list = New System.Windows.Forms.Button()
        Me.BT_Print = New System.Windows.Forms.Button()
        Me.Bt_new = New System.Windows.Forms.Button()
        Me.BT_post = New System.Windows.Forms.Button()
        Me.VoucherdtlsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Voucher_dtlsTableAdapter = New talvovio.DataSet_journalTableAdapters.voucher_dtlsTableAdapter()
        Me.Voucher_hdrTableAdapter = New talvovio.DataSet_journalTableAdapters.voucher_hdrTableAdapter()
        Me.GroupBox_list = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel_shade = New System.Windows.Forms.Panel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherdtlsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetjournalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_journal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_list, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherhdrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherdtlsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_list.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.tx_comments)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.tx_voucher_system_id)
        Me.GroupBox1.Controls.Add(Me.tx_voucherID)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(31, 79)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(455, 102)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Voucher info"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(76, 47)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 1
        '
        'tx_comments
        '
        Me.tx_comments.Location = New System.Drawing.Point(76, 74)
        Me.tx_comments.Name = "tx_comments"
        Me.tx_comments.Size = New System.Drawing.Size(369, 20)
        Me.tx_comments.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 71
        Me.Label4.Text = "Comments:"
        '
        'tx_voucher_system_id
        '
        Me.tx_voucher_system_id.Enabled = False
        Me.tx_voucher_system_id.Location = New System.Drawing.Point(345, 18)
        Me.tx_voucher_system_id.Name = "tx_voucher_system_id"
        Me.tx_voucher_system_id.Size = New System.Drawing.Size(100, 20)
        Me.tx_voucher_system_id.TabIndex = 0
        '
        'tx_voucherID
        '
        Me.tx_voucherID.Location = New System.Drawing.Point(76, 18)
        Me.tx_voucherID.Name = "tx_voucherID"
        Me.tx_voucherID.Size = New System.Drawing.Size(100, 20)
        Me.tx_voucherID.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(288, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 73
        Me.Label5.Text = "System ID:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "Voucher No:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(39, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 67
        Me.Label2.Text = "Date:"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Tx_CashAccountName)
        Me.GroupBox2.Controls.Add(Me.tx_CashID)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Location = New System.Drawing.Point(492, 79)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(412, 102)
        Me.GroupBox2.TabIndex = 17
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Cash Account (Credit Account)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(18, 78)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(353, 13)
        Me.Label6.TabIndex = 87
        Me.Label6.Text = "Note: All Amounts of this voucher will be reduced from this cash account"
        '
        'Tx_CashAccountName
        '
        Me.Tx_CashAccountName.Location = New System.Drawing.Point(91, 43)
        Me.Tx_CashAccountName.Name = "Tx_CashAccountName"
        Me.Tx_CashAccountName.Size = New System.Drawing.Size(272, 20)
        Me.Tx_CashAccountName.TabIndex = 1
        '
        'tx_CashID
        '
        Me.tx_CashID.Location = New System.Drawing.Point(91, 13)
        Me.tx_CashID.Name = "tx_CashID"
        Me.tx_CashID.Size = New System.Drawing.Size(99, 20)
        Me.tx_CashID.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "Account #:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(8, 47)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(77, 13)
        Me.Label15.TabIndex = 86
        Me.Label15.Text = "Cash Account:"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._Column_delete, Me._Column_Sortno, Me._Column_AccountID, Me._Column_AccountName, Me._Column_Description, Me._Column_Amount, Me._column_CurrencyName, Me._Column_CurrencyID, Me._Column_CurrencyRate})
        Me.DataGridView1.DataSource = Me.VoucherdtlsBindingSource1
        Me.DataGridView1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView1.GridColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.DataGridView1.Location = New System.Drawing.Point(31, 200)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView1.ShowEditingIcon = False
        Me.DataGridView1.Size = New System.Drawing.Size(873, 286)
        Me.DataGridView1.TabIndex = 0
        '
        '_Column_delete
        '
        Me._Column_delete.HeaderText = "x"
        Me._Column_delete.Name = "_Column_delete"
        Me._Column_delete.Width = 20
        '
        '_Column_Sortno
        '
        Me._Column_Sortno.DataPropertyName = "sortno"
        Me._Column_Sortno.HeaderText = "S/N"
        Me._Column_Sortno.Name = "_Column_Sortno"
        Me._Column_Sortno.Width = 35
        '
        '_Column_AccountID
        '
        Me._Column_AccountID.DataPropertyName = "accountID"
        Me._Column_AccountID.HeaderText = "Expesne #"
        Me._Column_AccountID.Name = "_Column_AccountID"
        '
        '_Column_AccountName
        '
        Me._Column_AccountName.DataPropertyName = "accountName"
        Me._Column_AccountName.HeaderText = "Expense Description"
        Me._Column_AccountName.Name = "_Column_AccountName"
        Me._Column_AccountName.Width = 150
        '
        '_Column_Description
        '
        Me._Column_Description.DataPropertyName = "description"
        Me._Column_Description.HeaderText = "Comments"
        Me._Column_Description.Name = "_Column_Description"
        Me._Column_Description.Width = 375
        '
        '_Column_Amount
        '
        Me._Column_Amount.DataPropertyName = "debit"
        Me._Column_Amount.HeaderText = "Amount"
        Me._Column_Amount.Name = "_Column_Amount"
        Me._Column_Amount.Width = 110
        '
        '_column_CurrencyName
        '
        Me._column_CurrencyName.DataPropertyName = "CurrencyName"
        Me._column_CurrencyName.HeaderText = "Currency"
        Me._column_CurrencyName.Name = "_column_CurrencyName"
        Me._column_CurrencyName.ReadOnly = True
        Me._column_CurrencyName.Width = 75
        '
        '_Column_CurrencyID
        '
        Me._Column_CurrencyID.DataPropertyName = "CurrencyID"
        Me._Column_CurrencyID.HeaderText = "CurrencyID"
        Me._Column_CurrencyID.Name = "_Column_CurrencyID"
        Me._Column_CurrencyID.ReadOnly = True
        Me._Column_CurrencyID.Visible = False
        '
        '_Column_CurrencyRate
        '
        Me._Column_CurrencyRate.DataPropertyName = "CurrencyRate"
        Me._Column_CurrencyRate.HeaderText = "CurrencyRate"
        Me._Column_CurrencyRate.Name = "_Column_CurrencyRate"
        Me._Column_CurrencyRate.ReadOnly = True
        Me._Column_CurrencyRate.Visible = False
        '
        'VoucherdtlsBindingSource1
        '
        Me.VoucherdtlsBindingSource1.DataMember = "voucher_dtls"
        Me.VoucherdtlsBindingSource1.DataSource = Me.DataSetjournalBindingSource
        '
        'DataSetjournalBindingSource
        '
        Me.DataSetjournalBindingSource.DataSource = Me.DataSet_journal
        Me.DataSetjournalBindingSource.Position = 0
        '
        'DataSet_journal
        '
        Me.DataSet_journal.DataSetName = "DataSet_journal"
        Me.DataSet_journal.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBox_total
        '
        Me.TextBox_total.Location = New System.Drawing.Point(718, 484)
        Me.TextBox_total.Name = "TextBox_total"
        Me.TextBox_total.ReadOnly = True
        Me.TextBox_total.Size = New System.Drawing.Size(109, 20)
        Me.TextBox_total.TabIndex = 19
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(670, 488)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Total:"
        '
        'Bt_AddRow
        '
        Me.Bt_AddRow.Location = New System.Drawing.Point(31, 492)
        Me.Bt_AddRow.Name = "Bt_AddRow"
        Me.Bt_AddRow.Size = New System.Drawing.Size(75, 23)
        Me.Bt_AddRow.TabIndex = 1
        Me.Bt_AddRow.Text = "New Row +"
        Me.Bt_AddRow.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(817, 41)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(87, 21)
        Me.ComboBox1.TabIndex = 22
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(636, 44)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(178, 13)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Selected Currency for this voucher:"
        '
        'DataGridView_list
        '
        Me.DataGridView_list.AutoGenerateColumns = False
        Me.DataGridView_list.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_list.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._column_Et_Voucherid, Me._column_et_RefID, Me._column_et_Date, Me._column_et_Comments, Me._Column_edit_Edit, Me._Column_edit_Print, Me._Column_edit_Delete})
        Me.DataGridView_list.DataSource = Me.VoucherhdrBindingSource
        Me.DataGridView_list.Location = New System.Drawing.Point(19, 45)
        Me.DataGridView_list.Name = "DataGridView_list"
        Me.DataGridView_list.ReadOnly = True
        Me.DataGridView_list.RowHeadersVisible = False
        Me.DataGridView_list.Size = New System.Drawing.Size(767, 445)
        Me.DataGridView_list.TabIndex = 26
        '
        '_column_Et_Voucherid
        '
        Me._column_Et_Voucherid.DataPropertyName = "voucherid"
        Me._column_Et_Voucherid.HeaderText = "System ID"
        Me._column_Et_Voucherid.Name = "_column_Et_Voucherid"
        Me._column_Et_Voucherid.ReadOnly = True
        '
        '_column_et_RefID
        '
        Me._column_et_RefID.DataPropertyName = "RefID"
        Me._column_et_RefID.HeaderText = "Voucher ID"
        Me._column_et_RefID.Name = "_column_et_RefID"
        Me._column_et_RefID.ReadOnly = True
        '
        '_column_et_Date
        '
        Me._column_et_Date.DataPropertyName = "date"
        Me._column_et_Date.HeaderText = "date"
        Me._column_et_Date.Name = "_column_et_Date"
        Me._column_et_Date.ReadOnly = True
        '
        '_column_et_Comments
        '
        Me._column_et_Comments.DataPropertyName = "comments"
        Me._column_et_Comments.HeaderText = "comments"
        Me._column_et_Comments.Name = "_column_et_Comments"
        Me._column_et_Comments.ReadOnly = True
        Me._column_et_Comments.Width = 350
        '
        '_Column_edit_Edit
        '
        Me._Column_edit_Edit.HeaderText = "Edit"
        Me._Column_edit_Edit.Name = "_Column_edit_Edit"
        Me._Column_edit_Edit.ReadOnly = True
        Me._Column_edit_Edit.Text = "Edit"
        Me._Column_edit_Edit.Width = 35
        '
        '_Column_edit_Print
        '
        Me._Column_edit_Print.HeaderText = "Print"
        Me._Column_edit_Print.Name = "_Column_edit_Print"
        Me._Column_edit_Print.ReadOnly = True
        Me._Column_edit_Print.Text = "Print"
        Me._Column_edit_Print.Width = 35
        '
        '_Column_edit_Delete
        '
        Me._Column_edit_Delete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me._Column_edit_Delete.HeaderText = "Delete"
        Me._Column_edit_Delete.Name = "_Column_edit_Delete"
        Me._Column_edit_Delete.ReadOnly = True
        Me._Column_edit_Delete.Text = "x"
        Me._Column_edit_Delete.Width = 45
        '
        'VoucherhdrBindingSource
        '
        Me.VoucherhdrBindingSource.DataMember = "voucher_hdr"
        Me.VoucherhdrBindingSource.DataSource = Me.DataSet_journal
        '
        'Button_list
        '
        Me.Button_list.Image = My.Resources.Resources.new4_0985
        Me.Button_list.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button_list.Location = New System.Drawing.Point(721, 12)
        Me.Button_list.Name = "Button_list"
        Me.Button_list.Size = New System.Drawing.Size(183, 23)
        Me.Button_list.TabIndex = 27
        Me.Button_list.Text = "List of Posted Vouchers"
        Me.Button_list.UseVisualStyleBackColor = True
        '
        'BT_Print
        '
        Me.BT_Print.Image = My.Resources.Resources.printer
        Me.BT_Print.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_Print.Location = New System.Drawing.Point(143, 39)
        Me.BT_Print.Name = "BT_Print"
        Me.BT_Print.Size = New System.Drawing.Size(112, 23)
        Me.BT_Print.TabIndex = 16
        Me.BT_Print.Text = "Print"
        Me.BT_Print.UseVisualStyleBackColor = True
        '
        'Bt_new
        '
        Me.Bt_new.Image = My.Resources.Resources.b092
        Me.Bt_new.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_new.Location = New System.Drawing.Point(31, 10)
        Me.Bt_new.Name = "Bt_new"
        Me.Bt_new.Size = New System.Drawing.Size(112, 23)
        Me.Bt_new.TabIndex = 15
        Me.Bt_new.Text = "New Voucher"
        Me.Bt_new.UseVisualStyleBackColor = True
        '
        'BT_post
        '
        Me.BT_post.Image = My.Resources.Resources.SAVE
        Me.BT_post.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_post.Location = New System.Drawing.Point(33, 39)
        Me.BT_post.Name = "BT_post"
        Me.BT_post.Size = New System.Drawing.Size(112, 23)
        Me.BT_post.TabIndex = 14
        Me.BT_post.Text = "Save"
        Me.BT_post.UseVisualStyleBackColor = True
        '
        'VoucherdtlsBindingSource
        '
        Me.VoucherdtlsBindingSource.DataMember = "voucher_dtls"
        Me.VoucherdtlsBindingSource.DataSource = Me.DataSet_journal
        '
        'Voucher_dtlsTableAdapter
        '
        Me.Voucher_dtlsTableAdapter.ClearBeforeFill = True
        '
        'Voucher_hdrTableAdapter
        '
        Me.Voucher_hdrTableAdapter.ClearBeforeFill = True
        '
        'GroupBox_list
        '
        Me.GroupBox_list.BackColor = System.Drawing.Color.OldLace
        Me.GroupBox_list.Controls.Add(Me.Button1)
        Me.GroupBox_list.Controls.Add(Me.DataGridView_list)
        Me.GroupBox_list.Location = New System.Drawing.Point(25, 11)
        Me.GroupBox_list.Name = "GroupBox_list"
        Me.GroupBox_list.Size = New System.Drawing.Size(820, 505)
        Me.GroupBox_list.TabIndex = 28
        Me.GroupBox_list.TabStop = False
        Me.GroupBox_list.Text = "List of Expenses"
        Me.GroupBox_list.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(713, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "Close list"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel_shade
        '
        Me.Panel_shade.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Panel_shade.Enabled = False
        Me.Panel_shade.Location = New System.Drawing.Point(36, 19)
        Me.Panel_shade.Name = "Panel_shade"
        Me.Panel_shade.Size = New System.Drawing.Size(813, 506)
        Me.Panel_shade.TabIndex = 29
        Me.Panel_shade.Visible = False
        '
        'Form_paidCharges
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(921, 537)
        Me.Controls.Add(Me.Button_list)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Bt_AddRow)
        Me.Controls.Add(Me.TextBox_total)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.BT_Print)
        Me.Controls.Add(Me.Bt_new)
        Me.Controls.Add(Me.BT_post)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel_shade)
        Me.Controls.Add(Me.GroupBox_list)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_paidCharges"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Entry of Expense"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherdtlsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetjournalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_journal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_list, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherhdrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherdtlsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_list.ResumeLayout(False)
        Me.GroupBox_list.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents tx_comments As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tx_voucher_system_id As System.Windows.Forms.TextBox
    Friend WithEvents tx_voucherID As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BT_Print As System.Windows.Forms.Button
    Friend WithEvents Bt_new As System.Windows.Forms.Button
    Friend WithEvents BT_post As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Tx_CashAccountName As System.Windows.Forms.TextBox
    Friend WithEvents tx_CashID As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents DataSetjournalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_journal As talvovio.DataSet_journal
    Friend WithEvents VoucherdtlsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Voucher_dtlsTableAdapter As talvovio.DataSet_journalTableAdapters.voucher_dtlsTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents VoucherdtlsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TextBox_total As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Bt_AddRow As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DataGridView_list As System.Windows.Forms.DataGridView
    Friend WithEvents Button_list As System.Windows.Forms.Button
    Friend WithEvents VoucherhdrBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Voucher_hdrTableAdapter As talvovio.DataSet_journalTableAdapters.voucher_hdrTableAdapter
    Friend WithEvents GroupBox_list As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel_shade As System.Windows.Forms.Panel
    Friend WithEvents _Column_delete As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents _Column_Sortno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_AccountID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_AccountName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_CurrencyName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_CurrencyID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_CurrencyRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_Et_Voucherid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_et_RefID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_et_Date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_et_Comments As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Column_edit_Edit As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents _Column_edit_Print As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents _Column_edit_Delete As System.Windows.Forms.DataGridViewButtonColumn
End Class
End Namespace
