Namespace talvovio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_rpt_items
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Sortno_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StoreID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qty_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Price_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Balance_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vtype_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoicedetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetinvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_invoice = New talvovio.DataSet_invoice()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Column_select = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Id_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Model_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Brand_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.partno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_QtyOfPurchase = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_QtyOfSales = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column_profit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_items = New talvovio.DataSet_items()
        Me.ItemsTableAdapter = New talvovio.DataSet_itemsTableAdapters.itemsTableAdapter()
        Me.TextBox_balance = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox_main = New System.Windows.Forms.PictureBox()
        Me.TextBox_id = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox_model = New System.Windows.Forms.TextBox()
        Me.TextBox_description = New System.Windows.Forms.TextBox()
        Me.TextBox_brand = New System.Windows.Forms.TextBox()
        Me.Invoice_detailsTableAdapter = New talvovio.DataSet_invoiceTableAdapters.invoice_detailsTableAdapter()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label_ProfitLoss = New System.Windows.Forms.Label()
        Me.TextBox_profitLoss = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox_TotalQtyPurchase = New System.Windows.Forms.TextBox()
        Me.TextBox_TotalQtySales = New System.Windows.Forms.TextBox()
        Me.TextBox_Total_Profit = New System.Windows.Forms.TextBox()
        Me.Button_calculateProfit = New System.Windows.Forms.Button()
        Me.Label_profit_loss = New System.Windows.Forms.Label()
        Me.TextBox_pprofitDigit = New System.Windows.Forms.TextBox()
        Me.Label_details = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicedetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetinvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_invoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_items, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox_main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Sortno_Column, Me.InvoiceID_Column, Me.StoreID_Column, Me.Description_Column, Me.Qty_Column, Me.Price_Column, Me.Balance_column, Me.vtype_column})
        Me.DataGridView1.DataSource = Me.InvoicedetailsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(312, 265)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(614, 235)
        Me.DataGridView1.TabIndex = 2
        '
        'Sortno_Column
        '
        Me.Sortno_Column.DataPropertyName = "sortno"
        Me.Sortno_Column.HeaderText = "SN"
        Me.Sortno_Column.Name = "Sortno_Column"
        Me.Sortno_Column.ReadOnly = True
        Me.Sortno_Column.Width = 25
        '
        'InvoiceID_Column
        '
        Me.InvoiceID_Column.DataPropertyName = "invoiceID"
        Me.InvoiceID_Column.HeaderText = "Ref #"
        Me.InvoiceID_Column.Name = "InvoiceID_Column"
        Me.InvoiceID_Column.ReadOnly = True
        Me.InvoiceID_Column.Width = 50
        '
        'StoreID_Column
        '
        Me.StoreID_Column.DataPropertyName = "StoreID"
        Me.StoreID_Column.HeaderText = "StoreID"
        Me.StoreID_Column.Name = "StoreID_Column"
        Me.StoreID_Column.ReadOnly = True
        Me.StoreID_Column.Visible = False
        Me.StoreID_Column.Width = 50
        '
        'Description_Column
        '
        Me.Description_Column.DataPropertyName = "description"
        Me.Description_Column.HeaderText = "Description"
        Me.Description_Column.Name = "Description_Column"
        Me.Description_Column.ReadOnly = True
        Me.Description_Column.Width = 210
        '
        'Qty_Column
        '
        Me.Qty_Column.DataPropertyName = "qty"
        DataGridViewCellStyle1.Format = "#.###"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Qty_Column.DefaultCellStyle = DataGridViewCellStyle1
        Me.Qty_Column.HeaderText = "Qty"
        Me.Qty_Column.Name = "Qty_Column"
        Me.Qty_Column.ReadOnly = True
        '
        'Price_Column
        '
        Me.Price_Column.DataPropertyName = "price"
        DataGridViewCellStyle2.Format = "C2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Price_Column.DefaultCellStyle = DataGridViewCellStyle2
        Me.Price_Column.HeaderText = "Price"
        Me.Price_Column.Name = "Price_Column"
        Me.Price_Column.ReadOnly = True
        Me.Price_Column.Width = 125
        '
        'Balance_column
        '
        Me.Balance_column.DataPropertyName = "row_balance"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle3.Format = "#.###"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Balance_column.DefaultCellStyle = DataGridViewCellStyle3
        Me.Balance_column.HeaderText = "Balance"
        Me.Balance_column.Name = "Balance_column"
        Me.Balance_column.ReadOnly = True
        '
        'vtype_column
        '
        Me.vtype_column.DataPropertyName = "vtype"
        Me.vtype_column.HeaderText = "vtype"
        Me.vtype_column.Name = "vtype_column"
        Me.vtype_column.ReadOnly = True
        Me.vtype_column.Visible = False
        '
        'InvoicedetailsBindingSource
        '
        Me.InvoicedetailsBindingSource.DataMember = "invoice_details"
        Me.InvoicedetailsBindingSource.DataSource = Me.DataSetinvoiceBindingSource
        '
        'DataSetinvoiceBindingSource
        '
        Me.DataSetinvoiceBindingSource.DataSource = Me.DataSet_invoice
        Me.DataSetinvoiceBindingSource.Position = 0
        '
        'DataSet_invoice
        '
        Me.DataSet_invoice.DataSetName = "DataSet_invoice"
        Me.DataSet_invoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_select, Me.Id_Column, Me.Name_Column, Me.Model_Column, Me.Brand_Column, Me.partno, Me.Column_QtyOfPurchase, Me.Column_QtyOfSales, Me.Column_profit})
        Me.DataGridView2.DataSource = Me.ItemsBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(8, 23)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.Size = New System.Drawing.Size(894, 131)
        Me.DataGridView2.TabIndex = 1
        '
        'Column_select
        '
        Me.Column_select.HeaderText = ""
        Me.Column_select.Name = "Column_select"
        Me.Column_select.ReadOnly = True
        Me.Column_select.Width = 25
        '
        'Id_Column
        '
        Me.Id_Column.DataPropertyName = "id"
        Me.Id_Column.HeaderText = "ID"
        Me.Id_Column.Name = "Id_Column"
        Me.Id_Column.ReadOnly = True
        Me.Id_Column.Width = 30
        '
        'Name_Column
        '
        Me.Name_Column.DataPropertyName = "name"
        Me.Name_Column.HeaderText = "Name"
        Me.Name_Column.Name = "Name_Column"
        Me.Name_Column.ReadOnly = True
        Me.Name_Column.Width = 210
        '
        'Model_Column
        '
        Me.Model_Column.DataPropertyName = "model"
        Me.Model_Column.HeaderText = "Model"
        Me.Model_Column.Name = "Model_Column"
        Me.Model_Column.ReadOnly = True
        Me.Model_Column.Width = 150
        '
        'Brand_Column
        '
        Me.Brand_Column.DataPropertyName = "brand"
        Me.Brand_Column.HeaderText = "Brand"
        Me.Brand_Column.Name = "Brand_Column"
        Me.Brand_Column.ReadOnly = True
        Me.Brand_Column.Width = 125
        '
        'partno
        '
        Me.partno.DataPropertyName = "partno"
        Me.partno.HeaderText = "Part #"
        Me.partno.Name = "partno"
        Me.partno.ReadOnly = True
        '
        'Column_QtyOfPurchase
        '
        Me.Column_QtyOfPurchase.DataPropertyName = "QtyOfPurchase"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle4.Format = "#.###"
        Me.Column_QtyOfPurchase.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column_QtyOfPurchase.HeaderText = "Qty Of Purchase"
        Me.Column_QtyOfPurchase.Name = "Column_QtyOfPurchase"
        Me.Column_QtyOfPurchase.ReadOnly = True
        Me.Column_QtyOfPurchase.Width = 75
        '
        'Column_QtyOfSales
        '
        Me.Column_QtyOfSales.DataPropertyName = "QtyOfSales"
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle5.Format = "#.###"
        Me.Column_QtyOfSales.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column_QtyOfSales.HeaderText = "Qty Of Sales"
        Me.Column_QtyOfSales.Name = "Column_QtyOfSales"
        Me.Column_QtyOfSales.ReadOnly = True
        Me.Column_QtyOfSales.Width = 75
        '
        'Column_profit
        '
        Me.Column_profit.DataPropertyName = "ProfitLoss"
        DataGridViewCellStyle6.Format = "C2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Column_profit.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column_profit.HeaderText = "Profit/Loss"
        Me.Column_profit.Name = "Column_profit"
        Me.Column_profit.ReadOnly = True
        '
        'ItemsBindingSource
        '
        Me.ItemsBindingSource.DataMember = "items"
        Me.ItemsBindingSource.DataSource = Me.DataSet_items
        '
        'DataSet_items
        '
        Me.DataSet_items.DataSetName = "DataSet_items"
        Me.DataSet_items.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ItemsTableAdapter
        '
        Me.ItemsTableAdapter.ClearBeforeFill = True
        '
        'TextBox_balance
        '
        Me.TextBox_balance.Location = New System.Drawing.Point(613, 507)
        Me.TextBox_balance.Name = "TextBox_balance"
        Me.TextBox_balance.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_balance.TabIndex = 3
        Me.TextBox_balance.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(719, 506)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Inventory in stock:"
        '
        'Panel1
        '
        Me.Panel1.AllowDrop = True
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.PictureBox_main)
        Me.Panel1.Location = New System.Drawing.Point(72, 265)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(216, 143)
        Me.Panel1.TabIndex = 37
        '
        'PictureBox_main
        '
        Me.PictureBox_main.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_main.Location = New System.Drawing.Point(5, 4)
        Me.PictureBox_main.Name = "PictureBox_main"
        Me.PictureBox_main.Size = New System.Drawing.Size(208, 134)
        Me.PictureBox_main.TabIndex = 10
        Me.PictureBox_main.TabStop = False
        '
        'TextBox_id
        '
        Me.TextBox_id.Location = New System.Drawing.Point(72, 411)
        Me.TextBox_id.Name = "TextBox_id"
        Me.TextBox_id.Size = New System.Drawing.Size(82, 20)
        Me.TextBox_id.TabIndex = 38
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(28, 484)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 43
        Me.Label6.Text = "Model:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(28, 461)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 44
        Me.Label7.Text = "Brand:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(27, 437)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(38, 13)
        Me.Label8.TabIndex = 45
        Me.Label8.Text = "Name:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(31, 415)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 13)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "Code:"
        '
        'TextBox_model
        '
        Me.TextBox_model.Location = New System.Drawing.Point(72, 480)
        Me.TextBox_model.Name = "TextBox_model"
        Me.TextBox_model.Size = New System.Drawing.Size(216, 20)
        Me.TextBox_model.TabIndex = 48
        '
        'TextBox_description
        '
        Me.TextBox_description.Location = New System.Drawing.Point(72, 433)
        Me.TextBox_description.Name = "TextBox_description"
        Me.TextBox_description.Size = New System.Drawing.Size(216, 20)
        Me.TextBox_description.TabIndex = 49
        '
        'TextBox_brand
        '
        Me.TextBox_brand.Location = New System.Drawing.Point(72, 457)
        Me.TextBox_brand.Name = "TextBox_brand"
        Me.TextBox_brand.Size = New System.Drawing.Size(216, 20)
        Me.TextBox_brand.TabIndex = 50
        '
        'Invoice_detailsTableAdapter
        '
        Me.Invoice_detailsTableAdapter.ClearBeforeFill = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Location = New System.Drawing.Point(823, 274)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(102, 252)
        Me.Panel2.TabIndex = 51
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(3, 229)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 54
        '
        'Label_ProfitLoss
        '
        Me.Label_ProfitLoss.AutoSize = True
        Me.Label_ProfitLoss.Location = New System.Drawing.Point(76, 509)
        Me.Label_ProfitLoss.Name = "Label_ProfitLoss"
        Me.Label_ProfitLoss.Size = New System.Drawing.Size(71, 13)
        Me.Label_ProfitLoss.TabIndex = 52
        Me.Label_ProfitLoss.Text = "Profit / Loss :"
        '
        'TextBox_profitLoss
        '
        Me.TextBox_profitLoss.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.TextBox_profitLoss.Location = New System.Drawing.Point(150, 506)
        Me.TextBox_profitLoss.Name = "TextBox_profitLoss"
        Me.TextBox_profitLoss.Size = New System.Drawing.Size(138, 20)
        Me.TextBox_profitLoss.TabIndex = 53
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox_TotalQtyPurchase)
        Me.GroupBox1.Controls.Add(Me.TextBox_TotalQtySales)
        Me.GroupBox1.Controls.Add(Me.TextBox_Total_Profit)
        Me.GroupBox1.Controls.Add(Me.Button_calculateProfit)
        Me.GroupBox1.Controls.Add(Me.DataGridView2)
        Me.GroupBox1.Controls.Add(Me.Label_profit_loss)
        Me.GroupBox1.Location = New System.Drawing.Point(18, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(910, 184)
        Me.GroupBox1.TabIndex = 55
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select item"
        '
        'TextBox_TotalQtyPurchase
        '
        Me.TextBox_TotalQtyPurchase.Location = New System.Drawing.Point(330, 107)
        Me.TextBox_TotalQtyPurchase.Name = "TextBox_TotalQtyPurchase"
        Me.TextBox_TotalQtyPurchase.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_TotalQtyPurchase.TabIndex = 60
        Me.TextBox_TotalQtyPurchase.Text = "0"
        Me.TextBox_TotalQtyPurchase.Visible = False
        '
        'TextBox_TotalQtySales
        '
        Me.TextBox_TotalQtySales.Location = New System.Drawing.Point(330, 81)
        Me.TextBox_TotalQtySales.Name = "TextBox_TotalQtySales"
        Me.TextBox_TotalQtySales.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_TotalQtySales.TabIndex = 59
        Me.TextBox_TotalQtySales.Text = "0"
        Me.TextBox_TotalQtySales.Visible = False
        '
        'TextBox_Total_Profit
        '
        Me.TextBox_Total_Profit.Location = New System.Drawing.Point(802, 156)
        Me.TextBox_Total_Profit.Name = "TextBox_Total_Profit"
        Me.TextBox_Total_Profit.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_Total_Profit.TabIndex = 58
        Me.TextBox_Total_Profit.Text = "0"
        '
        'Button_calculateProfit
        '
        Me.Button_calculateProfit.Location = New System.Drawing.Point(9, 156)
        Me.Button_calculateProfit.Name = "Button_calculateProfit"
        Me.Button_calculateProfit.Size = New System.Drawing.Size(143, 23)
        Me.Button_calculateProfit.TabIndex = 56
        Me.Button_calculateProfit.Text = "Re-Calculate All profits"
        Me.Button_calculateProfit.UseVisualStyleBackColor = True
        '
        'Label_profit_loss
        '
        Me.Label_profit_loss.AutoSize = True
        Me.Label_profit_loss.Location = New System.Drawing.Point(705, 160)
        Me.Label_profit_loss.Name = "Label_profit_loss"
        Me.Label_profit_loss.Size = New System.Drawing.Size(98, 13)
        Me.Label_profit_loss.TabIndex = 58
        Me.Label_profit_loss.Text = "Total Profit / Loss :"
        '
        'TextBox_pprofitDigit
        '
        Me.TextBox_pprofitDigit.Location = New System.Drawing.Point(491, 510)
        Me.TextBox_pprofitDigit.Name = "TextBox_pprofitDigit"
        Me.TextBox_pprofitDigit.Size = New System.Drawing.Size(100, 20)
        Me.TextBox_pprofitDigit.TabIndex = 57
        Me.TextBox_pprofitDigit.Text = "0"
        Me.TextBox_pprofitDigit.Visible = False
        '
        'Label_details
        '
        Me.Label_details.AutoSize = True
        Me.Label_details.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label_details.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_details.Location = New System.Drawing.Point(21, 240)
        Me.Label_details.Name = "Label_details"
        Me.Label_details.Size = New System.Drawing.Size(160, 23)
        Me.Label_details.TabIndex = 58
        Me.Label_details.Text = "Details of Item:"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(18, 197)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(902, 23)
        Me.ProgressBar1.TabIndex = 0
        Me.ProgressBar1.Visible = False
        '
        'Form_rpt_items
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(934, 535)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label_details)
        Me.Controls.Add(Me.TextBox_pprofitDigit)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TextBox_profitLoss)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label_ProfitLoss)
        Me.Controls.Add(Me.TextBox_id)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox_balance)
        Me.Controls.Add(Me.TextBox_brand)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TextBox_description)
        Me.Controls.Add(Me.TextBox_model)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "Form_rpt_items"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Report of Item Turnover"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicedetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetinvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_invoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_items, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox_main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSetinvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_invoice As talvovio.DataSet_invoice
    Friend WithEvents InvoicedetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Invoice_detailsTableAdapter As talvovio.DataSet_invoiceTableAdapters.invoice_detailsTableAdapter
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_items As talvovio.DataSet_items
    Friend WithEvents ItemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemsTableAdapter As talvovio.DataSet_itemsTableAdapters.itemsTableAdapter
    Friend WithEvents TextBox_balance As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox_main As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox_id As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox_model As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_description As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_brand As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label_ProfitLoss As System.Windows.Forms.Label
    Friend WithEvents TextBox_profitLoss As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_calculateProfit As System.Windows.Forms.Button
    Friend WithEvents TextBox_pprofitDigit As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Total_Profit As System.Windows.Forms.TextBox
    Friend WithEvents Label_profit_loss As System.Windows.Forms.Label
    Friend WithEvents Label_details As System.Windows.Forms.Label
    Friend WithEvents Sortno_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceID_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StoreID_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qty_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Price_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Balance_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vtype_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents TextBox_TotalQtyPurchase As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TotalQtySales As System.Windows.Forms.TextBox
    Friend WithEvents Column_select As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Id_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Model_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Brand_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents partno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_QtyOfPurchase As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_QtyOfSales As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_profit As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
