Namespace garviTec
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Create_company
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Create_company))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Txt_datafilepath = New System.Windows.Forms.TextBox()
        Me.Txt_company = New System.Windows.Forms.TextBox()
        Me.Btn_create = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Btn_browse = New System.Windows.Forms.Button()
        Me.Txt_filename = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.PictureBox_logo = New System.Windows.Forms.PictureBox()
        Me.Label_company = New System.Windows.Forms.Label()
        Me.Label_process = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Tx_comments = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Tx_phone = New System.Windows.Forms.TextBox()
        Me.Tx_fax = New System.Windows.Forms.TextBox()
        Me.Tx_email = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Tx_webpage = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button_logo = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        CType(Me.PictureBox_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Company:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Datafile location:"
        '
        'Txt_datafilepath
        '
        Me.Txt_datafilepath.Location = New System.Drawing.Point(8, 83)
        Me.Txt_datafilepath.Name = "Txt_datafilepath"
        Me.Txt_datafilepath.Size = New System.Drawing.Size(478, 20)
        Me.Txt_datafilepath.TabIndex = 2
        '
        'Txt_company
        '
        Me.Txt_company.Location = New System.Drawing.Point(68, 12)
        Me.Txt_company.Name = "Txt_company"
        Me.Txt_company.Size = New System.Drawing.Size(200, 20)
        Me.Txt_company.TabIndex = 0
        '
        'Btn_create
        '
        Me.Btn_create.Location = New System.Drawing.Point(505, 353)
        Me.Btn_create.Name = "Btn_create"
        Me.Btn_create.Size = New System.Drawing.Size(128, 23)
        Me.Btn_create.TabIndex = 8
        Me.Btn_create.Text = "Create company"
        Me.Btn_create.UseVisualStyleBackColor = True
        '
        'Btn_browse
        '
        Me.Btn_browse.Location = New System.Drawing.Point(496, 80)
        Me.Btn_browse.Name = "Btn_browse"
        Me.Btn_browse.Size = New System.Drawing.Size(128, 23)
        Me.Btn_browse.TabIndex = 7
        Me.Btn_browse.Text = "Browse && Select"
        Me.Btn_browse.UseVisualStyleBackColor = True
        '
        'Txt_filename
        '
        Me.Txt_filename.Location = New System.Drawing.Point(7, 32)
        Me.Txt_filename.Name = "Txt_filename"
        Me.Txt_filename.Size = New System.Drawing.Size(200, 20)
        Me.Txt_filename.TabIndex = 6
        Me.Txt_filename.Text = "book1.sdf"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Data File name:"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(23, 170)
        Me.ProgressBar1.MarqueeAnimationSpeed = 1
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(478, 23)
        Me.ProgressBar1.TabIndex = 8
        '
        'PictureBox_logo
        '
        Me.PictureBox_logo.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_logo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox_logo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_logo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_logo.ErrorImage = Nothing
        Me.PictureBox_logo.Location = New System.Drawing.Point(503, 38)
        Me.PictureBox_logo.Name = "PictureBox_logo"
        Me.PictureBox_logo.Size = New System.Drawing.Size(130, 120)
        Me.PictureBox_logo.TabIndex = 10
        Me.PictureBox_logo.TabStop = False
        '
        'Label_company
        '
        Me.Label_company.AutoSize = True
        Me.Label_company.Location = New System.Drawing.Point(102, 62)
        Me.Label_company.Name = "Label_company"
        Me.Label_company.Size = New System.Drawing.Size(56, 13)
        Me.Label_company.TabIndex = 9
        Me.Label_company.Text = "Company:"
        '
        'Label_process
        '
        Me.Label_process.AutoSize = True
        Me.Label_process.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label_process.ForeColor = System.Drawing.Color.Green
        Me.Label_process.Location = New System.Drawing.Point(19, 78)
        Me.Label_process.Name = "Label_process"
        Me.Label_process.Size = New System.Drawing.Size(40, 23)
        Me.Label_process.TabIndex = 11
        Me.Label_process.Text = "....."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(266, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(24, 27)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "*"
        '
        'Tx_comments
        '
        Me.Tx_comments.Location = New System.Drawing.Point(68, 140)
        Me.Tx_comments.Name = "Tx_comments"
        Me.Tx_comments.Size = New System.Drawing.Size(425, 20)
        Me.Tx_comments.TabIndex = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(2, 142)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Comments:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(522, 82)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(105, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Select company logo"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = "Jpg | png | bmp | gif"
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Tx_phone
        '
        Me.Tx_phone.Location = New System.Drawing.Point(68, 38)
        Me.Tx_phone.Name = "Tx_phone"
        Me.Tx_phone.Size = New System.Drawing.Size(200, 20)
        Me.Tx_phone.TabIndex = 1
        '
        'Tx_fax
        '
        Me.Tx_fax.Location = New System.Drawing.Point(68, 64)
        Me.Tx_fax.Name = "Tx_fax"
        Me.Tx_fax.Size = New System.Drawing.Size(200, 20)
        Me.Tx_fax.TabIndex = 2
        '
        'Tx_email
        '
        Me.Tx_email.Location = New System.Drawing.Point(68, 90)
        Me.Tx_email.Name = "Tx_email"
        Me.Tx_email.Size = New System.Drawing.Size(200, 20)
        Me.Tx_email.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(2, 118)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 13)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Webpage:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(27, 90)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 13)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Email:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(33, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 13)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Fax:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(21, 41)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 13)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Phone:"
        '
        'Tx_webpage
        '
        Me.Tx_webpage.Location = New System.Drawing.Point(68, 115)
        Me.Tx_webpage.Name = "Tx_webpage"
        Me.Tx_webpage.Size = New System.Drawing.Size(200, 20)
        Me.Tx_webpage.TabIndex = 4
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox1.Controls.Add(Me.Label_company)
        Me.GroupBox1.Controls.Add(Me.Txt_datafilepath)
        Me.GroupBox1.Controls.Add(Me.Txt_filename)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Btn_browse)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 221)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(630, 109)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Data File information"
        '
        'Button_logo
        '
        Me.Button_logo.Location = New System.Drawing.Point(503, 11)
        Me.Button_logo.Name = "Button_logo"
        Me.Button_logo.Size = New System.Drawing.Size(133, 23)
        Me.Button_logo.TabIndex = 6
        Me.Button_logo.Text = "Select logo image"
        Me.Button_logo.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Gainsboro
        Me.GroupBox2.Controls.Add(Me.Label_process)
        Me.GroupBox2.Controls.Add(Me.ProgressBar1)
        Me.GroupBox2.Location = New System.Drawing.Point(57, 62)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(544, 273)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Please wait ....."
        Me.GroupBox2.Visible = False
        '
        'Create_company
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(649, 388)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button_logo)
        Me.Controls.Add(Me.Tx_webpage)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Tx_email)
        Me.Controls.Add(Me.Tx_fax)
        Me.Controls.Add(Me.Tx_phone)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Tx_comments)
        Me.Controls.Add(Me.Btn_create)
        Me.Controls.Add(Me.Txt_company)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox_logo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Create_company"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Create New Company in garviTec accounting"
        CType(Me.PictureBox_logo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Txt_datafilepath As System.Windows.Forms.TextBox
    Friend WithEvents Txt_company As System.Windows.Forms.TextBox
    Friend WithEvents Btn_create As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Btn_browse As System.Windows.Forms.Button
    Friend WithEvents Txt_filename As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents PictureBox_logo As System.Windows.Forms.PictureBox
    Friend WithEvents Label_company As System.Windows.Forms.Label
    Friend WithEvents Label_process As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Tx_comments As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Tx_phone As System.Windows.Forms.TextBox
    Friend WithEvents Tx_fax As System.Windows.Forms.TextBox
    Friend WithEvents Tx_email As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Tx_webpage As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_logo As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
End Class
End Namespace
