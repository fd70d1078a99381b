Namespace garviTec
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GJEntry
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
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GJEntry))
        Me.Button_save = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox_balance_debit = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_Comments = New System.Windows.Forms.TextBox()
        Me.TextBox_total_credit = New System.Windows.Forms.TextBox()
        Me.TextBox_total_debit = New System.Windows.Forms.TextBox()
        Me.TextBox_balance_credit = New System.Windows.Forms.TextBox()
        Me.TextBox_internalno = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TextBox_RefNo = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.SortnoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INTERNALDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AccnameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DETAILSDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DebitDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreditaDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Delete = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.DateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.voucherno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.comments = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.posted = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TYPE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_refno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AcctransBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_acctrans = New garviTec.AccTrans_DataSet()
        Me.Button_journalList = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button_new = New System.Windows.Forms.Button()
        Me.Button_SaveUnposted = New System.Windows.Forms.Button()
        Me.AcctransTableAdapter = New garviTec.AccTrans_DataSetTableAdapters.acctransTableAdapter()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AcctransBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_acctrans, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button_save
        '
        Me.Button_save.Location = New System.Drawing.Point(537, 3)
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
        Me.Label6.Location = New System.Drawing.Point(529, 5)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3, 5, 3, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 13)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "Total:"
        '
        'TextBox_balance_debit
        '
        Me.TextBox_balance_debit.ForeColor = System.Drawing.Color.Red
        Me.TextBox_balance_debit.Location = New System.Drawing.Point(569, 28)
        Me.TextBox_balance_debit.Name = "TextBox_balance_debit"
        Me.TextBox_balance_debit.ReadOnly = True
        Me.TextBox_balance_debit.Size = New System.Drawing.Size(92, 20)
        Me.TextBox_balance_debit.TabIndex = 31
        Me.TextBox_balance_debit.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel)
        Me.Label1.ForeColor = System.Drawing.Color.Peru
        Me.Label1.Location = New System.Drawing.Point(352, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 29)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Journal Entry"
        '
        'TextBox_Comments
        '
        Me.TextBox_Comments.Location = New System.Drawing.Point(537, 63)
        Me.TextBox_Comments.Multiline = True
        Me.TextBox_Comments.Name = "TextBox_Comments"
        Me.TextBox_Comments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_Comments.Size = New System.Drawing.Size(313, 26)
        Me.TextBox_Comments.TabIndex = 29
        '
        'TextBox_total_credit
        '
        Me.TextBox_total_credit.ForeColor = System.Drawing.Color.Red
        Me.TextBox_total_credit.Location = New System.Drawing.Point(667, 3)
        Me.TextBox_total_credit.Name = "TextBox_total_credit"
        Me.TextBox_total_credit.ReadOnly = True
        Me.TextBox_total_credit.Size = New System.Drawing.Size(93, 20)
        Me.TextBox_total_credit.TabIndex = 34
        Me.TextBox_total_credit.Text = "0"
        '
        'TextBox_total_debit
        '
        Me.TextBox_total_debit.ForeColor = System.Drawing.Color.Red
        Me.TextBox_total_debit.Location = New System.Drawing.Point(569, 3)
        Me.TextBox_total_debit.Name = "TextBox_total_debit"
        Me.TextBox_total_debit.ReadOnly = True
        Me.TextBox_total_debit.Size = New System.Drawing.Size(92, 20)
        Me.TextBox_total_debit.TabIndex = 33
        Me.TextBox_total_debit.Text = "0"
        '
        'TextBox_balance_credit
        '
        Me.TextBox_balance_credit.ForeColor = System.Drawing.Color.Red
        Me.TextBox_balance_credit.Location = New System.Drawing.Point(667, 28)
        Me.TextBox_balance_credit.Name = "TextBox_balance_credit"
        Me.TextBox_balance_credit.ReadOnly = True
        Me.TextBox_balance_credit.Size = New System.Drawing.Size(93, 20)
        Me.TextBox_balance_credit.TabIndex = 32
        Me.TextBox_balance_credit.Text = "0"
        '
        'TextBox_internalno
        '
        Me.TextBox_internalno.Location = New System.Drawing.Point(80, 34)
        Me.TextBox_internalno.Name = "TextBox_internalno"
        Me.TextBox_internalno.ReadOnly = True
        Me.TextBox_internalno.Size = New System.Drawing.Size(118, 20)
        Me.TextBox_internalno.TabIndex = 28
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(498, 31)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 13)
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
        Me.Label3.Size = New System.Drawing.Size(67, 13)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Voucher No:"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(472, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(59, 13)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Comments:"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(537, 34)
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
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.Ivory
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersHeight = 30
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SortnoDataGridViewTextBoxColumn1, Me.INTERNALDataGridViewTextBoxColumn1, Me.AccnameDataGridViewTextBoxColumn1, Me.DETAILSDataGridViewTextBoxColumn1, Me.DebitDataGridViewTextBoxColumn1, Me.CreditaDataGridViewTextBoxColumn1, Me.Delete, Me.DateColumn, Me.voucherno, Me.comments, Me.posted, Me.TYPE, Me.Column_refno})
        Me.DataGridView1.DataSource = Me.AcctransBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(11, 160)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(1)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.Size = New System.Drawing.Size(853, 295)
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
        'INTERNALDataGridViewTextBoxColumn1
        '
        Me.INTERNALDataGridViewTextBoxColumn1.DataPropertyName = "INTERNAL"
        Me.INTERNALDataGridViewTextBoxColumn1.Frozen = True
        Me.INTERNALDataGridViewTextBoxColumn1.HeaderText = "ACC #"
        Me.INTERNALDataGridViewTextBoxColumn1.Name = "INTERNALDataGridViewTextBoxColumn1"
        Me.INTERNALDataGridViewTextBoxColumn1.Width = 75
        '
        'AccnameDataGridViewTextBoxColumn1
        '
        Me.AccnameDataGridViewTextBoxColumn1.DataPropertyName = "accname"
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.OldLace
        Me.AccnameDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle13
        Me.AccnameDataGridViewTextBoxColumn1.Frozen = True
        Me.AccnameDataGridViewTextBoxColumn1.HeaderText = "Account Name"
        Me.AccnameDataGridViewTextBoxColumn1.Name = "AccnameDataGridViewTextBoxColumn1"
        Me.AccnameDataGridViewTextBoxColumn1.ReadOnly = True
        Me.AccnameDataGridViewTextBoxColumn1.Width = 175
        '
        'DETAILSDataGridViewTextBoxColumn1
        '
        Me.DETAILSDataGridViewTextBoxColumn1.DataPropertyName = "DETAILS"
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DETAILSDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle14
        Me.DETAILSDataGridViewTextBoxColumn1.Frozen = True
        Me.DETAILSDataGridViewTextBoxColumn1.HeaderText = "Details"
        Me.DETAILSDataGridViewTextBoxColumn1.Name = "DETAILSDataGridViewTextBoxColumn1"
        Me.DETAILSDataGridViewTextBoxColumn1.Width = 300
        '
        'DebitDataGridViewTextBoxColumn1
        '
        Me.DebitDataGridViewTextBoxColumn1.DataPropertyName = "debit"
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.DebitDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle15
        Me.DebitDataGridViewTextBoxColumn1.Frozen = True
        Me.DebitDataGridViewTextBoxColumn1.HeaderText = "Debit"
        Me.DebitDataGridViewTextBoxColumn1.Name = "DebitDataGridViewTextBoxColumn1"
        '
        'CreditaDataGridViewTextBoxColumn1
        '
        Me.CreditaDataGridViewTextBoxColumn1.DataPropertyName = "credita"
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.CreditaDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle16
        Me.CreditaDataGridViewTextBoxColumn1.Frozen = True
        Me.CreditaDataGridViewTextBoxColumn1.HeaderText = "Credit"
        Me.CreditaDataGridViewTextBoxColumn1.Name = "CreditaDataGridViewTextBoxColumn1"
        '
        'Delete
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Red
        Me.Delete.DefaultCellStyle = DataGridViewCellStyle17
        Me.Delete.Frozen = True
        Me.Delete.HeaderText = "Delete"
        Me.Delete.Name = "Delete"
        Me.Delete.Text = "Delete"
        Me.Delete.Width = 50
        '
        'DateColumn
        '
        Me.DateColumn.DataPropertyName = "DATE"
        Me.DateColumn.Frozen = True
        Me.DateColumn.HeaderText = "Date"
        Me.DateColumn.Name = "DateColumn"
        Me.DateColumn.Visible = False
        Me.DateColumn.Width = 50
        '
        'voucherno
        '
        Me.voucherno.DataPropertyName = "NUMBER"
        Me.voucherno.HeaderText = "voucherno"
        Me.voucherno.Name = "voucherno"
        Me.voucherno.Visible = False
        '
        'comments
        '
        Me.comments.DataPropertyName = "comments"
        Me.comments.HeaderText = "comments"
        Me.comments.Name = "comments"
        Me.comments.Visible = False
        '
        'posted
        '
        Me.posted.DataPropertyName = "posted"
        Me.posted.HeaderText = "posted"
        Me.posted.Name = "posted"
        Me.posted.Visible = False
        '
        'TYPE
        '
        Me.TYPE.DataPropertyName = "TYPE"
        Me.TYPE.HeaderText = "TYPE"
        Me.TYPE.Name = "TYPE"
        Me.TYPE.Visible = False
        '
        'Column_refno
        '
        Me.Column_refno.DataPropertyName = "voucherno"
        Me.Column_refno.HeaderText = "refno"
        Me.Column_refno.Name = "Column_refno"
        Me.Column_refno.Visible = False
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
        Me.Button_journalList.Text = "Journals list"
        Me.Button_journalList.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(665, 137)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(200, 20)
        Me.TextBox1.TabIndex = 42
        Me.TextBox1.Visible = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 392.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 319.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_internalno, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_RefNo, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.DateTimePicker1, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_Comments, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_journalList, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_save, 3, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(13, 39)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 47.54099!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 52.45901!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(851, 92)
        Me.TableLayoutPanel1.TabIndex = 45
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.69231!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.30769!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 98.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 132.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox_total_credit, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox_balance_credit, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox_total_debit, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox_balance_debit, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label8, 1, 1)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(14, 455)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(797, 50)
        Me.TableLayoutPanel2.TabIndex = 46
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(480, 30)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3, 5, 0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(86, 13)
        Me.Label8.TabIndex = 37
        Me.Label8.Text = "Out OF Balance:"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Button1.Location = New System.Drawing.Point(13, 136)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 39
        Me.Button1.Text = "+ Add Row"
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
        Me.Button_SaveUnposted.Location = New System.Drawing.Point(689, 7)
        Me.Button_SaveUnposted.Name = "Button_SaveUnposted"
        Me.Button_SaveUnposted.Size = New System.Drawing.Size(175, 23)
        Me.Button_SaveUnposted.TabIndex = 48
        Me.Button_SaveUnposted.Text = "Save temporarly"
        Me.Button_SaveUnposted.UseVisualStyleBackColor = True
        '
        'AcctransTableAdapter
        '
        Me.AcctransTableAdapter.ClearBeforeFill = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Button2.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Button2.Location = New System.Drawing.Point(101, 136)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(176, 23)
        Me.Button2.TabIndex = 49
        Me.Button2.Text = "+ Add Row from template"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(80, 225)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(644, 202)
        Me.GroupBox1.TabIndex = 50
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Quick Row"
        Me.GroupBox1.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(470, 156)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 0
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(222, 87)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(111, 34)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(71, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Vocher Type:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(414, 159)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 13)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Amount:"
        '
        'GJEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(872, 524)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button_SaveUnposted)
        Me.Controls.Add(Me.Button_new)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GJEntry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "General Journal Entry"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AcctransBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_acctrans, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_save As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox_balance_debit As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Comments As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_total_credit As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_total_debit As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_balance_credit As System.Windows.Forms.TextBox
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
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents DataSet_acctrans As garviTec.AccTrans_DataSet
    Friend WithEvents AcctransTableAdapter As garviTec.AccTrans_DataSetTableAdapters.acctransTableAdapter
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button_new As System.Windows.Forms.Button
    Friend WithEvents Button_SaveUnposted As System.Windows.Forms.Button
    Friend WithEvents SortnoDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INTERNALDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AccnameDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DETAILSDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DebitDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreditaDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Delete As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents voucherno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents comments As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents posted As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TYPE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_refno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
End Class
End Namespace
