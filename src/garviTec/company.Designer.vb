Namespace garviTec
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class company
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox_logo = New System.Windows.Forms.PictureBox()
        Me.Tx_name = New System.Windows.Forms.TextBox()
        Me.Tx_Address = New System.Windows.Forms.TextBox()
        Me.Tx_Fax = New System.Windows.Forms.TextBox()
        Me.Tx_Details = New System.Windows.Forms.TextBox()
        Me.Tx_Email = New System.Windows.Forms.TextBox()
        Me.Button_selectphoto = New System.Windows.Forms.Button()
        Me.Tx_logopath = New System.Windows.Forms.TextBox()
        Me.Save = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Tx_web = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.PictureBox_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(38, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Name:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(448, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Logo:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(41, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Email:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(33, 176)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Details:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(31, 83)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Fax No:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(26, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Address:"
        '
        'PictureBox_logo
        '
        Me.PictureBox_logo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox_logo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_logo.Location = New System.Drawing.Point(494, 26)
        Me.PictureBox_logo.Name = "PictureBox_logo"
        Me.PictureBox_logo.Size = New System.Drawing.Size(276, 174)
        Me.PictureBox_logo.TabIndex = 7
        Me.PictureBox_logo.TabStop = False
        '
        'Tx_name
        '
        Me.Tx_name.Location = New System.Drawing.Point(82, 26)
        Me.Tx_name.Name = "Tx_name"
        Me.Tx_name.Size = New System.Drawing.Size(218, 20)
        Me.Tx_name.TabIndex = 0
        '
        'Tx_Address
        '
        Me.Tx_Address.Location = New System.Drawing.Point(82, 51)
        Me.Tx_Address.Name = "Tx_Address"
        Me.Tx_Address.Size = New System.Drawing.Size(218, 20)
        Me.Tx_Address.TabIndex = 1
        '
        'Tx_Fax
        '
        Me.Tx_Fax.Location = New System.Drawing.Point(82, 76)
        Me.Tx_Fax.Name = "Tx_Fax"
        Me.Tx_Fax.Size = New System.Drawing.Size(218, 20)
        Me.Tx_Fax.TabIndex = 2
        '
        'Tx_Details
        '
        Me.Tx_Details.Location = New System.Drawing.Point(82, 154)
        Me.Tx_Details.Multiline = True
        Me.Tx_Details.Name = "Tx_Details"
        Me.Tx_Details.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Tx_Details.Size = New System.Drawing.Size(326, 66)
        Me.Tx_Details.TabIndex = 5
        '
        'Tx_Email
        '
        Me.Tx_Email.Location = New System.Drawing.Point(82, 101)
        Me.Tx_Email.Name = "Tx_Email"
        Me.Tx_Email.Size = New System.Drawing.Size(218, 20)
        Me.Tx_Email.TabIndex = 3
        '
        'Button_selectphoto
        '
        Me.Button_selectphoto.Location = New System.Drawing.Point(482, 195)
        Me.Button_selectphoto.Name = "Button_selectphoto"
        Me.Button_selectphoto.Size = New System.Drawing.Size(126, 23)
        Me.Button_selectphoto.TabIndex = 6
        Me.Button_selectphoto.Text = "Select Photo for Logo"
        Me.Button_selectphoto.UseVisualStyleBackColor = True
        '
        'Tx_logopath
        '
        Me.Tx_logopath.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Tx_logopath.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tx_logopath.Enabled = False
        Me.Tx_logopath.Location = New System.Drawing.Point(327, 26)
        Me.Tx_logopath.Multiline = True
        Me.Tx_logopath.Name = "Tx_logopath"
        Me.Tx_logopath.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Tx_logopath.Size = New System.Drawing.Size(118, 20)
        Me.Tx_logopath.TabIndex = 14
        Me.Tx_logopath.Visible = False
        '
        'Save
        '
        Me.Save.Enabled = False
        Me.Save.Location = New System.Drawing.Point(294, 238)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(240, 23)
        Me.Save.TabIndex = 7
        Me.Save.Text = "Save"
        Me.Save.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Tx_web
        '
        Me.Tx_web.Location = New System.Drawing.Point(82, 125)
        Me.Tx_web.Name = "Tx_web"
        Me.Tx_web.Size = New System.Drawing.Size(218, 20)
        Me.Tx_web.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 130)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Web page:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button_selectphoto)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(773, 224)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Company information"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(669, 195)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Remove logo"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'company
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(797, 267)
        Me.Controls.Add(Me.Tx_web)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.Tx_Email)
        Me.Controls.Add(Me.Tx_Details)
        Me.Controls.Add(Me.Tx_Fax)
        Me.Controls.Add(Me.Tx_Address)
        Me.Controls.Add(Me.Tx_name)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox_logo)
        Me.Controls.Add(Me.Tx_logopath)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "company"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Company information"
        CType(Me.PictureBox_logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_logo As System.Windows.Forms.PictureBox
    Friend WithEvents Tx_name As System.Windows.Forms.TextBox
    Friend WithEvents Tx_Address As System.Windows.Forms.TextBox
    Friend WithEvents Tx_Fax As System.Windows.Forms.TextBox
    Friend WithEvents Tx_Details As System.Windows.Forms.TextBox
    Friend WithEvents Tx_Email As System.Windows.Forms.TextBox
    Friend WithEvents Button_selectphoto As System.Windows.Forms.Button
    Friend WithEvents Tx_logopath As System.Windows.Forms.TextBox
    Friend WithEvents Save As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Tx_web As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
End Namespace
