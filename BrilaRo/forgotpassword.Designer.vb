<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class forgotpassword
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
        Me.emailTxt = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.emailPassTxt = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cancelBtn = New System.Windows.Forms.Button()
        Me.recoverBtn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'emailTxt
        '
        Me.emailTxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emailTxt.Location = New System.Drawing.Point(143, 86)
        Me.emailTxt.Name = "emailTxt"
        Me.emailTxt.Size = New System.Drawing.Size(419, 29)
        Me.emailTxt.TabIndex = 45
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(25, 89)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 21)
        Me.Label1.TabIndex = 44
        Me.Label1.Text = "Email Address"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Light", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(23, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(194, 32)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "Recover Password"
        '
        'emailPassTxt
        '
        Me.emailPassTxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emailPassTxt.Location = New System.Drawing.Point(143, 137)
        Me.emailPassTxt.Name = "emailPassTxt"
        Me.emailPassTxt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.emailPassTxt.Size = New System.Drawing.Size(419, 29)
        Me.emailPassTxt.TabIndex = 50
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(25, 140)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 21)
        Me.Label2.TabIndex = 49
        Me.Label2.Text = "Email Password"
        '
        'cancelBtn
        '
        Me.cancelBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.cancelBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.cancelBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cancelBtn.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.cancelBtn.ForeColor = System.Drawing.Color.White
        Me.cancelBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cancelBtn.Location = New System.Drawing.Point(409, 192)
        Me.cancelBtn.Name = "cancelBtn"
        Me.cancelBtn.Size = New System.Drawing.Size(181, 33)
        Me.cancelBtn.TabIndex = 48
        Me.cancelBtn.Text = "Cancel"
        Me.cancelBtn.UseVisualStyleBackColor = False
        '
        'recoverBtn
        '
        Me.recoverBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.recoverBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.recoverBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.recoverBtn.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.recoverBtn.ForeColor = System.Drawing.Color.White
        Me.recoverBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.recoverBtn.Location = New System.Drawing.Point(143, 192)
        Me.recoverBtn.Name = "recoverBtn"
        Me.recoverBtn.Size = New System.Drawing.Size(181, 33)
        Me.recoverBtn.TabIndex = 47
        Me.recoverBtn.Text = "Recover"
        Me.recoverBtn.UseVisualStyleBackColor = False
        '
        'forgotpassword
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(640, 301)
        Me.Controls.Add(Me.emailPassTxt)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cancelBtn)
        Me.Controls.Add(Me.recoverBtn)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.emailTxt)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "forgotpassword"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "forgotpassword"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents emailTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cancelBtn As System.Windows.Forms.Button
    Friend WithEvents recoverBtn As System.Windows.Forms.Button
    Friend WithEvents emailPassTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
