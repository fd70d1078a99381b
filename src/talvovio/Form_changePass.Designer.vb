Namespace talvovio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_changePass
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
        Me.Label_user = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_oldPass = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_pass1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_pass2 = New System.Windows.Forms.TextBox()
        Me.Label_message = New System.Windows.Forms.Label()
        Me.Button_change = New System.Windows.Forms.Button()
        Me.Button_cancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label_user
        '
        Me.Label_user.AutoSize = True
        Me.Label_user.Location = New System.Drawing.Point(12, 12)
        Me.Label_user.Name = "Label_user"
        Me.Label_user.TabIndex = 0
        Me.Label_user.Text = "User:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Old password:"
        '
        'TextBox_oldPass
        '
        Me.TextBox_oldPass.Location = New System.Drawing.Point(130, 42)
        Me.TextBox_oldPass.Name = "TextBox_oldPass"
        Me.TextBox_oldPass.Size = New System.Drawing.Size(180, 20)
        Me.TextBox_oldPass.TabIndex = 2
        Me.TextBox_oldPass.UseSystemPasswordChar = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 75)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "New password:"
        '
        'TextBox_pass1
        '
        Me.TextBox_pass1.Location = New System.Drawing.Point(130, 72)
        Me.TextBox_pass1.Name = "TextBox_pass1"
        Me.TextBox_pass1.Size = New System.Drawing.Size(180, 20)
        Me.TextBox_pass1.TabIndex = 4
        Me.TextBox_pass1.UseSystemPasswordChar = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Repeat new password:"
        '
        'TextBox_pass2
        '
        Me.TextBox_pass2.Location = New System.Drawing.Point(130, 102)
        Me.TextBox_pass2.Name = "TextBox_pass2"
        Me.TextBox_pass2.Size = New System.Drawing.Size(180, 20)
        Me.TextBox_pass2.TabIndex = 6
        Me.TextBox_pass2.UseSystemPasswordChar = True
        '
        'Label_message
        '
        Me.Label_message.Location = New System.Drawing.Point(12, 132)
        Me.Label_message.Name = "Label_message"
        Me.Label_message.Size = New System.Drawing.Size(298, 20)
        Me.Label_message.TabIndex = 7
        Me.Label_message.Text = ""
        Me.Label_message.ForeColor = System.Drawing.Color.Red
        '
        'Button_change
        '
        Me.Button_change.Location = New System.Drawing.Point(154, 160)
        Me.Button_change.Name = "Button_change"
        Me.Button_change.Size = New System.Drawing.Size(75, 23)
        Me.Button_change.TabIndex = 8
        Me.Button_change.Text = "Change"
        Me.Button_change.UseVisualStyleBackColor = True
        '
        'Button_cancel
        '
        Me.Button_cancel.Location = New System.Drawing.Point(235, 160)
        Me.Button_cancel.Name = "Button_cancel"
        Me.Button_cancel.Size = New System.Drawing.Size(75, 23)
        Me.Button_cancel.TabIndex = 9
        Me.Button_cancel.Text = "Cancel"
        Me.Button_cancel.UseVisualStyleBackColor = True
        '
        'Form_changePass
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 195)
        Me.Controls.Add(Me.Button_cancel)
        Me.Controls.Add(Me.Button_change)
        Me.Controls.Add(Me.Label_message)
        Me.Controls.Add(Me.TextBox_pass2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox_pass1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox_oldPass)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label_user)
        Me.AcceptButton = Me.Button_change
        Me.CancelButton = Me.Button_cancel
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Name = "Form_changePass"
        Me.Text = "Change your login password"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_user As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_oldPass As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_pass1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_pass2 As System.Windows.Forms.TextBox
    Friend WithEvents Label_message As System.Windows.Forms.Label
    Friend WithEvents Button_change As System.Windows.Forms.Button
    Friend WithEvents Button_cancel As System.Windows.Forms.Button
End Class
End Namespace
