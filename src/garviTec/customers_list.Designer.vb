Namespace garviTec
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class customers_list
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
        Me.components = New System.ComponentModel.Container
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node1")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("assets", New System.Windows.Forms.TreeNode() {TreeNode1})
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(customers_list))
        Me.TreeView_accounts = New System.Windows.Forms.TreeView
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.AccountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Data_tablesDataSet_accounts = New garviTec.Data_tablesDataSet_accounts
        Me.AccountsTableAdapter = New garviTec.Data_tablesDataSet_accountsTableAdapters.accountsTableAdapter
        Me.Data_tablesDataSet_accounts_hits = New garviTec.Data_tablesDataSet_accounts
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Data_tablesDataSet_accounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Data_tablesDataSet_accounts_hits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TreeView_accounts
        '
        Me.TreeView_accounts.BackColor = System.Drawing.Color.White
        Me.TreeView_accounts.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TreeView_accounts.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.TreeView_accounts.HotTracking = True
        Me.TreeView_accounts.LineColor = System.Drawing.Color.Purple
        Me.TreeView_accounts.Location = New System.Drawing.Point(1, 32)
        Me.TreeView_accounts.Name = "TreeView_accounts"
        TreeNode1.Name = "Node1"
        TreeNode1.Text = "Node1"
        TreeNode2.Name = "1000"
        TreeNode2.Text = "assets"
        Me.TreeView_accounts.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode2})
        Me.TreeView_accounts.ShowNodeToolTips = True
        Me.TreeView_accounts.Size = New System.Drawing.Size(333, 433)
        Me.TreeView_accounts.TabIndex = 7
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.ForeColor = System.Drawing.Color.Red
        Me.TextBox1.Location = New System.Drawing.Point(5, 471)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(327, 13)
        Me.TextBox1.TabIndex = 8
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(250, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 23)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "New Account"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'AccountsBindingSource
        '
        Me.AccountsBindingSource.DataMember = "accounts"
        Me.AccountsBindingSource.DataSource = Me.Data_tablesDataSet_accounts
        '
        'Data_tablesDataSet_accounts
        '
        Me.Data_tablesDataSet_accounts.DataSetName = "Data_tablesDataSet_accounts"
        Me.Data_tablesDataSet_accounts.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AccountsTableAdapter
        '
        Me.AccountsTableAdapter.ClearBeforeFill = True
        '
        'Data_tablesDataSet_accounts_hits
        '
        Me.Data_tablesDataSet_accounts_hits.DataSetName = "Data_tablesDataSet_accounts"
        Me.Data_tablesDataSet_accounts_hits.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Accounts_list
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(353, 487)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TreeView_accounts)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Accounts_list"
        Me.Text = "Select Account  by Press Enter or DB Click"
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Data_tablesDataSet_accounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Data_tablesDataSet_accounts_hits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Data_tablesDataSet_accounts As garviTec.Data_tablesDataSet_accounts
    Friend WithEvents AccountsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountsTableAdapter As garviTec.Data_tablesDataSet_accountsTableAdapters.accountsTableAdapter
    Friend WithEvents TreeView_accounts As System.Windows.Forms.TreeView
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Data_tablesDataSet_accounts_hits As garviTec.Data_tablesDataSet_accounts
End Class
End Namespace
