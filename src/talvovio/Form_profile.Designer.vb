Namespace talvovio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_profile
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
        Me.TextBox_name = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_address = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_city = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox_country = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox_tel = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox_fax = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox_email = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox_website = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox_pobox = New System.Windows.Forms.TextBox()
        Me.PictureBox_logo = New System.Windows.Forms.PictureBox()
        Me.Button_logo = New System.Windows.Forms.Button()
        Me.Button_save = New System.Windows.Forms.Button()
        Me.Button_close = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.PictureBox_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Business name:"
        '
        'TextBox_name
        '
        Me.TextBox_name.Location = New System.Drawing.Point(110, 15)
        Me.TextBox_name.Name = "TextBox_name"
        Me.TextBox_name.Size = New System.Drawing.Size(260, 20)
        Me.TextBox_name.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Office address:"
        '
        'TextBox_address
        '
        Me.TextBox_address.Location = New System.Drawing.Point(110, 43)
        Me.TextBox_address.Name = "TextBox_address"
        Me.TextBox_address.Size = New System.Drawing.Size(260, 20)
        Me.TextBox_address.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "City:"
        '
        'TextBox_city
        '
        Me.TextBox_city.Location = New System.Drawing.Point(110, 71)
        Me.TextBox_city.Name = "TextBox_city"
        Me.TextBox_city.Size = New System.Drawing.Size(260, 20)
        Me.TextBox_city.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Country:"
        '
        'TextBox_country
        '
        Me.TextBox_country.Location = New System.Drawing.Point(110, 99)
        Me.TextBox_country.Name = "TextBox_country"
        Me.TextBox_country.Size = New System.Drawing.Size(260, 20)
        Me.TextBox_country.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Tel:"
        '
        'TextBox_tel
        '
        Me.TextBox_tel.Location = New System.Drawing.Point(110, 127)
        Me.TextBox_tel.Name = "TextBox_tel"
        Me.TextBox_tel.Size = New System.Drawing.Size(260, 20)
        Me.TextBox_tel.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 158)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Fax:"
        '
        'TextBox_fax
        '
        Me.TextBox_fax.Location = New System.Drawing.Point(110, 155)
        Me.TextBox_fax.Name = "TextBox_fax"
        Me.TextBox_fax.Size = New System.Drawing.Size(260, 20)
        Me.TextBox_fax.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 186)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Email:"
        '
        'TextBox_email
        '
        Me.TextBox_email.Location = New System.Drawing.Point(110, 183)
        Me.TextBox_email.Name = "TextBox_email"
        Me.TextBox_email.Size = New System.Drawing.Size(260, 20)
        Me.TextBox_email.TabIndex = 13
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 214)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Website:"
        '
        'TextBox_website
        '
        Me.TextBox_website.Location = New System.Drawing.Point(110, 211)
        Me.TextBox_website.Name = "TextBox_website"
        Me.TextBox_website.Size = New System.Drawing.Size(260, 20)
        Me.TextBox_website.TabIndex = 15
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 242)
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "P.O. Box:"
        '
        'TextBox_pobox
        '
        Me.TextBox_pobox.Location = New System.Drawing.Point(110, 239)
        Me.TextBox_pobox.Name = "TextBox_pobox"
        Me.TextBox_pobox.Size = New System.Drawing.Size(260, 20)
        Me.TextBox_pobox.TabIndex = 17
        '
        'PictureBox_logo
        '
        Me.PictureBox_logo.Location = New System.Drawing.Point(390, 15)
        Me.PictureBox_logo.Name = "PictureBox_logo"
        Me.PictureBox_logo.Size = New System.Drawing.Size(180, 180)
        Me.PictureBox_logo.TabIndex = 18
        Me.PictureBox_logo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox_logo.TabStop = False
        '
        'Button_logo
        '
        Me.Button_logo.Location = New System.Drawing.Point(390, 200)
        Me.Button_logo.Name = "Button_logo"
        Me.Button_logo.Size = New System.Drawing.Size(180, 23)
        Me.Button_logo.TabIndex = 19
        Me.Button_logo.Text = "Select logo ..."
        Me.Button_logo.UseVisualStyleBackColor = True
        '
        'Button_save
        '
        Me.Button_save.Location = New System.Drawing.Point(414, 277)
        Me.Button_save.Name = "Button_save"
        Me.Button_save.Size = New System.Drawing.Size(75, 23)
        Me.Button_save.TabIndex = 20
        Me.Button_save.Text = "Save"
        Me.Button_save.UseVisualStyleBackColor = True
        '
        'Button_close
        '
        Me.Button_close.Location = New System.Drawing.Point(495, 277)
        Me.Button_close.Name = "Button_close"
        Me.Button_close.Size = New System.Drawing.Size(75, 23)
        Me.Button_close.TabIndex = 21
        Me.Button_close.Text = "Close"
        Me.Button_close.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Images|*.png;*.jpg;*.jpeg;*.bmp;*.gif|All files|*.*"
        '
        'Form_profile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 312)
        Me.Controls.Add(Me.Button_close)
        Me.Controls.Add(Me.Button_save)
        Me.Controls.Add(Me.Button_logo)
        Me.Controls.Add(Me.PictureBox_logo)
        Me.Controls.Add(Me.TextBox_pobox)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox_website)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox_email)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox_fax)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox_tel)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox_country)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox_city)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox_address)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox_name)
        Me.Controls.Add(Me.Label1)
        Me.CancelButton = Me.Button_close
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Name = "Form_profile"
        Me.Text = "Company profile"
        CType(Me.PictureBox_logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_name As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_address As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_city As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox_country As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_tel As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox_fax As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox_email As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox_website As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox_pobox As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox_logo As System.Windows.Forms.PictureBox
    Friend WithEvents Button_logo As System.Windows.Forms.Button
    Friend WithEvents Button_save As System.Windows.Forms.Button
    Friend WithEvents Button_close As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
End Namespace
