<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Login
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.textbox_username = New System.Windows.Forms.TextBox
        Me.textbox_password = New System.Windows.Forms.TextBox
        Me.button_login = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Username:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Password:"
        '
        'textbox_username
        '
        Me.textbox_username.Location = New System.Drawing.Point(90, 12)
        Me.textbox_username.Name = "textbox_username"
        Me.textbox_username.Size = New System.Drawing.Size(160, 20)
        Me.textbox_username.TabIndex = 0
        '
        'textbox_password
        '
        Me.textbox_password.Location = New System.Drawing.Point(90, 38)
        Me.textbox_password.Name = "textbox_password"
        Me.textbox_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.textbox_password.Size = New System.Drawing.Size(160, 20)
        Me.textbox_password.TabIndex = 1
        '
        'button_login
        '
        Me.button_login.Location = New System.Drawing.Point(90, 66)
        Me.button_login.Name = "button_login"
        Me.button_login.Size = New System.Drawing.Size(160, 23)
        Me.button_login.TabIndex = 2
        Me.button_login.Text = "Log In"
        Me.button_login.UseVisualStyleBackColor = True
        '
        'frm_Login
        '
        Me.AcceptButton = Me.button_login
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(264, 101)
        Me.Controls.Add(Me.button_login)
        Me.Controls.Add(Me.textbox_password)
        Me.Controls.Add(Me.textbox_username)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frm_Login"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Log In"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents textbox_username As System.Windows.Forms.TextBox
    Friend WithEvents textbox_password As System.Windows.Forms.TextBox
    Friend WithEvents button_login As System.Windows.Forms.Button
End Class
