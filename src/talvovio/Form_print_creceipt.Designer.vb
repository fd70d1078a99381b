Namespace talvovio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_print_creceipt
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
        Me.Voucher_dtlsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_journal = New talvovio.DataSet_journal()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Voucher_dtlsTableAdapter = New talvovio.DataSet_journalTableAdapters.voucher_dtlsTableAdapter()
        CType(Me.Voucher_dtlsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_journal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Voucher_dtlsBindingSource
        '
        Me.Voucher_dtlsBindingSource.DataMember = "voucher_dtls"
        Me.Voucher_dtlsBindingSource.DataSource = Me.DataSet_journal
        '
        'DataSet_journal
        '
        Me.DataSet_journal.DataSetName = "DataSet_journal"
        Me.DataSet_journal.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.Voucher_dtlsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "talvovio.print_creceipt.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(784, 561)
        Me.ReportViewer1.TabIndex = 0
        '
        'Voucher_dtlsTableAdapter
        '
        Me.Voucher_dtlsTableAdapter.ClearBeforeFill = True
        '
        'Form_print_creceipt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Form_print_creceipt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Print Cash Receipt"
        CType(Me.Voucher_dtlsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_journal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Voucher_dtlsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_journal As talvovio.DataSet_journal
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Voucher_dtlsTableAdapter As talvovio.DataSet_journalTableAdapters.voucher_dtlsTableAdapter
End Class
End Namespace
