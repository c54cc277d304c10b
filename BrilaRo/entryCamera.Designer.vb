<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class entryCamera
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
        Me.components = New System.ComponentModel.Container()
        Me.cameratimer = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.temporaryPicture = New System.Windows.Forms.PictureBox()
        Me.saveBtn = New System.Windows.Forms.Button()
        Me.cameraPicture = New System.Windows.Forms.PictureBox()
        Me.cancelBtn = New System.Windows.Forms.Button()
        Me.newBtn = New System.Windows.Forms.Button()
        Me.captureBtn = New System.Windows.Forms.Button()
        CType(Me.temporaryPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cameraPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cameratimer
        '
        Me.cameratimer.Enabled = True
        Me.cameratimer.Interval = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(32, 548)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 19)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Actions"
        '
        'temporaryPicture
        '
        Me.temporaryPicture.Location = New System.Drawing.Point(1253, 717)
        Me.temporaryPicture.Name = "temporaryPicture"
        Me.temporaryPicture.Size = New System.Drawing.Size(100, 50)
        Me.temporaryPicture.TabIndex = 25
        Me.temporaryPicture.TabStop = False
        Me.temporaryPicture.Visible = False
        '
        'saveBtn
        '
        Me.saveBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.saveBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.saveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saveBtn.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.saveBtn.ForeColor = System.Drawing.Color.White
        Me.saveBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.saveBtn.Location = New System.Drawing.Point(269, 579)
        Me.saveBtn.Name = "saveBtn"
        Me.saveBtn.Size = New System.Drawing.Size(181, 33)
        Me.saveBtn.TabIndex = 24
        Me.saveBtn.Text = "Done"
        Me.saveBtn.UseVisualStyleBackColor = False
        '
        'cameraPicture
        '
        Me.cameraPicture.BackColor = System.Drawing.Color.DarkOrange
        Me.cameraPicture.Location = New System.Drawing.Point(-2, 1)
        Me.cameraPicture.Name = "cameraPicture"
        Me.cameraPicture.Size = New System.Drawing.Size(1371, 512)
        Me.cameraPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.cameraPicture.TabIndex = 22
        Me.cameraPicture.TabStop = False
        '
        'cancelBtn
        '
        Me.cancelBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.cancelBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.cancelBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cancelBtn.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.cancelBtn.ForeColor = System.Drawing.Color.White
        Me.cancelBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cancelBtn.Location = New System.Drawing.Point(269, 629)
        Me.cancelBtn.Name = "cancelBtn"
        Me.cancelBtn.Size = New System.Drawing.Size(181, 33)
        Me.cancelBtn.TabIndex = 21
        Me.cancelBtn.Text = "Cancel"
        Me.cancelBtn.UseVisualStyleBackColor = False
        '
        'newBtn
        '
        Me.newBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.newBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.newBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.newBtn.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.newBtn.ForeColor = System.Drawing.Color.White
        Me.newBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.newBtn.Location = New System.Drawing.Point(36, 629)
        Me.newBtn.Name = "newBtn"
        Me.newBtn.Size = New System.Drawing.Size(181, 33)
        Me.newBtn.TabIndex = 20
        Me.newBtn.Text = "New"
        Me.newBtn.UseVisualStyleBackColor = False
        '
        'captureBtn
        '
        Me.captureBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.captureBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.captureBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.captureBtn.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.captureBtn.ForeColor = System.Drawing.Color.White
        Me.captureBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.captureBtn.Location = New System.Drawing.Point(36, 579)
        Me.captureBtn.Name = "captureBtn"
        Me.captureBtn.Size = New System.Drawing.Size(181, 33)
        Me.captureBtn.TabIndex = 19
        Me.captureBtn.Text = "Capture"
        Me.captureBtn.UseVisualStyleBackColor = False
        '
        'entryCamera
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1354, 733)
        Me.Controls.Add(Me.temporaryPicture)
        Me.Controls.Add(Me.saveBtn)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cameraPicture)
        Me.Controls.Add(Me.cancelBtn)
        Me.Controls.Add(Me.newBtn)
        Me.Controls.Add(Me.captureBtn)
        Me.MaximizeBox = False
        Me.Name = "entryCamera"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "entryCamera"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.temporaryPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cameraPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents captureBtn As System.Windows.Forms.Button
    Friend WithEvents cameratimer As System.Windows.Forms.Timer
    Friend WithEvents newBtn As System.Windows.Forms.Button
    Friend WithEvents cancelBtn As System.Windows.Forms.Button
    Friend WithEvents cameraPicture As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents saveBtn As System.Windows.Forms.Button
    Friend WithEvents temporaryPicture As System.Windows.Forms.PictureBox
End Class
