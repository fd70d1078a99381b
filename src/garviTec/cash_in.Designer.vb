Namespace garviTec
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cash_in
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cash_in))
        Me.Button_save = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_Comments = New System.Windows.Forms.TextBox()
        Me.TextBox_total = New System.Windows.Forms.TextBox()
        Me.TextBox_internalno = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TextBox_RefNo = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.SortnoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INTERNAL_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccnameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DETAILSDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Debit_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Delete = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.AcctransBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_acctrans = New garviTec.AccTrans_DataSet()
        Me.Button_journalList = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.AcctransTableAdapter = New garviTec.AccTrans_DataSetTableAdapters.acctransTableAdapter()
        Me.Button_new = New System.Windows.Forms.Button()
        Me.Button_SaveUnposted = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.BindingSource_onlycashAccounts = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_onlyCashaccounts1 = New garviTec.DataSet_onlyCashaccounts()
        Me.Label_cashaccount = New System.Windows.Forms.Label()
        Me.AccountsTableAdapter = New garviTec.DataSet_onlyCashaccountsTableAdapters.accountsTableAdapter()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcctransBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_acctrans, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.BindingSource_onlycashAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_onlyCashaccounts1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button_save
        '
        Me.Button_save.Location = New System.Drawing.Point(686, 7)
        Me.Button_save.Name = "Button_save"
        Me.Button_save.Size = New System.Drawing.Size(128, 23)
        Me.Button_save.TabIndex = 37
        Me.Button_save.Text = "Post voucher"
        Me.Button_save.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(550, 5)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3, 5, 3, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 13)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "Total:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 16.0!)
        Me.Label1.Location = New System.Drawing.Point(314, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(198, 25)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Cash Receipt Entry"
        '
        'TextBox_Comments
        '
        Me.TextBox_Comments.Location = New System.Drawing.Point(481, 63)
        Me.TextBox_Comments.Multiline = True
        Me.TextBox_Comments.Name = "TextBox_Comments"
        Me.TextBox_Comments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_Comments.Size = New System.Drawing.Size(313, 26)
        Me.TextBox_Comments.TabIndex = 29
        '
        'TextBox_total
        '
        Me.TextBox_total.ForeColor = System.Drawing.Color.Red
        Me.TextBox_total.Location = New System.Drawing.Point(591, 3)
        Me.TextBox_total.Name = "TextBox_total"
        Me.TextBox_total.ReadOnly = True
        Me.TextBox_total.Size = New System.Drawing.Size(141, 20)
        Me.TextBox_total.TabIndex = 34
        Me.TextBox_total.Text = "0"
        '
        'TextBox_internalno
        '
        Me.TextBox_internalno.Location = New System.Drawing.Point(80, 34)
        Me.TextBox_internalno.Name = "TextBox_internalno"
        Me.TextBox_internalno.ReadOnly = True
        Me.TextBox_internalno.Size = New System.Drawing.Size(118, 20)
        Me.TextBox_internalno.TabIndex = 28
        Me.TextBox_internalno.Text = "0"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(441, 31)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 13)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Date:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 13)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Refrence No:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 13)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Voucher No:"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(414, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Comments:"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(481, 34)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 23
        '
        'TextBox_RefNo
        '
        Me.TextBox_RefNo.Location = New System.Drawing.Point(80, 63)
        Me.TextBox_RefNo.Name = "TextBox_RefNo"
        Me.TextBox_RefNo.Size = New System.Drawing.Size(118, 20)
        Me.TextBox_RefNo.TabIndex = 22
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.Ivory
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersHeight = 30
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SortnoDataGridViewTextBoxColumn1, Me.INTERNAL_Column, Me.AccnameDataGridViewTextBoxColumn1, Me.DETAILSDataGridViewTextBoxColumn1, Me.Debit_Column, Me.Delete})
        Me.DataGridView1.DataSource = Me.AcctransBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 160)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(1)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.Size = New System.Drawing.Size(802, 295)
        Me.DataGridView1.TabIndex = 40
        '
        'SortnoDataGridViewTextBoxColumn1
        '
        Me.SortnoDataGridViewTextBoxColumn1.DataPropertyName = "sortno"
        Me.SortnoDataGridViewTextBoxColumn1.Frozen = True
        Me.SortnoDataGridViewTextBoxColumn1.HeaderText = "S/N"
        Me.SortnoDataGridViewTextBoxColumn1.Name = "SortnoDataGridViewTextBoxColumn1"
        Me.SortnoDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SortnoDataGridViewTextBoxColumn1.Width = 50
        '
        'INTERNAL_Column
        '
        Me.INTERNAL_Column.DataPropertyName = "INTERNAL"
        Me.INTERNAL_Column.Frozen = True
        Me.INTERNAL_Column.HeaderText = "Payer#"
        Me.INTERNAL_Column.Name = "INTERNAL_Column"
        Me.INTERNAL_Column.Width = 75
        '
        'AccnameDataGridViewTextBoxColumn1
        '
        Me.AccnameDataGridViewTextBoxColumn1.DataPropertyName = "accname"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.OldLace
        Me.AccnameDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle4
        Me.AccnameDataGridViewTextBoxColumn1.Frozen = True
        Me.AccnameDataGridViewTextBoxColumn1.HeaderText = "Payer"
        Me.AccnameDataGridViewTextBoxColumn1.Name = "AccnameDataGridViewTextBoxColumn1"
        Me.AccnameDataGridViewTextBoxColumn1.ReadOnly = True
        Me.AccnameDataGridViewTextBoxColumn1.Width = 175
        '
        'DETAILSDataGridViewTextBoxColumn1
        '
        Me.DETAILSDataGridViewTextBoxColumn1.DataPropertyName = "DETAILS"
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DETAILSDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DETAILSDataGridViewTextBoxColumn1.Frozen = True
        Me.DETAILSDataGridViewTextBoxColumn1.HeaderText = "Details"
        Me.DETAILSDataGridViewTextBoxColumn1.Name = "DETAILSDataGridViewTextBoxColumn1"
        Me.DETAILSDataGridViewTextBoxColumn1.Width = 300
        '
        'Debit_Column
        '
        Me.Debit_Column.DataPropertyName = "debit"
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Debit_Column.DefaultCellStyle = DataGridViewCellStyle6
        Me.Debit_Column.Frozen = True
        Me.Debit_Column.HeaderText = "Amount"
        Me.Debit_Column.Name = "Debit_Column"
        Me.Debit_Column.Width = 150
        '
        'Delete
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Red
        Me.Delete.DefaultCellStyle = DataGridViewCellStyle7
        Me.Delete.Frozen = True
        Me.Delete.HeaderText = "Delete"
        Me.Delete.Name = "Delete"
        Me.Delete.Text = "Delete"
        Me.Delete.Width = 50
        '
        'AcctransBindingSource
        '
        Me.AcctransBindingSource.DataMember = "acctrans"
        Me.AcctransBindingSource.DataSource = Me.DataSet_acctrans
        '
        'DataSet_acctrans
        '
        Me.DataSet_acctrans.DataSetName = "DataSet_acctrans"
        Me.DataSet_acctrans.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button_journalList
        '
        Me.Button_journalList.Location = New System.Drawing.Point(80, 3)
        Me.Button_journalList.Name = "Button_journalList"
        Me.Button_journalList.Size = New System.Drawing.Size(118, 23)
        Me.Button_journalList.TabIndex = 41
        Me.Button_journalList.Text = "Receipts list"
        Me.Button_journalList.UseVisualStyleBackColor = True
        Me.Button_journalList.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(114, 11)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(119, 20)
        Me.TextBox1.TabIndex = 42
        Me.TextBox1.Visible = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Khaki
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 334.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 377.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_internalno, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_RefNo, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.DateTimePicker1, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_Comments, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_journalList, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(13, 39)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 47.54099!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 52.45901!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(800, 92)
        Me.TableLayoutPanel1.TabIndex = 45
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.69231!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.30769!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 208.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox_total, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(15, 455)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(797, 27)
        Me.TableLayoutPanel2.TabIndex = 46
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Button1.Location = New System.Drawing.Point(9, 136)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 39
        Me.Button1.Text = "+ Add Row"
        '
        'AcctransTableAdapter
        '
        Me.AcctransTableAdapter.ClearBeforeFill = True
        '
        'Button_new
        '
        Me.Button_new.Location = New System.Drawing.Point(11, 9)
        Me.Button_new.Name = "Button_new"
        Me.Button_new.Size = New System.Drawing.Size(87, 23)
        Me.Button_new.TabIndex = 47
        Me.Button_new.Text = "New Voucher"
        Me.Button_new.UseVisualStyleBackColor = True
        '
        'Button_SaveUnposted
        '
        Me.Button_SaveUnposted.Location = New System.Drawing.Point(209, 7)
        Me.Button_SaveUnposted.Name = "Button_SaveUnposted"
        Me.Button_SaveUnposted.Size = New System.Drawing.Size(175, 23)
        Me.Button_SaveUnposted.TabIndex = 48
        Me.Button_SaveUnposted.Text = "Save temporarly"
        Me.Button_SaveUnposted.UseVisualStyleBackColor = True
        Me.Button_SaveUnposted.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.BindingSource_onlycashAccounts
        Me.ComboBox1.DisplayMember = "NAME"
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(653, 135)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(159, 21)
        Me.ComboBox1.TabIndex = 49
        Me.ComboBox1.ValueMember = "INTERNAL"
        '
        'BindingSource_onlycashAccounts
        '
        Me.BindingSource_onlycashAccounts.DataMember = "accounts"
        Me.BindingSource_onlycashAccounts.DataSource = Me.DataSet_onlyCashaccounts1
        '
        'DataSet_onlyCashaccounts1
        '
        Me.DataSet_onlyCashaccounts1.DataSetName = "DataSet_onlyCashaccounts"
        Me.DataSet_onlyCashaccounts1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label_cashaccount
        '
        Me.Label_cashaccount.AutoSize = True
        Me.Label_cashaccount.Location = New System.Drawing.Point(444, 140)
        Me.Label_cashaccount.Name = "Label_cashaccount"
        Me.Label_cashaccount.Size = New System.Drawing.Size(203, 13)
        Me.Label_cashaccount.TabIndex = 50
        Me.Label_cashaccount.Text = "Amounts will be debited to cash account:"
        '
        'AccountsTableAdapter
        '
        Me.AccountsTableAdapter.ClearBeforeFill = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 16.0!)
        Me.Label7.ForeColor = System.Drawing.Color.Olive
        Me.Label7.Location = New System.Drawing.Point(313, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(198, 25)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "Cash Receipt Entry"
        '
        'cash_in
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(826, 492)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label_cashaccount)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button_SaveUnposted)
        Me.Controls.Add(Me.Button_new)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button_save)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "cash_in"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CASH RECEIPT ENTRY"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcctransBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_acctrans, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.BindingSource_onlycashAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_onlyCashaccounts1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_save As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Comments As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_total As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_internalno As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox_RefNo As System.Windows.Forms.TextBox
    Friend WithEvents AcctransBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Button_journalList As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataSet_acctrans As garviTec.AccTrans_DataSet
    Friend WithEvents AcctransTableAdapter As garviTec.AccTrans_DataSetTableAdapters.acctransTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button_new As System.Windows.Forms.Button
    Friend WithEvents Button_SaveUnposted As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label_cashaccount As System.Windows.Forms.Label
    Friend WithEvents DataSet_onlyCashaccounts1 As garviTec.DataSet_onlyCashaccounts
    Friend WithEvents BindingSource_onlycashAccounts As System.Windows.Forms.BindingSource
    Friend WithEvents AccountsTableAdapter As garviTec.DataSet_onlyCashaccountsTableAdapters.accountsTableAdapter
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SortnoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INTERNAL_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccnameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DETAILSDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Debit_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Delete As System.Windows.Forms.DataGridViewButtonColumn
End Class
End Namespace
