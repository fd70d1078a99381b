Namespace talvovio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_journal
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataSet_journal = New talvovio.DataSet_journal()
        Me.VoucherdtlsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Voucher_dtlsTableAdapter = New talvovio.DataSet_journalTableAdapters.voucher_dtlsTableAdapter()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SortnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccountNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScanedDocDataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ScandocsIDDataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ContractIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ServiceIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DebitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreditDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StoreIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClientIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrencyIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrencyRateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrencyNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReverseAccountIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReverseAccountNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChargeAccountIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChargeAccountNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FontDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BoldDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.FcolorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BcolorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnderlinedDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.StoredlineDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TextisLeftDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TextisRightDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TextinCenterDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.VoucheridDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_journal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VoucherdtlsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.SortnoDataGridViewTextBoxColumn, Me.AccountIDDataGridViewTextBoxColumn, Me.AccountNameDataGridViewTextBoxColumn, Me.ScanedDocDataGridViewImageColumn, Me.ScandocsIDDataGridViewImageColumn, Me.ContractIDDataGridViewTextBoxColumn, Me.ItemIDDataGridViewTextBoxColumn, Me.ServiceIDDataGridViewTextBoxColumn, Me.DebitDataGridViewTextBoxColumn, Me.CreditDataGridViewTextBoxColumn, Me.StoreIDDataGridViewTextBoxColumn, Me.ClientIDDataGridViewTextBoxColumn, Me.CurrencyIDDataGridViewTextBoxColumn, Me.CurrencyRateDataGridViewTextBoxColumn, Me.CurrencyNameDataGridViewTextBoxColumn, Me.ReverseAccountIDDataGridViewTextBoxColumn, Me.ReverseAccountNameDataGridViewTextBoxColumn, Me.ChargeAccountIDDataGridViewTextBoxColumn, Me.ChargeAccountNameDataGridViewTextBoxColumn, Me.FontDataGridViewTextBoxColumn, Me.BoldDataGridViewCheckBoxColumn, Me.FcolorDataGridViewTextBoxColumn, Me.BcolorDataGridViewTextBoxColumn, Me.UnderlinedDataGridViewCheckBoxColumn, Me.StoredlineDataGridViewCheckBoxColumn, Me.TextisLeftDataGridViewCheckBoxColumn, Me.TextisRightDataGridViewCheckBoxColumn, Me.TextinCenterDataGridViewCheckBoxColumn, Me.VoucheridDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.VoucherdtlsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(52, 260)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(852, 150)
        Me.DataGridView1.TabIndex = 0
        '
        'DataSet_journal
        '
        Me.DataSet_journal.DataSetName = "DataSet_journal"
        Me.DataSet_journal.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        '
        'SortnoDataGridViewTextBoxColumn
        '
        Me.SortnoDataGridViewTextBoxColumn.DataPropertyName = "sortno"
        Me.SortnoDataGridViewTextBoxColumn.HeaderText = "sortno"
        Me.SortnoDataGridViewTextBoxColumn.Name = "SortnoDataGridViewTextBoxColumn"
        '
        'AccountIDDataGridViewTextBoxColumn
        '
        Me.AccountIDDataGridViewTextBoxColumn.DataPropertyName = "accountID"
        Me.AccountIDDataGridViewTextBoxColumn.HeaderText = "accountID"
        Me.AccountIDDataGridViewTextBoxColumn.Name = "AccountIDDataGridViewTextBoxColumn"
        '
        'AccountNameDataGridViewTextBoxColumn
        '
        Me.AccountNameDataGridViewTextBoxColumn.DataPropertyName = "accountName"
        Me.AccountNameDataGridViewTextBoxColumn.HeaderText = "accountName"
        Me.AccountNameDataGridViewTextBoxColumn.Name = "AccountNameDataGridViewTextBoxColumn"
        '
        'ScanedDocDataGridViewImageColumn
        '
        Me.ScanedDocDataGridViewImageColumn.DataPropertyName = "scanedDoc"
        Me.ScanedDocDataGridViewImageColumn.HeaderText = "scanedDoc"
        Me.ScanedDocDataGridViewImageColumn.Name = "ScanedDocDataGridViewImageColumn"
        '
        'ScandocsIDDataGridViewImageColumn
        '
        Me.ScandocsIDDataGridViewImageColumn.DataPropertyName = "ScandocsID"
        Me.ScandocsIDDataGridViewImageColumn.HeaderText = "ScandocsID"
        Me.ScandocsIDDataGridViewImageColumn.Name = "ScandocsIDDataGridViewImageColumn"
        '
        'ContractIDDataGridViewTextBoxColumn
        '
        Me.ContractIDDataGridViewTextBoxColumn.DataPropertyName = "contractID"
        Me.ContractIDDataGridViewTextBoxColumn.HeaderText = "contractID"
        Me.ContractIDDataGridViewTextBoxColumn.Name = "ContractIDDataGridViewTextBoxColumn"
        '
        'ItemIDDataGridViewTextBoxColumn
        '
        Me.ItemIDDataGridViewTextBoxColumn.DataPropertyName = "itemID"
        Me.ItemIDDataGridViewTextBoxColumn.HeaderText = "itemID"
        Me.ItemIDDataGridViewTextBoxColumn.Name = "ItemIDDataGridViewTextBoxColumn"
        '
        'ServiceIDDataGridViewTextBoxColumn
        '
        Me.ServiceIDDataGridViewTextBoxColumn.DataPropertyName = "ServiceID"
        Me.ServiceIDDataGridViewTextBoxColumn.HeaderText = "ServiceID"
        Me.ServiceIDDataGridViewTextBoxColumn.Name = "ServiceIDDataGridViewTextBoxColumn"
        '
        'DebitDataGridViewTextBoxColumn
        '
        Me.DebitDataGridViewTextBoxColumn.DataPropertyName = "debit"
        Me.DebitDataGridViewTextBoxColumn.HeaderText = "debit"
        Me.DebitDataGridViewTextBoxColumn.Name = "DebitDataGridViewTextBoxColumn"
        '
        'CreditDataGridViewTextBoxColumn
        '
        Me.CreditDataGridViewTextBoxColumn.DataPropertyName = "credit"
        Me.CreditDataGridViewTextBoxColumn.HeaderText = "credit"
        Me.CreditDataGridViewTextBoxColumn.Name = "CreditDataGridViewTextBoxColumn"
        '
        'StoreIDDataGridViewTextBoxColumn
        '
        Me.StoreIDDataGridViewTextBoxColumn.DataPropertyName = "StoreID"
        Me.StoreIDDataGridViewTextBoxColumn.HeaderText = "StoreID"
        Me.StoreIDDataGridViewTextBoxColumn.Name = "StoreIDDataGridViewTextBoxColumn"
        '
        'ClientIDDataGridViewTextBoxColumn
        '
        Me.ClientIDDataGridViewTextBoxColumn.DataPropertyName = "ClientID"
        Me.ClientIDDataGridViewTextBoxColumn.HeaderText = "ClientID"
        Me.ClientIDDataGridViewTextBoxColumn.Name = "ClientIDDataGridViewTextBoxColumn"
        '
        'CurrencyIDDataGridViewTextBoxColumn
        '
        Me.CurrencyIDDataGridViewTextBoxColumn.DataPropertyName = "CurrencyID"
        Me.CurrencyIDDataGridViewTextBoxColumn.HeaderText = "CurrencyID"
        Me.CurrencyIDDataGridViewTextBoxColumn.Name = "CurrencyIDDataGridViewTextBoxColumn"
        '
        'CurrencyRateDataGridViewTextBoxColumn
        '
        Me.CurrencyRateDataGridViewTextBoxColumn.DataPropertyName = "CurrencyRate"
        Me.CurrencyRateDataGridViewTextBoxColumn.HeaderText = "CurrencyRate"
        Me.CurrencyRateDataGridViewTextBoxColumn.Name = "CurrencyRateDataGridViewTextBoxColumn"
        '
        'CurrencyNameDataGridViewTextBoxColumn
        '
        Me.CurrencyNameDataGridViewTextBoxColumn.DataPropertyName = "CurrencyName"
        Me.CurrencyNameDataGridViewTextBoxColumn.HeaderText = "CurrencyName"
        Me.CurrencyNameDataGridViewTextBoxColumn.Name = "CurrencyNameDataGridViewTextBoxColumn"
        '
        'ReverseAccountIDDataGridViewTextBoxColumn
        '
        Me.ReverseAccountIDDataGridViewTextBoxColumn.DataPropertyName = "ReverseAccountID"
        Me.ReverseAccountIDDataGridViewTextBoxColumn.HeaderText = "ReverseAccountID"
        Me.ReverseAccountIDDataGridViewTextBoxColumn.Name = "ReverseAccountIDDataGridViewTextBoxColumn"
        '
        'ReverseAccountNameDataGridViewTextBoxColumn
        '
        Me.ReverseAccountNameDataGridViewTextBoxColumn.DataPropertyName = "ReverseAccountName"
        Me.ReverseAccountNameDataGridViewTextBoxColumn.HeaderText = "ReverseAccountName"
        Me.ReverseAccountNameDataGridViewTextBoxColumn.Name = "ReverseAccountNameDataGridViewTextBoxColumn"
        '
        'ChargeAccountIDDataGridViewTextBoxColumn
        '
        Me.ChargeAccountIDDataGridViewTextBoxColumn.DataPropertyName = "ChargeAccountID"
        Me.ChargeAccountIDDataGridViewTextBoxColumn.HeaderText = "ChargeAccountID"
        Me.ChargeAccountIDDataGridViewTextBoxColumn.Name = "ChargeAccountIDDataGridViewTextBoxColumn"
        '
        'ChargeAccountNameDataGridViewTextBoxColumn
        '
        Me.ChargeAccountNameDataGridViewTextBoxColumn.DataPropertyName = "ChargeAccountName"
        Me.ChargeAccountNameDataGridViewTextBoxColumn.HeaderText = "ChargeAccountName"
        Me.ChargeAccountNameDataGridViewTextBoxColumn.Name = "ChargeAccountNameDataGridViewTextBoxColumn"
        '
        'FontDataGridViewTextBoxColumn
        '
        Me.FontDataGridViewTextBoxColumn.DataPropertyName = "font"
        Me.FontDataGridViewTextBoxColumn.HeaderText = "font"
        Me.FontDataGridViewTextBoxColumn.Name = "FontDataGridViewTextBoxColumn"
        '
        'BoldDataGridViewCheckBoxColumn
        '
        Me.BoldDataGridViewCheckBoxColumn.DataPropertyName = "Bold"
        Me.BoldDataGridViewCheckBoxColumn.HeaderText = "Bold"
        Me.BoldDataGridViewCheckBoxColumn.Name = "BoldDataGridViewCheckBoxColumn"
        '
        'FcolorDataGridViewTextBoxColumn
        '
        Me.FcolorDataGridViewTextBoxColumn.DataPropertyName = "Fcolor"
        Me.FcolorDataGridViewTextBoxColumn.HeaderText = "Fcolor"
        Me.FcolorDataGridViewTextBoxColumn.Name = "FcolorDataGridViewTextBoxColumn"
        '
        'BcolorDataGridViewTextBoxColumn
        '
        Me.BcolorDataGridViewTextBoxColumn.DataPropertyName = "Bcolor"
        Me.BcolorDataGridViewTextBoxColumn.HeaderText = "Bcolor"
        Me.BcolorDataGridViewTextBoxColumn.Name = "BcolorDataGridViewTextBoxColumn"
        '
        'UnderlinedDataGridViewCheckBoxColumn
        '
        Me.UnderlinedDataGridViewCheckBoxColumn.DataPropertyName = "underlined"
        Me.UnderlinedDataGridViewCheckBoxColumn.HeaderText = "underlined"
        Me.UnderlinedDataGridViewCheckBoxColumn.Name = "UnderlinedDataGridViewCheckBoxColumn"
        '
        'StoredlineDataGridViewCheckBoxColumn
        '
        Me.StoredlineDataGridViewCheckBoxColumn.DataPropertyName = "storedline"
        Me.StoredlineDataGridViewCheckBoxColumn.HeaderText = "storedline"
        Me.StoredlineDataGridViewCheckBoxColumn.Name = "StoredlineDataGridViewCheckBoxColumn"
        '
        'TextisLeftDataGridViewCheckBoxColumn
        '
        Me.TextisLeftDataGridViewCheckBoxColumn.DataPropertyName = "TextisLeft"
        Me.TextisLeftDataGridViewCheckBoxColumn.HeaderText = "TextisLeft"
        Me.TextisLeftDataGridViewCheckBoxColumn.Name = "TextisLeftDataGridViewCheckBoxColumn"
        '
        'TextisRightDataGridViewCheckBoxColumn
        '
        Me.TextisRightDataGridViewCheckBoxColumn.DataPropertyName = "TextisRight"
        Me.TextisRightDataGridViewCheckBoxColumn.HeaderText = "TextisRight"
        Me.TextisRightDataGridViewCheckBoxColumn.Name = "TextisRightDataGridViewCheckBoxColumn"
        '
        'TextinCenterDataGridViewCheckBoxColumn
        '
        Me.TextinCenterDataGridViewCheckBoxColumn.DataPropertyName = "TextinCenter"
        Me.TextinCenterDataGridViewCheckBoxColumn.HeaderText = "TextinCenter"
        Me.TextinCenterDataGridViewCheckBoxColumn.Name = "TextinCenterDataGridViewCheckBoxColumn"
        '
        'VoucheridDataGridViewTextBoxColumn
        '
        Me.VoucheridDataGridViewTextBoxColumn.DataPropertyName = "voucherid"
        Me.VoucheridDataGridViewTextBoxColumn.HeaderText = "voucherid"
        Me.VoucheridDataGridViewTextBoxColumn.Name = "VoucheridDataGridViewTextBoxColumn"
        '
        'Form_journal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(964, 479)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "Form_journal"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "ثبت سند حسابداری"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_journal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VoucherdtlsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_journal As talvovio.DataSet_journal
    Friend WithEvents VoucherdtlsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Voucher_dtlsTableAdapter As talvovio.DataSet_journalTableAdapters.voucher_dtlsTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SortnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccountNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScanedDocDataGridViewImageColumn As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ScandocsIDDataGridViewImageColumn As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ContractIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ServiceIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DebitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreditDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StoreIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClientIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrencyIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrencyRateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrencyNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReverseAccountIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReverseAccountNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChargeAccountIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChargeAccountNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FontDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BoldDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents FcolorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BcolorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnderlinedDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents StoredlineDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TextisLeftDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TextisRightDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TextinCenterDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents VoucheridDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
