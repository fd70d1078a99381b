Namespace talvovio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_read_online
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
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_read_online))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.DataSet1 = New System.Data.DataSet()
        Me.TextBox_extra = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Bt_save = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.CurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_currency = New talvovio.DataSet_currency()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.CurrencyTableAdapter = New talvovio.DataSet_currencyTableAdapters.currencyTableAdapter()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label_1equal2 = New System.Windows.Forms.Label()
        Me.tx_new_rate2 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label_homecurrency = New System.Windows.Forms.Label()
        Me.Tx_new_rate1 = New System.Windows.Forms.TextBox()
        Me.Tx_new_symbol = New System.Windows.Forms.TextBox()
        Me.Label_1equal = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Tx_new_name = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label_homecurrency02 = New System.Windows.Forms.Label()
        Me._column_SymbolName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_Symbol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_Rate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_Isbase = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me._column_baseRate2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_Id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._column_Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_currency, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(434, 147)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(856, 47)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(143, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(260, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Synchronize Currencies rates from central Bank"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(434, 246)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(860, 100)
        Me.DataGridView1.TabIndex = 2
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        '
        'TextBox_extra
        '
        Me.TextBox_extra.Location = New System.Drawing.Point(238, 12)
        Me.TextBox_extra.MaxLength = 2
        Me.TextBox_extra.Name = "TextBox_extra"
        Me.TextBox_extra.Size = New System.Drawing.Size(46, 20)
        Me.TextBox_extra.TabIndex = 3
        Me.TextBox_extra.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(140, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "% Extra of Market:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(289, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Real Price in Market"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"fes", "rgfd", "gh"})
        Me.ComboBox1.Location = New System.Drawing.Point(308, 268)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(93, 21)
        Me.ComboBox1.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(107, 231)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(184, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Select Your Home Country Currency:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 259)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(184, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Select Your Home Country Currency:"
        '
        'Bt_save
        '
        Me.Bt_save.Image = My.Resources.Resources.SAVE
        Me.Bt_save.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_save.Location = New System.Drawing.Point(300, 294)
        Me.Bt_save.Name = "Bt_save"
        Me.Bt_save.Size = New System.Drawing.Size(102, 23)
        Me.Bt_save.TabIndex = 10
        Me.Bt_save.Text = "Save Rates"
        Me.Bt_save.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBox_extra)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 41)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(402, 281)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Reading rates"
        Me.GroupBox1.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(7, 111)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(388, 29)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Please wait, reading currency rates"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._column_SymbolName, Me._column_Symbol, Me._column_Rate, Me._column_Isbase, Me._column_baseRate2, Me._column_Id, Me._column_Date})
        Me.DataGridView2.DataSource = Me.CurrencyBindingSource
        Me.DataGridView2.Location = New System.Drawing.Point(20, 78)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.ShowEditingIcon = False
        Me.DataGridView2.Size = New System.Drawing.Size(383, 182)
        Me.DataGridView2.TabIndex = 6
        '
        'CurrencyBindingSource
        '
        Me.CurrencyBindingSource.DataMember = "currency"
        Me.CurrencyBindingSource.DataSource = Me.DataSet_currency
        '
        'DataSet_currency
        '
        Me.DataSet_currency.DataSetName = "DataSet_currency"
        Me.DataSet_currency.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(434, 200)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(17, 12)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 13
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'CurrencyTableAdapter
        '
        Me.CurrencyTableAdapter.ClearBeforeFill = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(320, 13)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 14
        Me.Button4.Text = "Add"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Beige
        Me.GroupBox2.Controls.Add(Me.Label_1equal2)
        Me.GroupBox2.Controls.Add(Me.tx_new_rate2)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label_homecurrency)
        Me.GroupBox2.Controls.Add(Me.Tx_new_rate1)
        Me.GroupBox2.Controls.Add(Me.Tx_new_symbol)
        Me.GroupBox2.Controls.Add(Me.Label_1equal)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Tx_new_name)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label_homecurrency02)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 338)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(402, 120)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Add New Currency"
        '
        'Label_1equal2
        '
        Me.Label_1equal2.AutoSize = True
        Me.Label_1equal2.Location = New System.Drawing.Point(224, 100)
        Me.Label_1equal2.Name = "Label_1equal2"
        Me.Label_1equal2.Size = New System.Drawing.Size(81, 13)
        Me.Label_1equal2.TabIndex = 25
        Me.Label_1equal2.Text = "1 USD Equal to "
        '
        'tx_new_rate2
        '
        Me.tx_new_rate2.Location = New System.Drawing.Point(144, 96)
        Me.tx_new_rate2.Name = "tx_new_rate2"
        Me.tx_new_rate2.Size = New System.Drawing.Size(80, 20)
        Me.tx_new_rate2.TabIndex = 23
        Me.tx_new_rate2.Text = "1"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 90)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 13)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "RATE: "
        '
        'Label_homecurrency
        '
        Me.Label_homecurrency.AutoSize = True
        Me.Label_homecurrency.Location = New System.Drawing.Point(224, 79)
        Me.Label_homecurrency.Name = "Label_homecurrency"
        Me.Label_homecurrency.Size = New System.Drawing.Size(81, 13)
        Me.Label_homecurrency.TabIndex = 21
        Me.Label_homecurrency.Text = "1 USD Equal to "
        '
        'Tx_new_rate1
        '
        Me.Tx_new_rate1.Location = New System.Drawing.Point(144, 76)
        Me.Tx_new_rate1.Name = "Tx_new_rate1"
        Me.Tx_new_rate1.Size = New System.Drawing.Size(80, 20)
        Me.Tx_new_rate1.TabIndex = 20
        Me.Tx_new_rate1.Text = "1"
        '
        'Tx_new_symbol
        '
        Me.Tx_new_symbol.Location = New System.Drawing.Point(97, 49)
        Me.Tx_new_symbol.Name = "Tx_new_symbol"
        Me.Tx_new_symbol.Size = New System.Drawing.Size(66, 20)
        Me.Tx_new_symbol.TabIndex = 19
        Me.Tx_new_symbol.Text = "---"
        '
        'Label_1equal
        '
        Me.Label_1equal.AutoSize = True
        Me.Label_1equal.Location = New System.Drawing.Point(65, 79)
        Me.Label_1equal.Name = "Label_1equal"
        Me.Label_1equal.Size = New System.Drawing.Size(81, 13)
        Me.Label_1equal.TabIndex = 18
        Me.Label_1equal.Text = "1 USD Equal to "
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(176, 51)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 13)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Currency Name:"
        '
        'Tx_new_name
        '
        Me.Tx_new_name.Location = New System.Drawing.Point(263, 49)
        Me.Tx_new_name.Name = "Tx_new_name"
        Me.Tx_new_name.Size = New System.Drawing.Size(132, 20)
        Me.Tx_new_name.TabIndex = 16
        Me.Tx_new_name.Text = "-----"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(92, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Currency Symbol:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label11.Location = New System.Drawing.Point(7, 66)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(391, 13)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "------------------------------------------------------------------------------------------------"
        '
        'Label_homecurrency02
        '
        Me.Label_homecurrency02.AutoSize = True
        Me.Label_homecurrency02.Location = New System.Drawing.Point(64, 100)
        Me.Label_homecurrency02.Name = "Label_homecurrency02"
        Me.Label_homecurrency02.Size = New System.Drawing.Size(81, 13)
        Me.Label_homecurrency02.TabIndex = 24
        Me.Label_homecurrency02.Text = "1 USD Equal to "
        '
        '_column_SymbolName
        '
        Me._column_SymbolName.DataPropertyName = "SymbolName"
        Me._column_SymbolName.HeaderText = "Name"
        Me._column_SymbolName.Name = "_column_SymbolName"
        Me._column_SymbolName.Width = 110
        '
        '_column_Symbol
        '
        Me._column_Symbol.DataPropertyName = "symbol"
        DataGridViewCellStyle43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle43.ForeColor = System.Drawing.Color.Black
        Me._column_Symbol.DefaultCellStyle = DataGridViewCellStyle43
        Me._column_Symbol.HeaderText = "Symbol"
        Me._column_Symbol.Name = "_column_Symbol"
        Me._column_Symbol.Width = 70
        '
        '_column_Rate
        '
        Me._column_Rate.DataPropertyName = "rate"
        DataGridViewCellStyle44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle44.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle44.Format = "N4"
        DataGridViewCellStyle44.NullValue = Nothing
        Me._column_Rate.DefaultCellStyle = DataGridViewCellStyle44
        Me._column_Rate.HeaderText = "Rate"
        Me._column_Rate.Name = "_column_Rate"
        Me._column_Rate.Width = 150
        '
        '_column_Isbase
        '
        Me._column_Isbase.DataPropertyName = "isbase"
        Me._column_Isbase.FalseValue = "No"
        Me._column_Isbase.HeaderText = "Is Base"
        Me._column_Isbase.Name = "_column_Isbase"
        Me._column_Isbase.TrueValue = "Yes"
        Me._column_Isbase.Width = 50
        '
        '_column_baseRate2
        '
        Me._column_baseRate2.DataPropertyName = "baserate"
        Me._column_baseRate2.HeaderText = "قیمت ارز به ریال"
        Me._column_baseRate2.Name = "_column_baseRate2"
        Me._column_baseRate2.Visible = False
        Me._column_baseRate2.Width = 120
        '
        '_column_Id
        '
        Me._column_Id.DataPropertyName = "id"
        Me._column_Id.HeaderText = "Column1"
        Me._column_Id.Name = "_column_Id"
        Me._column_Id.Visible = False
        '
        '_column_Date
        '
        Me._column_Date.DataPropertyName = "date"
        Me._column_Date.HeaderText = "date"
        Me._column_Date.Name = "_column_Date"
        Me._column_Date.Visible = False
        '
        'Form_read_online
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(423, 468)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Bt_save)
        Me.Controls.Add(Me.DataGridView2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_read_online"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Currency Adjust System"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_currency, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents TextBox_extra As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataSet_currency As talvovio.DataSet_currency
    Friend WithEvents CurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CurrencyTableAdapter As talvovio.DataSet_currencyTableAdapters.currencyTableAdapter
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Bt_save As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_1equal2 As System.Windows.Forms.Label
    Friend WithEvents Label_homecurrency02 As System.Windows.Forms.Label
    Friend WithEvents tx_new_rate2 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label_homecurrency As System.Windows.Forms.Label
    Friend WithEvents Tx_new_rate1 As System.Windows.Forms.TextBox
    Friend WithEvents Tx_new_symbol As System.Windows.Forms.TextBox
    Friend WithEvents Label_1equal As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Tx_new_name As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents _column_SymbolName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_Symbol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_Rate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_Isbase As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents _column_baseRate2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_Id As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _column_Date As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
End Namespace
