<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mySettings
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.currentPass = New System.Windows.Forms.TextBox()
        Me.newPass = New System.Windows.Forms.TextBox()
        Me.confirmNewPass = New System.Windows.Forms.TextBox()
        Me.logoutBtn = New System.Windows.Forms.Button()
        Me.changeBtn = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.changeEmailBtn = New System.Windows.Forms.Button()
        Me.confirmNewEmailTxt = New System.Windows.Forms.TextBox()
        Me.newEmailTxt = New System.Windows.Forms.TextBox()
        Me.currentEmailTxt = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(83, 231)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(127, 21)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Current Password"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(83, 282)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 21)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "New Password"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(83, 332)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(163, 21)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Confirm New Password"
        '
        'currentPass
        '
        Me.currentPass.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.currentPass.Location = New System.Drawing.Point(316, 223)
        Me.currentPass.Name = "currentPass"
        Me.currentPass.Size = New System.Drawing.Size(257, 29)
        Me.currentPass.TabIndex = 8
        Me.currentPass.UseSystemPasswordChar = True
        '
        'newPass
        '
        Me.newPass.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.newPass.Location = New System.Drawing.Point(316, 274)
        Me.newPass.Name = "newPass"
        Me.newPass.Size = New System.Drawing.Size(257, 29)
        Me.newPass.TabIndex = 9
        Me.newPass.UseSystemPasswordChar = True
        '
        'confirmNewPass
        '
        Me.confirmNewPass.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.confirmNewPass.Location = New System.Drawing.Point(316, 324)
        Me.confirmNewPass.Name = "confirmNewPass"
        Me.confirmNewPass.Size = New System.Drawing.Size(257, 29)
        Me.confirmNewPass.TabIndex = 10
        Me.confirmNewPass.UseSystemPasswordChar = True
        '
        'logoutBtn
        '
        Me.logoutBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.logoutBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.logoutBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.logoutBtn.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.logoutBtn.ForeColor = System.Drawing.Color.White
        Me.logoutBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.logoutBtn.Location = New System.Drawing.Point(1077, 561)
        Me.logoutBtn.Name = "logoutBtn"
        Me.logoutBtn.Size = New System.Drawing.Size(181, 33)
        Me.logoutBtn.TabIndex = 36
        Me.logoutBtn.Text = "Cancel"
        Me.logoutBtn.UseVisualStyleBackColor = False
        '
        'changeBtn
        '
        Me.changeBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.changeBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.changeBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.changeBtn.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.changeBtn.ForeColor = System.Drawing.Color.White
        Me.changeBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.changeBtn.Location = New System.Drawing.Point(316, 378)
        Me.changeBtn.Name = "changeBtn"
        Me.changeBtn.Size = New System.Drawing.Size(181, 33)
        Me.changeBtn.TabIndex = 18
        Me.changeBtn.Text = "Change Password"
        Me.changeBtn.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkOrange
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Location = New System.Drawing.Point(-33, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1416, 141)
        Me.Panel3.TabIndex = 120
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Light", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(61, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(299, 32)
        Me.Label5.TabIndex = 96
        Me.Label5.Text = "Change password and email"
        '
        'changeEmailBtn
        '
        Me.changeEmailBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.changeEmailBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.changeEmailBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.changeEmailBtn.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.changeEmailBtn.ForeColor = System.Drawing.Color.White
        Me.changeEmailBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.changeEmailBtn.Location = New System.Drawing.Point(868, 378)
        Me.changeEmailBtn.Name = "changeEmailBtn"
        Me.changeEmailBtn.Size = New System.Drawing.Size(181, 33)
        Me.changeEmailBtn.TabIndex = 127
        Me.changeEmailBtn.Text = "Change Email"
        Me.changeEmailBtn.UseVisualStyleBackColor = False
        '
        'confirmNewEmailTxt
        '
        Me.confirmNewEmailTxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.confirmNewEmailTxt.Location = New System.Drawing.Point(868, 324)
        Me.confirmNewEmailTxt.Name = "confirmNewEmailTxt"
        Me.confirmNewEmailTxt.Size = New System.Drawing.Size(390, 29)
        Me.confirmNewEmailTxt.TabIndex = 126
        '
        'newEmailTxt
        '
        Me.newEmailTxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.newEmailTxt.Location = New System.Drawing.Point(868, 274)
        Me.newEmailTxt.Name = "newEmailTxt"
        Me.newEmailTxt.Size = New System.Drawing.Size(390, 29)
        Me.newEmailTxt.TabIndex = 125
        '
        'currentEmailTxt
        '
        Me.currentEmailTxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.currentEmailTxt.Location = New System.Drawing.Point(868, 223)
        Me.currentEmailTxt.Name = "currentEmailTxt"
        Me.currentEmailTxt.ReadOnly = True
        Me.currentEmailTxt.Size = New System.Drawing.Size(390, 29)
        Me.currentEmailTxt.TabIndex = 124
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(635, 332)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 21)
        Me.Label4.TabIndex = 123
        Me.Label4.Text = "Confirm New Email"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(635, 282)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 21)
        Me.Label6.TabIndex = 122
        Me.Label6.Text = "New Email"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(635, 231)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 21)
        Me.Label7.TabIndex = 121
        Me.Label7.Text = "Current Email"
        '
        'mySettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1354, 733)
        Me.Controls.Add(Me.changeEmailBtn)
        Me.Controls.Add(Me.confirmNewEmailTxt)
        Me.Controls.Add(Me.newEmailTxt)
        Me.Controls.Add(Me.currentEmailTxt)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.logoutBtn)
        Me.Controls.Add(Me.changeBtn)
        Me.Controls.Add(Me.confirmNewPass)
        Me.Controls.Add(Me.newPass)
        Me.Controls.Add(Me.currentPass)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "mySettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "mySettings"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents currentPass As System.Windows.Forms.TextBox
    Friend WithEvents newPass As System.Windows.Forms.TextBox
    Friend WithEvents confirmNewPass As System.Windows.Forms.TextBox
    Friend WithEvents changeBtn As System.Windows.Forms.Button
    Friend WithEvents logoutBtn As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents changeEmailBtn As System.Windows.Forms.Button
    Friend WithEvents confirmNewEmailTxt As System.Windows.Forms.TextBox
    Friend WithEvents newEmailTxt As System.Windows.Forms.TextBox
    Friend WithEvents currentEmailTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
End Class
