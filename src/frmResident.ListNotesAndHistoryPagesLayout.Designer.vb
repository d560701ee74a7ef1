Partial Class frmResident
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents txtSubdivisionname As System.Windows.Forms.ComboBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents pnlSearchResident As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents lblSelectedresidentNumber As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents dgvSelectedResident As System.Windows.Forms.DataGridView
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents dgvinfo As System.Windows.Forms.DataGridView
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents lblSelectedHouseHoldNumber As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents dgvInfo2 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents lblSelectedHouseHoldNumber_List As System.Windows.Forms.Label
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents txtContactPersonNumber As MetroFramework.Controls.MetroTextBox
    Friend WithEvents txtContactpersonName As MetroFramework.Controls.MetroTextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtDisability As System.Windows.Forms.ComboBox
    Friend WithEvents txtHypertension As System.Windows.Forms.ComboBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txtdialysis As System.Windows.Forms.ComboBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txtTB As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtDiabetic As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txttypeofcancer As System.Windows.Forms.ComboBox
    Friend WithEvents txtcancer As System.Windows.Forms.ComboBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents txtVaccine As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtVaccinated As System.Windows.Forms.ComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TXTethnicity As System.Windows.Forms.ComboBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txt4ps As System.Windows.Forms.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtProvince As System.Windows.Forms.ComboBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtMunicipality As System.Windows.Forms.ComboBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtBarangay As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtSitio As System.Windows.Forms.ComboBox
    Friend WithEvents txtHourNo As MetroFramework.Controls.MetroTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        'TabPage4
        Me.TabPage4.Controls.Add(Me.GroupBox13)
        Me.TabPage4.Location = New System.Drawing.Point(4, 26)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1030, 901)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Resident List"
        Me.TabPage4.UseVisualStyleBackColor = True
        'GroupBox13
        Me.GroupBox13.Controls.Add(Me.Panel15)
        Me.GroupBox13.Controls.Add(Me.Panel34)
        Me.GroupBox13.Controls.Add(Me.Panel35)
        Me.GroupBox13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox13.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.GroupBox13.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(1024, 895)
        Me.GroupBox13.TabIndex = 273
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Resident List"
        'Panel15
        Me.Panel15.Controls.Add(Me.dgvInfo2)
        Me.Panel15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel15.Location = New System.Drawing.Point(3, 76)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Padding = New System.Windows.Forms.Padding(15)
        Me.Panel15.Size = New System.Drawing.Size(1018, 816)
        Me.Panel15.TabIndex = 294
        'dgvInfo2
        Me.dgvInfo2.AllowUserToAddRows = False
        Me.dgvInfo2.AllowUserToDeleteRows = False
        Me.dgvInfo2.AllowUserToResizeRows = False
        Me.dgvInfo2.BackgroundColor = System.Drawing.Color.White
        Me.dgvInfo2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvInfo2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column7, Me.Column5, Me.Column6, Me.Column9})
        Me.dgvInfo2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo2.Location = New System.Drawing.Point(15, 15)
        Me.dgvInfo2.MultiSelect = False
        Me.dgvInfo2.Name = "dgvInfo2"
        Me.dgvInfo2.ReadOnly = True
        Me.dgvInfo2.RowHeadersVisible = False
        Me.dgvInfo2.RowHeadersWidth = 30
        Me.dgvInfo2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvInfo2.Size = New System.Drawing.Size(988, 786)
        Me.dgvInfo2.TabIndex = 54
        'Column7
        Me.Column7.HeaderText = "Add Info"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        'Column5
        Me.Column5.HeaderText = "Edit"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        'Column6
        Me.Column6.HeaderText = "Remove"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        'Column9
        Me.Column9.HeaderText = "View"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        'Panel34
        Me.Panel34.BackColor = System.Drawing.Color.White
        Me.Panel34.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel34.Location = New System.Drawing.Point(3, 71)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(1018, 5)
        Me.Panel34.TabIndex = 293
        'Panel35
        Me.Panel35.Controls.Add(Me.Button9)
        Me.Panel35.Controls.Add(Me.Label118)
        Me.Panel35.Controls.Add(Me.txtSearchName)
        Me.Panel35.Controls.Add(Me.Label67)
        Me.Panel35.Controls.Add(Me.lblSelectedHouseHoldNumber_List)
        Me.Panel35.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel35.Location = New System.Drawing.Point(3, 21)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(1018, 50)
        Me.Panel35.TabIndex = 292
        'Button9
        Me.Button9.BackColor = System.Drawing.Color.DarkCyan
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(360, 9)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(100, 33)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "SEARCH"
        Me.Button9.UseVisualStyleBackColor = False
        'Label118
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Black
        Me.Label118.Location = New System.Drawing.Point(12, 17)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(60, 17)
        Me.Label118.TabIndex = 254
        Me.Label118.Text = "Search : "
        'txtSearchName
        Me.txtSearchName.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearchName.Location = New System.Drawing.Point(72, 9)
        Me.txtSearchName.Name = "txtSearchName"
        Me.txtSearchName.Size = New System.Drawing.Size(282, 33)
        Me.txtSearchName.TabIndex = 7
        'Label67
        Me.Label67.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label67.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(649, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(212, 50)
        Me.Label67.TabIndex = 6
        Me.Label67.Text = "RESIDENT NUMBER :"
        'lblSelectedHouseHoldNumber_List
        Me.lblSelectedHouseHoldNumber_List.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblSelectedHouseHoldNumber_List.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectedHouseHoldNumber_List.ForeColor = System.Drawing.Color.Black
        Me.lblSelectedHouseHoldNumber_List.Location = New System.Drawing.Point(861, 0)
        Me.lblSelectedHouseHoldNumber_List.Name = "lblSelectedHouseHoldNumber_List"
        Me.lblSelectedHouseHoldNumber_List.Size = New System.Drawing.Size(157, 50)
        Me.lblSelectedHouseHoldNumber_List.TabIndex = 5
        Me.lblSelectedHouseHoldNumber_List.Text = "000000000000"
        'TabPage5
        Me.TabPage5.Controls.Add(Me.Panel26)
        Me.TabPage5.Location = New System.Drawing.Point(4, 26)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1030, 901)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Additional Info"
        Me.TabPage5.UseVisualStyleBackColor = True
        'Panel26
        Me.Panel26.AutoScroll = True
        Me.Panel26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel26.Controls.Add(Me.Button5)
        Me.Panel26.Controls.Add(Me.GroupBox15)
        Me.Panel26.Controls.Add(Me.GroupBox16)
        Me.Panel26.Controls.Add(Me.Button4)
        Me.Panel26.Controls.Add(Me.Panel27)
        Me.Panel26.Controls.Add(Me.Panel28)
        Me.Panel26.Controls.Add(Me.GroupBox22)
        Me.Panel26.Controls.Add(Me.Label111)
        Me.Panel26.Controls.Add(Me.lblAdditonalInfoEntry)
        Me.Panel26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel26.Location = New System.Drawing.Point(3, 3)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Padding = New System.Windows.Forms.Padding(15)
        Me.Panel26.Size = New System.Drawing.Size(1024, 895)
        Me.Panel26.TabIndex = 274
        'Button5
        Me.Button5.BackColor = System.Drawing.Color.DarkCyan
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(504, 430)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(157, 48)
        Me.Button5.TabIndex = 293
        Me.Button5.Text = "CANCEL"
        Me.Button5.UseVisualStyleBackColor = False
        'GroupBox15
        Me.GroupBox15.BackColor = System.Drawing.Color.White
        Me.GroupBox15.Controls.Add(Me.Panel29)
        Me.GroupBox15.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox15.Location = New System.Drawing.Point(17, 484)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(10)
        Me.GroupBox15.Size = New System.Drawing.Size(807, 340)
        Me.GroupBox15.TabIndex = 292
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Additional Information List"
        'Panel29
        Me.Panel29.Controls.Add(Me.dgvAdditionalInfoResident)
        Me.Panel29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel29.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Panel29.Location = New System.Drawing.Point(10, 28)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(787, 302)
        Me.Panel29.TabIndex = 0
        'dgvAdditionalInfoResident
        Me.dgvAdditionalInfoResident.AllowUserToAddRows = False
        Me.dgvAdditionalInfoResident.AllowUserToDeleteRows = False
        Me.dgvAdditionalInfoResident.AllowUserToResizeRows = False
        Me.dgvAdditionalInfoResident.BackgroundColor = System.Drawing.Color.White
        Me.dgvAdditionalInfoResident.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAdditionalInfoResident.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column8, Me.AdditionalEdit, Me.AdditionalRemove})
        Me.dgvAdditionalInfoResident.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvAdditionalInfoResident.Location = New System.Drawing.Point(0, 0)
        Me.dgvAdditionalInfoResident.MultiSelect = False
        Me.dgvAdditionalInfoResident.Name = "dgvAdditionalInfoResident"
        Me.dgvAdditionalInfoResident.ReadOnly = True
        Me.dgvAdditionalInfoResident.RowHeadersVisible = False
        Me.dgvAdditionalInfoResident.RowHeadersWidth = 30
        Me.dgvAdditionalInfoResident.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAdditionalInfoResident.Size = New System.Drawing.Size(787, 302)
        Me.dgvAdditionalInfoResident.TabIndex = 0
        'Column8
        Me.Column8.HeaderText = "View"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        'AdditionalEdit
        Me.AdditionalEdit.HeaderText = "Edit"
        Me.AdditionalEdit.Name = "AdditionalEdit"
        Me.AdditionalEdit.ReadOnly = True
        'AdditionalRemove
        Me.AdditionalRemove.HeaderText = "Remove"
        Me.AdditionalRemove.Name = "AdditionalRemove"
        Me.AdditionalRemove.ReadOnly = True
        'GroupBox16
        Me.GroupBox16.BackColor = System.Drawing.Color.White
        Me.GroupBox16.Controls.Add(Me.txtMedicalCondition)
        Me.GroupBox16.Controls.Add(Me.Label114)
        Me.GroupBox16.Controls.Add(Me.txtCategory)
        Me.GroupBox16.Controls.Add(Me.Label113)
        Me.GroupBox16.Controls.Add(Me.LinkLabel1)
        Me.GroupBox16.Controls.Add(Me.Label69)
        Me.GroupBox16.Controls.Add(Me.txtAdditonalInfo_MName)
        Me.GroupBox16.Controls.Add(Me.Label70)
        Me.GroupBox16.Controls.Add(Me.txtAdditonalInfo_LName)
        Me.GroupBox16.Controls.Add(Me.Label71)
        Me.GroupBox16.Controls.Add(Me.txtAdditonalInfo_GName)
        Me.GroupBox16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox16.Location = New System.Drawing.Point(17, 58)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(807, 190)
        Me.GroupBox16.TabIndex = 290
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Resident Information"
        'txtMedicalCondition
        Me.txtMedicalCondition.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtMedicalCondition.FormattingEnabled = True
        Me.txtMedicalCondition.Location = New System.Drawing.Point(560, 125)
        Me.txtMedicalCondition.Name = "txtMedicalCondition"
        Me.txtMedicalCondition.Size = New System.Drawing.Size(215, 33)
        Me.txtMedicalCondition.TabIndex = 309
        Me.txtMedicalCondition.Visible = False
        'Label114
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label114.ForeColor = System.Drawing.Color.Black
        Me.Label114.Location = New System.Drawing.Point(408, 130)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(0, 21)
        Me.Label114.TabIndex = 308
        'txtCategory
        Me.txtCategory.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtCategory.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtCategory.Location = New System.Drawing.Point(149, 127)
        Me.txtCategory.MaxLength = 45
        Me.txtCategory.Name = "txtCategory"
        Me.txtCategory.Size = New System.Drawing.Size(240, 30)
        Me.txtCategory.TabIndex = 307
        Me.txtCategory.UseSelectable = True
        'Label113
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label113.ForeColor = System.Drawing.Color.Black
        Me.Label113.Location = New System.Drawing.Point(62, 131)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(78, 21)
        Me.Label113.TabIndex = 306
        Me.Label113.Text = "Category :"
        'LinkLabel1
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(620, 163)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(155, 17)
        Me.LinkLabel1.TabIndex = 305
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "View Resident Information"
        'Label69
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(29, 97)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(111, 21)
        Me.Label69.TabIndex = 270
        Me.Label69.Text = "Middle Name :"
        'txtAdditonalInfo_MName
        Me.txtAdditonalInfo_MName.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtAdditonalInfo_MName.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtAdditonalInfo_MName.Location = New System.Drawing.Point(149, 93)
        Me.txtAdditonalInfo_MName.MaxLength = 99
        Me.txtAdditonalInfo_MName.Name = "txtAdditonalInfo_MName"
        Me.txtAdditonalInfo_MName.Size = New System.Drawing.Size(626, 30)
        Me.txtAdditonalInfo_MName.TabIndex = 265
        Me.txtAdditonalInfo_MName.UseSelectable = True
        'Label70
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(48, 29)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(91, 21)
        Me.Label70.TabIndex = 268
        Me.Label70.Text = "Last Name :"
        'txtAdditonalInfo_LName
        Me.txtAdditonalInfo_LName.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtAdditonalInfo_LName.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtAdditonalInfo_LName.Location = New System.Drawing.Point(149, 25)
        Me.txtAdditonalInfo_LName.MaxLength = 99
        Me.txtAdditonalInfo_LName.Name = "txtAdditonalInfo_LName"
        Me.txtAdditonalInfo_LName.Size = New System.Drawing.Size(626, 30)
        Me.txtAdditonalInfo_LName.TabIndex = 263
        Me.txtAdditonalInfo_LName.UseSelectable = True
        'Label71
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(35, 63)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(104, 21)
        Me.Label71.TabIndex = 269
        Me.Label71.Text = "Given Name :"
        'txtAdditonalInfo_GName
        Me.txtAdditonalInfo_GName.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtAdditonalInfo_GName.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtAdditonalInfo_GName.Location = New System.Drawing.Point(149, 59)
        Me.txtAdditonalInfo_GName.MaxLength = 99
        Me.txtAdditonalInfo_GName.Name = "txtAdditonalInfo_GName"
        Me.txtAdditonalInfo_GName.Size = New System.Drawing.Size(626, 30)
        Me.txtAdditonalInfo_GName.TabIndex = 264
        Me.txtAdditonalInfo_GName.UseSelectable = True
        'Button4
        Me.Button4.BackColor = System.Drawing.Color.DarkCyan
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(667, 430)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(157, 48)
        Me.Button4.TabIndex = 291
        Me.Button4.Text = "SAVE RESIDENT ADDITIONAL INFO"
        Me.Button4.UseVisualStyleBackColor = False
        'Panel27
        Me.Panel27.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel27.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel27.Location = New System.Drawing.Point(15, 843)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(994, 37)
        Me.Panel27.TabIndex = 288
        'Panel28
        Me.Panel28.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel28.Controls.Add(Me.Label72)
        Me.Panel28.Controls.Add(Me.lblAdditionalInforesidentID)
        Me.Panel28.Controls.Add(Me.Label74)
        Me.Panel28.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel28.Location = New System.Drawing.Point(15, 15)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(994, 37)
        Me.Panel28.TabIndex = 285
        'Label72
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.Transparent
        Me.Label72.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label72.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(619, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(218, 30)
        Me.Label72.TabIndex = 4
        Me.Label72.Text = "RESIDENT NUMBER : "
        'lblAdditionalInforesidentID
        Me.lblAdditionalInforesidentID.AutoSize = True
        Me.lblAdditionalInforesidentID.BackColor = System.Drawing.Color.Transparent
        Me.lblAdditionalInforesidentID.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblAdditionalInforesidentID.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdditionalInforesidentID.ForeColor = System.Drawing.Color.White
        Me.lblAdditionalInforesidentID.Location = New System.Drawing.Point(837, 0)
        Me.lblAdditionalInforesidentID.Name = "lblAdditionalInforesidentID"
        Me.lblAdditionalInforesidentID.Size = New System.Drawing.Size(157, 30)
        Me.lblAdditionalInforesidentID.TabIndex = 3
        Me.lblAdditionalInforesidentID.Text = "000000000000"
        'Label74
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(11, 2)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(256, 30)
        Me.Label74.TabIndex = 2
        Me.Label74.Text = "ADDITIONAL INFORMATION"
        'GroupBox22
        Me.GroupBox22.BackColor = System.Drawing.Color.White
        Me.GroupBox22.Controls.Add(Me.txtAdditioanInfo)
        Me.GroupBox22.Controls.Add(Me.PictureBox1)
        Me.GroupBox22.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox22.Location = New System.Drawing.Point(17, 254)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(807, 170)
        Me.GroupBox22.TabIndex = 289
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Additional Information"
        'txtAdditioanInfo
        Me.txtAdditioanInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAdditioanInfo.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdditioanInfo.Location = New System.Drawing.Point(80, 25)
        Me.txtAdditioanInfo.Multiline = True
        Me.txtAdditioanInfo.Name = "txtAdditioanInfo"
        Me.txtAdditioanInfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAdditioanInfo.Size = New System.Drawing.Size(695, 130)
        Me.txtAdditioanInfo.TabIndex = 0
        'PictureBox1
        Me.PictureBox1.Location = New System.Drawing.Point(20, 25)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        'Label111
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(15, 830)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(0, 17)
        Me.Label111.TabIndex = 294
        'lblAdditonalInfoEntry
        Me.lblAdditonalInfoEntry.AutoSize = True
        Me.lblAdditonalInfoEntry.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.lblAdditonalInfoEntry.ForeColor = System.Drawing.Color.Black
        Me.lblAdditonalInfoEntry.Location = New System.Drawing.Point(20, 443)
        Me.lblAdditonalInfoEntry.Name = "lblAdditonalInfoEntry"
        Me.lblAdditonalInfoEntry.Size = New System.Drawing.Size(37, 21)
        Me.lblAdditonalInfoEntry.TabIndex = 295
        Me.lblAdditonalInfoEntry.Text = "000"
        'TabPage6
        Me.TabPage6.Controls.Add(Me.Panel30)
        Me.TabPage6.Location = New System.Drawing.Point(4, 26)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1030, 901)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Household History"
        Me.TabPage6.UseVisualStyleBackColor = True
        'Panel30
        Me.Panel30.AutoScroll = True
        Me.Panel30.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel30.Controls.Add(Me.GroupBox18)
        Me.Panel30.Controls.Add(Me.GroupBox19)
        Me.Panel30.Controls.Add(Me.Button6)
        Me.Panel30.Controls.Add(Me.Panel31)
        Me.Panel30.Controls.Add(Me.Panel32)
        Me.Panel30.Controls.Add(Me.GroupBox23)
        Me.Panel30.Controls.Add(Me.Label101)
        Me.Panel30.Controls.Add(Me.lblHouseholdEntry)
        Me.Panel30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel30.Location = New System.Drawing.Point(3, 3)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Padding = New System.Windows.Forms.Padding(15)
        Me.Panel30.Size = New System.Drawing.Size(1024, 895)
        Me.Panel30.TabIndex = 274
        'GroupBox18
        Me.GroupBox18.BackColor = System.Drawing.Color.White
        Me.GroupBox18.Controls.Add(Me.Panel33)
        Me.GroupBox18.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox18.Location = New System.Drawing.Point(17, 725)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Padding = New System.Windows.Forms.Padding(10)
        Me.GroupBox18.Size = New System.Drawing.Size(777, 540)
        Me.GroupBox18.TabIndex = 294
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Household History List"
        'Panel33
        Me.Panel33.Controls.Add(Me.DataGridView1)
        Me.Panel33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel33.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Panel33.Location = New System.Drawing.Point(10, 28)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(757, 502)
        Me.Panel33.TabIndex = 0
        'DataGridView1
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HouseHoldEdit_History, Me.HouseHoldRemove_History})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowHeadersWidth = 30
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(757, 502)
        Me.DataGridView1.TabIndex = 0
        'HouseHoldEdit_History
        Me.HouseHoldEdit_History.HeaderText = "Edit"
        Me.HouseHoldEdit_History.Name = "HouseHoldEdit_History"
        Me.HouseHoldEdit_History.ReadOnly = True
        'HouseHoldRemove_History
        Me.HouseHoldRemove_History.HeaderText = "Remove"
        Me.HouseHoldRemove_History.Name = "HouseHoldRemove_History"
        Me.HouseHoldRemove_History.ReadOnly = True
        'GroupBox19
        Me.GroupBox19.BackColor = System.Drawing.Color.White
        Me.GroupBox19.Controls.Add(Me.TextBox2)
        Me.GroupBox19.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox19.Location = New System.Drawing.Point(17, 160)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(777, 480)
        Me.GroupBox19.TabIndex = 293
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Household History Information"
        'TextBox2
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(20, 25)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(737, 435)
        Me.TextBox2.TabIndex = 0
        'Button6
        Me.Button6.BackColor = System.Drawing.Color.DarkCyan
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(637, 646)
        Me.Button6.Name = "Button6"
    End Sub
End Class
