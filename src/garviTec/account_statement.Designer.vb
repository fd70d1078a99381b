Namespace garviTec
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class account_statement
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(account_statement))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column_En_DATE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_fa_DATE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_gjno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_INTERNAL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.column_Accname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.column_DETAILS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.column_Debit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.column_Credit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_balance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AcctransBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_account_statement = New garviTec.DataSet_account_statement()
        Me.AcctransTableAdapter = New garviTec.DataSet_account_statementTableAdapters.acctransTableAdapter()
        Me.Text_N_accountcode = New System.Windows.Forms.TextBox()
        Me.Text_N_accountname = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_balance = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button_print = New System.Windows.Forms.Button()
        Me.Label_daterange = New System.Windows.Forms.Label()
        Me.Button_select = New System.Windows.Forms.Button()
        Me.Label_dtow = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcctransBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_account_statement, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.FlowLayoutPanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCellsExceptHeaders
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_En_DATE, Me.Column_fa_DATE, Me.Column_gjno, Me.Column_INTERNAL, Me.column_Accname, Me.column_DETAILS, Me.column_Debit, Me.column_Credit, Me.Column_balance})
        Me.DataGridView1.DataSource = Me.AcctransBindingSource
        Me.DataGridView1.GridColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1.Location = New System.Drawing.Point(7, 76)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(0)
        Me.DataGridView1.MaximumSize = New System.Drawing.Size(1000, 900)
        Me.DataGridView1.MinimumSize = New System.Drawing.Size(800, 100)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.DividerHeight = 2
        Me.DataGridView1.RowTemplate.Height = 25
        Me.DataGridView1.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.ShowCellErrors = False
        Me.DataGridView1.ShowCellToolTips = False
        Me.DataGridView1.ShowEditingIcon = False
        Me.DataGridView1.ShowRowErrors = False
        Me.DataGridView1.Size = New System.Drawing.Size(800, 293)
        Me.DataGridView1.TabIndex = 1
        '
        'Column_En_DATE
        '
        Me.Column_En_DATE.DataPropertyName = "DATE"
        Me.Column_En_DATE.HeaderText = "DATE"
        Me.Column_En_DATE.Name = "Column_En_DATE"
        Me.Column_En_DATE.ReadOnly = True
        '
        'Column_fa_DATE
        '
        Me.Column_fa_DATE.DataPropertyName = "fDATE"
        Me.Column_fa_DATE.HeaderText = "تاریخ"
        Me.Column_fa_DATE.Name = "Column_fa_DATE"
        Me.Column_fa_DATE.ReadOnly = True
        Me.Column_fa_DATE.Visible = False
        '
        'Column_gjno
        '
        Me.Column_gjno.DataPropertyName = "NUMBER"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column_gjno.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column_gjno.FillWeight = 5.207252!
        Me.Column_gjno.HeaderText = "G/J No"
        Me.Column_gjno.Name = "Column_gjno"
        Me.Column_gjno.ReadOnly = True
        Me.Column_gjno.Width = 75
        '
        'Column_INTERNAL
        '
        Me.Column_INTERNAL.DataPropertyName = "INTERNAL"
        Me.Column_INTERNAL.FillWeight = 2.187046!
        Me.Column_INTERNAL.HeaderText = "Account No"
        Me.Column_INTERNAL.Name = "Column_INTERNAL"
        Me.Column_INTERNAL.ReadOnly = True
        Me.Column_INTERNAL.Width = 75
        '
        'column_Accname
        '
        Me.column_Accname.DataPropertyName = "accname"
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Linen
        Me.column_Accname.DefaultCellStyle = DataGridViewCellStyle5
        Me.column_Accname.FillWeight = 18.89642!
        Me.column_Accname.HeaderText = "Account Name"
        Me.column_Accname.Name = "column_Accname"
        Me.column_Accname.ReadOnly = True
        Me.column_Accname.Width = 125
        '
        'column_DETAILS
        '
        Me.column_DETAILS.DataPropertyName = "DETAILS"
        Me.column_DETAILS.FillWeight = 162.18!
        Me.column_DETAILS.HeaderText = "DETAILS"
        Me.column_DETAILS.Name = "column_DETAILS"
        Me.column_DETAILS.ReadOnly = True
        Me.column_DETAILS.Width = 200
        '
        'column_Debit
        '
        Me.column_Debit.DataPropertyName = "debit"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = "0"
        Me.column_Debit.DefaultCellStyle = DataGridViewCellStyle1
        Me.column_Debit.FillWeight = 2.187046!
        Me.column_Debit.HeaderText = "Debit"
        Me.column_Debit.Name = "column_Debit"
        Me.column_Debit.ReadOnly = True
        Me.column_Debit.Width = 75
        '
        'column_Credit
        '
        Me.column_Credit.DataPropertyName = "credita"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = "0"
        Me.column_Credit.DefaultCellStyle = DataGridViewCellStyle2
        Me.column_Credit.FillWeight = 201.0638!
        Me.column_Credit.HeaderText = "Credit"
        Me.column_Credit.Name = "column_Credit"
        Me.column_Credit.ReadOnly = True
        Me.column_Credit.Width = 75
        '
        'Column_balance
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = "0"
        Me.Column_balance.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column_balance.FillWeight = 406.0914!
        Me.Column_balance.HeaderText = "Balance"
        Me.Column_balance.Name = "Column_balance"
        Me.Column_balance.ReadOnly = True
        '
        'AcctransBindingSource
        '
        Me.AcctransBindingSource.DataMember = "acctrans"
        Me.AcctransBindingSource.DataSource = Me.DataSet_account_statement
        '
        'DataSet_account_statement
        '
        Me.DataSet_account_statement.DataSetName = "DataSet_account_statement"
        Me.DataSet_account_statement.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AcctransTableAdapter
        '
        Me.AcctransTableAdapter.ClearBeforeFill = True
        '
        'Text_N_accountcode
        '
        Me.Text_N_accountcode.Location = New System.Drawing.Point(75, 3)
        Me.Text_N_accountcode.Name = "Text_N_accountcode"
        Me.Text_N_accountcode.Size = New System.Drawing.Size(100, 20)
        Me.Text_N_accountcode.TabIndex = 2
        Me.Text_N_accountcode.Text = "0"
        '
        'Text_N_accountname
        '
        Me.Text_N_accountname.Location = New System.Drawing.Point(89, 3)
        Me.Text_N_accountname.Name = "Text_N_accountname"
        Me.Text_N_accountname.ReadOnly = True
        Me.Text_N_accountname.Size = New System.Drawing.Size(336, 20)
        Me.Text_N_accountname.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 6)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 6, 3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Account No:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 6)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 6, 3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Account Name:"
        '
        'TextBox_balance
        '
        Me.TextBox_balance.Location = New System.Drawing.Point(700, 0)
        Me.TextBox_balance.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_balance.Name = "TextBox_balance"
        Me.TextBox_balance.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_balance.TabIndex = 7
        Me.TextBox_balance.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(649, 6)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3, 6, 3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Balance:"
        '
        'Button_print
        '
        Me.Button_print.Location = New System.Drawing.Point(232, 3)
        Me.Button_print.Name = "Button_print"
        Me.Button_print.Size = New System.Drawing.Size(75, 23)
        Me.Button_print.TabIndex = 9
        Me.Button_print.Text = "Print"
        Me.Button_print.UseVisualStyleBackColor = True
        '
        'Label_daterange
        '
        Me.Label_daterange.AutoEllipsis = True
        Me.Label_daterange.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label_daterange.ForeColor = System.Drawing.Color.Green
        Me.Label_daterange.Location = New System.Drawing.Point(531, 0)
        Me.Label_daterange.Name = "Label_daterange"
        Me.Label_daterange.Size = New System.Drawing.Size(112, 43)
        Me.Label_daterange.TabIndex = 10
        Me.Label_daterange.Text = " "
        '
        'Button_select
        '
        Me.Button_select.Location = New System.Drawing.Point(181, 3)
        Me.Button_select.Name = "Button_select"
        Me.Button_select.Size = New System.Drawing.Size(45, 23)
        Me.Button_select.TabIndex = 11
        Me.Button_select.Text = "Select"
        Me.Button_select.UseVisualStyleBackColor = True
        '
        'Label_dtow
        '
        Me.Label_dtow.AutoSize = True
        Me.Label_dtow.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label_dtow.ForeColor = System.Drawing.Color.Red
        Me.Label_dtow.Location = New System.Drawing.Point(742, 6)
        Me.Label_dtow.Margin = New System.Windows.Forms.Padding(3, 6, 3, 0)
        Me.Label_dtow.Name = "Label_dtow"
        Me.Label_dtow.Size = New System.Drawing.Size(52, 13)
        Me.Label_dtow.TabIndex = 12
        Me.Label_dtow.Text = "..............."
        Me.Label_dtow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.Label_dtow)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label4)
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(10, 422)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(797, 27)
        Me.FlowLayoutPanel1.TabIndex = 13
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(647, 6)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3, 6, 3, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Balance in Words:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.Label1)
        Me.FlowLayoutPanel2.Controls.Add(Me.Text_N_accountcode)
        Me.FlowLayoutPanel2.Controls.Add(Me.Button_select)
        Me.FlowLayoutPanel2.Controls.Add(Me.Button_print)
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(7, 7)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(794, 31)
        Me.FlowLayoutPanel2.TabIndex = 15
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.Label2)
        Me.FlowLayoutPanel3.Controls.Add(Me.Text_N_accountname)
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(7, 45)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(794, 28)
        Me.FlowLayoutPanel3.TabIndex = 16
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox_balance)
        Me.FlowLayoutPanel4.Controls.Add(Me.Label3)
        Me.FlowLayoutPanel4.Controls.Add(Me.Label_daterange)
        Me.FlowLayoutPanel4.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(7, 372)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(800, 43)
        Me.FlowLayoutPanel4.TabIndex = 17
        '
        'account_statement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(824, 476)
        Me.Controls.Add(Me.FlowLayoutPanel4)
        Me.Controls.Add(Me.FlowLayoutPanel3)
        Me.Controls.Add(Me.FlowLayoutPanel2)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "account_statement"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Account Statement"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcctransBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_account_statement, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel3.PerformLayout()
        Me.FlowLayoutPanel4.ResumeLayout(False)
        Me.FlowLayoutPanel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_account_statement As garviTec.DataSet_account_statement
    Friend WithEvents AcctransBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AcctransTableAdapter As garviTec.DataSet_account_statementTableAdapters.acctransTableAdapter
    Friend WithEvents Text_N_accountcode As System.Windows.Forms.TextBox
    Friend WithEvents Text_N_accountname As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_balance As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button_print As System.Windows.Forms.Button
    Friend WithEvents Label_daterange As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DATEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INTERNALDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DETAILSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DebitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreditaDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button_select As System.Windows.Forms.Button
    Friend WithEvents Label_dtow As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents column_DATE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FlowLayoutPanel4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Column_En_DATE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_fa_DATE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_gjno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_INTERNAL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents column_Accname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents column_DETAILS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents column_Debit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents column_Credit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_balance As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
