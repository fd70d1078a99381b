Namespace garviTec
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class customers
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label_selectedInternal = New System.Windows.Forms.Label()
        Me.Label_SelectedCustomerName = New System.Windows.Forms.Label()
        Me.Data_tablesDataSet_accounts = New garviTec.Data_tablesDataSet_accounts()
        Me.AccountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountsTableAdapter = New garviTec.Data_tablesDataSet_accountsTableAdapters.accountsTableAdapter()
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
        CType(Me.Data_tablesDataSet_accounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label_selectedInternal
        '
        Me.Label_selectedInternal.AutoSize = True
        Me.Label_selectedInternal.Location = New System.Drawing.Point(55, 265)
        Me.Label_selectedInternal.Name = "Label_selectedInternal"
        Me.Label_selectedInternal.Size = New System.Drawing.Size(38, 13)
        Me.Label_selectedInternal.TabIndex = 1
        Me.Label_selectedInternal.Text = "Label1"
        '
        'Label_SelectedCustomerName
        '
        Me.Label_SelectedCustomerName.AutoSize = True
        Me.Label_SelectedCustomerName.Location = New System.Drawing.Point(55, 300)
        Me.Label_SelectedCustomerName.Name = "Label_SelectedCustomerName"
        Me.Label_SelectedCustomerName.Size = New System.Drawing.Size(38, 13)
        Me.Label_SelectedCustomerName.TabIndex = 2
        Me.Label_SelectedCustomerName.Text = "Label1"
        '
        'Data_tablesDataSet_accounts
        '
        Me.Data_tablesDataSet_accounts.DataSetName = "Data_tablesDataSet_accounts"
        Me.Data_tablesDataSet_accounts.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AccountsBindingSource
        '
        Me.AccountsBindingSource.DataMember = "accounts"
        Me.AccountsBindingSource.DataSource = Me.Data_tablesDataSet_accounts
        '
        'AccountsTableAdapter
        '
        Me.AccountsTableAdapter.ClearBeforeFill = True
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
        Me.DataGridView_main.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView_main.Name = "DataGridView_main"
        Me.DataGridView_main.RowHeadersVisible = False
        Me.DataGridView_main.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView_main.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView_main.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_main.ShowCellErrors = False
        Me.DataGridView_main.ShowCellToolTips = False
        Me.DataGridView_main.ShowEditingIcon = False
        Me.DataGridView_main.ShowRowErrors = False
        Me.DataGridView_main.Size = New System.Drawing.Size(403, 461)
        Me.DataGridView_main.TabIndex = 35
        '
        'DataGridViewButtonColumn1
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Blue
        Me.DataGridViewButtonColumn1.DefaultCellStyle = DataGridViewCellStyle1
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
        Me.Column_accCode.Width = 50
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
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewButtonColumn2.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewButtonColumn2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewButtonColumn2.HeaderText = "Delete"
        Me.DataGridViewButtonColumn2.Name = "DataGridViewButtonColumn2"
        Me.DataGridViewButtonColumn2.Text = "Delete"
        Me.DataGridViewButtonColumn2.UseColumnTextForButtonValue = True
        Me.DataGridViewButtonColumn2.Visible = False
        Me.DataGridViewButtonColumn2.Width = 75
        '
        'customers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(426, 485)
        Me.Controls.Add(Me.DataGridView_main)
        Me.Controls.Add(Me.Label_SelectedCustomerName)
        Me.Controls.Add(Me.Label_selectedInternal)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "customers"
        Me.Text = "customers"
        CType(Me.Data_tablesDataSet_accounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_selectedInternal As System.Windows.Forms.Label
    Friend WithEvents Label_SelectedCustomerName As System.Windows.Forms.Label
    Friend WithEvents Data_tablesDataSet_accounts As garviTec.Data_tablesDataSet_accounts
    Friend WithEvents AccountsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountsTableAdapter As garviTec.Data_tablesDataSet_accountsTableAdapters.accountsTableAdapter
    Friend WithEvents DataGridView_main As System.Windows.Forms.DataGridView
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
End Class
End Namespace
