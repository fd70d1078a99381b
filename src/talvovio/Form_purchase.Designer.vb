Namespace talvovio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_purchase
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
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_purchase))
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Tx_extra = New System.Windows.Forms.TextBox()
        Me.Tx_Total = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tx_taxAmount = New System.Windows.Forms.TextBox()
        Me.tx_discount = New System.Windows.Forms.TextBox()
        Me.tx_salesperson_id = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Sortno_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StoreID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemID_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemDescrption_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qty_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Price_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_Currency = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Total_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Id_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoicedetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_invoice = New talvovio.DataSet_invoice()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.BT_Print = New System.Windows.Forms.Button()
        Me.BT_list = New System.Windows.Forms.Button()
        Me.Bt_new = New System.Windows.Forms.Button()
        Me.BT_post = New System.Windows.Forms.Button()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.SalesLoad_Column = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Id_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Date_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Fdate_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Invno_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Refno_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ClientID_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Type_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeliveryAddress_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BillingAddress_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DebitInvAccountID_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CreditInvAccountID_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrencyID_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BranchIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalesPersonID_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VisitorID_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VisitorPercent_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalesPersonPercent_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FrieghtCharge_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxID_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxAmount_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountPercent_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiscountAmount_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WagePercent_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WageAmount_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrintTextHeader_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrintTextFooter_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CashAmountGot_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckAmountGot_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ATMAmountGot_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImageAlbum_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CashRegisterID_Column_invoice_lists = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceheaderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBox_marketer = New System.Windows.Forms.TextBox()
        Me.Tx_SalesPersonName = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.tx_comments = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tx_voucherNo = New System.Windows.Forms.TextBox()
        Me.tx_invoiceno = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Tx_deliveryAddress = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Tx_Buyer_address = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Tx_Buyer_phone = New System.Windows.Forms.TextBox()
        Me.Tx_BuyerName = New System.Windows.Forms.TextBox()
        Me.tx_buyerID = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.invoice_detailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Invoice_detailsTableAdapter = New talvovio.DataSet_invoiceTableAdapters.invoice_detailsTableAdapter()
        Me.Invoice_headerTableAdapter = New talvovio.DataSet_invoiceTableAdapters.Invoice_headerTableAdapter()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Tx_subTotal = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicedetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_invoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoiceheaderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.invoice_detailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(846, 437)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "+ Extra :"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(835, 461)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "- Discount :"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(854, 485)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "+ Tax :"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(838, 413)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Sub Total :"
        '
        'Tx_extra
        '
        Me.Tx_extra.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_extra.Location = New System.Drawing.Point(894, 434)
        Me.Tx_extra.Name = "Tx_extra"
        Me.Tx_extra.Size = New System.Drawing.Size(150, 20)
        Me.Tx_extra.TabIndex = 18
        '
        'Tx_Total
        '
        Me.Tx_Total.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_Total.Enabled = False
        Me.Tx_Total.Location = New System.Drawing.Point(894, 505)
        Me.Tx_Total.Name = "Tx_Total"
        Me.Tx_Total.ReadOnly = True
        Me.Tx_Total.Size = New System.Drawing.Size(150, 20)
        Me.Tx_Total.TabIndex = 19
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(23, 416)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(54, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Marketer:"
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(1, 104)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Sales Person:"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(23, 441)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "POS ID:"
        '
        'tx_taxAmount
        '
        Me.tx_taxAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tx_taxAmount.Location = New System.Drawing.Point(894, 482)
        Me.tx_taxAmount.Name = "tx_taxAmount"
        Me.tx_taxAmount.Size = New System.Drawing.Size(150, 20)
        Me.tx_taxAmount.TabIndex = 23
        '
        'tx_discount
        '
        Me.tx_discount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tx_discount.Location = New System.Drawing.Point(894, 458)
        Me.tx_discount.Name = "tx_discount"
        Me.tx_discount.Size = New System.Drawing.Size(150, 20)
        Me.tx_discount.TabIndex = 24
        '
        'tx_salesperson_id
        '
        Me.tx_salesperson_id.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tx_salesperson_id.Location = New System.Drawing.Point(77, 101)
        Me.tx_salesperson_id.Name = "tx_salesperson_id"
        Me.tx_salesperson_id.Size = New System.Drawing.Size(73, 20)
        Me.tx_salesperson_id.TabIndex = 25
        '
        'TextBox4
        '
        Me.TextBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox4.Location = New System.Drawing.Point(72, 416)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.TabIndex = 26
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Asman1", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Sortno_Column, Me.StoreID_Column, Me.ItemID_Column, Me.ItemDescrption_Column, Me.Qty_Column, Me.Price_Column, Me.Discount_Column, Me._column_Currency, Me.Total_Column, Me.DescriptionDataGridViewTextBoxColumn, Me.SerialnoDataGridViewTextBoxColumn, Me.Id_Column})
        Me.DataGridView1.DataSource = Me.InvoicedetailsBindingSource
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridView1.Location = New System.Drawing.Point(22, 186)
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(1028, 221)
        Me.DataGridView1.TabIndex = 0
        '
        'Sortno_Column
        '
        Me.Sortno_Column.DataPropertyName = "sortno"
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Sortno_Column.DefaultCellStyle = DataGridViewCellStyle17
        Me.Sortno_Column.HeaderText = "S/N"
        Me.Sortno_Column.Name = "Sortno_Column"
        Me.Sortno_Column.ReadOnly = True
        Me.Sortno_Column.Width = 30
        '
        'StoreID_Column
        '
        Me.StoreID_Column.DataPropertyName = "StoreID"
        Me.StoreID_Column.HeaderText = "Store"
        Me.StoreID_Column.Name = "StoreID_Column"
        Me.StoreID_Column.Width = 35
        '
        'ItemID_Column
        '
        Me.ItemID_Column.DataPropertyName = "itemID"
        Me.ItemID_Column.HeaderText = "Item ID / Service ID"
        Me.ItemID_Column.Name = "ItemID_Column"
        '
        'ItemDescrption_Column
        '
        Me.ItemDescrption_Column.DataPropertyName = "itemDescrption"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ItemDescrption_Column.DefaultCellStyle = DataGridViewCellStyle3
        Me.ItemDescrption_Column.HeaderText = "Item Description  / Service Name"
        Me.ItemDescrption_Column.Name = "ItemDescrption_Column"
        Me.ItemDescrption_Column.ReadOnly = True
        Me.ItemDescrption_Column.Width = 300
        '
        'Qty_Column
        '
        Me.Qty_Column.DataPropertyName = "qty"
        Me.Qty_Column.HeaderText = "Qty"
        Me.Qty_Column.Name = "Qty_Column"
        Me.Qty_Column.Width = 75
        '
        'Price_Column
        '
        Me.Price_Column.DataPropertyName = "price"
        DataGridViewCellStyle1.Format = "N0"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Price_Column.DefaultCellStyle = DataGridViewCellStyle1
        Me.Price_Column.HeaderText = "Unit Fee"
        Me.Price_Column.Name = "Price_Column"
        Me.Price_Column.Width = 150
        '
        'Discount_Column
        '
        Me.Discount_Column.DataPropertyName = "discount"
        Me.Discount_Column.HeaderText = "Discount"
        Me.Discount_Column.Name = "Discount_Column"
        '
        '_column_Currency
        '
        Me._column_Currency.DataPropertyName = "currencyID"
        Me._column_Currency.HeaderText = "Currency"
        Me._column_Currency.Name = "_column_Currency"
        Me._column_Currency.ReadOnly = True
        Me._column_Currency.Width = 75
        '
        'Total_Column
        '
        Me.Total_Column.DataPropertyName = "Total"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Total_Column.DefaultCellStyle = DataGridViewCellStyle2
        Me.Total_Column.HeaderText = "Amount"
        Me.Total_Column.Name = "Total_Column"
        Me.Total_Column.ReadOnly = True
        Me.Total_Column.Width = 150
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Comments"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        Me.DescriptionDataGridViewTextBoxColumn.Width = 200
        '
        'SerialnoDataGridViewTextBoxColumn
        '
        Me.SerialnoDataGridViewTextBoxColumn.DataPropertyName = "serialno"
        Me.SerialnoDataGridViewTextBoxColumn.HeaderText = "Serial #"
        Me.SerialnoDataGridViewTextBoxColumn.Name = "SerialnoDataGridViewTextBoxColumn"
        Me.SerialnoDataGridViewTextBoxColumn.ReadOnly = True
        Me.SerialnoDataGridViewTextBoxColumn.Width = 200
        '
        'Id_Column
        '
        Me.Id_Column.DataPropertyName = "id"
        Me.Id_Column.HeaderText = "id"
        Me.Id_Column.Name = "Id_Column"
        Me.Id_Column.ReadOnly = True
        Me.Id_Column.Visible = False
        '
        'InvoicedetailsBindingSource
        '
        Me.InvoicedetailsBindingSource.DataMember = "invoice_details"
        Me.InvoicedetailsBindingSource.DataSource = Me.DataSet_invoice
        '
        'DataSet_invoice
        '
        Me.DataSet_invoice.DataSetName = "DataSet_invoice"
        Me.DataSet_invoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Location = New System.Drawing.Point(72, 438)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 28
        '
        'BT_Print
        '
        Me.BT_Print.Image = My.Resources.Resources.printer
        Me.BT_Print.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_Print.Location = New System.Drawing.Point(236, 7)
        Me.BT_Print.Name = "BT_Print"
        Me.BT_Print.Size = New System.Drawing.Size(98, 23)
        Me.BT_Print.TabIndex = 13
        Me.BT_Print.Text = "Print"
        Me.BT_Print.UseVisualStyleBackColor = True
        '
        'BT_list
        '
        Me.BT_list.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BT_list.Image = CType(resources.GetObject("BT_list.Image"), System.Drawing.Image)
        Me.BT_list.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_list.Location = New System.Drawing.Point(867, 7)
        Me.BT_list.Name = "BT_list"
        Me.BT_list.Size = New System.Drawing.Size(179, 23)
        Me.BT_list.TabIndex = 12
        Me.BT_list.Text = "List of Purchase"
        Me.BT_list.UseVisualStyleBackColor = True
        '
        'Bt_new
        '
        Me.Bt_new.Image = My.Resources.Resources.b092
        Me.Bt_new.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_new.Location = New System.Drawing.Point(22, 7)
        Me.Bt_new.Name = "Bt_new"
        Me.Bt_new.Size = New System.Drawing.Size(109, 23)
        Me.Bt_new.TabIndex = 11
        Me.Bt_new.Text = "New Purchase"
        Me.Bt_new.UseVisualStyleBackColor = True
        '
        'BT_post
        '
        Me.BT_post.Image = My.Resources.Resources.SAVE
        Me.BT_post.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_post.Location = New System.Drawing.Point(140, 7)
        Me.BT_post.Name = "BT_post"
        Me.BT_post.Size = New System.Drawing.Size(90, 23)
        Me.BT_post.TabIndex = 6
        Me.BT_post.Text = "Save"
        Me.BT_post.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.Wheat
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SalesLoad_Column, Me.Id_Column_invoice_lists, Me.Date_Column_invoice_lists, Me.Fdate_Column_invoice_lists, Me.Invno_Column_invoice_lists, Me.Refno_Column_invoice_lists, Me.Description_Column_invoice_lists, Me.ClientID_Column_invoice_lists, Me.Type_Column_invoice_lists, Me.DeliveryAddress_Column_invoice_lists, Me.BillingAddress_Column_invoice_lists, Me.DebitInvAccountID_Column_invoice_lists, Me.CreditInvAccountID_Column_invoice_lists, Me.CurrencyID_Column_invoice_lists, Me.BranchIDDataGridViewTextBoxColumn, Me.SalesPersonID_Column_invoice_lists, Me.VisitorID_Column_invoice_lists, Me.VisitorPercent_Column_invoice_lists, Me.SalesPersonPercent_Column_invoice_lists, Me.FrieghtCharge_Column_invoice_lists, Me.TaxID_Column_invoice_lists, Me.TaxAmount_Column_invoice_lists, Me.DiscountPercent_Column_invoice_lists, Me.DiscountAmount_Column_invoice_lists, Me.WagePercent_Column_invoice_lists, Me.WageAmount_Column_invoice_lists, Me.PrintTextHeader_Column_invoice_lists, Me.PrintTextFooter_Column_invoice_lists, Me.CashAmountGot_Column_invoice_lists, Me.CheckAmountGot_Column_invoice_lists, Me.ATMAmountGot_Column_invoice_lists, Me.ImageAlbum_Column_invoice_lists, Me.CashRegisterID_Column_invoice_lists})
        Me.DataGridView2.DataSource = Me.InvoiceheaderBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(5, 464)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.Size = New System.Drawing.Size(506, 150)
        Me.DataGridView2.TabIndex = 52
        Me.DataGridView2.Visible = False
        '
        'SalesLoad_Column
        '
        Me.SalesLoad_Column.HeaderText = "Select"
        Me.SalesLoad_Column.Name = "SalesLoad_Column"
        '
        'Id_Column_invoice_lists
        '
        Me.Id_Column_invoice_lists.DataPropertyName = "id"
        Me.Id_Column_invoice_lists.HeaderText = "VoucerID"
        Me.Id_Column_invoice_lists.Name = "Id_Column_invoice_lists"
        '
        'Date_Column_invoice_lists
        '
        Me.Date_Column_invoice_lists.DataPropertyName = "date"
        Me.Date_Column_invoice_lists.HeaderText = "date"
        Me.Date_Column_invoice_lists.Name = "Date_Column_invoice_lists"
        Me.Date_Column_invoice_lists.Visible = False
        '
        'Fdate_Column_invoice_lists
        '
        Me.Fdate_Column_invoice_lists.DataPropertyName = "fdate"
        Me.Fdate_Column_invoice_lists.HeaderText = "تاریخ"
        Me.Fdate_Column_invoice_lists.Name = "Fdate_Column_invoice_lists"
        '
        'Invno_Column_invoice_lists
        '
        Me.Invno_Column_invoice_lists.DataPropertyName = "invno"
        Me.Invno_Column_invoice_lists.HeaderText = "Inv #"
        Me.Invno_Column_invoice_lists.Name = "Invno_Column_invoice_lists"
        '
        'Refno_Column_invoice_lists
        '
        Me.Refno_Column_invoice_lists.DataPropertyName = "refno"
        Me.Refno_Column_invoice_lists.HeaderText = "Ref #"
        Me.Refno_Column_invoice_lists.Name = "Refno_Column_invoice_lists"
        Me.Refno_Column_invoice_lists.Visible = False
        '
        'Description_Column_invoice_lists
        '
        Me.Description_Column_invoice_lists.DataPropertyName = "description"
        Me.Description_Column_invoice_lists.HeaderText = "Comments"
        Me.Description_Column_invoice_lists.Name = "Description_Column_invoice_lists"
        Me.Description_Column_invoice_lists.Visible = False
        '
        'ClientID_Column_invoice_lists
        '
        Me.ClientID_Column_invoice_lists.DataPropertyName = "clientID"
        Me.ClientID_Column_invoice_lists.HeaderText = "Buyer ID"
        Me.ClientID_Column_invoice_lists.Name = "ClientID_Column_invoice_lists"
        '
        'Type_Column_invoice_lists
        '
        Me.Type_Column_invoice_lists.DataPropertyName = "type"
        Me.Type_Column_invoice_lists.HeaderText = "INV Type"
        Me.Type_Column_invoice_lists.Name = "Type_Column_invoice_lists"
        Me.Type_Column_invoice_lists.Visible = False
        '
        'DeliveryAddress_Column_invoice_lists
        '
        Me.DeliveryAddress_Column_invoice_lists.DataPropertyName = "deliveryAddress"
        Me.DeliveryAddress_Column_invoice_lists.HeaderText = "Delivery Address"
        Me.DeliveryAddress_Column_invoice_lists.Name = "DeliveryAddress_Column_invoice_lists"
        Me.DeliveryAddress_Column_invoice_lists.Visible = False
        '
        'BillingAddress_Column_invoice_lists
        '
        Me.BillingAddress_Column_invoice_lists.DataPropertyName = "BillingAddress"
        Me.BillingAddress_Column_invoice_lists.HeaderText = "Billing Address"
        Me.BillingAddress_Column_invoice_lists.Name = "BillingAddress_Column_invoice_lists"
        Me.BillingAddress_Column_invoice_lists.Visible = False
        '
        'DebitInvAccountID_Column_invoice_lists
        '
        Me.DebitInvAccountID_Column_invoice_lists.DataPropertyName = "DebitInvAccountID"
        Me.DebitInvAccountID_Column_invoice_lists.HeaderText = "DebitInvAccountID"
        Me.DebitInvAccountID_Column_invoice_lists.Name = "DebitInvAccountID_Column_invoice_lists"
        Me.DebitInvAccountID_Column_invoice_lists.Visible = False
        '
        'CreditInvAccountID_Column_invoice_lists
        '
        Me.CreditInvAccountID_Column_invoice_lists.DataPropertyName = "CreditInvAccountID"
        Me.CreditInvAccountID_Column_invoice_lists.HeaderText = "CreditInvAccountID"
        Me.CreditInvAccountID_Column_invoice_lists.Name = "CreditInvAccountID_Column_invoice_lists"
        Me.CreditInvAccountID_Column_invoice_lists.Visible = False
        '
        'CurrencyID_Column_invoice_lists
        '
        Me.CurrencyID_Column_invoice_lists.DataPropertyName = "CurrencyID"
        Me.CurrencyID_Column_invoice_lists.HeaderText = "Currentcy ID"
        Me.CurrencyID_Column_invoice_lists.Name = "CurrencyID_Column_invoice_lists"
        Me.CurrencyID_Column_invoice_lists.Visible = False
        '
        'BranchIDDataGridViewTextBoxColumn
        '
        Me.BranchIDDataGridViewTextBoxColumn.DataPropertyName = "BranchID"
        Me.BranchIDDataGridViewTextBoxColumn.HeaderText = "Branch ID"
        Me.BranchIDDataGridViewTextBoxColumn.Name = "BranchIDDataGridViewTextBoxColumn"
        Me.BranchIDDataGridViewTextBoxColumn.Visible = False
        '
        'SalesPersonID_Column_invoice_lists
        '
        Me.SalesPersonID_Column_invoice_lists.DataPropertyName = "SalesPersonID"
        Me.SalesPersonID_Column_invoice_lists.HeaderText = "Salesperson ID"
        Me.SalesPersonID_Column_invoice_lists.Name = "SalesPersonID_Column_invoice_lists"
        Me.SalesPersonID_Column_invoice_lists.Visible = False
        '
        'VisitorID_Column_invoice_lists
        '
        Me.VisitorID_Column_invoice_lists.DataPropertyName = "VisitorID"
        Me.VisitorID_Column_invoice_lists.HeaderText = "Marketer ID"
        Me.VisitorID_Column_invoice_lists.Name = "VisitorID_Column_invoice_lists"
        Me.VisitorID_Column_invoice_lists.Visible = False
        '
        'VisitorPercent_Column_invoice_lists
        '
        Me.VisitorPercent_Column_invoice_lists.DataPropertyName = "VisitorPercent"
        Me.VisitorPercent_Column_invoice_lists.HeaderText = "Marketer % Commision"
        Me.VisitorPercent_Column_invoice_lists.Name = "VisitorPercent_Column_invoice_lists"
        Me.VisitorPercent_Column_invoice_lists.Visible = False
        '
        'SalesPersonPercent_Column_invoice_lists
        '
        Me.SalesPersonPercent_Column_invoice_lists.DataPropertyName = "SalesPersonPercent"
        Me.SalesPersonPercent_Column_invoice_lists.HeaderText = "Salesperson % Commision"
        Me.SalesPersonPercent_Column_invoice_lists.Name = "SalesPersonPercent_Column_invoice_lists"
        Me.SalesPersonPercent_Column_invoice_lists.Visible = False
        '
        'FrieghtCharge_Column_invoice_lists
        '
        Me.FrieghtCharge_Column_invoice_lists.DataPropertyName = "FrieghtCharge"
        Me.FrieghtCharge_Column_invoice_lists.HeaderText = "Freight Charge"
        Me.FrieghtCharge_Column_invoice_lists.Name = "FrieghtCharge_Column_invoice_lists"
        Me.FrieghtCharge_Column_invoice_lists.Visible = False
        '
        'TaxID_Column_invoice_lists
        '
        Me.TaxID_Column_invoice_lists.DataPropertyName = "TaxID"
        Me.TaxID_Column_invoice_lists.HeaderText = "Tax ID"
        Me.TaxID_Column_invoice_lists.Name = "TaxID_Column_invoice_lists"
        Me.TaxID_Column_invoice_lists.Visible = False
        '
        'TaxAmount_Column_invoice_lists
        '
        Me.TaxAmount_Column_invoice_lists.DataPropertyName = "TaxAmount"
        Me.TaxAmount_Column_invoice_lists.HeaderText = "Tax Amount"
        Me.TaxAmount_Column_invoice_lists.Name = "TaxAmount_Column_invoice_lists"
        Me.TaxAmount_Column_invoice_lists.Visible = False
        '
        'DiscountPercent_Column_invoice_lists
        '
        Me.DiscountPercent_Column_invoice_lists.DataPropertyName = "DiscountPercent"
        Me.DiscountPercent_Column_invoice_lists.HeaderText = "% Discount"
        Me.DiscountPercent_Column_invoice_lists.Name = "DiscountPercent_Column_invoice_lists"
        Me.DiscountPercent_Column_invoice_lists.Visible = False
        '
        'DiscountAmount_Column_invoice_lists
        '
        Me.DiscountAmount_Column_invoice_lists.DataPropertyName = "DiscountAmount"
        Me.DiscountAmount_Column_invoice_lists.HeaderText = "Dis Amount"
        Me.DiscountAmount_Column_invoice_lists.Name = "DiscountAmount_Column_invoice_lists"
        Me.DiscountAmount_Column_invoice_lists.Visible = False
        '
        'WagePercent_Column_invoice_lists
        '
        Me.WagePercent_Column_invoice_lists.DataPropertyName = "WagePercent"
        Me.WagePercent_Column_invoice_lists.HeaderText = "Wage %"
        Me.WagePercent_Column_invoice_lists.Name = "WagePercent_Column_invoice_lists"
        Me.WagePercent_Column_invoice_lists.Visible = False
        '
        'WageAmount_Column_invoice_lists
        '
        Me.WageAmount_Column_invoice_lists.DataPropertyName = "WageAmount"
        Me.WageAmount_Column_invoice_lists.HeaderText = "Wage Amnt"
        Me.WageAmount_Column_invoice_lists.Name = "WageAmount_Column_invoice_lists"
        Me.WageAmount_Column_invoice_lists.Visible = False
        '
        'PrintTextHeader_Column_invoice_lists
        '
        Me.PrintTextHeader_Column_invoice_lists.DataPropertyName = "PrintTextHeader"
        Me.PrintTextHeader_Column_invoice_lists.HeaderText = "Header txt"
        Me.PrintTextHeader_Column_invoice_lists.Name = "PrintTextHeader_Column_invoice_lists"
        Me.PrintTextHeader_Column_invoice_lists.Visible = False
        '
        'PrintTextFooter_Column_invoice_lists
        '
        Me.PrintTextFooter_Column_invoice_lists.DataPropertyName = "PrintTextFooter"
        Me.PrintTextFooter_Column_invoice_lists.HeaderText = "Footer txt"
        Me.PrintTextFooter_Column_invoice_lists.Name = "PrintTextFooter_Column_invoice_lists"
        Me.PrintTextFooter_Column_invoice_lists.Visible = False
        '
        'CashAmountGot_Column_invoice_lists
        '
        Me.CashAmountGot_Column_invoice_lists.DataPropertyName = "CashAmountGot"
        Me.CashAmountGot_Column_invoice_lists.HeaderText = "Received Cash"
        Me.CashAmountGot_Column_invoice_lists.Name = "CashAmountGot_Column_invoice_lists"
        Me.CashAmountGot_Column_invoice_lists.Visible = False
        '
        'CheckAmountGot_Column_invoice_lists
        '
        Me.CheckAmountGot_Column_invoice_lists.DataPropertyName = "CheckAmountGot"
        Me.CheckAmountGot_Column_invoice_lists.HeaderText = "Cheq Received"
        Me.CheckAmountGot_Column_invoice_lists.Name = "CheckAmountGot_Column_invoice_lists"
        Me.CheckAmountGot_Column_invoice_lists.Visible = False
        '
        'ATMAmountGot_Column_invoice_lists
        '
        Me.ATMAmountGot_Column_invoice_lists.DataPropertyName = "ATMAmountGot"
        Me.ATMAmountGot_Column_invoice_lists.HeaderText = "POS received"
        Me.ATMAmountGot_Column_invoice_lists.Name = "ATMAmountGot_Column_invoice_lists"
        Me.ATMAmountGot_Column_invoice_lists.Visible = False
        '
        'ImageAlbum_Column_invoice_lists
        '
        Me.ImageAlbum_Column_invoice_lists.DataPropertyName = "ImageAlbum"
        Me.ImageAlbum_Column_invoice_lists.HeaderText = "Album ID"
        Me.ImageAlbum_Column_invoice_lists.Name = "ImageAlbum_Column_invoice_lists"
        Me.ImageAlbum_Column_invoice_lists.Visible = False
        '
        'CashRegisterID_Column_invoice_lists
        '
        Me.CashRegisterID_Column_invoice_lists.DataPropertyName = "CashRegisterID"
        Me.CashRegisterID_Column_invoice_lists.HeaderText = "Cash register ID"
        Me.CashRegisterID_Column_invoice_lists.Name = "CashRegisterID_Column_invoice_lists"
        Me.CashRegisterID_Column_invoice_lists.Visible = False
        '
        'InvoiceheaderBindingSource
        '
        Me.InvoiceheaderBindingSource.DataMember = "Invoice_header"
        Me.InvoiceheaderBindingSource.DataSource = Me.DataSet_invoice
        '
        'TextBox_marketer
        '
        Me.TextBox_marketer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox_marketer.Location = New System.Drawing.Point(178, 417)
        Me.TextBox_marketer.Name = "TextBox_marketer"
        Me.TextBox_marketer.Size = New System.Drawing.Size(294, 20)
        Me.TextBox_marketer.TabIndex = 58
        '
        'Tx_SalesPersonName
        '
        Me.Tx_SalesPersonName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tx_SalesPersonName.Location = New System.Drawing.Point(156, 100)
        Me.Tx_SalesPersonName.Name = "Tx_SalesPersonName"
        Me.Tx_SalesPersonName.Size = New System.Drawing.Size(289, 20)
        Me.Tx_SalesPersonName.TabIndex = 59
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(178, 445)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 13)
        Me.Label17.TabIndex = 63
        Me.Label17.Text = "POS name"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.tx_comments)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.tx_voucherNo)
        Me.GroupBox1.Controls.Add(Me.tx_invoiceno)
        Me.GroupBox1.Controls.Add(Me.Tx_SalesPersonName)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.tx_salesperson_id)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Location = New System.Drawing.Point(22, 49)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(455, 128)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Purchase voucher information"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(76, 47)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 1
        '
        'tx_comments
        '
        Me.tx_comments.Location = New System.Drawing.Point(76, 74)
        Me.tx_comments.Name = "tx_comments"
        Me.tx_comments.Size = New System.Drawing.Size(369, 20)
        Me.tx_comments.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 71
        Me.Label4.Text = "Comments:"
        '
        'tx_voucherNo
        '
        Me.tx_voucherNo.Enabled = False
        Me.tx_voucherNo.Location = New System.Drawing.Point(345, 18)
        Me.tx_voucherNo.Name = "tx_voucherNo"
        Me.tx_voucherNo.Size = New System.Drawing.Size(100, 20)
        Me.tx_voucherNo.TabIndex = 0
        '
        'tx_invoiceno
        '
        Me.tx_invoiceno.Location = New System.Drawing.Point(76, 18)
        Me.tx_invoiceno.Name = "tx_invoiceno"
        Me.tx_invoiceno.Size = New System.Drawing.Size(100, 20)
        Me.tx_invoiceno.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(288, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 73
        Me.Label5.Text = "System ID:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "Purchase No:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(39, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 67
        Me.Label2.Text = "Date:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "Account #:"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox2.Controls.Add(Me.Tx_deliveryAddress)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Tx_Buyer_address)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Tx_Buyer_phone)
        Me.GroupBox2.Controls.Add(Me.Tx_BuyerName)
        Me.GroupBox2.Controls.Add(Me.tx_buyerID)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Location = New System.Drawing.Point(483, 58)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(493, 119)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Supplier information"
        '
        'Tx_deliveryAddress
        '
        Me.Tx_deliveryAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_deliveryAddress.Location = New System.Drawing.Point(74, 92)
        Me.Tx_deliveryAddress.Name = "Tx_deliveryAddress"
        Me.Tx_deliveryAddress.Size = New System.Drawing.Size(407, 20)
        Me.Tx_deliveryAddress.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(19, 94)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(50, 13)
        Me.Label16.TabIndex = 90
        Me.Label16.Text = "Delivery:"
        '
        'Tx_Buyer_address
        '
        Me.Tx_Buyer_address.Location = New System.Drawing.Point(74, 69)
        Me.Tx_Buyer_address.Name = "Tx_Buyer_address"
        Me.Tx_Buyer_address.Size = New System.Drawing.Size(407, 20)
        Me.Tx_Buyer_address.TabIndex = 3
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(19, 71)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(50, 13)
        Me.Label19.TabIndex = 88
        Me.Label19.Text = "Address:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(28, 50)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 13)
        Me.Label18.TabIndex = 87
        Me.Label18.Text = "Phone:"
        '
        'Tx_Buyer_phone
        '
        Me.Tx_Buyer_phone.Location = New System.Drawing.Point(73, 46)
        Me.Tx_Buyer_phone.Name = "Tx_Buyer_phone"
        Me.Tx_Buyer_phone.Size = New System.Drawing.Size(144, 20)
        Me.Tx_Buyer_phone.TabIndex = 2
        '
        'Tx_BuyerName
        '
        Me.Tx_BuyerName.Location = New System.Drawing.Point(252, 11)
        Me.Tx_BuyerName.Name = "Tx_BuyerName"
        Me.Tx_BuyerName.Size = New System.Drawing.Size(229, 20)
        Me.Tx_BuyerName.TabIndex = 1
        '
        'tx_buyerID
        '
        Me.tx_buyerID.Location = New System.Drawing.Point(74, 11)
        Me.tx_buyerID.Name = "tx_buyerID"
        Me.tx_buyerID.Size = New System.Drawing.Size(99, 20)
        Me.tx_buyerID.TabIndex = 0
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(216, 14)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(38, 13)
        Me.Label15.TabIndex = 86
        Me.Label15.Text = "Name:"
        '
        'invoice_detailsBindingSource
        '
        Me.invoice_detailsBindingSource.DataMember = "invoice_details"
        Me.invoice_detailsBindingSource.DataSource = Me.DataSet_invoice
        '
        'Invoice_detailsTableAdapter
        '
        Me.Invoice_detailsTableAdapter.ClearBeforeFill = True
        '
        'Invoice_headerTableAdapter
        '
        Me.Invoice_headerTableAdapter.ClearBeforeFill = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(145, 355)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox1.TabIndex = 64
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox1.Visible = False
        '
        'Tx_subTotal
        '
        Me.Tx_subTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_subTotal.Location = New System.Drawing.Point(894, 409)
        Me.Tx_subTotal.Name = "Tx_subTotal"
        Me.Tx_subTotal.Size = New System.Drawing.Size(150, 20)
        Me.Tx_subTotal.TabIndex = 66
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(859, 509)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 13)
        Me.Label13.TabIndex = 65
        Me.Label13.Text = "Total :"
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(710, 36)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(174, 13)
        Me.Label14.TabIndex = 68
        Me.Label14.Text = "Selected Currency for this Invoice:"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(888, 33)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(87, 21)
        Me.ComboBox1.TabIndex = 67
        '
        'Form_purchase
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1058, 563)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Tx_subTotal)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBox_marketer)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.tx_discount)
        Me.Controls.Add(Me.tx_taxAmount)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Tx_Total)
        Me.Controls.Add(Me.Tx_extra)
        Me.Controls.Add(Me.BT_Print)
        Me.Controls.Add(Me.BT_list)
        Me.Controls.Add(Me.Bt_new)
        Me.Controls.Add(Me.BT_post)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_purchase"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Purchase Invoice"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicedetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_invoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoiceheaderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.invoice_detailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BT_post As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Bt_new As System.Windows.Forms.Button
    Friend WithEvents BT_list As System.Windows.Forms.Button
    Friend WithEvents BT_Print As System.Windows.Forms.Button
    Friend WithEvents Tx_extra As System.Windows.Forms.TextBox
    Friend WithEvents Tx_Total As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tx_taxAmount As System.Windows.Forms.TextBox
    Friend WithEvents tx_discount As System.Windows.Forms.TextBox
    Friend WithEvents tx_salesperson_id As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_invoice As talvovio.DataSet_invoice
    Friend WithEvents InvoicedetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Invoice_detailsTableAdapter As talvovio.DataSet_invoiceTableAdapters.invoice_detailsTableAdapter
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents invoice_detailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents InvoiceheaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Invoice_headerTableAdapter As talvovio.DataSet_invoiceTableAdapters.Invoice_headerTableAdapter
    Friend WithEvents TextBox_marketer As System.Windows.Forms.TextBox
    Friend WithEvents Tx_SalesPersonName As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tx_comments As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tx_voucherNo As System.Windows.Forms.TextBox
    Friend WithEvents tx_invoiceno As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Tx_Buyer_phone As System.Windows.Forms.TextBox
    Friend WithEvents Tx_BuyerName As System.Windows.Forms.TextBox
    Friend WithEvents tx_buyerID As System.Windows.Forms.TextBox
    Friend WithEvents Tx_Buyer_address As System.Windows.Forms.TextBox
    Friend WithEvents SalesLoad_Column As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Id_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Date_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Fdate_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Invno_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Refno_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Description_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ClientID_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Type_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeliveryAddress_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BillingAddress_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DebitInvAccountID_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreditInvAccountID_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrencyID_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BranchIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesPersonID_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VisitorID_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VisitorPercent_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesPersonPercent_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FrieghtCharge_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxID_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxAmount_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountPercent_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiscountAmount_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WagePercent_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WageAmount_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrintTextHeader_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrintTextFooter_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CashAmountGot_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckAmountGot_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ATMAmountGot_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImageAlbum_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CashRegisterID_Column_invoice_lists As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Tx_deliveryAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Tx_subTotal As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Sortno_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StoreID_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemID_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemDescrption_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qty_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Price_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Discount_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_Currency As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Total_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SerialnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Id_Column As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
