Namespace talvovio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form_list_currency
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.CurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_currency = New talvovio.DataSet_currency()
        Me.CurrencyTableAdapter = New talvovio.DataSet_currencyTableAdapters.currencyTableAdapter()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me._Column_BaseName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Symbol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_SymbolName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Isbase = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me._Column_Id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Column_Rate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.New_symbol = New System.Windows.Forms.TextBox()
        Me.ComboBox_list_on_newRate = New System.Windows.Forms.ComboBox()
        Me.New_name = New System.Windows.Forms.TextBox()
        Me.New_rate = New System.Windows.Forms.TextBox()
        Me.Button_add = New System.Windows.Forms.Button()
        CType(Me.CurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_currency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Label1"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(122, 364)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.Text = "1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 367)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Calculated price of :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(227, 367)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Cur symbol"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 38)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Label4"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Label5"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(293, 361)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Calculate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(23, 147)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(433, 197)
        Me.ProgressBar1.TabIndex = 9
        Me.ProgressBar1.Visible = False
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
        'CurrencyTableAdapter
        '
        Me.CurrencyTableAdapter.ClearBeforeFill = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._Column_BaseName, Me._Column_Price, Me._Column_Symbol, Me._Column_SymbolName, Me._Column_Isbase, Me._Column_Id, Me._Column_Rate})
        Me.DataGridView1.DataSource = Me.CurrencyBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(15, 101)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(454, 255)
        Me.DataGridView1.TabIndex = 10
        '
        '_Column_BaseName
        '
        Me._Column_BaseName.DataPropertyName = "BaseName"
        Me._Column_BaseName.HeaderText = "From Currency"
        Me._Column_BaseName.Name = "_Column_BaseName"
        '
        '_Column_Price
        '
        Me._Column_Price.DataPropertyName = "price"
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        Me._Column_Price.DefaultCellStyle = DataGridViewCellStyle5
        Me._Column_Price.HeaderText = "Price"
        Me._Column_Price.Name = "_Column_Price"
        '
        '_Column_Symbol
        '
        Me._Column_Symbol.DataPropertyName = "symbol"
        Me._Column_Symbol.HeaderText = "Symbol"
        Me._Column_Symbol.Name = "_Column_Symbol"
        '
        '_Column_SymbolName
        '
        Me._Column_SymbolName.DataPropertyName = "SymbolName"
        Me._Column_SymbolName.HeaderText = "To Currency"
        Me._Column_SymbolName.Name = "_Column_SymbolName"
        Me._Column_SymbolName.Width = 150
        '
        '_Column_Isbase
        '
        Me._Column_Isbase.DataPropertyName = "isbase"
        Me._Column_Isbase.HeaderText = "isbase"
        Me._Column_Isbase.Name = "_Column_Isbase"
        Me._Column_Isbase.Visible = False
        '
        '_Column_Id
        '
        Me._Column_Id.DataPropertyName = "id"
        Me._Column_Id.HeaderText = "id"
        Me._Column_Id.Name = "_Column_Id"
        Me._Column_Id.Visible = False
        '
        '_Column_Rate
        '
        Me._Column_Rate.DataPropertyName = "rate"
        Me._Column_Rate.HeaderText = "Rate"
        Me._Column_Rate.Name = "_Column_Rate"
        Me._Column_Rate.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(376, 9)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(93, 21)
        Me.ComboBox1.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(285, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(85, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Home Currency:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button_add)
        Me.GroupBox1.Controls.Add(Me.New_rate)
        Me.GroupBox1.Controls.Add(Me.New_name)
        Me.GroupBox1.Controls.Add(Me.ComboBox_list_on_newRate)
        Me.GroupBox1.Controls.Add(Me.New_symbol)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(141, 394)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(328, 113)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Add New Currency"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 31)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Symbol:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(143, 60)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 13)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Rate :"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(143, 30)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(38, 13)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Name:"
        '
        'New_symbol
        '
        Me.New_symbol.Location = New System.Drawing.Point(53, 28)
        Me.New_symbol.Name = "New_symbol"
        Me.New_symbol.Size = New System.Drawing.Size(48, 20)
        Me.New_symbol.TabIndex = 14
        '
        'ComboBox_list_on_newRate
        '
        Me.ComboBox_list_on_newRate.FormattingEnabled = True
        Me.ComboBox_list_on_newRate.Location = New System.Drawing.Point(243, 56)
        Me.ComboBox_list_on_newRate.Name = "ComboBox_list_on_newRate"
        Me.ComboBox_list_on_newRate.Size = New System.Drawing.Size(77, 21)
        Me.ComboBox_list_on_newRate.TabIndex = 14
        '
        'New_name
        '
        Me.New_name.Location = New System.Drawing.Point(187, 31)
        Me.New_name.Name = "New_name"
        Me.New_name.Size = New System.Drawing.Size(133, 20)
        Me.New_name.TabIndex = 19
        '
        'New_rate
        '
        Me.New_rate.Location = New System.Drawing.Point(187, 57)
        Me.New_rate.Name = "New_rate"
        Me.New_rate.Size = New System.Drawing.Size(50, 20)
        Me.New_rate.TabIndex = 20
        Me.New_rate.Text = "1"
        '
        'Button_add
        '
        Me.Button_add.Location = New System.Drawing.Point(245, 83)
        Me.Button_add.Name = "Button_add"
        Me.Button_add.Size = New System.Drawing.Size(75, 23)
        Me.Button_add.TabIndex = 14
        Me.Button_add.Text = "Add"
        Me.Button_add.UseVisualStyleBackColor = True
        '
        'Form_list_currency
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(486, 519)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_list_currency"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "List of Currencies"
        CType(Me.CurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_currency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents DataSet_currency As DataSet_currency
    Friend WithEvents CurrencyBindingSource As BindingSource
    Friend WithEvents CurrencyTableAdapter As DataSet_currencyTableAdapters.currencyTableAdapter
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents _Column_BaseName As DataGridViewTextBoxColumn
    Friend WithEvents _Column_Price As DataGridViewTextBoxColumn
    Friend WithEvents _Column_Symbol As DataGridViewTextBoxColumn
    Friend WithEvents _Column_SymbolName As DataGridViewTextBoxColumn
    Friend WithEvents _Column_Isbase As DataGridViewCheckBoxColumn
    Friend WithEvents _Column_Id As DataGridViewTextBoxColumn
    Friend WithEvents _Column_Rate As DataGridViewTextBoxColumn
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Button_add As Button
    Friend WithEvents New_rate As TextBox
    Friend WithEvents New_name As TextBox
    Friend WithEvents ComboBox_list_on_newRate As ComboBox
    Friend WithEvents New_symbol As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label7 As Label
End Class
End Namespace
