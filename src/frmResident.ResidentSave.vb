' Handles the resident form's save button, whose caption works as its mode. In add mode it only
' clears the form and switches to save mode. In save mode it numbers and inserts a new resident
' row. In update mode it rewrites an existing row. After the shared checks pass and the user
' confirms, both writing paths start an external loading program and run each database step in
' turn: open the shared connection if it is closed, run one command through the shared dataCMD and
' DR variables, then close it again. The insert path derives a resident number from the stored
' entries, adjusts it against the household table and writes every field with the photo as JPEG
' bytes, while the update path writes the text fields and the photo in two separate statements
' before returning the form to save mode.
Imports System.IO
Imports MySql.Data.MySqlClient

Partial Public Class frmResident
    Inherits Form

#Region "Add/save/Update Resident"
    ''' <summary>
    ''' The checks run top to bottom and stop at the first failure, putting focus on the control
    ''' that needs attention. A later check is reached only when every earlier one passes, so a
    ''' guest session gets only the login advisory, whatever the form holds.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles btnSaveResident.Click
        ' The role is read from the text of a label on frmBody, so saving depends on that label
        ' showing something other than "Guest".
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        ElseIf txtAge.Text = "" Then
            ' An empty age box sends focus to the birthdate box, in line with the message, which
            ' asks for a birthdate rather than an age.
            MessageBox.Show("Age Status is needed, enter Birthdate!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtBdate.Focus()

        ElseIf TXTCONTACT.Text = "" Or TXTCONTACT.Text = "0" Then
            ' A box holding exactly "0" counts as empty here. The same rule applies below to the
            ' gender, residency status and resident status boxes.
            MessageBox.Show("Contact Number is needed, enter Contact Number!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TXTCONTACT.Focus()

        ElseIf TXTCONTACT.Text.Count < 11 Then
            ' Count is the number of characters, so only lengths under 11 are rejected at this
            ' point. For example, 10 characters fail here, while 11 or 12 characters move on to
            ' the numeric test.
            MessageBox.Show("Contact Number is Incomplete, Please enter 11 numeric Numbers!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            TXTCONTACT.Focus()
        Else
            ' IsNumeric accepts any text that Visual Basic can convert to a number, and it runs
            ' only after the length test. An entry such as "1234567890a" has 11 characters but
            ' fails here.
            If IsNumeric(TXTCONTACT.Text) Then
            Else
                MessageBox.Show("Contact Number is Invalid, Please enter 11 numeric Numbers!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                TXTCONTACT.Focus()
                ' Exit Sub is needed because this test sits inside the Else block rather than in
                ' the ElseIf chain. Without it, the gender and mode checks below would still run
                ' after the warning.
                Exit Sub
            End If

            ' This second chain is reached only when an age is present and the contact number is
            ' numeric with at least 11 characters.
            If txtGender.Text = "" Or txtGender.Text = "0" Then
                MessageBox.Show("Gender Status is needed!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtGender.Focus()

            ElseIf txtreidencyStatus.Text = "" Or txtreidencyStatus.Text = "0" Then
                MessageBox.Show("Residentcy Status is needed!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtreidencyStatus.Focus()

            ElseIf txtResidentStatus.Text = "" Or txtResidentStatus.Text = "0" Then
                MessageBox.Show("Resident Status is needed (Active or Inactive)!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtResidentStatus.Focus()
                ' SelectAll highlights the current content, such as "0", so the next keystrokes
                ' replace it.
                txtResidentStatus.SelectAll()

            ElseIf btnSaveResident.Text = "ADD RESIDENT" Then
                ' The caption text is the only thing that selects the branch on later clicks.
                ' These literal strings must match the ElseIf tests exactly, including case.
                btnSaveResident.Text = "SAVE RESIDENT"
                cleartextBoxes()

            ElseIf btnSaveResident.Text = "SAVE RESIDENT" Then
                ' The name checks belong only to the insert branch; the update branch below does
                ' not require any of the three names. These warnings use MetroMessageBox with the
                ' form as owner.
                If txtLName.Text = "" Then
                    MetroFramework.MetroMessageBox.Show(Me, "Last name is required!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    txtLName.Focus()

                ElseIf txtGivenName.Text = "" Then
                    MetroFramework.MetroMessageBox.Show(Me, "Given name is required!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    txtGivenName.Focus()

                ElseIf txtMName.Text = "" Then
                    MetroFramework.MetroMessageBox.Show(Me, "Middle name is required!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    txtMName.Focus()

                Else
                    ' The reply is kept in ANS. Any reply other than Yes leaves the form
                    ' untouched, starts no loading program and writes nothing.
                    ANS = MessageBox.Show("Save this Resident Information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If ANS = DialogResult.Yes Then
                        'Loading
                        Dim myProcess As Process = Process.Start(Application.StartupPath & "\loading.exe")
                        'Resident Number
                        Try
                            ' The connection is opened only when it is not already open, because
                            ' opening an open connection throws. Each later step repeats this
                            ' pattern and closes the connection when it succeeds.
                            If dataCnn.State = ConnectionState.Open Then

                            Else
                                dataCnn.Open()

                            End If
                            ' Only the first row is read, which is the row with the highest entry
                            ' in descending order. The alias DDD is the column name read back
                            ' below.
                            QUERY = "SELECT eNTRY as DDD FROM barangaydatabase.resident order by entry desc"
                            dataCMD = New MySqlCommand(QUERY, dataCnn)
                            ' DR.Read returns False when the resident table has no rows, and that
                            ' case goes to the base number further down.
                            DR = dataCMD.ExecuteReader
                            If DR.Read() Then
                                ' The highest entry is turned into a 12-character resident number.
                                ' A prefix of "1" plus zeros is padded so that prefix length plus
                                ' digit count of the entry plus one is 12, then that is appended. Because
                                ' & binds looser than +, the string entry is added to 1 as a
                                ' number before concatenation. For example, entry "42" gives
                                ' "1000000000" & 43 = "100000000043", and entry "7" gives
                                ' "100000000008". An entry that compares equal to 0 gives
                                ' "100000000000".
                                If DR.GetString("DDD") = 0 Then
                                    lblResidentNumber.Text = "100000000000"
                                ElseIf (DR.GetString("DDD") + 1).ToString.Count = 1 Then
                                    lblResidentNumber.Text = "10000000000" & DR.GetString("DDD") + 1

                                ElseIf (DR.GetString("DDD") + 1).ToString.Count = 2 Then
                                    lblResidentNumber.Text = "1000000000" & DR.GetString("DDD") + 1

                                ElseIf (DR.GetString("DDD") + 1).ToString.Count = 3 Then
                                    lblResidentNumber.Text = "100000000" & DR.GetString("DDD") + 1
                                ElseIf (DR.GetString("DDD") + 1).ToString.Count = 4 Then
                                    lblResidentNumber.Text = "10000000" & DR.GetString("DDD") + 1
                                ElseIf (DR.GetString("DDD") + 1).ToString.Count = 5 Then
                                    lblResidentNumber.Text = "1000000" & DR.GetString("DDD") + 1
                                ElseIf (DR.GetString("DDD") + 1).ToString.Count = 6 Then
                                    lblResidentNumber.Text = "100000" & DR.GetString("DDD") + 1
                                ElseIf (DR.GetString("DDD") + 1).ToString.Count = 7 Then
                                    lblResidentNumber.Text = "10000" & DR.GetString("DDD") + 1
                                ElseIf (DR.GetString("DDD") + 1).ToString.Count = 8 Then
                                    lblResidentNumber.Text = "1000" & DR.GetString("DDD") + 1
                                ElseIf (DR.GetString("DDD") + 1).ToString.Count = 9 Then
                                    lblResidentNumber.Text = "100" & DR.GetString("DDD") + 1
                                ElseIf (DR.GetString("DDD") + 1).ToString.Count = 9 Then
                                    lblResidentNumber.Text = "100" & DR.GetString("DDD") + 1
                                ElseIf (DR.GetString("DDD") + 1).ToString.Count = 10 Then
                                    lblResidentNumber.Text = "10" & DR.GetString("DDD") + 1
                                ElseIf (DR.GetString("DDD") + 1).ToString.Count = 11 Then
                                    ' This is the last case that still produces 12 characters,
                                    ' because only the leading "1" is prefixed to an 11-digit
                                    ' value.
                                    lblResidentNumber.Text = "1" & DR.GetString("DDD") + 1
                                Else
                                    ' With 12 or more digits in the entry plus one, only this message is
                                    ' shown. lblResidentNumber keeps whatever text it already had,
                                    ' and the steps below still run with it.
                                    MessageBox.Show("Maximum Number of Resident Number have reach!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)

                                End If

                            Else
                                ' An empty resident table starts numbering at the same base value
                                ' that an entry of 0 produces above.
                                lblResidentNumber.Text = "100000000000"

                            End If

                            ' The connection allows only one open reader at a time, so DR is
                            ' closed before the next command reuses it and before the connection
                            ' is closed.
                            DR.Close()
                            dataCnn.Close()
                        Catch ex As MySqlException
                            ' A database error while numbering is reported, and nothing is saved
                            ' without a number.
                            myProcess.Kill()
                            MessageBox.Show(ex.Message + vbNewLine + " Error Resident Number!")
                            DR.Close()
                            dataCnn.Close()
                            Exit Sub
                        End Try
                        'Resident Check
                        Try
                            If dataCnn.State = ConnectionState.Open Then

                            Else
                                dataCnn.Open()

                            End If
                            ' This checks whether the newly derived number already appears as a
                            ' RESIDENTNUMBER in the household table.
                            QUERY = "SELECT householdnumber FROM barangaydatabase.household where RESIDENTNUMBER = @lblResidentNumberCheck"
                            dataCMD = New MySqlCommand(QUERY, dataCnn)
                            ' The label text is bound as a parameter value instead of being
                            ' spliced into the SQL text.
                            dataCMD.Parameters.Add(New MySqlParameter("@lblResidentNumberCheck", CStr(lblResidentNumber.Text)))
                            DR = dataCMD.ExecuteReader
                            If DR.Read() Then

                                ' On a match, the label is replaced by the household row's
                                ' householdnumber plus one, parsed with Val. Val reads leading
                                ' digits and gives 0 for text without them. For example,
                                ' householdnumber "250" makes the label "251", and text with no
                                ' leading digits makes it "1". With no match, the derived number
                                ' stays as it is.
                                lblResidentNumber.Text = Val(DR.GetString("householdnumber")) + 1
                            Else

                            End If
                            DR.Close()
                            dataCnn.Close()
                        Catch ex As MySqlException
                            ' A database error in this check also ends the handler before any
                            ' insert, after the loading program is killed.
                            myProcess.Kill()
                            MessageBox.Show(ex.Message + vbNewLine + " Error Resident Checker!")
                            DR.Close()
                            dataCnn.Close()
                            Exit Sub
                        End Try
                        'Image
                        Try
                            ' The photo in PictureBox3 is re-encoded as JPEG whatever its source
                            ' format, and the stream's buffer, kept in arrImage, is what the Image
                            ' column receives.
                            Dim MS As New MemoryStream()
                            Dim SavedLen As UInteger

                            ' With no image in the picture box, Save throws. The catch at the end
                            ' of this Try then reports it, and the insert never runs.
                            PictureBox3.Image.Save(MS, System.Drawing.Imaging.ImageFormat.Jpeg)
                            arrImage = MS.GetBuffer
                            SavedLen = MS.Length
                            MS.Close()
                            'Save
                            If dataCnn.State = ConnectionState.Open Then
                            Else
                                dataCnn.Open()
                            End If

                            ' The column list and the placeholder list are in the same order. The
                            ' Indigency column takes @MEMBERSHIP and GUARDIANNAME takes
                            ' @GUARDAINNAME, so if a placeholder is renamed, its Parameters.Add
                            ' call must be renamed with it.
                            QUERY = "INSERT INTO `barangaydatabase`.`resident` (RESIDENTNUMBER, LASTNAME, GIVENNAME, MIDDLENAME, SUFFIX, GENDER, BIRTHPLACE, BIRTHDATE, AGE, CONTACTNUMBER, EDUCATTAINMENT, " & _
                                " CIVILSTATUS, NATIONALITY, TYPEOFMARRIAGE, OCCUPATION, OCCUPATION_TYPE, " & _
                                " RELIGION, Indigency, SECTORAFFILIATION, DIALECT, VOTER, VACCINATED, " & _
                                " VACCINE, MEMBER_4PS, ETHNICITY, CANCERPATIENT, TYPEOFCANCER, DIABETIC, " & _
                                " TUBERCULOSIS, DIALYSIS, HYPERTENSION, TYPEOFDISABILITY, GUARDIANNAME,GUARDIANCONTACT, " & _
                                " FamilyPlanningMethod , FamilyPlanningStatus, EducationalStatus, Pregnant, NewBorn, ResidentStatus,Status, MiGrant, MiGrantMunicipality, MiGrantProvince, MiGrantCountry, " & _
                                " Philhealth, PhilhelathNumber, PhilHealthType, PhilHealthCateg, " & _
                                " PhilhealthDependent, PwdStatus, Smoker, Drinker, Drinker5Months,Number4Ps,MUNICIPALITY, PROVINCE, BARANGAY, Schoolname, Image, Weight, NutritionStatus, BarangayID ) Values  " & _
                                    " (@RESIDENTNUMBER, @LASTNAME, @GIVENNAME, @MIDDLENAME, @SUFFIX, @GENDER, @BIRTHPLACE, @BIRTHDATE, @AGE, @CONTACTNUMBER, @EDUCATTAINMENT, " & _
                                " @CIVILSTATUS, @NATIONALITY, @TYPEOFMARRIAGE, @OCCUPATION, @OCCUPATION_TYPE, " & _
                                " @RELIGION, @MEMBERSHIP, @SECTORAFFILIATION, @DIALECT, @VOTER, @VACCINATED, " & _
                                " @VACCINE, @MEMBER_4PS, @ETHNICITY, @CANCERPATIENT, @TYPEOFCANCER, @DIABETIC, " & _
                                " @TUBERCULOSIS, @DIALYSIS, @HYPERTENSION, @TYPEOFDISABILITY,@GUARDAINNAME,@GUARDIANCONTACT, @FamilyPlanningMethod , @FamilyPlanningStatus, @EducationalStatus, @Pregnant, @NewBorn, @ResidentStatus,@status, @MiGrant, @MiGrantMunicipality, @MiGrantProvince, @MiGrantCountry, " & _
                                " @Philhealth, @PhilhelathNumber, @PhilHealthType, @PhilHealthCateg, " & _
                                " @PhilhealthDependent, @PwdStatus, @Smoker, @Drinker, @Drinker5Months, @Number4Ps,@MUNICIPALITY, @PROVINCE, @BARANGAY, @Schoolname, @ImageFile, @Weight, @NutritionStatus,@BarangayID  )"

                            dataCMD = New MySqlCommand(QUERY, dataCnn)
                            ' Most values are a control's text passed through CStr. Parameters are
                            ' matched to placeholders by name, so the order of the Add calls does
                            ' not have to follow the column order.
                            dataCMD.Parameters.Add(New MySqlParameter("@RESIDENTNUMBER", CStr(lblResidentNumber.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@LASTNAME", CStr(txtLName.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@GIVENNAME", CStr(txtGivenName.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@MIDDLENAME", CStr(txtMName.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@SUFFIX", CStr(txtSuffix.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@GENDER", CStr(txtGender.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@BIRTHPLACE", CStr(TXTBIRTHPLACE.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@BIRTHDATE", CStr(txtBdate.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@AGE", CStr(txtAge.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@CONTACTNUMBER", CStr(TXTCONTACT.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@EDUCATTAINMENT", CStr(txtEduAttain.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@CIVILSTATUS", CStr(txtCivilStatus.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@NATIONALITY", CStr(txtNationality.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@TYPEOFMARRIAGE", CStr(txtTypeofmarriage.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@OCCUPATION", CStr(txtOccupation.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@OCCUPATION_TYPE", CStr(txtOccupationType.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@RELIGION", CStr(txtReligion.Text)))
                            ' @MEMBERSHIP carries the indigency box's text into the Indigency
                            ' column.
                            dataCMD.Parameters.Add(New MySqlParameter("@MEMBERSHIP", CStr(txtindigency.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@SECTORAFFILIATION", CStr(txtSector.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@DIALECT", CStr(txtDialect.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@VOTER", CStr(txtVoter.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@VACCINATED", CStr(txtVaccinated.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@VACCINE", CStr(txtVaccine.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@MEMBER_4PS", CStr(txt4ps.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@ETHNICITY", CStr(TXTethnicity.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@CANCERPATIENT", CStr(txtcancer.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@TYPEOFCANCER", CStr(txttypeofcancer.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@DIABETIC", CStr(txtDiabetic.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@TUBERCULOSIS", CStr(txtTB.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@DIALYSIS", CStr(txtdialysis.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@HYPERTENSION", CStr(txtHypertension.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@TYPEOFDISABILITY", CStr(txtDisability.Text)))

                            ' The contact person boxes fill the two guardian columns, and
                            ' @GUARDAINNAME is spelled exactly as it appears in the query text.
                            dataCMD.Parameters.Add(New MySqlParameter("@GUARDAINNAME", CStr(txtContactpersonName.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@GUARDIANCONTACT", CStr(txtContactPersonNumber.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@FamilyPlanningMethod", CStr(txtFamilyPlanningMethod.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@FamilyPlanningStatus", CStr(txtFamilyPlanningStatus.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@EducationalStatus", CStr(txtEducationalStatus.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@Pregnant", CStr(txtPregnant.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@NewBorn", CStr(txtNewBorn.Text)))
                            ' The ResidentStatus column takes the residency status box, and the
                            ' Status column takes the resident status box. These are the two boxes
                            ' checked before the mode test.
                            dataCMD.Parameters.Add(New MySqlParameter("@ResidentStatus", CStr(txtreidencyStatus.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@Status", CStr(txtResidentStatus.Text)))

                            dataCMD.Parameters.Add(New MySqlParameter("@MiGrant", CStr(txtMIgrant.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@MiGrantMunicipality", CStr(txtMigrantMunicipality.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@MiGrantProvince", CStr(txtMigrantProvince.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@MiGrantCountry", CStr(txtMigrantCountry.Text)))

                            dataCMD.Parameters.Add(New MySqlParameter("@Philhealth", CStr(txtPhilHealthStatus.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@PhilhelathNumber", CStr(txtPhilHealthNumber.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@PhilHealthType", CStr(txtPhilHealthType.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@PhilHealthCateg", CStr(txtPhilHealthCateg.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@PhilhealthDependent", CStr(txtPhilHealthDependent.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@PwdStatus", CStr(TXTpwdStatus.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@Smoker", CStr(txtSmoker.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@Drinker", CStr(txtDrinker.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@Drinker5Months", CStr(txt5Drink.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@Number4Ps", CStr(txt4PNumber.Text)))
                            ' Municipality, province and barangay come from the variables
                            ' municipality_Public, province_Public and barangay_Public rather than
                            ' from text boxes. They are written only here, because the update
                            ' statement does not set them.
                            dataCMD.Parameters.Add(New MySqlParameter("@MUNICIPALITY", municipality_Public))
                            dataCMD.Parameters.Add(New MySqlParameter("@PROVINCE", province_Public))
                            dataCMD.Parameters.Add(New MySqlParameter("@BARANGAY", barangay_Public))
                            dataCMD.Parameters.Add(New MySqlParameter("@SchoolName", CStr(txtschoolName.Text)))
                            ' The JPEG bytes held in arrImage are bound as a binary value for the
                            ' Image column.
                            dataCMD.Parameters.Add(New MySqlParameter("@ImageFile", arrImage))
                            dataCMD.Parameters.Add(New MySqlParameter("@Weight", CStr(txtWeight.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@Nutritionstatus", CStr(txtNutritionStatus.Text)))
                            ' BarangayID is stored with the row, and the update branch matches on
                            ' it together with the resident number.
                            dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))

                            ' ExecuteReader runs the INSERT. No rows come back, so the reader is
                            ' closed at once to free the connection.
                            DR = dataCMD.ExecuteReader
                            DR.Close()
                            dataCnn.Close()

                            ' The loading program is killed only after the row is written, before
                            ' the form is cleared and the success message is shown.
                            myProcess.Kill()
                            cleartextBoxes()
                            ' ResidentList runs only after the insert has completed and the
                            ' connection is closed.
                            ResidentList()
                            MessageBox.Show("Successfully Save / Update!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)

                            ' Removing TabPage1 and adding it back puts it at the end of the tab
                            ' strip. SelectedTab, which is set last, decides which page shows and
                            ' overrides the earlier SelectedIndex of 1. TabIndex only sets the
                            ' control's focus order among its siblings.
                            TabControl1.TabPages.Remove(TabPage1)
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

                            ' The form is maximized and brought to the front after the success
                            ' message box closes.
                            WindowState = FormWindowState.Maximized
                            BringToFront()

                        Catch ex As Exception
                            ' Any exception in the photo step or the insert ends up here,
                            ' including a missing picture. If the failure comes before
                            ' ExecuteReader finishes, no row is inserted and cleartextBoxes has
                            ' not run, so the entries stay in place for another try.
                            myProcess.Kill()
                            MsgBox(ex.Message + vbNewLine + " Error Save Resident Number!")
                            DR.Close()
                            dataCnn.Close()
                        End Try
                    End If
                End If
            ElseIf btnSaveResident.Text = "UPDATE RESIDENT" Then
                'UpdateResident
                ANS = MessageBox.Show("Update this Resident Information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                ' The update branch skips the name checks and both numbering steps. It relies on
                ' lblResidentNumber already holding the number of the resident being edited.
                If ANS = DialogResult.Yes Then
                    'Loading
                    Dim myProcess As Process = Process.Start(Application.StartupPath & "\loading.exe")

                    ' This outer Try covers both statements. The inner photo block catches only
                    ' MySqlException, so any other failure there falls through to the catch at the
                    ' end.
                    Try
                        If dataCnn.State = ConnectionState.Open Then

                        Else
                            dataCnn.Open()

                        End If
                        ' The WHERE clause matches both the resident number and BarangayID, so a
                        ' row from another barangay with the same number is not touched. The
                        ' resident number, BarangayID, the location columns and Image are not in
                        ' this SET list.
                        QUERY = "UPDATE `barangaydatabase`.`resident` set RELIGION = @RELIGION, LASTNAME = @LASTNAME, GIVENNAME = @GIVENNAME, MIDDLENAME = @MIDDLENAME, SUFFIX = @SUFFIX, " & _
                                    " GENDER = @GENDER, BIRTHPLACE = @BIRTHPLACE, BIRTHDATE = @BIRTHDATE, AGE = @AGE, CONTACTNUMBER = @CONTACTNUMBER, EDUCATTAINMENT = @EDUCATTAINMENT, CIVILSTATUS = @CIVILSTATUS, NATIONALITY = @NATIONALITY, TYPEOFMARRIAGE = @TYPEOFMARRIAGE, OCCUPATION = @OCCUPATION, OCCUPATION_TYPE = @OCCUPATION_TYPE, " & _
                                    " RELIGION = @RELIGION, INDIGENCY = @MEMBERSHIP, SECTORAFFILIATION = @SECTORAFFILIATION, DIALECT = @DIALECT, VOTER= @VOTER, VACCINATED = @VACCINATED, " & _
                                    " VACCINE = @VACCINE, MEMBER_4PS = @MEMBER_4PS, ETHNICITY = @ETHNICITY, CANCERPATIENT = @CANCERPATIENT, TYPEOFCANCER = @TYPEOFCANCER, DIABETIC = @DIABETIC, " & _
                                    " TUBERCULOSIS = @TUBERCULOSIS, DIALYSIS = @DIALYSIS, HYPERTENSION = @HYPERTENSION, TYPEOFDISABILITY = @TYPEOFDISABILITY, GUARDIANNAME = @GUARDIANNAME,GUARDIANCONTACT = @GUARDIANCONTACT, " & _
                                    " FamilyPlanningMethod= @FamilyPlanningMethod , FamilyPlanningStatus = @FamilyPlanningStatus, EducationalStatus = @EducationalStatus, Pregnant = @Pregnant, NewBorn = @NewBorn, ResidentStatus = @ResidentStatus,Status = @Status,  MiGrant = @MiGrant, MiGrantMunicipality = @MiGrantMunicipality, MiGrantProvince = @MiGrantProvince, MiGrantCountry = @MiGrantCountry, " & _
                                    " Philhealth = @Philhealth, PhilhelathNumber = @PhilhelathNumber, PhilHealthType = @PhilHealthType, PhilHealthCateg = @PhilHealthCateg, " & _
                                    " PhilhealthDependent= @PhilhealthDependent, PwdStatus=@PwdStatus, Smoker = @Smoker, Drinker=@Drinker, Drinker5Months = @Drinker5Months, Number4Ps =@Number4Ps, Schoolname =@Schoolname, weight =@weight, nutritionstatus = @nutritionStatus  " & _
                                    " where residentnumber = @lblresidentnumber and BarangayID = @BarangayID; "

                        ' Parameters are bound by name, so @lblresidentnumber can be added among
                        ' the field values even though it only feeds the WHERE clause.
                        dataCMD = New MySqlCommand(QUERY, dataCnn)
                        dataCMD.Parameters.Add(New MySqlParameter("@RELIGION", CStr(txtReligion.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@LASTNAME", CStr(txtLName.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@GIVENNAME", CStr(txtGivenName.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@MIDDLENAME", CStr(txtMName.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@SUFFIX", CStr(txtSuffix.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@GENDER", CStr(txtGender.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@BIRTHPLACE", CStr(TXTBIRTHPLACE.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@BIRTHDATE", CStr(txtBdate.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@AGE", CStr(txtAge.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@CONTACTNUMBER", CStr(TXTCONTACT.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@EDUCATTAINMENT", CStr(txtEduAttain.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@CIVILSTATUS", CStr(txtCivilStatus.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@NATIONALITY", CStr(txtNationality.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@TYPEOFMARRIAGE", CStr(txtTypeofmarriage.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@OCCUPATION", CStr(txtOccupation.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@OCCUPATION_TYPE", CStr(txtOccupationType.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@MEMBERSHIP", CStr(txtindigency.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@SECTORAFFILIATION", CStr(txtSector.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@DIALECT", CStr(txtDialect.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@VOTER", CStr(txtVoter.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@VACCINATED", CStr(txtVaccinated.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@VACCINE", CStr(txtVaccine.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@MEMBER_4PS", CStr(txt4ps.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@ETHNICITY", CStr(TXTethnicity.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@CANCERPATIENT", CStr(txtcancer.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@TYPEOFCANCER", CStr(txttypeofcancer.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@DIABETIC", CStr(txtDiabetic.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@TUBERCULOSIS", CStr(txtTB.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@DIALYSIS", CStr(txtdialysis.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@HYPERTENSION", CStr(txtHypertension.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@TYPEOFDISABILITY", CStr(txtDisability.Text)))
                        ' The label's text selects which row changes. It is not written to any
                        ' column.
                        dataCMD.Parameters.Add(New MySqlParameter("@lblresidentnumber", CStr(lblResidentNumber.Text)))


                        dataCMD.Parameters.Add(New MySqlParameter("@FamilyPlanningMethod", CStr(txtFamilyPlanningMethod.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@FamilyPlanningStatus", CStr(txtFamilyPlanningStatus.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@EducationalStatus", CStr(txtEducationalStatus.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@Pregnant", CStr(txtPregnant.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@NewBorn", CStr(txtNewBorn.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@ResidentStatus", CStr(txtreidencyStatus.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@Status", CStr(txtResidentStatus.Text)))

                        dataCMD.Parameters.Add(New MySqlParameter("@GUARDIANNAME", CStr(txtContactpersonName.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@GUARDIANCONTACT", CStr(txtContactPersonNumber.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@MiGrant", CStr(txtMIgrant.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@MiGrantMunicipality", CStr(txtMigrantMunicipality.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@MiGrantProvince", CStr(txtMigrantProvince.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@MiGrantCountry", CStr(txtMigrantCountry.Text)))

                        dataCMD.Parameters.Add(New MySqlParameter("@Philhealth", CStr(txtPhilHealthStatus.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@PhilhelathNumber", CStr(txtPhilHealthNumber.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@PhilHealthType", CStr(txtPhilHealthType.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@PhilHealthCateg", CStr(txtPhilHealthCateg.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@PhilhealthDependent", CStr(txtPhilHealthDependent.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@PwdStatus", CStr(TXTpwdStatus.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@Smoker", CStr(txtSmoker.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@Drinker", CStr(txtDrinker.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@Drinker5Months", CStr(txt5Drink.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@Number4Ps", CStr(txt4PNumber.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@Weight", CStr(txtWeight.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@NutritionStatus", CStr(txtNutritionStatus.Text)))
                        dataCMD.Parameters.Add(New MySqlParameter("@SchoolName", CStr(txtschoolName.Text)))
                        ' BarangayID is bound here for the WHERE clause only.
                        dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))

                        ' The text fields are committed here, before the photo. If the photo step
                        ' fails afterward, these changes stay in the table.
                        DR = dataCMD.ExecuteReader
                        DR.Close()
                        dataCnn.Close()

                        'IMAGE

                        Try
                            Dim MS As New MemoryStream()
                            Dim SavedLen As UInteger

                            ' The photo uses the same JPEG encoding as the insert branch. With no
                            ' image in the picture box, Save throws an exception that is not a
                            ' MySqlException, so it skips the inner catch and reaches the outer
                            ' one after the fields are already updated.
                            PictureBox3.Image.Save(MS, System.Drawing.Imaging.ImageFormat.Jpeg)
                            arrImage = MS.GetBuffer
                            SavedLen = MS.Length
                            MS.Close()

                            If dataCnn.State = ConnectionState.Open Then

                            Else
                                dataCnn.Open()
                            End If
                            ' A separate statement writes only the Image column, for the same
                            ' resident and barangay pair as the field update.
                            QUERY = "Update barangaydatabase.resident set Image = @ImageFile where ResidentNumber = @ResidentNumber and BarangayID = @BarangayID;"
                            dataCMD = New MySqlCommand(QUERY, dataCnn)
                            dataCMD.Parameters.Add(New MySqlParameter("@ResidentNumber", CStr(lblResidentNumber.Text)))
                            dataCMD.Parameters.Add(New MySqlParameter("@ImageFile", arrImage))
                            dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                            DR = dataCMD.ExecuteReader()
                            DR.Close()
                            dataCnn.Close()

                        Catch ex As MySqlException
                            ' A database error in the photo step ends the handler with no success
                            ' message, no list refresh and no reset to save mode, but the text
                            ' fields written above are already stored.
                            myProcess.Kill()
                            MessageBox.Show(ex.Message + vbNewLine + " Error Household search!")
                            DR.Close()
                            dataCnn.Close()
                            Exit Sub

                        End Try

                        ' On success, the loading program is killed before the message box, so the
                        ' message is not shown while that program is still running.
                        myProcess.Kill()
                        MessageBox.Show("Successfully Save / Update!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        ResidentList()

                        cleartextBoxes()
                        ' Resetting the caption ends update mode, so the next click takes the
                        ' insert branch instead of updating again.
                        btnSaveResident.Text = "SAVE RESIDENT"

                        ' TabPage4 is selected before TabPage1 is removed, so the view ends on
                        ' TabPage4 rather than on whichever page would follow the removed one.
                        TabControl1.SelectedTab = TabPage4
                        TabControl1.TabPages.Remove(TabPage1)
                        WindowState = FormWindowState.Maximized
                        BringToFront()
                    Catch ex As Exception
                        ' Other failures end here, and they can come either before or after the
                        ' field update was stored. So the row may already hold the new text values
                        ' even though this error is shown.
                        myProcess.Kill()
                        MsgBox(ex.Message + vbNewLine + " Error Save Resident Number!")
                        DR.Close()
                        dataCnn.Close()
                    End Try
                End If

            End If
        End If
    End Sub

#End Region

End Class
