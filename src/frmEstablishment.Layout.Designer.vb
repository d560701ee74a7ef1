Partial Class frmEstablishment
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEstablishment))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.lblEstablishmentNumber = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.lblUSer = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.dgvinfo = New System.Windows.Forms.DataGridView()
        Me.EstablishmentAddContact = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.EstablishmentEdit = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.EstablishmentRemove = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtNoofEmployee = New MetroFramework.Controls.MetroTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtSector = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtCategory = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnHouseHold = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.txtZipCode = New MetroFramework.Controls.MetroTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtProvince = New System.Windows.Forms.ComboBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtMunicipality = New System.Windows.Forms.ComboBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtBarangay = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtCompleteAddress = New MetroFramework.Controls.MetroTextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.txtEstablishmentName = New MetroFramework.Controls.MetroTextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.dgvContactPerson = New System.Windows.Forms.DataGridView()
        Me.EditContactPerson = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.RemoveContactPerson = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.txtContactContactNumber = New MetroFramework.Controls.MetroTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtContactGender = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtContactName = New MetroFramework.Controls.MetroTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtPosition = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.MetroTextBox1 = New MetroFramework.Controls.MetroTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.dgvOwner = New System.Windows.Forms.DataGridView()
        Me.EditOwner = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.RemoveOwner = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.txtOwnerContactNumber = New MetroFramework.Controls.MetroTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtOwnerGender = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtOwnerName = New MetroFramework.Controls.MetroTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel5.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel25.SuspendLayout()
        CType(Me.dgvinfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.dgvContactPerson, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.dgvOwner, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 62)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1284, 5)
        Me.Panel2.TabIndex = 270
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel5.Controls.Add(Me.Panel8)
        Me.Panel5.Controls.Add(Me.PictureBox5)
        Me.Panel5.Controls.Add(Me.lblAddress)
        Me.Panel5.Controls.Add(Me.lblUSer)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1284, 62)
        Me.Panel5.TabIndex = 269
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label51)
        Me.Panel8.Controls.Add(Me.lblEstablishmentNumber)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel8.Location = New System.Drawing.Point(811, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(473, 62)
        Me.Panel8.TabIndex = 255
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(23, 14)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(276, 30)
        Me.Label51.TabIndex = 4
        Me.Label51.Text = "ESTABLISHMENT NUMBER :"
        '
        'lblEstablishmentNumber
        '
        Me.lblEstablishmentNumber.AutoSize = True
        Me.lblEstablishmentNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblEstablishmentNumber.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstablishmentNumber.ForeColor = System.Drawing.Color.White
        Me.lblEstablishmentNumber.Location = New System.Drawing.Point(301, 14)
        Me.lblEstablishmentNumber.Name = "lblEstablishmentNumber"
        Me.lblEstablishmentNumber.Size = New System.Drawing.Size(157, 30)
        Me.lblEstablishmentNumber.TabIndex = 3
        Me.lblEstablishmentNumber.Text = "000000000000"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Location = New System.Drawing.Point(3, 4)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(66, 50)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 254
        Me.PictureBox5.TabStop = False
        '
        'lblAddress
        '
        Me.lblAddress.AutoSize = True
        Me.lblAddress.BackColor = System.Drawing.Color.Transparent
        Me.lblAddress.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress.ForeColor = System.Drawing.Color.White
        Me.lblAddress.Location = New System.Drawing.Point(75, 42)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(227, 17)
        Me.lblAddress.TabIndex = 253
        Me.lblAddress.Text = "BARANGAY MANAGEMENT SYSTEM"
        '
        'lblUSer
        '
        Me.lblUSer.AutoSize = True
        Me.lblUSer.BackColor = System.Drawing.Color.Transparent
        Me.lblUSer.Font = New System.Drawing.Font("Segoe UI", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUSer.ForeColor = System.Drawing.Color.White
        Me.lblUSer.Location = New System.Drawing.Point(70, 2)
        Me.lblUSer.Name = "lblUSer"
        Me.lblUSer.Size = New System.Drawing.Size(487, 45)
        Me.lblUSer.TabIndex = 2
        Me.lblUSer.Text = "ESTABLISHMENT FORM PANEL"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 1028)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1284, 5)
        Me.Panel3.TabIndex = 272
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 1033)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1284, 28)
        Me.Panel1.TabIndex = 271
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(149, 67)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(5, 961)
        Me.Panel6.TabIndex = 274
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.Panel7)
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(0, 67)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel4.Size = New System.Drawing.Size(149, 961)
        Me.Panel4.TabIndex = 273
        '
        'Panel7
        '
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(10, 57)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(129, 5)
        Me.Panel7.TabIndex = 276
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.DarkCyan
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(10, 10)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(129, 47)
        Me.Button2.TabIndex = 275
        Me.Button2.Text = "ADD ESTABLISHMENT"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.TabControl1)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Panel9.Location = New System.Drawing.Point(154, 67)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Padding = New System.Windows.Forms.Padding(15)
        Me.Panel9.Size = New System.Drawing.Size(1130, 961)
        Me.Panel9.TabIndex = 275
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(15, 15)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1100, 931)
        Me.TabControl1.TabIndex = 272
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1092, 901)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Establishment List"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Panel25)
        Me.GroupBox6.Controls.Add(Me.Panel23)
        Me.GroupBox6.Controls.Add(Me.Panel24)
        Me.GroupBox6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox6.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.GroupBox6.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(1086, 895)
        Me.GroupBox6.TabIndex = 272
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "List"
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.SystemColors.Control
        Me.Panel25.Controls.Add(Me.dgvinfo)
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel25.Location = New System.Drawing.Point(3, 61)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Padding = New System.Windows.Forms.Padding(15)
        Me.Panel25.Size = New System.Drawing.Size(1080, 831)
        Me.Panel25.TabIndex = 294
        '
        'dgvinfo
        '
        Me.dgvinfo.AllowUserToAddRows = False
        Me.dgvinfo.AllowUserToDeleteRows = False
        Me.dgvinfo.AllowUserToResizeRows = False
        Me.dgvinfo.BackgroundColor = System.Drawing.Color.White
        Me.dgvinfo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvinfo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EstablishmentAddContact, Me.EstablishmentEdit, Me.EstablishmentRemove})
        Me.dgvinfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvinfo.Location = New System.Drawing.Point(15, 15)
        Me.dgvinfo.MultiSelect = False
        Me.dgvinfo.Name = "dgvinfo"
        Me.dgvinfo.ReadOnly = True
        Me.dgvinfo.RowHeadersVisible = False
        Me.dgvinfo.RowHeadersWidth = 30
        Me.dgvinfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvinfo.Size = New System.Drawing.Size(1050, 801)
        Me.dgvinfo.TabIndex = 54
        '
        'EstablishmentAddContact
        '
        Me.EstablishmentAddContact.HeaderText = "Add Contact"
        Me.EstablishmentAddContact.Name = "EstablishmentAddContact"
        Me.EstablishmentAddContact.ReadOnly = True
        '
        'EstablishmentEdit
        '
        Me.EstablishmentEdit.HeaderText = "Edit"
        Me.EstablishmentEdit.Name = "EstablishmentEdit"
        Me.EstablishmentEdit.ReadOnly = True
        Me.EstablishmentEdit.Width = 50
        '
        'EstablishmentRemove
        '
        Me.EstablishmentRemove.HeaderText = "Remove"
        Me.EstablishmentRemove.Name = "EstablishmentRemove"
        Me.EstablishmentRemove.ReadOnly = True
        Me.EstablishmentRemove.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EstablishmentRemove.Width = 75
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.White
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel23.Location = New System.Drawing.Point(3, 56)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(1080, 5)
        Me.Panel23.TabIndex = 293
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.SystemColors.Control
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel24.Location = New System.Drawing.Point(3, 21)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(1080, 35)
        Me.Panel24.TabIndex = 292
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel12)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1092, 901)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Add Establishment Form"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel12
        '
        Me.Panel12.AutoScroll = True
        Me.Panel12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel12.Controls.Add(Me.GroupBox2)
        Me.Panel12.Controls.Add(Me.GroupBox1)
        Me.Panel12.Controls.Add(Me.btnHouseHold)
        Me.Panel12.Controls.Add(Me.GroupBox9)
        Me.Panel12.Controls.Add(Me.Panel13)
        Me.Panel12.Controls.Add(Me.Panel14)
        Me.Panel12.Controls.Add(Me.GroupBox17)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(3, 3)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Padding = New System.Windows.Forms.Padding(15)
        Me.Panel12.Size = New System.Drawing.Size(1086, 895)
        Me.Panel12.TabIndex = 274
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Controls.Add(Me.txtNoofEmployee)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 486)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(846, 75)
        Me.GroupBox2.TabIndex = 294
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Other Information"
        '
        'txtNoofEmployee
        '
        '
        '
        '
        Me.txtNoofEmployee.CustomButton.Image = Nothing
        Me.txtNoofEmployee.CustomButton.Location = New System.Drawing.Point(172, 2)
        Me.txtNoofEmployee.CustomButton.Name = ""
        Me.txtNoofEmployee.CustomButton.Size = New System.Drawing.Size(25, 25)
        Me.txtNoofEmployee.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txtNoofEmployee.CustomButton.TabIndex = 1
        Me.txtNoofEmployee.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtNoofEmployee.CustomButton.UseSelectable = True
        Me.txtNoofEmployee.CustomButton.Visible = False
        Me.txtNoofEmployee.DisplayIcon = True
        Me.txtNoofEmployee.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtNoofEmployee.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtNoofEmployee.Icon = CType(resources.GetObject("txtNoofEmployee.Icon"), System.Drawing.Image)
        Me.txtNoofEmployee.Lines = New String(-1) {}
        Me.txtNoofEmployee.Location = New System.Drawing.Point(200, 23)
        Me.txtNoofEmployee.MaxLength = 99
        Me.txtNoofEmployee.Name = "txtNoofEmployee"
        Me.txtNoofEmployee.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNoofEmployee.PromptText = "Employee here..."
        Me.txtNoofEmployee.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNoofEmployee.SelectedText = ""
        Me.txtNoofEmployee.SelectionLength = 0
        Me.txtNoofEmployee.SelectionStart = 0
        Me.txtNoofEmployee.ShortcutsEnabled = True
        Me.txtNoofEmployee.Size = New System.Drawing.Size(200, 30)
        Me.txtNoofEmployee.TabIndex = 294
        Me.txtNoofEmployee.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtNoofEmployee.UseCustomForeColor = True
        Me.txtNoofEmployee.UseSelectable = True
        Me.txtNoofEmployee.WaterMark = "Employee here..."
        Me.txtNoofEmployee.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.txtNoofEmployee.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(13, 26)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(165, 21)
        Me.Label7.TabIndex = 293
        Me.Label7.Text = "Number of Employee :"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.txtSector)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtCategory)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox1.Location = New System.Drawing.Point(17, 403)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(846, 77)
        Me.GroupBox1.TabIndex = 293
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Other Information"
        '
        'txtSector
        '
        Me.txtSector.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtSector.FormattingEnabled = True
        Me.txtSector.Items.AddRange(New Object() {"", "PUBLIC SECTOR", "PRIVATE SECTOR"})
        Me.txtSector.Location = New System.Drawing.Point(609, 23)
        Me.txtSector.Name = "txtSector"
        Me.txtSector.Size = New System.Drawing.Size(200, 33)
        Me.txtSector.TabIndex = 298
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(422, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(186, 21)
        Me.Label4.TabIndex = 297
        Me.Label4.Text = "Sector (Ownership Type) :"
        '
        'txtCategory
        '
        Me.txtCategory.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtCategory.FormattingEnabled = True
        Me.txtCategory.Items.AddRange(New Object() {"", "FOOD", "FACTORY", "SERVICE", "BEVERAGES", "MANUFACTURING", "GOVERNMENT", "RESTAURANT"})
        Me.txtCategory.Location = New System.Drawing.Point(201, 23)
        Me.txtCategory.Name = "txtCategory"
        Me.txtCategory.Size = New System.Drawing.Size(200, 33)
        Me.txtCategory.TabIndex = 296
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(14, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(181, 21)
        Me.Label3.TabIndex = 295
        Me.Label3.Text = "Establishment Category :"
        '
        'btnHouseHold
        '
        Me.btnHouseHold.BackColor = System.Drawing.Color.DarkCyan
        Me.btnHouseHold.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHouseHold.FlatAppearance.BorderSize = 0
        Me.btnHouseHold.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHouseHold.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHouseHold.ForeColor = System.Drawing.Color.White
        Me.btnHouseHold.Location = New System.Drawing.Point(18, 567)
        Me.btnHouseHold.Name = "btnHouseHold"
        Me.btnHouseHold.Size = New System.Drawing.Size(157, 48)
        Me.btnHouseHold.TabIndex = 292
        Me.btnHouseHold.Text = "SAVE ESTABLISHMENT"
        Me.btnHouseHold.UseVisualStyleBackColor = False
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.White
        Me.GroupBox9.Controls.Add(Me.txtZipCode)
        Me.GroupBox9.Controls.Add(Me.Label1)
        Me.GroupBox9.Controls.Add(Me.txtProvince)
        Me.GroupBox9.Controls.Add(Me.Label48)
        Me.GroupBox9.Controls.Add(Me.txtMunicipality)
        Me.GroupBox9.Controls.Add(Me.Label49)
        Me.GroupBox9.Controls.Add(Me.txtBarangay)
        Me.GroupBox9.Controls.Add(Me.Label50)
        Me.GroupBox9.Controls.Add(Me.txtCompleteAddress)
        Me.GroupBox9.Controls.Add(Me.Label53)
        Me.GroupBox9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox9.Location = New System.Drawing.Point(18, 160)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(845, 237)
        Me.GroupBox9.TabIndex = 289
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Address Information"
        '
        'txtZipCode
        '
        '
        '
        '
        Me.txtZipCode.CustomButton.Image = Nothing
        Me.txtZipCode.CustomButton.Location = New System.Drawing.Point(172, 2)
        Me.txtZipCode.CustomButton.Name = ""
        Me.txtZipCode.CustomButton.Size = New System.Drawing.Size(25, 25)
        Me.txtZipCode.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txtZipCode.CustomButton.TabIndex = 1
        Me.txtZipCode.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtZipCode.CustomButton.UseSelectable = True
        Me.txtZipCode.CustomButton.Visible = False
        Me.txtZipCode.DisplayIcon = True
        Me.txtZipCode.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtZipCode.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtZipCode.Icon = CType(resources.GetObject("txtZipCode.Icon"), System.Drawing.Image)
        Me.txtZipCode.Lines = New String(-1) {}
        Me.txtZipCode.Location = New System.Drawing.Point(608, 151)
        Me.txtZipCode.MaxLength = 99
        Me.txtZipCode.Name = "txtZipCode"
        Me.txtZipCode.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtZipCode.PromptText = "Zip Code here..."
        Me.txtZipCode.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtZipCode.SelectedText = ""
        Me.txtZipCode.SelectionLength = 0
        Me.txtZipCode.SelectionStart = 0
        Me.txtZipCode.ShortcutsEnabled = True
        Me.txtZipCode.Size = New System.Drawing.Size(200, 30)
        Me.txtZipCode.TabIndex = 292
        Me.txtZipCode.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtZipCode.UseCustomForeColor = True
        Me.txtZipCode.UseSelectable = True
        Me.txtZipCode.WaterMark = "Zip Code here..."
        Me.txtZipCode.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.txtZipCode.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(525, 151)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 21)
        Me.Label1.TabIndex = 291
        Me.Label1.Text = "Zip Code : "
        '
        'txtProvince
        '
        Me.txtProvince.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtProvince.FormattingEnabled = True
        Me.txtProvince.Location = New System.Drawing.Point(608, 115)
        Me.txtProvince.Name = "txtProvince"
        Me.txtProvince.Size = New System.Drawing.Size(200, 33)
        Me.txtProvince.TabIndex = 290
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(525, 117)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(77, 21)
        Me.Label48.TabIndex = 289
        Me.Label48.Text = "Province :"
        '
        'txtMunicipality
        '
        Me.txtMunicipality.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtMunicipality.FormattingEnabled = True
        Me.txtMunicipality.Location = New System.Drawing.Point(608, 80)
        Me.txtMunicipality.Name = "txtMunicipality"
        Me.txtMunicipality.Size = New System.Drawing.Size(200, 33)
        Me.txtMunicipality.TabIndex = 288
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(501, 83)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(106, 21)
        Me.Label49.TabIndex = 287
        Me.Label49.Text = "Municipality : "
        '
        'txtBarangay
        '
        Me.txtBarangay.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtBarangay.FormattingEnabled = True
        Me.txtBarangay.Location = New System.Drawing.Point(608, 45)
        Me.txtBarangay.Name = "txtBarangay"
        Me.txtBarangay.Size = New System.Drawing.Size(200, 33)
        Me.txtBarangay.TabIndex = 286
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(515, 48)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(89, 21)
        Me.Label50.TabIndex = 285
        Me.Label50.Text = "Barangay : "
        '
        'txtCompleteAddress
        '
        '
        '
        '
        Me.txtCompleteAddress.CustomButton.Image = Nothing
        Me.txtCompleteAddress.CustomButton.Location = New System.Drawing.Point(290, 2)
        Me.txtCompleteAddress.CustomButton.Name = ""
        Me.txtCompleteAddress.CustomButton.Size = New System.Drawing.Size(165, 165)
        Me.txtCompleteAddress.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txtCompleteAddress.CustomButton.TabIndex = 1
        Me.txtCompleteAddress.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtCompleteAddress.CustomButton.UseSelectable = True
        Me.txtCompleteAddress.CustomButton.Visible = False
        Me.txtCompleteAddress.DisplayIcon = True
        Me.txtCompleteAddress.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtCompleteAddress.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtCompleteAddress.Icon = CType(resources.GetObject("txtCompleteAddress.Icon"), System.Drawing.Image)
        Me.txtCompleteAddress.Lines = New String(-1) {}
        Me.txtCompleteAddress.Location = New System.Drawing.Point(17, 45)
        Me.txtCompleteAddress.MaxLength = 45
        Me.txtCompleteAddress.Name = "txtCompleteAddress"
        Me.txtCompleteAddress.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCompleteAddress.PromptText = "Complete address here..."
        Me.txtCompleteAddress.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCompleteAddress.SelectedText = ""
        Me.txtCompleteAddress.SelectionLength = 0
        Me.txtCompleteAddress.SelectionStart = 0
        Me.txtCompleteAddress.ShortcutsEnabled = True
        Me.txtCompleteAddress.Size = New System.Drawing.Size(458, 170)
        Me.txtCompleteAddress.TabIndex = 261
        Me.txtCompleteAddress.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtCompleteAddress.UseCustomForeColor = True
        Me.txtCompleteAddress.UseSelectable = True
        Me.txtCompleteAddress.WaterMark = "Complete address here..."
        Me.txtCompleteAddress.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.txtCompleteAddress.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(22, 21)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(75, 21)
        Me.Label53.TabIndex = 268
        Me.Label53.Text = "Address : "
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel13.Location = New System.Drawing.Point(15, 843)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1056, 37)
        Me.Panel13.TabIndex = 288
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel14.Controls.Add(Me.Label57)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel14.Location = New System.Drawing.Point(15, 15)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1056, 37)
        Me.Panel14.TabIndex = 285
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(11, 2)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(237, 30)
        Me.Label57.TabIndex = 2
        Me.Label57.Text = "ESTABLISHMENT FORM"
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.White
        Me.GroupBox17.Controls.Add(Me.txtEstablishmentName)
        Me.GroupBox17.Controls.Add(Me.Label92)
        Me.GroupBox17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox17.Location = New System.Drawing.Point(17, 55)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(845, 99)
        Me.GroupBox17.TabIndex = 269
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Establishment Information : "
        '
        'txtEstablishmentName
        '
        '
        '
        '
        Me.txtEstablishmentName.CustomButton.Image = Nothing
        Me.txtEstablishmentName.CustomButton.Location = New System.Drawing.Point(517, 2)
        Me.txtEstablishmentName.CustomButton.Name = ""
        Me.txtEstablishmentName.CustomButton.Size = New System.Drawing.Size(25, 25)
        Me.txtEstablishmentName.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txtEstablishmentName.CustomButton.TabIndex = 1
        Me.txtEstablishmentName.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtEstablishmentName.CustomButton.UseSelectable = True
        Me.txtEstablishmentName.CustomButton.Visible = False
        Me.txtEstablishmentName.DisplayIcon = True
        Me.txtEstablishmentName.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtEstablishmentName.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtEstablishmentName.Icon = CType(resources.GetObject("txtEstablishmentName.Icon"), System.Drawing.Image)
        Me.txtEstablishmentName.Lines = New String(-1) {}
        Me.txtEstablishmentName.Location = New System.Drawing.Point(222, 39)
        Me.txtEstablishmentName.MaxLength = 99
        Me.txtEstablishmentName.Name = "txtEstablishmentName"
        Me.txtEstablishmentName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtEstablishmentName.PromptText = "Establishment Name here..."
        Me.txtEstablishmentName.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtEstablishmentName.SelectedText = ""
        Me.txtEstablishmentName.SelectionLength = 0
        Me.txtEstablishmentName.SelectionStart = 0
        Me.txtEstablishmentName.ShortcutsEnabled = True
        Me.txtEstablishmentName.Size = New System.Drawing.Size(545, 30)
        Me.txtEstablishmentName.TabIndex = 261
        Me.txtEstablishmentName.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtEstablishmentName.UseCustomForeColor = True
        Me.txtEstablishmentName.UseSelectable = True
        Me.txtEstablishmentName.WaterMark = "Establishment Name here..."
        Me.txtEstablishmentName.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.txtEstablishmentName.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(34, 39)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(182, 21)
        Me.Label92.TabIndex = 268
        Me.Label92.Text = "Name of  Establishment :"
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Panel11)
        Me.TabPage1.Controls.Add(Me.Panel10)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(15)
        Me.TabPage1.Size = New System.Drawing.Size(1092, 901)
        Me.TabPage1.TabIndex = 3
        Me.TabPage1.Text = "Owner and Representation Information"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(14, 936)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 21)
        Me.Label5.TabIndex = 304
        Me.Label5.Text = "____"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel11.Location = New System.Drawing.Point(15, 942)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1045, 37)
        Me.Panel11.TabIndex = 300
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel10.Controls.Add(Me.Label2)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(15, 15)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1045, 37)
        Me.Panel10.TabIndex = 299
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(11, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(237, 30)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "ESTABLISHMENT FORM"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.White
        Me.GroupBox7.Controls.Add(Me.Button1)
        Me.GroupBox7.Controls.Add(Me.GroupBox8)
        Me.GroupBox7.Controls.Add(Me.txtContactContactNumber)
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.GroupBox7.Controls.Add(Me.txtContactGender)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.txtContactName)
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.txtPosition)
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox7.Location = New System.Drawing.Point(17, 158)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(846, 384)
        Me.GroupBox7.TabIndex = 298
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Contact Person / Representation Information"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.DarkCyan
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(675, 326)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(157, 48)
        Me.Button1.TabIndex = 306
        Me.Button1.Text = "SAVE CONTACT PERSON"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.dgvContactPerson)
        Me.GroupBox8.Location = New System.Drawing.Point(16, 91)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(10)
        Me.GroupBox8.Size = New System.Drawing.Size(816, 229)
        Me.GroupBox8.TabIndex = 305
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = " Information List"
        '
        'dgvContactPerson
        '
        Me.dgvContactPerson.AllowUserToAddRows = False
        Me.dgvContactPerson.AllowUserToDeleteRows = False
        Me.dgvContactPerson.AllowUserToResizeRows = False
        Me.dgvContactPerson.BackgroundColor = System.Drawing.Color.White
        Me.dgvContactPerson.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvContactPerson.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EditContactPerson, Me.RemoveContactPerson})
        Me.dgvContactPerson.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvContactPerson.Location = New System.Drawing.Point(10, 28)
        Me.dgvContactPerson.MultiSelect = False
        Me.dgvContactPerson.Name = "dgvContactPerson"
        Me.dgvContactPerson.ReadOnly = True
        Me.dgvContactPerson.RowHeadersVisible = False
        Me.dgvContactPerson.RowHeadersWidth = 30
        Me.dgvContactPerson.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvContactPerson.Size = New System.Drawing.Size(796, 191)
        Me.dgvContactPerson.TabIndex = 56
        '
        'EditContactPerson
        '
        Me.EditContactPerson.HeaderText = "Edit"
        Me.EditContactPerson.Name = "EditContactPerson"
        Me.EditContactPerson.ReadOnly = True
        '
        'RemoveContactPerson
        '
        Me.RemoveContactPerson.HeaderText = "Remove"
        Me.RemoveContactPerson.Name = "RemoveContactPerson"
        Me.RemoveContactPerson.ReadOnly = True
        '
        'txtContactContactNumber
        '
        '
        '
        '
        Me.txtContactContactNumber.CustomButton.Image = Nothing
        Me.txtContactContactNumber.CustomButton.Location = New System.Drawing.Point(168, 1)
        Me.txtContactContactNumber.CustomButton.Name = ""
        Me.txtContactContactNumber.CustomButton.Size = New System.Drawing.Size(31, 31)
        Me.txtContactContactNumber.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txtContactContactNumber.CustomButton.TabIndex = 1
        Me.txtContactContactNumber.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtContactContactNumber.CustomButton.UseSelectable = True
        Me.txtContactContactNumber.CustomButton.Visible = False
        Me.txtContactContactNumber.DisplayIcon = True
        Me.txtContactContactNumber.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtContactContactNumber.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtContactContactNumber.Icon = CType(resources.GetObject("txtContactContactNumber.Icon"), System.Drawing.Image)
        Me.txtContactContactNumber.Lines = New String(-1) {}
        Me.txtContactContactNumber.Location = New System.Drawing.Point(633, 51)
        Me.txtContactContactNumber.MaxLength = 99
        Me.txtContactContactNumber.Name = "txtContactContactNumber"
        Me.txtContactContactNumber.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtContactContactNumber.PromptText = "Contact Number here..."
        Me.txtContactContactNumber.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtContactContactNumber.SelectedText = ""
        Me.txtContactContactNumber.SelectionLength = 0
        Me.txtContactContactNumber.SelectionStart = 0
        Me.txtContactContactNumber.ShortcutsEnabled = True
        Me.txtContactContactNumber.Size = New System.Drawing.Size(200, 33)
        Me.txtContactContactNumber.TabIndex = 304
        Me.txtContactContactNumber.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtContactContactNumber.UseCustomForeColor = True
        Me.txtContactContactNumber.UseSelectable = True
        Me.txtContactContactNumber.WaterMark = "Contact Number here..."
        Me.txtContactContactNumber.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.txtContactContactNumber.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(644, 27)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(75, 21)
        Me.Label11.TabIndex = 303
        Me.Label11.Text = "Contact : "
        '
        'txtContactGender
        '
        Me.txtContactGender.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtContactGender.FormattingEnabled = True
        Me.txtContactGender.Items.AddRange(New Object() {"", "Female", "Male"})
        Me.txtContactGender.Location = New System.Drawing.Point(427, 51)
        Me.txtContactGender.Name = "txtContactGender"
        Me.txtContactGender.Size = New System.Drawing.Size(200, 33)
        Me.txtContactGender.TabIndex = 302
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(438, 30)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 21)
        Me.Label12.TabIndex = 301
        Me.Label12.Text = "Gender  :"
        '
        'txtContactName
        '
        '
        '
        '
        Me.txtContactName.CustomButton.Image = Nothing
        Me.txtContactName.CustomButton.Location = New System.Drawing.Point(168, 1)
        Me.txtContactName.CustomButton.Name = ""
        Me.txtContactName.CustomButton.Size = New System.Drawing.Size(31, 31)
        Me.txtContactName.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txtContactName.CustomButton.TabIndex = 1
        Me.txtContactName.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtContactName.CustomButton.UseSelectable = True
        Me.txtContactName.CustomButton.Visible = False
        Me.txtContactName.DisplayIcon = True
        Me.txtContactName.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtContactName.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtContactName.Icon = CType(resources.GetObject("txtContactName.Icon"), System.Drawing.Image)
        Me.txtContactName.Lines = New String(-1) {}
        Me.txtContactName.Location = New System.Drawing.Point(221, 51)
        Me.txtContactName.MaxLength = 99
        Me.txtContactName.Name = "txtContactName"
        Me.txtContactName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtContactName.PromptText = "Name here..."
        Me.txtContactName.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtContactName.SelectedText = ""
        Me.txtContactName.SelectionLength = 0
        Me.txtContactName.SelectionStart = 0
        Me.txtContactName.ShortcutsEnabled = True
        Me.txtContactName.Size = New System.Drawing.Size(200, 33)
        Me.txtContactName.TabIndex = 300
        Me.txtContactName.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtContactName.UseCustomForeColor = True
        Me.txtContactName.UseSelectable = True
        Me.txtContactName.WaterMark = "Name here..."
        Me.txtContactName.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.txtContactName.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(232, 30)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 21)
        Me.Label13.TabIndex = 299
        Me.Label13.Text = "Name : "
        '
        'txtPosition
        '
        Me.txtPosition.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtPosition.FormattingEnabled = True
        Me.txtPosition.Items.AddRange(New Object() {"", "1-A", "1-B", "1-C", "", "2-A", "2-B", "2-C", "", "3-A", "3-B", "3-C", "", "4-A", "4-B", "4-C", "", "5-A", "5-B", "5-C", "", "6-A", "6-B", "6-C", "", "7-A", "7-B", "7-C"})
        Me.txtPosition.Location = New System.Drawing.Point(13, 52)
        Me.txtPosition.Name = "txtPosition"
        Me.txtPosition.Size = New System.Drawing.Size(200, 33)
        Me.txtPosition.TabIndex = 298
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(22, 30)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 21)
        Me.Label14.TabIndex = 297
        Me.Label14.Text = "Position  :"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.White
        Me.GroupBox5.Controls.Add(Me.MetroTextBox1)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox5.Location = New System.Drawing.Point(18, 54)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(845, 99)
        Me.GroupBox5.TabIndex = 297
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Establishment Information : "
        '
        'MetroTextBox1
        '
        '
        '
        '
        Me.MetroTextBox1.CustomButton.Image = Nothing
        Me.MetroTextBox1.CustomButton.Location = New System.Drawing.Point(517, 2)
        Me.MetroTextBox1.CustomButton.Name = ""
        Me.MetroTextBox1.CustomButton.Size = New System.Drawing.Size(25, 25)
        Me.MetroTextBox1.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.MetroTextBox1.CustomButton.TabIndex = 1
        Me.MetroTextBox1.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroTextBox1.CustomButton.UseSelectable = True
        Me.MetroTextBox1.CustomButton.Visible = False
        Me.MetroTextBox1.DisplayIcon = True
        Me.MetroTextBox1.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.MetroTextBox1.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.MetroTextBox1.Icon = CType(resources.GetObject("MetroTextBox1.Icon"), System.Drawing.Image)
        Me.MetroTextBox1.Lines = New String(-1) {}
        Me.MetroTextBox1.Location = New System.Drawing.Point(222, 39)
        Me.MetroTextBox1.MaxLength = 99
        Me.MetroTextBox1.Name = "MetroTextBox1"
        Me.MetroTextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MetroTextBox1.PromptText = "Establishment Name here..."
        Me.MetroTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MetroTextBox1.SelectedText = ""
        Me.MetroTextBox1.SelectionLength = 0
        Me.MetroTextBox1.SelectionStart = 0
        Me.MetroTextBox1.ShortcutsEnabled = True
        Me.MetroTextBox1.Size = New System.Drawing.Size(545, 30)
        Me.MetroTextBox1.TabIndex = 261
        Me.MetroTextBox1.Theme = MetroFramework.MetroThemeStyle.Light
        Me.MetroTextBox1.UseCustomForeColor = True
        Me.MetroTextBox1.UseSelectable = True
        Me.MetroTextBox1.WaterMark = "Establishment Name here..."
        Me.MetroTextBox1.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.MetroTextBox1.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(34, 39)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(182, 21)
        Me.Label10.TabIndex = 268
        Me.Label10.Text = "Name of  Establishment :"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Controls.Add(Me.txtOwnerContactNumber)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.txtOwnerGender)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.txtOwnerName)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox3.Location = New System.Drawing.Point(17, 548)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(846, 385)
        Me.GroupBox3.TabIndex = 296
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Owner Information"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.DarkCyan
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(676, 326)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(157, 48)
        Me.Button3.TabIndex = 307
        Me.Button3.Text = "SAVE OWNER"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.dgvOwner)
        Me.GroupBox4.Location = New System.Drawing.Point(16, 96)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(10)
        Me.GroupBox4.Size = New System.Drawing.Size(816, 224)
        Me.GroupBox4.TabIndex = 305
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Information List"
        '
        'dgvOwner
        '
        Me.dgvOwner.AllowUserToAddRows = False
        Me.dgvOwner.AllowUserToDeleteRows = False
        Me.dgvOwner.AllowUserToResizeRows = False
        Me.dgvOwner.BackgroundColor = System.Drawing.Color.White
        Me.dgvOwner.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvOwner.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EditOwner, Me.RemoveOwner})
        Me.dgvOwner.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvOwner.Location = New System.Drawing.Point(10, 28)
        Me.dgvOwner.MultiSelect = False
        Me.dgvOwner.Name = "dgvOwner"
        Me.dgvOwner.ReadOnly = True
        Me.dgvOwner.RowHeadersVisible = False
        Me.dgvOwner.RowHeadersWidth = 30
        Me.dgvOwner.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvOwner.Size = New System.Drawing.Size(796, 186)
        Me.dgvOwner.TabIndex = 56
        '
        'EditOwner
        '
        Me.EditOwner.HeaderText = "Edit"
        Me.EditOwner.Name = "EditOwner"
        Me.EditOwner.ReadOnly = True
        '
        'RemoveOwner
        '
        Me.RemoveOwner.HeaderText = "Remove"
        Me.RemoveOwner.Name = "RemoveOwner"
        Me.RemoveOwner.ReadOnly = True
        '
        'txtOwnerContactNumber
        '
        '
        '
        '
        Me.txtOwnerContactNumber.CustomButton.Image = Nothing
        Me.txtOwnerContactNumber.CustomButton.Location = New System.Drawing.Point(168, 1)
        Me.txtOwnerContactNumber.CustomButton.Name = ""
        Me.txtOwnerContactNumber.CustomButton.Size = New System.Drawing.Size(31, 31)
        Me.txtOwnerContactNumber.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txtOwnerContactNumber.CustomButton.TabIndex = 1
        Me.txtOwnerContactNumber.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtOwnerContactNumber.CustomButton.UseSelectable = True
        Me.txtOwnerContactNumber.CustomButton.Visible = False
        Me.txtOwnerContactNumber.DisplayIcon = True
        Me.txtOwnerContactNumber.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtOwnerContactNumber.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtOwnerContactNumber.Icon = CType(resources.GetObject("txtOwnerContactNumber.Icon"), System.Drawing.Image)
        Me.txtOwnerContactNumber.Lines = New String(-1) {}
        Me.txtOwnerContactNumber.Location = New System.Drawing.Point(633, 51)
        Me.txtOwnerContactNumber.MaxLength = 99
        Me.txtOwnerContactNumber.Name = "txtOwnerContactNumber"
        Me.txtOwnerContactNumber.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtOwnerContactNumber.PromptText = "Contact Number here..."
        Me.txtOwnerContactNumber.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOwnerContactNumber.SelectedText = ""
        Me.txtOwnerContactNumber.SelectionLength = 0
        Me.txtOwnerContactNumber.SelectionStart = 0
        Me.txtOwnerContactNumber.ShortcutsEnabled = True
        Me.txtOwnerContactNumber.Size = New System.Drawing.Size(200, 33)
        Me.txtOwnerContactNumber.TabIndex = 304
        Me.txtOwnerContactNumber.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtOwnerContactNumber.UseCustomForeColor = True
        Me.txtOwnerContactNumber.UseSelectable = True
        Me.txtOwnerContactNumber.WaterMark = "Contact Number here..."
        Me.txtOwnerContactNumber.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.txtOwnerContactNumber.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(644, 27)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 21)
        Me.Label9.TabIndex = 303
        Me.Label9.Text = "Contact : "
        '
        'txtOwnerGender
        '
        Me.txtOwnerGender.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold)
        Me.txtOwnerGender.FormattingEnabled = True
        Me.txtOwnerGender.Items.AddRange(New Object() {"", "Female", "Male"})
        Me.txtOwnerGender.Location = New System.Drawing.Point(427, 51)
        Me.txtOwnerGender.Name = "txtOwnerGender"
        Me.txtOwnerGender.Size = New System.Drawing.Size(200, 33)
        Me.txtOwnerGender.TabIndex = 302
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(438, 30)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 21)
        Me.Label8.TabIndex = 301
        Me.Label8.Text = "Gender  :"
        '
        'txtOwnerName
        '
        '
        '
        '
        Me.txtOwnerName.CustomButton.Image = Nothing
        Me.txtOwnerName.CustomButton.Location = New System.Drawing.Point(373, 1)
        Me.txtOwnerName.CustomButton.Name = ""
        Me.txtOwnerName.CustomButton.Size = New System.Drawing.Size(31, 31)
        Me.txtOwnerName.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txtOwnerName.CustomButton.TabIndex = 1
        Me.txtOwnerName.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtOwnerName.CustomButton.UseSelectable = True
        Me.txtOwnerName.CustomButton.Visible = False
        Me.txtOwnerName.DisplayIcon = True
        Me.txtOwnerName.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtOwnerName.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtOwnerName.Icon = CType(resources.GetObject("txtOwnerName.Icon"), System.Drawing.Image)
        Me.txtOwnerName.Lines = New String(-1) {}
        Me.txtOwnerName.Location = New System.Drawing.Point(16, 51)
        Me.txtOwnerName.MaxLength = 99
        Me.txtOwnerName.Name = "txtOwnerName"
        Me.txtOwnerName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtOwnerName.PromptText = "Name here..."
        Me.txtOwnerName.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOwnerName.SelectedText = ""
        Me.txtOwnerName.SelectionLength = 0
        Me.txtOwnerName.SelectionStart = 0
        Me.txtOwnerName.ShortcutsEnabled = True
        Me.txtOwnerName.Size = New System.Drawing.Size(405, 33)
        Me.txtOwnerName.TabIndex = 300
        Me.txtOwnerName.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtOwnerName.UseCustomForeColor = True
        Me.txtOwnerName.UseSelectable = True
        Me.txtOwnerName.WaterMark = "Name here..."
        Me.txtOwnerName.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.txtOwnerName.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(12, 30)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 21)
        Me.Label6.TabIndex = 299
        Me.Label6.Text = "Name : "
        '
        'frmEstablishment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1284, 1061)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmEstablishment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmEstablishment"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        CType(Me.dgvinfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.dgvContactPerson, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.dgvOwner, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
