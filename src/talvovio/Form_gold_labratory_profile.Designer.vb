Namespace talvovio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_gold_labratory_profile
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
        Me.TextBox_labName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_manager = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_phone = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox_address = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox_city = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox_text1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox_footer = New System.Windows.Forms.TextBox()
        Me.Button_save = New System.Windows.Forms.Button()
        Me.Button_close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "نام آزمایشگاه:"
        '
        'TextBox_labName
        '
        Me.TextBox_labName.Location = New System.Drawing.Point(110, 15)
        Me.TextBox_labName.Name = "TextBox_labName"
        Me.TextBox_labName.Size = New System.Drawing.Size(360, 20)
        Me.TextBox_labName.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "مدیر:"
        '
        'TextBox_manager
        '
        Me.TextBox_manager.Location = New System.Drawing.Point(110, 43)
        Me.TextBox_manager.Name = "TextBox_manager"
        Me.TextBox_manager.Size = New System.Drawing.Size(360, 20)
        Me.TextBox_manager.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "تلفن:"
        '
        'TextBox_phone
        '
        Me.TextBox_phone.Location = New System.Drawing.Point(110, 71)
        Me.TextBox_phone.Name = "TextBox_phone"
        Me.TextBox_phone.Size = New System.Drawing.Size(360, 20)
        Me.TextBox_phone.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "آدرس:"
        '
        'TextBox_address
        '
        Me.TextBox_address.Location = New System.Drawing.Point(110, 99)
        Me.TextBox_address.Name = "TextBox_address"
        Me.TextBox_address.Size = New System.Drawing.Size(360, 20)
        Me.TextBox_address.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "شهر:"
        '
        'TextBox_city
        '
        Me.TextBox_city.Location = New System.Drawing.Point(110, 127)
        Me.TextBox_city.Name = "TextBox_city"
        Me.TextBox_city.Size = New System.Drawing.Size(360, 20)
        Me.TextBox_city.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 158)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "متن پاکت:"
        '
        'TextBox_text1
        '
        Me.TextBox_text1.Location = New System.Drawing.Point(110, 155)
        Me.TextBox_text1.Name = "TextBox_text1"
        Me.TextBox_text1.Size = New System.Drawing.Size(360, 60)
        Me.TextBox_text1.TabIndex = 11
        Me.TextBox_text1.Multiline = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 226)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "پاورقی:"
        '
        'TextBox_footer
        '
        Me.TextBox_footer.Location = New System.Drawing.Point(110, 223)
        Me.TextBox_footer.Name = "TextBox_footer"
        Me.TextBox_footer.Size = New System.Drawing.Size(360, 40)
        Me.TextBox_footer.TabIndex = 13
        Me.TextBox_footer.Multiline = True
        '
        'Button_save
        '
        Me.Button_save.Location = New System.Drawing.Point(314, 276)
        Me.Button_save.Name = "Button_save"
        Me.Button_save.Size = New System.Drawing.Size(75, 23)
        Me.Button_save.TabIndex = 14
        Me.Button_save.Text = "ذخیره"
        Me.Button_save.UseVisualStyleBackColor = True
        '
        'Button_close
        '
        Me.Button_close.Location = New System.Drawing.Point(395, 276)
        Me.Button_close.Name = "Button_close"
        Me.Button_close.Size = New System.Drawing.Size(75, 23)
        Me.Button_close.TabIndex = 15
        Me.Button_close.Text = "بستن"
        Me.Button_close.UseVisualStyleBackColor = True
        '
        'Form_gold_labratory_profile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 311)
        Me.Controls.Add(Me.Button_close)
        Me.Controls.Add(Me.Button_save)
        Me.Controls.Add(Me.TextBox_footer)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox_text1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextBox_city)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox_address)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox_phone)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox_manager)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox_labName)
        Me.Controls.Add(Me.Label1)
        Me.CancelButton = Me.Button_close
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Name = "Form_gold_labratory_profile"
        Me.Text = "تنظیم مشخصات آزمایشگاه"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_labName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_manager As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_phone As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox_address As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_city As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox_text1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox_footer As System.Windows.Forms.TextBox
    Friend WithEvents Button_save As System.Windows.Forms.Button
    Friend WithEvents Button_close As System.Windows.Forms.Button
End Class
End Namespace
