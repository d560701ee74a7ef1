' Handles clicks on two grids and one button of frmResident, plus two helper routines that load a
' resident's additional-info rows and photo from the MySQL barangaydatabase schema. On dgvinfo the
' clicked column chooses the action: 4 views a household and 1 edits it (both read the row into
' the household tab's text boxes), 2 deletes it, 0 opens the resident search panel and 3 opens the
' additional-info tab. A Yes on column 0 of dgvSelectedResident then loads that resident into a
' fresh frmFamilyMember together with its photo. Most steps pass values between methods through
' labels (lblHouseHoldNumber, lblSelectedHouseHoldNumber, lblResidentNumber) that later queries
' read as parameters, so a label must be set before the routine that reads it runs. Each long step
' starts loading.exe from the application folder and kills that process when the step ends or a
' MySqlException is caught.
Imports MySql.Data.MySqlClient
Partial Public Class frmResident
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dispatches on e.ColumnIndex: 4 view, 1 edit, 2 delete, 0 pick residents, 3 additional info.
    ''' A click on any other column only hides the search panel. A header click (RowIndex -1) leaves
    ''' at the first line, before the guest check.
    ''' </summary>
    Private Sub dgvinfo_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvinfo.CellClick
        If e.RowIndex >= 0 Then dgvinfo.CurrentCell = dgvinfo(e.ColumnIndex, e.RowIndex) Else Exit Sub ' Mono raises CellClick before it selects the clicked row.

        ' Exact text comparison against the role label. A Guest gets only the advisory and no
        ' branch runs.
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Else
            ' Hidden for every non-guest click. Only the column 0 branch shows it again, so
            ' clicking any other column closes an open resident search.
            pnlSearchResident.Visible = False

            If e.ColumnIndex = 4 Then
                Dim LOADING1 As Process
                ' The path is built with a backslash. This process is killed on the success path
                ' at the end of the branch, or in the catch before the early exit.
                LOADING1 = Process.Start(Application.StartupPath & "\loading.exe")
                ' Reads from the first selected row, not from e.RowIndex, so a row must be
                ' selected when a cell is clicked. Cell names are spelled as the query's columns,
                ' because Mono's grid matches them case-sensitively.
                lblHouseHoldNumber.Text = (dgvinfo.SelectedRows(0).Cells("HOUSEHOLDNUMBER").Value)

                ' TabPage3 may have been removed from TabControl1, so it is added back before
                ' being selected. TabIndex only sets the control's focus order; SelectedTab is
                ' what shows the page.
                If TabControl1.TabPages.Contains(TabPage3) Then
                    TabControl1.TabIndex = 2
                    TabControl1.SelectedTab = TabPage3
                Else
                    TabControl1.TabPages.Add(TabPage3)
                    TabControl1.TabIndex = 2
                    TabControl1.SelectedTab = TabPage3
                End If

                ' Runs before the query, so on a match the loaded values replace whatever it left.
                ' With no matching row, its result stays on screen.
                cleartextBoxes()

                Try

                    ' Opens the shared connection only when it is not already open, because
                    ' opening an open MySqlConnection throws. It is closed again right after the
                    ' reader.
                    If dataCnn.State <> ConnectionState.Open Then
                        dataCnn.Open()
                    End If

                    ' Filtering on both household number and BarangayID keeps a household number
                    ' reused in another barangay from loading. The label text goes in as a
                    ' parameter, never concatenated into the SQL.
                    QUERY = "SELECT ENTRY, HOUSEHOLDNUMBER, FAMILYNAME, HOUSENUMBER, PUROK, BARANGAY, MUNICIPALITY, PROVINCE, " &
                " SUBDIVISIONNAME, PHASE, BLOCK, LOT, WATERSOURCE, WATERSOURCE_TYPE, TOILETFACILITY, " &
                " DWELLING, SEPTICTANK, TENUREHOUSING, ACCESSTOCOMMUNITY, LIGHTSOURCE, FUELSOURCE" &
                " FROM barangaydatabase.household where householdnumber = @lblHouseHoldNumberCheck and BarangayID = @BarangayID;"

                    dataCMD = New MySqlCommand(QUERY, dataCnn)
                    dataCMD.Parameters.Add(New MySqlParameter("@lblHouseHoldNumberCheck", lblHouseHoldNumber.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))

                    DR = dataCMD.ExecuteReader

                    ' Only the first matching row is read. When none matches, the If is skipped
                    ' and the text boxes are left untouched.
                    If DR.Read Then
                        txtFamilyName.Text = DR.GetString("FAMILYNAME")
                        txtHouseNumber_Household.Text = DR.GetString("HOUSENUMBER")
                        txtPurok_Household.Text = DR.GetString("PUROK")
                        txtBarangay_Household.Text = DR.GetString("BARANGAY")
                        txtMunicipality_Household.Text = DR.GetString("MUNICIPALITY")
                        txtProvince_Household.Text = DR.GetString("PROVINCE")
                        txtSubdivisionname.Text = DR.GetString("SUBDIVISIONNAME")
                        txtPhase.Text = DR.GetString("PHASE")
                        txtBlock.Text = DR.GetString("BLOCK")
                        txtLot.Text = DR.GetString("LOT")
                        txtWaterSource.Text = DR.GetString("WATERSOURCE")
                        txtWatersourceType.Text = DR.GetString("WATERSOURCE_TYPE")
                        txttoiletFacility.Text = DR.GetString("TOILETFACILITY")
                        txtDweling.Text = DR.GetString("DWELLING")
                        txtSepticTank.Text = DR.GetString("SEPTICTANK")
                        txtTenuerHouse.Text = DR.GetString("TENUREHOUSING")
                        txtAccessCommunity.Text = DR.GetString("ACCESSTOCOMMUNITY")
                        txtLightSource.Text = DR.GetString("LIGHTSOURCE")
                        txtFuelSource.Text = DR.GetString("FUELSOURCE")
                    End If
                    ' The reader is closed before the connection, and before any other command
                    ' runs on dataCnn, since a MySqlConnection allows one open reader at a time.
                    DR.Close()
                    dataCnn.Close()
                Catch ex As MySqlException
                    LOADING1.Kill()
                    MessageBox.Show(ex.Message & vbNewLine & " Error Household search!")
                    DR.Close()
                    dataCnn.Close()
                    Exit Sub
                End Try

                ' View mode hides btnHouseHold. Column 1 instead shows it with the "UPDATE
                ' HOUSEHOLD" caption, and Button3_Click uses "SAVE HOUSEHOLD".
                btnHouseHold.Visible = False
                Panel39.Visible = False
                GroupBox21.Visible = True
                ' These calls run after the household row is loaded and dataCnn is closed again.
                HouseHoldAdditionalInfoList2()
                FamilyMemberList()
                Purok()
                LOADING1.Kill()

            ElseIf e.ColumnIndex = 1 Then
                '/HEADER EDIT
                ANS = MessageBox.Show("Edit This household information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                ' MessageBox.Show returns a DialogResult; DialogResult.Yes and vbYes share the
                ' same value, so the comparison holds.
                If ANS = vbYes Then
                    Dim LOADING1 As Process
                    LOADING1 = Process.Start(Application.StartupPath & "\loading.exe")
                    ' Unlike column 4, this branch does not call cleartextBoxes. If no row
                    ' matches, the boxes keep the values from the previous household.
                    lblHouseHoldNumber.Text = (dgvinfo.SelectedRows(0).Cells("HOUSEHOLDNUMBER").Value)

                    Try

                        If dataCnn.State <> ConnectionState.Open Then
                            dataCnn.Open()
                        End If

                        QUERY = "SELECT ENTRY, HOUSEHOLDNUMBER, FAMILYNAME, HOUSENUMBER, PUROK, BARANGAY, MUNICIPALITY, PROVINCE, " &
                                " SUBDIVISIONNAME, PHASE, BLOCK, LOT, WATERSOURCE, WATERSOURCE_TYPE, TOILETFACILITY, " &
                                " DWELLING, SEPTICTANK, TENUREHOUSING, ACCESSTOCOMMUNITY, LIGHTSOURCE, FUELSOURCE" &
                                " FROM barangaydatabase.household where householdnumber = @lblHouseHoldNumberCheck and BarangayID= @BarangayID;"


                        dataCMD = New MySqlCommand(QUERY, dataCnn)
                        dataCMD.Parameters.Add(New MySqlParameter("@lblHouseHoldNumberCheck", lblHouseHoldNumber.Text))
                        dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))

                        DR = dataCMD.ExecuteReader

                        If DR.Read Then
                            txtFamilyName.Text = DR.GetString("FAMILYNAME")
                            txtHouseNumber_Household.Text = DR.GetString("HOUSENUMBER")
                            txtPurok_Household.Text = DR.GetString("PUROK")
                            txtBarangay_Household.Text = DR.GetString("BARANGAY")
                            txtMunicipality_Household.Text = DR.GetString("MUNICIPALITY")
                            txtProvince_Household.Text = DR.GetString("PROVINCE")
                            txtSubdivisionname.Text = DR.GetString("SUBDIVISIONNAME")
                            txtPhase.Text = DR.GetString("PHASE")
                            txtBlock.Text = DR.GetString("BLOCK")
                            txtLot.Text = DR.GetString("LOT")
                            txtWaterSource.Text = DR.GetString("WATERSOURCE")
                            txtWatersourceType.Text = DR.GetString("WATERSOURCE_TYPE")
                            txttoiletFacility.Text = DR.GetString("TOILETFACILITY")
                            txtDweling.Text = DR.GetString("DWELLING")
                            txtSepticTank.Text = DR.GetString("SEPTICTANK")
                            txtTenuerHouse.Text = DR.GetString("TENUREHOUSING")
                            txtAccessCommunity.Text = DR.GetString("ACCESSTOCOMMUNITY")
                            txtLightSource.Text = DR.GetString("LIGHTSOURCE")
                            txtFuelSource.Text = DR.GetString("FUELSOURCE")
                        End If
                        DR.Close()
                        dataCnn.Close()
                    Catch ex As MySqlException
                        LOADING1.Kill()
                        MessageBox.Show(ex.Message & vbNewLine & " Error Household search!")
                        DR.Close()
                        dataCnn.Close()
                        Exit Sub
                    End Try

                    ' SelectedIndex = 2 is set first, but SelectedTab = TabPage3 is assigned last,
                    ' so TabPage3 is shown even if it does not sit at index 2 after being
                    ' re-added.
                    If TabControl1.TabPages.Contains(TabPage3) Then
                        TabControl1.TabIndex = 2
                        TabControl1.SelectedIndex = 2
                        TabControl1.SelectedTab = TabPage3
                    Else
                        TabControl1.TabPages.Add(TabPage3)
                        TabControl1.TabIndex = 2
                        TabControl1.SelectedIndex = 2
                        TabControl1.SelectedTab = TabPage3
                    End If
                    Purok()
                    ' The caption is what tells this edit mode apart from the "SAVE HOUSEHOLD"
                    ' mode set by Button3_Click.
                    btnHouseHold.Visible = True
                    btnHouseHold.Text = "UPDATE HOUSEHOLD"
                    FamilyMemberList()
                    LOADING1.Kill()
                End If
                '/HEADER CLOSE
            ElseIf e.ColumnIndex = 2 Then
                ' Delete uses the second connection set (dataCnn2, QUERY2, dataCMD2, DR2) rather
                ' than dataCnn.
                ANS = MessageBox.Show("Remove / Delete this Household?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If ANS = vbYes Then
                    Dim LOADING2 As Process
                    LOADING2 = Process.Start(Application.StartupPath & "\loading.exe")
                    Try
                        If dataCnn2.State <> ConnectionState.Open Then
                            dataCnn2.Open()
                        End If

                        ' The row is identified only by its ENTRY value, taken from the selected
                        ' grid row, not by household number or BarangayID.
                        QUERY2 = "delete from `barangaydatabase`.`household` where entry = @ID; "

                        dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
                        dataCMD2.Parameters.Add(New MySqlParameter("@ID", dgvinfo.SelectedRows(0).Cells("ENTRY").Value))
                        ' ExecuteReader runs the DELETE. The statement returns no rows, so the
                        ' reader is closed at once.
                        DR2 = dataCMD2.ExecuteReader

                        DR2.Close()
                        dataCnn2.Close()
                    Catch ex As MySqlException
                        LOADING2.Kill()
                        MessageBox.Show(ex.Message & vbNewLine & " Error Household delete!")
                        dataCnn2.Close()
                        Exit Sub
                    End Try

                    ' Reloading the household list after the delete drops the removed row from the
                    ' grid. It runs only when no MySqlException occurred.
                    houseHoldList()
                    MessageBox.Show("Successfully Removed / Updated!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    LOADING2.Kill()
                End If
            ElseIf e.ColumnIndex = 0 Then

                Dim LOADING4 As Process
                LOADING4 = Process.Start(Application.StartupPath & "\loading.exe")

                ' The household number and purok stay in lblSelectedHouseHoldNumber and
                ' puroktoHousehold after this handler ends. dgvSelectedResident_CellClick later
                ' hands the household number to frmFamilyMember.
                lblSelectedHouseHoldNumber.Text = (dgvinfo.SelectedRows(0).Cells("HOUSEHOLDNUMBER").Value)
                puroktoHousehold = (dgvinfo.SelectedRows(0).Cells("PUROK").Value)
                ' Shown after the hide at the top of this handler, so the panel stays visible only
                ' for column 0 clicks.
                pnlSearchResident.Visible = True
                ResidentListSearch()
                LOADING4.Kill()
            ElseIf e.ColumnIndex = 3 Then
                Dim LOADING7 As Process
                LOADING7 = Process.Start(Application.StartupPath & "\loading.exe")
                ' The household number and family name are copied from the selected row before
                ' TabPage6 opens, so the list calls below run with them already set.
                lblAdditionalInfoHouseholdID.Text = (dgvinfo.SelectedRows(0).Cells("HOUSEHOLDNUMBER").Value)
                MetroTextBox5.Text = (dgvinfo.SelectedRows(0).Cells("FAMILYNAME").Value)

                If TabControl1.TabPages.Contains(TabPage6) Then
                    TabControl1.TabIndex = 6
                    ' As with TabPage3, SelectedTab is assigned last and decides the page shown.
                    TabControl1.SelectedIndex = 6
                    TabControl1.SelectedTab = TabPage6
                Else
                    TabControl1.TabPages.Add(TabPage6)
                    TabControl1.TabIndex = 6
                    TabControl1.SelectedIndex = 6
                    TabControl1.SelectedTab = TabPage6
                End If
                TextBox2.Text = ""
                HouseHoldAdditionalInfoList()
                FamilyMemberList()
                LOADING7.Kill()

            End If

        End If
    End Sub

    ''' <summary>
    ''' Empty; every grid action is handled in dgvinfo_CellClick.
    ''' </summary>
    Private Sub dgvinfo_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvinfo.CellContentClick


    End Sub

    ''' <summary>
    ''' Starts the new-household flow: TabPage3 is opened or re-added, boxes are cleared, and
    ''' btnHouseHold is shown with the "SAVE HOUSEHOLD" caption. lblHouseHoldNumber is not touched
    ''' and keeps any value from an earlier click.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            If TabControl1.TabPages.Contains(TabPage3) Then
                TabControl1.TabIndex = 2
                TabControl1.SelectedTab = TabPage3
            Else
                TabControl1.TabPages.Add(TabPage3)
                TabControl1.TabIndex = 2
                TabControl1.SelectedTab = TabPage3
            End If
            btnHouseHold.Visible = True
            cleartextBoxes()
            btnHouseHold.Text = "SAVE HOUSEHOLD"
            Purok()
        End If
    End Sub

    Private Sub TabPage2_Click(sender As System.Object, e As System.EventArgs) Handles TabPage2.Click

    End Sub

    ''' <summary>
    ''' Only column 0 acts, and only after a Yes. It needs lblSelectedHouseHoldNumber, which was set
    ''' by a column 0 click on dgvinfo.
    ''' </summary>
    Private Sub dgvSelectedResident_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvSelectedResident.CellClick
        If e.RowIndex >= 0 Then dgvSelectedResident.CurrentCell = dgvSelectedResident(e.ColumnIndex, e.RowIndex) Else Exit Sub ' Mono raises CellClick before it selects the clicked row.
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            If e.ColumnIndex = 0 Then

                ANS = MessageBox.Show("Select this Resident as member of the household?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If ANS = vbYes Then
                    Dim LOADING8 As Process
                    LOADING8 = Process.Start(Application.StartupPath & "\loading.exe")

                    lblSelectedresidentNumber.Text = (dgvSelectedResident.SelectedRows(0).Cells("RESIDENTNUMBER").Value)
                    ' lblResidentNumber is what viewphoto and ResidentAdditionalInfoList2 pass as
                    ' their query parameter, so it must be copied before viewphoto runs below.
                    lblResidentNumber.Text = lblSelectedresidentNumber.Text

                    Try

                        ' frmFamilyMember is used through its default instance. Close disposes any
                        ' copy already open and Show then opens a new one, so values from an
                        ' earlier selection do not carry over.
                        frmFamilyMember.Close()
                        frmFamilyMember.Show()
                        frmFamilyMember.GroupBox2.Enabled = False
                        frmFamilyMember.GroupBox29.Enabled = False
                        frmFamilyMember.GroupBox28.Enabled = False
                        frmFamilyMember.lblSelectedresidentNumber.Text = lblSelectedresidentNumber.Text
                        frmFamilyMember.lblSelectedHouseHoldNumber.Text = lblSelectedHouseHoldNumber.Text

                        If dataCnn.State <> ConnectionState.Open Then
                            dataCnn.Open()
                        End If

                        ' The LEFT JOIN with GROUP BY residentnumber yields one row per resident.
                        ' FEEDBACK_COUNT counts that resident's additionalinfo_resident rows and
                        ' is 0 when there are none. age11 is whole days since birth divided by 365
                        ' and floored; for example, 3652 days gives FLOOR(10.005) = 10. A NULL
                        ' suffix becomes '' and a NULL contact number becomes 0.
                        QUERY = "SELECT Concat(R.LASTNAME,', ', R.GIVENNAME,' ', R.MIDDLENAME, ' ', if(R.SUFFIX is null,'',R.SUFFIX)) as name, " &
                                " R.image, R.RESIDENTNUMBER, count(I.RESIDENTID) as FEEDBACK_COUNT, R.LASTNAME, R.GIVENNAME, R.MIDDLENAME, R.SUFFIX, R.GENDER, R.BIRTHPLACE, R.BIRTHDATE, R.AGE, if(R.CONTACTNUMBER is null,0,R.CONTACTNUMBER) AS CONTACTNUMBER, " &
                                " R.EDUCATTAINMENT, R.CIVILSTATUS, R.NATIONALITY, R.TYPEOFMARRIAGE, R.OCCUPATION, R.OCCUPATION_TYPE, R.RELIGION, R.INDIGENCY, " &
                                " R.SECTORAFFILIATION, R.DIALECT, R.VOTER, R.VACCINATED, R.VACCINE, MEMBER_4PS, R.ETHNICITY, R.CANCERPATIENT, R.TYPEOFCANCER, " &
                                " R.DIABETIC, R.TUBERCULOSIS, R.DIALYSIS, R.HYPERTENSION, R.TYPEOFDISABILITY, R.HOUSEHOLDNUMBER, R.HEADOFTHEFAMILY, R.Entry, " &
                                " R.FamilyPlanningMethod , R.FamilyPlanningStatus, R.EducationalStatus, R.Pregnant, R.NewBorn, R.ResidentStatus,R.Status, " &
                                " R.MiGrant, R.MiGrantMunicipality, R.MiGrantProvince, R.MiGrantCountry , " &
                                " R.Philhealth, R.PhilhelathNumber, R.PhilHealthType, R.PhilHealthCateg, FLOOR(DATEDIFF(CURRENT_DATE, R.BIRTHDATE) / 365) AS age11,R.HouseHoldhead, " &
                                " R.PhilhealthDependent, R.PwdStatus, R.Smoker, R.Drinker, R.Drinker5Months,R.Number4Ps, R.SchoolName, R.Weight, R.NutritionStatus, R.FamilyRole,R.HouseHoldRole,R.Householdhead " &
                                " from `barangaydatabase`.`resident` R left join `barangaydatabase`.`additionalinfo_resident` I ON (R.Residentnumber = I.ResidentID) " &
                                " where R.BarangayID = @BarangayID and R.residentnumber = @SelectedresidentNumber " &
                                " group by R.residentnumber;"

                        dataCMD = New MySqlCommand(QUERY, dataCnn)
                        dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                        dataCMD.Parameters.Add(New MySqlParameter("@SelectedHouseHoldNumber", lblSelectedHouseHoldNumber.Text))
                        dataCMD.Parameters.Add(New MySqlParameter("@SelectedresidentNumber", lblSelectedresidentNumber.Text))
                        DR = dataCMD.ExecuteReader

                        ' Only a few of the selected columns are copied into frmFamilyMember. The
                        ' birth date goes in as a DateTime value, not as text.
                        If DR.Read Then
                            frmFamilyMember.lblName.Text = DR.GetString("name")
                            frmFamilyMember.txtAge.Text = DR.GetString("age11")
                            frmFamilyMember.TXTCONTACT.Text = DR.GetString("CONTACTNUMBER")
                            frmFamilyMember.txtreidencyStatus.Text = DR.GetString("ResidentStatus")
                            frmFamilyMember.txtResidentStatus.Text = DR.GetString("Status")
                            frmFamilyMember.txtGender.Text = DR.GetString("GENDER")
                            frmFamilyMember.txtBdate.Value = DR.GetDateTime("BIRTHDATE")
                            frmFamilyMember.txthouseholdRole.Text = DR.GetString("HouseHoldRole")
                            frmFamilyMember.txtHouseholdHead.Text = DR.GetString("Householdhead")
                            frmFamilyMember.txtFamilyRole.Text = DR.GetString("FamilyRole")
                            frmFamilyMember.txtHouseholdHead.Text = DR.GetString("HouseHoldhead")
                        End If

                        ' dataCnn is closed here because viewphoto opens it again itself.
                        DR.Close()
                        dataCnn.Close()
                        viewphoto()
                    Catch ex As MySqlException
                        LOADING8.Kill()
                        MessageBox.Show(ex.Message & vbNewLine & " Error Resident selector!")
                        DR.Close()
                        dataCnn.Close()
                        Exit Sub
                    End Try
                    LOADING8.Kill()
                End If
            End If
        End If
    End Sub

    Private Sub dgvSelectedResident_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvSelectedResident.CellContentClick

    End Sub

    ''' <summary>
    ''' Loads one resident's additional-info rows (by lblResidentNumber and BarangayID) into
    ''' DataGridView2, newest entry first. This routine has no Try, so a database error here is not
    ''' caught locally.
    ''' </summary>
    Sub ResidentAdditionalInfoList2()
        Dim LOADING6 As Process
        LOADING6 = Process.Start(Application.StartupPath & "\loading.exe")
        If dataCnn.State <> ConnectionState.Open Then
            dataCnn.Open()
        End If

        QUERY = "SELECT ResidentID, Datefiled, Remarks, Entry" &
                " from `barangaydatabase`.`additionalinfo_resident` where residentID = @ResidentNumber and BarangayID = @BarangayID" &
                " order by entry desc;"

        DA = New MySqlDataAdapter(QUERY, dataCnn)
        DA.SelectCommand.Parameters.Add(New MySqlParameter("@ResidentNumber", lblResidentNumber.Text))
        DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
        DT = New DataTable

        DA.Fill(DT)
        ' With UseColumnTextForButtonValue set, every cell of the button column ViewColumn1 shows
        ' its Text, "View". Freezing keeps it in place when the grid scrolls sideways.
        Me.ViewColumn1.UseColumnTextForButtonValue = True
        Me.ViewColumn1.Text = "View"
        ViewColumn1.Frozen = True
        DataGridView2.DataSource = DT

        ' Widths are set after DataSource is assigned, because the Remarks, Datefiled, ResidentID
        ' and Entry columns only exist once the table is bound. Entry is kept in the grid but
        ' hidden.
        DataGridView2.Columns("Remarks").Width = 500
        DataGridView2.Columns("Datefiled").Width = 150
        DataGridView2.Columns("ResidentID").Width = 100
        DataGridView2.Columns("Entry").Visible = False
        dataCnn.Close()
        LOADING6.Kill()
    End Sub
    ''' <summary>
    ''' Loads the photo of the resident in lblResidentNumber into PictureBox3, and into
    ''' frmFamilyMember's PictureBox3 when a stored image exists. It expects at least one matching
    ''' row, since it reads the first cell of the first row.
    ''' </summary>
    Sub viewphoto()
        Dim LOADING1 As Process
        LOADING1 = Process.Start(Application.StartupPath & "\loading.exe")

        Try
            If dataCnn.State <> ConnectionState.Open Then
                dataCnn.Open()
            End If

            ' The IF turns a NULL image into an empty value, so the length test below can pick the
            ' default picture rather than meeting a DBNull.
            QUERY = "SELECT  if(image is null,'',image) as image FROM barangaydatabase.resident where RESIDENTNUMBER = @lblResidentNumber and BarangayID = @BarangayID;"


            dataCMD = New MySqlCommand(QUERY, dataCnn)
            dataCMD.Parameters.Add(New MySqlParameter("@lblResidentNumber", lblResidentNumber.Text))
            dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))

            Dim da As MySqlDataAdapter = New MySqlDataAdapter(dataCMD)

            Dim imageTable As DataTable = New DataTable()
            da.Fill(imageTable)

            ' Row 0, column 0 is the only selected column, the image bytes.
            Dim imageBytes As Byte() = imageTable(0)(0)

            If imageBytes.Length = 0 Then
                ' An empty image loads Images/Images.png from the application folder into this
                ' form only. frmFamilyMember's picture is not set in this case.
                PictureBox3.ImageLocation = Application.StartupPath & "/Images/Images.png"
            Else

                ' Each PictureBox gets its own MemoryStream and Image, because Image.FromStream
                ' needs its stream to stay open for as long as the image is used.
                Dim stream3 As System.IO.MemoryStream = New System.IO.MemoryStream(imageBytes)
                PictureBox3.Image = Image.FromStream(stream3)

                frmFamilyMember.PictureBox3.Image = Image.FromStream(New System.IO.MemoryStream(imageBytes))
            End If
            ' The loading process is killed before the reader and connection are closed.
            LOADING1.Kill()
            DR.Close()
            dataCnn.Close()

        Catch ex As MySqlException
            LOADING1.Kill()
            MessageBox.Show(ex.Message & vbNewLine & " Error Resident search!")
            DR.Close()
            dataCnn.Close()
        End Try

    End Sub
End Class
