Namespace garviTec
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GJ_lists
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GJ_lists))
        Me.Column_edit = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.NUMBERDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column_edit2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.NUMBERDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DATEDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.voucherno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.comments = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_delete = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.AcctransBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_acctrans = New garviTec.DataSet_acctrans()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label_refno_print = New System.Windows.Forms.Label()
        Me.Label_vno = New System.Windows.Forms.Label()
        Me.TextBox_total_debit = New System.Windows.Forms.TextBox()
        Me.TextBox_credit_total = New System.Windows.Forms.TextBox()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.SortnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INTERNALDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DETAILSDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DebitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreditaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AcctransBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Report_DataSet_oneGJ = New garviTec.Report_DataSet_oneGJ()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label_refno = New System.Windows.Forms.Label()
        Me.Label_date = New System.Windows.Forms.Label()
        Me.Label_voucherno = New System.Windows.Forms.Label()
        Me.AcctransTableAdapter1 = New garviTec.Report_DataSet_oneGJTableAdapters.acctransTableAdapter()
        Me.GroupBox_norecord = New System.Windows.Forms.GroupBox()
        Me.Button_close_norecord = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AcctransTableAdapter = New garviTec.DataSet_acctransTableAdapters.acctransTableAdapter()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcctransBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_acctrans, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcctransBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Report_DataSet_oneGJ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_norecord.SuspendLayout()
        Me.SuspendLayout()
        '
        'Column_edit
        '
        Me.Column_edit.HeaderText = "Edit"
        Me.Column_edit.Name = "Column_edit"
        '
        'NUMBERDataGridViewTextBoxColumn
        '
        Me.NUMBERDataGridViewTextBoxColumn.DataPropertyName = "NUMBER"
        Me.NUMBERDataGridViewTextBoxColumn.HeaderText = "NUMBER"
        Me.NUMBERDataGridViewTextBoxColumn.Name = "NUMBERDataGridViewTextBoxColumn"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_edit2, Me.NUMBERDataGridViewTextBoxColumn2, Me.DATEDataGridViewTextBoxColumn1, Me.voucherno, Me.comments, Me.Column_delete})
        Me.DataGridView1.DataSource = Me.AcctransBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(405, 433)
        Me.DataGridView1.TabIndex = 0
        '
        'Column_edit2
        '
        Me.Column_edit2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Column_edit2.HeaderText = "Edit"
        Me.Column_edit2.Name = "Column_edit2"
        Me.Column_edit2.Text = "Edit"
        Me.Column_edit2.Width = 50
        '
        'NUMBERDataGridViewTextBoxColumn2
        '
        Me.NUMBERDataGridViewTextBoxColumn2.DataPropertyName = "NUMBER"
        Me.NUMBERDataGridViewTextBoxColumn2.HeaderText = "NUMBER"
        Me.NUMBERDataGridViewTextBoxColumn2.Name = "NUMBERDataGridViewTextBoxColumn2"
        '
        'DATEDataGridViewTextBoxColumn1
        '
        Me.DATEDataGridViewTextBoxColumn1.DataPropertyName = "DATE"
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Teal
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.DATEDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DATEDataGridViewTextBoxColumn1.HeaderText = "DATE"
        Me.DATEDataGridViewTextBoxColumn1.Name = "DATEDataGridViewTextBoxColumn1"
        Me.DATEDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'voucherno
        '
        Me.voucherno.DataPropertyName = "voucherno"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.voucherno.DefaultCellStyle = DataGridViewCellStyle2
        Me.voucherno.HeaderText = "Ref #"
        Me.voucherno.Name = "voucherno"
        Me.voucherno.ReadOnly = True
        '
        'comments
        '
        Me.comments.DataPropertyName = "comments"
        Me.comments.HeaderText = "comments"
        Me.comments.Name = "comments"
        Me.comments.Visible = False
        '
        'Column_delete
        '
        Me.Column_delete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Column_delete.HeaderText = "Delete"
        Me.Column_delete.Name = "Column_delete"
        Me.Column_delete.Text = "Delete"
        Me.Column_delete.Width = 50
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
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label_refno_print)
        Me.GroupBox1.Controls.Add(Me.Label_vno)
        Me.GroupBox1.Controls.Add(Me.TextBox_total_debit)
        Me.GroupBox1.Controls.Add(Me.TextBox_credit_total)
        Me.GroupBox1.Controls.Add(Me.DataGridView2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label_refno)
        Me.GroupBox1.Controls.Add(Me.Label_date)
        Me.GroupBox1.Location = New System.Drawing.Point(433, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(572, 433)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Voucher contents"
        '
        'Label_refno_print
        '
        Me.Label_refno_print.AutoSize = True
        Me.Label_refno_print.Location = New System.Drawing.Point(266, 140)
        Me.Label_refno_print.Name = "Label_refno_print"
        Me.Label_refno_print.Size = New System.Drawing.Size(40, 13)
        Me.Label_refno_print.TabIndex = 11
        Me.Label_refno_print.Text = "Ref No"
        Me.Label_refno_print.Visible = False
        '
        'Label_vno
        '
        Me.Label_vno.AutoSize = True
        Me.Label_vno.Location = New System.Drawing.Point(26, 42)
        Me.Label_vno.Name = "Label_vno"
        Me.Label_vno.Size = New System.Drawing.Size(89, 13)
        Me.Label_vno.TabIndex = 10
        Me.Label_vno.Text = "Label voucher no"
        '
        'TextBox_total_debit
        '
        Me.TextBox_total_debit.Location = New System.Drawing.Point(425, 394)
        Me.TextBox_total_debit.Name = "TextBox_total_debit"
        Me.TextBox_total_debit.Size = New System.Drawing.Size(70, 20)
        Me.TextBox_total_debit.TabIndex = 9
        Me.TextBox_total_debit.Text = "0"
        '
        'TextBox_credit_total
        '
        Me.TextBox_credit_total.Location = New System.Drawing.Point(497, 394)
        Me.TextBox_credit_total.Name = "TextBox_credit_total"
        Me.TextBox_credit_total.Size = New System.Drawing.Size(70, 20)
        Me.TextBox_credit_total.TabIndex = 8
        Me.TextBox_credit_total.Text = "0"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeColumns = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SortnoDataGridViewTextBoxColumn, Me.INTERNALDataGridViewTextBoxColumn, Me.AccnameDataGridViewTextBoxColumn, Me.DETAILSDataGridViewTextBoxColumn, Me.DebitDataGridViewTextBoxColumn, Me.CreditaDataGridViewTextBoxColumn})
        Me.DataGridView2.DataSource = Me.AcctransBindingSource1
        Me.DataGridView2.GridColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.DataGridView2.Location = New System.Drawing.Point(29, 160)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 8.0!)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView2.Size = New System.Drawing.Size(539, 232)
        Me.DataGridView2.TabIndex = 7
        '
        'SortnoDataGridViewTextBoxColumn
        '
        Me.SortnoDataGridViewTextBoxColumn.DataPropertyName = "sortno"
        Me.SortnoDataGridViewTextBoxColumn.HeaderText = "S/N"
        Me.SortnoDataGridViewTextBoxColumn.Name = "SortnoDataGridViewTextBoxColumn"
        Me.SortnoDataGridViewTextBoxColumn.Width = 50
        '
        'INTERNALDataGridViewTextBoxColumn
        '
        Me.INTERNALDataGridViewTextBoxColumn.DataPropertyName = "INTERNAL"
        Me.INTERNALDataGridViewTextBoxColumn.HeaderText = "Account"
        Me.INTERNALDataGridViewTextBoxColumn.Name = "INTERNALDataGridViewTextBoxColumn"
        Me.INTERNALDataGridViewTextBoxColumn.Width = 70
        '
        'AccnameDataGridViewTextBoxColumn
        '
        Me.AccnameDataGridViewTextBoxColumn.DataPropertyName = "accname"
        Me.AccnameDataGridViewTextBoxColumn.HeaderText = "Name"
        Me.AccnameDataGridViewTextBoxColumn.Name = "AccnameDataGridViewTextBoxColumn"
        '
        'DETAILSDataGridViewTextBoxColumn
        '
        Me.DETAILSDataGridViewTextBoxColumn.DataPropertyName = "DETAILS"
        Me.DETAILSDataGridViewTextBoxColumn.HeaderText = "DETAILS"
        Me.DETAILSDataGridViewTextBoxColumn.Name = "DETAILSDataGridViewTextBoxColumn"
        Me.DETAILSDataGridViewTextBoxColumn.Width = 175
        '
        'DebitDataGridViewTextBoxColumn
        '
        Me.DebitDataGridViewTextBoxColumn.DataPropertyName = "debit"
        DataGridViewCellStyle3.Format = "N2"
        Me.DebitDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.DebitDataGridViewTextBoxColumn.HeaderText = "Debit"
        Me.DebitDataGridViewTextBoxColumn.Name = "DebitDataGridViewTextBoxColumn"
        Me.DebitDataGridViewTextBoxColumn.ToolTipText = "Debit amount"
        Me.DebitDataGridViewTextBoxColumn.Width = 70
        '
        'CreditaDataGridViewTextBoxColumn
        '
        Me.CreditaDataGridViewTextBoxColumn.DataPropertyName = "credita"
        Me.CreditaDataGridViewTextBoxColumn.HeaderText = "Credit"
        Me.CreditaDataGridViewTextBoxColumn.Name = "CreditaDataGridViewTextBoxColumn"
        Me.CreditaDataGridViewTextBoxColumn.Width = 70
        '
        'AcctransBindingSource1
        '
        Me.AcctransBindingSource1.DataMember = "acctrans"
        Me.AcctransBindingSource1.DataSource = Me.Report_DataSet_oneGJ
        '
        'Report_DataSet_oneGJ
        '
        Me.Report_DataSet_oneGJ.DataSetName = "Report_DataSet_oneGJ"
        Me.Report_DataSet_oneGJ.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(483, 19)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(83, 24)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Print"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label_refno
        '
        Me.Label_refno.AutoSize = True
        Me.Label_refno.Location = New System.Drawing.Point(26, 77)
        Me.Label_refno.Name = "Label_refno"
        Me.Label_refno.Size = New System.Drawing.Size(40, 13)
        Me.Label_refno.TabIndex = 4
        Me.Label_refno.Text = "Ref No"
        '
        'Label_date
        '
        Me.Label_date.AutoSize = True
        Me.Label_date.Location = New System.Drawing.Point(26, 116)
        Me.Label_date.Name = "Label_date"
        Me.Label_date.Size = New System.Drawing.Size(30, 13)
        Me.Label_date.TabIndex = 3
        Me.Label_date.Text = "Date"
        '
        'Label_voucherno
        '
        Me.Label_voucherno.AutoSize = True
        Me.Label_voucherno.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AcctransBindingSource, "NUMBER", True))
        Me.Label_voucherno.Location = New System.Drawing.Point(92, 406)
        Me.Label_voucherno.Name = "Label_voucherno"
        Me.Label_voucherno.Size = New System.Drawing.Size(89, 13)
        Me.Label_voucherno.TabIndex = 0
        Me.Label_voucherno.Text = "Label voucher no"
        '
        'AcctransTableAdapter1
        '
        Me.AcctransTableAdapter1.ClearBeforeFill = True
        '
        'GroupBox_norecord
        '
        Me.GroupBox_norecord.Controls.Add(Me.Button_close_norecord)
        Me.GroupBox_norecord.Controls.Add(Me.Label1)
        Me.GroupBox_norecord.Location = New System.Drawing.Point(161, 172)
        Me.GroupBox_norecord.Name = "GroupBox_norecord"
        Me.GroupBox_norecord.Size = New System.Drawing.Size(610, 129)
        Me.GroupBox_norecord.TabIndex = 11
        Me.GroupBox_norecord.TabStop = False
        Me.GroupBox_norecord.Visible = False
        '
        'Button_close_norecord
        '
        Me.Button_close_norecord.Location = New System.Drawing.Point(271, 90)
        Me.Button_close_norecord.Name = "Button_close_norecord"
        Me.Button_close_norecord.Size = New System.Drawing.Size(75, 23)
        Me.Button_close_norecord.TabIndex = 1
        Me.Button_close_norecord.Text = "Close form"
        Me.Button_close_norecord.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(78, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(445, 31)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "No voucher found in journal entry"
        '
        'AcctransTableAdapter
        '
        Me.AcctransTableAdapter.ClearBeforeFill = True
        '
        'GJ_lists
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1021, 457)
        Me.Controls.Add(Me.GroupBox_norecord)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label_voucherno)
        Me.Controls.Add(Me.DataGridView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GJ_lists"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Journals list"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcctransBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_acctrans, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcctransBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Report_DataSet_oneGJ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_norecord.ResumeLayout(False)
        Me.GroupBox_norecord.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataSet_acctrans As garviTec.DataSet_acctrans
    Friend WithEvents AcctransBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcctransTableAdapter As garviTec.DataSet_acctransTableAdapters.acctransTableAdapter
    Friend WithEvents Column_edit As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents NUMBERDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_refno As System.Windows.Forms.Label
    Friend WithEvents Label_date As System.Windows.Forms.Label
    Friend WithEvents Label_voucherno As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Report_DataSet_oneGJ As garviTec.Report_DataSet_oneGJ
    Friend WithEvents AcctransBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents AcctransTableAdapter1 As garviTec.Report_DataSet_oneGJTableAdapters.acctransTableAdapter
    Friend WithEvents TextBox_total_debit As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_credit_total As System.Windows.Forms.TextBox
    Friend WithEvents Label_vno As System.Windows.Forms.Label
    Friend WithEvents GroupBox_norecord As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button_close_norecord As System.Windows.Forms.Button
    Friend WithEvents SortnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INTERNALDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DETAILSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DebitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreditaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_edit2 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents NUMBERDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATEDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents voucherno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents comments As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_delete As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Label_refno_print As System.Windows.Forms.Label
End Class
End Namespace
