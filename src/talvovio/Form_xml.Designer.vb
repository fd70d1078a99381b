Namespace talvovio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_xml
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
        Me.TextBox_password = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.bt_write = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tx_database = New System.Windows.Forms.TextBox()
        Me.tx_password = New System.Windows.Forms.TextBox()
        Me.tx_user = New System.Windows.Forms.TextBox()
        Me.tx_server = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Bt_Read = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.rTx_database = New System.Windows.Forms.TextBox()
        Me.rTx_pass = New System.Windows.Forms.TextBox()
        Me.rTx_user = New System.Windows.Forms.TextBox()
        Me.rTx_server = New System.Windows.Forms.TextBox()
        Me.Button_default = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox_password
        '
        Me.TextBox_password.Location = New System.Drawing.Point(94, 190)
        Me.TextBox_password.Name = "TextBox_password"
        Me.TextBox_password.Size = New System.Drawing.Size(188, 20)
        Me.TextBox_password.TabIndex = 4
        Me.TextBox_password.Text = "YOUR_ENCRYPTION_KEY"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(92, 14)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "encrypt"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(180, 14)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "Decrypt"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.bt_write)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.tx_database)
        Me.GroupBox1.Controls.Add(Me.tx_password)
        Me.GroupBox1.Controls.Add(Me.tx_user)
        Me.GroupBox1.Controls.Add(Me.tx_server)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 14)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(387, 178)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Create XML file"
        '
        'bt_write
        '
        Me.bt_write.Location = New System.Drawing.Point(265, 147)
        Me.bt_write.Name = "bt_write"
        Me.bt_write.Size = New System.Drawing.Size(75, 23)
        Me.bt_write.TabIndex = 17
        Me.bt_write.Text = "Write"
        Me.bt_write.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "DataBase:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Password:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "USER:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Sever:"
        '
        'tx_database
        '
        Me.tx_database.Location = New System.Drawing.Point(81, 121)
        Me.tx_database.Name = "tx_database"
        Me.tx_database.Size = New System.Drawing.Size(259, 20)
        Me.tx_database.TabIndex = 3
        '
        'tx_password
        '
        Me.tx_password.Location = New System.Drawing.Point(81, 95)
        Me.tx_password.Name = "tx_password"
        Me.tx_password.Size = New System.Drawing.Size(259, 20)
        Me.tx_password.TabIndex = 2
        '
        'tx_user
        '
        Me.tx_user.Location = New System.Drawing.Point(81, 69)
        Me.tx_user.Name = "tx_user"
        Me.tx_user.Size = New System.Drawing.Size(259, 20)
        Me.tx_user.TabIndex = 1
        '
        'tx_server
        '
        Me.tx_server.Location = New System.Drawing.Point(81, 43)
        Me.tx_server.Name = "tx_server"
        Me.tx_server.Size = New System.Drawing.Size(259, 20)
        Me.tx_server.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Bt_Read)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.rTx_database)
        Me.GroupBox2.Controls.Add(Me.rTx_pass)
        Me.GroupBox2.Controls.Add(Me.rTx_user)
        Me.GroupBox2.Controls.Add(Me.rTx_server)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 210)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(387, 178)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Test XML File"
        '
        'Bt_Read
        '
        Me.Bt_Read.Location = New System.Drawing.Point(266, 151)
        Me.Bt_Read.Name = "Bt_Read"
        Me.Bt_Read.Size = New System.Drawing.Size(75, 23)
        Me.Bt_Read.TabIndex = 16
        Me.Bt_Read.Text = "Read"
        Me.Bt_Read.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(21, 132)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "DataBase:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(21, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Password:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(21, 73)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(37, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "USER:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(21, 47)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Sever:"
        '
        'rTx_database
        '
        Me.rTx_database.Location = New System.Drawing.Point(82, 125)
        Me.rTx_database.Name = "rTx_database"
        Me.rTx_database.Size = New System.Drawing.Size(259, 20)
        Me.rTx_database.TabIndex = 11
        '
        'rTx_pass
        '
        Me.rTx_pass.Location = New System.Drawing.Point(82, 99)
        Me.rTx_pass.Name = "rTx_pass"
        Me.rTx_pass.Size = New System.Drawing.Size(259, 20)
        Me.rTx_pass.TabIndex = 10
        '
        'rTx_user
        '
        Me.rTx_user.Location = New System.Drawing.Point(82, 73)
        Me.rTx_user.Name = "rTx_user"
        Me.rTx_user.Size = New System.Drawing.Size(259, 20)
        Me.rTx_user.TabIndex = 9
        '
        'rTx_server
        '
        Me.rTx_server.Location = New System.Drawing.Point(82, 47)
        Me.rTx_server.Name = "rTx_server"
        Me.rTx_server.Size = New System.Drawing.Size(259, 20)
        Me.rTx_server.TabIndex = 8
        '
        'Button_default
        '
        Me.Button_default.Location = New System.Drawing.Point(277, 391)
        Me.Button_default.Name = "Button_default"
        Me.Button_default.Size = New System.Drawing.Size(75, 23)
        Me.Button_default.TabIndex = 10
        Me.Button_default.Text = "Button1"
        Me.Button_default.UseVisualStyleBackColor = True
        '
        'Form_xml
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(425, 409)
        Me.Controls.Add(Me.Button_default)
        Me.Controls.Add(Me.TextBox_password)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form_xml"
        Me.Text = "Form_xml"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox_password As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tx_database As System.Windows.Forms.TextBox
    Friend WithEvents tx_password As System.Windows.Forms.TextBox
    Friend WithEvents tx_user As System.Windows.Forms.TextBox
    Friend WithEvents tx_server As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents bt_write As System.Windows.Forms.Button
    Friend WithEvents Bt_Read As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents rTx_database As System.Windows.Forms.TextBox
    Friend WithEvents rTx_pass As System.Windows.Forms.TextBox
    Friend WithEvents rTx_user As System.Windows.Forms.TextBox
    Friend WithEvents rTx_server As System.Windows.Forms.TextBox
    Friend WithEvents Button_default As System.Windows.Forms.Button
End Class
End Namespace
