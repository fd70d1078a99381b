Namespace garviTec
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class account_one_reports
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
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.acctransBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Report_DataSet_oneGJ = New garviTec.Report_DataSet_oneGJ()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.acctransTableAdapter = New garviTec.Report_DataSet_oneGJTableAdapters.acctransTableAdapter()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Label_comments = New System.Windows.Forms.Label()
        Me.Label_refno = New System.Windows.Forms.Label()
        Me.Label_date = New System.Windows.Forms.Label()
        CType(Me.acctransBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Report_DataSet_oneGJ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'acctransBindingSource
        '
        Me.acctransBindingSource.DataMember = "acctrans"
        Me.acctransBindingSource.DataSource = Me.Report_DataSet_oneGJ
        '
        'Report_DataSet_oneGJ
        '
        Me.Report_DataSet_oneGJ.DataSetName = "Report_DataSet_oneGJ"
        Me.Report_DataSet_oneGJ.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(190, 9)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Render"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(84, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(100, 20)
        Me.TextBox1.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Voucher No:"
        '
        'acctransTableAdapter
        '
        Me.acctransTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource2.Name = "Report_DataSet_GJ"
        ReportDataSource2.Value = Me.acctransBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "garviTec.Gj_One.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(15, 38)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1028, 421)
        Me.ReportViewer1.TabIndex = 4
        '
        'Label_comments
        '
        Me.Label_comments.AutoSize = True
        Me.Label_comments.Location = New System.Drawing.Point(365, 15)
        Me.Label_comments.Name = "Label_comments"
        Me.Label_comments.Size = New System.Drawing.Size(134, 13)
        Me.Label_comments.TabIndex = 5
        Me.Label_comments.Text = "Label_comments_unvisible"
        Me.Label_comments.Visible = False
        '
        'Label_refno
        '
        Me.Label_refno.AutoSize = True
        Me.Label_refno.Location = New System.Drawing.Point(534, 15)
        Me.Label_refno.Name = "Label_refno"
        Me.Label_refno.Size = New System.Drawing.Size(110, 13)
        Me.Label_refno.TabIndex = 6
        Me.Label_refno.Text = "Label_refno_unvisible"
        Me.Label_refno.Visible = False
        '
        'Label_date
        '
        Me.Label_date.AutoSize = True
        Me.Label_date.Location = New System.Drawing.Point(700, 14)
        Me.Label_date.Name = "Label_date"
        Me.Label_date.Size = New System.Drawing.Size(107, 13)
        Me.Label_date.TabIndex = 7
        Me.Label_date.Text = "Label_date_unvisible"
        Me.Label_date.Visible = False
        '
        'account_one_reports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1055, 471)
        Me.Controls.Add(Me.Label_date)
        Me.Controls.Add(Me.Label_refno)
        Me.Controls.Add(Me.Label_comments)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Name = "account_one_reports"
        Me.Text = "Report of Journal Entry"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.acctransBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Report_DataSet_oneGJ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents acctransBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Report_DataSet_oneGJ As garviTec.Report_DataSet_oneGJ
    Friend WithEvents acctransTableAdapter As garviTec.Report_DataSet_oneGJTableAdapters.acctransTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Label_comments As System.Windows.Forms.Label
    Friend WithEvents Label_refno As System.Windows.Forms.Label
    Friend WithEvents Label_date As System.Windows.Forms.Label
End Class
End Namespace
