<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class entryPreview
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
        Me.Label9 = New System.Windows.Forms.Label
        Me.descriptionTxt = New System.Windows.Forms.RichTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.titleTxt = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.categoryCombo = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.publisheddateLbl = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.publishedbyLbl = New System.Windows.Forms.Label
        Me.closePreview = New System.Windows.Forms.Button
        Me.entryImagePreview = New System.Windows.Forms.PictureBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        CType(Me.entryImagePreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(623, 271)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 21)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Description"
        '
        'descriptionTxt
        '
        Me.descriptionTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.descriptionTxt.Enabled = False
        Me.descriptionTxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.descriptionTxt.Location = New System.Drawing.Point(627, 306)
        Me.descriptionTxt.Name = "descriptionTxt"
        Me.descriptionTxt.Size = New System.Drawing.Size(501, 183)
        Me.descriptionTxt.TabIndex = 19
        Me.descriptionTxt.Text = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(623, 188)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 21)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Title"
        '
        'titleTxt
        '
        Me.titleTxt.Enabled = False
        Me.titleTxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.titleTxt.Location = New System.Drawing.Point(627, 223)
        Me.titleTxt.Name = "titleTxt"
        Me.titleTxt.Size = New System.Drawing.Size(501, 29)
        Me.titleTxt.TabIndex = 21
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(623, 506)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 21)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Category"
        '
        'categoryCombo
        '
        Me.categoryCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.categoryCombo.Enabled = False
        Me.categoryCombo.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.categoryCombo.FormattingEnabled = True
        Me.categoryCombo.Items.AddRange(New Object() {"Activism & Service", "Art & Design", "Business", "Computer Science", "Culinary Arts", "Creative & Performance", "Education", "Engineering", "Science", "Math & Physics", "Marketing & Advertising", "Health Care", "Social Sciences", "Sports & Recreation", "Technology", "Travel", "Armed Forces", "Agriculture & Nat'l Resources", "Client Services"})
        Me.categoryCombo.Location = New System.Drawing.Point(627, 543)
        Me.categoryCombo.Name = "categoryCombo"
        Me.categoryCombo.Size = New System.Drawing.Size(368, 29)
        Me.categoryCombo.TabIndex = 23
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(112, 506)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(97, 21)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = " Date added:"
        '
        'publisheddateLbl
        '
        Me.publisheddateLbl.AutoSize = True
        Me.publisheddateLbl.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.publisheddateLbl.ForeColor = System.Drawing.Color.Black
        Me.publisheddateLbl.Location = New System.Drawing.Point(228, 506)
        Me.publisheddateLbl.Name = "publisheddateLbl"
        Me.publisheddateLbl.Size = New System.Drawing.Size(113, 21)
        Me.publisheddateLbl.TabIndex = 89
        Me.publisheddateLbl.Text = "Published date:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(113, 538)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 21)
        Me.Label5.TabIndex = 90
        Me.Label5.Text = "Added by:"
        '
        'publishedbyLbl
        '
        Me.publishedbyLbl.AutoSize = True
        Me.publishedbyLbl.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.publishedbyLbl.ForeColor = System.Drawing.Color.Black
        Me.publishedbyLbl.Location = New System.Drawing.Point(228, 538)
        Me.publishedbyLbl.Name = "publishedbyLbl"
        Me.publishedbyLbl.Size = New System.Drawing.Size(99, 21)
        Me.publishedbyLbl.TabIndex = 91
        Me.publishedbyLbl.Text = "Published by:"
        '
        'closePreview
        '
        Me.closePreview.BackColor = System.Drawing.Color.DarkOrange
        Me.closePreview.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.closePreview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.closePreview.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.closePreview.ForeColor = System.Drawing.Color.White
        Me.closePreview.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.closePreview.Location = New System.Drawing.Point(627, 589)
        Me.closePreview.Name = "closePreview"
        Me.closePreview.Size = New System.Drawing.Size(181, 33)
        Me.closePreview.TabIndex = 85
        Me.closePreview.Text = "Close preview"
        Me.closePreview.UseVisualStyleBackColor = False
        '
        'entryImagePreview
        '
        Me.entryImagePreview.Image = Global.BrilaRo.My.Resources.Resources.generic_8006
        Me.entryImagePreview.Location = New System.Drawing.Point(116, 188)
        Me.entryImagePreview.Name = "entryImagePreview"
        Me.entryImagePreview.Size = New System.Drawing.Size(407, 300)
        Me.entryImagePreview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.entryImagePreview.TabIndex = 0
        Me.entryImagePreview.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkOrange
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Location = New System.Drawing.Point(-17, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1388, 141)
        Me.Panel3.TabIndex = 111
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Light", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(61, 53)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(151, 32)
        Me.Label6.TabIndex = 96
        Me.Label6.Text = "Entry preview"
        '
        'entryPreview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1354, 733)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.publishedbyLbl)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.publisheddateLbl)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.closePreview)
        Me.Controls.Add(Me.categoryCombo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.titleTxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.descriptionTxt)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.entryImagePreview)
        Me.Name = "entryPreview"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "entryPreview"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.entryImagePreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents entryImagePreview As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents descriptionTxt As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents titleTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents categoryCombo As System.Windows.Forms.ComboBox
    Friend WithEvents closePreview As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents publisheddateLbl As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents publishedbyLbl As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
