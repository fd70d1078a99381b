Namespace talvovio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_list_accounts_Assets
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
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node4")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node5")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node7")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node8")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node6", New System.Windows.Forms.TreeNode() {TreeNode3, TreeNode4})
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node0", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode5})
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node1")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node2")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Node3")
        Me.TreeView_accounts = New System.Windows.Forms.TreeView()
        Me.AccountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet_accounts = New talvovio.DataSet_accounts()
        Me.Bt_TreeDesign = New System.Windows.Forms.Button()
        Me.AccountsTableAdapter = New talvovio.DataSet_accountsTableAdapters.accountsTableAdapter()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox_search = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBox_selected = New System.Windows.Forms.CheckBox()
        Me.TextBox_AccountName = New System.Windows.Forms.TextBox()
        Me.TextBox_accountID = New System.Windows.Forms.TextBox()
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet_accounts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TreeView_accounts
        '
        Me.TreeView_accounts.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TreeView_accounts.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.TreeView_accounts.Location = New System.Drawing.Point(12, 40)
        Me.TreeView_accounts.Name = "TreeView_accounts"
        TreeNode1.Name = "Node4"
        TreeNode1.Text = "Node4"
        TreeNode2.Name = "Node5"
        TreeNode2.Text = "Node5"
        TreeNode3.Name = "Node7"
        TreeNode3.Text = "Node7"
        TreeNode4.Name = "Node8"
        TreeNode4.Text = "Node8"
        TreeNode5.Name = "Node6"
        TreeNode5.Text = "Node6"
        TreeNode6.Name = "Node0"
        TreeNode6.Text = "Node0"
        TreeNode7.Name = "Node1"
        TreeNode7.Text = "Node1"
        TreeNode8.Name = "Node2"
        TreeNode8.Text = "Node2"
        TreeNode9.Name = "Node3"
        TreeNode9.Text = "Node3"
        Me.TreeView_accounts.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode6, TreeNode7, TreeNode8, TreeNode9})
        Me.TreeView_accounts.RightToLeftLayout = True
        Me.TreeView_accounts.Size = New System.Drawing.Size(433, 401)
        Me.TreeView_accounts.TabIndex = 29
        '
        'AccountsBindingSource
        '
        Me.AccountsBindingSource.DataMember = "accounts"
        Me.AccountsBindingSource.DataSource = Me.DataSet_accounts
        '
        'DataSet_accounts
        '
        Me.DataSet_accounts.DataSetName = "DataSet_accounts"
        Me.DataSet_accounts.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Bt_TreeDesign
        '
        Me.Bt_TreeDesign.Location = New System.Drawing.Point(239, 10)
        Me.Bt_TreeDesign.Name = "Bt_TreeDesign"
        Me.Bt_TreeDesign.Size = New System.Drawing.Size(148, 23)
        Me.Bt_TreeDesign.TabIndex = 30
        Me.Bt_TreeDesign.Text = "طراحی نمایش درختی"
        Me.Bt_TreeDesign.UseVisualStyleBackColor = True
        Me.Bt_TreeDesign.Visible = False
        '
        'AccountsTableAdapter
        '
        Me.AccountsTableAdapter.ClearBeforeFill = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(86, 13)
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "Search Account:"
        Me.Label5.Visible = False
        '
        'TextBox_search
        '
        Me.TextBox_search.Location = New System.Drawing.Point(100, 13)
        Me.TextBox_search.Name = "TextBox_search"
        Me.TextBox_search.Size = New System.Drawing.Size(248, 20)
        Me.TextBox_search.TabIndex = 31
        Me.TextBox_search.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1500
        '
        'CheckBox_selected
        '
        Me.CheckBox_selected.AutoSize = True
        Me.CheckBox_selected.Location = New System.Drawing.Point(111, 312)
        Me.CheckBox_selected.Name = "CheckBox_selected"
        Me.CheckBox_selected.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox_selected.TabIndex = 35
        Me.CheckBox_selected.Text = "CheckBox1"
        Me.CheckBox_selected.UseVisualStyleBackColor = True
        Me.CheckBox_selected.Visible = False
        '
        'TextBox_AccountName
        '
        Me.TextBox_AccountName.Location = New System.Drawing.Point(184, 421)
        Me.TextBox_AccountName.Name = "TextBox_AccountName"
        Me.TextBox_AccountName.Size = New System.Drawing.Size(248, 20)
        Me.TextBox_AccountName.TabIndex = 34
        Me.TextBox_AccountName.Visible = False
        '
        'TextBox_accountID
        '
        Me.TextBox_accountID.Location = New System.Drawing.Point(184, 395)
        Me.TextBox_accountID.Name = "TextBox_accountID"
        Me.TextBox_accountID.Size = New System.Drawing.Size(140, 20)
        Me.TextBox_accountID.TabIndex = 33
        Me.TextBox_accountID.Visible = False
        '
        'Form_list_accounts_Assets
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(475, 453)
        Me.Controls.Add(Me.Bt_TreeDesign)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox_search)
        Me.Controls.Add(Me.CheckBox_selected)
        Me.Controls.Add(Me.TextBox_AccountName)
        Me.Controls.Add(Me.TextBox_accountID)
        Me.Controls.Add(Me.TreeView_accounts)
        Me.Name = "Form_list_accounts_Assets"
        Me.Text = "List of Accounts :: Cash"
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet_accounts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TreeView_accounts As System.Windows.Forms.TreeView
    Friend WithEvents AccountsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet_accounts As talvovio.DataSet_accounts
    Friend WithEvents Bt_TreeDesign As System.Windows.Forms.Button
    Friend WithEvents AccountsTableAdapter As talvovio.DataSet_accountsTableAdapters.accountsTableAdapter
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_search As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CheckBox_selected As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_AccountName As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_accountID As System.Windows.Forms.TextBox
End Class
End Namespace
