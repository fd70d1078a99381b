Namespace talvovio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_goods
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_goods))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column_select = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.IdData_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Userid_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Model_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Brand_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Image_Column = New System.Windows.Forms.DataGridViewImageColumn()
        Me.imageID_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.serialID_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.barcode1_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.partno_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.country_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_items = New talvovio.DataSet_items()
        Me.ImagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SerialsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AssembliesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Bt_New = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.BT_Save = New System.Windows.Forms.Button()
        Me.Bt_update = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ItemsTableAdapter = New talvovio.DataSet_itemsTableAdapters.itemsTableAdapter()
        Me.ImagesTableAdapter = New talvovio.DataSet_itemsTableAdapters.imagesTableAdapter()
        Me.SerialsTableAdapter = New talvovio.DataSet_itemsTableAdapters.serialsTableAdapter()
        Me.AssembliesTableAdapter = New talvovio.DataSet_itemsTableAdapters.assembliesTableAdapter()
        Me.TabPage_Serials = New System.Windows.Forms.TabPage()
        Me.Label_serials = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TX_imei = New System.Windows.Forms.TextBox()
        Me.Tx_serialNo = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridView_serials = New System.Windows.Forms.DataGridView()
        Me.Seirla_Id_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Serial_Serialno_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Serial_Exist_Column = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Delete_Column = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.imei_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tab_Base = New System.Windows.Forms.TabPage()
        Me.GroupBox_item = New System.Windows.Forms.GroupBox()
        Me.TX_Color = New System.Windows.Forms.TextBox()
        Me.TX_Brand = New System.Windows.Forms.TextBox()
        Me.TX_Country = New System.Windows.Forms.TextBox()
        Me.TX_PartNo = New System.Windows.Forms.TextBox()
        Me.TX_Barcode1 = New System.Windows.Forms.TextBox()
        Me.TX_ItemCode = New System.Windows.Forms.TextBox()
        Me.TX_Model = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CheckBox_service = New System.Windows.Forms.CheckBox()
        Me.Button_ZoomIn_main = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox_main = New System.Windows.Forms.PictureBox()
        Me.Button_ZoomOut_main = New System.Windows.Forms.Button()
        Me.BT_SelectPhoto = New System.Windows.Forms.Button()
        Me.BT_Remove_Photo = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Tx_TRA = New System.Windows.Forms.TextBox()
        Me.TX_itemID = New System.Windows.Forms.TextBox()
        Me.TX_Name = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label_itemdescription = New System.Windows.Forms.Label()
        Me.Label_serviceDescription = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage_list = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_items, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SerialsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AssembliesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_Serials.SuspendLayout()
        CType(Me.DataGridView_serials, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Base.SuspendLayout()
        Me.GroupBox_item.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox_main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage_list.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_select, Me.IdData_Column, Me.Userid_Column, Me.Name_Column, Me.Model_Column, Me.Brand_Column, Me.Image_Column, Me.imageID_column, Me.serialID_column, Me.barcode1_column, Me.partno_column, Me.country_column})
        Me.DataGridView1.DataSource = Me.ItemsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(6, 40)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 40
        Me.DataGridView1.Size = New System.Drawing.Size(877, 357)
        Me.DataGridView1.TabIndex = 0
        '
        'Column_select
        '
        Me.Column_select.DataPropertyName = "id"
        Me.Column_select.HeaderText = "Edit"
        Me.Column_select.Name = "Column_select"
        Me.Column_select.ReadOnly = True
        Me.Column_select.Width = 50
        '
        'IdData_Column
        '
        Me.IdData_Column.DataPropertyName = "id"
        Me.IdData_Column.HeaderText = "ID"
        Me.IdData_Column.Name = "IdData_Column"
        Me.IdData_Column.ReadOnly = True
        Me.IdData_Column.Visible = False
        Me.IdData_Column.Width = 40
        '
        'Userid_Column
        '
        Me.Userid_Column.DataPropertyName = "userid"
        Me.Userid_Column.HeaderText = "Item #"
        Me.Userid_Column.Name = "Userid_Column"
        Me.Userid_Column.ReadOnly = True
        Me.Userid_Column.Width = 50
        '
        'Name_Column
        '
        Me.Name_Column.DataPropertyName = "name"
        Me.Name_Column.HeaderText = "Description"
        Me.Name_Column.Name = "Name_Column"
        Me.Name_Column.ReadOnly = True
        Me.Name_Column.Width = 250
        '
        'Model_Column
        '
        Me.Model_Column.DataPropertyName = "model"
        Me.Model_Column.HeaderText = "Model"
        Me.Model_Column.Name = "Model_Column"
        Me.Model_Column.ReadOnly = True
        Me.Model_Column.Width = 200
        '
        'Brand_Column
        '
        Me.Brand_Column.DataPropertyName = "brand"
        Me.Brand_Column.HeaderText = "Brand"
        Me.Brand_Column.Name = "Brand_Column"
        Me.Brand_Column.ReadOnly = True
        Me.Brand_Column.Width = 150
        '
        'Image_Column
        '
        Me.Image_Column.DataPropertyName = "image"
        Me.Image_Column.HeaderText = "Image"
        Me.Image_Column.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Zoom
        Me.Image_Column.MinimumWidth = 100
        Me.Image_Column.Name = "Image_Column"
        Me.Image_Column.ReadOnly = True
        Me.Image_Column.Width = 150
        '
        'imageID_column
        '
        Me.imageID_column.DataPropertyName = "imageID"
        Me.imageID_column.HeaderText = "Image Album"
        Me.imageID_column.Name = "imageID_column"
        Me.imageID_column.ReadOnly = True
        Me.imageID_column.Visible = False
        '
        'serialID_column
        '
        Me.serialID_column.DataPropertyName = "serialID"
        Me.serialID_column.HeaderText = "Serials"
        Me.serialID_column.Name = "serialID_column"
        Me.serialID_column.ReadOnly = True
        '
        'barcode1_column
        '
        Me.barcode1_column.DataPropertyName = "barcode1"
        Me.barcode1_column.HeaderText = "Barcode"
        Me.barcode1_column.Name = "barcode1_column"
        Me.barcode1_column.ReadOnly = True
        '
        'partno_column
        '
        Me.partno_column.DataPropertyName = "partno"
        Me.partno_column.HeaderText = "PartNo"
        Me.partno_column.Name = "partno_column"
        Me.partno_column.ReadOnly = True
        '
        'country_column
        '
        Me.country_column.DataPropertyName = "country"
        Me.country_column.HeaderText = "Country"
        Me.country_column.Name = "country_column"
        Me.country_column.ReadOnly = True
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
        'ImagesBindingSource
        '
        Me.ImagesBindingSource.DataMember = "images"
        Me.ImagesBindingSource.DataSource = Me.DataSet_items
        '
        'SerialsBindingSource
        '
        Me.SerialsBindingSource.DataMember = "serials"
        Me.SerialsBindingSource.DataSource = Me.DataSet_items
        '
        'AssembliesBindingSource
        '
        Me.AssembliesBindingSource.DataMember = "assemblies"
        Me.AssembliesBindingSource.DataSource = Me.DataSet_items
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Bt_New
        '
        Me.Bt_New.Image = My.Resources.Resources.b092
        Me.Bt_New.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bt_New.Location = New System.Drawing.Point(8, 4)
        Me.Bt_New.Name = "Bt_New"
        Me.Bt_New.Size = New System.Drawing.Size(162, 54)
        Me.Bt_New.TabIndex = 24
        Me.Bt_New.Text = "New Item / Goods"
        Me.Bt_New.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Image = My.Resources.Resources.printer
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.Location = New System.Drawing.Point(532, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(135, 54)
        Me.Button4.TabIndex = 21
        Me.Button4.Text = "Print"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'BT_Save
        '
        Me.BT_Save.Enabled = False
        Me.BT_Save.Image = My.Resources.Resources.SAVE
        Me.BT_Save.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BT_Save.Location = New System.Drawing.Point(798, 4)
        Me.BT_Save.Name = "BT_Save"
        Me.BT_Save.Size = New System.Drawing.Size(119, 54)
        Me.BT_Save.TabIndex = 10
        Me.BT_Save.Text = "Save"
        Me.BT_Save.UseVisualStyleBackColor = True
        '
        'Bt_update
        '
        Me.Bt_update.Image = My.Resources.Resources.SAVE
        Me.Bt_update.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Bt_update.Location = New System.Drawing.Point(784, 4)
        Me.Bt_update.Name = "Bt_update"
        Me.Bt_update.Size = New System.Drawing.Size(133, 54)
        Me.Bt_update.TabIndex = 11
        Me.Bt_update.Text = "Save Chagnes"
        Me.Bt_update.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.in_stock_icon
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.Location = New System.Drawing.Point(176, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(225, 54)
        Me.Button3.TabIndex = 25
        Me.Button3.Text = "List of Goods / Items"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ItemsTableAdapter
        '
        Me.ItemsTableAdapter.ClearBeforeFill = True
        '
        'ImagesTableAdapter
        '
        Me.ImagesTableAdapter.ClearBeforeFill = True
        '
        'SerialsTableAdapter
        '
        Me.SerialsTableAdapter.ClearBeforeFill = True
        '
        'AssembliesTableAdapter
        '
        Me.AssembliesTableAdapter.ClearBeforeFill = True
        '
        'TabPage_Serials
        '
        Me.TabPage_Serials.Controls.Add(Me.Label_serials)
        Me.TabPage_Serials.Controls.Add(Me.Label18)
        Me.TabPage_Serials.Controls.Add(Me.TX_imei)
        Me.TabPage_Serials.Controls.Add(Me.Tx_serialNo)
        Me.TabPage_Serials.Controls.Add(Me.Label15)
        Me.TabPage_Serials.Controls.Add(Me.Label14)
        Me.TabPage_Serials.Controls.Add(Me.Label13)
        Me.TabPage_Serials.Controls.Add(Me.Button1)
        Me.TabPage_Serials.Controls.Add(Me.DataGridView_serials)
        Me.TabPage_Serials.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Serials.Name = "TabPage_Serials"
        Me.TabPage_Serials.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Serials.Size = New System.Drawing.Size(901, 403)
        Me.TabPage_Serials.TabIndex = 3
        Me.TabPage_Serials.Text = "Serials"
        Me.TabPage_Serials.UseVisualStyleBackColor = True
        '
        'Label_serials
        '
        Me.Label_serials.AutoSize = True
        Me.Label_serials.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_serials.Location = New System.Drawing.Point(381, 10)
        Me.Label_serials.Name = "Label_serials"
        Me.Label_serials.Size = New System.Drawing.Size(223, 17)
        Me.Label_serials.TabIndex = 28
        Me.Label_serials.Text = "List of Serial numbers for item: "
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Enabled = False
        Me.Label18.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label18.Location = New System.Drawing.Point(107, 291)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label18.Size = New System.Drawing.Size(147, 13)
        Me.Label18.TabIndex = 27
        Me.Label18.Text = "IMEI is useful for Mobile shop"
        '
        'TX_imei
        '
        Me.TX_imei.Location = New System.Drawing.Point(81, 268)
        Me.TX_imei.Name = "TX_imei"
        Me.TX_imei.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TX_imei.Size = New System.Drawing.Size(250, 20)
        Me.TX_imei.TabIndex = 25
        '
        'Tx_serialNo
        '
        Me.Tx_serialNo.Location = New System.Drawing.Point(81, 233)
        Me.Tx_serialNo.Name = "Tx_serialNo"
        Me.Tx_serialNo.Size = New System.Drawing.Size(250, 20)
        Me.Tx_serialNo.TabIndex = 3
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(42, 271)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(33, 13)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "IMEI:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(145, 172)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 17)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "New Serial No"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(78, 213)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 13)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Serial No:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(256, 328)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Save"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DataGridView_serials
        '
        Me.DataGridView_serials.AllowUserToAddRows = False
        Me.DataGridView_serials.AllowUserToDeleteRows = False
        Me.DataGridView_serials.AutoGenerateColumns = False
        Me.DataGridView_serials.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_serials.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Seirla_Id_Column, Me.Serial_Serialno_Column, Me.Serial_Exist_Column, Me.Delete_Column, Me.imei_column})
        Me.DataGridView_serials.DataSource = Me.SerialsBindingSource
        Me.DataGridView_serials.Location = New System.Drawing.Point(371, 30)
        Me.DataGridView_serials.Name = "DataGridView_serials"
        Me.DataGridView_serials.RowHeadersVisible = False
        Me.DataGridView_serials.Size = New System.Drawing.Size(504, 321)
        Me.DataGridView_serials.TabIndex = 0
        '
        'Seirla_Id_Column
        '
        Me.Seirla_Id_Column.DataPropertyName = "id"
        Me.Seirla_Id_Column.HeaderText = "id"
        Me.Seirla_Id_Column.Name = "Seirla_Id_Column"
        '
        'Serial_Serialno_Column
        '
        Me.Serial_Serialno_Column.DataPropertyName = "serialno"
        Me.Serial_Serialno_Column.HeaderText = "Serial #"
        Me.Serial_Serialno_Column.Name = "Serial_Serialno_Column"
        Me.Serial_Serialno_Column.Width = 300
        '
        'Serial_Exist_Column
        '
        Me.Serial_Exist_Column.DataPropertyName = "exist"
        Me.Serial_Exist_Column.HeaderText = "exist"
        Me.Serial_Exist_Column.Name = "Serial_Exist_Column"
        Me.Serial_Exist_Column.Visible = False
        '
        'Delete_Column
        '
        Me.Delete_Column.HeaderText = "Remove"
        Me.Delete_Column.Name = "Delete_Column"
        '
        'imei_column
        '
        Me.imei_column.DataPropertyName = "imei"
        Me.imei_column.HeaderText = "IMEI"
        Me.imei_column.Name = "imei_column"
        '
        'Tab_Base
        '
        Me.Tab_Base.Controls.Add(Me.GroupBox_item)
        Me.Tab_Base.Controls.Add(Me.CheckBox_service)
        Me.Tab_Base.Controls.Add(Me.Button_ZoomIn_main)
        Me.Tab_Base.Controls.Add(Me.Panel1)
        Me.Tab_Base.Controls.Add(Me.Button_ZoomOut_main)
        Me.Tab_Base.Controls.Add(Me.BT_SelectPhoto)
        Me.Tab_Base.Controls.Add(Me.BT_Remove_Photo)
        Me.Tab_Base.Controls.Add(Me.Label10)
        Me.Tab_Base.Controls.Add(Me.TextBox1)
        Me.Tab_Base.Controls.Add(Me.Tx_TRA)
        Me.Tab_Base.Controls.Add(Me.TX_itemID)
        Me.Tab_Base.Controls.Add(Me.TX_Name)
        Me.Tab_Base.Controls.Add(Me.Label2)
        Me.Tab_Base.Controls.Add(Me.Label_itemdescription)
        Me.Tab_Base.Controls.Add(Me.Label_serviceDescription)
        Me.Tab_Base.Controls.Add(Me.Label17)
        Me.Tab_Base.Controls.Add(Me.Label16)
        Me.Tab_Base.Location = New System.Drawing.Point(4, 22)
        Me.Tab_Base.Name = "Tab_Base"
        Me.Tab_Base.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Base.Size = New System.Drawing.Size(901, 403)
        Me.Tab_Base.TabIndex = 0
        Me.Tab_Base.Text = "Base information"
        Me.Tab_Base.UseVisualStyleBackColor = True
        '
        'GroupBox_item
        '
        Me.GroupBox_item.Controls.Add(Me.TX_Color)
        Me.GroupBox_item.Controls.Add(Me.TX_Brand)
        Me.GroupBox_item.Controls.Add(Me.TX_Country)
        Me.GroupBox_item.Controls.Add(Me.TX_PartNo)
        Me.GroupBox_item.Controls.Add(Me.TX_Barcode1)
        Me.GroupBox_item.Controls.Add(Me.TX_ItemCode)
        Me.GroupBox_item.Controls.Add(Me.TX_Model)
        Me.GroupBox_item.Controls.Add(Me.Label8)
        Me.GroupBox_item.Controls.Add(Me.Label3)
        Me.GroupBox_item.Controls.Add(Me.Label4)
        Me.GroupBox_item.Controls.Add(Me.Label5)
        Me.GroupBox_item.Controls.Add(Me.Label6)
        Me.GroupBox_item.Controls.Add(Me.Label7)
        Me.GroupBox_item.Controls.Add(Me.Label9)
        Me.GroupBox_item.ForeColor = System.Drawing.Color.DarkGreen
        Me.GroupBox_item.Location = New System.Drawing.Point(40, 89)
        Me.GroupBox_item.Name = "GroupBox_item"
        Me.GroupBox_item.Size = New System.Drawing.Size(357, 208)
        Me.GroupBox_item.TabIndex = 2
        Me.GroupBox_item.TabStop = False
        Me.GroupBox_item.Text = "More information of item"
        '
        'TX_Color
        '
        Me.TX_Color.Location = New System.Drawing.Point(61, 127)
        Me.TX_Color.Name = "TX_Color"
        Me.TX_Color.Size = New System.Drawing.Size(243, 20)
        Me.TX_Color.TabIndex = 6
        '
        'TX_Brand
        '
        Me.TX_Brand.Location = New System.Drawing.Point(61, 153)
        Me.TX_Brand.Name = "TX_Brand"
        Me.TX_Brand.Size = New System.Drawing.Size(243, 20)
        Me.TX_Brand.TabIndex = 7
        '
        'TX_Country
        '
        Me.TX_Country.Location = New System.Drawing.Point(61, 179)
        Me.TX_Country.Name = "TX_Country"
        Me.TX_Country.Size = New System.Drawing.Size(243, 20)
        Me.TX_Country.TabIndex = 8
        '
        'TX_PartNo
        '
        Me.TX_PartNo.Location = New System.Drawing.Point(61, 101)
        Me.TX_PartNo.Name = "TX_PartNo"
        Me.TX_PartNo.Size = New System.Drawing.Size(243, 20)
        Me.TX_PartNo.TabIndex = 5
        '
        'TX_Barcode1
        '
        Me.TX_Barcode1.Location = New System.Drawing.Point(61, 75)
        Me.TX_Barcode1.Name = "TX_Barcode1"
        Me.TX_Barcode1.Size = New System.Drawing.Size(243, 20)
        Me.TX_Barcode1.TabIndex = 4
        '
        'TX_ItemCode
        '
        Me.TX_ItemCode.Location = New System.Drawing.Point(61, 49)
        Me.TX_ItemCode.Name = "TX_ItemCode"
        Me.TX_ItemCode.Size = New System.Drawing.Size(243, 20)
        Me.TX_ItemCode.TabIndex = 3
        '
        'TX_Model
        '
        Me.TX_Model.Location = New System.Drawing.Point(61, 23)
        Me.TX_Model.Name = "TX_Model"
        Me.TX_Model.Size = New System.Drawing.Size(243, 20)
        Me.TX_Model.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label8.Location = New System.Drawing.Point(25, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Model:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label3.Location = New System.Drawing.Point(28, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Color:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label4.Location = New System.Drawing.Point(17, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Part No:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label5.Location = New System.Drawing.Point(14, 78)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Barcode:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label6.Location = New System.Drawing.Point(14, 182)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Country:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label7.Location = New System.Drawing.Point(25, 156)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Brand:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Label9.Location = New System.Drawing.Point(28, 52)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 13)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Code:"
        '
        'CheckBox_service
        '
        Me.CheckBox_service.AutoSize = True
        Me.CheckBox_service.Location = New System.Drawing.Point(229, 41)
        Me.CheckBox_service.Name = "CheckBox_service"
        Me.CheckBox_service.Size = New System.Drawing.Size(91, 17)
        Me.CheckBox_service.TabIndex = 32
        Me.CheckBox_service.Text = "It is a Service"
        Me.CheckBox_service.UseVisualStyleBackColor = True
        '
        'Button_ZoomIn_main
        '
        Me.Button_ZoomIn_main.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_ZoomIn_main.Location = New System.Drawing.Point(419, 41)
        Me.Button_ZoomIn_main.Name = "Button_ZoomIn_main"
        Me.Button_ZoomIn_main.Size = New System.Drawing.Size(27, 23)
        Me.Button_ZoomIn_main.TabIndex = 31
        Me.Button_ZoomIn_main.Text = "+"
        Me.Button_ZoomIn_main.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.AllowDrop = True
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.PictureBox_main)
        Me.Panel1.Location = New System.Drawing.Point(416, 64)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(475, 285)
        Me.Panel1.TabIndex = 29
        '
        'PictureBox_main
        '
        Me.PictureBox_main.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_main.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox_main.Name = "PictureBox_main"
        Me.PictureBox_main.Size = New System.Drawing.Size(474, 280)
        Me.PictureBox_main.TabIndex = 10
        Me.PictureBox_main.TabStop = False
        '
        'Button_ZoomOut_main
        '
        Me.Button_ZoomOut_main.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_ZoomOut_main.Location = New System.Drawing.Point(860, 39)
        Me.Button_ZoomOut_main.Name = "Button_ZoomOut_main"
        Me.Button_ZoomOut_main.Size = New System.Drawing.Size(27, 23)
        Me.Button_ZoomOut_main.TabIndex = 30
        Me.Button_ZoomOut_main.Text = "-"
        Me.Button_ZoomOut_main.UseVisualStyleBackColor = True
        '
        'BT_SelectPhoto
        '
        Me.BT_SelectPhoto.Location = New System.Drawing.Point(419, 354)
        Me.BT_SelectPhoto.Name = "BT_SelectPhoto"
        Me.BT_SelectPhoto.Size = New System.Drawing.Size(159, 23)
        Me.BT_SelectPhoto.TabIndex = 17
        Me.BT_SelectPhoto.Text = "Browse && Select Photo"
        Me.BT_SelectPhoto.UseVisualStyleBackColor = True
        '
        'BT_Remove_Photo
        '
        Me.BT_Remove_Photo.Image = My.Resources.Resources.misc06
        Me.BT_Remove_Photo.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BT_Remove_Photo.Location = New System.Drawing.Point(740, 356)
        Me.BT_Remove_Photo.Name = "BT_Remove_Photo"
        Me.BT_Remove_Photo.Size = New System.Drawing.Size(147, 23)
        Me.BT_Remove_Photo.TabIndex = 100
        Me.BT_Remove_Photo.Text = "Remove photo"
        Me.BT_Remove_Photo.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!)
        Me.Label10.Location = New System.Drawing.Point(603, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 39)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Image"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(100, 301)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(297, 47)
        Me.TextBox1.TabIndex = 9
        '
        'Tx_TRA
        '
        Me.Tx_TRA.Location = New System.Drawing.Point(100, 350)
        Me.Tx_TRA.Name = "Tx_TRA"
        Me.Tx_TRA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tx_TRA.Size = New System.Drawing.Size(244, 20)
        Me.Tx_TRA.TabIndex = 26
        '
        'TX_itemID
        '
        Me.TX_itemID.Enabled = False
        Me.TX_itemID.Location = New System.Drawing.Point(100, 40)
        Me.TX_itemID.Name = "TX_itemID"
        Me.TX_itemID.Size = New System.Drawing.Size(117, 20)
        Me.TX_itemID.TabIndex = 0
        Me.TX_itemID.Text = "0"
        '
        'TX_Name
        '
        Me.TX_Name.Location = New System.Drawing.Point(100, 66)
        Me.TX_Name.Name = "TX_Name"
        Me.TX_Name.Size = New System.Drawing.Size(297, 20)
        Me.TX_Name.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(41, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Item ID:"
        '
        'Label_itemdescription
        '
        Me.Label_itemdescription.AutoSize = True
        Me.Label_itemdescription.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label_itemdescription.Location = New System.Drawing.Point(21, 67)
        Me.Label_itemdescription.Name = "Label_itemdescription"
        Me.Label_itemdescription.Size = New System.Drawing.Size(74, 13)
        Me.Label_itemdescription.TabIndex = 2
        Me.Label_itemdescription.Text = "Description:"
        '
        'Label_serviceDescription
        '
        Me.Label_serviceDescription.AutoSize = True
        Me.Label_serviceDescription.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label_serviceDescription.Location = New System.Drawing.Point(8, 68)
        Me.Label_serviceDescription.Name = "Label_serviceDescription"
        Me.Label_serviceDescription.Size = New System.Drawing.Size(87, 13)
        Me.Label_serviceDescription.TabIndex = 34
        Me.Label_serviceDescription.Text = "Service Name:"
        Me.Label_serviceDescription.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(41, 319)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(61, 13)
        Me.Label17.TabIndex = 28
        Me.Label17.Text = "Comments:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(55, 352)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(47, 13)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "TRA No:"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.Tab_Base)
        Me.TabControl1.Controls.Add(Me.TabPage_Serials)
        Me.TabControl1.Controls.Add(Me.TabPage_list)
        Me.TabControl1.Location = New System.Drawing.Point(8, 64)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(909, 429)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage_list
        '
        Me.TabPage_list.Controls.Add(Me.Button2)
        Me.TabPage_list.Controls.Add(Me.DataGridView1)
        Me.TabPage_list.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_list.Name = "TabPage_list"
        Me.TabPage_list.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_list.Size = New System.Drawing.Size(901, 403)
        Me.TabPage_list.TabIndex = 5
        Me.TabPage_list.Text = "List of Items / Services"
        Me.TabPage_list.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.b092
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.Location = New System.Drawing.Point(6, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(162, 28)
        Me.Button2.TabIndex = 26
        Me.Button2.Text = "New Item / Goods"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Form_goods
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(934, 496)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Bt_New)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.BT_Save)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Bt_update)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_goods"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "List of ( Items / Goods / Products)"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_items, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SerialsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssembliesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage_Serials.ResumeLayout(False)
        Me.TabPage_Serials.PerformLayout()
        CType(Me.DataGridView_serials, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Base.ResumeLayout(False)
        Me.Tab_Base.PerformLayout()
        Me.GroupBox_item.ResumeLayout(False)
        Me.GroupBox_item.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox_main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_list.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_items As talvovio.DataSet_items
    Friend WithEvents ItemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemsTableAdapter As talvovio.DataSet_itemsTableAdapters.itemsTableAdapter
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ImagesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ImagesTableAdapter As talvovio.DataSet_itemsTableAdapters.imagesTableAdapter
    Friend WithEvents SerialsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SerialsTableAdapter As talvovio.DataSet_itemsTableAdapters.serialsTableAdapter
    Friend WithEvents AssembliesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AssembliesTableAdapter As talvovio.DataSet_itemsTableAdapters.assembliesTableAdapter
    Friend WithEvents BT_Save As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Bt_New As System.Windows.Forms.Button
    Friend WithEvents Bt_update As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Column_select As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents IdData_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Userid_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Model_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Brand_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Image_Column As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents imageID_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents serialID_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents barcode1_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents partno_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents country_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage_Serials As System.Windows.Forms.TabPage
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TX_imei As System.Windows.Forms.TextBox
    Friend WithEvents Tx_serialNo As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridView_serials As System.Windows.Forms.DataGridView
    Friend WithEvents Seirla_Id_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Serial_Serialno_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Serial_Exist_Column As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Delete_Column As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents imei_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tab_Base As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox_item As System.Windows.Forms.GroupBox
    Friend WithEvents TX_Color As System.Windows.Forms.TextBox
    Friend WithEvents TX_Brand As System.Windows.Forms.TextBox
    Friend WithEvents TX_Country As System.Windows.Forms.TextBox
    Friend WithEvents TX_PartNo As System.Windows.Forms.TextBox
    Friend WithEvents TX_Barcode1 As System.Windows.Forms.TextBox
    Friend WithEvents TX_ItemCode As System.Windows.Forms.TextBox
    Friend WithEvents TX_Model As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_service As System.Windows.Forms.CheckBox
    Friend WithEvents Button_ZoomIn_main As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox_main As System.Windows.Forms.PictureBox
    Friend WithEvents Button_ZoomOut_main As System.Windows.Forms.Button
    Friend WithEvents BT_SelectPhoto As System.Windows.Forms.Button
    Friend WithEvents BT_Remove_Photo As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Tx_TRA As System.Windows.Forms.TextBox
    Friend WithEvents TX_itemID As System.Windows.Forms.TextBox
    Friend WithEvents TX_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label_itemdescription As System.Windows.Forms.Label
    Friend WithEvents Label_serviceDescription As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_list As System.Windows.Forms.TabPage
    Friend WithEvents Label_serials As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
End Namespace
