<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class addEntry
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
        Me.titleTxt = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.categoryCombo = New System.Windows.Forms.ComboBox()
        Me.categorylbl = New System.Windows.Forms.Label()
        Me.descriptionTxt = New System.Windows.Forms.RichTextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.browseBtn = New System.Windows.Forms.Button()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.startCameraBtn = New System.Windows.Forms.Button()
        Me.saveBtn = New System.Windows.Forms.Button()
        Me.entryPicture = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.entryPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(664, 180)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 21)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Title:"
        '
        'titleTxt
        '
        Me.titleTxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.titleTxt.Location = New System.Drawing.Point(769, 177)
        Me.titleTxt.Name = "titleTxt"
        Me.titleTxt.Size = New System.Drawing.Size(294, 29)
        Me.titleTxt.TabIndex = 13
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(664, 411)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 21)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Category:"
        '
        'categoryCombo
        '
        Me.categoryCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.categoryCombo.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.categoryCombo.FormattingEnabled = True
        Me.categoryCombo.Items.AddRange(New Object() {"Activism & Service", "Art & Design", "Business", "Computer Science", "Culinary Arts", "Creative & Performance", "Education", "Engineering", "Science", "Math & Physics", "Marketing & Advertising", "Health Care", "Social Sciences", "Sports & Recreation", "Technology", "Travel", "Armed Forces", "Agriculture & Nat'l Resources", "Client Services"})
        Me.categoryCombo.Location = New System.Drawing.Point(769, 408)
        Me.categoryCombo.Name = "categoryCombo"
        Me.categoryCombo.Size = New System.Drawing.Size(294, 29)
        Me.categoryCombo.TabIndex = 16
        '
        'categorylbl
        '
        Me.categorylbl.AutoSize = True
        Me.categorylbl.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.categorylbl.ForeColor = System.Drawing.Color.Black
        Me.categorylbl.Location = New System.Drawing.Point(664, 230)
        Me.categorylbl.Name = "categorylbl"
        Me.categorylbl.Size = New System.Drawing.Size(89, 21)
        Me.categorylbl.TabIndex = 17
        Me.categorylbl.Text = "Description:"
        '
        'descriptionTxt
        '
        Me.descriptionTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.descriptionTxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.descriptionTxt.Location = New System.Drawing.Point(769, 230)
        Me.descriptionTxt.Name = "descriptionTxt"
        Me.descriptionTxt.Size = New System.Drawing.Size(294, 153)
        Me.descriptionTxt.TabIndex = 18
        Me.descriptionTxt.Text = ""
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'browseBtn
        '
        Me.browseBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.browseBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.browseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.browseBtn.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.browseBtn.ForeColor = System.Drawing.Color.White
        Me.browseBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.browseBtn.Location = New System.Drawing.Point(347, 497)
        Me.browseBtn.Name = "browseBtn"
        Me.browseBtn.Size = New System.Drawing.Size(181, 33)
        Me.browseBtn.TabIndex = 84
        Me.browseBtn.Text = "Browse"
        Me.browseBtn.UseVisualStyleBackColor = False
        '
        'Cancel
        '
        Me.Cancel.BackColor = System.Drawing.Color.DarkOrange
        Me.Cancel.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cancel.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Cancel.ForeColor = System.Drawing.Color.White
        Me.Cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cancel.Location = New System.Drawing.Point(910, 497)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(181, 33)
        Me.Cancel.TabIndex = 21
        Me.Cancel.Text = "Cancel"
        Me.Cancel.UseVisualStyleBackColor = False
        '
        'startCameraBtn
        '
        Me.startCameraBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.startCameraBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.startCameraBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.startCameraBtn.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.startCameraBtn.ForeColor = System.Drawing.Color.White
        Me.startCameraBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.startCameraBtn.Location = New System.Drawing.Point(93, 497)
        Me.startCameraBtn.Name = "startCameraBtn"
        Me.startCameraBtn.Size = New System.Drawing.Size(181, 33)
        Me.startCameraBtn.TabIndex = 20
        Me.startCameraBtn.Text = "Start camera"
        Me.startCameraBtn.UseVisualStyleBackColor = False
        '
        'saveBtn
        '
        Me.saveBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.saveBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.saveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saveBtn.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.saveBtn.ForeColor = System.Drawing.Color.White
        Me.saveBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.saveBtn.Location = New System.Drawing.Point(668, 497)
        Me.saveBtn.Name = "saveBtn"
        Me.saveBtn.Size = New System.Drawing.Size(181, 33)
        Me.saveBtn.TabIndex = 19
        Me.saveBtn.Text = "Save portfolio"
        Me.saveBtn.UseVisualStyleBackColor = False
        '
        'entryPicture
        '
        Me.entryPicture.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.entryPicture.Image = My.Resources.Resources.generic_8003
        Me.entryPicture.Location = New System.Drawing.Point(93, 180)
        Me.entryPicture.Name = "entryPicture"
        Me.entryPicture.Size = New System.Drawing.Size(407, 300)
        Me.entryPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.entryPicture.TabIndex = 0
        Me.entryPicture.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkOrange
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Location = New System.Drawing.Point(-17, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1388, 141)
        Me.Panel3.TabIndex = 111
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Light", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(61, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(473, 32)
        Me.Label3.TabIndex = 96
        Me.Label3.Text = "Give a preview of what you can do on the job"
        '
        'addEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1354, 733)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.browseBtn)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.startCameraBtn)
        Me.Controls.Add(Me.saveBtn)
        Me.Controls.Add(Me.descriptionTxt)
        Me.Controls.Add(Me.categorylbl)
        Me.Controls.Add(Me.categoryCombo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.titleTxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.entryPicture)
        Me.Name = "addEntry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "addEntry"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.entryPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents entryPicture As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents titleTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents categoryCombo As System.Windows.Forms.ComboBox
    Friend WithEvents categorylbl As System.Windows.Forms.Label
    Friend WithEvents descriptionTxt As System.Windows.Forms.RichTextBox
    Friend WithEvents saveBtn As System.Windows.Forms.Button
    Friend WithEvents startCameraBtn As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents browseBtn As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
