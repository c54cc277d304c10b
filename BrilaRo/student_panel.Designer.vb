<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class student_panel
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
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.mySettingsLine = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.myWorksLine = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.myResumeLine = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.mySkillsLine = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.myProfileLine = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.worksLbl = New System.Windows.Forms.Label()
        Me.resumeLbl = New System.Windows.Forms.Label()
        Me.settingsLbl = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.skillsLbl = New System.Windows.Forms.Label()
        Me.profileLbl = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.logoutBtn = New System.Windows.Forms.Button()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.seminarsPanel = New System.Windows.Forms.PictureBox()
        Me.myProfilePicture = New System.Windows.Forms.PictureBox()
        Me.referencesPanel = New System.Windows.Forms.PictureBox()
        Me.mySkillsPicture = New System.Windows.Forms.PictureBox()
        Me.achievementsPanel = New System.Windows.Forms.PictureBox()
        Me.mySettingsPicture = New System.Windows.Forms.PictureBox()
        Me.certificationsPanel = New System.Windows.Forms.PictureBox()
        Me.myWorksPicture = New System.Windows.Forms.PictureBox()
        Me.myResumePicture = New System.Windows.Forms.PictureBox()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.seminarsPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.myProfilePicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.referencesPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mySkillsPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.achievementsPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mySettingsPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.certificationsPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.myWorksPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.myResumePicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Light", 40.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(204, 34)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(981, 72)
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "ZALLAREX UI E-Portfolio Automated System"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.mySettingsLine, Me.myWorksLine, Me.myResumeLine, Me.mySkillsLine, Me.myProfileLine})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1354, 733)
        Me.ShapeContainer1.TabIndex = 37
        Me.ShapeContainer1.TabStop = False
        '
        'mySettingsLine
        '
        Me.mySettingsLine.BorderColor = System.Drawing.Color.DimGray
        Me.mySettingsLine.Name = "mySettingsLine"
        Me.mySettingsLine.SelectionColor = System.Drawing.Color.DimGray
        Me.mySettingsLine.Visible = False
        Me.mySettingsLine.X1 = 1041
        Me.mySettingsLine.X2 = 1216
        Me.mySettingsLine.Y1 = 411
        Me.mySettingsLine.Y2 = 411
        '
        'myWorksLine
        '
        Me.myWorksLine.BorderColor = System.Drawing.Color.DimGray
        Me.myWorksLine.Name = "myWorksLine"
        Me.myWorksLine.SelectionColor = System.Drawing.Color.DimGray
        Me.myWorksLine.Visible = False
        Me.myWorksLine.X1 = 605
        Me.myWorksLine.X2 = 765
        Me.myWorksLine.Y1 = 411
        Me.myWorksLine.Y2 = 411
        '
        'myResumeLine
        '
        Me.myResumeLine.BorderColor = System.Drawing.Color.DimGray
        Me.myResumeLine.Name = "myResumeLine"
        Me.myResumeLine.SelectionColor = System.Drawing.Color.DimGray
        Me.myResumeLine.Visible = False
        Me.myResumeLine.X1 = 825
        Me.myResumeLine.X2 = 990
        Me.myResumeLine.Y1 = 411
        Me.myResumeLine.Y2 = 411
        '
        'mySkillsLine
        '
        Me.mySkillsLine.BorderColor = System.Drawing.Color.DimGray
        Me.mySkillsLine.Name = "mySkillsLine"
        Me.mySkillsLine.SelectionColor = System.Drawing.Color.DimGray
        Me.mySkillsLine.Visible = False
        Me.mySkillsLine.X1 = 385
        Me.mySkillsLine.X2 = 546
        Me.mySkillsLine.Y1 = 411
        Me.mySkillsLine.Y2 = 411
        '
        'myProfileLine
        '
        Me.myProfileLine.BorderColor = System.Drawing.Color.DimGray
        Me.myProfileLine.Name = "myProfileLine"
        Me.myProfileLine.SelectionColor = System.Drawing.Color.DimGray
        Me.myProfileLine.Visible = False
        Me.myProfileLine.X1 = 159
        Me.myProfileLine.X2 = 335
        Me.myProfileLine.Y1 = 411
        Me.myProfileLine.Y2 = 411
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkOrange
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Location = New System.Drawing.Point(-22, 2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1388, 141)
        Me.Panel2.TabIndex = 106
        '
        'worksLbl
        '
        Me.worksLbl.AutoSize = True
        Me.worksLbl.Font = New System.Drawing.Font("Segoe UI Light", 16.0!)
        Me.worksLbl.ForeColor = System.Drawing.Color.Black
        Me.worksLbl.Location = New System.Drawing.Point(439, 425)
        Me.worksLbl.Name = "worksLbl"
        Me.worksLbl.Size = New System.Drawing.Size(100, 30)
        Me.worksLbl.TabIndex = 29
        Me.worksLbl.Text = "My works"
        '
        'resumeLbl
        '
        Me.resumeLbl.AutoSize = True
        Me.resumeLbl.Font = New System.Drawing.Font("Segoe UI Light", 16.0!)
        Me.resumeLbl.ForeColor = System.Drawing.Color.Black
        Me.resumeLbl.Location = New System.Drawing.Point(222, 425)
        Me.resumeLbl.Name = "resumeLbl"
        Me.resumeLbl.Size = New System.Drawing.Size(115, 30)
        Me.resumeLbl.TabIndex = 30
        Me.resumeLbl.Text = "My resume"
        '
        'settingsLbl
        '
        Me.settingsLbl.AutoSize = True
        Me.settingsLbl.Font = New System.Drawing.Font("Segoe UI Light", 16.0!)
        Me.settingsLbl.ForeColor = System.Drawing.Color.Black
        Me.settingsLbl.Location = New System.Drawing.Point(842, 423)
        Me.settingsLbl.Name = "settingsLbl"
        Me.settingsLbl.Size = New System.Drawing.Size(119, 30)
        Me.settingsLbl.TabIndex = 31
        Me.settingsLbl.Text = "My settings"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 16.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(423, 201)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 30)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "Certifications"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 16.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(629, 201)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(143, 30)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "Achievements"
        '
        'skillsLbl
        '
        Me.skillsLbl.AutoSize = True
        Me.skillsLbl.Font = New System.Drawing.Font("Segoe UI Light", 16.0!)
        Me.skillsLbl.ForeColor = System.Drawing.Color.Black
        Me.skillsLbl.Location = New System.Drawing.Point(1011, 201)
        Me.skillsLbl.Name = "skillsLbl"
        Me.skillsLbl.Size = New System.Drawing.Size(205, 30)
        Me.skillsLbl.TabIndex = 28
        Me.skillsLbl.Text = "Skills and Languages"
        '
        'profileLbl
        '
        Me.profileLbl.AutoSize = True
        Me.profileLbl.Font = New System.Drawing.Font("Segoe UI Light", 16.0!)
        Me.profileLbl.ForeColor = System.Drawing.Color.Black
        Me.profileLbl.Location = New System.Drawing.Point(229, 201)
        Me.profileLbl.Name = "profileLbl"
        Me.profileLbl.Size = New System.Drawing.Size(104, 30)
        Me.profileLbl.TabIndex = 27
        Me.profileLbl.Text = "My profile"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Light", 16.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(643, 424)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 30)
        Me.Label4.TabIndex = 45
        Me.Label4.Text = "References"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Light", 16.0!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(856, 201)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(97, 30)
        Me.Label3.TabIndex = 43
        Me.Label3.Text = "Seminars"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.logoutBtn)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.seminarsPanel)
        Me.Panel1.Controls.Add(Me.myProfilePicture)
        Me.Panel1.Controls.Add(Me.referencesPanel)
        Me.Panel1.Controls.Add(Me.profileLbl)
        Me.Panel1.Controls.Add(Me.mySkillsPicture)
        Me.Panel1.Controls.Add(Me.skillsLbl)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.settingsLbl)
        Me.Panel1.Controls.Add(Me.achievementsPanel)
        Me.Panel1.Controls.Add(Me.mySettingsPicture)
        Me.Panel1.Controls.Add(Me.resumeLbl)
        Me.Panel1.Controls.Add(Me.certificationsPanel)
        Me.Panel1.Controls.Add(Me.myWorksPicture)
        Me.Panel1.Controls.Add(Me.myResumePicture)
        Me.Panel1.Controls.Add(Me.worksLbl)
        Me.Panel1.Controls.Add(Me.ShapeContainer2)
        Me.Panel1.Location = New System.Drawing.Point(-24, 130)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1402, 634)
        Me.Panel1.TabIndex = 36
        '
        'logoutBtn
        '
        Me.logoutBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.logoutBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.logoutBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.logoutBtn.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.logoutBtn.ForeColor = System.Drawing.Color.White
        Me.logoutBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.logoutBtn.Location = New System.Drawing.Point(1019, 499)
        Me.logoutBtn.Name = "logoutBtn"
        Me.logoutBtn.Size = New System.Drawing.Size(181, 33)
        Me.logoutBtn.TabIndex = 35
        Me.logoutBtn.Text = "Logout"
        Me.logoutBtn.UseVisualStyleBackColor = False
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape10, Me.LineShape9, Me.LineShape8, Me.LineShape7, Me.LineShape6, Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(1400, 632)
        Me.ShapeContainer2.TabIndex = 46
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape9
        '
        Me.LineShape9.BorderColor = System.Drawing.Color.Silver
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 818
        Me.LineShape9.X2 = 992
        Me.LineShape9.Y1 = 458
        Me.LineShape9.Y2 = 458
        '
        'LineShape8
        '
        Me.LineShape8.BorderColor = System.Drawing.Color.Silver
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 612
        Me.LineShape8.X2 = 786
        Me.LineShape8.Y1 = 459
        Me.LineShape8.Y2 = 459
        '
        'LineShape7
        '
        Me.LineShape7.BorderColor = System.Drawing.Color.Silver
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 407
        Me.LineShape7.X2 = 581
        Me.LineShape7.Y1 = 460
        Me.LineShape7.Y2 = 460
        '
        'LineShape6
        '
        Me.LineShape6.BorderColor = System.Drawing.Color.Silver
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 192
        Me.LineShape6.X2 = 366
        Me.LineShape6.Y1 = 460
        Me.LineShape6.Y2 = 460
        '
        'LineShape5
        '
        Me.LineShape5.BorderColor = System.Drawing.Color.Silver
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 1025
        Me.LineShape5.X2 = 1199
        Me.LineShape5.Y1 = 235
        Me.LineShape5.Y2 = 235
        '
        'LineShape4
        '
        Me.LineShape4.BorderColor = System.Drawing.Color.Silver
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 818
        Me.LineShape4.X2 = 992
        Me.LineShape4.Y1 = 236
        Me.LineShape4.Y2 = 236
        '
        'LineShape3
        '
        Me.LineShape3.BorderColor = System.Drawing.Color.Silver
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 613
        Me.LineShape3.X2 = 787
        Me.LineShape3.Y1 = 236
        Me.LineShape3.Y2 = 236
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.Silver
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 403
        Me.LineShape2.X2 = 577
        Me.LineShape2.Y1 = 236
        Me.LineShape2.Y2 = 236
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.Silver
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 192
        Me.LineShape1.X2 = 366
        Me.LineShape1.Y1 = 236
        Me.LineShape1.Y2 = 236
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Light", 16.0!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(1002, 423)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(227, 30)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "Strenght and Affillation"
        '
        'LineShape10
        '
        Me.LineShape10.BorderColor = System.Drawing.Color.Silver
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 1024
        Me.LineShape10.X2 = 1198
        Me.LineShape10.Y1 = 458
        Me.LineShape10.Y2 = 458
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PictureBox1.Image = My.Resources.Resources.icon51
        Me.PictureBox1.Location = New System.Drawing.Point(1026, 261)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(172, 147)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 47
        Me.PictureBox1.TabStop = False
        '
        'seminarsPanel
        '
        Me.seminarsPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.seminarsPanel.Image = My.Resources.Resources.icon_workshops_and_seminars
        Me.seminarsPanel.Location = New System.Drawing.Point(819, 39)
        Me.seminarsPanel.Name = "seminarsPanel"
        Me.seminarsPanel.Size = New System.Drawing.Size(172, 147)
        Me.seminarsPanel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.seminarsPanel.TabIndex = 42
        Me.seminarsPanel.TabStop = False
        '
        'myProfilePicture
        '
        Me.myProfilePicture.BackColor = System.Drawing.Color.WhiteSmoke
        Me.myProfilePicture.Image = My.Resources.Resources.user_512
        Me.myProfilePicture.Location = New System.Drawing.Point(193, 39)
        Me.myProfilePicture.Name = "myProfilePicture"
        Me.myProfilePicture.Size = New System.Drawing.Size(172, 147)
        Me.myProfilePicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.myProfilePicture.TabIndex = 2
        Me.myProfilePicture.TabStop = False
        '
        'referencesPanel
        '
        Me.referencesPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.referencesPanel.Image = My.Resources.Resources.social_hover
        Me.referencesPanel.Location = New System.Drawing.Point(613, 261)
        Me.referencesPanel.Name = "referencesPanel"
        Me.referencesPanel.Size = New System.Drawing.Size(172, 147)
        Me.referencesPanel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.referencesPanel.TabIndex = 44
        Me.referencesPanel.TabStop = False
        '
        'mySkillsPicture
        '
        Me.mySkillsPicture.BackColor = System.Drawing.Color.WhiteSmoke
        Me.mySkillsPicture.Image = My.Resources.Resources.icon_skills1
        Me.mySkillsPicture.Location = New System.Drawing.Point(1026, 39)
        Me.mySkillsPicture.Name = "mySkillsPicture"
        Me.mySkillsPicture.Size = New System.Drawing.Size(172, 147)
        Me.mySkillsPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.mySkillsPicture.TabIndex = 1
        Me.mySkillsPicture.TabStop = False
        '
        'achievementsPanel
        '
        Me.achievementsPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.achievementsPanel.Image = My.Resources.Resources.icon_cat_achievements_large
        Me.achievementsPanel.Location = New System.Drawing.Point(613, 39)
        Me.achievementsPanel.Name = "achievementsPanel"
        Me.achievementsPanel.Size = New System.Drawing.Size(172, 147)
        Me.achievementsPanel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.achievementsPanel.TabIndex = 38
        Me.achievementsPanel.TabStop = False
        '
        'mySettingsPicture
        '
        Me.mySettingsPicture.BackColor = System.Drawing.Color.WhiteSmoke
        Me.mySettingsPicture.Image = My.Resources.Resources.settings_icon
        Me.mySettingsPicture.Location = New System.Drawing.Point(819, 261)
        Me.mySettingsPicture.Name = "mySettingsPicture"
        Me.mySettingsPicture.Size = New System.Drawing.Size(172, 147)
        Me.mySettingsPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.mySettingsPicture.TabIndex = 5
        Me.mySettingsPicture.TabStop = False
        '
        'certificationsPanel
        '
        Me.certificationsPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.certificationsPanel.Image = My.Resources.Resources.certificate_flat
        Me.certificationsPanel.Location = New System.Drawing.Point(405, 39)
        Me.certificationsPanel.Name = "certificationsPanel"
        Me.certificationsPanel.Size = New System.Drawing.Size(172, 147)
        Me.certificationsPanel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.certificationsPanel.TabIndex = 40
        Me.certificationsPanel.TabStop = False
        '
        'myWorksPicture
        '
        Me.myWorksPicture.BackColor = System.Drawing.Color.WhiteSmoke
        Me.myWorksPicture.Image = My.Resources.Resources.Files_icon
        Me.myWorksPicture.Location = New System.Drawing.Point(406, 261)
        Me.myWorksPicture.Name = "myWorksPicture"
        Me.myWorksPicture.Size = New System.Drawing.Size(172, 147)
        Me.myWorksPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.myWorksPicture.TabIndex = 3
        Me.myWorksPicture.TabStop = False
        '
        'myResumePicture
        '
        Me.myResumePicture.BackColor = System.Drawing.Color.WhiteSmoke
        Me.myResumePicture.Image = My.Resources.Resources._045_512
        Me.myResumePicture.Location = New System.Drawing.Point(193, 261)
        Me.myResumePicture.Name = "myResumePicture"
        Me.myResumePicture.Size = New System.Drawing.Size(172, 147)
        Me.myResumePicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.myResumePicture.TabIndex = 4
        Me.myResumePicture.TabStop = False
        '
        'student_panel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1354, 733)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.MaximizeBox = False
        Me.Name = "student_panel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZALLAREX-UI E-Portfolio"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.seminarsPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.myProfilePicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.referencesPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mySkillsPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.achievementsPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mySettingsPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.certificationsPanel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.myWorksPicture, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.myResumePicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents logoutBtn As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents mySkillsLine As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents myProfileLine As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents mySettingsLine As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents myWorksLine As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents myResumeLine As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents worksLbl As System.Windows.Forms.Label
    Friend WithEvents myResumePicture As System.Windows.Forms.PictureBox
    Friend WithEvents myWorksPicture As System.Windows.Forms.PictureBox
    Friend WithEvents certificationsPanel As System.Windows.Forms.PictureBox
    Friend WithEvents resumeLbl As System.Windows.Forms.Label
    Friend WithEvents mySettingsPicture As System.Windows.Forms.PictureBox
    Friend WithEvents achievementsPanel As System.Windows.Forms.PictureBox
    Friend WithEvents settingsLbl As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents skillsLbl As System.Windows.Forms.Label
    Friend WithEvents mySkillsPicture As System.Windows.Forms.PictureBox
    Friend WithEvents profileLbl As System.Windows.Forms.Label
    Friend WithEvents referencesPanel As System.Windows.Forms.PictureBox
    Friend WithEvents myProfilePicture As System.Windows.Forms.PictureBox
    Friend WithEvents seminarsPanel As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LineShape10 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
