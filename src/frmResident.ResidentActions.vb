' Handles clicks on the resident grid dgvInfo2 and picks an action by the clicked column: 0 opens
' the additional-information tab, 1 loads the resident for editing, 2 deletes the resident and 3
' loads the resident for viewing. Guests, judged by frmBody.lblRole, are stopped before any
' action. Each confirmed action starts loading.exe from the startup folder and kills it when the
' action ends or a MySqlException is caught. View and edit run two reads in a fixed order: the
' resident row fills the form and stores housholdNumber, which the household query then uses.
' Every query is limited to the current BarangayID and uses the form-level dataCnn, dataCMD, DR
' and QUERY, except delete, which uses dataCnn2, dataCMD2, DR2 and QUERY2.
Imports MySql.Data.MySqlClient
Imports MetroFramework
Partial Public Class frmResident
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dispatches on e.ColumnIndex. A click on the header row leaves before the role check. A click
    ''' on any column other than 0 to 3 passes the role check and then does nothing more.
    ''' </summary>
    Private Sub dgvInfo2_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInfo2.CellClick
        ' Every branch below reads SelectedRows(0), so the clicked row has to become current
        ' before any branch runs.
        If e.RowIndex >= 0 Then dgvInfo2.CurrentCell = dgvInfo2(e.ColumnIndex, e.RowIndex) Else Exit Sub ' Mono raises CellClick before it selects the clicked row.
        ' The role label is compared exactly, so only the text "Guest" is blocked. Any other text,
        ' including an empty label, is allowed through.
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' Column 3 is the view action. It fills the resident tab from the database, shows
        ' GroupBox20 and hides btnSaveResident, so this view offers no save.
        If e.ColumnIndex = 3 Then
            'Give Information of the Resident (cell names as the query spells them: Mono matches them case-sensitively)
            lblResidentNumber.Text = dgvInfo2.SelectedRows(0).Cells("RESIDENTNUMBER").Value
            ' ANS is shared with the other branches. Any answer other than vbYes skips the whole
            ' view action, and no process is started.
            ANS = MessageBox.Show("View this Resident information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then
                ' The splash runs as a separate process. Its handle is kept so that both the
                ' normal end of this branch and each catch block can Kill it.
                Dim loading As Process = Process.Start(Application.StartupPath + "\loading.exe")

                txtLName.Focus()

                ' TabIndex only sets the control's tab order, and SelectedIndex 1 may point at
                ' another page. A page added back by TabPages.Add goes to the end of the list. The
                ' last assignment, SelectedTab = TabPage1, is what actually shows the resident
                ' page.
                If TabControl1.TabPages.Contains(TabPage1) Then
                    TabControl1.TabIndex = 1
                    TabControl1.SelectedIndex = 1
                    TabControl1.SelectedTab = TabPage1
                Else
                    TabControl1.TabPages.Add(TabPage1)
                    TabControl1.TabIndex = 1
                    TabControl1.SelectedIndex = 1
                    TabControl1.SelectedTab = TabPage1
                End If
                LinkLabel4.Visible = True

                'Load Resident Information
                Try
                    ' The connection is shared by the whole form. It is opened only when it is not
                    ' already open, and it is closed again after each read.
                    If dataCnn.State <> ConnectionState.Open Then
                        dataCnn.Open()
                    End If
                    ' SUFFIX and CONTACTNUMBER are wrapped in IF(... IS NULL, '', ...) so that
                    ' GetString receives text for them. age11 is whole days since BIRTHDATE
                    ' divided by 365 and floored. For example, 7300 days gives 20.
                    QUERY = "SELECT Entry, RESIDENTNUMBER, LASTNAME, GIVENNAME, MIDDLENAME, if(SUFFIX is NULL,'',SUFFIX) as SUFFIX, GENDER, BIRTHPLACE, BIRTHDATE, AGE, " _
                            & " if(CONTACTNUMBER is null,'',Contactnumber) as ContactNumber, EDUCATTAINMENT, CIVILSTATUS, NATIONALITY, TYPEOFMARRIAGE, OCCUPATION, OCCUPATION_TYPE, " _
                            & " RELIGION, INDIGENCY, SECTORAFFILIATION, DIALECT, VOTER, VACCINATED, VACCINE, MEMBER_4PS, ETHNICITY, " _
                            & " CANCERPATIENT, TYPEOFCANCER, DIABETIC, TUBERCULOSIS, DIALYSIS, HYPERTENSION, TYPEOFDISABILITY, " _
                            & " HOUSEHOLDNUMBER, HEADOFTHEFAMILY, GUARDIANNAME,GUARDIANCONTACT, FLOOR(DATEDIFF(CURRENT_DATE, BIRTHDATE) / 365) AS age11, " _
                            & " FamilyPlanningMethod , FamilyPlanningStatus, EducationalStatus, Pregnant, NewBorn, ResidentStatus,Status, " _
                            & " MiGrant, MiGrantMunicipality, MiGrantProvince, MiGrantCountry , " _
                            & " Philhealth, PhilhelathNumber, PhilHealthType, PhilHealthCateg, " _
                            & " PhilhealthDependent, PwdStatus, Smoker, Drinker, Drinker5Months,Number4Ps, SchoolName, image, Weight, NutritionStatus " _
                            & " FROM barangaydatabase.resident where RESIDENTNUMBER = @lblResidentNumber and BarangayID= @BarangayID;"

                    dataCMD = New MySqlCommand(QUERY, dataCnn)
                    dataCMD.Parameters.Add(New MySqlParameter("@lblResidentNumber", lblResidentNumber.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))

                    ' Only the first matching row is used. If no row matches, every field keeps
                    ' what it showed before, and housholdNumber keeps its earlier value for the
                    ' household query.
                    DR = dataCMD.ExecuteReader
                    If DR.Read Then


                        txtLName.Text = DR.GetString("LASTNAME")
                        txtGivenName.Text = DR.GetString("GIVENNAME")
                        txtMName.Text = DR.GetString("MIDDLENAME")
                        ' The age box shows the computed age11, not the stored AGE column, so the
                        ' displayed age follows today's date.
                        txtAge.Text = DR.GetString("age11")
                        txtSuffix.Text = DR.GetString("SUFFIX")
                        txtGender.Text = DR.GetString("GENDER")
                        TXTBIRTHPLACE.Text = DR.GetString("BIRTHPLACE")
                        ' The birth date goes to a date value through GetDateTime rather than as
                        ' text, unlike the other fields.
                        txtBdate.Value = DR.GetDateTime("BIRTHDATE")
                        TXTCONTACT.Text = DR.GetString("CONTACTNUMBER")
                        txtEduAttain.Text = DR.GetString("EDUCATTAINMENT")
                        txtCivilStatus.Text = DR.GetString("CIVILSTATUS")
                        txtNationality.Text = DR.GetString("NATIONALITY")
                        txtTypeofmarriage.Text = DR.GetString("TYPEOFMARRIAGE")
                        txtOccupation.Text = DR.GetString("OCCUPATION")
                        txtOccupationType.Text = DR.GetString("OCCUPATION_TYPE")
                        txtReligion.Text = DR.GetString("Religion")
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

                        'Save our house hold number
                        housholdNumber = DR.GetString("HOUSEHOLDNUMBER")


                        ' Only the exact text "YES" shows the link label. Any other text,
                        ' including lowercase "yes" or empty, hides it.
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

                    ' The reader must be closed before dataCMD is reused on the same connection,
                    ' because MySQL Connector allows only one open reader per connection.
                    DR.Close()
                    dataCnn.Close()

                Catch ex As MySqlException
                    ' The catch kills the splash and exits. The photo, household and
                    ' additional-info steps are then skipped, and the form is left partly filled.
                    loading.Kill()
                    MessageBox.Show(ex.Message + vbNewLine + " Error Resident search!")
                    DR.Close()
                    dataCnn.Close()

                    Exit Sub
                End Try


                'Load Image

                viewphoto()

                ' This is the second read. It loads the address and housing fields for the
                ' household stored from the resident row, within the same barangay.
                Try
                    If dataCnn.State <> ConnectionState.Open Then
                        dataCnn.Open()
                    End If
                    QUERY = "SELECT ENTRY, HOUSEHOLDNUMBER, FAMILYNAME, HOUSENUMBER, PUROK, BARANGAY, MUNICIPALITY, PROVINCE, " _
                            & " SUBDIVISIONNAME, PHASE, BLOCK, LOT, WATERSOURCE, WATERSOURCE_TYPE, TOILETFACILITY, " _
                            & " DWELLING, SEPTICTANK, TENUREHOUSING, ACCESSTOCOMMUNITY, LIGHTSOURCE, FUELSOURCE FROM barangaydatabase.household where householdnumber = @lblHouseHoldNumberCheck and BarangayID= @BarangayID;"

                    dataCMD = New MySqlCommand(QUERY, dataCnn)
                    dataCMD.Parameters.Add(New MySqlParameter("@lblHouseHoldNumberCheck", housholdNumber))
                    dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))

                    DR = dataCMD.ExecuteReader
                    ' If no household row matches, the address fields keep their old values and
                    ' GroupBox2 keeps its current enabled state.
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
                        txtDweling.Text = DR.GetString("DWELLING")
                        ' GroupBox2 is disabled only after a matching household has been loaded.
                        GroupBox2.Enabled = False
                    End If
                    DR.Close()
                    dataCnn.Close()
                Catch ex As MySqlException
                    loading.Kill()
                    MessageBox.Show(ex.Message + vbNewLine + " Error Household search!")
                    DR.Close()
                    dataCnn.Close()
                    Exit Sub
                End Try

                ' Only the view action shows GroupBox20. The edit action leaves it as it is.
                GroupBox20.Visible = True

                ' This runs only after both reads succeed, with the shared reader and connection
                ' already closed.
                ResidentAdditionalInfoList2()


                ' Hiding the save button is what separates viewing from editing. Both actions use
                ' the same tab and controls.
                btnSaveResident.Visible = False
                loading.Kill()
            End If

        ElseIf e.ColumnIndex = 1 Then
            'Edit

            txtAge.Enabled = False

            ' txtAge is disabled just above, before this prompt, so it stays disabled even if the
            ' user answers No. Column 1 is the edit action.
            lblResidentNumber.Text = dgvInfo2.SelectedRows(0).Cells("RESIDENTNUMBER").Value

            ' Only vbYes goes on. Otherwise no data is loaded and no splash is started.
            ANS = MessageBox.Show("Edit This Resident information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)


            If ANS = vbYes Then
                ' As in the view action, the splash handle is kept for each exit path.
                Dim loading As Process = Process.Start(Application.StartupPath + "\loading.exe")

                ' lblHouseHoldNumber is taken from the grid cell. The household query below uses
                ' housholdNumber, which is read from the database row instead.
                lblHouseHoldNumber.Text = dgvInfo2.SelectedRows(0).Cells("HOUSEHOLDNUMBER").Value

                ' The tab logic is the same as in the view action: SelectedTab, set last, picks
                ' the resident page.
                If TabControl1.TabPages.Contains(TabPage1) Then
                    TabControl1.TabIndex = 1
                    TabControl1.SelectedIndex = 1
                    TabControl1.SelectedTab = TabPage1
                Else
                    TabControl1.TabPages.Add(TabPage1)
                    TabControl1.TabIndex = 1
                    TabControl1.SelectedIndex = 1
                    TabControl1.SelectedTab = TabPage1
                End If
                txtLName.Focus()
                LinkLabel4.Visible = True

                'Load Resident Information
                Try
                    ' Open only if needed, because the connection may still be open from elsewhere
                    ' on the form.
                    If dataCnn.State <> ConnectionState.Open Then
                        dataCnn.Open()
                    End If
                    ' This is the same query as in the view action, without the image column. The
                    ' same NULL-to-empty handling and age11 calculation apply.
                    QUERY = "SELECT Entry, RESIDENTNUMBER, LASTNAME, GIVENNAME, MIDDLENAME, if(SUFFIX is NULL,'',SUFFIX) as SUFFIX, GENDER, BIRTHPLACE, BIRTHDATE, AGE, " _
                            & " if(CONTACTNUMBER is null,'',Contactnumber) as ContactNumber, EDUCATTAINMENT, CIVILSTATUS, NATIONALITY, TYPEOFMARRIAGE, OCCUPATION, OCCUPATION_TYPE, " _
                            & " RELIGION, INDIGENCY, SECTORAFFILIATION, DIALECT, VOTER, VACCINATED, VACCINE, MEMBER_4PS, ETHNICITY, " _
                            & " CANCERPATIENT, TYPEOFCANCER, DIABETIC, TUBERCULOSIS, DIALYSIS, HYPERTENSION, TYPEOFDISABILITY, " _
                            & " HOUSEHOLDNUMBER, HEADOFTHEFAMILY, " _
                            & " GUARDIANNAME,GUARDIANCONTACT," _
                            & "FLOOR(DATEDIFF(CURRENT_DATE, BIRTHDATE) / 365) AS age11, " _
                            & " FamilyPlanningMethod , FamilyPlanningStatus, EducationalStatus, Pregnant, NewBorn, ResidentStatus,Status, " _
                            & " MiGrant, MiGrantMunicipality, MiGrantProvince, MiGrantCountry , " _
                            & " Philhealth, PhilhelathNumber, PhilHealthType, PhilHealthCateg, " _
                            & " PhilhealthDependent, PwdStatus, Smoker, Drinker, Drinker5Months, Number4Ps, SchoolName, Weight, NutritionStatus " _
                            & " FROM barangaydatabase.resident where RESIDENTNUMBER = @lblResidentNumber and BarangayID = @BarangayID;"

                    dataCMD = New MySqlCommand(QUERY, dataCnn)
                    dataCMD.Parameters.Add(New MySqlParameter("@lblResidentNumber", lblResidentNumber.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                    DR = dataCMD.ExecuteReader
                    ' The field mapping matches the view action, so a resident opened for edit
                    ' shows the same values as when viewed.
                    If DR.Read Then


                        txtLName.Text = DR.GetString("LASTNAME")
                        txtGivenName.Text = DR.GetString("GIVENNAME")
                        txtMName.Text = DR.GetString("MIDDLENAME")
                        txtAge.Text = DR.GetString("age11")
                        txtSuffix.Text = DR.GetString("SUFFIX")
                        txtGender.Text = DR.GetString("GENDER")
                        TXTBIRTHPLACE.Text = DR.GetString("BIRTHPLACE")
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

                        'Save our house hold number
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

                        ' The same exact "YES" rule controls the newborn link in edit mode.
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
                    ' Close the reader before the connection so the household query can open a new
                    ' reader.
                    DR.Close()
                    dataCnn.Close()
                Catch ex As MySqlException
                    ' On failure the edit action stops here. The save button stays in whatever
                    ' state it had.
                    loading.Kill()
                    MessageBox.Show(ex.Message + vbNewLine + " Error Resident search!")
                    DR.Close()
                    dataCnn.Close()
                    Exit Sub
                End Try

                'Load Image

                viewphoto()

                ' This household read mirrors the view action, except that txtDweling is not
                ' filled here.
                Try
                    If dataCnn.State <> ConnectionState.Open Then
                        dataCnn.Open()
                    End If
                    QUERY = "SELECT ENTRY, HOUSEHOLDNUMBER, FAMILYNAME, HOUSENUMBER, PUROK, BARANGAY, MUNICIPALITY, PROVINCE, " _
                            & " SUBDIVISIONNAME, PHASE, BLOCK, LOT, WATERSOURCE, WATERSOURCE_TYPE, TOILETFACILITY, " _
                            & " DWELLING, SEPTICTANK, TENUREHOUSING, ACCESSTOCOMMUNITY, LIGHTSOURCE, FUELSOURCE FROM barangaydatabase.household where householdnumber = @lblHouseHoldNumberCheck and BarangayID = @BarangayID;"

                    dataCMD = New MySqlCommand(QUERY, dataCnn)
                    dataCMD.Parameters.Add(New MySqlParameter("@lblHouseHoldNumberCheck", housholdNumber))
                    dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))

                    DR = dataCMD.ExecuteReader
                    ' Fields change only when a household row is found. Otherwise they keep
                    ' earlier values.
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
                        GroupBox2.Enabled = False
                    End If
                    DR.Close()
                    dataCnn.Close()
                Catch ex As MySqlException
                    loading.Kill()
                    MessageBox.Show(ex.Message + vbNewLine + " Error Household search!")
                    DR.Close()
                    dataCnn.Close()
                    Exit Sub
                End Try
                ' Unlike the view action, nothing here shows GroupBox20.
                ResidentAdditionalInfoList2()
                ' Showing the button and setting its text to "UPDATE RESIDENT" is what turns the
                ' shared resident tab into an edit form.
                btnSaveResident.Visible = True
                btnSaveResident.Text = "UPDATE RESIDENT"
                loading.Kill()
            End If
        ElseIf e.ColumnIndex = 2 Then
            'Delete
            ANS = MessageBox.Show("Remove / Delete this Resident?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)


            ' Column 2 is the delete action. It runs only after vbYes and, unlike view and edit,
            ' does not set lblResidentNumber.
            If ANS = vbYes Then
                Dim loading As Process = Process.Start(Application.StartupPath + "\loading.exe")

                Try
                    ' Delete uses the second connection set, dataCnn2, dataCMD2 and DR2, instead
                    ' of the shared one used by the reads.
                    If dataCnn2.State <> ConnectionState.Open Then
                        dataCnn2.Open()
                    End If
                    ' The row is chosen by its Entry value, not by RESIDENTNUMBER, and BarangayID
                    ' must also match. A resident from another barangay is not removed.
                    QUERY2 = "delete from `barangaydatabase`.`Resident` where entry = @ID and BarangayID = @BarangayID; "
                    dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
                    ' The Entry value comes straight from the selected grid row, which is why the
                    ' row had to be selected at the top of the handler.
                    dataCMD2.Parameters.Add(New MySqlParameter("@ID", dgvInfo2.SelectedRows(0).Cells("Entry").Value))
                    dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                    ' The delete runs through ExecuteReader, and the reader is closed at once.
                    ' Rows affected are not checked, so a match on zero rows still reaches the
                    ' success message.
                    DR2 = dataCMD2.ExecuteReader
                    DR2.Close()
                    dataCnn2.Close()
                Catch ex As MySqlException
                    loading.Kill()
                    MessageBox.Show(ex.Message + vbNewLine + " Error Resident delete!")
                    ' DR2 is tested for Nothing because the error may come before ExecuteReader
                    ' ever assigns it.
                    If DR2 IsNot Nothing Then DR2.Close()
                    dataCnn2.Close()
                    Exit Sub
                End Try

                ' ResidentList is called only after the delete succeeded and dataCnn2 is closed.
                ResidentList()

                ' The same message is shown for every successful delete.
                MessageBox.Show("Successfully Removed / Updated!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)


                ' The splash is killed last, after the list refresh and the message box are done.
                loading.Kill()
            End If

        ElseIf e.ColumnIndex = 0 Then
            '#####################################################################################################
            'Additional Information
            '#####################################################################################################
            ANS = MessageBox.Show("Add Additional Information about this Resident?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)


            ' Column 0 is the additional-information action. The try block here covers the whole
            ' action, including setting the labels and switching tabs.
            If ANS = vbYes Then
                Dim loading As Process = Process.Start(Application.StartupPath + "\loading.exe")

                Try

                    ' Both labels get the same resident number. lblAdditionalInforesidentID is the
                    ' one bound to the query below.
                    lblResidentNumber.Text = dgvInfo2.SelectedRows(0).Cells("RESIDENTNUMBER").Value
                    lblAdditionalInforesidentID.Text = dgvInfo2.SelectedRows(0).Cells("RESIDENTNUMBER").Value

                    ' viewphoto is called before the tab switch and before any database read in
                    ' this branch.
                    viewphoto()

                    'additional Information
                    If TabControl1.TabPages.Contains(TabPage5) Then
                        ' As with the resident page, the final SelectedTab assignment picks
                        ' TabPage5, even if it was just added back at the end of the list.
                        TabControl1.TabIndex = 5
                        TabControl1.SelectedIndex = 5
                        TabControl1.SelectedTab = TabPage5
                    Else
                        TabControl1.TabPages.Add(TabPage5)
                        TabControl1.TabIndex = 5
                        TabControl1.SelectedIndex = 5
                        TabControl1.SelectedTab = TabPage5
                    End If
                    ' The medical-condition box is hidden for this action.
                    txtMedicalCondition.Visible = False
                    txtAdditioanInfo.SelectAll()


                    If dataCnn.State <> ConnectionState.Open Then
                        dataCnn.Open()
                    End If
                    ' Only the name columns are read, enough to show whose information is being
                    ' added.
                    QUERY = "SELECT Entry, RESIDENTNUMBER, LASTNAME, GIVENNAME, MIDDLENAME FROM barangaydatabase.resident where RESIDENTNUMBER = @lblResidentNumber and BarangayID = @BarangayID;"

                    dataCMD = New MySqlCommand(QUERY, dataCnn)
                    dataCMD.Parameters.Add(New MySqlParameter("@lblResidentNumber", lblAdditionalInforesidentID.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))

                    DR = dataCMD.ExecuteReader
                    ' The category is set to "INFORMATION" only when the resident is found.
                    ' Otherwise the name and category boxes keep earlier values.
                    If DR.Read Then
                        txtAdditonalInfo_LName.Text = DR.GetString("LASTNAME")
                        txtAdditonalInfo_GName.Text = DR.GetString("GIVENNAME")
                        txtAdditonalInfo_MName.Text = DR.GetString("MIDDLENAME")
                        txtCategory.Text = "INFORMATION"
                    End If
                    ' The reader and connection are closed before ResidentAdditionalInfoList runs
                    ' below.
                    DR.Close()
                    dataCnn.Close()

                    ' The entry box is emptied, so the earlier SelectAll leaves nothing selected.
                    txtAdditioanInfo.Text = ""

                    ' This runs only if the name lookup raised no MySqlException. A failure jumps
                    ' to the catch and skips it.
                    ResidentAdditionalInfoList()
                Catch ex As MySqlException
                    loading.Kill()
                    MessageBox.Show(ex.Message + vbNewLine + " Error Additional Resident!")
                    DR.Close()
                    dataCnn.Close()
                    Exit Sub
                End Try
                ' The splash is killed here on success. The catch above kills it on failure before
                ' exiting.
                loading.Kill()

            End If

        End If
    End Sub

    ''' <summary>
    ''' Empty handler. All grid click handling is done in dgvInfo2_CellClick.
    ''' </summary>
    Private Sub dgvInfo2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvInfo2.CellContentClick

    End Sub

    ''' <summary>
    ''' Empty paint handler. The panel uses only default painting.
    ''' </summary>
    Private Sub Panel12_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel12.Paint

    End Sub

End Class
