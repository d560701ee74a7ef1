<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFamilyMember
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFamilyMember))
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblName = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtGender = New System.Windows.Forms.ComboBox()
        Me.txtBdate = New System.Windows.Forms.DateTimePicker()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TXTCONTACT = New MetroFramework.Controls.MetroTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtAge = New MetroFramework.Controls.MetroTextBox()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.txtResidentStatus = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.txtreidencyStatus = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtFamilyRole = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtHouseholdHead = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txthouseholdRole = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.lblSelectedHouseHoldNumber = New System.Windows.Forms.Label()
        Me.lblSelectedresidentNumber = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Panel14.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel14.Controls.Add(Me.PictureBox5)
        Me.Panel14.Controls.Add(Me.lblAddress)
        Me.Panel14.Controls.Add(Me.Label57)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel14.Location = New System.Drawing.Point(0, 0)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(623, 53)
        Me.Panel14.TabIndex = 287
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(66, 50)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 255
        Me.PictureBox5.TabStop = False
        '
        'lblAddress
        '
        Me.lblAddress.AutoSize = True
        Me.lblAddress.BackColor = System.Drawing.Color.Transparent
        Me.lblAddress.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress.ForeColor = System.Drawing.Color.White
        Me.lblAddress.Location = New System.Drawing.Point(75, 30)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(227, 17)
        Me.lblAddress.TabIndex = 254
        Me.lblAddress.Text = "BARANGAY MANAGEMENT SYSTEM"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(73, 5)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(220, 30)
        Me.Label57.TabIndex = 2
        Me.Label57.Text = "TAG FAMILY MEMBER"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 499)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(623, 35)
        Me.Panel1.TabIndex = 288
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 53)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(623, 5)
        Me.Panel2.TabIndex = 289
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 494)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(623, 5)
        Me.Panel3.TabIndex = 290
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblName)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 59)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(374, 96)
        Me.GroupBox1.TabIndex = 291
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Name"
        '
        'lblName
        '
        Me.lblName.BackColor = System.Drawing.Color.Transparent
        Me.lblName.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.ForeColor = System.Drawing.Color.Black
        Me.lblName.Location = New System.Drawing.Point(11, 21)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(346, 61)
        Me.lblName.TabIndex = 3
        Me.lblName.Text = "NAME"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(6, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 21)
        Me.Label1.TabIndex = 300
        Me.Label1.Text = "Residentcy Status"
        '
        'txtGender
        '
        Me.txtGender.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtGender.FormattingEnabled = True
        Me.txtGender.Items.AddRange(New Object() {"", "MALE", "FEMALE", "LGBTQ"})
        Me.txtGender.Location = New System.Drawing.Point(130, 54)
        Me.txtGender.Name = "txtGender"
        Me.txtGender.Size = New System.Drawing.Size(238, 33)
        Me.txtGender.TabIndex = 309
        '
        'txtBdate
        '
        Me.txtBdate.CustomFormat = ""
        Me.txtBdate.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtBdate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtBdate.Location = New System.Drawing.Point(130, 89)
        Me.txtBdate.Name = "txtBdate"
        Me.txtBdate.Size = New System.Drawing.Size(237, 33)
        Me.txtBdate.TabIndex = 310
        Me.txtBdate.Value = New Date(2009, 5, 1, 0, 0, 0, 0)
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(61, 59)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(68, 21)
        Me.Label11.TabIndex = 305
        Me.Label11.Text = "Gender :"
        '
        'TXTCONTACT
        '
        '
        '
        '
        Me.TXTCONTACT.CustomButton.Image = Nothing
        Me.TXTCONTACT.CustomButton.Location = New System.Drawing.Point(210, 2)
        Me.TXTCONTACT.CustomButton.Name = ""
        Me.TXTCONTACT.CustomButton.Size = New System.Drawing.Size(25, 25)
        Me.TXTCONTACT.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.TXTCONTACT.CustomButton.TabIndex = 1
        Me.TXTCONTACT.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.TXTCONTACT.CustomButton.UseSelectable = True
        Me.TXTCONTACT.CustomButton.Visible = False
        Me.TXTCONTACT.DisplayIcon = True
        Me.TXTCONTACT.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.TXTCONTACT.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.TXTCONTACT.Lines = New String(-1) {}
        Me.TXTCONTACT.Location = New System.Drawing.Point(130, 123)
        Me.TXTCONTACT.MaxLength = 11
        Me.TXTCONTACT.Name = "TXTCONTACT"
        Me.TXTCONTACT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXTCONTACT.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TXTCONTACT.SelectedText = ""
        Me.TXTCONTACT.SelectionLength = 0
        Me.TXTCONTACT.SelectionStart = 0
        Me.TXTCONTACT.ShortcutsEnabled = True
        Me.TXTCONTACT.Size = New System.Drawing.Size(238, 30)
        Me.TXTCONTACT.TabIndex = 307
        Me.TXTCONTACT.Theme = MetroFramework.MetroThemeStyle.Light
        Me.TXTCONTACT.UseCustomForeColor = True
        Me.TXTCONTACT.UseSelectable = True
        Me.TXTCONTACT.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.TXTCONTACT.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(-2, 127)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(137, 21)
        Me.Label6.TabIndex = 308
        Me.Label6.Text = "Contact Number : "
        '
        'txtAge
        '
        '
        '
        '
        Me.txtAge.CustomButton.Image = Nothing
        Me.txtAge.CustomButton.Location = New System.Drawing.Point(210, 2)
        Me.txtAge.CustomButton.Name = ""
        Me.txtAge.CustomButton.Size = New System.Drawing.Size(25, 25)
        Me.txtAge.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txtAge.CustomButton.TabIndex = 1
        Me.txtAge.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtAge.CustomButton.UseSelectable = True
        Me.txtAge.CustomButton.Visible = False
        Me.txtAge.DisplayIcon = True
        Me.txtAge.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtAge.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtAge.Lines = New String() {"0"}
        Me.txtAge.Location = New System.Drawing.Point(130, 23)
        Me.txtAge.MaxLength = 4
        Me.txtAge.Name = "txtAge"
        Me.txtAge.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtAge.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtAge.SelectedText = ""
        Me.txtAge.SelectionLength = 0
        Me.txtAge.SelectionStart = 0
        Me.txtAge.ShortcutsEnabled = True
        Me.txtAge.Size = New System.Drawing.Size(238, 30)
        Me.txtAge.TabIndex = 304
        Me.txtAge.Text = "0"
        Me.txtAge.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtAge.UseCustomForeColor = True
        Me.txtAge.UseSelectable = True
        Me.txtAge.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.txtAge.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'GroupBox28
        '
        Me.GroupBox28.BackColor = System.Drawing.Color.White
        Me.GroupBox28.Controls.Add(Me.Label84)
        Me.GroupBox28.Controls.Add(Me.txtResidentStatus)
        Me.GroupBox28.Location = New System.Drawing.Point(388, 277)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(222, 75)
        Me.GroupBox28.TabIndex = 311
        Me.GroupBox28.TabStop = False
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Black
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
        Me.txtResidentStatus.Location = New System.Drawing.Point(10, 29)
        Me.txtResidentStatus.Name = "txtResidentStatus"
        Me.txtResidentStatus.Size = New System.Drawing.Size(206, 33)
        Me.txtResidentStatus.TabIndex = 301
        Me.txtResidentStatus.Text = "Active"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(25, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(105, 21)
        Me.Label7.TabIndex = 306
        Me.Label7.Text = "Date of Birth :"
        '
        'GroupBox29
        '
        Me.GroupBox29.BackColor = System.Drawing.Color.White
        Me.GroupBox29.Controls.Add(Me.Label1)
        Me.GroupBox29.Controls.Add(Me.txtreidencyStatus)
        Me.GroupBox29.Location = New System.Drawing.Point(388, 358)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(222, 79)
        Me.GroupBox29.TabIndex = 312
        Me.GroupBox29.TabStop = False
        '
        'txtreidencyStatus
        '
        Me.txtreidencyStatus.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtreidencyStatus.FormattingEnabled = True
        Me.txtreidencyStatus.Items.AddRange(New Object() {"", "Permanent", "Transient", "Boarder"})
        Me.txtreidencyStatus.Location = New System.Drawing.Point(10, 30)
        Me.txtreidencyStatus.Name = "txtreidencyStatus"
        Me.txtreidencyStatus.Size = New System.Drawing.Size(206, 33)
        Me.txtreidencyStatus.TabIndex = 301
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(84, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 21)
        Me.Label2.TabIndex = 313
        Me.Label2.Text = "Age : "
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtAge)
        Me.GroupBox2.Controls.Add(Me.txtGender)
        Me.GroupBox2.Controls.Add(Me.txtBdate)
        Me.GroupBox2.Controls.Add(Me.TXTCONTACT)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 161)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(374, 168)
        Me.GroupBox2.TabIndex = 314
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Basic Information"
        '
        'txtFamilyRole
        '
        Me.txtFamilyRole.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFamilyRole.FormattingEnabled = True
        Me.txtFamilyRole.Items.AddRange(New Object() {"", "FATHER", "SPOUSE", "WIFE", "MOTHER", "SON", "BROTHER", "DAUGHTER", "SISTER", "AUNTIE", "UNCLE", "GRAND FATHER", "GRAND MONTHER"})
        Me.txtFamilyRole.Location = New System.Drawing.Point(129, 92)
        Me.txtFamilyRole.Name = "txtFamilyRole"
        Me.txtFamilyRole.Size = New System.Drawing.Size(239, 33)
        Me.txtFamilyRole.TabIndex = 315
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(32, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 21)
        Me.Label3.TabIndex = 316
        Me.Label3.Text = "Family Role : "
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtHouseholdHead)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.txthouseholdRole)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.txtFamilyRole)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 335)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(374, 150)
        Me.GroupBox3.TabIndex = 317
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Family Information"
        '
        'txtHouseholdHead
        '
        Me.txtHouseholdHead.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHouseholdHead.FormattingEnabled = True
        Me.txtHouseholdHead.Items.AddRange(New Object() {"", "YES", "NO"})
        Me.txtHouseholdHead.Location = New System.Drawing.Point(130, 24)
        Me.txtHouseholdHead.Name = "txtHouseholdHead"
        Me.txtHouseholdHead.Size = New System.Drawing.Size(238, 33)
        Me.txtHouseholdHead.TabIndex = 319
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(-1, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(138, 21)
        Me.Label5.TabIndex = 320
        Me.Label5.Text = "HouseHold Head : "
        '
        'txthouseholdRole
        '
        Me.txthouseholdRole.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txthouseholdRole.FormattingEnabled = True
        Me.txthouseholdRole.Items.AddRange(New Object() {"", "HOUSEHOLD MEMBER", "HOUSEHOLD HEAD"})
        Me.txthouseholdRole.Location = New System.Drawing.Point(130, 58)
        Me.txthouseholdRole.Name = "txthouseholdRole"
        Me.txthouseholdRole.Size = New System.Drawing.Size(238, 33)
        Me.txthouseholdRole.TabIndex = 317
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(5, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(131, 21)
        Me.Label4.TabIndex = 318
        Me.Label4.Text = "HouseHold Role : "
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.DarkCyan
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(388, 441)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(222, 44)
        Me.Button3.TabIndex = 321
        Me.Button3.Text = "SAVE FAMILY MEMBER"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'lblSelectedHouseHoldNumber
        '
        Me.lblSelectedHouseHoldNumber.AutoSize = True
        Me.lblSelectedHouseHoldNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblSelectedHouseHoldNumber.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectedHouseHoldNumber.ForeColor = System.Drawing.Color.Black
        Me.lblSelectedHouseHoldNumber.Location = New System.Drawing.Point(415, 90)
        Me.lblSelectedHouseHoldNumber.Name = "lblSelectedHouseHoldNumber"
        Me.lblSelectedHouseHoldNumber.Size = New System.Drawing.Size(15, 17)
        Me.lblSelectedHouseHoldNumber.TabIndex = 318
        Me.lblSelectedHouseHoldNumber.Text = "0"
        '
        'lblSelectedresidentNumber
        '
        Me.lblSelectedresidentNumber.AutoSize = True
        Me.lblSelectedresidentNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblSelectedresidentNumber.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectedresidentNumber.ForeColor = System.Drawing.Color.Black
        Me.lblSelectedresidentNumber.Location = New System.Drawing.Point(415, 124)
        Me.lblSelectedresidentNumber.Name = "lblSelectedresidentNumber"
        Me.lblSelectedresidentNumber.Size = New System.Drawing.Size(15, 17)
        Me.lblSelectedresidentNumber.TabIndex = 319
        Me.lblSelectedresidentNumber.Text = "0"
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(398, 80)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(206, 181)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 320
        Me.PictureBox3.TabStop = False
        '
        'frmFamilyMember
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(623, 534)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.lblSelectedresidentNumber)
        Me.Controls.Add(Me.lblSelectedHouseHoldNumber)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox28)
        Me.Controls.Add(Me.GroupBox29)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel14)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFamilyMember"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmFamilyMember"
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtGender As System.Windows.Forms.ComboBox
    Friend WithEvents txtBdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TXTCONTACT As MetroFramework.Controls.MetroTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtAge As MetroFramework.Controls.MetroTextBox
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents txtResidentStatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents txtreidencyStatus As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtFamilyRole As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtHouseholdHead As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txthouseholdRole As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents lblSelectedHouseHoldNumber As System.Windows.Forms.Label
    Friend WithEvents lblSelectedresidentNumber As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
End Class
