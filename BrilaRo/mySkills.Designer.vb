<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mySkills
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.deleteSkillBtn = New System.Windows.Forms.Button()
        Me.addSkillBtn = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.skillsTable = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.languagesTable = New System.Windows.Forms.DataGridView()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.skillPro5 = New System.Windows.Forms.CheckBox()
        Me.skillPro4 = New System.Windows.Forms.CheckBox()
        Me.skillPro3 = New System.Windows.Forms.CheckBox()
        Me.skillPro2 = New System.Windows.Forms.CheckBox()
        Me.skillPro1 = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.yearOfExperienceSkillTxt = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.skillTxt = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.spoPro5 = New System.Windows.Forms.CheckBox()
        Me.spoPro4 = New System.Windows.Forms.CheckBox()
        Me.spoPro3 = New System.Windows.Forms.CheckBox()
        Me.spoPro2 = New System.Windows.Forms.CheckBox()
        Me.spoPro1 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.writPro5 = New System.Windows.Forms.CheckBox()
        Me.writPro4 = New System.Windows.Forms.CheckBox()
        Me.writPro3 = New System.Windows.Forms.CheckBox()
        Me.writPro2 = New System.Windows.Forms.CheckBox()
        Me.writPro1 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.languageTxt = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.addLanguageBtn = New System.Windows.Forms.Button()
        Me.deleteLanguageBtn = New System.Windows.Forms.Button()
        Me.cancelBtn = New System.Windows.Forms.Button()
        Me.Panel3.SuspendLayout()
        CType(Me.skillsTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.languagesTable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'deleteSkillBtn
        '
        Me.deleteSkillBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.deleteSkillBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.deleteSkillBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.deleteSkillBtn.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.deleteSkillBtn.ForeColor = System.Drawing.Color.White
        Me.deleteSkillBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.deleteSkillBtn.Location = New System.Drawing.Point(310, 346)
        Me.deleteSkillBtn.Name = "deleteSkillBtn"
        Me.deleteSkillBtn.Size = New System.Drawing.Size(181, 33)
        Me.deleteSkillBtn.TabIndex = 20
        Me.deleteSkillBtn.Text = "Delete skill"
        Me.deleteSkillBtn.UseVisualStyleBackColor = False
        '
        'addSkillBtn
        '
        Me.addSkillBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.addSkillBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.addSkillBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addSkillBtn.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.addSkillBtn.ForeColor = System.Drawing.Color.White
        Me.addSkillBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.addSkillBtn.Location = New System.Drawing.Point(26, 346)
        Me.addSkillBtn.Name = "addSkillBtn"
        Me.addSkillBtn.Size = New System.Drawing.Size(181, 33)
        Me.addSkillBtn.TabIndex = 18
        Me.addSkillBtn.Text = "Add skill"
        Me.addSkillBtn.UseVisualStyleBackColor = False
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
        Me.Label3.Size = New System.Drawing.Size(216, 32)
        Me.Label3.TabIndex = 96
        Me.Label3.Text = "Skills and languages"
        '
        'skillsTable
        '
        Me.skillsTable.AllowUserToAddRows = False
        Me.skillsTable.AllowUserToDeleteRows = False
        Me.skillsTable.AllowUserToResizeColumns = False
        Me.skillsTable.AllowUserToResizeRows = False
        Me.skillsTable.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.skillsTable.BackgroundColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.skillsTable.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.skillsTable.ColumnHeadersHeight = 40
        Me.skillsTable.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.skillsTable.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
        Me.skillsTable.Location = New System.Drawing.Point(532, 169)
        Me.skillsTable.MultiSelect = False
        Me.skillsTable.Name = "skillsTable"
        Me.skillsTable.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.skillsTable.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.skillsTable.RowHeadersVisible = False
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.skillsTable.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.skillsTable.RowTemplate.Height = 30
        Me.skillsTable.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.skillsTable.Size = New System.Drawing.Size(794, 210)
        Me.skillsTable.TabIndex = 118
        '
        'Column1
        '
        Me.Column1.HeaderText = "Skill"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.FillWeight = 40.0!
        Me.Column2.HeaderText = "Years of Experience"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.FillWeight = 40.0!
        Me.Column3.HeaderText = "Proficiency"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'languagesTable
        '
        Me.languagesTable.AllowUserToAddRows = False
        Me.languagesTable.AllowUserToDeleteRows = False
        Me.languagesTable.AllowUserToResizeColumns = False
        Me.languagesTable.AllowUserToResizeRows = False
        Me.languagesTable.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.languagesTable.BackgroundColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(100, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.languagesTable.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.languagesTable.ColumnHeadersHeight = 40
        Me.languagesTable.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.languagesTable.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column4, Me.Column5, Me.Column6})
        Me.languagesTable.Location = New System.Drawing.Point(532, 400)
        Me.languagesTable.MultiSelect = False
        Me.languagesTable.Name = "languagesTable"
        Me.languagesTable.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.languagesTable.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.languagesTable.RowHeadersVisible = False
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.languagesTable.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.languagesTable.RowTemplate.Height = 30
        Me.languagesTable.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.languagesTable.Size = New System.Drawing.Size(794, 210)
        Me.languagesTable.TabIndex = 119
        '
        'Column4
        '
        Me.Column4.HeaderText = "Language"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column5
        '
        Me.Column5.FillWeight = 40.0!
        Me.Column5.HeaderText = "Written Proficiency"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column6
        '
        Me.Column6.FillWeight = 40.0!
        Me.Column6.HeaderText = "Spoken Proficiency"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.skillPro5)
        Me.GroupBox1.Controls.Add(Me.skillPro4)
        Me.GroupBox1.Controls.Add(Me.skillPro3)
        Me.GroupBox1.Controls.Add(Me.skillPro2)
        Me.GroupBox1.Controls.Add(Me.skillPro1)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.yearOfExperienceSkillTxt)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.skillTxt)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(26, 157)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(467, 171)
        Me.GroupBox1.TabIndex = 120
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Skill details"
        '
        'skillPro5
        '
        Me.skillPro5.AutoSize = True
        Me.skillPro5.Location = New System.Drawing.Point(372, 123)
        Me.skillPro5.Name = "skillPro5"
        Me.skillPro5.Size = New System.Drawing.Size(37, 25)
        Me.skillPro5.TabIndex = 134
        Me.skillPro5.Text = "5"
        Me.skillPro5.UseVisualStyleBackColor = True
        '
        'skillPro4
        '
        Me.skillPro4.AutoSize = True
        Me.skillPro4.Location = New System.Drawing.Point(322, 123)
        Me.skillPro4.Name = "skillPro4"
        Me.skillPro4.Size = New System.Drawing.Size(37, 25)
        Me.skillPro4.TabIndex = 133
        Me.skillPro4.Text = "4"
        Me.skillPro4.UseVisualStyleBackColor = True
        '
        'skillPro3
        '
        Me.skillPro3.AutoSize = True
        Me.skillPro3.Location = New System.Drawing.Point(272, 123)
        Me.skillPro3.Name = "skillPro3"
        Me.skillPro3.Size = New System.Drawing.Size(37, 25)
        Me.skillPro3.TabIndex = 132
        Me.skillPro3.Text = "3"
        Me.skillPro3.UseVisualStyleBackColor = True
        '
        'skillPro2
        '
        Me.skillPro2.AutoSize = True
        Me.skillPro2.Location = New System.Drawing.Point(222, 123)
        Me.skillPro2.Name = "skillPro2"
        Me.skillPro2.Size = New System.Drawing.Size(37, 25)
        Me.skillPro2.TabIndex = 131
        Me.skillPro2.Text = "2"
        Me.skillPro2.UseVisualStyleBackColor = True
        '
        'skillPro1
        '
        Me.skillPro1.AutoSize = True
        Me.skillPro1.Location = New System.Drawing.Point(174, 123)
        Me.skillPro1.Name = "skillPro1"
        Me.skillPro1.Size = New System.Drawing.Size(35, 25)
        Me.skillPro1.TabIndex = 130
        Me.skillPro1.Text = "1"
        Me.skillPro1.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(24, 127)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 21)
        Me.Label7.TabIndex = 129
        Me.Label7.Text = "Proficiency"
        '
        'yearOfExperienceSkillTxt
        '
        Me.yearOfExperienceSkillTxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yearOfExperienceSkillTxt.Location = New System.Drawing.Point(174, 79)
        Me.yearOfExperienceSkillTxt.MaxLength = 28
        Me.yearOfExperienceSkillTxt.Name = "yearOfExperienceSkillTxt"
        Me.yearOfExperienceSkillTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.yearOfExperienceSkillTxt.Size = New System.Drawing.Size(235, 29)
        Me.yearOfExperienceSkillTxt.TabIndex = 116
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(24, 87)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(137, 21)
        Me.Label6.TabIndex = 115
        Me.Label6.Text = "Years of Experience"
        '
        'skillTxt
        '
        Me.skillTxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.skillTxt.Location = New System.Drawing.Point(174, 39)
        Me.skillTxt.MaxLength = 28
        Me.skillTxt.Name = "skillTxt"
        Me.skillTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.skillTxt.Size = New System.Drawing.Size(235, 29)
        Me.skillTxt.TabIndex = 114
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(24, 47)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 21)
        Me.Label1.TabIndex = 113
        Me.Label1.Text = "Skill"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.spoPro5)
        Me.GroupBox2.Controls.Add(Me.spoPro4)
        Me.GroupBox2.Controls.Add(Me.spoPro3)
        Me.GroupBox2.Controls.Add(Me.spoPro2)
        Me.GroupBox2.Controls.Add(Me.spoPro1)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.writPro5)
        Me.GroupBox2.Controls.Add(Me.writPro4)
        Me.GroupBox2.Controls.Add(Me.writPro3)
        Me.GroupBox2.Controls.Add(Me.writPro2)
        Me.GroupBox2.Controls.Add(Me.writPro1)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.languageTxt)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.GroupBox2.Location = New System.Drawing.Point(26, 390)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(467, 170)
        Me.GroupBox2.TabIndex = 121
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Language details"
        '
        'spoPro5
        '
        Me.spoPro5.AutoSize = True
        Me.spoPro5.Location = New System.Drawing.Point(372, 117)
        Me.spoPro5.Name = "spoPro5"
        Me.spoPro5.Size = New System.Drawing.Size(37, 25)
        Me.spoPro5.TabIndex = 128
        Me.spoPro5.Text = "5"
        Me.spoPro5.UseVisualStyleBackColor = True
        '
        'spoPro4
        '
        Me.spoPro4.AutoSize = True
        Me.spoPro4.Location = New System.Drawing.Point(322, 117)
        Me.spoPro4.Name = "spoPro4"
        Me.spoPro4.Size = New System.Drawing.Size(37, 25)
        Me.spoPro4.TabIndex = 127
        Me.spoPro4.Text = "4"
        Me.spoPro4.UseVisualStyleBackColor = True
        '
        'spoPro3
        '
        Me.spoPro3.AutoSize = True
        Me.spoPro3.Location = New System.Drawing.Point(272, 117)
        Me.spoPro3.Name = "spoPro3"
        Me.spoPro3.Size = New System.Drawing.Size(37, 25)
        Me.spoPro3.TabIndex = 126
        Me.spoPro3.Text = "3"
        Me.spoPro3.UseVisualStyleBackColor = True
        '
        'spoPro2
        '
        Me.spoPro2.AutoSize = True
        Me.spoPro2.Location = New System.Drawing.Point(222, 117)
        Me.spoPro2.Name = "spoPro2"
        Me.spoPro2.Size = New System.Drawing.Size(37, 25)
        Me.spoPro2.TabIndex = 125
        Me.spoPro2.Text = "2"
        Me.spoPro2.UseVisualStyleBackColor = True
        '
        'spoPro1
        '
        Me.spoPro1.AutoSize = True
        Me.spoPro1.Location = New System.Drawing.Point(174, 117)
        Me.spoPro1.Name = "spoPro1"
        Me.spoPro1.Size = New System.Drawing.Size(35, 25)
        Me.spoPro1.TabIndex = 124
        Me.spoPro1.Text = "1"
        Me.spoPro1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(24, 121)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(135, 21)
        Me.Label5.TabIndex = 123
        Me.Label5.Text = "Spoken Proficiency"
        '
        'writPro5
        '
        Me.writPro5.AutoSize = True
        Me.writPro5.Location = New System.Drawing.Point(372, 82)
        Me.writPro5.Name = "writPro5"
        Me.writPro5.Size = New System.Drawing.Size(37, 25)
        Me.writPro5.TabIndex = 122
        Me.writPro5.Text = "5"
        Me.writPro5.UseVisualStyleBackColor = True
        '
        'writPro4
        '
        Me.writPro4.AutoSize = True
        Me.writPro4.Location = New System.Drawing.Point(322, 82)
        Me.writPro4.Name = "writPro4"
        Me.writPro4.Size = New System.Drawing.Size(37, 25)
        Me.writPro4.TabIndex = 121
        Me.writPro4.Text = "4"
        Me.writPro4.UseVisualStyleBackColor = True
        '
        'writPro3
        '
        Me.writPro3.AutoSize = True
        Me.writPro3.Location = New System.Drawing.Point(272, 82)
        Me.writPro3.Name = "writPro3"
        Me.writPro3.Size = New System.Drawing.Size(37, 25)
        Me.writPro3.TabIndex = 120
        Me.writPro3.Text = "3"
        Me.writPro3.UseVisualStyleBackColor = True
        '
        'writPro2
        '
        Me.writPro2.AutoSize = True
        Me.writPro2.Location = New System.Drawing.Point(222, 82)
        Me.writPro2.Name = "writPro2"
        Me.writPro2.Size = New System.Drawing.Size(37, 25)
        Me.writPro2.TabIndex = 119
        Me.writPro2.Text = "2"
        Me.writPro2.UseVisualStyleBackColor = True
        '
        'writPro1
        '
        Me.writPro1.AutoSize = True
        Me.writPro1.Location = New System.Drawing.Point(174, 82)
        Me.writPro1.Name = "writPro1"
        Me.writPro1.Size = New System.Drawing.Size(35, 25)
        Me.writPro1.TabIndex = 118
        Me.writPro1.Text = "1"
        Me.writPro1.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(24, 86)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(134, 21)
        Me.Label4.TabIndex = 117
        Me.Label4.Text = "Written Proficiency"
        '
        'languageTxt
        '
        Me.languageTxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.languageTxt.Location = New System.Drawing.Point(174, 38)
        Me.languageTxt.MaxLength = 28
        Me.languageTxt.Name = "languageTxt"
        Me.languageTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.languageTxt.Size = New System.Drawing.Size(235, 29)
        Me.languageTxt.TabIndex = 116
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(24, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 21)
        Me.Label2.TabIndex = 115
        Me.Label2.Text = "Language"
        '
        'addLanguageBtn
        '
        Me.addLanguageBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.addLanguageBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.addLanguageBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addLanguageBtn.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.addLanguageBtn.ForeColor = System.Drawing.Color.White
        Me.addLanguageBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.addLanguageBtn.Location = New System.Drawing.Point(26, 576)
        Me.addLanguageBtn.Name = "addLanguageBtn"
        Me.addLanguageBtn.Size = New System.Drawing.Size(181, 33)
        Me.addLanguageBtn.TabIndex = 18
        Me.addLanguageBtn.Text = "Add language"
        Me.addLanguageBtn.UseVisualStyleBackColor = False
        '
        'deleteLanguageBtn
        '
        Me.deleteLanguageBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.deleteLanguageBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.deleteLanguageBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.deleteLanguageBtn.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.deleteLanguageBtn.ForeColor = System.Drawing.Color.White
        Me.deleteLanguageBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.deleteLanguageBtn.Location = New System.Drawing.Point(310, 576)
        Me.deleteLanguageBtn.Name = "deleteLanguageBtn"
        Me.deleteLanguageBtn.Size = New System.Drawing.Size(181, 33)
        Me.deleteLanguageBtn.TabIndex = 20
        Me.deleteLanguageBtn.Text = "Delete language"
        Me.deleteLanguageBtn.UseVisualStyleBackColor = False
        '
        'cancelBtn
        '
        Me.cancelBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.cancelBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.cancelBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cancelBtn.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.cancelBtn.ForeColor = System.Drawing.Color.White
        Me.cancelBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cancelBtn.Location = New System.Drawing.Point(1143, 635)
        Me.cancelBtn.Name = "cancelBtn"
        Me.cancelBtn.Size = New System.Drawing.Size(183, 33)
        Me.cancelBtn.TabIndex = 122
        Me.cancelBtn.Text = "Cancel"
        Me.cancelBtn.UseVisualStyleBackColor = False
        '
        'mySkills
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1354, 733)
        Me.Controls.Add(Me.cancelBtn)
        Me.Controls.Add(Me.deleteLanguageBtn)
        Me.Controls.Add(Me.addLanguageBtn)
        Me.Controls.Add(Me.deleteSkillBtn)
        Me.Controls.Add(Me.addSkillBtn)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.languagesTable)
        Me.Controls.Add(Me.skillsTable)
        Me.Controls.Add(Me.Panel3)
        Me.MaximizeBox = False
        Me.Name = "mySkills"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZALLAREX-UI E-Portfolio version 1.1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.skillsTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.languagesTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents addSkillBtn As System.Windows.Forms.Button
    Friend WithEvents deleteSkillBtn As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents skillsTable As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents languagesTable As System.Windows.Forms.DataGridView
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents addLanguageBtn As System.Windows.Forms.Button
    Friend WithEvents deleteLanguageBtn As System.Windows.Forms.Button
    Friend WithEvents skillTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents languageTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cancelBtn As System.Windows.Forms.Button
    Friend WithEvents spoPro5 As System.Windows.Forms.CheckBox
    Friend WithEvents spoPro4 As System.Windows.Forms.CheckBox
    Friend WithEvents spoPro3 As System.Windows.Forms.CheckBox
    Friend WithEvents spoPro2 As System.Windows.Forms.CheckBox
    Friend WithEvents spoPro1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents writPro5 As System.Windows.Forms.CheckBox
    Friend WithEvents writPro4 As System.Windows.Forms.CheckBox
    Friend WithEvents writPro3 As System.Windows.Forms.CheckBox
    Friend WithEvents writPro2 As System.Windows.Forms.CheckBox
    Friend WithEvents writPro1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents skillPro5 As System.Windows.Forms.CheckBox
    Friend WithEvents skillPro4 As System.Windows.Forms.CheckBox
    Friend WithEvents skillPro3 As System.Windows.Forms.CheckBox
    Friend WithEvents skillPro2 As System.Windows.Forms.CheckBox
    Friend WithEvents skillPro1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents yearOfExperienceSkillTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
