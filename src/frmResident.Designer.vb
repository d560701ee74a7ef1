Partial Class frmResident
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmResident))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.lblUSer = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.pnlAddResisdent = New System.Windows.Forms.Panel()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.txtWeight = New System.Windows.Forms.TextBox()
        Me.txtNutritionStatus = New System.Windows.Forms.ComboBox()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.txt5Drink = New System.Windows.Forms.ComboBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.txtDrinker = New System.Windows.Forms.ComboBox()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.txtSmoker = New System.Windows.Forms.ComboBox()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.txtDisability = New System.Windows.Forms.ComboBox()
        Me.TXTpwdStatus = New System.Windows.Forms.ComboBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.txtPhilHealthDependent = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.txtPhilHealthNumber = New System.Windows.Forms.TextBox()
        Me.txtPhilHealthCateg = New System.Windows.Forms.ComboBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.txtPhilHealthType = New System.Windows.Forms.ComboBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.txtPhilHealthStatus = New System.Windows.Forms.ComboBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.txtMigrantCountry = New System.Windows.Forms.ComboBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.txtMigrantProvince = New System.Windows.Forms.ComboBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.txtMigrantMunicipality = New System.Windows.Forms.ComboBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.txtMIgrant = New System.Windows.Forms.ComboBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtreidencyStatus = New System.Windows.Forms.ComboBox()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.txtResidentStatus = New System.Windows.Forms.ComboBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.txtNewBorn = New System.Windows.Forms.ComboBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.txtPregnant = New System.Windows.Forms.ComboBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.txtschoolName = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.txtEducationalStatus = New System.Windows.Forms.ComboBox()
        Me.txtEduAttain = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.txtFamilyPlanningStatus = New System.Windows.Forms.ComboBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.txtFamilyPlanningMethod = New System.Windows.Forms.ComboBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Panel37 = New System.Windows.Forms.Panel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.lblRemarks = New System.Windows.Forms.Label()
        Me.Panel36 = New System.Windows.Forms.Panel()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.ViewColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.txtContactPersonNumber = New MetroFramework.Controls.MetroTextBox()
        Me.txtContactpersonName = New MetroFramework.Controls.MetroTextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.txtMName = New System.Windows.Forms.TextBox()
        Me.txtGivenName = New System.Windows.Forms.TextBox()
        Me.txtLName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnSaveResident = New System.Windows.Forms.Button()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.lblResidentNumber = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.txtHypertension = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtdialysis = New System.Windows.Forms.ComboBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtTB = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtDiabetic = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txttypeofcancer = New System.Windows.Forms.ComboBox()
        Me.txtcancer = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.txt4PNumber = New MetroFramework.Controls.MetroTextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.txtVaccine = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtVaccinated = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txt4ps = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtSubdivisionname_Resident = New System.Windows.Forms.ComboBox()
        Me.txtLot_Resident = New MetroFramework.Controls.MetroTextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.txtBlock_Resident = New MetroFramework.Controls.MetroTextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.txtPhase_Resident = New MetroFramework.Controls.MetroTextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.txtProvince = New System.Windows.Forms.ComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtMunicipality = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtBarangay = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtSitio = New System.Windows.Forms.ComboBox()
        Me.txtHourNo = New MetroFramework.Controls.MetroTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtVoter = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtReligion = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TXTethnicity = New System.Windows.Forms.ComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtOccupationType = New System.Windows.Forms.ComboBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtOccupation = New System.Windows.Forms.ComboBox()
        Me.txtindigency = New System.Windows.Forms.ComboBox()
        Me.txtDialect = New System.Windows.Forms.ComboBox()
        Me.txtTypeofmarriage = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtNationality = New System.Windows.Forms.ComboBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.MetroTextBox1 = New MetroFramework.Controls.MetroTextBox()
        Me.txtCivilStatus = New System.Windows.Forms.ComboBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtAge = New MetroFramework.Controls.MetroTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtSector = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.TXTBIRTHPLACE = New System.Windows.Forms.ComboBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtGender = New System.Windows.Forms.ComboBox()
        Me.txtBdate = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtSuffix = New MetroFramework.Controls.MetroTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TXTCONTACT = New MetroFramework.Controls.MetroTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.pnlSearchResident = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.dgvSelectedResident = New System.Windows.Forms.DataGridView()
        Me.Column4 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.lblSelectedresidentNumber = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.dgvinfo = New System.Windows.Forms.DataGridView()
        Me.Column3 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.HouseHoldHistory = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.txtHouseholdSearch = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.lblSelectedHouseHoldNumber = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.dgvFamilyMember = New System.Windows.Forms.DataGridView()
        Me.FamilyMemberRemove = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.lblHouseholdRemarks = New System.Windows.Forms.Label()
        Me.Panel38 = New System.Windows.Forms.Panel()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.ViewhouseholdInfo = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.btnHouseHold = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.txtTenuerHouse = New System.Windows.Forms.ComboBox()
        Me.txtFuelSource = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtLightSource = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtAccessCommunity = New System.Windows.Forms.ComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.txtSepticTank = New System.Windows.Forms.ComboBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txtWatersourceType = New System.Windows.Forms.ComboBox()
        Me.txtDweling = New System.Windows.Forms.ComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txttoiletFacility = New System.Windows.Forms.ComboBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtWaterSource = New System.Windows.Forms.ComboBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.txtSubdivisionname = New System.Windows.Forms.ComboBox()
        Me.txtLot = New MetroFramework.Controls.MetroTextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.txtBlock = New MetroFramework.Controls.MetroTextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtPhase = New MetroFramework.Controls.MetroTextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.lblCompleteAddress = New System.Windows.Forms.Label()
        Me.txtProvince_Household = New System.Windows.Forms.ComboBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtMunicipality_Household = New System.Windows.Forms.ComboBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtBarangay_Household = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtPurok_Household = New System.Windows.Forms.ComboBox()
        Me.txtHouseNumber_Household = New MetroFramework.Controls.MetroTextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.lblHouseHoldNumber = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.txtFamilyName = New MetroFramework.Controls.MetroTextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.dgvInfo2 = New System.Windows.Forms.DataGridView()
        Me.Column7 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Panel35 = New System.Windows.Forms.Panel()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.txtSearchName = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.lblSelectedHouseHoldNumber_List = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Panel26 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.dgvAdditionalInfoResident = New System.Windows.Forms.DataGridView()
        Me.Column8 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.AdditionalEdit = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.AdditionalRemove = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.txtMedicalCondition = New System.Windows.Forms.ComboBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.txtCategory = New MetroFramework.Controls.MetroTextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.txtAdditonalInfo_MName = New MetroFramework.Controls.MetroTextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.txtAdditonalInfo_LName = New MetroFramework.Controls.MetroTextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.txtAdditonalInfo_GName = New MetroFramework.Controls.MetroTextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.lblAdditionalInforesidentID = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.txtAdditioanInfo = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.lblAdditonalInfoEntry = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.HouseHoldEdit_History = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.HouseHoldRemove_History = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.lblAdditionalInfoHouseholdID = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.MetroTextBox5 = New MetroFramework.Controls.MetroTextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.lblHouseholdEntry = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.pnlAddResisdent.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel36.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.pnlSearchResident.SuspendLayout()
        Me.Panel22.SuspendLayout()
        CType(Me.dgvSelectedResident, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel20.SuspendLayout()
        Me.Panel16.SuspendLayout()
        CType(Me.dgvinfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel24.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.Panel41.SuspendLayout()
        CType(Me.dgvFamilyMember, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox21.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel38.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.Panel15.SuspendLayout()
        CType(Me.dgvInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel35.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.Panel29.SuspendLayout()
        CType(Me.dgvAdditionalInfoResident, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.Panel33.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkCyan
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 1033)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1284, 28)
        Me.Panel1.TabIndex = 267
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
        Me.Panel5.TabIndex = 266
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Location = New System.Drawing.Point(3, 4)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(63, 50)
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
        Me.lblAddress.Location = New System.Drawing.Point(77, 40)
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
        Me.lblUSer.Location = New System.Drawing.Point(72, 0)
        Me.lblUSer.Name = "lblUSer"
        Me.lblUSer.Size = New System.Drawing.Size(667, 45)
        Me.lblUSer.TabIndex = 2
        Me.lblUSer.Text = "RESIDENT AND HOUSEHOLD FORM PANEL"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 62)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1284, 5)
        Me.Panel2.TabIndex = 268
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 1028)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1284, 5)
        Me.Panel3.TabIndex = 269
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.Button8)
        Me.Panel4.Controls.Add(Me.Panel8)
        Me.Panel4.Controls.Add(Me.Button3)
        Me.Panel4.Controls.Add(Me.Panel7)
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel4.Location = New System.Drawing.Point(0, 67)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel4.Size = New System.Drawing.Size(211, 961)
        Me.Panel4.TabIndex = 270
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.DarkCyan
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(10, 120)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(191, 50)
        Me.Button8.TabIndex = 279
        Me.Button8.Text = "        CUSTOM SEARCH"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Panel8
        '
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel8.Location = New System.Drawing.Point(10, 115)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(191, 5)
        Me.Panel8.TabIndex = 278
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.DarkCyan
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(10, 65)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(191, 50)
        Me.Button3.TabIndex = 277
        Me.Button3.Text = "          ADD HOUSEHOLD"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(10, 60)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(191, 5)
        Me.Panel7.TabIndex = 276
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.DarkCyan
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(10, 10)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(191, 50)
        Me.Button2.TabIndex = 275
        Me.Button2.Text = "     ADD RESIDENT"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(211, 67)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(5, 961)
        Me.Panel6.TabIndex = 271
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(15, 15)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1038, 931)
        Me.TabControl1.TabIndex = 272
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.pnlAddResisdent)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1030, 901)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Add Resident"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'pnlAddResisdent
        '
        Me.pnlAddResisdent.AutoScroll = True
        Me.pnlAddResisdent.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlAddResisdent.Controls.Add(Me.GroupBox34)
        Me.pnlAddResisdent.Controls.Add(Me.GroupBox33)
        Me.pnlAddResisdent.Controls.Add(Me.GroupBox32)
        Me.pnlAddResisdent.Controls.Add(Me.GroupBox31)
        Me.pnlAddResisdent.Controls.Add(Me.GroupBox30)
        Me.pnlAddResisdent.Controls.Add(Me.GroupBox29)
        Me.pnlAddResisdent.Controls.Add(Me.GroupBox28)
        Me.pnlAddResisdent.Controls.Add(Me.Label79)
        Me.pnlAddResisdent.Controls.Add(Me.GroupBox26)
        Me.pnlAddResisdent.Controls.Add(Me.GroupBox25)
        Me.pnlAddResisdent.Controls.Add(Me.GroupBox24)
        Me.pnlAddResisdent.Controls.Add(Me.GroupBox20)
        Me.pnlAddResisdent.Controls.Add(Me.GroupBox14)
        Me.pnlAddResisdent.Controls.Add(Me.GroupBox12)
        Me.pnlAddResisdent.Controls.Add(Me.btnSaveResident)
        Me.pnlAddResisdent.Controls.Add(Me.Panel11)
        Me.pnlAddResisdent.Controls.Add(Me.Panel10)
        Me.pnlAddResisdent.Controls.Add(Me.GroupBox10)
        Me.pnlAddResisdent.Controls.Add(Me.GroupBox8)
        Me.pnlAddResisdent.Controls.Add(Me.GroupBox2)
        Me.pnlAddResisdent.Controls.Add(Me.GroupBox4)
        Me.pnlAddResisdent.Controls.Add(Me.GroupBox3)
        Me.pnlAddResisdent.Controls.Add(Me.Button1)
        Me.pnlAddResisdent.Controls.Add(Me.GroupBox1)
        Me.pnlAddResisdent.Controls.Add(Me.PictureBox3)
        Me.pnlAddResisdent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlAddResisdent.Location = New System.Drawing.Point(3, 3)
        Me.pnlAddResisdent.Name = "pnlAddResisdent"
        Me.pnlAddResisdent.Padding = New System.Windows.Forms.Padding(15)
        Me.pnlAddResisdent.Size = New System.Drawing.Size(1024, 895)
        Me.pnlAddResisdent.TabIndex = 273
        '
        'GroupBox34
        '
        Me.GroupBox34.BackColor = System.Drawing.Color.White
        Me.GroupBox34.Controls.Add(Me.Label116)
        Me.GroupBox34.Controls.Add(Me.txtWeight)
        Me.GroupBox34.Controls.Add(Me.txtNutritionStatus)
        Me.GroupBox34.Controls.Add(Me.Label115)
        Me.GroupBox34.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox34.Location = New System.Drawing.Point(22, 2025)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(808, 60)
        Me.GroupBox34.TabIndex = 308
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Emergency"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label116.ForeColor = System.Drawing.Color.Black
        Me.Label116.Location = New System.Drawing.Point(76, 24)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(71, 21)
        Me.Label116.TabIndex = 307
        Me.Label116.Text = "Weight : "
        '
        'txtWeight
        '
        Me.txtWeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWeight.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWeight.Location = New System.Drawing.Point(150, 22)
        Me.txtWeight.Name = "txtWeight"
        Me.txtWeight.Size = New System.Drawing.Size(241, 29)
        Me.txtWeight.TabIndex = 306
        '
        'txtNutritionStatus
        '
        Me.txtNutritionStatus.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNutritionStatus.FormattingEnabled = True
        Me.txtNutritionStatus.Items.AddRange(New Object() {"HEALTHY WEIGHT", "UNDERWEIGHT", "MALNOURISHED", "OVERWEIGHT", "OBESITY"})
        Me.txtNutritionStatus.Location = New System.Drawing.Point(537, 18)
        Me.txtNutritionStatus.Name = "txtNutritionStatus"
        Me.txtNutritionStatus.Size = New System.Drawing.Size(235, 33)
        Me.txtNutritionStatus.TabIndex = 288
        Me.txtNutritionStatus.Text = "HEALTHY WEIGHT"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label115.ForeColor = System.Drawing.Color.Black
        Me.Label115.Location = New System.Drawing.Point(409, 24)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(130, 21)
        Me.Label115.TabIndex = 287
        Me.Label115.Text = "Nutrition Status : "
        '
        'GroupBox33
        '
        Me.GroupBox33.BackColor = System.Drawing.Color.White
        Me.GroupBox33.Controls.Add(Me.txt5Drink)
        Me.GroupBox33.Controls.Add(Me.Label109)
        Me.GroupBox33.Controls.Add(Me.Label107)
        Me.GroupBox33.Controls.Add(Me.txtDrinker)
        Me.GroupBox33.Controls.Add(Me.Label102)
        Me.GroupBox33.Controls.Add(Me.txtSmoker)
        Me.GroupBox33.Controls.Add(Me.Label108)
        Me.GroupBox33.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox33.Location = New System.Drawing.Point(20, 1436)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(806, 110)
        Me.GroupBox33.TabIndex = 307
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Information"
        '
        'txt5Drink
        '
        Me.txt5Drink.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt5Drink.FormattingEnabled = True
        Me.txt5Drink.Items.AddRange(New Object() {"", "YES", "NO"})
        Me.txt5Drink.Location = New System.Drawing.Point(539, 63)
        Me.txt5Drink.Name = "txt5Drink"
        Me.txt5Drink.Size = New System.Drawing.Size(235, 33)
        Me.txt5Drink.TabIndex = 297
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Location = New System.Drawing.Point(410, 69)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(129, 21)
        Me.Label109.TabIndex = 296
        Me.Label109.Text = "Alcohol Drinker : "
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Location = New System.Drawing.Point(422, 18)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(382, 42)
        Me.Label107.TabIndex = 295
        Me.Label107.Text = "If Drinker is Yes Please fill Up : " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "In the past Months had 5 Dr" & _
    "inks in one occasion :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtDrinker
        '
        Me.txtDrinker.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDrinker.FormattingEnabled = True
        Me.txtDrinker.Items.AddRange(New Object() {"", "YES", "NO"})
        Me.txtDrinker.Location = New System.Drawing.Point(152, 58)
        Me.txtDrinker.Name = "txtDrinker"
        Me.txtDrinker.Size = New System.Drawing.Size(240, 33)
        Me.txtDrinker.TabIndex = 294
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label102.ForeColor = System.Drawing.Color.Black
        Me.Label102.Location = New System.Drawing.Point(23, 64)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(129, 21)
        Me.Label102.TabIndex = 293
        Me.Label102.Text = "Alcohol Drinker : "
        '
        'txtSmoker
        '
        Me.txtSmoker.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSmoker.FormattingEnabled = True
        Me.txtSmoker.Items.AddRange(New Object() {"", "Never Smoke", "Stopped less than a Year", "Current Smoker", "Passive Smoker"})
        Me.txtSmoker.Location = New System.Drawing.Point(152, 24)
        Me.txtSmoker.Name = "txtSmoker"
        Me.txtSmoker.Size = New System.Drawing.Size(241, 33)
        Me.txtSmoker.TabIndex = 292
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Location = New System.Drawing.Point(32, 30)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(70, 21)
        Me.Label108.TabIndex = 291
        Me.Label108.Text = "Smoker: "
        '
        'GroupBox32
        '
        Me.GroupBox32.BackColor = System.Drawing.Color.White
        Me.GroupBox32.Controls.Add(Me.Label29)
        Me.GroupBox32.Controls.Add(Me.Label110)
        Me.GroupBox32.Controls.Add(Me.txtDisability)
        Me.GroupBox32.Controls.Add(Me.TXTpwdStatus)
        Me.GroupBox32.Controls.Add(Me.Label112)
        Me.GroupBox32.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox32.Location = New System.Drawing.Point(20, 1310)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(806, 120)
        Me.GroupBox32.TabIndex = 306
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "PWD Information"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(427, 45)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(140, 21)
        Me.Label29.TabIndex = 299
        Me.Label29.Text = "Type of Disability : "
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Black
        Me.Label110.Location = New System.Drawing.Point(422, 14)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(166, 21)
        Me.Label110.TabIndex = 293
        Me.Label110.Text = "If yes Please fill Up : "
        '
        'txtDisability
        '
        Me.txtDisability.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDisability.FormattingEnabled = True
        Me.txtDisability.Items.AddRange(New Object() {"Disability Due to Chronic illness", "Mental / intellectual", "Visual Disability", "Hearing Disability", "Psychosocial Disability", "Orthopedic (Musculoskeletal) Disability", "Learning Disability", "Speech Impairment"})
        Me.txtDisability.Location = New System.Drawing.Point(418, 69)
        Me.txtDisability.Name = "txtDisability"
        Me.txtDisability.Size = New System.Drawing.Size(356, 33)
        Me.txtDisability.TabIndex = 298
        '
        'TXTpwdStatus
        '
        Me.TXTpwdStatus.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXTpwdStatus.FormattingEnabled = True
        Me.TXTpwdStatus.Items.AddRange(New Object() {"", "NO", "YES"})
        Me.TXTpwdStatus.Location = New System.Drawing.Point(158, 24)
        Me.TXTpwdStatus.Name = "TXTpwdStatus"
        Me.TXTpwdStatus.Size = New System.Drawing.Size(240, 33)
        Me.TXTpwdStatus.TabIndex = 292
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label112.ForeColor = System.Drawing.Color.Black
        Me.Label112.Location = New System.Drawing.Point(32, 30)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(125, 21)
        Me.Label112.TabIndex = 291
        Me.Label112.Text = "PWD (YES/NO) : "
        '
        'GroupBox31
        '
        Me.GroupBox31.BackColor = System.Drawing.Color.White
        Me.GroupBox31.Controls.Add(Me.Label98)
        Me.GroupBox31.Controls.Add(Me.txtPhilHealthDependent)
        Me.GroupBox31.Controls.Add(Me.Label93)
        Me.GroupBox31.Controls.Add(Me.txtPhilHealthNumber)
        Me.GroupBox31.Controls.Add(Me.txtPhilHealthCateg)
        Me.GroupBox31.Controls.Add(Me.Label106)
        Me.GroupBox31.Controls.Add(Me.txtPhilHealthType)
        Me.GroupBox31.Controls.Add(Me.Label105)
        Me.GroupBox31.Controls.Add(Me.Label103)
        Me.GroupBox31.Controls.Add(Me.txtPhilHealthStatus)
        Me.GroupBox31.Controls.Add(Me.Label104)
        Me.GroupBox31.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Italic)
        Me.GroupBox31.Location = New System.Drawing.Point(20, 1134)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(806, 170)
        Me.GroupBox31.TabIndex = 305
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "PhilHealth Information"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(473, 71)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(86, 42)
        Me.Label98.TabIndex = 307
        Me.Label98.Text = "Dependent" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Name : "
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPhilHealthDependent
        '
        Me.txtPhilHealthDependent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPhilHealthDependent.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPhilHealthDependent.Location = New System.Drawing.Point(564, 71)
        Me.txtPhilHealthDependent.Multiline = True
        Me.txtPhilHealthDependent.Name = "txtPhilHealthDependent"
        Me.txtPhilHealthDependent.Size = New System.Drawing.Size(210, 81)
        Me.txtPhilHealthDependent.TabIndex = 306
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(449, 39)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(114, 21)
        Me.Label93.TabIndex = 305
        Me.Label93.Text = "PhilHealth No :"
        '
        'txtPhilHealthNumber
        '
        Me.txtPhilHealthNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPhilHealthNumber.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPhilHealthNumber.Location = New System.Drawing.Point(564, 39)
        Me.txtPhilHealthNumber.Name = "txtPhilHealthNumber"
        Me.txtPhilHealthNumber.Size = New System.Drawing.Size(210, 27)
        Me.txtPhilHealthNumber.TabIndex = 304
        '
        'txtPhilHealthCateg
        '
        Me.txtPhilHealthCateg.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPhilHealthCateg.FormattingEnabled = True
        Me.txtPhilHealthCateg.Items.AddRange(New Object() {"", "DIRECT CONTRIBUTOR", "INDIRECT CONTRIBUTOR"})
        Me.txtPhilHealthCateg.Location = New System.Drawing.Point(158, 92)
        Me.txtPhilHealthCateg.Name = "txtPhilHealthCateg"
        Me.txtPhilHealthCateg.Size = New System.Drawing.Size(240, 33)
        Me.txtPhilHealthCateg.TabIndex = 303
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Location = New System.Drawing.Point(25, 95)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(136, 21)
        Me.Label106.TabIndex = 302
        Me.Label106.Text = "Philhealth Categ : "
        '
        'txtPhilHealthType
        '
        Me.txtPhilHealthType.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPhilHealthType.FormattingEnabled = True
        Me.txtPhilHealthType.Items.AddRange(New Object() {"", "MEMBER", "DEPENDENT"})
        Me.txtPhilHealthType.Location = New System.Drawing.Point(158, 58)
        Me.txtPhilHealthType.Name = "txtPhilHealthType"
        Me.txtPhilHealthType.Size = New System.Drawing.Size(240, 33)
        Me.txtPhilHealthType.TabIndex = 301
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label105.ForeColor = System.Drawing.Color.Black
        Me.Label105.Location = New System.Drawing.Point(32, 63)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(128, 21)
        Me.Label105.TabIndex = 300
        Me.Label105.Text = "Philhealth Type : "
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.Location = New System.Drawing.Point(428, 1)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(166, 21)
        Me.Label103.TabIndex = 293
        Me.Label103.Text = "If yes Please fill Up : "
        '
        'txtPhilHealthStatus
        '
        Me.txtPhilHealthStatus.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPhilHealthStatus.FormattingEnabled = True
        Me.txtPhilHealthStatus.Items.AddRange(New Object() {"", "NO", "YES"})
        Me.txtPhilHealthStatus.Location = New System.Drawing.Point(158, 24)
        Me.txtPhilHealthStatus.Name = "txtPhilHealthStatus"
        Me.txtPhilHealthStatus.Size = New System.Drawing.Size(240, 33)
        Me.txtPhilHealthStatus.TabIndex = 292
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic)
        Me.Label104.ForeColor = System.Drawing.Color.Black
        Me.Label104.Location = New System.Drawing.Point(7, 30)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(153, 21)
        Me.Label104.TabIndex = 291
        Me.Label104.Text = "Philhealth Member : "
        '
        'GroupBox30
        '
        Me.GroupBox30.BackColor = System.Drawing.Color.White
        Me.GroupBox30.Controls.Add(Me.txtMigrantCountry)
        Me.GroupBox30.Controls.Add(Me.Label90)
        Me.GroupBox30.Controls.Add(Me.txtMigrantProvince)
        Me.GroupBox30.Controls.Add(Me.Label89)
        Me.GroupBox30.Controls.Add(Me.txtMigrantMunicipality)
        Me.GroupBox30.Controls.Add(Me.Label88)
        Me.GroupBox30.Controls.Add(Me.Label86)
        Me.GroupBox30.Controls.Add(Me.txtMIgrant)
        Me.GroupBox30.Controls.Add(Me.Label87)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
