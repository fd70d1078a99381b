Namespace talvovio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_selectBook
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label_title = New System.Windows.Forms.Label()
        Me.Tx_title = New System.Windows.Forms.TextBox()
        Me.Label_description = New System.Windows.Forms.Label()
        Me.Tx_description = New System.Windows.Forms.TextBox()
        Me.Bt_save = New System.Windows.Forms.Button()
        Me.Bt_select = New System.Windows.Forms.Button()
        Me.Bt_close = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 32)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(560, 200)
        Me.DataGridView1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Companies:"
        '
        'Label_title
        '
        Me.Label_title.AutoSize = True
        Me.Label_title.Location = New System.Drawing.Point(12, 245)
        Me.Label_title.Name = "Label_title"
        Me.Label_title.Size = New System.Drawing.Size(30, 13)
        Me.Label_title.TabIndex = 2
        Me.Label_title.Text = "Title:"
        '
        'Tx_title
        '
        Me.Tx_title.Location = New System.Drawing.Point(90, 242)
        Me.Tx_title.MaxLength = 150
        Me.Tx_title.Name = "Tx_title"
        Me.Tx_title.Size = New System.Drawing.Size(482, 20)
        Me.Tx_title.TabIndex = 3
        '
        'Label_description
        '
        Me.Label_description.AutoSize = True
        Me.Label_description.Location = New System.Drawing.Point(12, 271)
        Me.Label_description.Name = "Label_description"
        Me.Label_description.Size = New System.Drawing.Size(63, 13)
        Me.Label_description.TabIndex = 4
        Me.Label_description.Text = "Description:"
        '
        'Tx_description
        '
        Me.Tx_description.Location = New System.Drawing.Point(90, 268)
        Me.Tx_description.MaxLength = 550
        Me.Tx_description.Name = "Tx_description"
        Me.Tx_description.Size = New System.Drawing.Size(482, 20)
        Me.Tx_description.TabIndex = 5
        '
        'Bt_save
        '
        Me.Bt_save.Location = New System.Drawing.Point(90, 300)
        Me.Bt_save.Name = "Bt_save"
        Me.Bt_save.Size = New System.Drawing.Size(150, 23)
        Me.Bt_save.TabIndex = 6
        Me.Bt_save.Text = "Save title / description"
        Me.Bt_save.UseVisualStyleBackColor = True
        '
        'Bt_select
        '
        Me.Bt_select.Location = New System.Drawing.Point(250, 300)
        Me.Bt_select.Name = "Bt_select"
        Me.Bt_select.Size = New System.Drawing.Size(150, 23)
        Me.Bt_select.TabIndex = 7
        Me.Bt_select.Text = "Open selected company"
        Me.Bt_select.UseVisualStyleBackColor = True
        '
        'Bt_close
        '
        Me.Bt_close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Bt_close.Location = New System.Drawing.Point(472, 300)
        Me.Bt_close.Name = "Bt_close"
        Me.Bt_close.Size = New System.Drawing.Size(100, 23)
        Me.Bt_close.TabIndex = 8
        Me.Bt_close.Text = "Close"
        Me.Bt_close.UseVisualStyleBackColor = True
        '
        'Form_selectBook
        '
        Me.AcceptButton = Me.Bt_select
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Bt_close
        Me.ClientSize = New System.Drawing.Size(584, 335)
        Me.Controls.Add(Me.Bt_close)
        Me.Controls.Add(Me.Bt_select)
        Me.Controls.Add(Me.Bt_save)
        Me.Controls.Add(Me.Tx_description)
        Me.Controls.Add(Me.Label_description)
        Me.Controls.Add(Me.Tx_title)
        Me.Controls.Add(Me.Label_title)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_selectBook"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select / Edit Companies"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label_title As System.Windows.Forms.Label
    Friend WithEvents Tx_title As System.Windows.Forms.TextBox
    Friend WithEvents Label_description As System.Windows.Forms.Label
    Friend WithEvents Tx_description As System.Windows.Forms.TextBox
    Friend WithEvents Bt_save As System.Windows.Forms.Button
    Friend WithEvents Bt_select As System.Windows.Forms.Button
    Friend WithEvents Bt_close As System.Windows.Forms.Button
End Class
End Namespace
