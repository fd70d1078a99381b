Namespace talvovio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_list_goods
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
        Me.Id_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Model_Column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Image_Column = New System.Windows.Forms.DataGridViewImageColumn()
        Me.partno_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.country_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.brand_column = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.color_column = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_items = New talvovio.DataSet_items()
        Me.ItemsTableAdapter = New talvovio.DataSet_itemsTableAdapters.itemsTableAdapter()
        Me.tx_name = New System.Windows.Forms.TextBox()
        Me.Tx_code = New System.Windows.Forms.TextBox()
        Me.TX_model = New System.Windows.Forms.TextBox()
        Me.TX_partno = New System.Windows.Forms.TextBox()
        Me.TX_Color = New System.Windows.Forms.TextBox()
        Me.TX_country = New System.Windows.Forms.TextBox()
        Me.TX_Brand = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button_ZoomIn_main = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox_main = New System.Windows.Forms.PictureBox()
        Me.Button_ZoomOut_main = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_items, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox_main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Id_Column, Me.Name_Column, Me.Model_Column, Me.Image_Column, Me.partno_column, Me.country_column, Me.brand_column, Me.color_column})
        Me.DataGridView1.DataSource = Me.ItemsBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(8, 29)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(394, 435)
        Me.DataGridView1.TabIndex = 0
        '
        'Id_Column
        '
        Me.Id_Column.DataPropertyName = "id"
        Me.Id_Column.HeaderText = "Code"
        Me.Id_Column.Name = "Id_Column"
        Me.Id_Column.Width = 40
        '
        'Name_Column
        '
        Me.Name_Column.DataPropertyName = "name"
        Me.Name_Column.HeaderText = "Item / Service Description"
        Me.Name_Column.Name = "Name_Column"
        Me.Name_Column.Width = 250
        '
        'Model_Column
        '
        Me.Model_Column.DataPropertyName = "model"
        Me.Model_Column.HeaderText = "Model"
        Me.Model_Column.Name = "Model_Column"
        '
        'Image_Column
        '
        Me.Image_Column.DataPropertyName = "image"
        Me.Image_Column.HeaderText = "Image"
        Me.Image_Column.Name = "Image_Column"
        Me.Image_Column.Visible = False
        Me.Image_Column.Width = 200
        '
        'partno_column
        '
        Me.partno_column.DataPropertyName = "partno"
        Me.partno_column.HeaderText = "partno"
        Me.partno_column.Name = "partno_column"
        Me.partno_column.Visible = False
        '
        'country_column
        '
        Me.country_column.DataPropertyName = "country"
        Me.country_column.HeaderText = "country"
        Me.country_column.Name = "country_column"
        Me.country_column.Visible = False
        '
        'brand_column
        '
        Me.brand_column.DataPropertyName = "brand"
        Me.brand_column.HeaderText = "brand"
        Me.brand_column.Name = "brand_column"
        Me.brand_column.Visible = False
        '
        'color_column
        '
        Me.color_column.DataPropertyName = "color"
        Me.color_column.HeaderText = "color"
        Me.color_column.Name = "color_column"
        Me.color_column.Visible = False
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
        'tx_name
        '
        Me.tx_name.Location = New System.Drawing.Point(495, 363)
        Me.tx_name.Name = "tx_name"
        Me.tx_name.ReadOnly = True
        Me.tx_name.Size = New System.Drawing.Size(220, 20)
        Me.tx_name.TabIndex = 1
        '
        'Tx_code
        '
        Me.Tx_code.Location = New System.Drawing.Point(412, 363)
        Me.Tx_code.Name = "Tx_code"
        Me.Tx_code.ReadOnly = True
        Me.Tx_code.Size = New System.Drawing.Size(77, 20)
        Me.Tx_code.TabIndex = 2
        Me.Tx_code.Text = "0"
        '
        'TX_model
        '
        Me.TX_model.Location = New System.Drawing.Point(610, 418)
        Me.TX_model.Name = "TX_model"
        Me.TX_model.ReadOnly = True
        Me.TX_model.Size = New System.Drawing.Size(194, 20)
        Me.TX_model.TabIndex = 4
        '
        'TX_partno
        '
        Me.TX_partno.Location = New System.Drawing.Point(610, 444)
        Me.TX_partno.Name = "TX_partno"
        Me.TX_partno.ReadOnly = True
        Me.TX_partno.Size = New System.Drawing.Size(192, 20)
        Me.TX_partno.TabIndex = 5
        '
        'TX_Color
        '
        Me.TX_Color.Location = New System.Drawing.Point(409, 418)
        Me.TX_Color.Name = "TX_Color"
        Me.TX_Color.ReadOnly = True
        Me.TX_Color.Size = New System.Drawing.Size(192, 20)
        Me.TX_Color.TabIndex = 6
        '
        'TX_country
        '
        Me.TX_country.Location = New System.Drawing.Point(408, 444)
        Me.TX_country.Name = "TX_country"
        Me.TX_country.ReadOnly = True
        Me.TX_country.Size = New System.Drawing.Size(192, 20)
        Me.TX_country.TabIndex = 7
        '
        'TX_Brand
        '
        Me.TX_Brand.Location = New System.Drawing.Point(409, 392)
        Me.TX_Brand.Name = "TX_Brand"
        Me.TX_Brand.ReadOnly = True
        Me.TX_Brand.Size = New System.Drawing.Size(192, 20)
        Me.TX_Brand.TabIndex = 8
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.b092
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(10, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(185, 23)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Add New Item / Goods"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button_ZoomIn_main
        '
        Me.Button_ZoomIn_main.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_ZoomIn_main.Location = New System.Drawing.Point(522, 12)
        Me.Button_ZoomIn_main.Name = "Button_ZoomIn_main"
        Me.Button_ZoomIn_main.Size = New System.Drawing.Size(27, 23)
        Me.Button_ZoomIn_main.TabIndex = 35
        Me.Button_ZoomIn_main.Text = "+"
        Me.Button_ZoomIn_main.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.AllowDrop = True
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.PictureBox_main)
        Me.Panel1.Location = New System.Drawing.Point(412, 44)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(390, 290)
        Me.Panel1.TabIndex = 33
        '
        'PictureBox_main
        '
        Me.PictureBox_main.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_main.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox_main.Name = "PictureBox_main"
        Me.PictureBox_main.Size = New System.Drawing.Size(390, 290)
        Me.PictureBox_main.TabIndex = 10
        Me.PictureBox_main.TabStop = False
        '
        'Button_ZoomOut_main
        '
        Me.Button_ZoomOut_main.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_ZoomOut_main.Location = New System.Drawing.Point(662, 12)
        Me.Button_ZoomOut_main.Name = "Button_ZoomOut_main"
        Me.Button_ZoomOut_main.Size = New System.Drawing.Size(27, 23)
        Me.Button_ZoomOut_main.TabIndex = 34
        Me.Button_ZoomOut_main.Text = "-"
        Me.Button_ZoomOut_main.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 25.0!)
        Me.Label10.Location = New System.Drawing.Point(555, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 39)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = "Image"
        '
        'Form_list_goods
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(808, 476)
        Me.Controls.Add(Me.Button_ZoomIn_main)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button_ZoomOut_main)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TX_Brand)
        Me.Controls.Add(Me.TX_country)
        Me.Controls.Add(Me.TX_Color)
        Me.Controls.Add(Me.TX_partno)
        Me.Controls.Add(Me.TX_model)
        Me.Controls.Add(Me.Tx_code)
        Me.Controls.Add(Me.tx_name)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_list_goods"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Select Item / Goods"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_items, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox_main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataSet_items As talvovio.DataSet_items
    Friend WithEvents ItemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemsTableAdapter As talvovio.DataSet_itemsTableAdapters.itemsTableAdapter
    Friend WithEvents tx_name As System.Windows.Forms.TextBox
    Friend WithEvents Tx_code As System.Windows.Forms.TextBox
    Friend WithEvents TX_model As System.Windows.Forms.TextBox
    Friend WithEvents TX_partno As System.Windows.Forms.TextBox
    Friend WithEvents TX_Color As System.Windows.Forms.TextBox
    Friend WithEvents TX_country As System.Windows.Forms.TextBox
    Friend WithEvents TX_Brand As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Id_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Model_Column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Image_Column As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents partno_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents country_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents brand_column As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents color_column As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Button_ZoomIn_main As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox_main As System.Windows.Forms.PictureBox
    Friend WithEvents Button_ZoomOut_main As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
End Namespace
