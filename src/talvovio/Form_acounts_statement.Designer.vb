Namespace talvovio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_acounts_statement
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
        Me.DataSet_accounts = New talvovio.DataSet_accounts()
        Me.AccountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountsTableAdapter = New talvovio.DataSet_accountsTableAdapters.accountsTableAdapter()
        Me.DataSet_journal = New talvovio.DataSet_journal()
        Me.Voucher_dtlsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Voucher_dtlsTableAdapter = New talvovio.DataSet_journalTableAdapters.voucher_dtlsTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBox_accounts = New System.Windows.Forms.ComboBox()
        Me.Button_show = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column_vdate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_voucherid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_opAccount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_debit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_credit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_balance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label_balance = New System.Windows.Forms.Label()
        Me.Button_close = New System.Windows.Forms.Button()
        CType(Me.DataSet_accounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_journal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Voucher_dtlsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataSet_accounts
        '
        Me.DataSet_accounts.DataSetName = "DataSet_accounts"
        Me.DataSet_accounts.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AccountsBindingSource
        '
        Me.AccountsBindingSource.DataMember = "accounts"
        Me.AccountsBindingSource.DataSource = Me.DataSet_accounts
        '
        'AccountsTableAdapter
        '
        Me.AccountsTableAdapter.ClearBeforeFill = True
        '
        'DataSet_journal
        '
        Me.DataSet_journal.DataSetName = "DataSet_journal"
        Me.DataSet_journal.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Voucher_dtlsBindingSource
        '
        Me.Voucher_dtlsBindingSource.DataMember = "voucher_dtls"
        Me.Voucher_dtlsBindingSource.DataSource = Me.DataSet_journal
        '
        'Voucher_dtlsTableAdapter
        '
        Me.Voucher_dtlsTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Account:"
        '
        'ComboBox_accounts
        '
        Me.ComboBox_accounts.DataSource = Me.AccountsBindingSource
        Me.ComboBox_accounts.DisplayMember = "accname"
        Me.ComboBox_accounts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_accounts.Location = New System.Drawing.Point(70, 12)
        Me.ComboBox_accounts.Name = "ComboBox_accounts"
        Me.ComboBox_accounts.Size = New System.Drawing.Size(300, 21)
        Me.ComboBox_accounts.TabIndex = 1
        Me.ComboBox_accounts.ValueMember = "id"
        '
        'Button_show
        '
        Me.Button_show.Location = New System.Drawing.Point(380, 11)
        Me.Button_show.Name = "Button_show"
        Me.Button_show.Size = New System.Drawing.Size(75, 23)
        Me.Button_show.TabIndex = 2
        Me.Button_show.Text = "Show"
        Me.Button_show.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_vdate, Me.Column_voucherid, Me.Column_description, Me.Column_opAccount, Me.Column_debit, Me.Column_credit, Me.Column_balance})
        Me.DataGridView1.DataSource = Me.Voucher_dtlsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 42)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(760, 380)
        Me.DataGridView1.TabIndex = 3
        '
        'Column_vdate
        '
        Me.Column_vdate.DataPropertyName = "vdate"
        Me.Column_vdate.HeaderText = "Date"
        Me.Column_vdate.Name = "Column_vdate"
        Me.Column_vdate.ReadOnly = True
        '
        'Column_voucherid
        '
        Me.Column_voucherid.DataPropertyName = "voucherid"
        Me.Column_voucherid.HeaderText = "Voucher"
        Me.Column_voucherid.Name = "Column_voucherid"
        Me.Column_voucherid.ReadOnly = True
        Me.Column_voucherid.Width = 60
        '
        'Column_description
        '
        Me.Column_description.DataPropertyName = "description"
        Me.Column_description.HeaderText = "Description"
        Me.Column_description.Name = "Column_description"
        Me.Column_description.ReadOnly = True
        Me.Column_description.Width = 160
        '
        'Column_opAccount
        '
        Me.Column_opAccount.DataPropertyName = "Op_accountName"
        Me.Column_opAccount.HeaderText = "Against account"
        Me.Column_opAccount.Name = "Column_opAccount"
        Me.Column_opAccount.ReadOnly = True
        Me.Column_opAccount.Width = 130
        '
        'Column_debit
        '
        Me.Column_debit.DataPropertyName = "debit"
        Me.Column_debit.HeaderText = "Debit"
        Me.Column_debit.Name = "Column_debit"
        Me.Column_debit.ReadOnly = True
        Me.Column_debit.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Column_debit.DefaultCellStyle.Format = "N2"
        '
        'Column_credit
        '
        Me.Column_credit.DataPropertyName = "credit"
        Me.Column_credit.HeaderText = "Credit"
        Me.Column_credit.Name = "Column_credit"
        Me.Column_credit.ReadOnly = True
        Me.Column_credit.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Column_credit.DefaultCellStyle.Format = "N2"
        '
        'Column_balance
        '
        Me.Column_balance.DataPropertyName = "balance"
        Me.Column_balance.HeaderText = "Balance"
        Me.Column_balance.Name = "Column_balance"
        Me.Column_balance.ReadOnly = True
        Me.Column_balance.DefaultCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Column_balance.DefaultCellStyle.Format = "N2"
        '
        'Label_balance
        '
        Me.Label_balance.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label_balance.AutoSize = True
        Me.Label_balance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label_balance.Location = New System.Drawing.Point(12, 432)
        Me.Label_balance.Name = "Label_balance"
        Me.Label_balance.TabIndex = 4
        '
        'Button_close
        '
        Me.Button_close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_close.Location = New System.Drawing.Point(697, 428)
        Me.Button_close.Name = "Button_close"
        Me.Button_close.Size = New System.Drawing.Size(75, 23)
        Me.Button_close.TabIndex = 5
        Me.Button_close.Text = "Close"
        Me.Button_close.UseVisualStyleBackColor = True
        '
        'Form_acounts_statement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button_close
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.Button_close)
        Me.Controls.Add(Me.Label_balance)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button_show)
        Me.Controls.Add(Me.ComboBox_accounts)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form_acounts_statement"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Statement of account"
        CType(Me.DataSet_accounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_journal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Voucher_dtlsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSet_accounts As talvovio.DataSet_accounts
    Friend WithEvents AccountsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountsTableAdapter As talvovio.DataSet_accountsTableAdapters.accountsTableAdapter
    Friend WithEvents DataSet_journal As talvovio.DataSet_journal
    Friend WithEvents Voucher_dtlsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Voucher_dtlsTableAdapter As talvovio.DataSet_journalTableAdapters.voucher_dtlsTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_accounts As System.Windows.Forms.ComboBox
    Friend WithEvents Button_show As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column_vdate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_voucherid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_description As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_opAccount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_debit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_credit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_balance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label_balance As System.Windows.Forms.Label
    Friend WithEvents Button_close As System.Windows.Forms.Button
End Class
End Namespace
