Namespace garviTec
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Welcome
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.CompaniesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BaseDataSet1 = New garviTec.baseDataSet1()
        Me.CompaniesTableAdapter = New garviTec.baseDataSet1TableAdapters.companiesTableAdapter()
        Me.Button_open = New System.Windows.Forms.Button()
        Me.Button_browse = New System.Windows.Forms.Button()
        Me.Button_new = New System.Windows.Forms.Button()
        Me.Button_close = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CompaniesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(287, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Welcome to garviTec accounting, please select a company:"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.DataSource = Me.CompaniesBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 38)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(600, 220)
        Me.DataGridView1.TabIndex = 1
        '
        'CompaniesBindingSource
        '
        Me.CompaniesBindingSource.DataMember = "companies"
        Me.CompaniesBindingSource.DataSource = Me.BaseDataSet1
        '
        'BaseDataSet1
        '
        Me.BaseDataSet1.DataSetName = "baseDataSet1"
        Me.BaseDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CompaniesTableAdapter
        '
        Me.CompaniesTableAdapter.ClearBeforeFill = True
        '
        'Button_open
        '
        Me.Button_open.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_open.Location = New System.Drawing.Point(12, 270)
        Me.Button_open.Name = "Button_open"
        Me.Button_open.Size = New System.Drawing.Size(140, 30)
        Me.Button_open.TabIndex = 2
        Me.Button_open.Text = "Open selected company"
        Me.Button_open.UseVisualStyleBackColor = True
        '
        'Button_browse
        '
        Me.Button_browse.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_browse.Location = New System.Drawing.Point(162, 270)
        Me.Button_browse.Name = "Button_browse"
        Me.Button_browse.Size = New System.Drawing.Size(140, 30)
        Me.Button_browse.TabIndex = 3
        Me.Button_browse.Text = "Open data file ..."
        Me.Button_browse.UseVisualStyleBackColor = True
        '
        'Button_new
        '
        Me.Button_new.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_new.Location = New System.Drawing.Point(312, 270)
        Me.Button_new.Name = "Button_new"
        Me.Button_new.Size = New System.Drawing.Size(140, 30)
        Me.Button_new.TabIndex = 4
        Me.Button_new.Text = "Create new company"
        Me.Button_new.UseVisualStyleBackColor = True
        '
        'Button_close
        '
        Me.Button_close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_close.Location = New System.Drawing.Point(512, 270)
        Me.Button_close.Name = "Button_close"
        Me.Button_close.Size = New System.Drawing.Size(100, 30)
        Me.Button_close.TabIndex = 5
        Me.Button_close.Text = "Close"
        Me.Button_close.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "garviTec data files (*.iti_data)|*.iti_data|All files (*.*)|*.*"
        '
        'Welcome
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button_close
        Me.ClientSize = New System.Drawing.Size(624, 312)
        Me.Controls.Add(Me.Button_close)
        Me.Controls.Add(Me.Button_new)
        Me.Controls.Add(Me.Button_browse)
        Me.Controls.Add(Me.Button_open)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Welcome"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "garviTec - Companies"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CompaniesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents CompaniesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BaseDataSet1 As garviTec.baseDataSet1
    Friend WithEvents CompaniesTableAdapter As garviTec.baseDataSet1TableAdapters.companiesTableAdapter
    Friend WithEvents Button_open As System.Windows.Forms.Button
    Friend WithEvents Button_browse As System.Windows.Forms.Button
    Friend WithEvents Button_new As System.Windows.Forms.Button
    Friend WithEvents Button_close As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
End Namespace
