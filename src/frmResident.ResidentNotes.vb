' Manages the free-text notes kept for one resident in the additionalinfo_resident table, along
' with the read-only resident view that opens from the notes panel. Button4 saves the note box.
' Its caption decides whether that save inserts a new note or updates the entry held in
' lblAdditonalInfoEntry. Clicks on the notes grid fill that box and label, and Button5 resets
' both. The methods share the form's dataCnn connection and the QUERY, dataCMD, DR, DA and DT
' fields, so each step closes its reader and connection before the next one opens them. Every
' query is also narrowed by BarangayID.
Imports MySql.Data.MySqlClient
Partial Public Class frmResident
    Inherits System.Windows.Forms.Form

    Private Sub dgvInfo2_CellContextMenuStripChanged(sender As Object, e As DataGridViewCellEventArgs) Handles dgvInfo2.CellContextMenuStripChanged

    End Sub

    ''' <summary>
    ''' Chooses between insert and update by comparing the button caption exactly with the
    ''' misspelled "EDIT RESIDENT ADDITONAL INFO". Only the grid's column-1 click sets that caption,
    ''' and it uses the same spelling. Any other caption, such as the one set by Button5 or after an
    ''' update, sends the save down the insert path. Guests and an empty note box are turned away
    ''' before any database work.
    ''' </summary>
    Private Sub Button4_Click_1(sender As Object, e As EventArgs) Handles Button4.Click
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            If txtAdditioanInfo.Text = "" Then
                MessageBox.Show("Please Enter information to save!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                txtAdditioanInfo.Focus()
                txtAdditioanInfo.SelectAll()
            Else

                If Button4.Text = "EDIT RESIDENT ADDITONAL INFO" Then

                    ANS = MessageBox.Show("update Additional Information about this Resident?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If ANS = vbYes Then
                        ' loading.exe runs as a separate process while the database work is done.
                        ' Every path below kills it once: the catch kills it before showing the
                        ' error and leaving, and the normal path kills it after End Try.
                        Dim myproc As Process = Process.Start(Application.StartupPath & "\loading.exe")
                        Try
                            If Not dataCnn.State = ConnectionState.Open Then dataCnn.Open()
                            ' The row is found by resident, by the entry number copied from the
                            ' clicked grid row and by barangay. The filing time is replaced with
                            ' the server's current date and time joined by one space, so an edited
                            ' note takes the time of the edit.
                            QUERY = "UPDATE barangaydatabase.additionalinfo_resident set Remarks = @info,datefiled =concat( curdate(),' ',curtime()) where RESIDENTID = @lblResidentNumber and entry = @Enrty and BarangayID = @BarangayID;"
                            dataCMD = New MySqlCommand(QUERY, dataCnn)
                            dataCMD.Parameters.Add(New MySqlParameter("@lblResidentNumber", lblAdditionalInforesidentID.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@Info", txtAdditioanInfo.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@Enrty", lblAdditonalInfoEntry.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                            ' ExecuteReader runs a statement that returns no rows. The reader is
                            ' closed at once because the shared connection can't run another
                            ' command while a reader is open on it.
                            DR = dataCMD.ExecuteReader
                            DR.Close()
                            dataCnn.Close()
                            MessageBox.Show("Successfully Save / Updated!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            ' Back to adding, as the household notes do.
                            Button4.Text = "SAVE RESIDENT ADDITIONAL INFO"
                            ' Clearing the box after an update means the next save in edit mode
                            ' would hit the empty-text check. The reset caption above sends the
                            ' next save to insert instead.
                            txtAdditioanInfo.Text = ""
                            ' dataCnn was closed just above. ResidentAdditionalInfoList opens it
                            ' again itself, so the grid shows the edited remark and its new filing
                            ' time.
                            Call ResidentAdditionalInfoList()
                            Call ResidentList()
                            ' Restores the form to maximized and in front once the refresh calls,
                            ' which start their own loading windows, are done.
                            Me.WindowState = FormWindowState.Maximized
                            Me.BringToFront()

                        Catch ex As MySqlException
                            myproc.Kill()
                            MessageBox.Show(ex.Message & vbNewLine & " Error Resident Additonal Edit!")
                            DR.Close()
                            dataCnn.Close()
                            Exit Sub
                        End Try
                        myproc.Kill()

                    End If

                Else


                    ANS = MessageBox.Show("Add Additional Information about this Resident?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If ANS = vbYes Then
                        Dim myproc As Process = Process.Start(Application.StartupPath & "\loading.exe")
                        Try
                            If Not dataCnn.State = ConnectionState.Open Then dataCnn.Open()
                            ' No entry number is sent. The insert supplies only the filing time,
                            ' the remark, the resident, the category from txtCategory and the
                            ' barangay. The new row's Entry is read back through the refreshed
                            ' grid.
                            QUERY = "insert into barangaydatabase.additionalinfo_resident (Datefiled, Remarks, ResidentID, category, BarangayID) values (concat(curdate(),' ',curtime()),@Info,@lblResidentNumber,@Category, @BarangayID);"
                            dataCMD = New MySqlCommand(QUERY, dataCnn)
                            dataCMD.Parameters.Add(New MySqlParameter("@Info", txtAdditioanInfo.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@lblResidentNumber", lblAdditionalInforesidentID.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@Category", txtCategory.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                            DR = dataCMD.ExecuteReader
                            DR.Close()
                            dataCnn.Close()
                            MessageBox.Show("Successfully Save / Updated!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            ' This path leaves the caption and the note box as they are, so a
                            ' second click saves the same text again as another new note.
                            Call ResidentAdditionalInfoList()
                            Call ResidentList()
                            Me.WindowState = FormWindowState.Maximized
                            Me.BringToFront()

                        Catch ex As MySqlException
                            myproc.Kill()
                            MessageBox.Show(ex.Message & vbNewLine & " Error Resident Additonal Save!")
                            DR.Close()
                            dataCnn.Close()
                            Exit Sub
                        End Try
                        myproc.Kill()

                    End If


                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reloads the notes grid for the resident in lblAdditionalInforesidentID, newest first by
    ''' entry. For example, entries 3, 7 and 5 appear as 7, 5, 3. It opens dataCnn when needed and
    ''' closes it at the end, so callers must have closed their own readers first. It starts and
    ''' kills its own loading window, even when a caller already has one running.
    ''' </summary>
    Sub ResidentAdditionalInfoList()
        Dim myproc As Process = Process.Start(Application.StartupPath & "\loading.exe")
        If Not dataCnn.State = ConnectionState.Open Then dataCnn.Open()
        QUERY = "SELECT ResidentID, Datefiled, Remarks, Entry from `barangaydatabase`.`additionalinfo_resident`  where residentID = @ResidentNumber and BarangayID= @BarangayID order by entry desc;"
        DA = New MySqlDataAdapter(QUERY, dataCnn)
        DA.SelectCommand.Parameters.Add(New MySqlParameter("@ResidentNumber", lblAdditionalInforesidentID.Text))
        DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
        ' The table is bound after it is filled, so the grid creates its columns from it. The
        ' Columns("...") lookups below depend on those names being in the SELECT.
        DT = New DataTable
        ' Fill runs the parameterized SELECT into a new DataTable, which replaces the one shared
        ' in DT.
        DA.Fill(DT)
        ' With UseColumnTextForButtonValue set, every row's button cell shows the column's Text
        ' ("Edit", "View", "Remove") instead of a data value. Freezing keeps the three button
        ' columns in view when the wide Remarks column scrolls.
        AdditionalEdit.UseColumnTextForButtonValue = True
        AdditionalEdit.Text = "Edit"
        AdditionalEdit.Frozen = True
        Column8.UseColumnTextForButtonValue = True
        Column8.Text = "View"
        Column8.Frozen = True
        AdditionalRemove.UseColumnTextForButtonValue = True
        AdditionalRemove.Text = "Remove"
        AdditionalRemove.Frozen = True
        dgvAdditionalInfoResident.DataSource = DT
        dgvAdditionalInfoResident.Columns("Remarks").Width = 500
        dgvAdditionalInfoResident.Columns("Datefiled").Width = 150
        dgvAdditionalInfoResident.Columns("ResidentID").Width = 100
        ' Entry is hidden but stays in the bound table, because CellClick reads Cells("Entry") to
        ' pick the row to edit or delete.
        dgvAdditionalInfoResident.Columns("Entry").Visible = False
        dataCnn.Close()
        myproc.Kill()
    End Sub

    Private Sub txtAdditonalInfo_LName_Click(sender As Object, e As EventArgs) Handles txtAdditonalInfo_LName.Click

    End Sub

    ''' <summary>
    ''' Marking every key press as handled discards typed characters, so the last-name box only
    ''' shows what the code puts into it.
    ''' </summary>
    Private Sub txtAdditonalInfo_LName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAdditonalInfo_LName.KeyPress
        e.Handled = True
    End Sub

    Private Sub txtAdditonalInfo_GName_Click(sender As Object, e As EventArgs) Handles txtAdditonalInfo_GName.Click

    End Sub

    ''' <summary>
    ''' Same as the last-name box: typed characters are dropped, so the given name can't be changed
    ''' from the keyboard.
    ''' </summary>
    Private Sub txtAdditonalInfo_GName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAdditonalInfo_GName.KeyPress
        e.Handled = True
    End Sub

    Private Sub txtAdditonalInfo_MName_Click(sender As Object, e As EventArgs) Handles txtAdditonalInfo_MName.Click

    End Sub

    ''' <summary>
    ''' Same keyboard block for the middle-name box.
    ''' </summary>
    Private Sub txtAdditonalInfo_MName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtAdditonalInfo_MName.KeyPress
        e.Handled = True
    End Sub

    Private Sub dgvAdditionalInfoResident_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvAdditionalInfoResident.CellClick
        ' Clicks on the header row (RowIndex -1) end here. For data rows, setting CurrentCell
        ' moves the selection, so SelectedRows.Item(0) below is read as the clicked row.
        If e.RowIndex >= 0 Then dgvAdditionalInfoResident.CurrentCell = dgvAdditionalInfoResident(e.ColumnIndex, e.RowIndex) Else Exit Sub ' Mono raises CellClick before it selects the clicked row.

        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            ' Column 1 puts the clicked note into edit mode. It copies the remark and its hidden
            ' Entry, and switches Button4's caption to the exact text that Button4 checks for an
            ' update.
            If e.ColumnIndex = 1 Then
                If txtAdditioanInfo.Text = "" Then
                    Button4.Text = "EDIT RESIDENT ADDITONAL INFO"

                    txtAdditioanInfo.Text = dgvAdditionalInfoResident.SelectedRows.Item(0).Cells("Remarks").Value
                    lblAdditonalInfoEntry.Text = dgvAdditionalInfoResident.SelectedRows.Item(0).Cells("Entry").Value
                Else
                    ANS = MessageBox.Show("Cancel this on-going information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If ANS = vbYes Then
                        Button4.Text = "EDIT RESIDENT ADDITONAL INFO"
                        txtAdditioanInfo.Text = dgvAdditionalInfoResident.SelectedRows.Item(0).Cells("Remarks").Value
                        lblAdditonalInfoEntry.Text = dgvAdditionalInfoResident.SelectedRows.Item(0).Cells("Entry").Value
                    End If

                End If
            ElseIf e.ColumnIndex = 0 Then
                txtAdditioanInfo.Text = dgvAdditionalInfoResident.SelectedRows.Item(0).Cells("Remarks").Value
                lblAdditonalInfoEntry.Text = dgvAdditionalInfoResident.SelectedRows.Item(0).Cells("Entry").Value
            ElseIf e.ColumnIndex = 2 Then
                ANS = MessageBox.Show("Remove this Additional Information about this Resident?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If ANS = vbYes Then
                    ' Deletion is confirmed first, and its own loading window is started only
                    ' after that.
                    Dim myproc As Process = Process.Start(Application.StartupPath & "\loading.exe")
                    Try
                        If Not dataCnn.State = ConnectionState.Open Then dataCnn.Open()
                        ' Only entry and BarangayID narrow the delete. The entry is the clicked
                        ' row's.
                        QUERY = "Delete from barangaydatabase.additionalinfo_resident where entry  = @Entry and BarangayID = @BarangayID;"
                        dataCMD = New MySqlCommand(QUERY, dataCnn)
                        ' The entry value comes straight from the selected row's hidden Entry
                        ' cell, not from lblAdditonalInfoEntry.
                        dataCMD.Parameters.Add(New MySqlParameter("@Entry", dgvAdditionalInfoResident.SelectedRows(0).Cells("Entry").Value))
                        dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                        DR = dataCMD.ExecuteReader
                        DR.Close()
                        dataCnn.Close()
                        MessageBox.Show("Successfully Save / Updated!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        ' Only the notes grid is reloaded after a delete. The note box and
                        ' Button4's caption are not touched.
                        Call ResidentAdditionalInfoList()

                    Catch ex As MySqlException
                        myproc.Kill()
                        MessageBox.Show(ex.Message & vbNewLine & " Error Resident Additonal Delete!")
                        DR.Close()
                        dataCnn.Close()
                        Exit Sub
                    End Try
                    myproc.Kill()

                End If
            End If
        End If
    End Sub


    Private Sub dgvAdditionalInfoResident_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvAdditionalInfoResident.CellContentClick

    End Sub

    Private Sub txtAdditioanInfo_TextChanged(sender As Object, e As EventArgs) Handles txtAdditioanInfo.TextChanged
        ' Switches the box to upper-case input whenever its text changes, so notes typed
        ' afterwards are stored in capitals.
        txtAdditioanInfo.CharacterCasing = CharacterCasing.Upper
    End Sub

    Private Sub Panel26_Paint(sender As Object, e As PaintEventArgs) Handles Panel26.Paint

    End Sub

    ''' <summary>
    ''' Cancels the note being written by restoring the insert caption and emptying the box.
    ''' lblAdditonalInfoEntry keeps the last entry, but only the edit path reads it.
    ''' </summary>
    Private Sub Button5_Click_1(sender As Object, e As EventArgs) Handles Button5.Click
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            ANS = MessageBox.Show("Cancel this Event?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then
                Button4.Text = "SAVE RESIDENT ADDITIONAL INFO"
                txtAdditioanInfo.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the full record of the resident whose notes are shown. The resident's row is loaded
    ''' first, and then the household row, using the household number that the first read stored in
    ''' housholdNumber. The second query depends on the first having finished.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            ' The resident number is copied into lblResidentNumber before the confirmation, so it
            ' has changed even when the user answers No.
            lblResidentNumber.Text = lblAdditionalInforesidentID.Text
            ANS = MessageBox.Show("View this Resident information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then

                Dim myproc As Process = Process.Start(Application.StartupPath & "\loading.exe")
                ' TabPage1 is added back if it was taken out of TabControl1. Setting SelectedTab
                ' last is what decides which page is shown.
                If TabControl1.TabPages.Contains(TabPage1) Then
                    TabControl1.TabIndex = 1
                    Me.TabControl1.SelectedIndex = 1
                    Me.TabControl1.SelectedTab = TabPage1
                Else
                    TabControl1.TabPages.Add(TabPage1)
                    TabControl1.TabIndex = 1
                    Me.TabControl1.SelectedIndex = 1
                    Me.TabControl1.SelectedTab = TabPage1
                End If
                Try
                    If Not dataCnn.State = ConnectionState.Open Then dataCnn.Open()
                    ' age11 counts whole 365-day blocks since the birth date and ignores leap
                    ' days. For example, 7,300 days gives FLOOR(20.0) = 20, and 7,299 days gives
                    ' 19. txtAge shows this value, not the stored AGE column.
                    QUERY = "SELECT Entry, RESIDENTNUMBER, LASTNAME, GIVENNAME, MIDDLENAME, SUFFIX, GENDER, BIRTHPLACE, BIRTHDATE, AGE,  CONTACTNUMBER, EDUCATTAINMENT, CIVILSTATUS, NATIONALITY, TYPEOFMARRIAGE, OCCUPATION, OCCUPATION_TYPE,  RELIGION, INDIGENCY, SECTORAFFILIATION, DIALECT, VOTER, VACCINATED, VACCINE, MEMBER_4PS, ETHNICITY,  CANCERPATIENT, TYPEOFCANCER, DIABETIC, TUBERCULOSIS, DIALYSIS, HYPERTENSION, TYPEOFDISABILITY,  HOUSEHOLDNUMBER, HEADOFTHEFAMILY,  GUARDIANNAME,GUARDIANCONTACT,FLOOR(DATEDIFF(CURRENT_DATE, BIRTHDATE) / 365) AS age11,  FamilyPlanningMethod , FamilyPlanningStatus, EducationalStatus, Pregnant, NewBorn, ResidentStatus,Status,  Philhealth, PhilhelathNumber, PhilHealthType, PhilHealthCateg,  MiGrant, MiGrantMunicipality, MiGrantProvince, MiGrantCountry ,  PhilhealthDependent, PwdStatus, Smoker, Drinker, Drinker5Months, Number4Ps, SchoolName, Weight, NutritionStatus  FROM barangaydatabase.resident where RESIDENTNUMBER = @lblResidentNumber and BarangayID = @BarangayID;"
                    dataCMD = New MySqlCommand(QUERY, dataCnn)
                    dataCMD.Parameters.Add(New MySqlParameter("@lblResidentNumber", lblResidentNumber.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                    DR = dataCMD.ExecuteReader
                    ' The textboxes and housholdNumber change only when a resident row is found.
                    ' Otherwise they keep whatever they held before, and the household query below
                    ' runs with the old household number.
                    If DR.Read Then
                        txtLName.Text = DR.GetString("LASTNAME")
                        txtGivenName.Text = DR.GetString("GIVENNAME")
                        txtMName.Text = DR.GetString("MIDDLENAME")
                        txtAge.Text = DR.GetString("age11")
                        txtSuffix.Text = DR.GetString("SUFFIX")
                        txtGender.Text = DR.GetString("GENDER")
                        TXTBIRTHPLACE.Text = DR.GetString("BIRTHPLACE")
                        ' BIRTHDATE goes in as a DateTime for the date picker. Every other column
                        ' is read as a string.
                        txtBdate.Value = DR.GetDateTime("BIRTHDATE")
                        TXTCONTACT.Text = DR.GetString("CONTACTNUMBER")
                        txtEduAttain.Text = DR.GetString("EDUCATTAINMENT")
                        txtCivilStatus.Text = DR.GetString("CIVILSTATUS")
                        txtNationality.Text = DR.GetString("NATIONALITY")
                        txtTypeofmarriage.Text = DR.GetString("TYPEOFMARRIAGE")
                        txtOccupation.Text = DR.GetString("OCCUPATION")
                        txtOccupationType.Text = DR.GetString("OCCUPATION_TYPE")
                        txtReligion.Text = DR.GetString("RELIGION")
                        txtindigency.Text = DR.GetString("INDIGENCY")
                        txtSector.Text = DR.GetString("SECTORAFFILIATION")
                        txtDialect.Text = DR.GetString("DIALECT")
                        txtVoter.Text = DR.GetString("VOTER")
                        txtVaccinated.Text = DR.GetString("VACCINATED")
                        txtVaccine.Text = DR.GetString("VACCINE")
                        txt4ps.Text = DR.GetString("MEMBER_4PS")
                        TXTethnicity.Text = DR.GetString("ETHNICITY")
                        txtcancer.Text = DR.GetString("CANCERPATIENT")
                        txttypeofcancer.Text = DR.GetString("TYPEOFCANCER")
                        txtDiabetic.Text = DR.GetString("DIABETIC")
                        txtTB.Text = DR.GetString("TUBERCULOSIS")
                        txtdialysis.Text = DR.GetString("DIALYSIS")
                        txtHypertension.Text = DR.GetString("HYPERTENSION")
                        txtDisability.Text = DR.GetString("TYPEOFDISABILITY")
                        txtContactpersonName.Text = DR.GetString("GUARDIANNAME")
                        txtContactPersonNumber.Text = DR.GetString("GUARDIANCONTACT")
                        txtFamilyPlanningMethod.Text = DR.GetString("FamilyPlanningMethod")
                        txtFamilyPlanningStatus.Text = DR.GetString("FamilyPlanningStatus")
                        txtEducationalStatus.Text = DR.GetString("EducationalStatus")
                        txtPregnant.Text = DR.GetString("Pregnant")
                        txtNewBorn.Text = DR.GetString("NewBorn")
                        txtreidencyStatus.Text = DR.GetString("ResidentStatus")
                        txtResidentStatus.Text = DR.GetString("Status")
                        ' Kept in a field rather than on screen because the next query needs it
                        ' after this reader is closed.
                        housholdNumber = DR.GetString("HOUSEHOLDNUMBER")
                        txtMIgrant.Text = DR.GetString("MiGrant")
                        txtMigrantMunicipality.Text = DR.GetString("MiGrantMunicipality")
                        txtMigrantProvince.Text = DR.GetString("MiGrantProvince")
                        txtMigrantCountry.Text = DR.GetString("MiGrantCountry")
                        txtPhilHealthStatus.Text = DR.GetString("Philhealth")
                        txtPhilHealthNumber.Text = DR.GetString("PhilhelathNumber")
                        txtPhilHealthType.Text = DR.GetString("PhilHealthType")
                        txtPhilHealthCateg.Text = DR.GetString("PhilHealthCateg")
                        txtPhilHealthDependent.Text = DR.GetString("PhilhealthDependent")
                        TXTpwdStatus.Text = DR.GetString("PwdStatus")
                        txtSmoker.Text = DR.GetString("Smoker")
                        txtDrinker.Text = DR.GetString("Drinker")
                        txt5Drink.Text = DR.GetString("Drinker5Months")
                        txt4PNumber.Text = DR.GetString("Number4Ps")
                        txtschoolName.Text = DR.GetString("SchoolName")
                        txtWeight.Text = DR.GetString("Weight")
                        txtNutritionStatus.Text = DR.GetString("NutritionStatus")


                        ' LinkLabel5 and LinkLabel6 are shown only when the value is exactly
                        ' "YES", so other spellings or casings hide them.
                        If txtNewBorn.Text = "YES" Then
                            LinkLabel5.Visible = True
                        Else
                            LinkLabel5.Visible = False
                        End If
                        If txtPregnant.Text = "YES" Then
                            LinkLabel6.Visible = True
                        Else
                            LinkLabel6.Visible = False
                        End If
                    End If
                    DR.Close()
                    dataCnn.Close()
                Catch ex As MySqlException
                    myproc.Kill()
                    MessageBox.Show(ex.Message & vbNewLine & " Error Resident search!")
                    DR.Close()
                    dataCnn.Close()
                    Exit Sub
                End Try

                Try
                    If Not dataCnn.State = ConnectionState.Open Then dataCnn.Open()
                    ' Looks the household up by the number saved from the resident row. Only the
                    ' address, water and toilet columns are copied, although more columns are
                    ' selected.
                    QUERY = "SELECT ENTRY, HOUSEHOLDNUMBER, FAMILYNAME, HOUSENUMBER, PUROK, BARANGAY, MUNICIPALITY, PROVINCE,  SUBDIVISIONNAME, PHASE, BLOCK, LOT, WATERSOURCE, WATERSOURCE_TYPE, TOILETFACILITY,  DWELLING, SEPTICTANK, TENUREHOUSING, ACCESSTOCOMMUNITY, LIGHTSOURCE, FUELSOURCE FROM  barangaydatabase.household where householdnumber = @lblHouseHoldNumberCheck and BarangayID = @BarangayID;"
                    dataCMD = New MySqlCommand(QUERY, dataCnn)
                    dataCMD.Parameters.Add(New MySqlParameter("@lblHouseHoldNumberCheck", housholdNumber))
                    dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                    DR = dataCMD.ExecuteReader
                    If DR.Read Then
                        txtHourNo.Text = DR.GetString("HOUSENUMBER")
                        txtSitio.Text = DR.GetString("PUROK")
                        txtBarangay.Text = DR.GetString("BARANGAY")
                        txtMunicipality.Text = DR.GetString("MUNICIPALITY")
                        txtProvince.Text = DR.GetString("PROVINCE")
                        txtSubdivisionname_Resident.Text = DR.GetString("SUBDIVISIONNAME")
                        txtPhase_Resident.Text = DR.GetString("PHASE")
                        txtBlock_Resident.Text = DR.GetString("BLOCK")
                        txtLot_Resident.Text = DR.GetString("LOT")
                        txtWaterSource.Text = DR.GetString("WATERSOURCE")
                        txtWatersourceType.Text = DR.GetString("WATERSOURCE_TYPE")
                        txttoiletFacility.Text = DR.GetString("TOILETFACILITY")

                        ' GroupBox2 is disabled only when a household row was found.
                        GroupBox2.Enabled = False
                    End If
                    DR.Close()
                    dataCnn.Close()
                Catch ex As MySqlException
                    myproc.Kill()
                    MessageBox.Show(ex.Message & vbNewLine & " Error Household search!")
                    DR.Close()
                    dataCnn.Close()
                    Exit Sub
                End Try

                ' These screen changes run only when both queries finished without a
                ' MySqlException. Each catch exits before reaching them, after killing the loading
                ' window.
                GroupBox20.Visible = True
                ResidentAdditionalInfoList2()
                btnSaveResident.Visible = False
                myproc.Kill()
            End If
        End If
    End Sub


    Private Sub MetroTextBox1_Click(sender As Object, e As EventArgs) Handles txtLot_Resident.Click

    End Sub

    Private Sub MetroTextBox5_Click(sender As Object, e As EventArgs) Handles MetroTextBox5.Click

    End Sub

    ''' <summary>
    ''' Discards every typed character in MetroTextBox5, in the same way as the name boxes above.
    ''' </summary>
    Private Sub MetroTextBox5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MetroTextBox5.KeyPress
        e.Handled = True
    End Sub

End Class
