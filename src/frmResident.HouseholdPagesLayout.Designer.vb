Partial Class frmResident
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents lblUSer As Label
    Friend WithEvents lblAddress As Label
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Button3 As Button
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Button2 As Button
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents pnlAddResisdent As Panel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Panel10 As Panel
    Friend WithEvents Label27 As Label
    Friend WithEvents Panel11 As Panel
    Friend WithEvents lblResidentNumber As Label
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents Panel12 As Panel
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Panel14 As Panel
    Friend WithEvents lblHouseHoldNumber As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents GroupBox17 As GroupBox
    Friend WithEvents txtFamilyName As MetroFramework.Controls.MetroTextBox
    Friend WithEvents Label92 As Label
    Friend WithEvents Label94 As Label
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents GroupBox11 As GroupBox
    Friend WithEvents lblCompleteAddress As Label
    Friend WithEvents txtProvince_Household As ComboBox
    Friend WithEvents Label48 As Label
    Friend WithEvents txtMunicipality_Household As ComboBox
    Friend WithEvents Label49 As Label
    Friend WithEvents txtBarangay_Household As ComboBox
    Friend WithEvents Label50 As Label
    Friend WithEvents txtPurok_Household As ComboBox
    Friend WithEvents txtHouseNumber_Household As MetroFramework.Controls.MetroTextBox
    Friend WithEvents Label52 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents txtTenuerHouse As ComboBox
    Friend WithEvents txtFuelSource As ComboBox
    Friend WithEvents Label26 As Label
    Friend WithEvents txtLightSource As ComboBox
    Friend WithEvents Label28 As Label
    Friend WithEvents txtAccessCommunity As ComboBox
    Friend WithEvents Label34 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents txtSepticTank As ComboBox
    Friend WithEvents Label44 As Label
    Friend WithEvents txtWatersourceType As ComboBox
    Friend WithEvents txtDweling As ComboBox
    Friend WithEvents Label45 As Label
    Friend WithEvents txttoiletFacility As ComboBox
    Friend WithEvents Label46 As Label
    Friend WithEvents txtWaterSource As ComboBox
    Friend WithEvents Label47 As Label
    Friend WithEvents btnSaveResident As Button
    Friend WithEvents btnHouseHold As Button
    Friend WithEvents Label54 As Label
    Friend WithEvents txtLot As MetroFramework.Controls.MetroTextBox
    Friend WithEvents Label60 As Label
    Friend WithEvents txtBlock As MetroFramework.Controls.MetroTextBox
    Friend WithEvents Label59 As Label
    Friend WithEvents txtPhase As MetroFramework.Controls.MetroTextBox
    Friend WithEvents Label58 As Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(12, 162)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(137, 21)
        Me.Label6.TabIndex = 308
        Me.Label6.Text = "Contact Number : "
        'Label123
        Me.Label123.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.Red
        Me.Label123.Location = New System.Drawing.Point(378, 158)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(19, 30)
        Me.Label123.TabIndex = 305
        Me.Label123.Text = "*"
        'PictureBox3
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(832, 66)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(222, 206)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 273
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.WaitOnLoad = True
        'TabPage2
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1030, 901)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Household List"
        Me.TabPage2.UseVisualStyleBackColor = True
        'GroupBox6
        Me.GroupBox6.Controls.Add(Me.Panel25)
        Me.GroupBox6.Controls.Add(Me.Panel23)
        Me.GroupBox6.Controls.Add(Me.Panel24)
        Me.GroupBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox6.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.GroupBox6.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(1024, 895)
        Me.GroupBox6.TabIndex = 273
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Household List"
        'Panel25
        Me.Panel25.Controls.Add(Me.pnlSearchResident)
        Me.Panel25.Controls.Add(Me.dgvinfo)
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel25.Location = New System.Drawing.Point(3, 76)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Padding = New System.Windows.Forms.Padding(15)
        Me.Panel25.Size = New System.Drawing.Size(1018, 816)
        Me.Panel25.TabIndex = 294
        'pnlSearchResident
        Me.pnlSearchResident.BackColor = System.Drawing.Color.White
        Me.pnlSearchResident.Controls.Add(Me.Panel22)
        Me.pnlSearchResident.Controls.Add(Me.Panel21)
        Me.pnlSearchResident.Controls.Add(Me.Panel20)
        Me.pnlSearchResident.Controls.Add(Me.Panel19)
        Me.pnlSearchResident.Controls.Add(Me.Panel18)
        Me.pnlSearchResident.Controls.Add(Me.Panel17)
        Me.pnlSearchResident.Controls.Add(Me.Panel16)
        Me.pnlSearchResident.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlSearchResident.Location = New System.Drawing.Point(383, 15)
        Me.pnlSearchResident.Name = "pnlSearchResident"
        Me.pnlSearchResident.Size = New System.Drawing.Size(620, 786)
        Me.pnlSearchResident.TabIndex = 55
        Me.pnlSearchResident.Visible = False
        'Panel22
        Me.Panel22.Controls.Add(Me.dgvSelectedResident)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel22.Location = New System.Drawing.Point(5, 92)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(610, 689)
        Me.Panel22.TabIndex = 6
        'dgvSelectedResident
        Me.dgvSelectedResident.AllowUserToAddRows = False
        Me.dgvSelectedResident.AllowUserToDeleteRows = False
        Me.dgvSelectedResident.AllowUserToResizeRows = False
        Me.dgvSelectedResident.BackgroundColor = System.Drawing.Color.White
        Me.dgvSelectedResident.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSelectedResident.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column4})
        Me.dgvSelectedResident.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvSelectedResident.Location = New System.Drawing.Point(0, 0)
        Me.dgvSelectedResident.MultiSelect = False
        Me.dgvSelectedResident.Name = "dgvSelectedResident"
        Me.dgvSelectedResident.ReadOnly = True
        Me.dgvSelectedResident.RowHeadersVisible = False
        Me.dgvSelectedResident.RowHeadersWidth = 30
        Me.dgvSelectedResident.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSelectedResident.Size = New System.Drawing.Size(610, 689)
        Me.dgvSelectedResident.TabIndex = 0
        'Column4
        Me.Column4.HeaderText = "ADD"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        'Panel21
        Me.Panel21.BackColor = System.Drawing.Color.White
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel21.Location = New System.Drawing.Point(5, 87)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(610, 5)
        Me.Panel21.TabIndex = 5
        'Panel20
        Me.Panel20.Controls.Add(Me.Label126)
        Me.Panel20.Controls.Add(Me.TextBox1)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel20.Location = New System.Drawing.Point(5, 37)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(610, 50)
        Me.Panel20.TabIndex = 4
        'Label126
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.Black
        Me.Label126.Location = New System.Drawing.Point(12, 17)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(60, 17)
        Me.Label126.TabIndex = 1
        Me.Label126.Text = "Search : "
        'TextBox1
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(72, 9)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(282, 33)
        Me.TextBox1.TabIndex = 0
        'Panel19
        Me.Panel19.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel19.Location = New System.Drawing.Point(5, 781)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(610, 5)
        Me.Panel19.TabIndex = 3
        'Panel18
        Me.Panel18.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel18.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel18.Location = New System.Drawing.Point(615, 37)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(5, 749)
        Me.Panel18.TabIndex = 2
        'Panel17
        Me.Panel17.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel17.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel17.Location = New System.Drawing.Point(0, 37)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(5, 749)
        Me.Panel17.TabIndex = 1
        'Panel16
        Me.Panel16.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel16.Controls.Add(Me.Button7)
        Me.Panel16.Controls.Add(Me.Label61)
        Me.Panel16.Controls.Add(Me.lblSelectedresidentNumber)
        Me.Panel16.Controls.Add(Me.Label63)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel16.Location = New System.Drawing.Point(0, 0)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(620, 37)
        Me.Panel16.TabIndex = 0
        'Button7
        Me.Button7.BackColor = System.Drawing.Color.DarkCyan
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(575, 0)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(45, 37)
        Me.Button7.TabIndex = 5
        Me.Button7.Text = "X"
        Me.Button7.UseVisualStyleBackColor = False
        'Label61
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(240, 8)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(154, 21)
        Me.Label61.TabIndex = 4
        Me.Label61.Text = "RESIDENT NUMBER :"
        'lblSelectedresidentNumber
        Me.lblSelectedresidentNumber.AutoSize = True
        Me.lblSelectedresidentNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblSelectedresidentNumber.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblSelectedresidentNumber.ForeColor = System.Drawing.Color.White
        Me.lblSelectedresidentNumber.Location = New System.Drawing.Point(400, 8)
        Me.lblSelectedresidentNumber.Name = "lblSelectedresidentNumber"
        Me.lblSelectedresidentNumber.Size = New System.Drawing.Size(117, 21)
        Me.lblSelectedresidentNumber.TabIndex = 3
        Me.lblSelectedresidentNumber.Text = "000000000000"
        'Label63
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Location = New System.Drawing.Point(11, 2)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(186, 30)
        Me.Label63.TabIndex = 2
        Me.Label63.Text = "SELECT RESIDENT"
        'dgvinfo
        Me.dgvinfo.AllowUserToAddRows = False
        Me.dgvinfo.AllowUserToDeleteRows = False
        Me.dgvinfo.AllowUserToResizeRows = False
        Me.dgvinfo.BackgroundColor = System.Drawing.Color.White
        Me.dgvinfo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvinfo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3, Me.Column1, Me.Column2, Me.HouseHoldHistory, Me.Column10})
        Me.dgvinfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvinfo.Location = New System.Drawing.Point(15, 15)
        Me.dgvinfo.MultiSelect = False
        Me.dgvinfo.Name = "dgvinfo"
        Me.dgvinfo.ReadOnly = True
        Me.dgvinfo.RowHeadersVisible = False
        Me.dgvinfo.RowHeadersWidth = 30
        Me.dgvinfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvinfo.Size = New System.Drawing.Size(988, 786)
        Me.dgvinfo.TabIndex = 54
        'Column3
        Me.Column3.HeaderText = "ADD"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        'Column1
        Me.Column1.HeaderText = "EDIT"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        'Column2
        Me.Column2.HeaderText = "REMOVE"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        'HouseHoldHistory
        Me.HouseHoldHistory.HeaderText = "ADD HISTORY"
        Me.HouseHoldHistory.Name = "HouseHoldHistory"
        Me.HouseHoldHistory.ReadOnly = True
        'Column10
        Me.Column10.HeaderText = "VIEW"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        'Panel23
        Me.Panel23.BackColor = System.Drawing.Color.White
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel23.Location = New System.Drawing.Point(3, 71)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(1018, 5)
        Me.Panel23.TabIndex = 293
        'Panel24
        Me.Panel24.Controls.Add(Me.Button10)
        Me.Panel24.Controls.Add(Me.Label119)
        Me.Panel24.Controls.Add(Me.txtHouseholdSearch)
        Me.Panel24.Controls.Add(Me.Label62)
        Me.Panel24.Controls.Add(Me.lblSelectedHouseHoldNumber)
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel24.Location = New System.Drawing.Point(3, 21)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(1018, 50)
        Me.Panel24.TabIndex = 292
        'Button10
        Me.Button10.BackColor = System.Drawing.Color.DarkCyan
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(360, 9)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(100, 33)
        Me.Button10.TabIndex = 8
        Me.Button10.Text = "SEARCH"
        Me.Button10.UseVisualStyleBackColor = False
        'Label119
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Location = New System.Drawing.Point(12, 17)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(60, 17)
        Me.Label119.TabIndex = 254
        Me.Label119.Text = "Search : "
        'txtHouseholdSearch
        Me.txtHouseholdSearch.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHouseholdSearch.Location = New System.Drawing.Point(72, 9)
        Me.txtHouseholdSearch.Name = "txtHouseholdSearch"
        Me.txtHouseholdSearch.Size = New System.Drawing.Size(282, 33)
        Me.txtHouseholdSearch.TabIndex = 7
        'Label62
        Me.Label62.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label62.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(616, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(245, 50)
        Me.Label62.TabIndex = 6
        Me.Label62.Text = "HOUSEHOLD NUMBER :"
        'lblSelectedHouseHoldNumber
        Me.lblSelectedHouseHoldNumber.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblSelectedHouseHoldNumber.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectedHouseHoldNumber.ForeColor = System.Drawing.Color.Black
        Me.lblSelectedHouseHoldNumber.Location = New System.Drawing.Point(861, 0)
        Me.lblSelectedHouseHoldNumber.Name = "lblSelectedHouseHoldNumber"
        Me.lblSelectedHouseHoldNumber.Size = New System.Drawing.Size(157, 50)
        Me.lblSelectedHouseHoldNumber.TabIndex = 5
        Me.lblSelectedHouseHoldNumber.Text = "000000000000"
        'TabPage3
        Me.TabPage3.Controls.Add(Me.Panel12)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1030, 901)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Household"
        Me.TabPage3.UseVisualStyleBackColor = True
        'Panel12
        Me.Panel12.AutoScroll = True
        Me.Panel12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel12.Controls.Add(Me.GroupBox27)
        Me.Panel12.Controls.Add(Me.GroupBox21)
        Me.Panel12.Controls.Add(Me.btnHouseHold)
        Me.Panel12.Controls.Add(Me.GroupBox7)
        Me.Panel12.Controls.Add(Me.GroupBox5)
        Me.Panel12.Controls.Add(Me.GroupBox9)
        Me.Panel12.Controls.Add(Me.GroupBox11)
        Me.Panel12.Controls.Add(Me.Panel13)
        Me.Panel12.Controls.Add(Me.Panel14)
        Me.Panel12.Controls.Add(Me.GroupBox17)
        Me.Panel12.Controls.Add(Me.Label94)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(3, 3)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Padding = New System.Windows.Forms.Padding(15)
        Me.Panel12.Size = New System.Drawing.Size(1024, 895)
        Me.Panel12.TabIndex = 274
        'GroupBox27
        Me.GroupBox27.BackColor = System.Drawing.Color.White
        Me.GroupBox27.Controls.Add(Me.Panel41)
        Me.GroupBox27.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox27.Location = New System.Drawing.Point(17, 722)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Padding = New System.Windows.Forms.Padding(10)
        Me.GroupBox27.Size = New System.Drawing.Size(807, 250)
        Me.GroupBox27.TabIndex = 300
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Family Members"
        'Panel41
        Me.Panel41.Controls.Add(Me.dgvFamilyMember)
        Me.Panel41.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel41.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Panel41.Location = New System.Drawing.Point(10, 28)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(787, 212)
        Me.Panel41.TabIndex = 0
        'dgvFamilyMember
        Me.dgvFamilyMember.AllowUserToAddRows = False
        Me.dgvFamilyMember.AllowUserToDeleteRows = False
        Me.dgvFamilyMember.AllowUserToResizeRows = False
        Me.dgvFamilyMember.BackgroundColor = System.Drawing.Color.White
        Me.dgvFamilyMember.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFamilyMember.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FamilyMemberRemove})
        Me.dgvFamilyMember.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvFamilyMember.Location = New System.Drawing.Point(0, 0)
        Me.dgvFamilyMember.MultiSelect = False
        Me.dgvFamilyMember.Name = "dgvFamilyMember"
        Me.dgvFamilyMember.ReadOnly = True
        Me.dgvFamilyMember.RowHeadersVisible = False
        Me.dgvFamilyMember.RowHeadersWidth = 30
        Me.dgvFamilyMember.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvFamilyMember.Size = New System.Drawing.Size(787, 212)
        Me.dgvFamilyMember.TabIndex = 0
        'FamilyMemberRemove
        Me.FamilyMemberRemove.HeaderText = "Remove"
        Me.FamilyMemberRemove.Name = "FamilyMemberRemove"
        Me.FamilyMemberRemove.ReadOnly = True
        'GroupBox21
        Me.GroupBox21.BackColor = System.Drawing.Color.White
        Me.GroupBox21.Controls.Add(Me.Panel39)
        Me.GroupBox21.Controls.Add(Me.Panel38)
        Me.GroupBox21.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox21.Location = New System.Drawing.Point(17, 978)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Padding = New System.Windows.Forms.Padding(10)
        Me.GroupBox21.Size = New System.Drawing.Size(807, 300)
        Me.GroupBox21.TabIndex = 299
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Household History"
        'Panel39
        Me.Panel39.AutoScroll = True
        Me.Panel39.Controls.Add(Me.LinkLabel3)
        Me.Panel39.Controls.Add(Me.lblHouseholdRemarks)
        Me.Panel39.Location = New System.Drawing.Point(10, 28)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel39.Size = New System.Drawing.Size(787, 262)
        Me.Panel39.TabIndex = 59
        Me.Panel39.Visible = False
        'LinkLabel3
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(716, 11)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(26, 17)
        Me.LinkLabel3.TabIndex = 0
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "<<"
        'lblHouseholdRemarks
        Me.lblHouseholdRemarks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHouseholdRemarks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHouseholdRemarks.Location = New System.Drawing.Point(10, 10)
        Me.lblHouseholdRemarks.Name = "lblHouseholdRemarks"
        Me.lblHouseholdRemarks.Size = New System.Drawing.Size(767, 242)
        Me.lblHouseholdRemarks.TabIndex = 1
        Me.lblHouseholdRemarks.Text = "00000"
        'Panel38
        Me.Panel38.Controls.Add(Me.DataGridView3)
        Me.Panel38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel38.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Panel38.Location = New System.Drawing.Point(10, 28)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(787, 262)
        Me.Panel38.TabIndex = 58
        'DataGridView3
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AllowUserToResizeRows = False
        Me.DataGridView3.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ViewhouseholdInfo})
        Me.DataGridView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView3.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView3.MultiSelect = False
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.RowHeadersWidth = 30
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.Size = New System.Drawing.Size(787, 262)
        Me.DataGridView3.TabIndex = 57
        'ViewhouseholdInfo
        Me.ViewhouseholdInfo.HeaderText = "View"
        Me.ViewhouseholdInfo.Name = "ViewhouseholdInfo"
        Me.ViewhouseholdInfo.ReadOnly = True
        'btnHouseHold
        Me.btnHouseHold.BackColor = System.Drawing.Color.DarkCyan
        Me.btnHouseHold.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHouseHold.FlatAppearance.BorderSize = 0
        Me.btnHouseHold.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHouseHold.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHouseHold.ForeColor = System.Drawing.Color.White
        Me.btnHouseHold.Location = New System.Drawing.Point(667, 668)
        Me.btnHouseHold.Name = "btnHouseHold"
        Me.btnHouseHold.Size = New System.Drawing.Size(157, 48)
        Me.btnHouseHold.TabIndex = 289
        Me.btnHouseHold.Text = "ADD HOUSEHOLD"
        Me.btnHouseHold.UseVisualStyleBackColor = False
        'GroupBox7
        Me.GroupBox7.BackColor = System.Drawing.Color.White
        Me.GroupBox7.Controls.Add(Me.txtTenuerHouse)
        Me.GroupBox7.Controls.Add(Me.txtFuelSource)
        Me.GroupBox7.Controls.Add(Me.Label26)
        Me.GroupBox7.Controls.Add(Me.txtLightSource)
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.Controls.Add(Me.txtAccessCommunity)
        Me.GroupBox7.Controls.Add(Me.Label34)
        Me.GroupBox7.Controls.Add(Me.Label40)
        Me.GroupBox7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox7.Location = New System.Drawing.Point(17, 557)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(807, 105)
        Me.GroupBox7.TabIndex = 280
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Other Household Information"
        'txtTenuerHouse
        Me.txtTenuerHouse.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtTenuerHouse.FormattingEnabled = True
        Me.txtTenuerHouse.Location = New System.Drawing.Point(165, 25)
        Me.txtTenuerHouse.Name = "txtTenuerHouse"
        Me.txtTenuerHouse.Size = New System.Drawing.Size(235, 33)
        Me.txtTenuerHouse.TabIndex = 290
        'txtFuelSource
        Me.txtFuelSource.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtFuelSource.FormattingEnabled = True
        Me.txtFuelSource.Location = New System.Drawing.Point(539, 60)
        Me.txtFuelSource.Name = "txtFuelSource"
        Me.txtFuelSource.Size = New System.Drawing.Size(239, 33)
        Me.txtFuelSource.TabIndex = 293
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(433, 65)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(103, 21)
        Me.Label26.TabIndex = 287
        Me.Label26.Text = "Fuel Source : "
        'txtLightSource
        Me.txtLightSource.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtLightSource.FormattingEnabled = True
        Me.txtLightSource.Location = New System.Drawing.Point(539, 25)
        Me.txtLightSource.Name = "txtLightSource"
        Me.txtLightSource.Size = New System.Drawing.Size(239, 33)
        Me.txtLightSource.TabIndex = 292
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(426, 30)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(110, 21)
        Me.Label28.TabIndex = 286
        Me.Label28.Text = "Light Source : "
        'txtAccessCommunity
        Me.txtAccessCommunity.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtAccessCommunity.FormattingEnabled = True
        Me.txtAccessCommunity.Location = New System.Drawing.Point(165, 60)
        Me.txtAccessCommunity.Name = "txtAccessCommunity"
        Me.txtAccessCommunity.Size = New System.Drawing.Size(235, 33)
        Me.txtAccessCommunity.TabIndex = 291
        'Label34
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(14, 65)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(148, 21)
        Me.Label34.TabIndex = 285
        Me.Label34.Text = "Community Access : "
        'Label40
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(30, 30)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(132, 21)
        Me.Label40.TabIndex = 284
        Me.Label40.Text = "Tenure Housing : "
        'GroupBox5
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(Me.Label54)
        Me.GroupBox5.Controls.Add(Me.txtSepticTank)
        Me.GroupBox5.Controls.Add(Me.Label44)
        Me.GroupBox5.Controls.Add(Me.txtWatersourceType)
        Me.GroupBox5.Controls.Add(Me.txtDweling)
        Me.GroupBox5.Controls.Add(Me.Label45)
        Me.GroupBox5.Controls.Add(Me.txttoiletFacility)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.txtWaterSource)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox5.Location = New System.Drawing.Point(17, 411)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(807, 140)
        Me.GroupBox5.TabIndex = 279
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Water and Sanitation"
        'Label54
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(8, 65)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(154, 21)
        Me.Label54.TabIndex = 289
        Me.Label54.Text = "Water Source Type : "
        'txtSepticTank
        Me.txtSepticTank.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtSepticTank.FormattingEnabled = True
        Me.txtSepticTank.Location = New System.Drawing.Point(539, 60)
        Me.txtSepticTank.Name = "txtSepticTank"
        Me.txtSepticTank.Size = New System.Drawing.Size(239, 33)
        Me.txtSepticTank.TabIndex = 294
        'Label44
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(432, 65)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(104, 21)
        Me.Label44.TabIndex = 288
        Me.Label44.Text = "Septic Tank : "
        'txtWatersourceType
        Me.txtWatersourceType.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtWatersourceType.FormattingEnabled = True
        Me.txtWatersourceType.Location = New System.Drawing.Point(165, 60)
        Me.txtWatersourceType.Name = "txtWatersourceType"
        Me.txtWatersourceType.Size = New System.Drawing.Size(235, 33)
        Me.txtWatersourceType.TabIndex = 291
        'txtDweling
        Me.txtDweling.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtDweling.FormattingEnabled = True
        Me.txtDweling.Location = New System.Drawing.Point(165, 95)
        Me.txtDweling.Name = "txtDweling"
        Me.txtDweling.Size = New System.Drawing.Size(235, 33)
        Me.txtDweling.TabIndex = 292
        'Label45
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(77, 100)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(85, 21)
        Me.Label45.TabIndex = 287
        Me.Label45.Text = "Dwelling : "
        'txttoiletFacility
        Me.txttoiletFacility.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txttoiletFacility.FormattingEnabled = True
        Me.txttoiletFacility.Location = New System.Drawing.Point(539, 25)
        Me.txttoiletFacility.Name = "txttoiletFacility"
        Me.txttoiletFacility.Size = New System.Drawing.Size(239, 33)
        Me.txttoiletFacility.TabIndex = 293
        'Label46
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(412, 30)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(124, 21)
        Me.Label46.TabIndex = 286
        Me.Label46.Text = "Toilet Facility : "
        'txtWaterSource
        Me.txtWaterSource.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtWaterSource.FormattingEnabled = True
        Me.txtWaterSource.Location = New System.Drawing.Point(165, 25)
        Me.txtWaterSource.Name = "txtWaterSource"
        Me.txtWaterSource.Size = New System.Drawing.Size(235, 33)
        Me.txtWaterSource.TabIndex = 290
        'Label47
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(48, 30)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(114, 21)
        Me.Label47.TabIndex = 285
        Me.Label47.Text = "Water Source : "
        'GroupBox9
        Me.GroupBox9.BackColor = System.Drawing.Color.White
        Me.GroupBox9.Controls.Add(Me.txtSubdivisionname)
        Me.GroupBox9.Controls.Add(Me.txtLot)
        Me.GroupBox9.Controls.Add(Me.Label60)
        Me.GroupBox9.Controls.Add(Me.txtBlock)
        Me.GroupBox9.Controls.Add(Me.Label59)
        Me.GroupBox9.Controls.Add(Me.txtPhase)
        Me.GroupBox9.Controls.Add(Me.Label58)
        Me.GroupBox9.Controls.Add(Me.Label55)
        Me.GroupBox9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox9.Location = New System.Drawing.Point(17, 295)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(807, 110)
        Me.GroupBox9.TabIndex = 278
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Subdivision"
        'txtSubdivisionname
        Me.txtSubdivisionname.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtSubdivisionname.FormattingEnabled = True
        Me.txtSubdivisionname.Location = New System.Drawing.Point(165, 25)
        Me.txtSubdivisionname.Name = "txtSubdivisionname"
        Me.txtSubdivisionname.Size = New System.Drawing.Size(235, 33)
        Me.txtSubdivisionname.TabIndex = 308
        'txtLot
        Me.txtLot.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtLot.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtLot.Location = New System.Drawing.Point(539, 64)
        Me.txtLot.MaxLength = 45
        Me.txtLot.Name = "txtLot"
        Me.txtLot.Size = New System.Drawing.Size(239, 30)
        Me.txtLot.TabIndex = 306
        Me.txtLot.UseSelectable = True
        'Label60
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(497, 68)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(42, 21)
        Me.Label60.TabIndex = 307
        Me.Label60.Text = "Lot : "
        'txtBlock
        Me.txtBlock.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtBlock.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtBlock.Location = New System.Drawing.Point(539, 26)
        Me.txtBlock.MaxLength = 45
        Me.txtBlock.Name = "txtBlock"
        Me.txtBlock.Size = New System.Drawing.Size(239, 30)
        Me.txtBlock.TabIndex = 304
        Me.txtBlock.UseSelectable = True
        'Label59
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(481, 30)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(58, 21)
        Me.Label59.TabIndex = 305
        Me.Label59.Text = "Block : "
        'txtPhase
        Me.txtPhase.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtPhase.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtPhase.Location = New System.Drawing.Point(165, 64)
        Me.txtPhase.MaxLength = 45
        Me.txtPhase.Name = "txtPhase"
        Me.txtPhase.Size = New System.Drawing.Size(235, 30)
        Me.txtPhase.TabIndex = 302
        Me.txtPhase.UseSelectable = True
        'Label58
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(100, 68)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(62, 21)
        Me.Label58.TabIndex = 303
        Me.Label58.Text = "Phase : "
        'Label55
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(15, 30)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(147, 21)
        Me.Label55.TabIndex = 301
        Me.Label55.Text = "Subdivision Name : "
        'GroupBox11
        Me.GroupBox11.BackColor = System.Drawing.Color.White
        Me.GroupBox11.Controls.Add(Me.lblCompleteAddress)
        Me.GroupBox11.Controls.Add(Me.txtProvince_Household)
        Me.GroupBox11.Controls.Add(Me.Label48)
        Me.GroupBox11.Controls.Add(Me.txtMunicipality_Household)
        Me.GroupBox11.Controls.Add(Me.Label49)
        Me.GroupBox11.Controls.Add(Me.txtBarangay_Household)
        Me.GroupBox11.Controls.Add(Me.Label50)
        Me.GroupBox11.Controls.Add(Me.txtPurok_Household)
        Me.GroupBox11.Controls.Add(Me.txtHouseNumber_Household)
        Me.GroupBox11.Controls.Add(Me.Label52)
        Me.GroupBox11.Controls.Add(Me.Label53)
        Me.GroupBox11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox11.Location = New System.Drawing.Point(17, 154)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(807, 135)
        Me.GroupBox11.TabIndex = 277
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Household Address"
        'lblCompleteAddress
        Me.lblCompleteAddress.AutoSize = True
        Me.lblCompleteAddress.Location = New System.Drawing.Point(435, 100)
        Me.lblCompleteAddress.Name = "lblCompleteAddress"
        Me.lblCompleteAddress.Size = New System.Drawing.Size(0, 17)
        Me.lblCompleteAddress.TabIndex = 291
        'txtProvince_Household
        Me.txtProvince_Household.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtProvince_Household.FormattingEnabled = True
        Me.txtProvince_Household.Location = New System.Drawing.Point(539, 59)
        Me.txtProvince_Household.Name = "txtProvince_Household"
        Me.txtProvince_Household.Size = New System.Drawing.Size(239, 33)
        Me.txtProvince_Household.TabIndex = 290
        'Label48
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(460, 63)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(77, 21)
        Me.Label48.TabIndex = 289
        Me.Label48.Text = "Province :"
        'txtMunicipality_Household
        Me.txtMunicipality_Household.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtMunicipality_Household.FormattingEnabled = True
        Me.txtMunicipality_Household.Location = New System.Drawing.Point(539, 25)
        Me.txtMunicipality_Household.Name = "txtMunicipality_Household"
        Me.txtMunicipality_Household.Size = New System.Drawing.Size(239, 33)
        Me.txtMunicipality_Household.TabIndex = 288
        'Label49
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(433, 30)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(106, 21)
        Me.Label49.TabIndex = 287
        Me.Label49.Text = "Municipality : "
        'txtBarangay_Household
        Me.txtBarangay_Household.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtBarangay_Household.FormattingEnabled = True
        Me.txtBarangay_Household.Location = New System.Drawing.Point(165, 93)
        Me.txtBarangay_Household.Name = "txtBarangay_Household"
        Me.txtBarangay_Household.Size = New System.Drawing.Size(235, 33)
        Me.txtBarangay_Household.TabIndex = 286
        'Label50
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(73, 98)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(89, 21)
        Me.Label50.TabIndex = 285
        Me.Label50.Text = "Barangay : "
        'txtPurok_Household
        Me.txtPurok_Household.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtPurok_Household.FormattingEnabled = True
        Me.txtPurok_Household.Location = New System.Drawing.Point(165, 59)
        Me.txtPurok_Household.Name = "txtPurok_Household"
        Me.txtPurok_Household.Size = New System.Drawing.Size(235, 33)
        Me.txtPurok_Household.TabIndex = 282
        'txtHouseNumber_Household
        Me.txtHouseNumber_Household.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtHouseNumber_Household.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtHouseNumber_Household.Location = New System.Drawing.Point(165, 25)
        Me.txtHouseNumber_Household.MaxLength = 45
        Me.txtHouseNumber_Household.Name = "txtHouseNumber_Household"
        Me.txtHouseNumber_Household.Size = New System.Drawing.Size(235, 30)
        Me.txtHouseNumber_Household.TabIndex = 261
        Me.txtHouseNumber_Household.UseSelectable = True
        'Label52
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(60, 64)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(102, 21)
        Me.Label52.TabIndex = 269
        Me.Label52.Text = "Sitio / Purok :"
        'Label53
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(40, 30)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(122, 21)
        Me.Label53.TabIndex = 268
        Me.Label53.Text = "House Number :"
        'Panel13
        Me.Panel13.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel13.Location = New System.Drawing.Point(15, 1296)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(977, 37)
        Me.Panel13.TabIndex = 288
        'Panel14
        Me.Panel14.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel14.Controls.Add(Me.Label51)
        Me.Panel14.Controls.Add(Me.lblHouseHoldNumber)
        Me.Panel14.Controls.Add(Me.Label57)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel14.Location = New System.Drawing.Point(15, 15)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(977, 37)
        Me.Panel14.TabIndex = 285
        'Label51
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label51.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(572, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(248, 30)
        Me.Label51.TabIndex = 4
        Me.Label51.Text = "HOUSEHOLD NUMBER : "
        'lblHouseHoldNumber
        Me.lblHouseHoldNumber.AutoSize = True
        Me.lblHouseHoldNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblHouseHoldNumber.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblHouseHoldNumber.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHouseHoldNumber.ForeColor = System.Drawing.Color.White
        Me.lblHouseHoldNumber.Location = New System.Drawing.Point(820, 0)
        Me.lblHouseHoldNumber.Name = "lblHouseHoldNumber"
        Me.lblHouseHoldNumber.Size = New System.Drawing.Size(157, 30)
        Me.lblHouseHoldNumber.TabIndex = 3
        Me.lblHouseHoldNumber.Text = "200000000000"
        'Label57
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(11, 2)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(247, 30)
        Me.Label57.TabIndex = 2
        Me.Label57.Text = "HOUSEHOLD FORM"
        'GroupBox17
        Me.GroupBox17.BackColor = System.Drawing.Color.White
        Me.GroupBox17.Controls.Add(Me.txtFamilyName)
        Me.GroupBox17.Controls.Add(Me.Label92)
        Me.GroupBox17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox17.Location = New System.Drawing.Point(17, 58)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(807, 90)
        Me.GroupBox17.TabIndex = 269
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Household Information"
        'txtFamilyName
        Me.txtFamilyName.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtFamilyName.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtFamilyName.Location = New System.Drawing.Point(165, 36)
        Me.txtFamilyName.MaxLength = 99
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Size = New System.Drawing.Size(613, 30)
        Me.txtFamilyName.TabIndex = 261
        Me.txtFamilyName.UseSelectable = True
        Me.txtFamilyName.WaterMark = "Family Name here..."
        Me.txtFamilyName.WaterMarkColor = System.Drawing.Color.DarkCyan
        'Label92
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(51, 40)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(111, 21)
        Me.Label92.TabIndex = 268
        Me.Label92.Text = "Family Name :"
        'Label94
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Location = New System.Drawing.Point(15, 1290)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(38, 21)
        Me.Label94.TabIndex = 297
        Me.Label94.Text = "____"
    End Sub
End Class
