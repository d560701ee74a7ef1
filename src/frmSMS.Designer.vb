<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSMS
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSMS))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.lblUSer = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.dgvSMSList = New System.Windows.Forms.DataGridView()
        Me.SendSMS = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.SMSRemove = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.dgvResidentList = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.dgvAnnouncementList = New System.Windows.Forms.DataGridView()
        Me.AddToSMS = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.txtEstablishmentName = New MetroFramework.Controls.MetroTextBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtCompleteAddress = New MetroFramework.Controls.MetroTextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtBarangay = New System.Windows.Forms.ComboBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtMunicipality = New System.Windows.Forms.ComboBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtProvince = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtZipCode = New MetroFramework.Controls.MetroTextBox()
        Me.btnHouseHold = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtCategory = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSector = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtNoofEmployee = New MetroFramework.Controls.MetroTextBox()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.dgvinfo = New System.Windows.Forms.DataGridView()
        Me.EstablishmentRemove = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.EstablishmentEdit = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.EstablishmentAddContact = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtOwnerName = New MetroFramework.Controls.MetroTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtOwnerGender = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtOwnerContactNumber = New MetroFramework.Controls.MetroTextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.dgvOwner = New System.Windows.Forms.DataGridView()
        Me.RemoveOwner = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.EditOwner = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.MetroTextBox1 = New MetroFramework.Controls.MetroTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtPosition = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtContactName = New MetroFramework.Controls.MetroTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtContactGender = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtContactContactNumber = New MetroFramework.Controls.MetroTextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.dgvContactPerson = New System.Windows.Forms.DataGridView()
        Me.RemoveContactPerson = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.EditContactPerson = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.dgvSMSList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.dgvResidentList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.dgvAnnouncementList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvinfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvOwner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvContactPerson, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 600)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1106, 28)
        Me.Panel1.TabIndex = 281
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
        Me.Panel5.Size = New System.Drawing.Size(1106, 62)
        Me.Panel5.TabIndex = 280
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Location = New System.Drawing.Point(3, 4)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(57, 50)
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
        Me.lblAddress.Location = New System.Drawing.Point(66, 42)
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
        Me.lblUSer.Location = New System.Drawing.Point(61, 2)
        Me.lblUSer.Name = "lblUSer"
        Me.lblUSer.Size = New System.Drawing.Size(532, 45)
        Me.lblUSer.TabIndex = 2
        Me.lblUSer.Text = "BARANGAY INFORMATION (SMS)"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 62)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1106, 5)
        Me.Panel4.TabIndex = 283
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 595)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1106, 5)
        Me.Panel3.TabIndex = 282
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.Button2)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 67)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(10)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(153, 528)
        Me.FlowLayoutPanel1.TabIndex = 284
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
        Me.Button2.Location = New System.Drawing.Point(13, 13)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(129, 52)
        Me.Button2.TabIndex = 276
        Me.Button2.Text = "Send All"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(153, 67)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(5, 528)
        Me.Panel2.TabIndex = 285
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.TabControl1)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(158, 67)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel6.Size = New System.Drawing.Size(948, 528)
        Me.Panel6.TabIndex = 286
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.TabControl1.Location = New System.Drawing.Point(10, 10)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(928, 508)
        Me.TabControl1.TabIndex = 273
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.dgvSMSList)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(920, 478)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "SMS List"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'dgvSMSList
        '
        Me.dgvSMSList.AllowUserToAddRows = False
        Me.dgvSMSList.AllowUserToDeleteRows = False
        Me.dgvSMSList.AllowUserToResizeRows = False
        Me.dgvSMSList.BackgroundColor = System.Drawing.Color.White
        Me.dgvSMSList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSMSList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SendSMS, Me.SMSRemove})
        Me.dgvSMSList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvSMSList.Location = New System.Drawing.Point(3, 3)
        Me.dgvSMSList.MultiSelect = False
        Me.dgvSMSList.Name = "dgvSMSList"
        Me.dgvSMSList.ReadOnly = True
        Me.dgvSMSList.RowHeadersVisible = False
        Me.dgvSMSList.RowHeadersWidth = 30
        Me.dgvSMSList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvSMSList.Size = New System.Drawing.Size(914, 472)
        Me.dgvSMSList.TabIndex = 56
        '
        'SendSMS
        '
        Me.SendSMS.HeaderText = "Send"
        Me.SendSMS.Name = "SendSMS"
        Me.SendSMS.ReadOnly = True
        Me.SendSMS.Width = 50
        '
        'SMSRemove
        '
        Me.SMSRemove.HeaderText = "Remove"
        Me.SMSRemove.Name = "SMSRemove"
        Me.SMSRemove.ReadOnly = True
        Me.SMSRemove.Width = 75
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel7)
        Me.TabPage3.Controls.Add(Me.dgvAnnouncementList)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(920, 478)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Announcement List"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Panel11)
        Me.Panel7.Controls.Add(Me.Panel10)
        Me.Panel7.Controls.Add(Me.FlowLayoutPanel2)
        Me.Panel7.Controls.Add(Me.Panel9)
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel7.Location = New System.Drawing.Point(292, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(628, 478)
        Me.Panel7.TabIndex = 56
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.dgvResidentList)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(114, 28)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Padding = New System.Windows.Forms.Padding(5)
        Me.Panel11.Size = New System.Drawing.Size(512, 420)
        Me.Panel11.TabIndex = 287
        '
        'dgvResidentList
        '
        Me.dgvResidentList.AllowUserToAddRows = False
        Me.dgvResidentList.AllowUserToDeleteRows = False
        Me.dgvResidentList.AllowUserToResizeRows = False
        Me.dgvResidentList.BackgroundColor = System.Drawing.Color.White
        Me.dgvResidentList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvResidentList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.dgvResidentList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvResidentList.Location = New System.Drawing.Point(5, 5)
        Me.dgvResidentList.MultiSelect = False
        Me.dgvResidentList.Name = "dgvResidentList"
        Me.dgvResidentList.ReadOnly = True
        Me.dgvResidentList.RowHeadersVisible = False
        Me.dgvResidentList.RowHeadersWidth = 30
        Me.dgvResidentList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvResidentList.Size = New System.Drawing.Size(502, 410)
        Me.dgvResidentList.TabIndex = 56
        '
        'Column1
        '
        Me.Column1.HeaderText = "Add"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 50
        '
        'Column2
        '
        Me.Column2.HeaderText = "_"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 50
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.White
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel10.Location = New System.Drawing.Point(109, 28)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(5, 420)
        Me.Panel10.TabIndex = 286
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.Button5)
        Me.FlowLayoutPanel2.Controls.Add(Me.Button6)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 28)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Padding = New System.Windows.Forms.Padding(10)
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(109, 420)
        Me.FlowLayoutPanel2.TabIndex = 285
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.DarkCyan
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(13, 13)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(80, 31)
        Me.Button5.TabIndex = 276
        Me.Button5.Text = "RESIDENT"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.DarkCyan
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(13, 50)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(80, 30)
        Me.Button6.TabIndex = 277
        Me.Button6.Text = "OFFICIALS"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel9.Controls.Add(Me.Button4)
        Me.Panel9.Controls.Add(Me.Label5)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(626, 28)
        Me.Panel9.TabIndex = 283
        '
        'Button4
        '
        Me.Button4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button4.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(592, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(34, 28)
        Me.Button4.TabIndex = 255
        Me.Button4.Text = "x"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(3, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 17)
        Me.Label5.TabIndex = 254
        Me.Label5.Text = "SEND TO"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel8.Location = New System.Drawing.Point(0, 448)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(626, 28)
        Me.Panel8.TabIndex = 282
        '
        'dgvAnnouncementList
        '
        Me.dgvAnnouncementList.AllowUserToAddRows = False
        Me.dgvAnnouncementList.AllowUserToDeleteRows = False
        Me.dgvAnnouncementList.AllowUserToResizeRows = False
        Me.dgvAnnouncementList.BackgroundColor = System.Drawing.Color.White
        Me.dgvAnnouncementList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAnnouncementList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AddToSMS})
        Me.dgvAnnouncementList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvAnnouncementList.Location = New System.Drawing.Point(0, 0)
        Me.dgvAnnouncementList.MultiSelect = False
        Me.dgvAnnouncementList.Name = "dgvAnnouncementList"
        Me.dgvAnnouncementList.ReadOnly = True
        Me.dgvAnnouncementList.RowHeadersVisible = False
        Me.dgvAnnouncementList.RowHeadersWidth = 30
        Me.dgvAnnouncementList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAnnouncementList.Size = New System.Drawing.Size(920, 478)
        Me.dgvAnnouncementList.TabIndex = 55
        '
        'AddToSMS
        '
        Me.AddToSMS.HeaderText = "SendTo"
        Me.AddToSMS.Name = "AddToSMS"
        Me.AddToSMS.ReadOnly = True
        Me.AddToSMS.Width = 75
        '
        'GroupBox17
        '
        Me.GroupBox17.BackColor = System.Drawing.Color.White
        Me.GroupBox17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox17.Location = New System.Drawing.Point(17, 55)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(845, 99)
        Me.GroupBox17.TabIndex = 269
        Me.GroupBox17.TabStop = False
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
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.DarkCyan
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
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel13.Location = New System.Drawing.Point(15, 847)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1056, 37)
        Me.Panel13.TabIndex = 288
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.White
        Me.GroupBox9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox9.Location = New System.Drawing.Point(18, 160)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(845, 237)
        Me.GroupBox9.TabIndex = 289
        Me.GroupBox9.TabStop = False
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
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(515, 48)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(89, 21)
        Me.Label50.TabIndex = 285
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
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(501, 83)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(106, 21)
        Me.Label49.TabIndex = 287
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
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(525, 117)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(77, 21)
        Me.Label48.TabIndex = 289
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(525, 151)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 21)
        Me.Label1.TabIndex = 291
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
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox1.Location = New System.Drawing.Point(17, 403)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(846, 77)
        Me.GroupBox1.TabIndex = 293
        Me.GroupBox1.TabStop = False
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
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(422, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(186, 21)
        Me.Label4.TabIndex = 297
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
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.White
        Me.GroupBox2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 486)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(846, 75)
        Me.GroupBox2.TabIndex = 294
        Me.GroupBox2.TabStop = False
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
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.SystemColors.Control
        Me.Panel24.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel24.Location = New System.Drawing.Point(3, 21)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(678, 35)
        Me.Panel24.TabIndex = 292
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.White
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel23.Location = New System.Drawing.Point(3, 56)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(678, 5)
        Me.Panel23.TabIndex = 293
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.SystemColors.Control
        Me.Panel25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel25.Location = New System.Drawing.Point(3, 61)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Padding = New System.Windows.Forms.Padding(15)
        Me.Panel25.Size = New System.Drawing.Size(678, 338)
        Me.Panel25.TabIndex = 294
        '
        'dgvinfo
        '
        Me.dgvinfo.AllowUserToAddRows = False
        Me.dgvinfo.AllowUserToDeleteRows = False
        Me.dgvinfo.AllowUserToResizeRows = False
        Me.dgvinfo.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvinfo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvinfo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvinfo.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvinfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvinfo.Location = New System.Drawing.Point(15, 15)
        Me.dgvinfo.MultiSelect = False
        Me.dgvinfo.Name = "dgvinfo"
        Me.dgvinfo.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvinfo.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvinfo.RowHeadersVisible = False
        Me.dgvinfo.RowHeadersWidth = 30
        Me.dgvinfo.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvinfo.Size = New System.Drawing.Size(648, 308)
        Me.dgvinfo.TabIndex = 54
        '
        'EstablishmentRemove
        '
        Me.EstablishmentRemove.HeaderText = "Remove"
        Me.EstablishmentRemove.Name = "EstablishmentRemove"
        Me.EstablishmentRemove.ReadOnly = True
        Me.EstablishmentRemove.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.EstablishmentRemove.Width = 75
        '
        'EstablishmentEdit
        '
        Me.EstablishmentEdit.HeaderText = "Edit"
        Me.EstablishmentEdit.Name = "EstablishmentEdit"
        Me.EstablishmentEdit.ReadOnly = True
        Me.EstablishmentEdit.Width = 50
        '
        'EstablishmentAddContact
        '
        Me.EstablishmentAddContact.HeaderText = "Add Contact"
        Me.EstablishmentAddContact.Name = "EstablishmentAddContact"
        Me.EstablishmentAddContact.ReadOnly = True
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
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(438, 30)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 21)
        Me.Label8.TabIndex = 301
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
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(644, 27)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 21)
        Me.Label9.TabIndex = 303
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
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(16, 96)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(10)
        Me.GroupBox4.Size = New System.Drawing.Size(816, 224)
        Me.GroupBox4.TabIndex = 305
        Me.GroupBox4.TabStop = False
        '
        'dgvOwner
        '
        Me.dgvOwner.AllowUserToAddRows = False
        Me.dgvOwner.AllowUserToDeleteRows = False
        Me.dgvOwner.AllowUserToResizeRows = False
        Me.dgvOwner.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvOwner.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgvOwner.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvOwner.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgvOwner.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvOwner.Location = New System.Drawing.Point(10, 28)
        Me.dgvOwner.MultiSelect = False
        Me.dgvOwner.Name = "dgvOwner"
        Me.dgvOwner.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvOwner.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgvOwner.RowHeadersVisible = False
        Me.dgvOwner.RowHeadersWidth = 30
        Me.dgvOwner.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvOwner.Size = New System.Drawing.Size(796, 186)
        Me.dgvOwner.TabIndex = 56
        '
        'RemoveOwner
        '
        Me.RemoveOwner.HeaderText = "Remove"
        Me.RemoveOwner.Name = "RemoveOwner"
        Me.RemoveOwner.ReadOnly = True
        '
        'EditOwner
        '
        Me.EditOwner.HeaderText = "Edit"
        Me.EditOwner.Name = "EditOwner"
        Me.EditOwner.ReadOnly = True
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
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(34, 39)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(182, 21)
        Me.Label10.TabIndex = 268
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
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(22, 30)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 21)
        Me.Label14.TabIndex = 297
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
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(232, 30)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 21)
        Me.Label13.TabIndex = 299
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
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(438, 30)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 21)
        Me.Label12.TabIndex = 301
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
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(644, 27)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(75, 21)
        Me.Label11.TabIndex = 303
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
        'GroupBox8
        '
        Me.GroupBox8.Location = New System.Drawing.Point(16, 91)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(10)
        Me.GroupBox8.Size = New System.Drawing.Size(816, 229)
        Me.GroupBox8.TabIndex = 305
        Me.GroupBox8.TabStop = False
        '
        'dgvContactPerson
        '
        Me.dgvContactPerson.AllowUserToAddRows = False
        Me.dgvContactPerson.AllowUserToDeleteRows = False
        Me.dgvContactPerson.AllowUserToResizeRows = False
        Me.dgvContactPerson.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvContactPerson.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dgvContactPerson.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvContactPerson.DefaultCellStyle = DataGridViewCellStyle8
        Me.dgvContactPerson.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvContactPerson.Location = New System.Drawing.Point(10, 28)
        Me.dgvContactPerson.MultiSelect = False
        Me.dgvContactPerson.Name = "dgvContactPerson"
        Me.dgvContactPerson.ReadOnly = True
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvContactPerson.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.dgvContactPerson.RowHeadersVisible = False
        Me.dgvContactPerson.RowHeadersWidth = 30
        Me.dgvContactPerson.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvContactPerson.Size = New System.Drawing.Size(796, 191)
        Me.dgvContactPerson.TabIndex = 56
        '
        'RemoveContactPerson
        '
        Me.RemoveContactPerson.HeaderText = "Remove"
        Me.RemoveContactPerson.Name = "RemoveContactPerson"
        Me.RemoveContactPerson.ReadOnly = True
        '
        'EditContactPerson
        '
        Me.EditContactPerson.HeaderText = "Edit"
        Me.EditContactPerson.Name = "EditContactPerson"
        Me.EditContactPerson.ReadOnly = True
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
        '
        'frmSMS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1106, 628)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel5)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSMS"
        Me.Text = "frmSMS"
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.dgvSMSList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        CType(Me.dgvResidentList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.dgvAnnouncementList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvinfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvOwner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvContactPerson, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents lblUSer As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents txtEstablishmentName As MetroFramework.Controls.MetroTextBox
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents txtCompleteAddress As MetroFramework.Controls.MetroTextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txtBarangay As System.Windows.Forms.ComboBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txtMunicipality As System.Windows.Forms.ComboBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txtProvince As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtZipCode As MetroFramework.Controls.MetroTextBox
    Friend WithEvents btnHouseHold As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCategory As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtSector As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtNoofEmployee As MetroFramework.Controls.MetroTextBox
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents dgvinfo As System.Windows.Forms.DataGridView
    Friend WithEvents EstablishmentRemove As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents EstablishmentEdit As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents EstablishmentAddContact As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtOwnerName As MetroFramework.Controls.MetroTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtOwnerGender As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtOwnerContactNumber As MetroFramework.Controls.MetroTextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvOwner As System.Windows.Forms.DataGridView
    Friend WithEvents RemoveOwner As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents EditOwner As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents MetroTextBox1 As MetroFramework.Controls.MetroTextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtPosition As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtContactName As MetroFramework.Controls.MetroTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtContactGender As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtContactContactNumber As MetroFramework.Controls.MetroTextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents dgvContactPerson As System.Windows.Forms.DataGridView
    Friend WithEvents RemoveContactPerson As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents EditContactPerson As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents dgvAnnouncementList As System.Windows.Forms.DataGridView
    Friend WithEvents dgvSMSList As System.Windows.Forms.DataGridView
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents dgvResidentList As System.Windows.Forms.DataGridView
    Friend WithEvents AddToSMS As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents SendSMS As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents SMSRemove As System.Windows.Forms.DataGridViewButtonColumn
End Class
