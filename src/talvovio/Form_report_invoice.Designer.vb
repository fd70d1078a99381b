Namespace talvovio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_report_invoice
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
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_report_invoice))
        Me.invoice_detailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_invoice = New talvovio.DataSet_invoice()
        Me.Tx_invoiceID = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Tx_deliveryAddress = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Tx_Buyer_address = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Tx_Buyer_phone = New System.Windows.Forms.TextBox()
        Me.Tx_BuyerName = New System.Windows.Forms.TextBox()
        Me.tx_buyerID = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button_preview = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Tx_FDate = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.tx_comments = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tx_voucherNo = New System.Windows.Forms.TextBox()
        Me.tx_invoiceno = New System.Windows.Forms.TextBox()
        Me.Tx_SalesPersonName = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tx_salesperson_id = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Tx_subTotal = New System.Windows.Forms.TextBox()
        Me.tx_discount = New System.Windows.Forms.TextBox()
        Me.tx_taxAmount = New System.Windows.Forms.TextBox()
        Me.Tx_Total = New System.Windows.Forms.TextBox()
        Me.Tx_extra = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox_printing = New System.Windows.Forms.GroupBox()
        Me.ProgressBar_print = New System.Windows.Forms.ProgressBar()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoiceIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sortno_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Qty_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Price_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StoreIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Discount_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxAmountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnitIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CartonsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InCartonsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalinCartonsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Total_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Image1DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Image2DataGridViewImageColumn = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ImageidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WidthDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HeightDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LenghtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SizeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WageDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WagePercentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColorDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShapeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaleConditionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemDescrptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SerialnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrencyIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrencyRateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RowbalanceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VtypeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InvoicedetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Invoice_detailsTableAdapter = New talvovio.DataSet_invoiceTableAdapters.invoice_detailsTableAdapter()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.invoice_DataSet_details = New talvovio.invoice_DataSet_details()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.CheckBox_logo = New System.Windows.Forms.CheckBox()
        Me.Bt_print_onScreen = New System.Windows.Forms.Button()
        CType(Me.invoice_detailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_invoice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox_printing.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InvoicedetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.invoice_DataSet_details, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'invoice_detailsBindingSource
        '
        Me.invoice_detailsBindingSource.DataMember = "invoice_details"
        Me.invoice_detailsBindingSource.DataSource = Me.DataSet_invoice
        '
        'DataSet_invoice
        '
        Me.DataSet_invoice.DataSetName = "DataSet_invoice"
        Me.DataSet_invoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tx_invoiceID
        '
        Me.Tx_invoiceID.Location = New System.Drawing.Point(76, 6)
        Me.Tx_invoiceID.Name = "Tx_invoiceID"
        Me.Tx_invoiceID.Size = New System.Drawing.Size(100, 20)
        Me.Tx_invoiceID.TabIndex = 1
        Me.Tx_invoiceID.Text = "1"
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
        Me.GroupBox2.Location = New System.Drawing.Point(714, 191)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(493, 111)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Buyer"
        '
        'Tx_deliveryAddress
        '
        Me.Tx_deliveryAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_deliveryAddress.Location = New System.Drawing.Point(74, 81)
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
        Me.Tx_Buyer_address.Location = New System.Drawing.Point(74, 58)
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
        Me.Tx_Buyer_phone.Location = New System.Drawing.Point(73, 35)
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
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "Account #:"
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
        'Button_preview
        '
        Me.Button_preview.Location = New System.Drawing.Point(181, 3)
        Me.Button_preview.Name = "Button_preview"
        Me.Button_preview.Size = New System.Drawing.Size(101, 23)
        Me.Button_preview.TabIndex = 5
        Me.Button_preview.Text = "Show Preview"
        Me.Button_preview.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Tx_FDate)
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
        Me.GroupBox1.Location = New System.Drawing.Point(714, 47)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(455, 128)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Invoice"
        '
        'Tx_FDate
        '
        Me.Tx_FDate.Location = New System.Drawing.Point(76, 43)
        Me.Tx_FDate.Name = "Tx_FDate"
        Me.Tx_FDate.Size = New System.Drawing.Size(100, 20)
        Me.Tx_FDate.TabIndex = 74
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(245, 42)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 1
        '
        'tx_comments
        '
        Me.tx_comments.Location = New System.Drawing.Point(76, 64)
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
        'Tx_SalesPersonName
        '
        Me.Tx_SalesPersonName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Tx_SalesPersonName.Location = New System.Drawing.Point(156, 87)
        Me.Tx_SalesPersonName.Name = "Tx_SalesPersonName"
        Me.Tx_SalesPersonName.Size = New System.Drawing.Size(289, 20)
        Me.Tx_SalesPersonName.TabIndex = 59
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
        Me.Label1.Location = New System.Drawing.Point(11, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(62, 13)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "Invoice No:"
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
        'tx_salesperson_id
        '
        Me.tx_salesperson_id.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tx_salesperson_id.Location = New System.Drawing.Point(77, 88)
        Me.tx_salesperson_id.Name = "tx_salesperson_id"
        Me.tx_salesperson_id.Size = New System.Drawing.Size(73, 20)
        Me.tx_salesperson_id.TabIndex = 25
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(1, 92)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Sales Person:"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(1082, 12)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(87, 21)
        Me.ComboBox1.TabIndex = 68
        '
        'Tx_subTotal
        '
        Me.Tx_subTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_subTotal.Location = New System.Drawing.Point(430, 437)
        Me.Tx_subTotal.Name = "Tx_subTotal"
        Me.Tx_subTotal.Size = New System.Drawing.Size(150, 20)
        Me.Tx_subTotal.TabIndex = 78
        '
        'tx_discount
        '
        Me.tx_discount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tx_discount.Location = New System.Drawing.Point(688, 440)
        Me.tx_discount.Name = "tx_discount"
        Me.tx_discount.Size = New System.Drawing.Size(150, 20)
        Me.tx_discount.TabIndex = 76
        '
        'tx_taxAmount
        '
        Me.tx_taxAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tx_taxAmount.Location = New System.Drawing.Point(688, 464)
        Me.tx_taxAmount.Name = "tx_taxAmount"
        Me.tx_taxAmount.Size = New System.Drawing.Size(150, 20)
        Me.tx_taxAmount.TabIndex = 75
        '
        'Tx_Total
        '
        Me.Tx_Total.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_Total.Enabled = False
        Me.Tx_Total.Location = New System.Drawing.Point(688, 490)
        Me.Tx_Total.Name = "Tx_Total"
        Me.Tx_Total.ReadOnly = True
        Me.Tx_Total.Size = New System.Drawing.Size(150, 20)
        Me.Tx_Total.TabIndex = 74
        '
        'Tx_extra
        '
        Me.Tx_extra.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Tx_extra.Location = New System.Drawing.Point(430, 462)
        Me.Tx_extra.Name = "Tx_extra"
        Me.Tx_extra.Size = New System.Drawing.Size(150, 20)
        Me.Tx_extra.TabIndex = 73
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(644, 493)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 13)
        Me.Label13.TabIndex = 77
        Me.Label13.Text = "Total :"
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(365, 440)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 13)
        Me.Label9.TabIndex = 72
        Me.Label9.Text = "Sub Total :"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(639, 466)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 13)
        Me.Label8.TabIndex = 71
        Me.Label8.Text = "+ Tax :"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(620, 442)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 13)
        Me.Label7.TabIndex = 70
        Me.Label7.Text = "- Discount :"
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(373, 464)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 13)
        Me.Label6.TabIndex = 69
        Me.Label6.Text = "+ Extra :"
        '
        'GroupBox_printing
        '
        Me.GroupBox_printing.Controls.Add(Me.ProgressBar_print)
        Me.GroupBox_printing.Controls.Add(Me.Label25)
        Me.GroupBox_printing.Location = New System.Drawing.Point(18, 162)
        Me.GroupBox_printing.Name = "GroupBox_printing"
        Me.GroupBox_printing.Size = New System.Drawing.Size(341, 176)
        Me.GroupBox_printing.TabIndex = 1002
        Me.GroupBox_printing.TabStop = False
        Me.GroupBox_printing.Text = "Preview ..."
        Me.GroupBox_printing.Visible = False
        '
        'ProgressBar_print
        '
        Me.ProgressBar_print.Location = New System.Drawing.Point(40, 88)
        Me.ProgressBar_print.Name = "ProgressBar_print"
        Me.ProgressBar_print.Size = New System.Drawing.Size(276, 23)
        Me.ProgressBar_print.TabIndex = 1003
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.ForeColor = System.Drawing.Color.Teal
        Me.Label25.Location = New System.Drawing.Point(27, 46)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(299, 22)
        Me.Label25.TabIndex = 1002
        Me.Label25.Text = "Preparing Preview Print"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(520, -1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 1003
        Me.Button2.Text = "Print"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdDataGridViewTextBoxColumn, Me.InvoiceIDDataGridViewTextBoxColumn, Me.Sortno_Column, Me.ItemIDDataGridViewTextBoxColumn, Me.Qty_Column, Me.Price_Column, Me.StoreIDDataGridViewTextBoxColumn, Me.Discount_Column, Me.TaxAmountDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.UnitIDDataGridViewTextBoxColumn, Me.CartonsDataGridViewTextBoxColumn, Me.InCartonsDataGridViewTextBoxColumn, Me.TotalinCartonsDataGridViewTextBoxColumn, Me.Total_Column, Me.Image1DataGridViewImageColumn, Me.Image2DataGridViewImageColumn, Me.ImageidDataGridViewTextBoxColumn, Me.WidthDataGridViewTextBoxColumn, Me.HeightDataGridViewTextBoxColumn, Me.LenghtDataGridViewTextBoxColumn, Me.SizeDataGridViewTextBoxColumn, Me.WageDataGridViewTextBoxColumn, Me.WagePercentDataGridViewTextBoxColumn, Me.ColorDataGridViewTextBoxColumn, Me.ShapeDataGridViewTextBoxColumn, Me.SaleConditionDataGridViewTextBoxColumn, Me.ItemDescrptionDataGridViewTextBoxColumn, Me.SerialidDataGridViewTextBoxColumn, Me.SerialnoDataGridViewTextBoxColumn, Me.CurrencyIDDataGridViewTextBoxColumn, Me.CurrencyRateDataGridViewTextBoxColumn, Me.RowbalanceDataGridViewTextBoxColumn, Me.VtypeDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.InvoicedetailsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(714, 309)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(493, 125)
        Me.DataGridView1.TabIndex = 1005
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        '
        'InvoiceIDDataGridViewTextBoxColumn
        '
        Me.InvoiceIDDataGridViewTextBoxColumn.DataPropertyName = "invoiceID"
        Me.InvoiceIDDataGridViewTextBoxColumn.HeaderText = "invoiceID"
        Me.InvoiceIDDataGridViewTextBoxColumn.Name = "InvoiceIDDataGridViewTextBoxColumn"
        '
        'Sortno_Column
        '
        Me.Sortno_Column.DataPropertyName = "sortno"
        Me.Sortno_Column.HeaderText = "sortno"
        Me.Sortno_Column.Name = "Sortno_Column"
        '
        'ItemIDDataGridViewTextBoxColumn
        '
        Me.ItemIDDataGridViewTextBoxColumn.DataPropertyName = "itemID"
        Me.ItemIDDataGridViewTextBoxColumn.HeaderText = "itemID"
        Me.ItemIDDataGridViewTextBoxColumn.Name = "ItemIDDataGridViewTextBoxColumn"
        '
        'Qty_Column
        '
        Me.Qty_Column.DataPropertyName = "qty"
        Me.Qty_Column.HeaderText = "qty"
        Me.Qty_Column.Name = "Qty_Column"
        '
        'Price_Column
        '
        Me.Price_Column.DataPropertyName = "price"
        Me.Price_Column.HeaderText = "price"
        Me.Price_Column.Name = "Price_Column"
        '
        'StoreIDDataGridViewTextBoxColumn
        '
        Me.StoreIDDataGridViewTextBoxColumn.DataPropertyName = "StoreID"
        Me.StoreIDDataGridViewTextBoxColumn.HeaderText = "StoreID"
        Me.StoreIDDataGridViewTextBoxColumn.Name = "StoreIDDataGridViewTextBoxColumn"
        '
        'Discount_Column
        '
        Me.Discount_Column.DataPropertyName = "discount"
        Me.Discount_Column.HeaderText = "discount"
        Me.Discount_Column.Name = "Discount_Column"
        '
        'TaxAmountDataGridViewTextBoxColumn
        '
        Me.TaxAmountDataGridViewTextBoxColumn.DataPropertyName = "TaxAmount"
        Me.TaxAmountDataGridViewTextBoxColumn.HeaderText = "TaxAmount"
        Me.TaxAmountDataGridViewTextBoxColumn.Name = "TaxAmountDataGridViewTextBoxColumn"
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        '
        'UnitIDDataGridViewTextBoxColumn
        '
        Me.UnitIDDataGridViewTextBoxColumn.DataPropertyName = "unitID"
        Me.UnitIDDataGridViewTextBoxColumn.HeaderText = "unitID"
        Me.UnitIDDataGridViewTextBoxColumn.Name = "UnitIDDataGridViewTextBoxColumn"
        '
        'CartonsDataGridViewTextBoxColumn
        '
        Me.CartonsDataGridViewTextBoxColumn.DataPropertyName = "cartons"
        Me.CartonsDataGridViewTextBoxColumn.HeaderText = "cartons"
        Me.CartonsDataGridViewTextBoxColumn.Name = "CartonsDataGridViewTextBoxColumn"
        '
        'InCartonsDataGridViewTextBoxColumn
        '
        Me.InCartonsDataGridViewTextBoxColumn.DataPropertyName = "inCartons"
        Me.InCartonsDataGridViewTextBoxColumn.HeaderText = "inCartons"
        Me.InCartonsDataGridViewTextBoxColumn.Name = "InCartonsDataGridViewTextBoxColumn"
        '
        'TotalinCartonsDataGridViewTextBoxColumn
        '
        Me.TotalinCartonsDataGridViewTextBoxColumn.DataPropertyName = "TotalinCartons"
        Me.TotalinCartonsDataGridViewTextBoxColumn.HeaderText = "TotalinCartons"
        Me.TotalinCartonsDataGridViewTextBoxColumn.Name = "TotalinCartonsDataGridViewTextBoxColumn"
        '
        'Total_Column
        '
        Me.Total_Column.DataPropertyName = "Total"
        Me.Total_Column.HeaderText = "Total"
        Me.Total_Column.Name = "Total_Column"
        '
        'Image1DataGridViewImageColumn
        '
        Me.Image1DataGridViewImageColumn.DataPropertyName = "image1"
        Me.Image1DataGridViewImageColumn.HeaderText = "image1"
        Me.Image1DataGridViewImageColumn.Name = "Image1DataGridViewImageColumn"
        '
        'Image2DataGridViewImageColumn
        '
        Me.Image2DataGridViewImageColumn.DataPropertyName = "image2"
        Me.Image2DataGridViewImageColumn.HeaderText = "image2"
        Me.Image2DataGridViewImageColumn.Name = "Image2DataGridViewImageColumn"
        '
        'ImageidDataGridViewTextBoxColumn
        '
        Me.ImageidDataGridViewTextBoxColumn.DataPropertyName = "imageid"
        Me.ImageidDataGridViewTextBoxColumn.HeaderText = "imageid"
        Me.ImageidDataGridViewTextBoxColumn.Name = "ImageidDataGridViewTextBoxColumn"
        '
        'WidthDataGridViewTextBoxColumn
        '
        Me.WidthDataGridViewTextBoxColumn.DataPropertyName = "width"
        Me.WidthDataGridViewTextBoxColumn.HeaderText = "width"
        Me.WidthDataGridViewTextBoxColumn.Name = "WidthDataGridViewTextBoxColumn"
        '
        'HeightDataGridViewTextBoxColumn
        '
        Me.HeightDataGridViewTextBoxColumn.DataPropertyName = "height"
        Me.HeightDataGridViewTextBoxColumn.HeaderText = "height"
        Me.HeightDataGridViewTextBoxColumn.Name = "HeightDataGridViewTextBoxColumn"
        '
        'LenghtDataGridViewTextBoxColumn
        '
        Me.LenghtDataGridViewTextBoxColumn.DataPropertyName = "lenght"
        Me.LenghtDataGridViewTextBoxColumn.HeaderText = "lenght"
        Me.LenghtDataGridViewTextBoxColumn.Name = "LenghtDataGridViewTextBoxColumn"
        '
        'SizeDataGridViewTextBoxColumn
        '
        Me.SizeDataGridViewTextBoxColumn.DataPropertyName = "size"
        Me.SizeDataGridViewTextBoxColumn.HeaderText = "size"
        Me.SizeDataGridViewTextBoxColumn.Name = "SizeDataGridViewTextBoxColumn"
        '
        'WageDataGridViewTextBoxColumn
        '
        Me.WageDataGridViewTextBoxColumn.DataPropertyName = "wage"
        Me.WageDataGridViewTextBoxColumn.HeaderText = "wage"
        Me.WageDataGridViewTextBoxColumn.Name = "WageDataGridViewTextBoxColumn"
        '
        'WagePercentDataGridViewTextBoxColumn
        '
        Me.WagePercentDataGridViewTextBoxColumn.DataPropertyName = "WagePercent"
        Me.WagePercentDataGridViewTextBoxColumn.HeaderText = "WagePercent"
        Me.WagePercentDataGridViewTextBoxColumn.Name = "WagePercentDataGridViewTextBoxColumn"
        '
        'ColorDataGridViewTextBoxColumn
        '
        Me.ColorDataGridViewTextBoxColumn.DataPropertyName = "color"
        Me.ColorDataGridViewTextBoxColumn.HeaderText = "color"
        Me.ColorDataGridViewTextBoxColumn.Name = "ColorDataGridViewTextBoxColumn"
        '
        'ShapeDataGridViewTextBoxColumn
        '
        Me.ShapeDataGridViewTextBoxColumn.DataPropertyName = "shape"
        Me.ShapeDataGridViewTextBoxColumn.HeaderText = "shape"
        Me.ShapeDataGridViewTextBoxColumn.Name = "ShapeDataGridViewTextBoxColumn"
        '
        'SaleConditionDataGridViewTextBoxColumn
        '
        Me.SaleConditionDataGridViewTextBoxColumn.DataPropertyName = "SaleCondition"
        Me.SaleConditionDataGridViewTextBoxColumn.HeaderText = "SaleCondition"
        Me.SaleConditionDataGridViewTextBoxColumn.Name = "SaleConditionDataGridViewTextBoxColumn"
        '
        'ItemDescrptionDataGridViewTextBoxColumn
        '
        Me.ItemDescrptionDataGridViewTextBoxColumn.DataPropertyName = "itemDescrption"
        Me.ItemDescrptionDataGridViewTextBoxColumn.HeaderText = "itemDescrption"
        Me.ItemDescrptionDataGridViewTextBoxColumn.Name = "ItemDescrptionDataGridViewTextBoxColumn"
        '
        'SerialidDataGridViewTextBoxColumn
        '
        Me.SerialidDataGridViewTextBoxColumn.DataPropertyName = "serialid"
        Me.SerialidDataGridViewTextBoxColumn.HeaderText = "serialid"
        Me.SerialidDataGridViewTextBoxColumn.Name = "SerialidDataGridViewTextBoxColumn"
        '
        'SerialnoDataGridViewTextBoxColumn
        '
        Me.SerialnoDataGridViewTextBoxColumn.DataPropertyName = "serialno"
        Me.SerialnoDataGridViewTextBoxColumn.HeaderText = "serialno"
        Me.SerialnoDataGridViewTextBoxColumn.Name = "SerialnoDataGridViewTextBoxColumn"
        '
        'CurrencyIDDataGridViewTextBoxColumn
        '
        Me.CurrencyIDDataGridViewTextBoxColumn.DataPropertyName = "currencyID"
        Me.CurrencyIDDataGridViewTextBoxColumn.HeaderText = "currencyID"
        Me.CurrencyIDDataGridViewTextBoxColumn.Name = "CurrencyIDDataGridViewTextBoxColumn"
        '
        'CurrencyRateDataGridViewTextBoxColumn
        '
        Me.CurrencyRateDataGridViewTextBoxColumn.DataPropertyName = "CurrencyRate"
        Me.CurrencyRateDataGridViewTextBoxColumn.HeaderText = "CurrencyRate"
        Me.CurrencyRateDataGridViewTextBoxColumn.Name = "CurrencyRateDataGridViewTextBoxColumn"
        '
        'RowbalanceDataGridViewTextBoxColumn
        '
        Me.RowbalanceDataGridViewTextBoxColumn.DataPropertyName = "row_balance"
        Me.RowbalanceDataGridViewTextBoxColumn.HeaderText = "row_balance"
        Me.RowbalanceDataGridViewTextBoxColumn.Name = "RowbalanceDataGridViewTextBoxColumn"
        '
        'VtypeDataGridViewTextBoxColumn
        '
        Me.VtypeDataGridViewTextBoxColumn.DataPropertyName = "vtype"
        Me.VtypeDataGridViewTextBoxColumn.HeaderText = "vtype"
        Me.VtypeDataGridViewTextBoxColumn.Name = "VtypeDataGridViewTextBoxColumn"
        '
        'InvoicedetailsBindingSource
        '
        Me.InvoicedetailsBindingSource.DataMember = "invoice_details"
        Me.InvoicedetailsBindingSource.DataSource = Me.DataSet_invoice
        '
        'Invoice_detailsTableAdapter
        '
        Me.Invoice_detailsTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.invoice_detailsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "talvovio.print_invoice.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(373, 35)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ReportViewer1.ShowBackButton = False
        Me.ReportViewer1.ShowFindControls = False
        Me.ReportViewer1.ShowStopButton = False
        Me.ReportViewer1.Size = New System.Drawing.Size(324, 444)
        Me.ReportViewer1.TabIndex = 1006
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(13, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(62, 13)
        Me.Label10.TabIndex = 1007
        Me.Label10.Text = "Invoice No:"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(695, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 1008
        Me.Button3.Text = "Export dialog"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource2.Name = "DataSet1"
        ReportDataSource2.Value = Me.invoice_detailsBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "talvovio.print_invoice_7cm.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(12, 35)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(357, 476)
        Me.ReportViewer2.TabIndex = 1011
        '
        'invoice_DataSet_details
        '
        Me.invoice_DataSet_details.DataSetName = "invoice_DataSet_details"
        Me.invoice_DataSet_details.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(761, 440)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 1013
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDocument1
        '
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'CheckBox_logo
        '
        Me.CheckBox_logo.AutoSize = True
        Me.CheckBox_logo.Checked = True
        Me.CheckBox_logo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_logo.Location = New System.Drawing.Point(303, 8)
        Me.CheckBox_logo.Name = "CheckBox_logo"
        Me.CheckBox_logo.Size = New System.Drawing.Size(54, 17)
        Me.CheckBox_logo.TabIndex = 1016
        Me.CheckBox_logo.Text = "Logo?"
        Me.CheckBox_logo.UseVisualStyleBackColor = True
        '
        'Bt_print_onScreen
        '
        Me.Bt_print_onScreen.Location = New System.Drawing.Point(282, 476)
        Me.Bt_print_onScreen.Name = "Bt_print_onScreen"
        Me.Bt_print_onScreen.Size = New System.Drawing.Size(75, 23)
        Me.Bt_print_onScreen.TabIndex = 1017
        Me.Bt_print_onScreen.Text = "Print"
        Me.Bt_print_onScreen.UseVisualStyleBackColor = True
        '
        'Form_report_invoice
        '
        Me.AcceptButton = Me.Button_preview
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(374, 523)
        Me.Controls.Add(Me.Bt_print_onScreen)
        Me.Controls.Add(Me.CheckBox_logo)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.GroupBox_printing)
        Me.Controls.Add(Me.ReportViewer2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Tx_subTotal)
        Me.Controls.Add(Me.tx_discount)
        Me.Controls.Add(Me.tx_taxAmount)
        Me.Controls.Add(Me.Tx_Total)
        Me.Controls.Add(Me.Tx_extra)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button_preview)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Tx_invoiceID)
        Me.Controls.Add(Me.ReportViewer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_report_invoice"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Print Invoice No"
        CType(Me.invoice_detailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_invoice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox_printing.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InvoicedetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.invoice_DataSet_details, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Tx_invoiceID As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Tx_deliveryAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Tx_Buyer_address As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Tx_Buyer_phone As System.Windows.Forms.TextBox
    Friend WithEvents Tx_BuyerName As System.Windows.Forms.TextBox
    Friend WithEvents tx_buyerID As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button_preview As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents tx_comments As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tx_voucherNo As System.Windows.Forms.TextBox
    Friend WithEvents tx_invoiceno As System.Windows.Forms.TextBox
    Friend WithEvents Tx_SalesPersonName As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tx_salesperson_id As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Tx_subTotal As System.Windows.Forms.TextBox
    Friend WithEvents tx_discount As System.Windows.Forms.TextBox
    Friend WithEvents tx_taxAmount As System.Windows.Forms.TextBox
    Friend WithEvents Tx_Total As System.Windows.Forms.TextBox
    Friend WithEvents Tx_extra As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_printing As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar_print As System.Windows.Forms.ProgressBar
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_invoice As talvovio.DataSet_invoice
    Friend WithEvents InvoicedetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Invoice_detailsTableAdapter As talvovio.DataSet_invoiceTableAdapters.invoice_detailsTableAdapter
    Friend WithEvents IdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InvoiceIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sortno_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Qty_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Price_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StoreIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Discount_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxAmountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CartonsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InCartonsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalinCartonsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Total_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Image1DataGridViewImageColumn As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Image2DataGridViewImageColumn As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ImageidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WidthDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HeightDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LenghtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SizeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WageDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WagePercentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColorDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShapeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SaleConditionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemDescrptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SerialidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SerialnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrencyIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrencyRateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RowbalanceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VtypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents invoice_detailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents invoice_DataSet_details As talvovio.invoice_DataSet_details
    Friend WithEvents Tx_FDate As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents CheckBox_logo As System.Windows.Forms.CheckBox
    Friend WithEvents Bt_print_onScreen As System.Windows.Forms.Button
End Class
End Namespace
