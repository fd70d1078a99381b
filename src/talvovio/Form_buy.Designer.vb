Namespace talvovio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_buy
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
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.btn_checkSerial = New System.Windows.Forms.Button()
        Me.TextBox_code = New System.Windows.Forms.TextBox()
        Me.TextBox_acti = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_usb = New System.Windows.Forms.TextBox()
        Me.TextBox_disk = New System.Windows.Forms.TextBox()
        Me.Button_disk = New System.Windows.Forms.Button()
        Me.Button_usb = New System.Windows.Forms.Button()
        Me.TextBox_onlydongle = New System.Windows.Forms.TextBox()
        Me.tx_name = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tx_email = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tx_emailPaypal = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tx_address = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tx_city = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tx_country = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button_register_online = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Label15 = New System.Windows.Forms.Label()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(822, 12)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(319, 82)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Visible = False
        '
        'btn_checkSerial
        '
        Me.btn_checkSerial.Location = New System.Drawing.Point(1090, 39)
        Me.btn_checkSerial.Name = "btn_checkSerial"
        Me.btn_checkSerial.Size = New System.Drawing.Size(75, 23)
        Me.btn_checkSerial.TabIndex = 1
        Me.btn_checkSerial.Text = "Check Serial"
        Me.btn_checkSerial.UseVisualStyleBackColor = True
        Me.btn_checkSerial.Visible = False
        '
        'TextBox_code
        '
        Me.TextBox_code.Location = New System.Drawing.Point(849, 431)
        Me.TextBox_code.Name = "TextBox_code"
        Me.TextBox_code.Size = New System.Drawing.Size(158, 20)
        Me.TextBox_code.TabIndex = 2
        Me.TextBox_code.Text = "763"
        Me.TextBox_code.Visible = False
        '
        'TextBox_acti
        '
        Me.TextBox_acti.Location = New System.Drawing.Point(798, 385)
        Me.TextBox_acti.Name = "TextBox_acti"
        Me.TextBox_acti.Size = New System.Drawing.Size(324, 20)
        Me.TextBox_acti.TabIndex = 3
        Me.TextBox_acti.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1013, 431)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Check Serial"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(819, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "CPU:"
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(846, 144)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "DISK:"
        Me.Label2.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(850, 269)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "USB:"
        Me.Label3.Visible = False
        '
        'TextBox_usb
        '
        Me.TextBox_usb.Location = New System.Drawing.Point(822, 285)
        Me.TextBox_usb.Multiline = True
        Me.TextBox_usb.Name = "TextBox_usb"
        Me.TextBox_usb.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox_usb.Size = New System.Drawing.Size(319, 62)
        Me.TextBox_usb.TabIndex = 8
        Me.TextBox_usb.Visible = False
        '
        'TextBox_disk
        '
        Me.TextBox_disk.Location = New System.Drawing.Point(822, 100)
        Me.TextBox_disk.Multiline = True
        Me.TextBox_disk.Name = "TextBox_disk"
        Me.TextBox_disk.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox_disk.Size = New System.Drawing.Size(319, 166)
        Me.TextBox_disk.TabIndex = 9
        Me.TextBox_disk.Visible = False
        '
        'Button_disk
        '
        Me.Button_disk.Location = New System.Drawing.Point(1116, 157)
        Me.Button_disk.Name = "Button_disk"
        Me.Button_disk.Size = New System.Drawing.Size(75, 23)
        Me.Button_disk.TabIndex = 10
        Me.Button_disk.Text = "Check Serial"
        Me.Button_disk.UseVisualStyleBackColor = True
        Me.Button_disk.Visible = False
        '
        'Button_usb
        '
        Me.Button_usb.Location = New System.Drawing.Point(1090, 311)
        Me.Button_usb.Name = "Button_usb"
        Me.Button_usb.Size = New System.Drawing.Size(75, 23)
        Me.Button_usb.TabIndex = 11
        Me.Button_usb.Text = "Check Serial"
        Me.Button_usb.UseVisualStyleBackColor = True
        Me.Button_usb.Visible = False
        '
        'TextBox_onlydongle
        '
        Me.TextBox_onlydongle.Location = New System.Drawing.Point(808, 210)
        Me.TextBox_onlydongle.Multiline = True
        Me.TextBox_onlydongle.Name = "TextBox_onlydongle"
        Me.TextBox_onlydongle.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox_onlydongle.Size = New System.Drawing.Size(263, 166)
        Me.TextBox_onlydongle.TabIndex = 12
        Me.TextBox_onlydongle.Visible = False
        '
        'tx_name
        '
        Me.tx_name.Location = New System.Drawing.Point(436, 270)
        Me.tx_name.Name = "tx_name"
        Me.tx_name.Size = New System.Drawing.Size(261, 20)
        Me.tx_name.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(367, 275)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Your Name:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(395, 300)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Email:"
        '
        'tx_email
        '
        Me.tx_email.Location = New System.Drawing.Point(436, 296)
        Me.tx_email.Name = "tx_email"
        Me.tx_email.Size = New System.Drawing.Size(261, 20)
        Me.tx_email.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Purple
        Me.Label8.Location = New System.Drawing.Point(460, 345)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(237, 13)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Same email that you sent us payment by paypal"
        '
        'tx_emailPaypal
        '
        Me.tx_emailPaypal.Location = New System.Drawing.Point(436, 322)
        Me.tx_emailPaypal.Name = "tx_emailPaypal"
        Me.tx_emailPaypal.Size = New System.Drawing.Size(261, 20)
        Me.tx_emailPaypal.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(380, 422)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 13)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "Address:"
        '
        'tx_address
        '
        Me.tx_address.Location = New System.Drawing.Point(436, 422)
        Me.tx_address.Name = "tx_address"
        Me.tx_address.Size = New System.Drawing.Size(261, 20)
        Me.tx_address.TabIndex = 6
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(400, 396)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(30, 13)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "City:"
        '
        'tx_city
        '
        Me.tx_city.Location = New System.Drawing.Point(436, 396)
        Me.tx_city.Name = "tx_city"
        Me.tx_city.Size = New System.Drawing.Size(261, 20)
        Me.tx_city.TabIndex = 5
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(380, 377)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 13)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "Country:"
        '
        'tx_country
        '
        Me.tx_country.Location = New System.Drawing.Point(436, 373)
        Me.tx_country.Name = "tx_country"
        Me.tx_country.Size = New System.Drawing.Size(261, 20)
        Me.tx_country.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(347, 325)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(83, 13)
        Me.Label12.TabIndex = 29
        Me.Label12.Text = "Email of paypal:"
        '
        'Button_register_online
        '
        Me.Button_register_online.Location = New System.Drawing.Point(515, 448)
        Me.Button_register_online.Name = "Button_register_online"
        Me.Button_register_online.Size = New System.Drawing.Size(182, 23)
        Me.Button_register_online.TabIndex = 7
        Me.Button_register_online.Text = "Create Pre-Registration file"
        Me.Button_register_online.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label6.ForeColor = System.Drawing.Color.Purple
        Me.Label6.Location = New System.Drawing.Point(244, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(453, 27)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "How to register garviTec on this PC (or Labtop)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Teal
        Me.Label7.Location = New System.Drawing.Point(507, 124)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(192, 13)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "( We only accept payment via paypal )"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Purple
        Me.Label13.Location = New System.Drawing.Point(310, 104)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(342, 13)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "1 - Please send $89 (USD) by paypal to email: payments@vendor.example"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Purple
        Me.Label14.Location = New System.Drawing.Point(329, 225)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(202, 13)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "2 - Then fill up this form and click to send"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label16.ForeColor = System.Drawing.Color.Teal
        Me.Label16.Location = New System.Drawing.Point(77, 519)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(593, 19)
        Me.Label16.TabIndex = 35
        Me.Label16.Text = "In less than 6 hours, We will send you a registered version of garviTec to your ema" & _
    "il"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.Teal
        Me.Label17.Location = New System.Drawing.Point(329, 243)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(384, 14)
        Me.Label17.TabIndex = 36
        Me.Label17.Text = "Important Note: Registered version only will work on this pc "
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.Purple
        Me.Label18.Location = New System.Drawing.Point(533, 102)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(166, 17)
        Me.Label18.TabIndex = 37
        Me.Label18.Text = "payments@vendor.example"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(386, 143)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(311, 23)
        Me.Button2.TabIndex = 38
        Me.Button2.Text = "Click here to copy email address to clipboard of your windows"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(473, 174)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(224, 23)
        Me.Button3.TabIndex = 41
        Me.Button3.Text = "Click here to open paypal in your browser"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.garvitec_logo
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Location = New System.Drawing.Point(82, 199)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(212, 217)
        Me.PictureBox2.TabIndex = 40
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources._665922203
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(3, 47)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(301, 191)
        Me.PictureBox1.TabIndex = 39
        Me.PictureBox1.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Purple
        Me.Label15.Location = New System.Drawing.Point(329, 474)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(298, 13)
        Me.Label15.TabIndex = 42
        Me.Label15.Text = "3 - Send Pre-Registration file to our email:  sales@vendor.example"
        '
        'Form_buy
        '
        Me.AcceptButton = Me.Button_register_online
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(721, 544)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button_register_online)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.tx_country)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.tx_city)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.tx_address)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.tx_emailPaypal)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.tx_email)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tx_name)
        Me.Controls.Add(Me.TextBox_onlydongle)
        Me.Controls.Add(Me.Button_usb)
        Me.Controls.Add(Me.Button_disk)
        Me.Controls.Add(Me.TextBox_disk)
        Me.Controls.Add(Me.TextBox_usb)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox_acti)
        Me.Controls.Add(Me.TextBox_code)
        Me.Controls.Add(Me.btn_checkSerial)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_buy"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Register garviTec accounting software"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btn_checkSerial As System.Windows.Forms.Button
    Friend WithEvents TextBox_code As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_acti As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_usb As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_disk As System.Windows.Forms.TextBox
    Friend WithEvents Button_disk As System.Windows.Forms.Button
    Friend WithEvents Button_usb As System.Windows.Forms.Button
    Friend WithEvents TextBox_onlydongle As System.Windows.Forms.TextBox
    Friend WithEvents tx_name As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tx_email As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tx_emailPaypal As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tx_address As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tx_city As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tx_country As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button_register_online As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Label15 As System.Windows.Forms.Label
End Class
End Namespace
