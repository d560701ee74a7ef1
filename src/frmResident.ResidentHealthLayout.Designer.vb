Partial Class frmResident
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        'GroupBox30
        '
        Me.GroupBox30.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox30.Location = New System.Drawing.Point(18, 961)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(811, 170)
        Me.GroupBox30.TabIndex = 304
        Me.GroupBox30.TabStop = False
        '
        'txtMigrantCountry
        '
        Me.txtMigrantCountry.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtMigrantCountry.FormattingEnabled = True
        Me.txtMigrantCountry.Location = New System.Drawing.Point(535, 119)
        Me.txtMigrantCountry.Name = "txtMigrantCountry"
        Me.txtMigrantCountry.Size = New System.Drawing.Size(240, 33)
        Me.txtMigrantCountry.TabIndex = 299
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Location = New System.Drawing.Point(451, 125)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(77, 21)
        Me.Label90.TabIndex = 298
        Me.Label90.Text = "Country : "
        '
        'txtMigrantProvince
        '
        Me.txtMigrantProvince.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtMigrantProvince.FormattingEnabled = True
        Me.txtMigrantProvince.Location = New System.Drawing.Point(535, 85)
        Me.txtMigrantProvince.Name = "txtMigrantProvince"
        Me.txtMigrantProvince.Size = New System.Drawing.Size(240, 33)
        Me.txtMigrantProvince.TabIndex = 297
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(451, 91)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(77, 21)
        Me.Label89.TabIndex = 296
        Me.Label89.Text = "Province :"
        '
        'txtMigrantMunicipality
        '
        Me.txtMigrantMunicipality.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtMigrantMunicipality.FormattingEnabled = True
        Me.txtMigrantMunicipality.Location = New System.Drawing.Point(535, 51)
        Me.txtMigrantMunicipality.Name = "txtMigrantMunicipality"
        Me.txtMigrantMunicipality.Size = New System.Drawing.Size(240, 33)
        Me.txtMigrantMunicipality.TabIndex = 295
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(425, 60)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(106, 21)
        Me.Label88.TabIndex = 294
        Me.Label88.Text = "Municipality : "
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Location = New System.Drawing.Point(416, 21)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(166, 21)
        Me.Label86.TabIndex = 293
        Me.Label86.Text = "If yes Please fill Up : "
        '
        'txtMIgrant
        '
        Me.txtMIgrant.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMIgrant.FormattingEnabled = True
        Me.txtMIgrant.Items.AddRange(New Object() {"", "NO", "YES"})
        Me.txtMIgrant.Location = New System.Drawing.Point(149, 21)
        Me.txtMIgrant.Name = "txtMIgrant"
        Me.txtMIgrant.Size = New System.Drawing.Size(240, 33)
        Me.txtMIgrant.TabIndex = 292
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(55, 26)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(95, 21)
        Me.Label87.TabIndex = 291
        Me.Label87.Text = "In-Migrant : "
        '
        'GroupBox29
        '
        Me.GroupBox29.BackColor = System.Drawing.Color.DarkCyan
        Me.GroupBox29.Controls.Add(Me.Label1)
        Me.GroupBox29.Controls.Add(Me.txtreidencyStatus)
        Me.GroupBox29.Controls.Add(Me.Label121)
        Me.GroupBox29.Location = New System.Drawing.Point(832, 385)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(222, 64)
        Me.GroupBox29.TabIndex = 303
        Me.GroupBox29.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 21)
        Me.Label1.TabIndex = 300
        Me.Label1.Text = "Residentcy Status"
        '
        'txtreidencyStatus
        '
        Me.txtreidencyStatus.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtreidencyStatus.FormattingEnabled = True
        Me.txtreidencyStatus.Items.AddRange(New Object() {"", "PERMANENT RESIDENT", "TRANSIENT", "BOARDER"})
        Me.txtreidencyStatus.Location = New System.Drawing.Point(24, 24)
        Me.txtreidencyStatus.Name = "txtreidencyStatus"
        Me.txtreidencyStatus.Size = New System.Drawing.Size(192, 33)
        Me.txtreidencyStatus.TabIndex = 301
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Red
        Me.Label121.Location = New System.Drawing.Point(6, 24)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(23, 30)
        Me.Label121.TabIndex = 309
        Me.Label121.Text = "*"
        '
        'GroupBox28
        '
        Me.GroupBox28.BackColor = System.Drawing.Color.DarkCyan
        Me.GroupBox28.Controls.Add(Me.Label84)
        Me.GroupBox28.Controls.Add(Me.txtResidentStatus)
        Me.GroupBox28.Controls.Add(Me.Label122)
        Me.GroupBox28.Location = New System.Drawing.Point(832, 317)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(222, 64)
        Me.GroupBox28.TabIndex = 302
        Me.GroupBox28.TabStop = False
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Location = New System.Drawing.Point(6, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(69, 21)
        Me.Label84.TabIndex = 300
        Me.Label84.Text = "Status : "
        '
        'txtResidentStatus
        '
        Me.txtResidentStatus.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResidentStatus.FormattingEnabled = True
        Me.txtResidentStatus.Items.AddRange(New Object() {"", "Active", "Inactive", "Deceased"})
        Me.txtResidentStatus.Location = New System.Drawing.Point(24, 24)
        Me.txtResidentStatus.Name = "txtResidentStatus"
        Me.txtResidentStatus.Size = New System.Drawing.Size(192, 33)
        Me.txtResidentStatus.TabIndex = 301
        Me.txtResidentStatus.Text = "Active"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.Red
        Me.Label122.Location = New System.Drawing.Point(6, 24)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(23, 30)
        Me.Label122.TabIndex = 310
        Me.Label122.Text = "*"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(15, 2668)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(38, 21)
        Me.Label79.TabIndex = 297
        Me.Label79.Text = "____"
        '
        'GroupBox26
        '
        Me.GroupBox26.BackColor = System.Drawing.Color.White
        Me.GroupBox26.Controls.Add(Me.LinkLabel6)
        Me.GroupBox26.Controls.Add(Me.LinkLabel5)
        Me.GroupBox26.Controls.Add(Me.txtNewBorn)
        Me.GroupBox26.Controls.Add(Me.Label82)
        Me.GroupBox26.Controls.Add(Me.txtPregnant)
        Me.GroupBox26.Controls.Add(Me.Label83)
        Me.GroupBox26.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox26.Location = New System.Drawing.Point(424, 804)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(405, 156)
        Me.GroupBox26.TabIndex = 296
        Me.GroupBox26.TabStop = False
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Location = New System.Drawing.Point(176, 61)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(193, 17)
        Me.LinkLabel6.TabIndex = 300
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "Add Pregnant History and Details"
        Me.LinkLabel6.Visible = False
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(149, 129)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(220, 17)
        Me.LinkLabel5.TabIndex = 299
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Add New Born Monitoring and Details"
        Me.LinkLabel5.Visible = False
        '
        'txtNewBorn
        '
        Me.txtNewBorn.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNewBorn.FormattingEnabled = True
        Me.txtNewBorn.Items.AddRange(New Object() {"", "NO", "YES"})
        Me.txtNewBorn.Location = New System.Drawing.Point(129, 93)
        Me.txtNewBorn.Name = "txtNewBorn"
        Me.txtNewBorn.Size = New System.Drawing.Size(240, 33)
        Me.txtNewBorn.TabIndex = 294
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(30, 99)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(90, 21)
        Me.Label82.TabIndex = 293
        Me.Label82.Text = "New Born : "
        '
        'txtPregnant
        '
        Me.txtPregnant.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPregnant.FormattingEnabled = True
        Me.txtPregnant.Items.AddRange(New Object() {"", "NO", "YES"})
        Me.txtPregnant.Location = New System.Drawing.Point(130, 25)
        Me.txtPregnant.Name = "txtPregnant"
        Me.txtPregnant.Size = New System.Drawing.Size(239, 33)
        Me.txtPregnant.TabIndex = 292
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(39, 30)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(81, 21)
        Me.Label83.TabIndex = 291
        Me.Label83.Text = "Pregnant :"
        '
        'GroupBox25
        '
        Me.GroupBox25.BackColor = System.Drawing.Color.White
        Me.GroupBox25.Controls.Add(Me.txtschoolName)
        Me.GroupBox25.Controls.Add(Me.Label95)
        Me.GroupBox25.Controls.Add(Me.Label96)
        Me.GroupBox25.Controls.Add(Me.txtEducationalStatus)
        Me.GroupBox25.Controls.Add(Me.txtEduAttain)
        Me.GroupBox25.Controls.Add(Me.Label12)
        Me.GroupBox25.Controls.Add(Me.Label85)
        Me.GroupBox25.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox25.Location = New System.Drawing.Point(18, 644)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(811, 159)
        Me.GroupBox25.TabIndex = 295
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Educational Background"
        '
        'txtschoolName
        '
        Me.txtschoolName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtschoolName.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtschoolName.Location = New System.Drawing.Point(406, 56)
        Me.txtschoolName.Multiline = True
        Me.txtschoolName.Name = "txtschoolName"
        Me.txtschoolName.Size = New System.Drawing.Size(369, 89)
        Me.txtschoolName.TabIndex = 302
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Location = New System.Drawing.Point(424, 34)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(132, 21)
        Me.Label95.TabIndex = 301
        Me.Label95.Text = "Name of School : "
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.Location = New System.Drawing.Point(376, 13)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(201, 21)
        Me.Label96.TabIndex = 300
        Me.Label96.Text = "If Student Please fill Up : "
        '
        'txtEducationalStatus
        '
        Me.txtEducationalStatus.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtEducationalStatus.FormattingEnabled = True
        Me.txtEducationalStatus.Items.AddRange(New Object() {"", "NOT ATTENDING", "STUDENT", "GRADUATE"})
        Me.txtEducationalStatus.Location = New System.Drawing.Point(24, 56)
        Me.txtEducationalStatus.Name = "txtEducationalStatus"
        Me.txtEducationalStatus.Size = New System.Drawing.Size(337, 33)
        Me.txtEducationalStatus.TabIndex = 288
        '
        'txtEduAttain
        '
        Me.txtEduAttain.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtEduAttain.FormattingEnabled = True
        Me.txtEduAttain.Items.AddRange(New Object() {"", "Pre-School", "", "Elemtary Student", "Elementary Graduate", "Elementary Underrad", "", "Highschool Student", "High School Graduate", "High School Undergrad", "", "Senior High", "", "College Student", "Undergraduate (Bachelor’s Degree)", "Graduate (Bachelor’s Degree)", "", "Vocational Graduate", "Adv. Learning System", "", "Postgraduate (Master’s Degree)", "Doctoral (PhD)", "", "None"})
        Me.txtEduAttain.Location = New System.Drawing.Point(24, 113)
        Me.txtEduAttain.Name = "txtEduAttain"
        Me.txtEduAttain.Size = New System.Drawing.Size(337, 33)
        Me.txtEduAttain.TabIndex = 278
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(23, 89)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(139, 21)
        Me.Label12.TabIndex = 274
        Me.Label12.Text = "Educ. Attainment : "
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(25, 32)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(103, 21)
        Me.Label85.TabIndex = 287
        Me.Label85.Text = "Educ. Status : "
        '
        'GroupBox24
        '
        Me.GroupBox24.BackColor = System.Drawing.Color.White
        Me.GroupBox24.Controls.Add(Me.txtFamilyPlanningStatus)
        Me.GroupBox24.Controls.Add(Me.Label76)
        Me.GroupBox24.Controls.Add(Me.txtFamilyPlanningMethod)
        Me.GroupBox24.Controls.Add(Me.Label77)
        Me.GroupBox24.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox24.Location = New System.Drawing.Point(18, 804)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(400, 156)
        Me.GroupBox24.TabIndex = 293
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Family Planning"
        '
        'txtFamilyPlanningStatus
        '
        Me.txtFamilyPlanningStatus.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFamilyPlanningStatus.FormattingEnabled = True
        Me.txtFamilyPlanningStatus.Items.AddRange(New Object() {"", "NO", "YES"})
        Me.txtFamilyPlanningStatus.Location = New System.Drawing.Point(16, 50)
        Me.txtFamilyPlanningStatus.Name = "txtFamilyPlanningStatus"
        Me.txtFamilyPlanningStatus.Size = New System.Drawing.Size(372, 33)
        Me.txtFamilyPlanningStatus.TabIndex = 290
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(14, 26)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(190, 21)
        Me.Label76.TabIndex = 289
        Me.Label76.Text = "Family Planning ( Status) :"
        '
        'txtFamilyPlanningMethod
        '
        Me.txtFamilyPlanningMethod.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtFamilyPlanningMethod.FormattingEnabled = True
        Me.txtFamilyPlanningMethod.Items.AddRange(New Object() {"", "Injectable", "Pills", "Bilateral Tubal" & Global.Microsoft.VisualBasic.ChrW(160) & "Ligation" & Global.Microsoft.VisualBasic.ChrW(160) & "(BTL)", "DepoProvera (DMPA)", "Intrauterine Device (IUD)", "Lactation amenorrhea method (LAM)", "UNMET", "", "OFW", "Pregnant", "Single", "Solo Parent", "None"})
        Me.txtFamilyPlanningMethod.Location = New System.Drawing.Point(16, 113)
        Me.txtFamilyPlanningMethod.Name = "txtFamilyPlanningMethod"
        Me.txtFamilyPlanningMethod.Size = New System.Drawing.Size(372, 33)
        Me.txtFamilyPlanningMethod.TabIndex = 288
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(17, 89)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(197, 21)
        Me.Label77.TabIndex = 287
        Me.Label77.Text = "Family Planning (Method) :"
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.White
        Me.GroupBox20.Controls.Add(Me.Panel37)
        Me.GroupBox20.Controls.Add(Me.Panel36)
        Me.GroupBox20.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox20.Location = New System.Drawing.Point(22, 2254)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Padding = New System.Windows.Forms.Padding(10)
        Me.GroupBox20.Size = New System.Drawing.Size(807, 396)
        Me.GroupBox20.TabIndex = 292
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Additional Information"
        '
        'Panel37
        '
        Me.Panel37.AutoScroll = True
        Me.Panel37.Controls.Add(Me.LinkLabel2)
        Me.Panel37.Controls.Add(Me.lblRemarks)
        Me.Panel37.Location = New System.Drawing.Point(10, 28)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel37.Size = New System.Drawing.Size(784, 357)
        Me.Panel37.TabIndex = 59
        Me.Panel37.Visible = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(716, 11)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(26, 17)
        Me.LinkLabel2.TabIndex = 0
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "<<"
        '
        'lblRemarks
        '
        Me.lblRemarks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRemarks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRemarks.Location = New System.Drawing.Point(10, 10)
        Me.lblRemarks.Name = "lblRemarks"
        Me.lblRemarks.Size = New System.Drawing.Size(764, 337)
        Me.lblRemarks.TabIndex = 1
        Me.lblRemarks.Text = "00000"
        '
        'Panel36
        '
        Me.Panel36.Controls.Add(Me.DataGridView2)
        Me.Panel36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel36.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel36.Location = New System.Drawing.Point(10, 28)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(787, 358)
        Me.Panel36.TabIndex = 58
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ViewColumn1})
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowHeadersWidth = 30
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(787, 358)
        Me.DataGridView2.TabIndex = 57
        '
        'ViewColumn1
        '
        Me.ViewColumn1.HeaderText = "View"
        Me.ViewColumn1.Name = "ViewColumn1"
        Me.ViewColumn1.ReadOnly = True
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.White
        Me.GroupBox14.Controls.Add(Me.Label65)
        Me.GroupBox14.Controls.Add(Me.txtContactPersonNumber)
        Me.GroupBox14.Controls.Add(Me.txtContactpersonName)
        Me.GroupBox14.Controls.Add(Me.Label64)
        Me.GroupBox14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox14.Location = New System.Drawing.Point(21, 2091)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(808, 96)
        Me.GroupBox14.TabIndex = 291
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Emergency"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(400, 45)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(137, 21)
        Me.Label65.TabIndex = 272
        Me.Label65.Text = "Contact Number : "
        '
        'txtContactPersonNumber
        '
        Me.txtContactPersonNumber.CustomButton.Image = Nothing
        Me.txtContactPersonNumber.CustomButton.Location = New System.Drawing.Point(207, 2)
        Me.txtContactPersonNumber.CustomButton.Name = ""
        Me.txtContactPersonNumber.CustomButton.Size = New System.Drawing.Size(25, 25)
        Me.txtContactPersonNumber.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txtContactPersonNumber.CustomButton.TabIndex = 1
        Me.txtContactPersonNumber.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtContactPersonNumber.CustomButton.UseSelectable = True
        Me.txtContactPersonNumber.CustomButton.Visible = False
        Me.txtContactPersonNumber.DisplayIcon = True
        Me.txtContactPersonNumber.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtContactPersonNumber.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtContactPersonNumber.Lines = New String(-1) {}
        Me.txtContactPersonNumber.Location = New System.Drawing.Point(538, 45)
        Me.txtContactPersonNumber.MaxLength = 11
        Me.txtContactPersonNumber.Name = "txtContactPersonNumber"
        Me.txtContactPersonNumber.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtContactPersonNumber.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtContactPersonNumber.SelectedText = ""
        Me.txtContactPersonNumber.SelectionLength = 0
        Me.txtContactPersonNumber.SelectionStart = 0
        Me.txtContactPersonNumber.ShortcutsEnabled = True
        Me.txtContactPersonNumber.Size = New System.Drawing.Size(235, 30)
        Me.txtContactPersonNumber.TabIndex = 271
        Me.txtContactPersonNumber.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtContactPersonNumber.UseCustomForeColor = True
        Me.txtContactPersonNumber.UseSelectable = True
        Me.txtContactPersonNumber.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.txtContactPersonNumber.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'txtContactpersonName
        '
        Me.txtContactpersonName.CustomButton.Image = Nothing
        Me.txtContactpersonName.CustomButton.Location = New System.Drawing.Point(332, 2)
        Me.txtContactpersonName.CustomButton.Name = ""
        Me.txtContactpersonName.CustomButton.Size = New System.Drawing.Size(25, 25)
        Me.txtContactpersonName.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txtContactpersonName.CustomButton.TabIndex = 1
        Me.txtContactpersonName.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtContactpersonName.CustomButton.UseSelectable = True
        Me.txtContactpersonName.CustomButton.Visible = False
        Me.txtContactpersonName.DisplayIcon = True
        Me.txtContactpersonName.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtContactpersonName.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtContactpersonName.Lines = New String(-1) {}
        Me.txtContactpersonName.Location = New System.Drawing.Point(27, 45)
        Me.txtContactpersonName.MaxLength = 45
        Me.txtContactpersonName.Name = "txtContactpersonName"
        Me.txtContactpersonName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtContactpersonName.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtContactpersonName.SelectedText = ""
        Me.txtContactpersonName.SelectionLength = 0
        Me.txtContactpersonName.SelectionStart = 0
        Me.txtContactpersonName.ShortcutsEnabled = True
        Me.txtContactpersonName.Size = New System.Drawing.Size(360, 30)
        Me.txtContactpersonName.TabIndex = 269
        Me.txtContactpersonName.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtContactpersonName.UseCustomForeColor = True
        Me.txtContactpersonName.UseSelectable = True
        Me.txtContactpersonName.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.txtContactpersonName.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(20, 21)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(246, 21)
        Me.Label64.TabIndex = 270
        Me.Label64.Text = "In case of Emergency Please Call : "
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.White
        Me.GroupBox12.Controls.Add(Me.txtMName)
        Me.GroupBox12.Controls.Add(Me.txtGivenName)
        Me.GroupBox12.Controls.Add(Me.txtLName)
        Me.GroupBox12.Controls.Add(Me.Label2)
        Me.GroupBox12.Controls.Add(Me.Label3)
        Me.GroupBox12.Controls.Add(Me.Label4)
        Me.GroupBox12.Controls.Add(Me.Label117)
        Me.GroupBox12.Controls.Add(Me.Label78)
        Me.GroupBox12.Controls.Add(Me.Label8)
        Me.GroupBox12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox12.Location = New System.Drawing.Point(15, 66)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(811, 139)
        Me.GroupBox12.TabIndex = 290
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Resident Information"
        '
        'txtMName
        '
        Me.txtMName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMName.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMName.Location = New System.Drawing.Point(149, 93)
        Me.txtMName.Name = "txtMName"
        Me.txtMName.Size = New System.Drawing.Size(626, 33)
        Me.txtMName.TabIndex = 305
        '
        'txtGivenName
        '
        Me.txtGivenName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGivenName.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGivenName.Location = New System.Drawing.Point(149, 59)
        Me.txtGivenName.Name = "txtGivenName"
        Me.txtGivenName.Size = New System.Drawing.Size(626, 33)
        Me.txtGivenName.TabIndex = 304
        '
        'txtLName
        '
        Me.txtLName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLName.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLName.Location = New System.Drawing.Point(149, 25)
        Me.txtLName.Name = "txtLName"
        Me.txtLName.Size = New System.Drawing.Size(626, 33)
        Me.txtLName.TabIndex = 303
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(48, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 21)
        Me.Label2.TabIndex = 268
        Me.Label2.Text = "Last Name :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(35, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 21)
        Me.Label3.TabIndex = 269
        Me.Label3.Text = "Given Name :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(29, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(111, 21)
        Me.Label4.TabIndex = 270
        Me.Label4.Text = "Middle Name :"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Red
        Me.Label117.Location = New System.Drawing.Point(776, 92)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(23, 30)
        Me.Label117.TabIndex = 298
        Me.Label117.Text = "*"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Red
        Me.Label78.Location = New System.Drawing.Point(777, 59)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(23, 30)
        Me.Label78.TabIndex = 297
        Me.Label78.Text = "*"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(777, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(23, 30)
        Me.Label8.TabIndex = 296
        Me.Label8.Text = "*"
        '
        'btnSaveResident
        '
        Me.btnSaveResident.BackColor = System.Drawing.Color.DarkCyan
        Me.btnSaveResident.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSaveResident.FlatAppearance.BorderSize = 0
        Me.btnSaveResident.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveResident.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveResident.ForeColor = System.Drawing.Color.White
        Me.btnSaveResident.Location = New System.Drawing.Point(672, 2193)
        Me.btnSaveResident.Name = "btnSaveResident"
        Me.btnSaveResident.Size = New System.Drawing.Size(157, 48)
        Me.btnSaveResident.TabIndex = 289
        Me.btnSaveResident.Text = "ADD RESIDENT"
        Me.btnSaveResident.UseVisualStyleBackColor = False
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel11.Location = New System.Drawing.Point(15, 2674)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1024, 37)
        Me.Panel11.TabIndex = 288
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel10.Controls.Add(Me.Label56)
        Me.Panel10.Controls.Add(Me.lblResidentNumber)
        Me.Panel10.Controls.Add(Me.Label27)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(15, 15)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1024, 37)
        Me.Panel10.TabIndex = 285
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label56.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(653, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(218, 30)
        Me.Label56.TabIndex = 4
        Me.Label56.Text = "RESIDENT NUMBER : "
        '
        'lblResidentNumber
        '
        Me.lblResidentNumber.AutoSize = True
        Me.lblResidentNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblResidentNumber.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblResidentNumber.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResidentNumber.ForeColor = System.Drawing.Color.White
        Me.lblResidentNumber.Location = New System.Drawing.Point(871, 0)
        Me.lblResidentNumber.Name = "lblResidentNumber"
        Me.lblResidentNumber.Size = New System.Drawing.Size(153, 30)
        Me.lblResidentNumber.TabIndex = 3
        Me.lblResidentNumber.Text = "100000000000"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(11, 2)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(223, 30)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "ADD RESIDENT FORM"
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.White
        Me.GroupBox10.Controls.Add(Me.LinkLabel4)
        Me.GroupBox10.Controls.Add(Me.txtHypertension)
        Me.GroupBox10.Controls.Add(Me.Label39)
        Me.GroupBox10.Controls.Add(Me.Label38)
        Me.GroupBox10.Controls.Add(Me.txtdialysis)
        Me.GroupBox10.Controls.Add(Me.Label37)
        Me.GroupBox10.Controls.Add(Me.txtTB)
        Me.GroupBox10.Controls.Add(Me.Label36)
        Me.GroupBox10.Controls.Add(Me.txtDiabetic)
        Me.GroupBox10.Controls.Add(Me.Label35)
        Me.GroupBox10.Controls.Add(Me.txttypeofcancer)
        Me.GroupBox10.Controls.Add(Me.txtcancer)
        Me.GroupBox10.Controls.Add(Me.Label31)
        Me.GroupBox10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox10.Location = New System.Drawing.Point(21, 1824)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(808, 195)
        Me.GroupBox10.TabIndex = 284
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Health Information"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(603, 164)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(170, 17)
        Me.LinkLabel4.TabIndex = 298
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Add Other Medical Condition"
        Me.LinkLabel4.Visible = False
        '
        'txtHypertension
        '
        Me.txtHypertension.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtHypertension.FormattingEnabled = True
        Me.txtHypertension.Items.AddRange(New Object() {"", "YES", "NO"})
        Me.txtHypertension.Location = New System.Drawing.Point(538, 125)
        Me.txtHypertension.Name = "txtHypertension"
        Me.txtHypertension.Size = New System.Drawing.Size(235, 33)
        Me.txtHypertension.TabIndex = 297
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(426, 136)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(112, 21)
        Me.Label39.TabIndex = 296
        Me.Label39.Text = "Hypertention : "
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(408, 29)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(125, 21)
        Me.Label38.TabIndex = 295
        Me.Label38.Text = "Type of Cancer : "
        '
        'txtdialysis
        '
        Me.txtdialysis.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdialysis.FormattingEnabled = True
        Me.txtdialysis.Items.AddRange(New Object() {"", "YES", "NO"})
        Me.txtdialysis.Location = New System.Drawing.Point(538, 89)
        Me.txtdialysis.Name = "txtdialysis"
        Me.txtdialysis.Size = New System.Drawing.Size(235, 33)
        Me.txtdialysis.TabIndex = 294
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(413, 98)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(126, 21)
        Me.Label37.TabIndex = 293
        Me.Label37.Text = "Dialysis Patient : "
        '
        'txtTB
        '
        Me.txtTB.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTB.FormattingEnabled = True
        Me.txtTB.Items.AddRange(New Object() {"", "YES", "NO"})
        Me.txtTB.Location = New System.Drawing.Point(151, 125)
        Me.txtTB.Name = "txtTB"
        Me.txtTB.Size = New System.Drawing.Size(241, 33)
        Me.txtTB.TabIndex = 292
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(45, 135)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(106, 21)
        Me.Label36.TabIndex = 291
        Me.Label36.Text = "Tuberculosis : "
        '
        'txtDiabetic
        '
        Me.txtDiabetic.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiabetic.FormattingEnabled = True
        Me.txtDiabetic.Items.AddRange(New Object() {"", "YES", "NO"})
        Me.txtDiabetic.Location = New System.Drawing.Point(151, 90)
        Me.txtDiabetic.Name = "txtDiabetic"
        Me.txtDiabetic.Size = New System.Drawing.Size(241, 33)
        Me.txtDiabetic.TabIndex = 290
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(73, 102)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(78, 21)
        Me.Label35.TabIndex = 289
        Me.Label35.Text = "Diabetic : "
        '
        'txttypeofcancer
        '
        Me.txttypeofcancer.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttypeofcancer.FormattingEnabled = True
        Me.txttypeofcancer.Location = New System.Drawing.Point(538, 24)
        Me.txttypeofcancer.Name = "txttypeofcancer"
        Me.txttypeofcancer.Size = New System.Drawing.Size(235, 33)
        Me.txttypeofcancer.TabIndex = 288
        '
        'txtcancer
        '
        Me.txtcancer.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcancer.FormattingEnabled = True
        Me.txtcancer.Items.AddRange(New Object() {"", "YES", "NO"})
        Me.txtcancer.Location = New System.Drawing.Point(151, 24)
        Me.txtcancer.Name = "txtcancer"
        Me.txtcancer.Size = New System.Drawing.Size(241, 33)
        Me.txtcancer.TabIndex = 286
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(23, 30)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(123, 21)
        Me.Label31.TabIndex = 285
        Me.Label31.Text = "Cancer Patient : "
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.White
        Me.GroupBox8.Controls.Add(Me.txt4PNumber)
        Me.GroupBox8.Controls.Add(Me.Label91)
        Me.GroupBox8.Controls.Add(Me.txtVaccine)
        Me.GroupBox8.Controls.Add(Me.Label30)
        Me.GroupBox8.Controls.Add(Me.txtVaccinated)
        Me.GroupBox8.Controls.Add(Me.Label25)
        Me.GroupBox8.Controls.Add(Me.txt4ps)
        Me.GroupBox8.Controls.Add(Me.Label32)
        Me.GroupBox8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox8.Location = New System.Drawing.Point(21, 1722)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(808, 96)
        Me.GroupBox8.TabIndex = 282
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Information"
        '
        'txt4PNumber
        '
        Me.txt4PNumber.CustomButton.Image = Nothing
        Me.txt4PNumber.CustomButton.Location = New System.Drawing.Point(207, 2)
        Me.txt4PNumber.CustomButton.Name = ""
        Me.txt4PNumber.CustomButton.Size = New System.Drawing.Size(25, 25)
        Me.txt4PNumber.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txt4PNumber.CustomButton.TabIndex = 1
        Me.txt4PNumber.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txt4PNumber.CustomButton.UseSelectable = True
        Me.txt4PNumber.CustomButton.Visible = False
        Me.txt4PNumber.DisplayIcon = True
        Me.txt4PNumber.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txt4PNumber.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txt4PNumber.Lines = New String(-1) {}
        Me.txt4PNumber.Location = New System.Drawing.Point(538, 50)
        Me.txt4PNumber.MaxLength = 45
        Me.txt4PNumber.Name = "txt4PNumber"
        Me.txt4PNumber.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txt4PNumber.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txt4PNumber.SelectedText = ""
        Me.txt4PNumber.SelectionLength = 0
        Me.txt4PNumber.SelectionStart = 0
        Me.txt4PNumber.ShortcutsEnabled = True
        Me.txt4PNumber.Size = New System.Drawing.Size(235, 30)
        Me.txt4PNumber.TabIndex = 307
        Me.txt4PNumber.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txt4PNumber.UseCustomForeColor = True
        Me.txt4PNumber.UseSelectable = True
        Me.txt4PNumber.WaterMarkColor = System.Drawing.Color.DarkCyan
    End Sub

End Class
