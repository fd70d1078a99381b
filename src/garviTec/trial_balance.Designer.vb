Namespace garviTec
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class trial_balance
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
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TrialbalanceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TrialBalanceDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TrialBalanceDataSet = New garviTec.trialBalanceDataSet()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.SortnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TYPEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INTERNALDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DebitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreditDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TrialbalanceTableAdapter = New garviTec.trialBalanceDataSetTableAdapters.trialbalanceTableAdapter()
        Me.TextBox_totalDebit = New System.Windows.Forms.TextBox()
        Me.TextBox_totalCredit = New System.Windows.Forms.TextBox()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label_header = New System.Windows.Forms.Label()
        Me.Label_account_name1 = New System.Windows.Forms.Label()
        Me.Label_debit_1 = New System.Windows.Forms.Label()
        Me.Label_credit_1 = New System.Windows.Forms.Label()
        Me.Data_tablesDataSet_accounts = New garviTec.Data_tablesDataSet_accounts()
        Me.AccountsTableAdapter = New garviTec.Data_tablesDataSet_accountsTableAdapters.accountsTableAdapter()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.TrialbalanceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrialBalanceDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrialBalanceDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.Data_tablesDataSet_accounts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TrialbalanceBindingSource
        '
        Me.TrialbalanceBindingSource.DataMember = "trialbalance"
        ' Bound to the DataSet itself: Mono does not resolve DataMember through a second
        ' BindingSource (it lists that BindingSource, which allows no removal); .NET reaches the
        ' same trialbalance table either way.
        Me.TrialbalanceBindingSource.DataSource = Me.TrialBalanceDataSet
        '
        'TrialBalanceDataSetBindingSource
        '
        Me.TrialBalanceDataSetBindingSource.DataSource = Me.TrialBalanceDataSet
        Me.TrialBalanceDataSetBindingSource.Position = 0
        '
        'TrialBalanceDataSet
        '
        Me.TrialBalanceDataSet.DataSetName = "trialBalanceDataSet"
        Me.TrialBalanceDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(12, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(134, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Refresh report"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SortnoDataGridViewTextBoxColumn, Me.TYPEDataGridViewTextBoxColumn, Me.INTERNALDataGridViewTextBoxColumn, Me.AccCodeDataGridViewTextBoxColumn, Me.AccnameDataGridViewTextBoxColumn, Me.DebitDataGridViewTextBoxColumn, Me.CreditDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.TrialbalanceBindingSource
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(12, 474)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.Size = New System.Drawing.Size(952, 90)
        Me.DataGridView1.TabIndex = 6
        Me.DataGridView1.Visible = False
        '
        'SortnoDataGridViewTextBoxColumn
        '
        Me.SortnoDataGridViewTextBoxColumn.DataPropertyName = "sortno"
        Me.SortnoDataGridViewTextBoxColumn.HeaderText = "S#"
        Me.SortnoDataGridViewTextBoxColumn.Name = "SortnoDataGridViewTextBoxColumn"
        Me.SortnoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TYPEDataGridViewTextBoxColumn
        '
        Me.TYPEDataGridViewTextBoxColumn.DataPropertyName = "TYPE"
        Me.TYPEDataGridViewTextBoxColumn.HeaderText = "TYPE"
        Me.TYPEDataGridViewTextBoxColumn.Name = "TYPEDataGridViewTextBoxColumn"
        Me.TYPEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'INTERNALDataGridViewTextBoxColumn
        '
        Me.INTERNALDataGridViewTextBoxColumn.DataPropertyName = "INTERNAL"
        Me.INTERNALDataGridViewTextBoxColumn.HeaderText = "INTERNAL"
        Me.INTERNALDataGridViewTextBoxColumn.Name = "INTERNALDataGridViewTextBoxColumn"
        Me.INTERNALDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AccCodeDataGridViewTextBoxColumn
        '
        Me.AccCodeDataGridViewTextBoxColumn.DataPropertyName = "accCode"
        Me.AccCodeDataGridViewTextBoxColumn.HeaderText = "Account#"
        Me.AccCodeDataGridViewTextBoxColumn.Name = "AccCodeDataGridViewTextBoxColumn"
        Me.AccCodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AccnameDataGridViewTextBoxColumn
        '
        Me.AccnameDataGridViewTextBoxColumn.DataPropertyName = "accname"
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AccnameDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.AccnameDataGridViewTextBoxColumn.HeaderText = "Account"
        Me.AccnameDataGridViewTextBoxColumn.Name = "AccnameDataGridViewTextBoxColumn"
        Me.AccnameDataGridViewTextBoxColumn.ReadOnly = True
        Me.AccnameDataGridViewTextBoxColumn.Width = 250
        '
        'DebitDataGridViewTextBoxColumn
        '
        Me.DebitDataGridViewTextBoxColumn.DataPropertyName = "debit"
        Me.DebitDataGridViewTextBoxColumn.HeaderText = "Debit"
        Me.DebitDataGridViewTextBoxColumn.Name = "DebitDataGridViewTextBoxColumn"
        Me.DebitDataGridViewTextBoxColumn.ReadOnly = True
        Me.DebitDataGridViewTextBoxColumn.Width = 150
        '
        'CreditDataGridViewTextBoxColumn
        '
        Me.CreditDataGridViewTextBoxColumn.DataPropertyName = "credit"
        Me.CreditDataGridViewTextBoxColumn.HeaderText = "Credit"
        Me.CreditDataGridViewTextBoxColumn.Name = "CreditDataGridViewTextBoxColumn"
        Me.CreditDataGridViewTextBoxColumn.ReadOnly = True
        Me.CreditDataGridViewTextBoxColumn.Width = 150
        '
        'TrialbalanceTableAdapter
        '
        Me.TrialbalanceTableAdapter.ClearBeforeFill = True
        '
        'TextBox_totalDebit
        '
        Me.TextBox_totalDebit.Location = New System.Drawing.Point(684, 451)
        Me.TextBox_totalDebit.Name = "TextBox_totalDebit"
        Me.TextBox_totalDebit.Size = New System.Drawing.Size(150, 20)
        Me.TextBox_totalDebit.TabIndex = 7
        Me.TextBox_totalDebit.Text = "0"
        '
        'TextBox_totalCredit
        '
        Me.TextBox_totalCredit.Location = New System.Drawing.Point(834, 451)
        Me.TextBox_totalCredit.Name = "TextBox_totalCredit"
        Me.TextBox_totalCredit.Size = New System.Drawing.Size(150, 20)
        Me.TextBox_totalCredit.TabIndex = 8
        Me.TextBox_totalCredit.Text = "0"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(17, 33)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(884, 23)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.TabIndex = 9
        Me.ProgressBar1.Value = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ProgressBar1)
        Me.GroupBox1.Location = New System.Drawing.Point(41, 189)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(914, 86)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Please wait, ...."
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel1.Controls.Add(Me.Label2)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label1)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label3)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label_header)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label_account_name1)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label_debit_1)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label_credit_1)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(13, 41)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(968, 422)
        Me.FlowLayoutPanel1.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(440, 23)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Account Name"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(449, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(252, 23)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Debit"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(707, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(240, 23)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Credit"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_header
        '
        Me.Label_header.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label_header.ForeColor = System.Drawing.Color.Red
        Me.Label_header.Location = New System.Drawing.Point(3, 23)
        Me.Label_header.Name = "Label_header"
        Me.Label_header.Size = New System.Drawing.Size(950, 23)
        Me.Label_header.TabIndex = 4
        Me.Label_header.Text = "----------------------------------------------------------------------------------"
        '
        'Label_account_name1
        '
        Me.Label_account_name1.Location = New System.Drawing.Point(50, 46)
        Me.Label_account_name1.Margin = New System.Windows.Forms.Padding(50, 0, 3, 0)
        Me.Label_account_name1.Name = "Label_account_name1"
        Me.Label_account_name1.Size = New System.Drawing.Size(400, 23)
        Me.Label_account_name1.TabIndex = 5
        Me.Label_account_name1.Text = "Account Name"
        '
        'Label_debit_1
        '
        Me.Label_debit_1.Location = New System.Drawing.Point(456, 46)
        Me.Label_debit_1.Name = "Label_debit_1"
        Me.Label_debit_1.Size = New System.Drawing.Size(250, 23)
        Me.Label_debit_1.TabIndex = 6
        Me.Label_debit_1.Text = "Debit"
        Me.Label_debit_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_credit_1
        '
        Me.Label_credit_1.Location = New System.Drawing.Point(712, 46)
        Me.Label_credit_1.Name = "Label_credit_1"
        Me.Label_credit_1.Size = New System.Drawing.Size(250, 23)
        Me.Label_credit_1.TabIndex = 7
        Me.Label_credit_1.Text = "Credit"
        Me.Label_credit_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Data_tablesDataSet_accounts
        '
        Me.Data_tablesDataSet_accounts.DataSetName = "Data_tablesDataSet_accounts"
        Me.Data_tablesDataSet_accounts.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AccountsTableAdapter
        '
        Me.AccountsTableAdapter.ClearBeforeFill = True
        '
        'PrintDocument1
        '
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(387, 12)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'trial_balance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(997, 576)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox_totalCredit)
        Me.Controls.Add(Me.TextBox_totalDebit)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "trial_balance"
        Me.ShowIcon = False
        Me.Text = "TRIAL BALANCES REPORT"
        CType(Me.TrialbalanceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrialBalanceDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrialBalanceDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.Data_tablesDataSet_accounts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TrialBalanceDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TrialBalanceDataSet As garviTec.trialBalanceDataSet
    Friend WithEvents TrialbalanceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TrialbalanceTableAdapter As garviTec.trialBalanceDataSetTableAdapters.trialbalanceTableAdapter
    Friend WithEvents Data_tablesDataSet_accounts As garviTec.Data_tablesDataSet_accounts
    Friend WithEvents AccountsTableAdapter As garviTec.Data_tablesDataSet_accountsTableAdapters.accountsTableAdapter
    Friend WithEvents SortnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TYPEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INTERNALDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DebitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreditDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TextBox_totalDebit As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_totalCredit As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label_header As System.Windows.Forms.Label
    Friend WithEvents Label_account_name1 As System.Windows.Forms.Label
    Friend WithEvents Label_debit_1 As System.Windows.Forms.Label
    Friend WithEvents Label_credit_1 As System.Windows.Forms.Label
    Friend WithEvents TrialBalanceDataSet_report As garviTec.TrialBalanceDataSet_report
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
End Namespace
