Namespace garviTec
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Balamce_sheet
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Balamce_sheet))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataSet_acctrans = New garviTec.DataSet_acctrans()
        Me.AcctransBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AcctransTableAdapter = New garviTec.DataSet_acctransTableAdapters.acctransTableAdapter()
        Me.NUMBERDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TYPEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SHOPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INVSHOPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.STATIONDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INVOICEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INVTYPEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SortnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INTERNALDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AMOUNTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreditaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DebitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JobsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrjctcodDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CREDITDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PAIDBYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INTERNAL1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DETAILSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PERSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MARKEDDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.RECONCILEDDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DELTIMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.USERDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ADDTIMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VouchernoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FDATEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArDATEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BalanceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Flag1DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Flag2DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Flag3DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Flag4DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Flag5DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Flag6DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Flag7DataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CommentsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AcctransBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_acctrans, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcctransBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcctransBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Location = New System.Drawing.Point(26, 34)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(320, 369)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Asset"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Location = New System.Drawing.Point(386, 221)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(364, 184)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Liability"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.DataGridView2)
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Location = New System.Drawing.Point(386, 34)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(364, 154)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Capital"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(258, 128)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 2
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(650, 434)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 3
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(258, 158)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 4
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(246, 434)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.TabIndex = 4
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(17, 33)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(287, 316)
        Me.DataGridView1.TabIndex = 0
        '
        'DataGridView2
        '
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NUMBERDataGridViewTextBoxColumn, Me.TYPEDataGridViewTextBoxColumn, Me.SHOPDataGridViewTextBoxColumn, Me.INVSHOPDataGridViewTextBoxColumn, Me.STATIONDataGridViewTextBoxColumn, Me.INVOICEDataGridViewTextBoxColumn, Me.INVTYPEDataGridViewTextBoxColumn, Me.DATEDataGridViewTextBoxColumn, Me.SortnoDataGridViewTextBoxColumn, Me.INTERNALDataGridViewTextBoxColumn, Me.AMOUNTDataGridViewTextBoxColumn, Me.CreditaDataGridViewTextBoxColumn, Me.DebitDataGridViewTextBoxColumn, Me.JobsDataGridViewTextBoxColumn, Me.PrjctcodDataGridViewTextBoxColumn, Me.CREDITDataGridViewCheckBoxColumn, Me.PAIDBYDataGridViewTextBoxColumn, Me.INTERNAL1DataGridViewTextBoxColumn, Me.DETAILSDataGridViewTextBoxColumn, Me.PERSDataGridViewTextBoxColumn, Me.MARKEDDataGridViewCheckBoxColumn, Me.RECONCILEDDataGridViewCheckBoxColumn, Me.DELTIMEDataGridViewTextBoxColumn, Me.USERDataGridViewTextBoxColumn, Me.AccnameDataGridViewTextBoxColumn, Me.ADDTIMEDataGridViewTextBoxColumn, Me.VouchernoDataGridViewTextBoxColumn, Me.FDATEDataGridViewTextBoxColumn, Me.ArDATEDataGridViewTextBoxColumn, Me.BalanceDataGridViewTextBoxColumn, Me.Flag1DataGridViewCheckBoxColumn, Me.Flag2DataGridViewCheckBoxColumn, Me.Flag3DataGridViewCheckBoxColumn, Me.Flag4DataGridViewCheckBoxColumn, Me.Flag5DataGridViewCheckBoxColumn, Me.Flag6DataGridViewCheckBoxColumn, Me.Flag7DataGridViewCheckBoxColumn, Me.CommentsDataGridViewTextBoxColumn, Me.AccCodeDataGridViewTextBoxColumn})
        Me.DataGridView2.DataSource = Me.AcctransBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(20, 20)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(240, 150)
        Me.DataGridView2.TabIndex = 3
        '
        'DataSet_acctrans
        '
        Me.DataSet_acctrans.DataSetName = "DataSet_acctrans"
        Me.DataSet_acctrans.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AcctransBindingSource
        '
        Me.AcctransBindingSource.DataMember = "acctrans"
        Me.AcctransBindingSource.DataSource = Me.DataSet_acctrans
        '
        'AcctransTableAdapter
        '
        Me.AcctransTableAdapter.ClearBeforeFill = True
        '
        'NUMBERDataGridViewTextBoxColumn
        '
        Me.NUMBERDataGridViewTextBoxColumn.DataPropertyName = "NUMBER"
        Me.NUMBERDataGridViewTextBoxColumn.HeaderText = "NUMBER"
        Me.NUMBERDataGridViewTextBoxColumn.Name = "NUMBERDataGridViewTextBoxColumn"
        '
        'TYPEDataGridViewTextBoxColumn
        '
        Me.TYPEDataGridViewTextBoxColumn.DataPropertyName = "TYPE"
        Me.TYPEDataGridViewTextBoxColumn.HeaderText = "TYPE"
        Me.TYPEDataGridViewTextBoxColumn.Name = "TYPEDataGridViewTextBoxColumn"
        '
        'SHOPDataGridViewTextBoxColumn
        '
        Me.SHOPDataGridViewTextBoxColumn.DataPropertyName = "SHOP"
        Me.SHOPDataGridViewTextBoxColumn.HeaderText = "SHOP"
        Me.SHOPDataGridViewTextBoxColumn.Name = "SHOPDataGridViewTextBoxColumn"
        '
        'INVSHOPDataGridViewTextBoxColumn
        '
        Me.INVSHOPDataGridViewTextBoxColumn.DataPropertyName = "INVSHOP"
        Me.INVSHOPDataGridViewTextBoxColumn.HeaderText = "INVSHOP"
        Me.INVSHOPDataGridViewTextBoxColumn.Name = "INVSHOPDataGridViewTextBoxColumn"
        '
        'STATIONDataGridViewTextBoxColumn
        '
        Me.STATIONDataGridViewTextBoxColumn.DataPropertyName = "STATION"
        Me.STATIONDataGridViewTextBoxColumn.HeaderText = "STATION"
        Me.STATIONDataGridViewTextBoxColumn.Name = "STATIONDataGridViewTextBoxColumn"
        '
        'INVOICEDataGridViewTextBoxColumn
        '
        Me.INVOICEDataGridViewTextBoxColumn.DataPropertyName = "INVOICE"
        Me.INVOICEDataGridViewTextBoxColumn.HeaderText = "INVOICE"
        Me.INVOICEDataGridViewTextBoxColumn.Name = "INVOICEDataGridViewTextBoxColumn"
        '
        'INVTYPEDataGridViewTextBoxColumn
        '
        Me.INVTYPEDataGridViewTextBoxColumn.DataPropertyName = "INVTYPE"
        Me.INVTYPEDataGridViewTextBoxColumn.HeaderText = "INVTYPE"
        Me.INVTYPEDataGridViewTextBoxColumn.Name = "INVTYPEDataGridViewTextBoxColumn"
        '
        'DATEDataGridViewTextBoxColumn
        '
        Me.DATEDataGridViewTextBoxColumn.DataPropertyName = "DATE"
        Me.DATEDataGridViewTextBoxColumn.HeaderText = "DATE"
        Me.DATEDataGridViewTextBoxColumn.Name = "DATEDataGridViewTextBoxColumn"
        '
        'SortnoDataGridViewTextBoxColumn
        '
        Me.SortnoDataGridViewTextBoxColumn.DataPropertyName = "sortno"
        Me.SortnoDataGridViewTextBoxColumn.HeaderText = "sortno"
        Me.SortnoDataGridViewTextBoxColumn.Name = "SortnoDataGridViewTextBoxColumn"
        '
        'INTERNALDataGridViewTextBoxColumn
        '
        Me.INTERNALDataGridViewTextBoxColumn.DataPropertyName = "INTERNAL"
        Me.INTERNALDataGridViewTextBoxColumn.HeaderText = "INTERNAL"
        Me.INTERNALDataGridViewTextBoxColumn.Name = "INTERNALDataGridViewTextBoxColumn"
        '
        'AMOUNTDataGridViewTextBoxColumn
        '
        Me.AMOUNTDataGridViewTextBoxColumn.DataPropertyName = "AMOUNT"
        Me.AMOUNTDataGridViewTextBoxColumn.HeaderText = "AMOUNT"
        Me.AMOUNTDataGridViewTextBoxColumn.Name = "AMOUNTDataGridViewTextBoxColumn"
        '
        'CreditaDataGridViewTextBoxColumn
        '
        Me.CreditaDataGridViewTextBoxColumn.DataPropertyName = "credita"
        Me.CreditaDataGridViewTextBoxColumn.HeaderText = "credita"
        Me.CreditaDataGridViewTextBoxColumn.Name = "CreditaDataGridViewTextBoxColumn"
        '
        'DebitDataGridViewTextBoxColumn
        '
        Me.DebitDataGridViewTextBoxColumn.DataPropertyName = "debit"
        Me.DebitDataGridViewTextBoxColumn.HeaderText = "debit"
        Me.DebitDataGridViewTextBoxColumn.Name = "DebitDataGridViewTextBoxColumn"
        '
        'JobsDataGridViewTextBoxColumn
        '
        Me.JobsDataGridViewTextBoxColumn.DataPropertyName = "jobs"
        Me.JobsDataGridViewTextBoxColumn.HeaderText = "jobs"
        Me.JobsDataGridViewTextBoxColumn.Name = "JobsDataGridViewTextBoxColumn"
        '
        'PrjctcodDataGridViewTextBoxColumn
        '
        Me.PrjctcodDataGridViewTextBoxColumn.DataPropertyName = "prjctcod"
        Me.PrjctcodDataGridViewTextBoxColumn.HeaderText = "prjctcod"
        Me.PrjctcodDataGridViewTextBoxColumn.Name = "PrjctcodDataGridViewTextBoxColumn"
        '
        'CREDITDataGridViewCheckBoxColumn
        '
        Me.CREDITDataGridViewCheckBoxColumn.DataPropertyName = "CREDIT"
        Me.CREDITDataGridViewCheckBoxColumn.HeaderText = "CREDIT"
        Me.CREDITDataGridViewCheckBoxColumn.Name = "CREDITDataGridViewCheckBoxColumn"
        '
        'PAIDBYDataGridViewTextBoxColumn
        '
        Me.PAIDBYDataGridViewTextBoxColumn.DataPropertyName = "PAID_BY"
        Me.PAIDBYDataGridViewTextBoxColumn.HeaderText = "PAID_BY"
        Me.PAIDBYDataGridViewTextBoxColumn.Name = "PAIDBYDataGridViewTextBoxColumn"
        '
        'INTERNAL1DataGridViewTextBoxColumn
        '
        Me.INTERNAL1DataGridViewTextBoxColumn.DataPropertyName = "INTERNAL1"
        Me.INTERNAL1DataGridViewTextBoxColumn.HeaderText = "INTERNAL1"
        Me.INTERNAL1DataGridViewTextBoxColumn.Name = "INTERNAL1DataGridViewTextBoxColumn"
        '
        'DETAILSDataGridViewTextBoxColumn
        '
        Me.DETAILSDataGridViewTextBoxColumn.DataPropertyName = "DETAILS"
        Me.DETAILSDataGridViewTextBoxColumn.HeaderText = "DETAILS"
        Me.DETAILSDataGridViewTextBoxColumn.Name = "DETAILSDataGridViewTextBoxColumn"
        '
        'PERSDataGridViewTextBoxColumn
        '
        Me.PERSDataGridViewTextBoxColumn.DataPropertyName = "PERS"
        Me.PERSDataGridViewTextBoxColumn.HeaderText = "PERS"
        Me.PERSDataGridViewTextBoxColumn.Name = "PERSDataGridViewTextBoxColumn"
        '
        'MARKEDDataGridViewCheckBoxColumn
        '
        Me.MARKEDDataGridViewCheckBoxColumn.DataPropertyName = "MARKED"
        Me.MARKEDDataGridViewCheckBoxColumn.HeaderText = "MARKED"
        Me.MARKEDDataGridViewCheckBoxColumn.Name = "MARKEDDataGridViewCheckBoxColumn"
        '
        'RECONCILEDDataGridViewCheckBoxColumn
        '
        Me.RECONCILEDDataGridViewCheckBoxColumn.DataPropertyName = "RECONCILED"
        Me.RECONCILEDDataGridViewCheckBoxColumn.HeaderText = "RECONCILED"
        Me.RECONCILEDDataGridViewCheckBoxColumn.Name = "RECONCILEDDataGridViewCheckBoxColumn"
        '
        'DELTIMEDataGridViewTextBoxColumn
        '
        Me.DELTIMEDataGridViewTextBoxColumn.DataPropertyName = "DEL_TIME"
        Me.DELTIMEDataGridViewTextBoxColumn.HeaderText = "DEL_TIME"
        Me.DELTIMEDataGridViewTextBoxColumn.Name = "DELTIMEDataGridViewTextBoxColumn"
        '
        'USERDataGridViewTextBoxColumn
        '
        Me.USERDataGridViewTextBoxColumn.DataPropertyName = "USER_"
        Me.USERDataGridViewTextBoxColumn.HeaderText = "USER_"
        Me.USERDataGridViewTextBoxColumn.Name = "USERDataGridViewTextBoxColumn"
        '
        'AccnameDataGridViewTextBoxColumn
        '
        Me.AccnameDataGridViewTextBoxColumn.DataPropertyName = "accname"
        Me.AccnameDataGridViewTextBoxColumn.HeaderText = "accname"
        Me.AccnameDataGridViewTextBoxColumn.Name = "AccnameDataGridViewTextBoxColumn"
        '
        'ADDTIMEDataGridViewTextBoxColumn
        '
        Me.ADDTIMEDataGridViewTextBoxColumn.DataPropertyName = "ADD_TIME"
        Me.ADDTIMEDataGridViewTextBoxColumn.HeaderText = "ADD_TIME"
        Me.ADDTIMEDataGridViewTextBoxColumn.Name = "ADDTIMEDataGridViewTextBoxColumn"
        '
        'VouchernoDataGridViewTextBoxColumn
        '
        Me.VouchernoDataGridViewTextBoxColumn.DataPropertyName = "voucherno"
        Me.VouchernoDataGridViewTextBoxColumn.HeaderText = "voucherno"
        Me.VouchernoDataGridViewTextBoxColumn.Name = "VouchernoDataGridViewTextBoxColumn"
        '
        'FDATEDataGridViewTextBoxColumn
        '
        Me.FDATEDataGridViewTextBoxColumn.DataPropertyName = "fDATE"
        Me.FDATEDataGridViewTextBoxColumn.HeaderText = "fDATE"
        Me.FDATEDataGridViewTextBoxColumn.Name = "FDATEDataGridViewTextBoxColumn"
        '
        'ArDATEDataGridViewTextBoxColumn
        '
        Me.ArDATEDataGridViewTextBoxColumn.DataPropertyName = "arDATE"
        Me.ArDATEDataGridViewTextBoxColumn.HeaderText = "arDATE"
        Me.ArDATEDataGridViewTextBoxColumn.Name = "ArDATEDataGridViewTextBoxColumn"
        '
        'BalanceDataGridViewTextBoxColumn
        '
        Me.BalanceDataGridViewTextBoxColumn.DataPropertyName = "balance"
        Me.BalanceDataGridViewTextBoxColumn.HeaderText = "balance"
        Me.BalanceDataGridViewTextBoxColumn.Name = "BalanceDataGridViewTextBoxColumn"
        '
        'Flag1DataGridViewCheckBoxColumn
        '
        Me.Flag1DataGridViewCheckBoxColumn.DataPropertyName = "flag1"
        Me.Flag1DataGridViewCheckBoxColumn.HeaderText = "flag1"
        Me.Flag1DataGridViewCheckBoxColumn.Name = "Flag1DataGridViewCheckBoxColumn"
        '
        'Flag2DataGridViewCheckBoxColumn
        '
        Me.Flag2DataGridViewCheckBoxColumn.DataPropertyName = "flag2"
        Me.Flag2DataGridViewCheckBoxColumn.HeaderText = "flag2"
        Me.Flag2DataGridViewCheckBoxColumn.Name = "Flag2DataGridViewCheckBoxColumn"
        '
        'Flag3DataGridViewCheckBoxColumn
        '
        Me.Flag3DataGridViewCheckBoxColumn.DataPropertyName = "flag3"
        Me.Flag3DataGridViewCheckBoxColumn.HeaderText = "flag3"
        Me.Flag3DataGridViewCheckBoxColumn.Name = "Flag3DataGridViewCheckBoxColumn"
        '
        'Flag4DataGridViewCheckBoxColumn
        '
        Me.Flag4DataGridViewCheckBoxColumn.DataPropertyName = "flag4"
        Me.Flag4DataGridViewCheckBoxColumn.HeaderText = "flag4"
        Me.Flag4DataGridViewCheckBoxColumn.Name = "Flag4DataGridViewCheckBoxColumn"
        '
        'Flag5DataGridViewCheckBoxColumn
        '
        Me.Flag5DataGridViewCheckBoxColumn.DataPropertyName = "flag5"
        Me.Flag5DataGridViewCheckBoxColumn.HeaderText = "flag5"
        Me.Flag5DataGridViewCheckBoxColumn.Name = "Flag5DataGridViewCheckBoxColumn"
        '
        'Flag6DataGridViewCheckBoxColumn
        '
        Me.Flag6DataGridViewCheckBoxColumn.DataPropertyName = "flag6"
        Me.Flag6DataGridViewCheckBoxColumn.HeaderText = "flag6"
        Me.Flag6DataGridViewCheckBoxColumn.Name = "Flag6DataGridViewCheckBoxColumn"
        '
        'Flag7DataGridViewCheckBoxColumn
        '
        Me.Flag7DataGridViewCheckBoxColumn.DataPropertyName = "flag7"
        Me.Flag7DataGridViewCheckBoxColumn.HeaderText = "flag7"
        Me.Flag7DataGridViewCheckBoxColumn.Name = "Flag7DataGridViewCheckBoxColumn"
        '
        'CommentsDataGridViewTextBoxColumn
        '
        Me.CommentsDataGridViewTextBoxColumn.DataPropertyName = "comments"
        Me.CommentsDataGridViewTextBoxColumn.HeaderText = "comments"
        Me.CommentsDataGridViewTextBoxColumn.Name = "CommentsDataGridViewTextBoxColumn"
        '
        'AccCodeDataGridViewTextBoxColumn
        '
        Me.AccCodeDataGridViewTextBoxColumn.DataPropertyName = "accCode"
        Me.AccCodeDataGridViewTextBoxColumn.HeaderText = "accCode"
        Me.AccCodeDataGridViewTextBoxColumn.Name = "AccCodeDataGridViewTextBoxColumn"
        '
        'AcctransBindingSource1
        '
        Me.AcctransBindingSource1.DataMember = "acctrans"
        Me.AcctransBindingSource1.DataSource = Me.DataSet_acctrans
        '
        'Balamce_sheet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(828, 482)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Balamce_sheet"
        Me.Text = "Balamce Sheet"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_acctrans, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcctransBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcctransBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_acctrans As garviTec.DataSet_acctrans
    Friend WithEvents AcctransBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcctransTableAdapter As garviTec.DataSet_acctransTableAdapters.acctransTableAdapter
    Friend WithEvents NUMBERDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TYPEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SHOPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INVSHOPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STATIONDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INVOICEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INVTYPEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SortnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INTERNALDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AMOUNTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreditaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DebitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JobsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrjctcodDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CREDITDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PAIDBYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INTERNAL1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DETAILSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PERSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MARKEDDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents RECONCILEDDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DELTIMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents USERDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ADDTIMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VouchernoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FDATEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ArDATEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BalanceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Flag1DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Flag2DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Flag3DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Flag4DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Flag5DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Flag6DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Flag7DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CommentsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AcctransBindingSource1 As System.Windows.Forms.BindingSource
End Class
End Namespace
