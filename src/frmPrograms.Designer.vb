<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrograms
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrograms))
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.lblUSer = New System.Windows.Forms.Label()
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
        Me.View = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Edit = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.ProgramRemove = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.AddToAppointment = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.lblEntry = New System.Windows.Forms.Label()
        Me.btnHouseHold = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.txtProgramDetails = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.txtDate = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtProjectName = New MetroFramework.Controls.MetroTextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Panel5.SuspendLayout()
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
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 1028)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1284, 5)
        Me.Panel3.TabIndex = 273
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 62)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1284, 5)
        Me.Panel2.TabIndex = 272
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
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel5.Controls.Add(Me.PictureBox5)
        Me.Panel5.Controls.Add(Me.lblAddress)
        Me.Panel5.Controls.Add(Me.lblUSer)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1284, 62)
        Me.Panel5.TabIndex = 270
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Location = New System.Drawing.Point(3, 4)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(60, 50)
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
        Me.lblAddress.Location = New System.Drawing.Point(69, 37)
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
        Me.lblUSer.Location = New System.Drawing.Point(64, -3)
        Me.lblUSer.Name = "lblUSer"
        Me.lblUSer.Size = New System.Drawing.Size(821, 45)
        Me.lblUSer.TabIndex = 2
        Me.lblUSer.Text = "BARANGAY PROJECT AND PROGRAMS FORM PANEL"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(149, 67)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(5, 961)
        Me.Panel6.TabIndex = 276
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
        Me.Panel4.TabIndex = 275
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
        Me.Button2.Text = "ADD PROGRAMS"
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
        Me.Panel9.TabIndex = 277
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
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
        Me.TabPage2.Text = "Project and Programs List"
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
        Me.dgvinfo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.View, Me.Edit, Me.ProgramRemove, Me.AddToAppointment})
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
        'View
        '
        Me.View.HeaderText = "View"
        Me.View.Name = "View"
        Me.View.ReadOnly = True
        Me.View.Width = 50
        '
        'Edit
        '
        Me.Edit.HeaderText = "Edit"
        Me.Edit.Name = "Edit"
        Me.Edit.ReadOnly = True
        Me.Edit.Width = 50
        '
        'ProgramRemove
        '
        Me.ProgramRemove.HeaderText = "Remove"
        Me.ProgramRemove.Name = "ProgramRemove"
        Me.ProgramRemove.ReadOnly = True
        Me.ProgramRemove.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ProgramRemove.Width = 75
        '
        'AddToAppointment
        '
        Me.AddToAppointment.HeaderText = "AddToAppointment"
        Me.AddToAppointment.Name = "AddToAppointment"
        Me.AddToAppointment.ReadOnly = True
        Me.AddToAppointment.Width = 150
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
        Me.Panel12.Controls.Add(Me.lblEntry)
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
        'lblEntry
        '
        Me.lblEntry.AutoSize = True
        Me.lblEntry.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.lblEntry.ForeColor = System.Drawing.Color.Black
        Me.lblEntry.Location = New System.Drawing.Point(868, 55)
        Me.lblEntry.Name = "lblEntry"
        Me.lblEntry.Size = New System.Drawing.Size(19, 21)
        Me.lblEntry.TabIndex = 302
        Me.lblEntry.Text = "0"
        '
        'btnHouseHold
        '
        Me.btnHouseHold.BackColor = System.Drawing.Color.DarkCyan
        Me.btnHouseHold.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHouseHold.FlatAppearance.BorderSize = 0
        Me.btnHouseHold.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHouseHold.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHouseHold.ForeColor = System.Drawing.Color.White
        Me.btnHouseHold.Location = New System.Drawing.Point(18, 789)
        Me.btnHouseHold.Name = "btnHouseHold"
        Me.btnHouseHold.Size = New System.Drawing.Size(157, 48)
        Me.btnHouseHold.TabIndex = 292
        Me.btnHouseHold.Text = "SAVE PROGRAMS"
        Me.btnHouseHold.UseVisualStyleBackColor = False
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.White
        Me.GroupBox9.Controls.Add(Me.GroupBox22)
        Me.GroupBox9.Controls.Add(Me.Label53)
        Me.GroupBox9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox9.Location = New System.Drawing.Point(18, 160)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(845, 623)
        Me.GroupBox9.TabIndex = 289
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Address Information"
        '
        'GroupBox22
        '
        Me.GroupBox22.BackColor = System.Drawing.Color.White
        Me.GroupBox22.Controls.Add(Me.txtProgramDetails)
        Me.GroupBox22.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox22.Location = New System.Drawing.Point(6, 55)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Padding = New System.Windows.Forms.Padding(10)
        Me.GroupBox22.Size = New System.Drawing.Size(826, 562)
        Me.GroupBox22.TabIndex = 272
        Me.GroupBox22.TabStop = False
        '
        'txtProgramDetails
        '
        Me.txtProgramDetails.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProgramDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtProgramDetails.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProgramDetails.Location = New System.Drawing.Point(10, 28)
        Me.txtProgramDetails.Multiline = True
        Me.txtProgramDetails.Name = "txtProgramDetails"
        Me.txtProgramDetails.Size = New System.Drawing.Size(806, 524)
        Me.txtProgramDetails.TabIndex = 0
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(6, 31)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(120, 21)
        Me.Label53.TabIndex = 268
        Me.Label53.Text = "Project Details : "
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
        Me.Label57.Size = New System.Drawing.Size(333, 30)
        Me.Label57.TabIndex = 2
        Me.Label57.Text = "PROJECT AND PROGRAMS FORM"
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.White
        Me.GroupBox17.Controls.Add(Me.txtDate)
        Me.GroupBox17.Controls.Add(Me.Label1)
        Me.GroupBox17.Controls.Add(Me.txtProjectName)
        Me.GroupBox17.Controls.Add(Me.Label92)
        Me.GroupBox17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox17.Location = New System.Drawing.Point(17, 55)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(845, 99)
        Me.GroupBox17.TabIndex = 269
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Establishment Information : "
        '
        'txtDate
        '
        Me.txtDate.CustomFormat = ""
        Me.txtDate.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.txtDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.txtDate.Location = New System.Drawing.Point(579, 48)
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Size = New System.Drawing.Size(256, 29)
        Me.txtDate.TabIndex = 302
        Me.txtDate.Value = New Date(2009, 5, 1, 0, 0, 0, 0)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(576, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 21)
        Me.Label1.TabIndex = 301
        Me.Label1.Text = "Program Date  :"
        '
        'txtProjectName
        '
        '
        '
        '
        Me.txtProjectName.CustomButton.Image = Nothing
        Me.txtProjectName.CustomButton.Location = New System.Drawing.Point(531, 2)
        Me.txtProjectName.CustomButton.Name = ""
        Me.txtProjectName.CustomButton.Size = New System.Drawing.Size(25, 25)
        Me.txtProjectName.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.txtProjectName.CustomButton.TabIndex = 1
        Me.txtProjectName.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtProjectName.CustomButton.UseSelectable = True
        Me.txtProjectName.CustomButton.Visible = False
        Me.txtProjectName.DisplayIcon = True
        Me.txtProjectName.FontSize = MetroFramework.MetroTextBoxSize.Tall
        Me.txtProjectName.FontWeight = MetroFramework.MetroTextBoxWeight.Bold
        Me.txtProjectName.Icon = CType(resources.GetObject("txtProjectName.Icon"), System.Drawing.Image)
        Me.txtProjectName.Lines = New String(-1) {}
        Me.txtProjectName.Location = New System.Drawing.Point(14, 47)
        Me.txtProjectName.MaxLength = 99
        Me.txtProjectName.Name = "txtProjectName"
        Me.txtProjectName.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtProjectName.PromptText = "Program Name here..."
        Me.txtProjectName.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtProjectName.SelectedText = ""
        Me.txtProjectName.SelectionLength = 0
        Me.txtProjectName.SelectionStart = 0
        Me.txtProjectName.ShortcutsEnabled = True
        Me.txtProjectName.Size = New System.Drawing.Size(559, 30)
        Me.txtProjectName.TabIndex = 261
        Me.txtProjectName.Theme = MetroFramework.MetroThemeStyle.Light
        Me.txtProjectName.UseCustomForeColor = True
        Me.txtProjectName.UseSelectable = True
        Me.txtProjectName.WaterMark = "Program Name here..."
        Me.txtProjectName.WaterMarkColor = System.Drawing.Color.DarkCyan
        Me.txtProjectName.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(13, 24)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(134, 21)
        Me.Label92.TabIndex = 268
        Me.Label92.Text = "Name of  Project :"
        '
        'frmPrograms
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1284, 1061)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel5)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPrograms"
        Me.Text = "frmPrograms"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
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
        Me.Panel12.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents lblUSer As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents dgvinfo As System.Windows.Forms.DataGridView
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents btnHouseHold As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents txtProjectName As MetroFramework.Controls.MetroTextBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents txtProgramDetails As System.Windows.Forms.TextBox
    Friend WithEvents txtDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents View As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Edit As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents ProgramRemove As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents AddToAppointment As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents lblEntry As System.Windows.Forms.Label
End Class
