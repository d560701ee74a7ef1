' Loads the resident, household and family-member lists from MySQL into the form's grids, always
' restricted to the current BarangayID, and prepares the data-entry controls. Each list method
' follows the same path: it starts loading.exe from the application folder, opens the shared
' dataCnn connection if it is not already open, and builds QUERY. It then fills a fresh DataTable
' DT through DA, captions the grid's button columns, binds the grid, closes the connection and
' kills the loading process. QUERY, DA, DT, DR, dataCMD and dataCnn are shared fields, so each
' call overwrites what the previous call left in them. Button2 uses cleartextBoxes to reset the
' entry page before a new resident is typed.
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Text

Partial Public Class frmResident
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form loads, before any list is filled, so the styles and defaults set
    ''' here are already in place when the later methods bind their grids.
    ''' </summary>
    Private Sub frmResident_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' Upper casing converts letters as they are typed or pasted, so names and address parts
        ' are stored in capitals whatever the user enters.
        txtGivenName.CharacterCasing = CharacterCasing.Upper
        txtLName.CharacterCasing = CharacterCasing.Upper
        txtMName.CharacterCasing = CharacterCasing.Upper
        txtFamilyName.CharacterCasing = CharacterCasing.Upper
        txtPhase.CharacterCasing = CharacterCasing.Upper
        txtBlock.CharacterCasing = CharacterCasing.Upper
        txtLot.CharacterCasing = CharacterCasing.Upper

        txtSuffix.CharacterCasing = CharacterCasing.Upper

        ' These pages stay hidden until an action adds them back, as Button2 does for TabPage1.
        ' A list page is selected first: Mono shows a page only when it becomes the selected one.
        TabControl1.SelectedTab = TabPage2
        TabControl1.TabPages.Remove(TabPage1)
        TabControl1.TabPages.Remove(TabPage3)
        TabControl1.TabPages.Remove(TabPage5)
        TabControl1.TabPages.Remove(TabPage6)
        ' Reuses the logo image already shown on frmBody instead of loading the file again.
        PictureBox5.Image = frmBody.pictureboxLogo.Image

        ' Every grid gets the same alternating row colour and a 35-pixel row template; the
        ' template height applies only to rows created after it is set, which is why it is set
        ' here before any DataSource is bound.
        dgvinfo.AlternatingRowsDefaultCellStyle.BackColor = Color.Honeydew
        dgvinfo.RowTemplate.Height = 35

        dgvSelectedResident.AlternatingRowsDefaultCellStyle.BackColor = Color.Honeydew
        dgvSelectedResident.RowTemplate.Height = 35

        dgvInfo2.AlternatingRowsDefaultCellStyle.BackColor = Color.Honeydew
        dgvInfo2.RowTemplate.Height = 35

        dgvAdditionalInfoResident.AlternatingRowsDefaultCellStyle.BackColor = Color.Honeydew
        dgvAdditionalInfoResident.RowTemplate.Height = 35

        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Honeydew
        DataGridView1.RowTemplate.Height = 35
        DataGridView2.AlternatingRowsDefaultCellStyle.BackColor = Color.Honeydew
        DataGridView2.RowTemplate.Height = 35
        dgvFamilyMember.AlternatingRowsDefaultCellStyle.BackColor = Color.Honeydew
        dgvFamilyMember.RowTemplate.Height = 35
        DataGridView3.AlternatingRowsDefaultCellStyle.BackColor = Color.Honeydew
        DataGridView3.RowTemplate.Height = 35

        txtBdate.Format = DateTimePickerFormat.Custom
        txtBdate.CustomFormat = "yyyy-MM-dd"
        ' The picker starts on the server's date (its Text would be parsed in the custom format
        ' under Mono, which an unpadded month or day fails).
        txtBdate.Value = ValidDateTime.Date


        Panel39.Visible = False
        GroupBox21.Visible = False

        ' The location boxes on both the household and resident pages are prefilled with the
        ' province, barangay and municipality held in the public values and then disabled. New
        ' records therefore always carry the logged-in barangay's location.
        txtProvince_Household.Text = province_Public
        txtBarangay_Household.Text = barangay_Public
        txtMunicipality_Household.Text = municipality_Public

        txtProvince.Text = province_Public
        txtBarangay.Text = barangay_Public
        txtMunicipality.Text = municipality_Public

        txtProvince_Household.Enabled = False
        txtBarangay_Household.Enabled = False
        txtMunicipality_Household.Enabled = False

        txtProvince.Enabled = False
        txtBarangay.Enabled = False
        txtMunicipality.Enabled = False


    End Sub

    ''' <summary>
    ''' Refills the household purok drop-down with the purok names registered for the current
    ''' BarangayID.
    ''' </summary>
    Public Sub Purok()
        Dim PF As Process
        PF = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")
        Try


            ' The list is cleared and a blank entry goes first, so the box can show "no purok
            ' chosen"; for two puroks the list becomes "", then the two names in reader order.
            txtPurok_Household.Items.Clear()
            txtPurok_Household.Items.Add("")
            If dataCnn.State = ConnectionState.Open Then
            Else
                dataCnn.Open()
            End If
            ' Only the Purok column is read below; the other selected columns are not used by this
            ' method.
            QUERY = ("SELECT Leader as PurokLeader,Purok, Barangay, Municipality, Province, Entry from  `barangaydatabase`.`puroklist` where BarangayID = @BarangayID;")
            dataCMD = New MySqlCommand(QUERY, dataCnn)
            dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
            DR = dataCMD.ExecuteReader
            While DR.Read
                ' GetString on a NULL Purok value throws, which lands in the Catch and leaves the
                ' list partly filled.
                txtPurok_Household.Items.Add(DR.GetString("Purok"))
            End While
            DR.Close()
            dataCnn.Close()

        Catch ex As Exception
            ' On failure the loading process is killed first so the message box is not hidden
            ' behind it, and Return skips the Kill after the Try.
            PF.Kill()
            MessageBox.Show(ex.Message & vbNewLine & " Error HouseHold Checker!")
            dataCnn.Close()
            Return
        End Try
        PF.Kill()
    End Sub

    ''' <summary>
    ''' Empties every resident and household entry control so a new record starts blank.
    ''' </summary>
    Public Sub cleartextBoxes()
        txt4ps.Text = ""
        txt4PNumber.Text = ""
        txtreidencyStatus.Text = ""
        txtAccessCommunity.Text = ""
        txtAge.Text = ""
        TXTBIRTHPLACE.Text = ""
        txtBlock.Text = ""
        txtcancer.Text = ""
        txtCivilStatus.Text = ""
        TXTCONTACT.Text = ""
        txtDiabetic.Text = ""
        txtDialect.Text = ""
        txtdialysis.Text = ""
        txtDisability.Text = ""
        txtDweling.Text = ""
        txtEduAttain.Text = ""
        TXTethnicity.Text = ""
        txtFamilyName.Text = ""
        txtFuelSource.Text = ""
        txtGender.Text = ""
        txtGivenName.Text = ""
        txtHourNo.Text = ""
        txtHourNo.Text = ""
        txtHouseNumber_Household.Text = ""
        txtHypertension.Text = ""
        txtLightSource.Text = ""
        txtLName.Text = ""
        txtLot.Text = ""
        txtindigency.Text = ""
        txtMName.Text = ""
        txtNationality.Text = ""
        txtOccupation.Text = ""
        txtOccupationType.Text = ""
        txtPhase.Text = ""
        ' Setting the purok combo's text to an empty string matches the blank first item that
        ' Purok adds.
        txtPurok_Household.Text = ""
        txtReligion.Text = ""
        txtSector.Text = ""
        txtSepticTank.Text = ""
        txtSitio.Text = ""
        txtSuffix.Text = ""
        txtSubdivisionname.Text = ""
        txtTB.Text = ""
        txtTenuerHouse.Text = ""
        txttoiletFacility.Text = ""
        txttypeofcancer.Text = ""
        txtTypeofmarriage.Text = ""
        txtVaccinated.Text = ""
        txtVaccine.Text = ""
        txtVoter.Text = ""
        txtWaterSource.Text = ""
        txtWatersourceType.Text = ""
        txtContactPersonNumber.Text = ""
        txtContactpersonName.Text = ""
        MetroTextBox1.Text = ""
        txtFamilyPlanningMethod.Text = ""
        txtFamilyPlanningStatus.Text = ""
        txtEducationalStatus.Text = ""
        txtPregnant.Text = ""
        txtNewBorn.Text = ""
        txtResidentStatus.Text = ""
        txtschoolName.Text = ""
        txtNutritionStatus.Text = ""
        txtSmoker.Text = ""
        txt5Drink.Text = ""
        txtDrinker.Text = ""
        txtWeight.Text = ""
        txtPhilHealthType.Text = ""
        txtPhilHealthCateg.Text = ""
        txtPhilHealthDependent.Text = ""
        txtPhilHealthNumber.Text = ""
        txtPhilHealthStatus.Text = ""
        txtMigrantProvince.Text = ""
        txtMigrantMunicipality.Text = ""
        txtMigrantCountry.Text = ""
        txtMIgrant.Text = ""

        TXTpwdStatus.Text = ""
        ' The photo goes back to the default picture in the Images folder under the application
        ' directory; a forward slash, because the image decoder under Mono opens the path as given.
        PictureBox3.ImageLocation = Application.StartupPath + "/Images/Images.png"
    End Sub
    ''' <summary>
    ''' Fills dgvSelectedResident with residents of the current barangay, optionally filtered by the
    ''' text in TextBox1.
    ''' </summary>
    Public Sub ResidentListSearch()

        Dim PF As Process
        PF = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")
        Try
            If dataCnn.State = ConnectionState.Open Then
            Else
                dataCnn.Open()
            End If


            If TextBox1.Text = "" Then
                ' With an empty search box, all residents of the barangay are listed. The LEFT
                ' JOIN keeps residents with no additionalinfo_resident rows, and
                ' COUNT(I.RESIDENTID) ignores the NULLs it produces. A resident with three info
                ' rows therefore shows FEEDBACK_COUNT 3, and one with none shows 0.
                QUERY = ("SELECT R.RESIDENTNUMBER,R.HOUSEHOLDNUMBER, count(I.RESIDENTID) as FEEDBACK_COUNT, R.LASTNAME, R.GIVENNAME, R.MIDDLENAME,R.HOUSEHOLDHEAD,R.HOUSEHOLDROLE,R.FAMILYROLE, R.SUFFIX, R.GENDER, R.BIRTHPLACE, R.BIRTHDATE, R.AGE, R.CONTACTNUMBER,  R.ResidentStatus,R.Status  from `barangaydatabase`.`resident` R left join `barangaydatabase`.`additionalinfo_resident` I ON (R.Residentnumber = I.ResidentID)  where R.BarangayID = @BarangayID   group by R.residentnumber;")
            Else
                ' AND binds tighter than OR in SQL, so each OR branch repeats the BarangayID test;
                ' otherwise a name match in another barangay would be returned. The search text is
                ' passed as the LIKE pattern unchanged, so "CRUZ" matches only the exact value,
                ' while "CRU%" matches any value beginning with it.
                QUERY = ("SELECT  R.RESIDENTNUMBER,R.HOUSEHOLDNUMBER, count(I.RESIDENTID) as FEEDBACK_COUNT, R.LASTNAME, R.GIVENNAME, R.MIDDLENAME,R.HOUSEHOLDHEAD,R.HOUSEHOLDROLE,R.FAMILYROLE, R.SUFFIX, R.GENDER, R.BIRTHPLACE, R.BIRTHDATE, R.AGE, R.CONTACTNUMBER,  R.ResidentStatus,R.Status  from `barangaydatabase`.`resident` R left join `barangaydatabase`.`additionalinfo_resident` I ON (R.Residentnumber = I.ResidentID) " _
                    & " where " & " R.LASTNAME like @TextBox1 and R.BarangayID = @BarangayID " _
                    & " or " & " R.givenname like @TextBox1 and R.BarangayID = @BarangayID " _
                    & " or " & " R.MIDDLENAME like @TextBox1 and R.BarangayID = @BarangayID " _
                    & " or " & " R.residentnumber like @TextBox1 and R.BarangayID = @BarangayID " _
                    & " group by R.residentnumber;")
            End If


            DA = New MySqlDataAdapter(QUERY, dataCnn)
            DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
            ' @TextBox1 is added even when the unfiltered query is used; that query does not
            ' reference it.
            DA.SelectCommand.Parameters.Add(New MySqlParameter("@TextBox1", TextBox1.Text))
            DT = New DataTable
            ' The grid is bound after Fill: Mono's grid takes its columns only from a filled table.
            DA.Fill(DT)
            ' UseColumnTextForButtonValue makes every button cell in the column show the column's
            ' Text, here "ADD". Frozen keeps the column in place while the grid scrolls sideways.
            Column4.UseColumnTextForButtonValue = True
            Column4.Text = "ADD"
            Column4.Frozen = True
            dgvSelectedResident.DataSource = DT
            dataCnn.Close()
            PF.Kill()
        Catch ex As Exception
            PF.Kill()
            MessageBox.Show(ex.Message & vbNewLine & " Error Selecr Resident Number 4!")
            DR.Close()
            dataCnn.Close()
            Return
        End Try
    End Sub

    ''' <summary>
    ''' Lists the residents whose HouseholdNumber equals the number shown in lblHouseHoldNumber,
    ''' within the current barangay, with a Remove button on each row.
    ''' </summary>
    Public Sub FamilyMemberList()
        Dim PF As Process
        PF = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")
        Try
            ' The grid is made visible before the query runs, so it stays visible with its old
            ' rows if the query fails.
            dgvFamilyMember.Visible = True
            If dataCnn.State = ConnectionState.Open Then
            Else
                dataCnn.Open()
            End If


            QUERY = ("SELECT R.RESIDENTNUMBER,R.HOUSEHOLDNUMBER, count(I.RESIDENTID) as FEEDBACK_COUNT, R.LASTNAME, R.GIVENNAME, R.MIDDLENAME,R.HOUSEHOLDHEAD,R.HOUSEHOLDROLE,R.FAMILYROLE, R.SUFFIX, R.GENDER, R.BIRTHPLACE, R.BIRTHDATE, R.AGE, R.CONTACTNUMBER,  R.ResidentStatus,R.Status  from `barangaydatabase`.`resident` R left join `barangaydatabase`.`additionalinfo_resident` I ON (R.Residentnumber = I.ResidentID) " _
                    & " where R.BarangayID = @BarangayID and R.HouseholdNumber = @HouseHold  group by R.residentnumber;")

            DA = New MySqlDataAdapter(QUERY, dataCnn)
            DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
            ' The household number comes from the label's text, so the label must be set to the
            ' selected household before this method is called; an empty label matches only
            ' residents stored with an empty household number.
            DA.SelectCommand.Parameters.Add(New MySqlParameter("@HouseHold", lblHouseHoldNumber.Text))
            DT = New DataTable
            DA.Fill(DT)
            FamilyMemberRemove.UseColumnTextForButtonValue = True
            FamilyMemberRemove.Text = "Remove"
            FamilyMemberRemove.Frozen = True
            ' The connection is closed before binding, which is possible because Fill has already
            ' copied all rows into DT.
            dataCnn.Close()
            dgvFamilyMember.DataSource = DT




        Catch ex As Exception
            PF.Kill()
            MessageBox.Show(ex.Message & vbNewLine & " Error Selecr Resident Number 3!")
            DR.Close()
            dataCnn.Close()
            Return
        End Try
        PF.Kill()
    End Sub

    ''' <summary>
    ''' Fills dgvInfo2 with the full resident record of every resident in the current barangay, one
    ''' row per resident, with Add Info, Edit, Remove and View buttons.
    ''' </summary>
    Public Sub ResidentList()
        Dim PF As Process
        PF = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")
        Try


            If dataCnn.State = ConnectionState.Open Then
            Else
                dataCnn.Open()
            End If


            ' GROUP BY R.residentnumber collapses the rows produced by the join back to one per
            ' resident, while COUNT keeps the number of joined info rows; ORDER BY Entry DESC puts
            ' the highest Entry value first.
            QUERY = ("SELECT  R.RESIDENTNUMBER, count(I.RESIDENTID) as FEEDBACK_COUNT, R.LASTNAME, R.GIVENNAME, R.MIDDLENAME, R.SUFFIX, R.GENDER, R.BIRTHPLACE, R.BIRTHDATE, R.AGE, R.CONTACTNUMBER, " _
                    & " R.EDUCATTAINMENT, R.CIVILSTATUS, R.NATIONALITY, R.TYPEOFMARRIAGE, R.OCCUPATION, R.OCCUPATION_TYPE, R.RELIGION, R.INDIGENCY, " _
                    & " R.SECTORAFFILIATION, R.DIALECT, R.VOTER, R.VACCINATED, R.VACCINE, MEMBER_4PS, R.ETHNICITY, R.CANCERPATIENT, R.TYPEOFCANCER, " _
                    & " R.DIABETIC, R.TUBERCULOSIS, R.DIALYSIS, R.HYPERTENSION, R.TYPEOFDISABILITY, R.HOUSEHOLDNUMBER, R.HEADOFTHEFAMILY, R.Entry, " _
                    & " R.FamilyPlanningMethod , R.FamilyPlanningStatus, R.EducationalStatus, R.Pregnant, R.NewBorn, R.ResidentStatus,R.Status, " _
                    & " R.MiGrant, R.MiGrantMunicipality, R.MiGrantProvince, R.MiGrantCountry , " _
                    & " R.Philhealth, R.PhilhelathNumber, R.PhilHealthType, R.PhilHealthCateg, " _
                    & " R.PhilhealthDependent, R.PwdStatus, R.Smoker, R.Drinker, R.Drinker5Months,R.Number4Ps, R.SchoolName, R.Weight, R.NutritionStatus " _
                    & " from `barangaydatabase`.`resident` R left join `barangaydatabase`.`additionalinfo_resident` I ON (R.Residentnumber = I.ResidentID) " _
                    & " where R.BarangayID = @BarangayID  group by R.residentnumber order by Entry Desc;")

            DA = New MySqlDataAdapter(QUERY, dataCnn)
            DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
            DT = New DataTable
            DA.Fill(DT)
            ' The four button columns are captioned and frozen before binding, so they stay at the
            ' left of the grid beside the bound data columns.
            Column7.UseColumnTextForButtonValue = True
            Column7.Text = "Add Info"
            Column7.Frozen = True
            Column5.UseColumnTextForButtonValue = True
            Column5.Text = "Edit"
            Column5.Frozen = True
            Column6.UseColumnTextForButtonValue = True
            Column6.Text = "Remove"
            Column6.Frozen = True
            Column9.UseColumnTextForButtonValue = True
            Column9.Text = "View"
            Column9.Frozen = True
            dgvInfo2.DataSource = DT
            dataCnn.Close()

        Catch ex As Exception
            PF.Kill()
            MessageBox.Show(ex.Message & vbNewLine & " Error Selecr Resident Number 1!")
            DR.Close()
            dataCnn.Close()
            Return
        End Try
        PF.Kill()
    End Sub

    ''' <summary>
    ''' Fills dgvinfo with households of the current barangay, optionally filtered by
    ''' txtHouseholdSearch, and shows how many residents point to each household.
    ''' </summary>
    Public Sub houseHoldList()
        Dim PF As Process
        PF = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")
        Try


            If dataCnn.State = ConnectionState.Open Then
            Else
                dataCnn.Open()
            End If


            If txtHouseholdSearch.Text = "" Then
                ' The LEFT JOIN from household to resident keeps households with no residents.
                ' Because COUNT(R.RESIDENTNUMBER) skips NULLs, such a household shows
                ' RESIDENT_COUNT 0, while one with four linked residents shows 4.
                QUERY = ("SELECT H.HOUSEHOLDNUMBER,COUNT(R.RESIDENTNUMBER) AS RESIDENT_COUNT, H.FAMILYNAME, H.HOUSENUMBER, H.PUROK, H.BARANGAY, H.MUNICIPALITY, H.PROVINCE, H.SUBDIVISIONNAME, H.PHASE, H.BLOCK, H.LOT, H.WATERSOURCE, H.WATERSOURCE_TYPE, H.TOILETFACILITY, H.DWELLING, H.SEPTICTANK, H.TENUREHOUSING, H.ACCESSTOCOMMUNITY, H.LIGHTSOURCE, H.FUELSOURCE, H.ENTRY" _
                & " FROM `barangaydatabase`.`household` H LEFT JOIN `barangaydatabase`.`resident` R ON (H.HOUSEHOLDNUMBER = R.HOUSEHOLDNUMBER) " _
                & " where H.BarangayID = @BarangayID GROUP BY H.HOUSEHOLDNUMBER;")
            Else
                ' Only the household number is searched. As in the resident search, the text is
                ' the LIKE pattern itself, so partial matches need a % typed by the user.
                QUERY = ("SELECT H.HOUSEHOLDNUMBER,COUNT(R.RESIDENTNUMBER) AS RESIDENT_COUNT, H.FAMILYNAME, H.HOUSENUMBER, H.PUROK, H.BARANGAY, H.MUNICIPALITY, H.PROVINCE, H.SUBDIVISIONNAME, H.PHASE, H.BLOCK, H.LOT, H.WATERSOURCE, H.WATERSOURCE_TYPE, H.TOILETFACILITY, H.DWELLING, H.SEPTICTANK, H.TENUREHOUSING, H.ACCESSTOCOMMUNITY, H.LIGHTSOURCE, H.FUELSOURCE, H.ENTRY" _
                & " FROM `barangaydatabase`.`household` H LEFT JOIN `barangaydatabase`.`resident` R ON (H.HOUSEHOLDNUMBER = R.HOUSEHOLDNUMBER)" _
                & " where " & " H.HOUSEHOLDNUMBER " & " like @HouseholdSearch and H.BarangayID = @BarangayID GROUP BY H.HOUSEHOLDNUMBER;")
            End If


            DA = New MySqlDataAdapter(QUERY, dataCnn)
            DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
            DA.SelectCommand.Parameters.Add(New MySqlParameter("@HouseholdSearch", txtHouseholdSearch.Text))
            DT = New DataTable
            DA.Fill(DT)
            ' Five button columns are labelled: ADD, EDIT, REMOVE, ADD HISTORY and VIEW. Each is
            ' frozen so the actions stay reachable when the grid is scrolled sideways.
            Column3.UseColumnTextForButtonValue = True
            Column3.Text = "ADD"
            Column3.Frozen = True
            Column1.UseColumnTextForButtonValue = True
            Column1.Text = "EDIT"
            Column1.Frozen = True
            Column2.UseColumnTextForButtonValue = True
            Column2.Text = "REMOVE"
            Column2.Frozen = True
            HouseHoldHistory.UseColumnTextForButtonValue = True
            HouseHoldHistory.Text = "ADD HISTORY"
            HouseHoldHistory.Frozen = True
            Column10.UseColumnTextForButtonValue = True
            Column10.Text = "VIEW"
            Column10.Frozen = True
            dgvinfo.DataSource = DT
            dataCnn.Close()
        Catch ex As Exception
            PF.Kill()
            MessageBox.Show(ex.Message & vbNewLine & " Error Selecr Resident Number 2!")
            DR.Close()
            dataCnn.Close()
            Return
        End Try
        PF.Kill()
    End Sub

    ''' <summary>
    ''' Opens the resident entry page for a new resident, but only for a logged-in role. When
    ''' frmBody shows the role "Guest", the user gets an advisory message and nothing changes.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        Else

            ' TabPage1 is removed at load, so it is added back only when it is missing. Adding it
            ' again when it is already present would raise an error. Both branches end by
            ' selecting TabPage1, which overrides the SelectedIndex set just before.
            If TabControl1.TabPages.Contains(TabPage1) Then
                ' TabIndex is the control's keyboard tab order, not the page shown; the visible
                ' page is set by SelectedTab.
                TabControl1.TabIndex = 1
                TabControl1.SelectedIndex = 1
                TabControl1.SelectedTab = TabPage1

            Else
                TabControl1.TabPages.Add(TabPage1)
                TabControl1.TabIndex = 1
                TabControl1.SelectedIndex = 1
                TabControl1.SelectedTab = TabPage1
            End If
            cleartextBoxes()
            ' Age is disabled so it is not typed by hand, and GroupBox2 is disabled and GroupBox20
            ' hidden for a new entry.
            txtAge.Enabled = False
            GroupBox2.Enabled = False
            GroupBox20.Visible = False

            txtNationality.Enabled = True

            ' The save button caption is set to the new-resident wording; a View may have hidden it.
            btnSaveResident.Text = "SAVE RESIDENT"
            btnSaveResident.Visible = True
            ' Focus goes to the last-name box, so typing can start there at once.
            txtLName.Focus()


            cleartextBoxes()
            ' Resets the photo to the default image in the Images folder, as cleartextBoxes also
            ' does. LinkLabel4 is hidden for a new record.
            PictureBox3.ImageLocation = Application.StartupPath + "/Images/Images.png"
            LinkLabel4.Visible = False
        End If
    End Sub

End Class
