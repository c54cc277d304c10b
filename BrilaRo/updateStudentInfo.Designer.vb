<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class updateStudentInfo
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
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lnametxt = New System.Windows.Forms.TextBox()
        Me.fnametxt = New System.Windows.Forms.TextBox()
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.exp_grad_date_combo = New System.Windows.Forms.ComboBox()
        Me.birthdatepicker = New System.Windows.Forms.DateTimePicker()
        Me.middleInitialTxt = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cellNoTxt = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.facebookTxt = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.yearLevelCombo = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.emailTxt = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.streetBrgyTxt = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cityTownTxt = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.provinceTxt = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.courseCombo = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.browseBtn = New System.Windows.Forms.Button()
        Me.cameraBtn = New System.Windows.Forms.Button()
        Me.profilePicture = New System.Windows.Forms.PictureBox()
        Me.cancelBtn = New System.Windows.Forms.Button()
        Me.saveBtn = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.primaryTxt = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.secondaryTxt = New System.Windows.Forms.TextBox()
        Me.tertiaryTxt = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.objectiveTxt = New System.Windows.Forms.TextBox()
        CType(Me.profilePicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(52, 664)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(126, 21)
        Me.Label10.TabIndex = 47
        Me.Label10.Text = "EXP_GRAD_DATE"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(48, 304)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 21)
        Me.Label7.TabIndex = 44
        Me.Label7.Text = "Birthdate"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(48, 224)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 21)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "Lastname"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(48, 184)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 21)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "Firstname"
        '
        'lnametxt
        '
        Me.lnametxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.lnametxt.Location = New System.Drawing.Point(224, 216)
        Me.lnametxt.Name = "lnametxt"
        Me.lnametxt.Size = New System.Drawing.Size(224, 29)
        Me.lnametxt.TabIndex = 67
        '
        'fnametxt
        '
        Me.fnametxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.fnametxt.Location = New System.Drawing.Point(224, 176)
        Me.fnametxt.Name = "fnametxt"
        Me.fnametxt.Size = New System.Drawing.Size(224, 29)
        Me.fnametxt.TabIndex = 66
        '
        'LineShape11
        '
        Me.LineShape11.BorderColor = System.Drawing.Color.White
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = -13
        Me.LineShape11.X2 = 1372
        Me.LineShape11.Y1 = 146
        Me.LineShape11.Y2 = 146
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape11})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1354, 710)
        Me.ShapeContainer1.TabIndex = 76
        Me.ShapeContainer1.TabStop = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'exp_grad_date_combo
        '
        Me.exp_grad_date_combo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.exp_grad_date_combo.Enabled = False
        Me.exp_grad_date_combo.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.exp_grad_date_combo.FormattingEnabled = True
        Me.exp_grad_date_combo.Items.AddRange(New Object() {"2017", "2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030"})
        Me.exp_grad_date_combo.Location = New System.Drawing.Point(223, 656)
        Me.exp_grad_date_combo.Name = "exp_grad_date_combo"
        Me.exp_grad_date_combo.Size = New System.Drawing.Size(178, 29)
        Me.exp_grad_date_combo.TabIndex = 81
        '
        'birthdatepicker
        '
        Me.birthdatepicker.CustomFormat = "yyyy-MM-dd"
        Me.birthdatepicker.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.birthdatepicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.birthdatepicker.Location = New System.Drawing.Point(224, 296)
        Me.birthdatepicker.Name = "birthdatepicker"
        Me.birthdatepicker.Size = New System.Drawing.Size(126, 29)
        Me.birthdatepicker.TabIndex = 72
        Me.birthdatepicker.Value = New Date(2006, 2, 15, 0, 0, 0, 0)
        '
        'middleInitialTxt
        '
        Me.middleInitialTxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.middleInitialTxt.Location = New System.Drawing.Point(224, 256)
        Me.middleInitialTxt.Name = "middleInitialTxt"
        Me.middleInitialTxt.Size = New System.Drawing.Size(224, 29)
        Me.middleInitialTxt.TabIndex = 68
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(48, 264)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 21)
        Me.Label1.TabIndex = 87
        Me.Label1.Text = "Middlename"
        '
        'cellNoTxt
        '
        Me.cellNoTxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.cellNoTxt.Location = New System.Drawing.Point(224, 336)
        Me.cellNoTxt.MaxLength = 9
        Me.cellNoTxt.Name = "cellNoTxt"
        Me.cellNoTxt.Size = New System.Drawing.Size(178, 29)
        Me.cellNoTxt.TabIndex = 73
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(48, 344)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(62, 21)
        Me.Label12.TabIndex = 91
        Me.Label12.Text = "Cell No."
        '
        'facebookTxt
        '
        Me.facebookTxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.facebookTxt.Location = New System.Drawing.Point(224, 376)
        Me.facebookTxt.Name = "facebookTxt"
        Me.facebookTxt.Size = New System.Drawing.Size(372, 29)
        Me.facebookTxt.TabIndex = 74
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(48, 384)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(73, 21)
        Me.Label13.TabIndex = 93
        Me.Label13.Text = "Facebook"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(48, 624)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(75, 21)
        Me.Label16.TabIndex = 99
        Me.Label16.Text = "Year Level"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(356, 302)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 21)
        Me.Label11.TabIndex = 102
        Me.Label11.Text = "(yyyy-MM-dd)"
        '
        'yearLevelCombo
        '
        Me.yearLevelCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.yearLevelCombo.Enabled = False
        Me.yearLevelCombo.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.yearLevelCombo.FormattingEnabled = True
        Me.yearLevelCombo.Items.AddRange(New Object() {"1st Year", "2nd Year", "3rd Year", "4th Year"})
        Me.yearLevelCombo.Location = New System.Drawing.Point(223, 616)
        Me.yearLevelCombo.Name = "yearLevelCombo"
        Me.yearLevelCombo.Size = New System.Drawing.Size(178, 29)
        Me.yearLevelCombo.TabIndex = 78
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(48, 584)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 21)
        Me.Label4.TabIndex = 105
        Me.Label4.Text = "Email Address"
        '
        'emailTxt
        '
        Me.emailTxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.emailTxt.Location = New System.Drawing.Point(224, 576)
        Me.emailTxt.Name = "emailTxt"
        Me.emailTxt.Size = New System.Drawing.Size(372, 29)
        Me.emailTxt.TabIndex = 77
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(174, 344)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(44, 21)
        Me.Label18.TabIndex = 107
        Me.Label18.Text = "+639"
        '
        'streetBrgyTxt
        '
        Me.streetBrgyTxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.streetBrgyTxt.Location = New System.Drawing.Point(224, 416)
        Me.streetBrgyTxt.Name = "streetBrgyTxt"
        Me.streetBrgyTxt.Size = New System.Drawing.Size(372, 29)
        Me.streetBrgyTxt.TabIndex = 108
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(48, 424)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(93, 21)
        Me.Label5.TabIndex = 109
        Me.Label5.Text = "Street / Brgy"
        '
        'cityTownTxt
        '
        Me.cityTownTxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.cityTownTxt.Location = New System.Drawing.Point(224, 456)
        Me.cityTownTxt.Name = "cityTownTxt"
        Me.cityTownTxt.Size = New System.Drawing.Size(372, 29)
        Me.cityTownTxt.TabIndex = 110
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(48, 464)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 21)
        Me.Label6.TabIndex = 111
        Me.Label6.Text = "City / Town"
        '
        'provinceTxt
        '
        Me.provinceTxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.provinceTxt.Location = New System.Drawing.Point(224, 496)
        Me.provinceTxt.Name = "provinceTxt"
        Me.provinceTxt.Size = New System.Drawing.Size(372, 29)
        Me.provinceTxt.TabIndex = 112
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(48, 504)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 21)
        Me.Label8.TabIndex = 113
        Me.Label8.Text = "Province"
        '
        'courseCombo
        '
        Me.courseCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.courseCombo.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.courseCombo.FormattingEnabled = True
        Me.courseCombo.Items.AddRange(New Object() {"Information Technology"})
        Me.courseCombo.Location = New System.Drawing.Point(223, 536)
        Me.courseCombo.Name = "courseCombo"
        Me.courseCombo.Size = New System.Drawing.Size(372, 29)
        Me.courseCombo.TabIndex = 114
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(48, 544)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(57, 21)
        Me.Label9.TabIndex = 115
        Me.Label9.Text = "Course"
        '
        'browseBtn
        '
        Me.browseBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.browseBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.browseBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.browseBtn.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.browseBtn.ForeColor = System.Drawing.Color.White
        Me.browseBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.browseBtn.Location = New System.Drawing.Point(1091, 212)
        Me.browseBtn.Name = "browseBtn"
        Me.browseBtn.Size = New System.Drawing.Size(181, 33)
        Me.browseBtn.TabIndex = 99
        Me.browseBtn.Text = "Browse"
        Me.browseBtn.UseVisualStyleBackColor = False
        '
        'cameraBtn
        '
        Me.cameraBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.cameraBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.cameraBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cameraBtn.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.cameraBtn.ForeColor = System.Drawing.Color.White
        Me.cameraBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cameraBtn.Location = New System.Drawing.Point(1091, 256)
        Me.cameraBtn.Name = "cameraBtn"
        Me.cameraBtn.Size = New System.Drawing.Size(181, 33)
        Me.cameraBtn.TabIndex = 101
        Me.cameraBtn.Text = "Start camera"
        Me.cameraBtn.UseVisualStyleBackColor = False
        '
        'profilePicture
        '
        Me.profilePicture.Image = My.Resources.Resources.generic_8004
        Me.profilePicture.Location = New System.Drawing.Point(3, 3)
        Me.profilePicture.Name = "profilePicture"
        Me.profilePicture.Size = New System.Drawing.Size(156, 143)
        Me.profilePicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.profilePicture.TabIndex = 81
        Me.profilePicture.TabStop = False
        '
        'cancelBtn
        '
        Me.cancelBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.cancelBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.cancelBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cancelBtn.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.cancelBtn.ForeColor = System.Drawing.Color.White
        Me.cancelBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cancelBtn.Location = New System.Drawing.Point(1112, 656)
        Me.cancelBtn.Name = "cancelBtn"
        Me.cancelBtn.Size = New System.Drawing.Size(181, 33)
        Me.cancelBtn.TabIndex = 102
        Me.cancelBtn.Text = "Cancel"
        Me.cancelBtn.UseVisualStyleBackColor = False
        '
        'saveBtn
        '
        Me.saveBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.saveBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.saveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saveBtn.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.saveBtn.ForeColor = System.Drawing.Color.White
        Me.saveBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.saveBtn.Location = New System.Drawing.Point(906, 656)
        Me.saveBtn.Name = "saveBtn"
        Me.saveBtn.Size = New System.Drawing.Size(181, 33)
        Me.saveBtn.TabIndex = 100
        Me.saveBtn.Text = "Save"
        Me.saveBtn.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkOrange
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Location = New System.Drawing.Point(-17, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1388, 141)
        Me.Panel3.TabIndex = 116
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI Light", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(67, 53)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(178, 32)
        Me.Label14.TabIndex = 117
        Me.Label14.Text = "Account Update"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkOrange
        Me.Panel1.Controls.Add(Me.profilePicture)
        Me.Panel1.Location = New System.Drawing.Point(906, 176)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(162, 149)
        Me.Panel1.TabIndex = 117
        '
        'primaryTxt
        '
        Me.primaryTxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.primaryTxt.Location = New System.Drawing.Point(906, 576)
        Me.primaryTxt.Name = "primaryTxt"
        Me.primaryTxt.Size = New System.Drawing.Size(387, 29)
        Me.primaryTxt.TabIndex = 122
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(730, 584)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 21)
        Me.Label15.TabIndex = 123
        Me.Label15.Text = "Primary"
        '
        'secondaryTxt
        '
        Me.secondaryTxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.secondaryTxt.Location = New System.Drawing.Point(906, 536)
        Me.secondaryTxt.Name = "secondaryTxt"
        Me.secondaryTxt.Size = New System.Drawing.Size(387, 29)
        Me.secondaryTxt.TabIndex = 121
        '
        'tertiaryTxt
        '
        Me.tertiaryTxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.tertiaryTxt.Location = New System.Drawing.Point(906, 496)
        Me.tertiaryTxt.Name = "tertiaryTxt"
        Me.tertiaryTxt.Size = New System.Drawing.Size(387, 29)
        Me.tertiaryTxt.TabIndex = 120
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(730, 544)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(81, 21)
        Me.Label19.TabIndex = 119
        Me.Label19.Text = "Secondary"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(730, 504)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(58, 21)
        Me.Label20.TabIndex = 118
        Me.Label20.Text = "Tertiary"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(730, 339)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 21)
        Me.Label17.TabIndex = 124
        Me.Label17.Text = "Objective"
        '
        'objectiveTxt
        '
        Me.objectiveTxt.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.objectiveTxt.Location = New System.Drawing.Point(906, 336)
        Me.objectiveTxt.Multiline = True
        Me.objectiveTxt.Name = "objectiveTxt"
        Me.objectiveTxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.objectiveTxt.Size = New System.Drawing.Size(387, 147)
        Me.objectiveTxt.TabIndex = 125
        '
        'updateStudentInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1354, 733)
        Me.Controls.Add(Me.objectiveTxt)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.primaryTxt)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.secondaryTxt)
        Me.Controls.Add(Me.tertiaryTxt)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.courseCombo)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.provinceTxt)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cityTownTxt)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.streetBrgyTxt)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.emailTxt)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.yearLevelCombo)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.facebookTxt)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.cellNoTxt)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.middleInitialTxt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.birthdatepicker)
        Me.Controls.Add(Me.exp_grad_date_combo)
        Me.Controls.Add(Me.browseBtn)
        Me.Controls.Add(Me.cameraBtn)
        Me.Controls.Add(Me.cancelBtn)
        Me.Controls.Add(Me.saveBtn)
        Me.Controls.Add(Me.lnametxt)
        Me.Controls.Add(Me.fnametxt)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel3)
        Me.MaximizeBox = False
        Me.Name = "updateStudentInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "updateStudentInfo"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.profilePicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lnametxt As System.Windows.Forms.TextBox
    Friend WithEvents fnametxt As System.Windows.Forms.TextBox
    Friend WithEvents LineShape11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents cancelBtn As System.Windows.Forms.Button
    Friend WithEvents saveBtn As System.Windows.Forms.Button
    Friend WithEvents profilePicture As System.Windows.Forms.PictureBox
    Friend WithEvents cameraBtn As System.Windows.Forms.Button
    Friend WithEvents browseBtn As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents exp_grad_date_combo As System.Windows.Forms.ComboBox
    Friend WithEvents birthdatepicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents middleInitialTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cellNoTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents facebookTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents yearLevelCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents emailTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents streetBrgyTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cityTownTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents provinceTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents courseCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents primaryTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents secondaryTxt As System.Windows.Forms.TextBox
    Friend WithEvents tertiaryTxt As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents objectiveTxt As System.Windows.Forms.TextBox
End Class
