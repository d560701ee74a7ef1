Partial Class frmBody
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBody))
        Dim ChartArea4 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogInToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserManagementToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.pictureboxLogo = New System.Windows.Forms.PictureBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.lblbranagayname = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.PanelManagementPanel = New System.Windows.Forms.Panel()
        Me.Panel49 = New System.Windows.Forms.Panel()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.btnSMS = New System.Windows.Forms.Button()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.btnAnnouncement = New System.Windows.Forms.Button()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.txtProgram = New System.Windows.Forms.Button()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.btnBlotter = New System.Windows.Forms.Button()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.btnCalendar = New System.Windows.Forms.Button()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.btnResident = New System.Windows.Forms.Button()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.btnEstablishment = New System.Windows.Forms.Button()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.btnHouseHold = New System.Windows.Forms.Button()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PanelMasterdataPanel = New System.Windows.Forms.Panel()
        Me.PanelMasterData = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.btnGO = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.PanelBarangaySetting = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.dgvofficialList = New System.Windows.Forms.DataGridView()
        Me.ViewColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.dgvPurokList = New System.Windows.Forms.DataGridView()
        Me.Column7 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtLandLiine = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtSmart = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TXTmUNICIPALITY = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtProvince = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtGlobe = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtBarangayCaptain = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtbarangayName = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txtSector = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtstatus = New System.Windows.Forms.ComboBox()
        Me.txtEndterm = New MetroFramework.Controls.MetroTextBox()
        Me.txtStartTerm = New MetroFramework.Controls.MetroTextBox()
        Me.txtOfficialContact = New MetroFramework.Controls.MetroTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.dgvofficialList2 = New System.Windows.Forms.DataGridView()
        Me.Column3 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtPosition = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtOfficialMname = New MetroFramework.Controls.MetroTextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtOfficialLname = New MetroFramework.Controls.MetroTextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtOfficialGname = New MetroFramework.Controls.MetroTextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.lblEntry = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtPurokLeader = New System.Windows.Forms.TextBox()
        Me.lblEntryPurok = New System.Windows.Forms.Label()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.dgvPurokList2 = New System.Windows.Forms.DataGridView()
        Me.Column6 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtPurokName = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblUnemployed = New System.Windows.Forms.Label()
        Me.Panel48 = New System.Windows.Forms.Panel()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.lblEmployed = New System.Windows.Forms.Label()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lblnonVoter = New System.Windows.Forms.Label()
        Me.Panel47 = New System.Windows.Forms.Panel()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.lblVoter = New System.Windows.Forms.Label()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.lblDeceased = New System.Windows.Forms.Label()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.lblInactive = New System.Windows.Forms.Label()
        Me.Panel43 = New System.Windows.Forms.Panel()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.lblActive = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblContact = New System.Windows.Forms.Label()
        Me.lblbranagayAddress = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.lblAnnouncement = New System.Windows.Forms.Label()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.lblpurokCount = New System.Windows.Forms.Label()
        Me.lblPWD = New System.Windows.Forms.Label()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.lblIndigent = New System.Windows.Forms.Label()
        Me.lblSoloParent = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.PictureBoxDashBoard = New System.Windows.Forms.PictureBox()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.lblHouseholdCount = New System.Windows.Forms.Label()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.dgvOfficials = New System.Windows.Forms.DataGridView()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.dgvBlotter = New System.Windows.Forms.DataGridView()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.dgvPurok = New System.Windows.Forms.DataGridView()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblTeenager = New System.Windows.Forms.Label()
        Me.lblSenior = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.lblPopulation = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.pnlAccount = New System.Windows.Forms.Panel()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblID = New System.Windows.Forms.Label()
        Me.lblRole = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Panel1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.pictureboxLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.PanelManagementPanel.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.PanelMasterdataPanel.SuspendLayout()
        Me.PanelMasterData.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.PanelBarangaySetting.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.Panel36.SuspendLayout()
        CType(Me.dgvofficialList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel15.SuspendLayout()
        CType(Me.dgvPurokList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.Panel16.SuspendLayout()
        CType(Me.dgvofficialList2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.Panel19.SuspendLayout()
        CType(Me.dgvPurokList2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel32.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel48.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel46.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel47.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel45.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel44.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel43.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel37.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel42.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.Panel40.SuspendLayout()
        CType(Me.PictureBoxDashBoard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel39.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel38.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.dgvOfficials, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.dgvBlotter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.dgvPurok, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel35.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel31.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.pnlAccount.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 677)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1294, 5)
        Me.Panel4.TabIndex = 7
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 682)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1294, 43)
        Me.Panel3.TabIndex = 6
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 90)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1294, 5)
        Me.Panel2.TabIndex = 5
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.MenuStrip1)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.lblAddress)
        Me.Panel1.Controls.Add(Me.pictureboxLogo)
        Me.Panel1.Controls.Add(Me.ListBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1294, 90)
        Me.Panel1.TabIndex = 4
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1294, 24)
        Me.MenuStrip1.TabIndex = 253
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LogInToolStripMenuItem, Me.UserManagementToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'LogInToolStripMenuItem
        '
        Me.LogInToolStripMenuItem.Name = "LogInToolStripMenuItem"
        Me.LogInToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.LogInToolStripMenuItem.Text = "Log In"
        '
        'UserManagementToolStripMenuItem
        '
        Me.UserManagementToolStripMenuItem.Name = "UserManagementToolStripMenuItem"
        Me.UserManagementToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.UserManagementToolStripMenuItem.Text = "User Management"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(75, 27)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(511, 40)
        Me.Label13.TabIndex = 267
        Me.Label13.Text = "BARANGAY MANAGEMENT SYSTEM"
        '
        'lblAddress
        '
        Me.lblAddress.AutoSize = True
        Me.lblAddress.BackColor = System.Drawing.Color.Transparent
        Me.lblAddress.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress.ForeColor = System.Drawing.Color.Black
        Me.lblAddress.Location = New System.Drawing.Point(79, 64)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(227, 17)
        Me.lblAddress.TabIndex = 252
        Me.lblAddress.Text = "BARANGAY MANAGEMENT SYSTEM"
        '
        'pictureboxLogo
        '
        Me.pictureboxLogo.BackColor = System.Drawing.Color.Transparent
        Me.pictureboxLogo.Location = New System.Drawing.Point(15, 32)
        Me.pictureboxLogo.Name = "pictureboxLogo"
        Me.pictureboxLogo.Size = New System.Drawing.Size(55, 55)
        Me.pictureboxLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pictureboxLogo.TabIndex = 251
        Me.pictureboxLogo.TabStop = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(795, 100)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(102, 30)
        Me.ListBox1.TabIndex = 6
        '
        'lblbranagayname
        '
        Me.lblbranagayname.AutoSize = True
        Me.lblbranagayname.BackColor = System.Drawing.Color.Transparent
        Me.lblbranagayname.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbranagayname.ForeColor = System.Drawing.Color.Black
        Me.lblbranagayname.Location = New System.Drawing.Point(324, 12)
        Me.lblbranagayname.Name = "lblbranagayname"
        Me.lblbranagayname.Size = New System.Drawing.Size(511, 40)
        Me.lblbranagayname.TabIndex = 250
        Me.lblbranagayname.Text = "BARANGAY MANAGEMENT SYSTEM"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Panel8)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 95)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel5.Size = New System.Drawing.Size(204, 582)
        Me.Panel5.TabIndex = 8
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel8.Controls.Add(Me.TreeView1)
        Me.Panel8.Controls.Add(Me.PanelManagementPanel)
        Me.Panel8.Controls.Add(Me.Panel9)
        Me.Panel8.Controls.Add(Me.PanelMasterdataPanel)
        Me.Panel8.Controls.Add(Me.Panel11)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(5, 5)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(194, 572)
        Me.Panel8.TabIndex = 0
        '
        'PanelManagementPanel
        '
        Me.PanelManagementPanel.AutoScroll = True
        Me.PanelManagementPanel.Controls.Add(Me.Panel49)
        Me.PanelManagementPanel.Controls.Add(Me.Panel29)
        Me.PanelManagementPanel.Controls.Add(Me.Panel28)
        Me.PanelManagementPanel.Controls.Add(Me.Panel22)
        Me.PanelManagementPanel.Controls.Add(Me.Panel27)
        Me.PanelManagementPanel.Controls.Add(Me.Panel26)
        Me.PanelManagementPanel.Controls.Add(Me.Panel25)
        Me.PanelManagementPanel.Controls.Add(Me.Panel24)
        Me.PanelManagementPanel.Controls.Add(Me.Panel23)
        Me.PanelManagementPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelManagementPanel.Location = New System.Drawing.Point(0, 100)
        Me.PanelManagementPanel.Name = "PanelManagementPanel"
        Me.PanelManagementPanel.Size = New System.Drawing.Size(194, 462)
        Me.PanelManagementPanel.TabIndex = 5
        '
        'Panel49
        '
        Me.Panel49.Controls.Add(Me.Button8)
        Me.Panel49.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel49.Location = New System.Drawing.Point(0, 320)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Panel49.Size = New System.Drawing.Size(194, 40)
        Me.Panel49.TabIndex = 15
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.DarkCyan
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(5, 0)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(184, 40)
        Me.Button8.TabIndex = 4
        Me.Button8.Text = "            Certificates"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Panel29
        '
        Me.Panel29.Controls.Add(Me.btnSMS)
        Me.Panel29.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel29.Location = New System.Drawing.Point(0, 280)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Panel29.Size = New System.Drawing.Size(194, 40)
        Me.Panel29.TabIndex = 14
        '
        'btnSMS
        '
        Me.btnSMS.BackColor = System.Drawing.Color.DarkCyan
        Me.btnSMS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSMS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSMS.FlatAppearance.BorderSize = 0
        Me.btnSMS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSMS.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnSMS.ForeColor = System.Drawing.Color.White
        Me.btnSMS.Image = CType(resources.GetObject("btnSMS.Image"), System.Drawing.Image)
        Me.btnSMS.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSMS.Location = New System.Drawing.Point(5, 0)
        Me.btnSMS.Name = "btnSMS"
        Me.btnSMS.Size = New System.Drawing.Size(184, 40)
        Me.btnSMS.TabIndex = 4
        Me.btnSMS.Text = "            SMS"
        Me.btnSMS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSMS.UseVisualStyleBackColor = False
        '
        'Panel28
        '
        Me.Panel28.Controls.Add(Me.btnAnnouncement)
        Me.Panel28.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel28.Location = New System.Drawing.Point(0, 240)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Panel28.Size = New System.Drawing.Size(194, 40)
        Me.Panel28.TabIndex = 13
        '
        'btnAnnouncement
        '
        Me.btnAnnouncement.BackColor = System.Drawing.Color.DarkCyan
        Me.btnAnnouncement.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAnnouncement.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAnnouncement.FlatAppearance.BorderSize = 0
        Me.btnAnnouncement.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAnnouncement.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnAnnouncement.ForeColor = System.Drawing.Color.White
        Me.btnAnnouncement.Image = CType(resources.GetObject("btnAnnouncement.Image"), System.Drawing.Image)
        Me.btnAnnouncement.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAnnouncement.Location = New System.Drawing.Point(5, 0)
        Me.btnAnnouncement.Name = "btnAnnouncement"
        Me.btnAnnouncement.Size = New System.Drawing.Size(184, 40)
        Me.btnAnnouncement.TabIndex = 4
        Me.btnAnnouncement.Text = "            Announcement"
        Me.btnAnnouncement.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAnnouncement.UseVisualStyleBackColor = False
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.txtProgram)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel22.Location = New System.Drawing.Point(0, 200)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Panel22.Size = New System.Drawing.Size(194, 40)
        Me.Panel22.TabIndex = 12
        '
        'txtProgram
        '
        Me.txtProgram.BackColor = System.Drawing.Color.DarkCyan
        Me.txtProgram.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtProgram.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProgram.FlatAppearance.BorderSize = 0
        Me.txtProgram.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtProgram.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.txtProgram.ForeColor = System.Drawing.Color.White
        Me.txtProgram.Image = CType(resources.GetObject("txtProgram.Image"), System.Drawing.Image)
        Me.txtProgram.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProgram.Location = New System.Drawing.Point(5, 0)
        Me.txtProgram.Name = "txtProgram"
        Me.txtProgram.Size = New System.Drawing.Size(184, 40)
        Me.txtProgram.TabIndex = 4
        Me.txtProgram.Text = "            Barangay Program"
        Me.txtProgram.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.txtProgram.UseVisualStyleBackColor = False
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.btnBlotter)
        Me.Panel27.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel27.Location = New System.Drawing.Point(0, 160)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Panel27.Size = New System.Drawing.Size(194, 40)
        Me.Panel27.TabIndex = 11
        '
        'btnBlotter
        '
        Me.btnBlotter.BackColor = System.Drawing.Color.DarkCyan
        Me.btnBlotter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBlotter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBlotter.FlatAppearance.BorderSize = 0
        Me.btnBlotter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBlotter.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnBlotter.ForeColor = System.Drawing.Color.White
        Me.btnBlotter.Image = CType(resources.GetObject("btnBlotter.Image"), System.Drawing.Image)
        Me.btnBlotter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBlotter.Location = New System.Drawing.Point(5, 0)
        Me.btnBlotter.Name = "btnBlotter"
        Me.btnBlotter.Size = New System.Drawing.Size(184, 40)
        Me.btnBlotter.TabIndex = 4
        Me.btnBlotter.Text = "             Blotter"
        Me.btnBlotter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBlotter.UseVisualStyleBackColor = False
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.btnCalendar)
        Me.Panel26.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel26.Location = New System.Drawing.Point(0, 120)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Panel26.Size = New System.Drawing.Size(194, 40)
        Me.Panel26.TabIndex = 10
        '
        'btnCalendar
        '
        Me.btnCalendar.BackColor = System.Drawing.Color.DarkCyan
        Me.btnCalendar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCalendar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCalendar.FlatAppearance.BorderSize = 0
        Me.btnCalendar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalendar.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnCalendar.ForeColor = System.Drawing.Color.White
        Me.btnCalendar.Image = CType(resources.GetObject("btnCalendar.Image"), System.Drawing.Image)
        Me.btnCalendar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCalendar.Location = New System.Drawing.Point(5, 0)
        Me.btnCalendar.Name = "btnCalendar"
        Me.btnCalendar.Size = New System.Drawing.Size(184, 40)
        Me.btnCalendar.TabIndex = 4
        Me.btnCalendar.Text = "            Calendar of Events"
        Me.btnCalendar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCalendar.UseVisualStyleBackColor = False
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.btnResident)
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel25.Location = New System.Drawing.Point(0, 80)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Panel25.Size = New System.Drawing.Size(194, 40)
        Me.Panel25.TabIndex = 9
        '
        'btnResident
        '
        Me.btnResident.BackColor = System.Drawing.Color.DarkCyan
        Me.btnResident.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnResident.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnResident.FlatAppearance.BorderSize = 0
        Me.btnResident.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnResident.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnResident.ForeColor = System.Drawing.Color.White
        Me.btnResident.Image = CType(resources.GetObject("btnResident.Image"), System.Drawing.Image)
        Me.btnResident.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnResident.Location = New System.Drawing.Point(5, 0)
        Me.btnResident.Name = "btnResident"
        Me.btnResident.Size = New System.Drawing.Size(184, 40)
        Me.btnResident.TabIndex = 4
        Me.btnResident.Text = "            Resident"
        Me.btnResident.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnResident.UseVisualStyleBackColor = False
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.btnEstablishment)
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel24.Location = New System.Drawing.Point(0, 40)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Panel24.Size = New System.Drawing.Size(194, 40)
        Me.Panel24.TabIndex = 8
        '
        'btnEstablishment
        '
        Me.btnEstablishment.BackColor = System.Drawing.Color.DarkCyan
        Me.btnEstablishment.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEstablishment.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnEstablishment.FlatAppearance.BorderSize = 0
        Me.btnEstablishment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEstablishment.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnEstablishment.ForeColor = System.Drawing.Color.White
        Me.btnEstablishment.Image = CType(resources.GetObject("btnEstablishment.Image"), System.Drawing.Image)
        Me.btnEstablishment.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEstablishment.Location = New System.Drawing.Point(5, 0)
        Me.btnEstablishment.Name = "btnEstablishment"
        Me.btnEstablishment.Size = New System.Drawing.Size(184, 40)
        Me.btnEstablishment.TabIndex = 4
        Me.btnEstablishment.Text = "            Establishment"
        Me.btnEstablishment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEstablishment.UseVisualStyleBackColor = False
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.btnHouseHold)
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel23.Location = New System.Drawing.Point(0, 0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Panel23.Size = New System.Drawing.Size(194, 40)
        Me.Panel23.TabIndex = 7
        '
        'btnHouseHold
        '
        Me.btnHouseHold.BackColor = System.Drawing.Color.DarkCyan
        Me.btnHouseHold.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHouseHold.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnHouseHold.FlatAppearance.BorderSize = 0
        Me.btnHouseHold.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHouseHold.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnHouseHold.ForeColor = System.Drawing.Color.White
        Me.btnHouseHold.Image = CType(resources.GetObject("btnHouseHold.Image"), System.Drawing.Image)
        Me.btnHouseHold.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHouseHold.Location = New System.Drawing.Point(5, 0)
        Me.btnHouseHold.Name = "btnHouseHold"
        Me.btnHouseHold.Size = New System.Drawing.Size(184, 40)
        Me.btnHouseHold.TabIndex = 4
        Me.btnHouseHold.Text = "            Household"
        Me.btnHouseHold.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHouseHold.UseVisualStyleBackColor = False
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Label11)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(0, 70)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(194, 30)
        Me.Panel9.TabIndex = 4
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(194, 30)
        Me.Label11.TabIndex = 254
        Me.Label11.Text = "+ Brangay Tools Panel"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PanelMasterdataPanel
        '
        Me.PanelMasterdataPanel.AutoScroll = True
        Me.PanelMasterdataPanel.Controls.Add(Me.PanelMasterData)
        Me.PanelMasterdataPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelMasterdataPanel.Location = New System.Drawing.Point(0, 30)
        Me.PanelMasterdataPanel.Name = "PanelMasterdataPanel"
        Me.PanelMasterdataPanel.Size = New System.Drawing.Size(194, 40)
        Me.PanelMasterdataPanel.TabIndex = 3
        '
        'PanelMasterData
        '
        Me.PanelMasterData.Controls.Add(Me.Button1)
        Me.PanelMasterData.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelMasterData.Location = New System.Drawing.Point(0, 0)
        Me.PanelMasterData.Name = "PanelMasterData"
        Me.PanelMasterData.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.PanelMasterData.Size = New System.Drawing.Size(194, 40)
        Me.PanelMasterData.TabIndex = 7
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DarkCyan
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(5, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(184, 40)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "            Management"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Panel12)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(194, 30)
        Me.Panel11.TabIndex = 2
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.Controls.Add(Me.btnGO)
        Me.Panel12.Controls.Add(Me.Label1)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(194, 30)
        Me.Panel12.TabIndex = 1
        '
        'btnGO
        '
        Me.btnGO.BackColor = System.Drawing.Color.DarkCyan
        Me.btnGO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGO.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.btnGO.FlatAppearance.BorderSize = 2
        Me.btnGO.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnGO.Font = New System.Drawing.Font("Consolas", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGO.ForeColor = System.Drawing.Color.White
        Me.btnGO.Location = New System.Drawing.Point(164, 1)
        Me.btnGO.Name = "btnGO"
        Me.btnGO.Size = New System.Drawing.Size(29, 28)
        Me.btnGO.TabIndex = 254
        Me.btnGO.Text = ">>"
        Me.btnGO.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(194, 30)
        Me.Label1.TabIndex = 253
        Me.Label1.Text = "+ Master Data"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TreeView1
        '
        Me.TreeView1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(188, 87)
        Me.TreeView1.TabIndex = 2
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(204, 95)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(5, 582)
        Me.Panel6.TabIndex = 9
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.DarkGray
        Me.Panel7.Controls.Add(Me.PanelBarangaySetting)
        Me.Panel7.Controls.Add(Me.pnlAccount)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Panel7.Location = New System.Drawing.Point(209, 95)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Padding = New System.Windows.Forms.Padding(15)
        Me.Panel7.Size = New System.Drawing.Size(1085, 582)
        Me.Panel7.TabIndex = 10
        '
        'PanelBarangaySetting
        '
        Me.PanelBarangaySetting.Controls.Add(Me.Panel13)
        Me.PanelBarangaySetting.Controls.Add(Me.Panel10)
        Me.PanelBarangaySetting.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelBarangaySetting.Location = New System.Drawing.Point(15, 15)
        Me.PanelBarangaySetting.Name = "PanelBarangaySetting"
        Me.PanelBarangaySetting.Padding = New System.Windows.Forms.Padding(10)
        Me.PanelBarangaySetting.Size = New System.Drawing.Size(1055, 552)
        Me.PanelBarangaySetting.TabIndex = 9
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.TabControl1)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(10, 52)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1035, 490)
        Me.Panel13.TabIndex = 1
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1035, 490)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.Panel14)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(10)
        Me.TabPage1.Size = New System.Drawing.Size(1027, 460)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Barangay Setup"
        '
        'Panel14
        '
        Me.Panel14.AutoScroll = True
        Me.Panel14.Controls.Add(Me.Label10)
        Me.Panel14.Controls.Add(Me.Panel21)
        Me.Panel14.Controls.Add(Me.GroupBox3)
        Me.Panel14.Controls.Add(Me.GroupBox1)
        Me.Panel14.Controls.Add(Me.GroupBox2)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(10, 10)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1007, 440)
        Me.Panel14.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(7, 1089)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 21)
        Me.Label10.TabIndex = 317
        Me.Label10.Text = "____"
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel21.Location = New System.Drawing.Point(0, 1110)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(990, 35)
        Me.Panel21.TabIndex = 316
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox20)
        Me.GroupBox3.Location = New System.Drawing.Point(14, 256)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(872, 394)
        Me.GroupBox3.TabIndex = 300
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Barangay Personnel Llist"
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox20.Controls.Add(Me.Panel36)
        Me.GroupBox20.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox20.Location = New System.Drawing.Point(6, 24)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Padding = New System.Windows.Forms.Padding(10)
        Me.GroupBox20.Size = New System.Drawing.Size(860, 388)
        Me.GroupBox20.TabIndex = 312
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "List"
        '
        'Panel36
        '
        Me.Panel36.Controls.Add(Me.dgvofficialList)
        Me.Panel36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel36.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel36.Location = New System.Drawing.Point(10, 28)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(840, 350)
        Me.Panel36.TabIndex = 58
        '
        'dgvofficialList
        '
        Me.dgvofficialList.AllowUserToAddRows = False
        Me.dgvofficialList.AllowUserToDeleteRows = False
        Me.dgvofficialList.AllowUserToResizeRows = False
        Me.dgvofficialList.BackgroundColor = System.Drawing.Color.White
        Me.dgvofficialList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvofficialList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ViewColumn1})
        Me.dgvofficialList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvofficialList.Location = New System.Drawing.Point(0, 0)
        Me.dgvofficialList.MultiSelect = False
        Me.dgvofficialList.Name = "dgvofficialList"
        Me.dgvofficialList.ReadOnly = True
        Me.dgvofficialList.RowHeadersVisible = False
        Me.dgvofficialList.RowHeadersWidth = 30
        Me.dgvofficialList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvofficialList.Size = New System.Drawing.Size(840, 350)
        Me.dgvofficialList.TabIndex = 57
        '
        'ViewColumn1
        '
        Me.ViewColumn1.HeaderText = "View"
        Me.ViewColumn1.Name = "ViewColumn1"
        Me.ViewColumn1.ReadOnly = True
        Me.ViewColumn1.Width = 50
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 664)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(872, 420)
        Me.GroupBox1.TabIndex = 299
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Purok / Street"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox4.Controls.Add(Me.Panel15)
        Me.GroupBox4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 24)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(10)
        Me.GroupBox4.Size = New System.Drawing.Size(860, 388)
        Me.GroupBox4.TabIndex = 313
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "List"
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.dgvPurokList)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel15.Location = New System.Drawing.Point(10, 28)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(840, 350)
        Me.Panel15.TabIndex = 58
        '
        'dgvPurokList
        '
        Me.dgvPurokList.AllowUserToAddRows = False
        Me.dgvPurokList.AllowUserToDeleteRows = False
        Me.dgvPurokList.AllowUserToResizeRows = False
        Me.dgvPurokList.BackgroundColor = System.Drawing.Color.White
        Me.dgvPurokList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPurokList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column7})
        Me.dgvPurokList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvPurokList.Location = New System.Drawing.Point(0, 0)
        Me.dgvPurokList.MultiSelect = False
        Me.dgvPurokList.Name = "dgvPurokList"
        Me.dgvPurokList.ReadOnly = True
        Me.dgvPurokList.RowHeadersVisible = False
        Me.dgvPurokList.RowHeadersWidth = 30
        Me.dgvPurokList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPurokList.Size = New System.Drawing.Size(840, 350)
        Me.dgvPurokList.TabIndex = 57
        '
        'Column7
        '
        Me.Column7.HeaderText = "View"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 75
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.txtLandLiine)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.txtSmart)
        Me.GroupBox2.Controls.Add(Me.PictureBox2)
        Me.GroupBox2.Controls.Add(Me.Button7)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.TXTmUNICIPALITY)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.txtProvince)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.txtGlobe)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.txtBarangayCaptain)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.txtbarangayName)
        Me.GroupBox2.Location = New System.Drawing.Point(14, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(872, 244)
        Me.GroupBox2.TabIndex = 298
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Barangay Information"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(454, 139)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(83, 21)
        Me.Label35.TabIndex = 329
        Me.Label35.Text = "LandLine : "
        '
        'txtLandLiine
        '
        Me.txtLandLiine.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLandLiine.Location = New System.Drawing.Point(457, 163)
        Me.txtLandLiine.Name = "txtLandLiine"
        Me.txtLandLiine.Size = New System.Drawing.Size(213, 33)
        Me.txtLandLiine.TabIndex = 330
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(453, 79)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(63, 21)
        Me.Label31.TabIndex = 327
        Me.Label31.Text = "Smart : "
        '
        'txtSmart
        '
        Me.txtSmart.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSmart.Location = New System.Drawing.Point(456, 103)
        Me.txtSmart.Name = "txtSmart"
        Me.txtSmart.Size = New System.Drawing.Size(213, 33)
        Me.txtSmart.TabIndex = 328
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(702, 24)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(142, 133)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 325
        Me.PictureBox2.TabStop = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.DarkCyan
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button7.FlatAppearance.BorderSize = 2
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(706, 123)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(118, 31)
        Me.Button7.TabIndex = 326
        Me.Button7.Text = "BROWSE"
        Me.Button7.UseVisualStyleBackColor = False
        Me.Button7.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(13, 207)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(102, 21)
        Me.Label17.TabIndex = 306
        Me.Label17.Text = "Municipality :"
        '
        'TXTmUNICIPALITY
        '
        Me.TXTmUNICIPALITY.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTmUNICIPALITY.Location = New System.Drawing.Point(121, 201)
        Me.TXTmUNICIPALITY.Name = "TXTmUNICIPALITY"
        Me.TXTmUNICIPALITY.Size = New System.Drawing.Size(213, 33)
        Me.TXTmUNICIPALITY.TabIndex = 307
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(370, 210)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(81, 21)
        Me.Label12.TabIndex = 304
        Me.Label12.Text = "Province : "
        '
        'txtProvince
        '
        Me.txtProvince.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProvince.Location = New System.Drawing.Point(457, 201)
        Me.txtProvince.Name = "txtProvince"
        Me.txtProvince.Size = New System.Drawing.Size(212, 33)
        Me.txtProvince.TabIndex = 305
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(453, 17)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(58, 21)
        Me.Label14.TabIndex = 302
        Me.Label14.Text = "Globe :"
        '
        'txtGlobe
        '
        Me.txtGlobe.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGlobe.Location = New System.Drawing.Point(456, 41)
        Me.txtGlobe.Name = "txtGlobe"
        Me.txtGlobe.Size = New System.Drawing.Size(213, 33)
        Me.txtGlobe.TabIndex = 303
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.DarkCyan
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(691, 160)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(165, 44)
        Me.Button3.TabIndex = 301
        Me.Button3.Text = "UPDATE BARANGAY SETUP"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(13, 103)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(212, 21)
        Me.Label15.TabIndex = 299
        Me.Label15.Text = "Name of Punong Barangay : "
        '
        'txtBarangayCaptain
        '
        Me.txtBarangayCaptain.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBarangayCaptain.Location = New System.Drawing.Point(14, 127)
        Me.txtBarangayCaptain.Multiline = True
        Me.txtBarangayCaptain.Name = "txtBarangayCaptain"
        Me.txtBarangayCaptain.Size = New System.Drawing.Size(420, 68)
        Me.txtBarangayCaptain.TabIndex = 300
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(19, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(125, 21)
        Me.Label16.TabIndex = 295
        Me.Label16.Text = "Barangay Name"
        '
        'txtbarangayName
        '
        Me.txtbarangayName.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtbarangayName.Location = New System.Drawing.Point(13, 42)
        Me.txtbarangayName.Multiline = True
        Me.txtbarangayName.Name = "txtbarangayName"
        Me.txtbarangayName.Size = New System.Drawing.Size(420, 58)
        Me.txtbarangayName.TabIndex = 296
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.Panel17)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1027, 460)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Barangay Official"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Panel17
        '
        Me.Panel17.AutoScroll = True
        Me.Panel17.Controls.Add(Me.GroupBox5)
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel17.Location = New System.Drawing.Point(3, 3)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel17.Size = New System.Drawing.Size(1021, 454)
        Me.Panel17.TabIndex = 302
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtSector)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.Button6)
        Me.GroupBox5.Controls.Add(Me.PictureBox3)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.txtstatus)
        Me.GroupBox5.Controls.Add(Me.txtEndterm)
        Me.GroupBox5.Controls.Add(Me.txtStartTerm)
        Me.GroupBox5.Controls.Add(Me.txtOfficialContact)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.Panel18)
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.txtPosition)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.txtOfficialMname)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.txtOfficialLname)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.txtOfficialGname)
        Me.GroupBox5.Controls.Add(Me.Button2)
        Me.GroupBox5.Controls.Add(Me.lblEntry)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 13)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(902, 722)
        Me.GroupBox5.TabIndex = 301
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Barangay Personnel Llist"
        '
        'txtSector
        '
        Me.txtSector.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtSector.Enabled = False
        Me.txtSector.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtSector.FormattingEnabled = True
        Me.txtSector.Items.AddRange(New Object() {"", "Chairman Committeee on Peace and Order", "Chairman Committeee on Education", "Chairman Committeee on Fisheries and Livelihood", "Chairman Committeee on Religion and Family", "Chairman Committeee on Envirsonmental Protection and Pollution Ceontrol Officer", "Chairman Committeee on health and Social Service and", "Chairman Committeee on Budget and Appropriations", "Chairman Committeee on Women empowerment, Beautification and Sanitation", ""})
        Me.txtSector.Location = New System.Drawing.Point(138, 219)
        Me.txtSector.Name = "txtSector"
        Me.txtSector.Size = New System.Drawing.Size(521, 33)
        Me.txtSector.TabIndex = 327
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(14, 219)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(129, 21)
        Me.Label30.TabIndex = 326
        Me.Label30.Text = "Assigned Sector : "
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.DarkCyan
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button6.FlatAppearance.BorderSize = 2
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(711, 130)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(133, 31)
        Me.Button6.TabIndex = 324
        Me.Button6.Text = "BROWSE"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Location = New System.Drawing.Point(718, 24)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(115, 103)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 323
        Me.PictureBox3.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(398, 158)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 21)
        Me.Label8.TabIndex = 321
        Me.Label8.Text = "Status : "
        '
        'txtstatus
        '
        Me.txtstatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtstatus.Enabled = False
        Me.txtstatus.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtstatus.FormattingEnabled = True
        Me.txtstatus.Items.AddRange(New Object() {"", "Active", "Inactive"})
        Me.txtstatus.Location = New System.Drawing.Point(468, 152)
        Me.txtstatus.Name = "txtstatus"
        Me.txtstatus.Size = New System.Drawing.Size(191, 33)
        Me.txtstatus.TabIndex = 320
        '
        'txtEndterm
        '
        '
        '
        '
        Me.txtEndterm.CustomButton.Image = Nothing
        Me.txtEndterm.CustomButton.Location = New System.Drawing.Point(163, 2)
        Me.txtEndterm.CustomButton.Name = ""
        Me.txtEndterm.CustomButton.Size = New System.Drawing.Size(25, 25)
        Me.txtEndterm.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txtEndterm.CustomButton.TabIndex = 1
        Me.txtEndterm.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtEndterm.CustomButton.UseSelectable = True
        Me.txtEndterm.CustomButton.Visible = False
        Me.txtEndterm.DisplayIcon = True
        Me.txtEndterm.Enabled = False
        Me.txtEndterm.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtEndterm.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtEndterm.Icon = CType(resources.GetObject("txtEndterm.Icon"), System.Drawing.Image)
        Me.txtEndterm.Lines = New String(-1) {}
        Me.txtEndterm.Location = New System.Drawing.Point(468, 188)
        Me.txtEndterm.MaxLength = 99
        Me.txtEndterm.Name = "txtEndterm"
        Me.txtEndterm.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtEndterm.PromptText = "Term End here ..."
        Me.txtEndterm.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtEndterm.SelectedText = ""
        Me.txtEndterm.SelectionLength = 0
        Me.txtEndterm.SelectionStart = 0
        Me.txtEndterm.ShortcutsEnabled = True
        Me.txtEndterm.Size = New System.Drawing.Size(191, 30)
        Me.txtEndterm.TabIndex = 319
        Me.txtEndterm.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtEndterm.UseCustomForeColor = True
        Me.txtEndterm.UseSelectable = True
        Me.txtEndterm.WaterMark = "Term End here ..."
        Me.txtEndterm.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.txtEndterm.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'txtStartTerm
        '
        '
        '
        '
        Me.txtStartTerm.CustomButton.Image = Nothing
        Me.txtStartTerm.CustomButton.Location = New System.Drawing.Point(191, 2)
        Me.txtStartTerm.CustomButton.Name = ""
        Me.txtStartTerm.CustomButton.Size = New System.Drawing.Size(25, 25)
        Me.txtStartTerm.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txtStartTerm.CustomButton.TabIndex = 1
        Me.txtStartTerm.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtStartTerm.CustomButton.UseSelectable = True
        Me.txtStartTerm.CustomButton.Visible = False
        Me.txtStartTerm.DisplayIcon = True
        Me.txtStartTerm.Enabled = False
        Me.txtStartTerm.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtStartTerm.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtStartTerm.Icon = CType(resources.GetObject("txtStartTerm.Icon"), System.Drawing.Image)
        Me.txtStartTerm.Lines = New String(-1) {}
        Me.txtStartTerm.Location = New System.Drawing.Point(138, 185)
        Me.txtStartTerm.MaxLength = 99
        Me.txtStartTerm.Name = "txtStartTerm"
        Me.txtStartTerm.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtStartTerm.PromptText = "Term Started here ..."
        Me.txtStartTerm.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtStartTerm.SelectedText = ""
        Me.txtStartTerm.SelectionLength = 0
        Me.txtStartTerm.SelectionStart = 0
        Me.txtStartTerm.ShortcutsEnabled = True
        Me.txtStartTerm.Size = New System.Drawing.Size(219, 30)
        Me.txtStartTerm.TabIndex = 318
        Me.txtStartTerm.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtStartTerm.UseCustomForeColor = True
        Me.txtStartTerm.UseSelectable = True
        Me.txtStartTerm.WaterMark = "Term Started here ..."
        Me.txtStartTerm.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.txtStartTerm.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'txtOfficialContact
        '
        '
        '
        '
        Me.txtOfficialContact.CustomButton.Image = Nothing
        Me.txtOfficialContact.CustomButton.Location = New System.Drawing.Point(191, 2)
        Me.txtOfficialContact.CustomButton.Name = ""
        Me.txtOfficialContact.CustomButton.Size = New System.Drawing.Size(25, 25)
        Me.txtOfficialContact.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txtOfficialContact.CustomButton.TabIndex = 1
        Me.txtOfficialContact.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtOfficialContact.CustomButton.UseSelectable = True
        Me.txtOfficialContact.CustomButton.Visible = False
        Me.txtOfficialContact.DisplayIcon = True
        Me.txtOfficialContact.Enabled = False
        Me.txtOfficialContact.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtOfficialContact.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtOfficialContact.Icon = CType(resources.GetObject("txtOfficialContact.Icon"), System.Drawing.Image)
        Me.txtOfficialContact.Lines = New String(-1) {}
        Me.txtOfficialContact.Location = New System.Drawing.Point(138, 152)
        Me.txtOfficialContact.MaxLength = 99
        Me.txtOfficialContact.Name = "txtOfficialContact"
        Me.txtOfficialContact.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtOfficialContact.PromptText = "Contact Number here..."
        Me.txtOfficialContact.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOfficialContact.SelectedText = ""
        Me.txtOfficialContact.SelectionLength = 0
        Me.txtOfficialContact.SelectionStart = 0
        Me.txtOfficialContact.ShortcutsEnabled = True
        Me.txtOfficialContact.Size = New System.Drawing.Size(219, 30)
        Me.txtOfficialContact.TabIndex = 317
        Me.txtOfficialContact.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtOfficialContact.UseCustomForeColor = True
        Me.txtOfficialContact.UseSelectable = True
        Me.txtOfficialContact.WaterMark = "Contact Number here..."
        Me.txtOfficialContact.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.txtOfficialContact.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(375, 192)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 21)
        Me.Label3.TabIndex = 316
        Me.Label3.Text = "Term End : "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(46, 186)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 21)
        Me.Label2.TabIndex = 314
        Me.Label2.Text = "Term Start :"
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel18.Location = New System.Drawing.Point(3, 684)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(896, 35)
        Me.Panel18.TabIndex = 313
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox6.Controls.Add(Me.Panel16)
        Me.GroupBox6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 260)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(10)
        Me.GroupBox6.Size = New System.Drawing.Size(872, 418)
        Me.GroupBox6.TabIndex = 312
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "List"
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.dgvofficialList2)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel16.Location = New System.Drawing.Point(10, 28)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(852, 380)
        Me.Panel16.TabIndex = 58
        '
        'dgvofficialList2
        '
        Me.dgvofficialList2.AllowUserToAddRows = False
        Me.dgvofficialList2.AllowUserToDeleteRows = False
        Me.dgvofficialList2.AllowUserToResizeRows = False
        Me.dgvofficialList2.BackgroundColor = System.Drawing.Color.White
        Me.dgvofficialList2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvofficialList2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3, Me.Column1, Me.Column2})
        Me.dgvofficialList2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvofficialList2.Location = New System.Drawing.Point(0, 0)
        Me.dgvofficialList2.MultiSelect = False
        Me.dgvofficialList2.Name = "dgvofficialList2"
        Me.dgvofficialList2.ReadOnly = True
        Me.dgvofficialList2.RowHeadersVisible = False
        Me.dgvofficialList2.RowHeadersWidth = 30
        Me.dgvofficialList2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvofficialList2.Size = New System.Drawing.Size(852, 380)
        Me.dgvofficialList2.TabIndex = 57
        '
        'Column3
        '
        Me.Column3.HeaderText = "View"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 50
        '
        'Column1
        '
        Me.Column1.HeaderText = "Edit"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.Width = 50
        '
        'Column2
        '
        Me.Column2.HeaderText = "Remove"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column2.Width = 75
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(3, 154)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(137, 21)
        Me.Label18.TabIndex = 310
        Me.Label18.Text = "Contact Number : "
        '
        'txtPosition
        '
        Me.txtPosition.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.txtPosition.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtPosition.FormattingEnabled = True
        Me.txtPosition.Items.AddRange(New Object() {"", "Punong Barangay", "Kagawad", "Sangguniang Barangay Members", "Sangguniang Kabataan Chairman", "Barangay Secretary", "Barangay Treasurer"})
        Me.txtPosition.Location = New System.Drawing.Point(138, 24)
        Me.txtPosition.Name = "txtPosition"
        Me.txtPosition.Size = New System.Drawing.Size(521, 33)
        Me.txtPosition.TabIndex = 309
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(60, 28)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(76, 21)
        Me.Label19.TabIndex = 308
        Me.Label19.Text = "Position : "
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(40, 61)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(91, 21)
        Me.Label20.TabIndex = 305
        Me.Label20.Text = "Last Name :"
        '
        'txtOfficialMname
        '
        '
        '
        '
        Me.txtOfficialMname.CustomButton.Image = Nothing
        Me.txtOfficialMname.CustomButton.Location = New System.Drawing.Point(493, 2)
        Me.txtOfficialMname.CustomButton.Name = ""
        Me.txtOfficialMname.CustomButton.Size = New System.Drawing.Size(25, 25)
        Me.txtOfficialMname.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txtOfficialMname.CustomButton.TabIndex = 1
        Me.txtOfficialMname.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtOfficialMname.CustomButton.UseSelectable = True
        Me.txtOfficialMname.CustomButton.Visible = False
        Me.txtOfficialMname.DisplayIcon = True
        Me.txtOfficialMname.Enabled = False
        Me.txtOfficialMname.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtOfficialMname.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtOfficialMname.Icon = CType(resources.GetObject("txtOfficialMname.Icon"), System.Drawing.Image)
        Me.txtOfficialMname.Lines = New String(-1) {}
        Me.txtOfficialMname.Location = New System.Drawing.Point(138, 120)
        Me.txtOfficialMname.MaxLength = 99
        Me.txtOfficialMname.Name = "txtOfficialMname"
        Me.txtOfficialMname.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtOfficialMname.PromptText = "Your Middle Name here..."
        Me.txtOfficialMname.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOfficialMname.SelectedText = ""
        Me.txtOfficialMname.SelectionLength = 0
        Me.txtOfficialMname.SelectionStart = 0
        Me.txtOfficialMname.ShortcutsEnabled = True
        Me.txtOfficialMname.Size = New System.Drawing.Size(521, 30)
        Me.txtOfficialMname.TabIndex = 304
        Me.txtOfficialMname.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtOfficialMname.UseCustomForeColor = True
        Me.txtOfficialMname.UseSelectable = True
        Me.txtOfficialMname.WaterMark = "Your Middle Name here..."
        Me.txtOfficialMname.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.txtOfficialMname.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(28, 91)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 21)
        Me.Label21.TabIndex = 306
        Me.Label21.Text = "Given Name :"
        '
        'txtOfficialLname
        '
        '
        '
        '
        Me.txtOfficialLname.CustomButton.Image = Nothing
        Me.txtOfficialLname.CustomButton.Location = New System.Drawing.Point(493, 2)
        Me.txtOfficialLname.CustomButton.Name = ""
        Me.txtOfficialLname.CustomButton.Size = New System.Drawing.Size(25, 25)
        Me.txtOfficialLname.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txtOfficialLname.CustomButton.TabIndex = 1
        Me.txtOfficialLname.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtOfficialLname.CustomButton.UseSelectable = True
        Me.txtOfficialLname.CustomButton.Visible = False
        Me.txtOfficialLname.DisplayIcon = True
        Me.txtOfficialLname.Enabled = False
        Me.txtOfficialLname.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtOfficialLname.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtOfficialLname.Icon = CType(resources.GetObject("txtOfficialLname.Icon"), System.Drawing.Image)
        Me.txtOfficialLname.Lines = New String(-1) {}
        Me.txtOfficialLname.Location = New System.Drawing.Point(138, 58)
        Me.txtOfficialLname.MaxLength = 99
        Me.txtOfficialLname.Name = "txtOfficialLname"
        Me.txtOfficialLname.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtOfficialLname.PromptText = "Your Last Name here..."
        Me.txtOfficialLname.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOfficialLname.SelectedText = ""
        Me.txtOfficialLname.SelectionLength = 0
        Me.txtOfficialLname.SelectionStart = 0
        Me.txtOfficialLname.ShortcutsEnabled = True
        Me.txtOfficialLname.Size = New System.Drawing.Size(521, 30)
        Me.txtOfficialLname.TabIndex = 302
        Me.txtOfficialLname.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtOfficialLname.UseCustomForeColor = True
        Me.txtOfficialLname.UseSelectable = True
        Me.txtOfficialLname.WaterMark = "Your Last Name here..."
        Me.txtOfficialLname.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.txtOfficialLname.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(23, 121)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(111, 21)
        Me.Label22.TabIndex = 307
        Me.Label22.Text = "Middle Name :"
        '
        'txtOfficialGname
        '
        '
        '
        '
        Me.txtOfficialGname.CustomButton.Image = Nothing
        Me.txtOfficialGname.CustomButton.Location = New System.Drawing.Point(493, 2)
        Me.txtOfficialGname.CustomButton.Name = ""
        Me.txtOfficialGname.CustomButton.Size = New System.Drawing.Size(25, 25)
        Me.txtOfficialGname.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txtOfficialGname.CustomButton.TabIndex = 1
        Me.txtOfficialGname.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtOfficialGname.CustomButton.UseSelectable = True
        Me.txtOfficialGname.CustomButton.Visible = False
        Me.txtOfficialGname.DisplayIcon = True
        Me.txtOfficialGname.Enabled = False
        Me.txtOfficialGname.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtOfficialGname.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtOfficialGname.Icon = CType(resources.GetObject("txtOfficialGname.Icon"), System.Drawing.Image)
        Me.txtOfficialGname.Lines = New String(-1) {}
        Me.txtOfficialGname.Location = New System.Drawing.Point(138, 89)
        Me.txtOfficialGname.MaxLength = 99
        Me.txtOfficialGname.Name = "txtOfficialGname"
        Me.txtOfficialGname.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtOfficialGname.PromptText = "Your Given Name here..."
        Me.txtOfficialGname.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOfficialGname.SelectedText = ""
        Me.txtOfficialGname.SelectionLength = 0
        Me.txtOfficialGname.SelectionStart = 0
        Me.txtOfficialGname.ShortcutsEnabled = True
        Me.txtOfficialGname.Size = New System.Drawing.Size(521, 30)
        Me.txtOfficialGname.TabIndex = 303
        Me.txtOfficialGname.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtOfficialGname.UseCustomForeColor = True
        Me.txtOfficialGname.UseSelectable = True
        Me.txtOfficialGname.WaterMark = "Your Given Name here..."
        Me.txtOfficialGname.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.txtOfficialGname.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.DarkCyan
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(681, 171)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(197, 44)
        Me.Button2.TabIndex = 301
        Me.Button2.Text = "ADD BARANGAY OFFICIAL INFORMATION"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'lblEntry
        '
        Me.lblEntry.AutoSize = True
        Me.lblEntry.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.lblEntry.ForeColor = System.Drawing.Color.Black
        Me.lblEntry.Location = New System.Drawing.Point(718, 186)
        Me.lblEntry.Name = "lblEntry"
        Me.lblEntry.Size = New System.Drawing.Size(63, 21)
        Me.lblEntry.TabIndex = 322
        Me.lblEntry.Text = "Status : "
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1027, 460)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Purok Panel"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Button5)
        Me.GroupBox7.Controls.Add(Me.Label23)
        Me.GroupBox7.Controls.Add(Me.txtPurokLeader)
        Me.GroupBox7.Controls.Add(Me.lblEntryPurok)
        Me.GroupBox7.Controls.Add(Me.Panel20)
        Me.GroupBox7.Controls.Add(Me.GroupBox8)
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.Controls.Add(Me.txtPurokName)
        Me.GroupBox7.Location = New System.Drawing.Point(9, 10)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(898, 619)
        Me.GroupBox7.TabIndex = 300
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Purok / Street"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.DarkCyan
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(728, 40)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(159, 44)
        Me.Button5.TabIndex = 301
        Me.Button5.Text = "ADD PUROK INFORMATION"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(335, 24)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(160, 21)
        Me.Label23.TabIndex = 324
        Me.Label23.Text = "Purok Leader Name : "
        '
        'txtPurokLeader
        '
        Me.txtPurokLeader.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPurokLeader.Location = New System.Drawing.Point(339, 47)
        Me.txtPurokLeader.Name = "txtPurokLeader"
        Me.txtPurokLeader.Size = New System.Drawing.Size(383, 33)
        Me.txtPurokLeader.TabIndex = 325
        '
        'lblEntryPurok
        '
        Me.lblEntryPurok.AutoSize = True
        Me.lblEntryPurok.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.lblEntryPurok.ForeColor = System.Drawing.Color.Black
        Me.lblEntryPurok.Location = New System.Drawing.Point(747, 56)
        Me.lblEntryPurok.Name = "lblEntryPurok"
        Me.lblEntryPurok.Size = New System.Drawing.Size(63, 21)
        Me.lblEntryPurok.TabIndex = 323
        Me.lblEntryPurok.Text = "Status : "
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel20.Location = New System.Drawing.Point(3, 581)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(892, 35)
        Me.Panel20.TabIndex = 315
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox8.Controls.Add(Me.Panel19)
        Me.GroupBox8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 90)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(10)
        Me.GroupBox8.Size = New System.Drawing.Size(881, 459)
        Me.GroupBox8.TabIndex = 313
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "List"
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.dgvPurokList2)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel19.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel19.Location = New System.Drawing.Point(10, 28)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(861, 421)
        Me.Panel19.TabIndex = 58
        '
        'dgvPurokList2
        '
        Me.dgvPurokList2.AllowUserToAddRows = False
        Me.dgvPurokList2.AllowUserToDeleteRows = False
        Me.dgvPurokList2.AllowUserToResizeRows = False
        Me.dgvPurokList2.BackgroundColor = System.Drawing.Color.White
        Me.dgvPurokList2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPurokList2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column6, Me.Column4, Me.Column5})
        Me.dgvPurokList2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvPurokList2.Location = New System.Drawing.Point(0, 0)
        Me.dgvPurokList2.MultiSelect = False
        Me.dgvPurokList2.Name = "dgvPurokList2"
        Me.dgvPurokList2.ReadOnly = True
        Me.dgvPurokList2.RowHeadersVisible = False
        Me.dgvPurokList2.RowHeadersWidth = 30
        Me.dgvPurokList2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPurokList2.Size = New System.Drawing.Size(861, 421)
        Me.dgvPurokList2.TabIndex = 57
        '
        'Column6
        '
        Me.Column6.HeaderText = "View"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 75
        '
        'Column4
        '
        Me.Column4.HeaderText = "Edit"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 75
        '
        'Column5
        '
        Me.Column5.HeaderText = "Remove"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 75
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(14, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(109, 21)
        Me.Label9.TabIndex = 295
        Me.Label9.Text = "Purok Name : "
        '
        'txtPurokName
        '
        Me.txtPurokName.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPurokName.Location = New System.Drawing.Point(13, 47)
        Me.txtPurokName.Name = "txtPurokName"
        Me.txtPurokName.Size = New System.Drawing.Size(320, 33)
        Me.txtPurokName.TabIndex = 296
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Panel30)
        Me.TabPage4.Location = New System.Drawing.Point(4, 26)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(10)
        Me.TabPage4.Size = New System.Drawing.Size(1027, 460)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "DashBoard"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Panel30
        '
        Me.Panel30.AutoScroll = True
        Me.Panel30.BackColor = System.Drawing.Color.White
        Me.Panel30.Controls.Add(Me.Label42)
        Me.Panel30.Controls.Add(Me.Label26)
        Me.Panel30.Controls.Add(Me.Panel34)
        Me.Panel30.Controls.Add(Me.Panel32)
        Me.Panel30.Controls.Add(Me.Panel48)
        Me.Panel30.Controls.Add(Me.Panel46)
        Me.Panel30.Controls.Add(Me.Panel47)
        Me.Panel30.Controls.Add(Me.Panel45)
        Me.Panel30.Controls.Add(Me.Panel44)
        Me.Panel30.Controls.Add(Me.Panel43)
        Me.Panel30.Controls.Add(Me.Label46)
        Me.Panel30.Controls.Add(Me.Panel37)
        Me.Panel30.Controls.Add(Me.lblbranagayAddress)
        Me.Panel30.Controls.Add(Me.Label47)
        Me.Panel30.Controls.Add(Me.lblbranagayname)
        Me.Panel30.Controls.Add(Me.Label45)
        Me.Panel30.Controls.Add(Me.Panel42)
        Me.Panel30.Controls.Add(Me.Panel41)
        Me.Panel30.Controls.Add(Me.Panel40)
        Me.Panel30.Controls.Add(Me.Label36)
        Me.Panel30.Controls.Add(Me.PictureBoxDashBoard)
        Me.Panel30.Controls.Add(Me.Panel39)
        Me.Panel30.Controls.Add(Me.Panel38)
        Me.Panel30.Controls.Add(Me.Panel35)
        Me.Panel30.Controls.Add(Me.Panel33)
        Me.Panel30.Controls.Add(Me.Label24)
        Me.Panel30.Controls.Add(Me.Panel31)
        Me.Panel30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel30.Location = New System.Drawing.Point(10, 10)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(1007, 440)
        Me.Panel30.TabIndex = 0
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label42.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(854, 90)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(263, 33)
        Me.Label42.TabIndex = 259
        Me.Label42.Text = "Announcement"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(3, 1053)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(13, 17)
        Me.Label26.TabIndex = 281
        Me.Label26.Text = "_"
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel34.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel34.Location = New System.Drawing.Point(0, 1070)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel34.Size = New System.Drawing.Size(1117, 25)
        Me.Panel34.TabIndex = 280
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel32.Controls.Add(Me.PictureBox11)
        Me.Panel32.Controls.Add(Me.Label25)
        Me.Panel32.Controls.Add(Me.lblUnemployed)
        Me.Panel32.Location = New System.Drawing.Point(297, 883)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(263, 139)
        Me.Panel32.TabIndex = 279
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(40, 55)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox11.TabIndex = 270
        Me.PictureBox11.TabStop = False
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(0, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(263, 32)
        Me.Label25.TabIndex = 256
        Me.Label25.Text = "UNEMPLOYED"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblUnemployed
        '
        Me.lblUnemployed.BackColor = System.Drawing.Color.DarkCyan
        Me.lblUnemployed.Font = New System.Drawing.Font("Segoe UI Semibold", 26.25!, System.Drawing.FontStyle.Bold)
        Me.lblUnemployed.ForeColor = System.Drawing.Color.White
        Me.lblUnemployed.Location = New System.Drawing.Point(79, 55)
        Me.lblUnemployed.Name = "lblUnemployed"
        Me.lblUnemployed.Size = New System.Drawing.Size(149, 48)
        Me.lblUnemployed.TabIndex = 254
        Me.lblUnemployed.Text = "000,000"
        Me.lblUnemployed.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel48.Controls.Add(Me.PictureBox12)
        Me.Panel48.Controls.Add(Me.Label37)
        Me.Panel48.Controls.Add(Me.lblEmployed)
        Me.Panel48.Location = New System.Drawing.Point(297, 736)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(263, 139)
        Me.Panel48.TabIndex = 278
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(40, 59)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox12.TabIndex = 270
        Me.PictureBox12.TabStop = False
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label37.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label37.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(0, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(263, 32)
        Me.Label37.TabIndex = 256
        Me.Label37.Text = "EMPLOYED"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblEmployed
        '
        Me.lblEmployed.BackColor = System.Drawing.Color.DarkCyan
        Me.lblEmployed.Font = New System.Drawing.Font("Segoe UI Semibold", 26.25!, System.Drawing.FontStyle.Bold)
        Me.lblEmployed.ForeColor = System.Drawing.Color.White
        Me.lblEmployed.Location = New System.Drawing.Point(79, 59)
        Me.lblEmployed.Name = "lblEmployed"
        Me.lblEmployed.Size = New System.Drawing.Size(149, 48)
        Me.lblEmployed.TabIndex = 254
        Me.lblEmployed.Text = "000,000"
        Me.lblEmployed.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel46.Controls.Add(Me.PictureBox9)
        Me.Panel46.Controls.Add(Me.Label32)
        Me.Panel46.Controls.Add(Me.lblnonVoter)
        Me.Panel46.Location = New System.Drawing.Point(15, 883)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(263, 139)
        Me.Panel46.TabIndex = 277
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(40, 55)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox9.TabIndex = 270
        Me.PictureBox9.TabStop = False
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.DarkCyan
        Me.Label32.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label32.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(0, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(263, 32)
        Me.Label32.TabIndex = 256
        Me.Label32.Text = "NON-VOTER"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblnonVoter
        '
        Me.lblnonVoter.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblnonVoter.Font = New System.Drawing.Font("Segoe UI Semibold", 26.25!, System.Drawing.FontStyle.Bold)
        Me.lblnonVoter.ForeColor = System.Drawing.Color.White
        Me.lblnonVoter.Location = New System.Drawing.Point(79, 55)
        Me.lblnonVoter.Name = "lblnonVoter"
        Me.lblnonVoter.Size = New System.Drawing.Size(149, 48)
        Me.lblnonVoter.TabIndex = 254
        Me.lblnonVoter.Text = "000,000"
        Me.lblnonVoter.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel47.Controls.Add(Me.PictureBox10)
        Me.Panel47.Controls.Add(Me.Label48)
        Me.Panel47.Controls.Add(Me.lblVoter)
        Me.Panel47.Location = New System.Drawing.Point(15, 736)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(263, 139)
        Me.Panel47.TabIndex = 276
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(40, 59)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox10.TabIndex = 270
        Me.PictureBox10.TabStop = False
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.DarkCyan
        Me.Label48.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label48.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(0, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(263, 32)
        Me.Label48.TabIndex = 256
        Me.Label48.Text = "VOTER"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblVoter
        '
        Me.lblVoter.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblVoter.Font = New System.Drawing.Font("Segoe UI Semibold", 26.25!, System.Drawing.FontStyle.Bold)
        Me.lblVoter.ForeColor = System.Drawing.Color.White
        Me.lblVoter.Location = New System.Drawing.Point(79, 59)
        Me.lblVoter.Name = "lblVoter"
        Me.lblVoter.Size = New System.Drawing.Size(149, 48)
        Me.lblVoter.TabIndex = 254
        Me.lblVoter.Text = "000,000"
        Me.lblVoter.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel45.Controls.Add(Me.PictureBox8)
        Me.Panel45.Controls.Add(Me.Label53)
        Me.Panel45.Controls.Add(Me.lblDeceased)
        Me.Panel45.Location = New System.Drawing.Point(854, 709)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(263, 139)
        Me.Panel45.TabIndex = 275
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(40, 55)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 270
        Me.PictureBox8.TabStop = False
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.DarkCyan
        Me.Label53.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label53.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(0, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(263, 32)
        Me.Label53.TabIndex = 256
        Me.Label53.Text = "DECEASED"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblDeceased
        '
        Me.lblDeceased.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblDeceased.Font = New System.Drawing.Font("Segoe UI Semibold", 26.25!, System.Drawing.FontStyle.Bold)
        Me.lblDeceased.ForeColor = System.Drawing.Color.White
        Me.lblDeceased.Location = New System.Drawing.Point(79, 55)
        Me.lblDeceased.Name = "lblDeceased"
        Me.lblDeceased.Size = New System.Drawing.Size(149, 48)
        Me.lblDeceased.TabIndex = 254
        Me.lblDeceased.Text = "000,000"
        Me.lblDeceased.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel44.Controls.Add(Me.PictureBox7)
        Me.Panel44.Controls.Add(Me.Label50)
        Me.Panel44.Controls.Add(Me.lblInactive)
        Me.Panel44.Location = New System.Drawing.Point(854, 562)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(263, 139)
        Me.Panel44.TabIndex = 274
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(40, 59)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 270
        Me.PictureBox7.TabStop = False
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.DarkCyan
        Me.Label50.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label50.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(0, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(263, 32)
        Me.Label50.TabIndex = 256
        Me.Label50.Text = "IN-ACTIVE"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblInactive
        '
        Me.lblInactive.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblInactive.Font = New System.Drawing.Font("Segoe UI Semibold", 26.25!, System.Drawing.FontStyle.Bold)
        Me.lblInactive.ForeColor = System.Drawing.Color.White
        Me.lblInactive.Location = New System.Drawing.Point(79, 59)
        Me.lblInactive.Name = "lblInactive"
        Me.lblInactive.Size = New System.Drawing.Size(149, 48)
        Me.lblInactive.TabIndex = 254
        Me.lblInactive.Text = "000,000"
        Me.lblInactive.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel43
        '
        Me.Panel43.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel43.Controls.Add(Me.PictureBox6)
        Me.Panel43.Controls.Add(Me.Label33)
        Me.Panel43.Controls.Add(Me.lblActive)
        Me.Panel43.Location = New System.Drawing.Point(854, 414)
        Me.Panel43.Name = "Panel43"
        Me.Panel43.Size = New System.Drawing.Size(263, 139)
        Me.Panel43.TabIndex = 273
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(40, 60)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 270
        Me.PictureBox6.TabStop = False
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.DarkCyan
        Me.Label33.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label33.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(0, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(263, 32)
        Me.Label33.TabIndex = 256
        Me.Label33.Text = "ACTIVE"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblActive
        '
        Me.lblActive.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblActive.Font = New System.Drawing.Font("Segoe UI Semibold", 26.25!, System.Drawing.FontStyle.Bold)
        Me.lblActive.ForeColor = System.Drawing.Color.White
        Me.lblActive.Location = New System.Drawing.Point(79, 60)
        Me.lblActive.Name = "lblActive"
        Me.lblActive.Size = New System.Drawing.Size(149, 48)
        Me.lblActive.TabIndex = 254
        Me.lblActive.Text = "000,000"
        Me.lblActive.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.DarkCyan
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label46.Location = New System.Drawing.Point(572, 90)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(263, 32)
        Me.Label46.TabIndex = 272
        Me.Label46.Text = "BARANGAY CONTACT"
        '
        'Panel37
        '
        Me.Panel37.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel37.Controls.Add(Me.PictureBox1)
        Me.Panel37.Controls.Add(Me.lblContact)
        Me.Panel37.Location = New System.Drawing.Point(572, 117)
        Me.Panel37.Name = "Panel37"
        Me.Panel37.Size = New System.Drawing.Size(263, 125)
        Me.Panel37.TabIndex = 271
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(23, 41)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(30, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 269
        Me.PictureBox1.TabStop = False
        '
        'lblContact
        '
        Me.lblContact.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblContact.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblContact.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContact.ForeColor = System.Drawing.Color.White
        Me.lblContact.Location = New System.Drawing.Point(59, 24)
        Me.lblContact.Name = "lblContact"
        Me.lblContact.Size = New System.Drawing.Size(190, 60)
        Me.lblContact.TabIndex = 255
        Me.lblContact.Text = "0917-1234-123" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0917-1234-123" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0917-1234-123"
        Me.lblContact.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblbranagayAddress
        '
        Me.lblbranagayAddress.AutoSize = True
        Me.lblbranagayAddress.BackColor = System.Drawing.Color.Transparent
        Me.lblbranagayAddress.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbranagayAddress.ForeColor = System.Drawing.Color.Black
        Me.lblbranagayAddress.Location = New System.Drawing.Point(324, 44)
        Me.lblbranagayAddress.Name = "lblbranagayAddress"
        Me.lblbranagayAddress.Size = New System.Drawing.Size(511, 40)
        Me.lblbranagayAddress.TabIndex = 269
        Me.lblbranagayAddress.Text = "BARANGAY MANAGEMENT SYSTEM"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(116, 46)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(169, 40)
        Me.Label47.TabIndex = 270
        Me.Label47.Text = "ADDRESS : "
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Segoe UI", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(116, 12)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(191, 40)
        Me.Label45.TabIndex = 268
        Me.Label45.Text = "BARANGAY :"
        '
        'Panel42
        '
        Me.Panel42.AutoScroll = True
        Me.Panel42.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel42.Controls.Add(Me.lblAnnouncement)
        Me.Panel42.Location = New System.Drawing.Point(854, 122)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(263, 239)
        Me.Panel42.TabIndex = 266
        '
        'lblAnnouncement
        '
        Me.lblAnnouncement.BackColor = System.Drawing.Color.Gainsboro
        Me.lblAnnouncement.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAnnouncement.Location = New System.Drawing.Point(0, 0)
        Me.lblAnnouncement.Name = "lblAnnouncement"
        Me.lblAnnouncement.Size = New System.Drawing.Size(261, 237)
        Me.lblAnnouncement.TabIndex = 260
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel41.Controls.Add(Me.Label40)
        Me.Panel41.Controls.Add(Me.Label41)
        Me.Panel41.Controls.Add(Me.lblpurokCount)
        Me.Panel41.Controls.Add(Me.lblPWD)
        Me.Panel41.Location = New System.Drawing.Point(575, 815)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(260, 75)
        Me.Panel41.TabIndex = 265
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.DarkCyan
        Me.Label40.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(133, 9)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(115, 20)
        Me.Label40.TabIndex = 257
        Me.Label40.Text = "NO OF PUROK"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.DarkCyan
        Me.Label41.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(7, 9)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(115, 20)
        Me.Label41.TabIndex = 256
        Me.Label41.Text = "PWD"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblpurokCount
        '
        Me.lblpurokCount.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblpurokCount.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpurokCount.ForeColor = System.Drawing.Color.White
        Me.lblpurokCount.Location = New System.Drawing.Point(133, 29)
        Me.lblpurokCount.Name = "lblpurokCount"
        Me.lblpurokCount.Size = New System.Drawing.Size(115, 38)
        Me.lblpurokCount.TabIndex = 255
        Me.lblpurokCount.Text = "000,000"
        Me.lblpurokCount.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPWD
        '
        Me.lblPWD.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblPWD.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPWD.ForeColor = System.Drawing.Color.White
        Me.lblPWD.Location = New System.Drawing.Point(7, 29)
        Me.lblPWD.Name = "lblPWD"
        Me.lblPWD.Size = New System.Drawing.Size(115, 38)
        Me.lblPWD.TabIndex = 254
        Me.lblPWD.Text = "000,000"
        Me.lblPWD.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel40.Controls.Add(Me.Label38)
        Me.Panel40.Controls.Add(Me.Label39)
        Me.Panel40.Controls.Add(Me.lblIndigent)
        Me.Panel40.Controls.Add(Me.lblSoloParent)
        Me.Panel40.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel40.Location = New System.Drawing.Point(575, 736)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(260, 73)
        Me.Panel40.TabIndex = 264
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label38.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(133, 8)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(115, 20)
        Me.Label38.TabIndex = 259
        Me.Label38.Text = "INDIGENT"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label39.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(7, 8)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(115, 20)
        Me.Label39.TabIndex = 258
        Me.Label39.Text = "SOLO PARENT"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblIndigent
        '
        Me.lblIndigent.BackColor = System.Drawing.Color.DarkCyan
        Me.lblIndigent.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIndigent.ForeColor = System.Drawing.Color.White
        Me.lblIndigent.Location = New System.Drawing.Point(133, 28)
        Me.lblIndigent.Name = "lblIndigent"
        Me.lblIndigent.Size = New System.Drawing.Size(115, 36)
        Me.lblIndigent.TabIndex = 257
        Me.lblIndigent.Text = "000,000"
        Me.lblIndigent.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSoloParent
        '
        Me.lblSoloParent.BackColor = System.Drawing.Color.DarkCyan
        Me.lblSoloParent.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoloParent.ForeColor = System.Drawing.Color.White
        Me.lblSoloParent.Location = New System.Drawing.Point(7, 28)
        Me.lblSoloParent.Name = "lblSoloParent"
        Me.lblSoloParent.Size = New System.Drawing.Size(115, 36)
        Me.lblSoloParent.TabIndex = 256
        Me.lblSoloParent.Text = "000,000"
        Me.lblSoloParent.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.DarkCyan
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label36.Location = New System.Drawing.Point(293, 90)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(263, 32)
        Me.Label36.TabIndex = 263
        Me.Label36.Text = "HOUSEHOLD"
        '
        'PictureBoxDashBoard
        '
        Me.PictureBoxDashBoard.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxDashBoard.Location = New System.Drawing.Point(32, 8)
        Me.PictureBoxDashBoard.Name = "PictureBoxDashBoard"
        Me.PictureBoxDashBoard.Size = New System.Drawing.Size(78, 74)
        Me.PictureBoxDashBoard.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxDashBoard.TabIndex = 252
        Me.PictureBoxDashBoard.TabStop = False
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel39.Controls.Add(Me.PictureBox5)
        Me.Panel39.Controls.Add(Me.Label43)
        Me.Panel39.Controls.Add(Me.lblHouseholdCount)
        Me.Panel39.Location = New System.Drawing.Point(293, 117)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(263, 125)
        Me.Panel39.TabIndex = 262
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(33, 26)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 269
        Me.PictureBox5.TabStop = False
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label43.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(13, 68)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(238, 30)
        Me.Label43.TabIndex = 255
        Me.Label43.Text = "TOTAL HOUSEHOLD"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblHouseholdCount
        '
        Me.lblHouseholdCount.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblHouseholdCount.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblHouseholdCount.Font = New System.Drawing.Font("Segoe UI Semibold", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHouseholdCount.ForeColor = System.Drawing.Color.White
        Me.lblHouseholdCount.Location = New System.Drawing.Point(87, 23)
        Me.lblHouseholdCount.Name = "lblHouseholdCount"
        Me.lblHouseholdCount.Size = New System.Drawing.Size(146, 45)
        Me.lblHouseholdCount.TabIndex = 254
        Me.lblHouseholdCount.Text = "000,000"
        Me.lblHouseholdCount.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel38
        '
        Me.Panel38.BackColor = System.Drawing.Color.White
        Me.Panel38.Controls.Add(Me.TabControl2)
        Me.Panel38.Location = New System.Drawing.Point(17, 248)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(819, 482)
        Me.Panel38.TabIndex = 261
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(819, 482)
        Me.TabControl2.TabIndex = 1
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Chart1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 26)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(5)
        Me.TabPage5.Size = New System.Drawing.Size(811, 452)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "PUROK"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Chart1
        '
        ChartArea4.AxisX.Interval = 1.0R
        ChartArea4.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea4)
        Me.Chart1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart1.Location = New System.Drawing.Point(5, 5)
        Me.Chart1.Margin = New System.Windows.Forms.Padding(0)
        Me.Chart1.Name = "Chart1"
        Series4.BorderWidth = 0
        Series4.ChartArea = "ChartArea1"
        Series4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Series4.IsValueShownAsLabel = True
        Series4.LabelAngle = 90
        Series4.LabelBackColor = System.Drawing.Color.Black
        Series4.LabelBorderColor = System.Drawing.Color.Black
        Series4.LabelForeColor = System.Drawing.Color.White
        Series4.MarkerBorderColor = System.Drawing.Color.Black
        Series4.MarkerBorderWidth = 0
        Series4.Name = "Purok_Name"
        Me.Chart1.Series.Add(Series4)
        Me.Chart1.Size = New System.Drawing.Size(801, 442)
        Me.Chart1.TabIndex = 0
        Me.Chart1.Text = "Chart1"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.dgvOfficials)
        Me.TabPage6.Location = New System.Drawing.Point(4, 26)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(811, 452)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "OFFICIALS"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'dgvOfficials
        '
        Me.dgvOfficials.AllowUserToAddRows = False
        Me.dgvOfficials.AllowUserToDeleteRows = False
        Me.dgvOfficials.AllowUserToResizeRows = False
        Me.dgvOfficials.BackgroundColor = System.Drawing.Color.White
        Me.dgvOfficials.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvOfficials.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvOfficials.Location = New System.Drawing.Point(3, 3)
        Me.dgvOfficials.MultiSelect = False
        Me.dgvOfficials.Name = "dgvOfficials"
        Me.dgvOfficials.ReadOnly = True
        Me.dgvOfficials.RowHeadersVisible = False
        Me.dgvOfficials.RowHeadersWidth = 30
        Me.dgvOfficials.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvOfficials.Size = New System.Drawing.Size(805, 446)
        Me.dgvOfficials.TabIndex = 58
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.dgvBlotter)
        Me.TabPage7.Location = New System.Drawing.Point(4, 26)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(811, 452)
        Me.TabPage7.TabIndex = 2
        Me.TabPage7.Text = "BLOTTER"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'dgvBlotter
        '
        Me.dgvBlotter.AllowUserToAddRows = False
        Me.dgvBlotter.AllowUserToDeleteRows = False
        Me.dgvBlotter.AllowUserToResizeRows = False
        Me.dgvBlotter.BackgroundColor = System.Drawing.Color.White
        Me.dgvBlotter.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvBlotter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvBlotter.Location = New System.Drawing.Point(3, 3)
        Me.dgvBlotter.MultiSelect = False
        Me.dgvBlotter.Name = "dgvBlotter"
        Me.dgvBlotter.ReadOnly = True
        Me.dgvBlotter.RowHeadersVisible = False
        Me.dgvBlotter.RowHeadersWidth = 30
        Me.dgvBlotter.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvBlotter.Size = New System.Drawing.Size(805, 446)
        Me.dgvBlotter.TabIndex = 59
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.dgvPurok)
        Me.TabPage8.Location = New System.Drawing.Point(4, 26)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(811, 452)
        Me.TabPage8.TabIndex = 3
        Me.TabPage8.Text = "PUROK (DATA)"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'dgvPurok
        '
        Me.dgvPurok.AllowUserToAddRows = False
        Me.dgvPurok.AllowUserToDeleteRows = False
        Me.dgvPurok.AllowUserToResizeRows = False
        Me.dgvPurok.BackgroundColor = System.Drawing.Color.White
        Me.dgvPurok.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPurok.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvPurok.Location = New System.Drawing.Point(0, 0)
        Me.dgvPurok.MultiSelect = False
        Me.dgvPurok.Name = "dgvPurok"
        Me.dgvPurok.ReadOnly = True
        Me.dgvPurok.RowHeadersVisible = False
        Me.dgvPurok.RowHeadersWidth = 30
        Me.dgvPurok.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvPurok.Size = New System.Drawing.Size(811, 452)
        Me.dgvPurok.TabIndex = 60
        '
        'Panel35
        '
        Me.Panel35.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel35.Controls.Add(Me.Label34)
        Me.Panel35.Location = New System.Drawing.Point(854, 378)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(263, 34)
        Me.Panel35.TabIndex = 257
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.Label34.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label34.Location = New System.Drawing.Point(0, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(263, 32)
        Me.Label34.TabIndex = 259
        Me.Label34.Text = "Residency Status"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel33.Controls.Add(Me.Label28)
        Me.Panel33.Controls.Add(Me.Label29)
        Me.Panel33.Controls.Add(Me.lblTeenager)
        Me.Panel33.Controls.Add(Me.lblSenior)
        Me.Panel33.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel33.Location = New System.Drawing.Point(575, 896)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(260, 82)
        Me.Panel33.TabIndex = 255
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(134, 12)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(115, 20)
        Me.Label28.TabIndex = 259
        Me.Label28.Text = "TEENAGER"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(8, 12)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(115, 20)
        Me.Label29.TabIndex = 258
        Me.Label29.Text = "SENIOR"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTeenager
        '
        Me.lblTeenager.BackColor = System.Drawing.Color.DarkCyan
        Me.lblTeenager.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTeenager.ForeColor = System.Drawing.Color.White
        Me.lblTeenager.Location = New System.Drawing.Point(134, 32)
        Me.lblTeenager.Name = "lblTeenager"
        Me.lblTeenager.Size = New System.Drawing.Size(115, 36)
        Me.lblTeenager.TabIndex = 257
        Me.lblTeenager.Text = "000,000"
        Me.lblTeenager.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSenior
        '
        Me.lblSenior.BackColor = System.Drawing.Color.DarkCyan
        Me.lblSenior.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSenior.ForeColor = System.Drawing.Color.White
        Me.lblSenior.Location = New System.Drawing.Point(8, 32)
        Me.lblSenior.Name = "lblSenior"
        Me.lblSenior.Size = New System.Drawing.Size(115, 36)
        Me.lblSenior.TabIndex = 256
        Me.lblSenior.Text = "000,000"
        Me.lblSenior.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.DarkCyan
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label24.Location = New System.Drawing.Point(17, 91)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(263, 32)
        Me.Label24.TabIndex = 253
        Me.Label24.Text = "POPULATION"
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Controls.Add(Me.PictureBox4)
        Me.Panel31.Controls.Add(Me.Label44)
        Me.Panel31.Controls.Add(Me.lblPopulation)
        Me.Panel31.Location = New System.Drawing.Point(17, 116)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(263, 125)
        Me.Panel31.TabIndex = 0
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.ErrorImage = Nothing
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.InitialImage = Nothing
        Me.PictureBox4.Location = New System.Drawing.Point(28, 25)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 268
        Me.PictureBox4.TabStop = False
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.DarkSlateGray
        Me.Label44.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(3, 67)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(250, 30)
        Me.Label44.TabIndex = 255
        Me.Label44.Text = "TOTAL POPULATION"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPopulation
        '
        Me.lblPopulation.BackColor = System.Drawing.Color.DarkSlateGray
        Me.lblPopulation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPopulation.Font = New System.Drawing.Font("Segoe UI Semibold", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPopulation.ForeColor = System.Drawing.Color.White
        Me.lblPopulation.Location = New System.Drawing.Point(76, 22)
        Me.lblPopulation.Name = "lblPopulation"
        Me.lblPopulation.Size = New System.Drawing.Size(157, 48)
        Me.lblPopulation.TabIndex = 254
        Me.lblPopulation.Text = "000,000"
        Me.lblPopulation.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel10.Controls.Add(Me.Button4)
        Me.Panel10.Controls.Add(Me.Label27)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(10, 10)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel10.Size = New System.Drawing.Size(1035, 42)
        Me.Panel10.TabIndex = 0
        '
        'Button4
        '
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button4.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(987, 5)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(43, 32)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "x"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(5, 5)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(189, 30)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "BARANGAY SETUP"
        '
        'pnlAccount
        '
        Me.pnlAccount.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlAccount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAccount.Controls.Add(Me.lblStatus)
        Me.pnlAccount.Controls.Add(Me.lblID)
        Me.pnlAccount.Controls.Add(Me.lblRole)
        Me.pnlAccount.Controls.Add(Me.lblName)
        Me.pnlAccount.Controls.Add(Me.Label7)
        Me.pnlAccount.Controls.Add(Me.Label6)
        Me.pnlAccount.Controls.Add(Me.Label5)
        Me.pnlAccount.Controls.Add(Me.Label4)
        Me.pnlAccount.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlAccount.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.pnlAccount.Location = New System.Drawing.Point(6, 6)
        Me.pnlAccount.Name = "pnlAccount"
        Me.pnlAccount.Size = New System.Drawing.Size(371, 81)
        Me.pnlAccount.TabIndex = 8
        Me.pnlAccount.Visible = False
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.Black
        Me.lblStatus.Location = New System.Drawing.Point(73, 52)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(36, 17)
        Me.lblStatus.TabIndex = 10
        Me.lblStatus.Text = "0000"
        '
        'lblID
        '
        Me.lblID.AutoSize = True
        Me.lblID.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblID.ForeColor = System.Drawing.Color.Black
        Me.lblID.Location = New System.Drawing.Point(73, 35)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(36, 17)
        Me.lblID.TabIndex = 9
        Me.lblID.Text = "0000"
        '
        'lblRole
        '
        Me.lblRole.AutoSize = True
        Me.lblRole.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRole.ForeColor = System.Drawing.Color.Black
        Me.lblRole.Location = New System.Drawing.Point(73, 20)
        Me.lblRole.Name = "lblRole"
        Me.lblRole.Size = New System.Drawing.Size(41, 17)
        Me.lblRole.TabIndex = 8
        Me.lblRole.Text = "Guest"
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.lblName.ForeColor = System.Drawing.Color.Black
        Me.lblName.Location = New System.Drawing.Point(73, 5)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(41, 17)
        Me.lblName.TabIndex = 7
        Me.lblName.Text = "Guest"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(16, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(62, 17)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "STATUS : "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(46, 36)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 17)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "ID : "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(28, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 17)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "ROLE : "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(22, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 17)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "NAME : "
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmBody
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1294, 725)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBody"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmBody"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.pictureboxLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.PanelManagementPanel.ResumeLayout(False)
        Me.Panel49.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel26.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.PanelMasterdataPanel.ResumeLayout(False)
        Me.PanelMasterData.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.PanelBarangaySetting.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.Panel36.ResumeLayout(False)
        CType(Me.dgvofficialList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        CType(Me.dgvPurokList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        CType(Me.dgvofficialList2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        CType(Me.dgvPurokList2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.Panel30.PerformLayout()
        Me.Panel32.ResumeLayout(False)
        Me.Panel32.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel48.ResumeLayout(False)
        Me.Panel48.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel46.ResumeLayout(False)
        Me.Panel46.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel47.ResumeLayout(False)
        Me.Panel47.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel45.ResumeLayout(False)
        Me.Panel45.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel44.ResumeLayout(False)
        Me.Panel44.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel43.ResumeLayout(False)
        Me.Panel43.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel37.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel42.ResumeLayout(False)
        Me.Panel41.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        CType(Me.PictureBoxDashBoard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel39.ResumeLayout(False)
        Me.Panel39.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel38.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        CType(Me.dgvOfficials, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        CType(Me.dgvBlotter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        CType(Me.dgvPurok, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel35.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel31.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.pnlAccount.ResumeLayout(False)
        Me.pnlAccount.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
