Namespace garviTec
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Trial_Balance_Report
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
        Me.accountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_accounts_report = New garviTec.DataSet_accounts_report()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.accountsTableAdapter = New garviTec.DataSet_accounts_reportTableAdapters.accountsTableAdapter()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.accountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_accounts_report, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'accountsBindingSource
        '
        Me.accountsBindingSource.DataMember = "accounts"
        Me.accountsBindingSource.DataSource = Me.DataSet_accounts_report
        '
        'DataSet_accounts_report
        '
        Me.DataSet_accounts_report.DataSetName = "DataSet_accounts_report"
        Me.DataSet_accounts_report.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.accountsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "garviTec.Trial_Balance_Report.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(12, 40)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1126, 370)
        Me.ReportViewer1.TabIndex = 0
        '
        'accountsTableAdapter
        '
        Me.accountsTableAdapter.ClearBeforeFill = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 11)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(1126, 23)
        Me.ProgressBar1.TabIndex = 1
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Trial_Balance_Report
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1166, 440)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Trial_Balance_Report"
        Me.Text = "Trial_Balance_Report"
        CType(Me.accountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_accounts_report, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents accountsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_accounts_report As garviTec.DataSet_accounts_report
    Friend WithEvents accountsTableAdapter As garviTec.DataSet_accounts_reportTableAdapters.accountsTableAdapter
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
End Namespace
