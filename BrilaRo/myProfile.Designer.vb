<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class myProfile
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.idLbl = New System.Windows.Forms.Label()
        Me.firstnameLbl = New System.Windows.Forms.Label()
        Me.lastnameLbl = New System.Windows.Forms.Label()
        Me.birthdateLbl = New System.Windows.Forms.Label()
        Me.exp_grad_dateLbl = New System.Windows.Forms.Label()
        Me.middleinitialLbl = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cellnoLbl = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.facebookLbl = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.yearlevelLbl = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.emailAddLbl = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.courseLbl = New System.Windows.Forms.Label()
        Me.streetBrgyLbl = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cityTownLbl = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.provinceLbl = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.profilePicture = New System.Windows.Forms.PictureBox()
        Me.backBtn = New System.Windows.Forms.Button()
        Me.updateBtn = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.secondaryLbl = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tertiaryLbl = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.primaryLbl = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.objectiveLbl = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        CType(Me.profilePicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(21, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 21)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "ID"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(20, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 21)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Firstname"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(20, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 21)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Lastname"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Light", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(67, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(222, 32)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Personal Information"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(20, 158)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 21)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Birthdate"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(20, 446)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(126, 21)
        Me.Label10.TabIndex = 9
        Me.Label10.Text = "EXP_GRAD_DATE"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1362, 733)
        Me.ShapeContainer1.TabIndex = 12
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.Silver
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 248
        Me.LineShape1.X2 = 593
        Me.LineShape1.Y1 = 120
        Me.LineShape1.Y2 = 120
        '
        'LineShape10
        '
        Me.LineShape10.BorderColor = System.Drawing.Color.Silver
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 162
        Me.LineShape10.X2 = 506
        Me.LineShape10.Y1 = 314
        Me.LineShape10.Y2 = 314
        '
        'LineShape15
        '
        Me.LineShape15.BorderColor = System.Drawing.Color.Silver
        Me.LineShape15.Name = "LineShape15"
        Me.LineShape15.X1 = 162
        Me.LineShape15.X2 = 508
        Me.LineShape15.Y1 = 218
        Me.LineShape15.Y2 = 218
        '
        'LineShape13
        '
        Me.LineShape13.BorderColor = System.Drawing.Color.Silver
        Me.LineShape13.Name = "LineShape13"
        Me.LineShape13.X1 = 162
        Me.LineShape13.X2 = 507
        Me.LineShape13.Y1 = 442
        Me.LineShape13.Y2 = 442
        '
        'LineShape9
        '
        Me.LineShape9.BorderColor = System.Drawing.Color.Silver
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 163
        Me.LineShape9.X2 = 507
        Me.LineShape9.Y1 = 282
        Me.LineShape9.Y2 = 282
        '
        'LineShape5
        '
        Me.LineShape5.BorderColor = System.Drawing.Color.Silver
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 162
        Me.LineShape5.X2 = 507
        Me.LineShape5.Y1 = 250
        Me.LineShape5.Y2 = 250
        '
        'LineShape4
        '
        Me.LineShape4.BorderColor = System.Drawing.Color.Silver
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 162
        Me.LineShape4.X2 = 505
        Me.LineShape4.Y1 = 186
        Me.LineShape4.Y2 = 186
        '
        'LineShape8
        '
        Me.LineShape8.BorderColor = System.Drawing.Color.Silver
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 162
        Me.LineShape8.X2 = 507
        Me.LineShape8.Y1 = 346
        Me.LineShape8.Y2 = 346
        '
        'LineShape17
        '
        Me.LineShape17.BorderColor = System.Drawing.Color.Silver
        Me.LineShape17.Name = "LineShape17"
        Me.LineShape17.X1 = 163
        Me.LineShape17.X2 = 508
        Me.LineShape17.Y1 = 410
        Me.LineShape17.Y2 = 410
        '
        'LineShape14
        '
        Me.LineShape14.BorderColor = System.Drawing.Color.Silver
        Me.LineShape14.Name = "LineShape14"
        Me.LineShape14.X1 = 164
        Me.LineShape14.X2 = 509
        Me.LineShape14.Y1 = 378
        Me.LineShape14.Y2 = 378
        '
        'LineShape12
        '
        Me.LineShape12.BorderColor = System.Drawing.Color.Silver
        Me.LineShape12.Name = "LineShape12"
        Me.LineShape12.X1 = 162
        Me.LineShape12.X2 = 508
        Me.LineShape12.Y1 = 90
        Me.LineShape12.Y2 = 90
        '
        'LineShape7
        '
        Me.LineShape7.BorderColor = System.Drawing.Color.Silver
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 162
        Me.LineShape7.X2 = 507
        Me.LineShape7.Y1 = 154
        Me.LineShape7.Y2 = 154
        '
        'LineShape6
        '
        Me.LineShape6.BorderColor = System.Drawing.Color.Silver
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 162
        Me.LineShape6.X2 = 508
        Me.LineShape6.Y1 = 122
        Me.LineShape6.Y2 = 122
        '
        'LineShape3
        '
        Me.LineShape3.BorderColor = System.Drawing.Color.Silver
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 162
        Me.LineShape3.X2 = 507
        Me.LineShape3.Y1 = 56
        Me.LineShape3.Y2 = 56
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.Silver
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 162
        Me.LineShape2.X2 = 507
        Me.LineShape2.Y1 = 24
        Me.LineShape2.Y2 = 24
        '
        'idLbl
        '
        Me.idLbl.AutoSize = True
        Me.idLbl.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.idLbl.ForeColor = System.Drawing.Color.Black
        Me.idLbl.Location = New System.Drawing.Point(193, 208)
        Me.idLbl.Name = "idLbl"
        Me.idLbl.Size = New System.Drawing.Size(22, 21)
        Me.idLbl.TabIndex = 13
        Me.idLbl.Text = "--"
        '
        'firstnameLbl
        '
        Me.firstnameLbl.AutoSize = True
        Me.firstnameLbl.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.firstnameLbl.ForeColor = System.Drawing.Color.Black
        Me.firstnameLbl.Location = New System.Drawing.Point(193, 240)
        Me.firstnameLbl.Name = "firstnameLbl"
        Me.firstnameLbl.Size = New System.Drawing.Size(22, 21)
        Me.firstnameLbl.TabIndex = 14
        Me.firstnameLbl.Text = "--"
        '
        'lastnameLbl
        '
        Me.lastnameLbl.AutoSize = True
        Me.lastnameLbl.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lastnameLbl.ForeColor = System.Drawing.Color.Black
        Me.lastnameLbl.Location = New System.Drawing.Point(193, 274)
        Me.lastnameLbl.Name = "lastnameLbl"
        Me.lastnameLbl.Size = New System.Drawing.Size(22, 21)
        Me.lastnameLbl.TabIndex = 15
        Me.lastnameLbl.Text = "--"
        '
        'birthdateLbl
        '
        Me.birthdateLbl.AutoSize = True
        Me.birthdateLbl.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.birthdateLbl.ForeColor = System.Drawing.Color.Black
        Me.birthdateLbl.Location = New System.Drawing.Point(193, 338)
        Me.birthdateLbl.Name = "birthdateLbl"
        Me.birthdateLbl.Size = New System.Drawing.Size(22, 21)
        Me.birthdateLbl.TabIndex = 18
        Me.birthdateLbl.Text = "--"
        '
        'exp_grad_dateLbl
        '
        Me.exp_grad_dateLbl.AutoSize = True
        Me.exp_grad_dateLbl.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exp_grad_dateLbl.ForeColor = System.Drawing.Color.Black
        Me.exp_grad_dateLbl.Location = New System.Drawing.Point(193, 626)
        Me.exp_grad_dateLbl.Name = "exp_grad_dateLbl"
        Me.exp_grad_dateLbl.Size = New System.Drawing.Size(22, 21)
        Me.exp_grad_dateLbl.TabIndex = 22
        Me.exp_grad_dateLbl.Text = "--"
        '
        'middleinitialLbl
        '
        Me.middleinitialLbl.AutoSize = True
        Me.middleinitialLbl.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.middleinitialLbl.ForeColor = System.Drawing.Color.Black
        Me.middleinitialLbl.Location = New System.Drawing.Point(193, 306)
        Me.middleinitialLbl.Name = "middleinitialLbl"
        Me.middleinitialLbl.Size = New System.Drawing.Size(22, 21)
        Me.middleinitialLbl.TabIndex = 49
        Me.middleinitialLbl.Text = "--"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(20, 126)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(93, 21)
        Me.Label13.TabIndex = 48
        Me.Label13.Text = "Middlename"
        '
        'cellnoLbl
        '
        Me.cellnoLbl.AutoSize = True
        Me.cellnoLbl.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellnoLbl.ForeColor = System.Drawing.Color.Black
        Me.cellnoLbl.Location = New System.Drawing.Point(193, 370)
        Me.cellnoLbl.Name = "cellnoLbl"
        Me.cellnoLbl.Size = New System.Drawing.Size(22, 21)
        Me.cellnoLbl.TabIndex = 53
        Me.cellnoLbl.Text = "--"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(20, 190)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(66, 21)
        Me.Label16.TabIndex = 52
        Me.Label16.Text = "Cell. No."
        '
        'facebookLbl
        '
        Me.facebookLbl.AutoSize = True
        Me.facebookLbl.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.facebookLbl.ForeColor = System.Drawing.Color.Black
        Me.facebookLbl.Location = New System.Drawing.Point(193, 434)
        Me.facebookLbl.Name = "facebookLbl"
        Me.facebookLbl.Size = New System.Drawing.Size(22, 21)
        Me.facebookLbl.TabIndex = 55
        Me.facebookLbl.Text = "--"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(21, 254)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(73, 21)
        Me.Label18.TabIndex = 54
        Me.Label18.Text = "Facebook"
        '
        'yearlevelLbl
        '
        Me.yearlevelLbl.AutoSize = True
        Me.yearlevelLbl.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.yearlevelLbl.ForeColor = System.Drawing.Color.Black
        Me.yearlevelLbl.Location = New System.Drawing.Point(193, 562)
        Me.yearlevelLbl.Name = "yearlevelLbl"
        Me.yearlevelLbl.Size = New System.Drawing.Size(22, 21)
        Me.yearlevelLbl.TabIndex = 61
        Me.yearlevelLbl.Text = "--"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(20, 382)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(71, 21)
        Me.Label24.TabIndex = 60
        Me.Label24.Text = "Year level"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(20, 414)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(102, 21)
        Me.Label11.TabIndex = 62
        Me.Label11.Text = "Email Address"
        '
        'emailAddLbl
        '
        Me.emailAddLbl.AutoSize = True
        Me.emailAddLbl.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emailAddLbl.ForeColor = System.Drawing.Color.Black
        Me.emailAddLbl.Location = New System.Drawing.Point(193, 594)
        Me.emailAddLbl.Name = "emailAddLbl"
        Me.emailAddLbl.Size = New System.Drawing.Size(22, 21)
        Me.emailAddLbl.TabIndex = 63
        Me.emailAddLbl.Text = "--"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(20, 222)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 21)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "Course"
        '
        'courseLbl
        '
        Me.courseLbl.AutoSize = True
        Me.courseLbl.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.courseLbl.ForeColor = System.Drawing.Color.Black
        Me.courseLbl.Location = New System.Drawing.Point(193, 402)
        Me.courseLbl.Name = "courseLbl"
        Me.courseLbl.Size = New System.Drawing.Size(22, 21)
        Me.courseLbl.TabIndex = 65
        Me.courseLbl.Text = "--"
        '
        'streetBrgyLbl
        '
        Me.streetBrgyLbl.AutoSize = True
        Me.streetBrgyLbl.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.streetBrgyLbl.ForeColor = System.Drawing.Color.Black
        Me.streetBrgyLbl.Location = New System.Drawing.Point(193, 466)
        Me.streetBrgyLbl.Name = "streetBrgyLbl"
        Me.streetBrgyLbl.Size = New System.Drawing.Size(22, 21)
        Me.streetBrgyLbl.TabIndex = 67
        Me.streetBrgyLbl.Text = "--"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(21, 286)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 21)
        Me.Label8.TabIndex = 66
        Me.Label8.Text = "Street / Brgy"
        '
        'cityTownLbl
        '
        Me.cityTownLbl.AutoSize = True
        Me.cityTownLbl.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cityTownLbl.ForeColor = System.Drawing.Color.Black
        Me.cityTownLbl.Location = New System.Drawing.Point(193, 498)
        Me.cityTownLbl.Name = "cityTownLbl"
        Me.cityTownLbl.Size = New System.Drawing.Size(22, 21)
        Me.cityTownLbl.TabIndex = 69
        Me.cityTownLbl.Text = "--"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(20, 318)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(83, 21)
        Me.Label12.TabIndex = 68
        Me.Label12.Text = "City / Town"
        '
        'provinceLbl
        '
        Me.provinceLbl.AutoSize = True
        Me.provinceLbl.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.provinceLbl.ForeColor = System.Drawing.Color.Black
        Me.provinceLbl.Location = New System.Drawing.Point(193, 530)
        Me.provinceLbl.Name = "provinceLbl"
        Me.provinceLbl.Size = New System.Drawing.Size(22, 21)
        Me.provinceLbl.TabIndex = 71
        Me.provinceLbl.Text = "--"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(21, 350)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(67, 21)
        Me.Label15.TabIndex = 70
        Me.Label15.Text = "Province"
        '
        'profilePicture
        '
        Me.profilePicture.Image = My.Resources.Resources.generic_8004
        Me.profilePicture.Location = New System.Drawing.Point(14, 25)
        Me.profilePicture.Name = "profilePicture"
        Me.profilePicture.Size = New System.Drawing.Size(151, 109)
        Me.profilePicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.profilePicture.TabIndex = 24
        Me.profilePicture.TabStop = False
        '
        'backBtn
        '
        Me.backBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.backBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.backBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.backBtn.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.backBtn.ForeColor = System.Drawing.Color.White
        Me.backBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.backBtn.Location = New System.Drawing.Point(880, 635)
        Me.backBtn.Name = "backBtn"
        Me.backBtn.Size = New System.Drawing.Size(181, 33)
        Me.backBtn.TabIndex = 26
        Me.backBtn.Text = "Back"
        Me.backBtn.UseVisualStyleBackColor = False
        '
        'updateBtn
        '
        Me.updateBtn.BackColor = System.Drawing.Color.DarkOrange
        Me.updateBtn.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.updateBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.updateBtn.Font = New System.Drawing.Font("Segoe UI Light", 10.0!)
        Me.updateBtn.ForeColor = System.Drawing.Color.White
        Me.updateBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.updateBtn.Location = New System.Drawing.Point(672, 635)
        Me.updateBtn.Name = "updateBtn"
        Me.updateBtn.Size = New System.Drawing.Size(181, 33)
        Me.updateBtn.TabIndex = 25
        Me.updateBtn.Text = "Update account"
        Me.updateBtn.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(150, 370)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 21)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "+639"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkOrange
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Location = New System.Drawing.Point(-17, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1388, 141)
        Me.Panel2.TabIndex = 107
        '
        'LineShape11
        '
        Me.LineShape11.BorderColor = System.Drawing.Color.Silver
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = 141
        Me.LineShape11.X2 = 620
        Me.LineShape11.Y1 = 87
        Me.LineShape11.Y2 = 87
        '
        'LineShape16
        '
        Me.LineShape16.BorderColor = System.Drawing.Color.Silver
        Me.LineShape16.Name = "LineShape16"
        Me.LineShape16.X1 = 140
        Me.LineShape16.X2 = 620
        Me.LineShape16.Y1 = 55
        Me.LineShape16.Y2 = 55
        '
        'LineShape18
        '
        Me.LineShape18.BorderColor = System.Drawing.Color.Silver
        Me.LineShape18.Name = "LineShape18"
        Me.LineShape18.X1 = 139
        Me.LineShape18.X2 = 620
        Me.LineShape18.Y1 = 23
        Me.LineShape18.Y2 = 23
        '
        'secondaryLbl
        '
        Me.secondaryLbl.AutoSize = True
        Me.secondaryLbl.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.secondaryLbl.ForeColor = System.Drawing.Color.Black
        Me.secondaryLbl.Location = New System.Drawing.Point(143, 59)
        Me.secondaryLbl.Name = "secondaryLbl"
        Me.secondaryLbl.Size = New System.Drawing.Size(22, 21)
        Me.secondaryLbl.TabIndex = 113
        Me.secondaryLbl.Text = "--"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(35, 60)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(81, 21)
        Me.Label14.TabIndex = 112
        Me.Label14.Text = "Secondary"
        '
        'tertiaryLbl
        '
        Me.tertiaryLbl.AutoSize = True
        Me.tertiaryLbl.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tertiaryLbl.ForeColor = System.Drawing.Color.Black
        Me.tertiaryLbl.Location = New System.Drawing.Point(143, 27)
        Me.tertiaryLbl.Name = "tertiaryLbl"
        Me.tertiaryLbl.Size = New System.Drawing.Size(22, 21)
        Me.tertiaryLbl.TabIndex = 111
        Me.tertiaryLbl.Text = "--"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(35, 28)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(58, 21)
        Me.Label19.TabIndex = 110
        Me.Label19.Text = "Tertiary"
        '
        'primaryLbl
        '
        Me.primaryLbl.AutoSize = True
        Me.primaryLbl.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.primaryLbl.ForeColor = System.Drawing.Color.Black
        Me.primaryLbl.Location = New System.Drawing.Point(143, 91)
        Me.primaryLbl.Name = "primaryLbl"
        Me.primaryLbl.Size = New System.Drawing.Size(22, 21)
        Me.primaryLbl.TabIndex = 109
        Me.primaryLbl.Text = "--"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(35, 92)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(61, 21)
        Me.Label21.TabIndex = 108
        Me.Label21.Text = "Primary"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.primaryLbl)
        Me.GroupBox1.Controls.Add(Me.secondaryLbl)
        Me.GroupBox1.Controls.Add(Me.tertiaryLbl)
        Me.GroupBox1.Controls.Add(Me.ShapeContainer2)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.GroupBox1.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox1.Location = New System.Drawing.Point(672, 479)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(651, 137)
        Me.GroupBox1.TabIndex = 115
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Education Background:"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 25)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape18, Me.LineShape16, Me.LineShape11})
        Me.ShapeContainer2.Size = New System.Drawing.Size(645, 109)
        Me.ShapeContainer2.TabIndex = 0
        Me.ShapeContainer2.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.FlowLayoutPanel1)
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.GroupBox2.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox2.Location = New System.Drawing.Point(672, 180)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(654, 293)
        Me.GroupBox2.TabIndex = 116
        Me.GroupBox2.TabStop = False
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.GroupBox4)
        Me.FlowLayoutPanel1.Controls.Add(Me.objectiveLbl)
        Me.FlowLayoutPanel1.ForeColor = System.Drawing.Color.Maroon
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(14, 26)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(622, 249)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'objectiveLbl
        '
        Me.objectiveLbl.AutoSize = True
        Me.objectiveLbl.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.objectiveLbl.ForeColor = System.Drawing.Color.DimGray
        Me.objectiveLbl.Location = New System.Drawing.Point(190, 0)
        Me.objectiveLbl.Name = "objectiveLbl"
        Me.objectiveLbl.Size = New System.Drawing.Size(0, 21)
        Me.objectiveLbl.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.ShapeContainer3)
        Me.GroupBox3.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.GroupBox3.ForeColor = System.Drawing.Color.DimGray
        Me.GroupBox3.Location = New System.Drawing.Point(32, 180)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(541, 488)
        Me.GroupBox3.TabIndex = 117
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Basic Information"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(3, 25)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape10, Me.LineShape15, Me.LineShape13, Me.LineShape9, Me.LineShape5, Me.LineShape4, Me.LineShape8, Me.LineShape17, Me.LineShape14, Me.LineShape12, Me.LineShape7, Me.LineShape6, Me.LineShape3, Me.LineShape2})
        Me.ShapeContainer3.Size = New System.Drawing.Size(535, 460)
        Me.ShapeContainer3.TabIndex = 0
        Me.ShapeContainer3.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.DarkOrange
        Me.GroupBox4.Controls.Add(Me.profilePicture)
        Me.GroupBox4.Font = New System.Drawing.Font("Segoe UI Light", 12.0!)
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(181, 150)
        Me.GroupBox4.TabIndex = 118
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Photo"
        '
        'myProfile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(1362, 733)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.provinceLbl)
        Me.Controls.Add(Me.cityTownLbl)
        Me.Controls.Add(Me.streetBrgyLbl)
        Me.Controls.Add(Me.courseLbl)
        Me.Controls.Add(Me.emailAddLbl)
        Me.Controls.Add(Me.yearlevelLbl)
        Me.Controls.Add(Me.facebookLbl)
        Me.Controls.Add(Me.cellnoLbl)
        Me.Controls.Add(Me.middleinitialLbl)
        Me.Controls.Add(Me.backBtn)
        Me.Controls.Add(Me.updateBtn)
        Me.Controls.Add(Me.exp_grad_dateLbl)
        Me.Controls.Add(Me.birthdateLbl)
        Me.Controls.Add(Me.lastnameLbl)
        Me.Controls.Add(Me.firstnameLbl)
        Me.Controls.Add(Me.idLbl)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.MaximizeBox = False
        Me.Name = "myProfile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZALLAREX-UI E-Portfolio version 1.1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.profilePicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents idLbl As System.Windows.Forms.Label
    Friend WithEvents firstnameLbl As System.Windows.Forms.Label
    Friend WithEvents lastnameLbl As System.Windows.Forms.Label
    Friend WithEvents birthdateLbl As System.Windows.Forms.Label
    Friend WithEvents exp_grad_dateLbl As System.Windows.Forms.Label
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents updateBtn As System.Windows.Forms.Button
    Friend WithEvents backBtn As System.Windows.Forms.Button
    Friend WithEvents LineShape12 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents middleinitialLbl As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cellnoLbl As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents facebookLbl As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents yearlevelLbl As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents LineShape17 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape14 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents emailAddLbl As System.Windows.Forms.Label
    Friend WithEvents profilePicture As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents courseLbl As System.Windows.Forms.Label
    Friend WithEvents streetBrgyLbl As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cityTownLbl As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents provinceLbl As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape13 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LineShape15 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LineShape10 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape18 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape16 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape11 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents secondaryLbl As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tertiaryLbl As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents primaryLbl As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents objectiveLbl As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
End Class
