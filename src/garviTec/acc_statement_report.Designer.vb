Namespace garviTec
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class acc_statement_report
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(acc_statement_report))
        Me.companyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_Company = New garviTec.DataSet_Company()
        Me.acctransBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_acctrans_report_001 = New garviTec.DataSet_acctrans_report_001()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Text_N_accountcode = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Text_N_accountname = New System.Windows.Forms.Label()
        Me.companyTableAdapter = New garviTec.DataSet_CompanyTableAdapters.companyTableAdapter()
        Me.GroupBox_wait = New System.Windows.Forms.GroupBox()
        Me.ProgressBar_wait = New System.Windows.Forms.ProgressBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.acctransTableAdapter = New garviTec.DataSet_acctrans_report_001TableAdapters.acctransTableAdapter()
        CType(Me.companyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_Company, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.acctransBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_acctrans_report_001, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_wait.SuspendLayout()
        Me.SuspendLayout()
        '
        'companyBindingSource
        '
        Me.companyBindingSource.DataMember = "company"
        Me.companyBindingSource.DataSource = Me.DataSet_Company
        '
        'DataSet_Company
        '
        Me.DataSet_Company.DataSetName = "DataSet_Company"
        Me.DataSet_Company.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'acctransBindingSource
        '
        Me.acctransBindingSource.DataMember = "acctrans"
        Me.acctransBindingSource.DataSource = Me.DataSet_acctrans_report_001
        '
        'DataSet_acctrans_report_001
        '
        Me.DataSet_acctrans_report_001.DataSetName = "DataSet_acctrans_report_001"
        Me.DataSet_acctrans_report_001.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Account statement :"
        '
        'Text_N_accountcode
        '
        Me.Text_N_accountcode.Location = New System.Drawing.Point(121, 14)
        Me.Text_N_accountcode.Name = "Text_N_accountcode"
        Me.Text_N_accountcode.Size = New System.Drawing.Size(100, 20)
        Me.Text_N_accountcode.TabIndex = 2
        Me.Text_N_accountcode.Text = "0"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(222, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(27, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Text_N_accountname
        '
        Me.Text_N_accountname.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Text_N_accountname.ForeColor = System.Drawing.Color.Blue
        Me.Text_N_accountname.Location = New System.Drawing.Point(21, 43)
        Me.Text_N_accountname.Name = "Text_N_accountname"
        Me.Text_N_accountname.Size = New System.Drawing.Size(604, 19)
        Me.Text_N_accountname.TabIndex = 4
        Me.Text_N_accountname.Text = "Account statement :"
        '
        'companyTableAdapter
        '
        Me.companyTableAdapter.ClearBeforeFill = True
        '
        'GroupBox_wait
        '
        Me.GroupBox_wait.Controls.Add(Me.ProgressBar_wait)
        Me.GroupBox_wait.Controls.Add(Me.Label2)
        Me.GroupBox_wait.Location = New System.Drawing.Point(181, 230)
        Me.GroupBox_wait.Name = "GroupBox_wait"
        Me.GroupBox_wait.Size = New System.Drawing.Size(495, 100)
        Me.GroupBox_wait.TabIndex = 6
        Me.GroupBox_wait.TabStop = False
        Me.GroupBox_wait.Visible = False
        '
        'ProgressBar_wait
        '
        Me.ProgressBar_wait.Location = New System.Drawing.Point(19, 60)
        Me.ProgressBar_wait.Name = "ProgressBar_wait"
        Me.ProgressBar_wait.Size = New System.Drawing.Size(470, 23)
        Me.ProgressBar_wait.TabIndex = 1
        Me.ProgressBar_wait.Value = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(187, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Please wait, generating the report ..."
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DataSet_company_report"
        ReportDataSource1.Value = Me.companyBindingSource
        ReportDataSource2.Name = "DataSet_acctrans_001"
        ReportDataSource2.Value = Me.acctransBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "garviTec.acc_statement_Rrt.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(25, 80)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(866, 438)
        Me.ReportViewer1.TabIndex = 7
        Me.ReportViewer1.Visible = False
        '
        'acctransTableAdapter
        '
        Me.acctransTableAdapter.ClearBeforeFill = True
        '
        'acc_statement_report
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(903, 530)
        Me.Controls.Add(Me.GroupBox_wait)
        Me.Controls.Add(Me.Text_N_accountname)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Text_N_accountcode)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "acc_statement_report"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Account statement report"
        CType(Me.companyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_Company, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.acctransBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_acctrans_report_001, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_wait.ResumeLayout(False)
        Me.GroupBox_wait.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Text_N_accountcode As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Text_N_accountname As System.Windows.Forms.Label
    Friend WithEvents companyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_Company As garviTec.DataSet_Company
    Friend WithEvents companyTableAdapter As garviTec.DataSet_CompanyTableAdapters.companyTableAdapter
    Friend WithEvents GroupBox_wait As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar_wait As System.Windows.Forms.ProgressBar
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents acctransBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_acctrans_report_001 As garviTec.DataSet_acctrans_report_001
    Friend WithEvents acctransTableAdapter As garviTec.DataSet_acctrans_report_001TableAdapters.acctransTableAdapter
End Class
End Namespace
