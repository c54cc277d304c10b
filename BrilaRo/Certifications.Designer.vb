<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Certifications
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.certificateTxt = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.yearTakenCombo = New System.Windows.Forms.ComboBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.certificatesTable = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cancelBtn = New System.Windows.Forms.Button()
        Me.deleteBtn = New System.Windows.Forms.Button()
        Me.addBtn = New System.Windows.Forms.Button()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.certificatesTable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'certificateTxt
        '
        Me.certificateTxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.certificateTxt.Location = New System.Drawing.Point(866, 274)
        Me.certificateTxt.MaxLength = 28
        Me.certificateTxt.Multiline = True
        Me.certificateTxt.Name = "certificateTxt"
        Me.certificateTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.certificateTxt.Size = New System.Drawing.Size(411, 97)
        Me.certificateTxt.TabIndex = 98
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(722, 274)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 21)
        Me.Label1.TabIndex = 97
        Me.Label1.Text = "Certications"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(722, 386)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 21)
        Me.Label2.TabIndex = 99
        Me.Label2.Text = "Year Taken"
        '
        'yearTakenCombo
        '
        Me.yearTakenCombo.DropDownHeight = 150
        Me.yearTakenCombo.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.yearTakenCombo.FormattingEnabled = True
        Me.yearTakenCombo.IntegralHeight = False
        Me.yearTakenCombo.ItemHeight = 21
        Me.yearTakenCombo.Items.AddRange(New Object() {"2010", "2011", "2012", "2013", "2014", "2015", "2016", "2017", "2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030"})
        Me.yearTakenCombo.Location = New System.Drawing.Point(866, 386)
        Me.yearTakenCombo.Name = "yearTakenCombo"
        Me.yearTakenCombo.Size = New System.Drawing.Size(138, 29)
        Me.yearTakenCombo.TabIndex = 100
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkOrange
        Me.Panel3.Controls.Add(Me.PictureBox1)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Location = New System.Drawing.Point(-17, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1388, 141)
        Me.Panel3.TabIndex = 109
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.diploma_icon_27
        Me.PictureBox1.Location = New System.Drawing.Point(1183, 30)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(155, 82)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 110
        Me.PictureBox1.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Light", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(61, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(145, 32)
        Me.Label3.TabIndex = 96
        Me.Label3.Text = "Certifications"
        '
        'certificatesTable
        '
        Me.certificatesTable.AllowUserToAddRows = False
        Me.certificatesTable.AllowUserToDeleteRows = False
        Me.certificatesTable.AllowUserToResizeColumns = False
        Me.certificatesTable.AllowUserToResizeRows = False
        Me.certificatesTable.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.certificatesTable.BackgroundColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.certificatesTable.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.certificatesTable.ColumnHeadersHeight = 40
        Me.certificatesTable.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.certificatesTable.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.certificatesTable.Location = New System.Drawing.Point(54, 201)
        Me.certificatesTable.MultiSelect = False
        Me.certificatesTable.Name = "certificatesTable"
        Me.certificatesTable.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.certificatesTable.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.certificatesTable.RowHeadersVisible = False
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.certificatesTable.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.certificatesTable.RowTemplate.Height = 30
        Me.certificatesTable.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.certificatesTable.Size = New System.Drawing.Size(609, 282)
        Me.certificatesTable.TabIndex = 104
        '
        'Column1
        '
        Me.Column1.HeaderText = "Certificate"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.FillWeight = 40.0!
        Me.Column2.HeaderText = "Year Taken"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(689, 192)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(617, 291)
        Me.GroupBox1.TabIndex = 110
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Certificate details"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cancelBtn)
        Me.GroupBox2.Controls.Add(Me.deleteBtn)
        Me.GroupBox2.Controls.Add(Me.addBtn)
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.GroupBox2.Location = New System.Drawing.Point(54, 543)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1252, 122)
        Me.GroupBox2.TabIndex = 111
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Actions"
        '
        'cancelBtn
        '
        Me.cancelBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.cancelBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.cancelBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cancelBtn.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.cancelBtn.ForeColor = System.Drawing.Color.White
        Me.cancelBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cancelBtn.Location = New System.Drawing.Point(475, 52)
        Me.cancelBtn.Name = "cancelBtn"
        Me.cancelBtn.Size = New System.Drawing.Size(181, 33)
        Me.cancelBtn.TabIndex = 119
        Me.cancelBtn.Text = "Cancel"
        Me.cancelBtn.UseVisualStyleBackColor = False
        '
        'deleteBtn
        '
        Me.deleteBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.deleteBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.deleteBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.deleteBtn.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.deleteBtn.ForeColor = System.Drawing.Color.White
        Me.deleteBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.deleteBtn.Location = New System.Drawing.Point(257, 52)
        Me.deleteBtn.Name = "deleteBtn"
        Me.deleteBtn.Size = New System.Drawing.Size(181, 33)
        Me.deleteBtn.TabIndex = 118
        Me.deleteBtn.Text = "Delete Certificate"
        Me.deleteBtn.UseVisualStyleBackColor = False
        '
        'addBtn
        '
        Me.addBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.addBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.addBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addBtn.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.addBtn.ForeColor = System.Drawing.Color.White
        Me.addBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.addBtn.Location = New System.Drawing.Point(39, 52)
        Me.addBtn.Name = "addBtn"
        Me.addBtn.Size = New System.Drawing.Size(181, 33)
        Me.addBtn.TabIndex = 101
        Me.addBtn.Text = "Add Certificate"
        Me.addBtn.UseVisualStyleBackColor = False
        '
        'Certifications
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1354, 733)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.certificatesTable)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.yearTakenCombo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.certificateTxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Certifications"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Certifications"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.certificatesTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents certificateTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents yearTakenCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents certificatesTable As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents addBtn As System.Windows.Forms.Button
    Friend WithEvents cancelBtn As System.Windows.Forms.Button
    Friend WithEvents deleteBtn As System.Windows.Forms.Button
End Class
