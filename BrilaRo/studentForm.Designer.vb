<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class studentForm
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.idTxt = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.passwordTxt = New System.Windows.Forms.TextBox()
        Me.signInBtn = New System.Windows.Forms.Button()
        Me.registerBtn = New System.Windows.Forms.Button()
        Me.forgotPasswordBtn = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkOrange
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Location = New System.Drawing.Point(-22, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1388, 141)
        Me.Panel1.TabIndex = 105
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI Light", 20.0!)
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(67, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(420, 37)
        Me.Label10.TabIndex = 94
        Me.Label10.Text = "Sign in to your E-Portfolio"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.idTxt)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.passwordTxt)
        Me.GroupBox1.Controls.Add(Me.signInBtn)
        Me.GroupBox1.Controls.Add(Me.registerBtn)
        Me.GroupBox1.Controls.Add(Me.forgotPasswordBtn)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.GroupBox1.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox1.Location = New System.Drawing.Point(35, 173)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(500, 300)
        Me.GroupBox1.TabIndex = 106
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sign in"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(57, 63)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 21)
        Me.Label6.TabIndex = 84
        Me.Label6.Text = "Student ID"
        '
        'idTxt
        '
        Me.idTxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.idTxt.Location = New System.Drawing.Point(184, 60)
        Me.idTxt.MaxLength = 13
        Me.idTxt.Name = "idTxt"
        Me.idTxt.Size = New System.Drawing.Size(216, 29)
        Me.idTxt.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(57, 106)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 21)
        Me.Label5.TabIndex = 86
        Me.Label5.Text = "Password"
        '
        'passwordTxt
        '
        Me.passwordTxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.passwordTxt.Location = New System.Drawing.Point(184, 103)
        Me.passwordTxt.Name = "passwordTxt"
        Me.passwordTxt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.passwordTxt.Size = New System.Drawing.Size(216, 29)
        Me.passwordTxt.TabIndex = 1
        '
        'signInBtn
        '
        Me.signInBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.signInBtn.FlatAppearance.BorderSize = 0
        Me.signInBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.signInBtn.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.signInBtn.ForeColor = System.Drawing.Color.White
        Me.signInBtn.Location = New System.Drawing.Point(184, 155)
        Me.signInBtn.Name = "signInBtn"
        Me.signInBtn.Size = New System.Drawing.Size(216, 33)
        Me.signInBtn.TabIndex = 2
        Me.signInBtn.Text = "Sign in"
        Me.signInBtn.UseVisualStyleBackColor = False
        '
        'registerBtn
        '
        Me.registerBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.registerBtn.FlatAppearance.BorderSize = 0
        Me.registerBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.registerBtn.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.registerBtn.ForeColor = System.Drawing.Color.White
        Me.registerBtn.Location = New System.Drawing.Point(184, 200)
        Me.registerBtn.Name = "registerBtn"
        Me.registerBtn.Size = New System.Drawing.Size(216, 33)
        Me.registerBtn.TabIndex = 3
        Me.registerBtn.Text = "Register"
        Me.registerBtn.UseVisualStyleBackColor = False
        '
        'forgotPasswordBtn
        '
        Me.forgotPasswordBtn.FlatAppearance.BorderSize = 0
        Me.forgotPasswordBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.forgotPasswordBtn.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.forgotPasswordBtn.ForeColor = System.Drawing.Color.DarkOrange
        Me.forgotPasswordBtn.Location = New System.Drawing.Point(184, 245)
        Me.forgotPasswordBtn.Name = "forgotPasswordBtn"
        Me.forgotPasswordBtn.Size = New System.Drawing.Size(216, 30)
        Me.forgotPasswordBtn.TabIndex = 4
        Me.forgotPasswordBtn.Text = "Forgot password?"
        Me.forgotPasswordBtn.UseVisualStyleBackColor = True
        '
        'studentForm
        '
        Me.AcceptButton = Me.signInBtn
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1344, 692)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "studentForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "studentForm"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents idTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents passwordTxt As System.Windows.Forms.TextBox
    Friend WithEvents signInBtn As System.Windows.Forms.Button
    Friend WithEvents registerBtn As System.Windows.Forms.Button
    Friend WithEvents forgotPasswordBtn As System.Windows.Forms.Button
End Class
