' Handles household-history notes, helper fields on the resident form, and resident and household
' searches on frmResident. A note typed in TextBox2 goes through Button6, which inserts or updates
' a householdhistory row depending on the button's own caption, then reloads DataGridView1 through
' HouseHoldAdditionalInfoList. Clicking that grid's first column switches the caption to update
' mode, and its second column deletes the row. Every database step shares the dataCnn connection
' and the QUERY, dataCMD, DA, DT and DR fields, opens the connection only when it is not already
' open, closes it afterwards, and scopes its rows to BarangayID. Most database steps start a
' loading.exe process first and kill it on both the success path and the error path.
Imports System.Data.SqlClient
Imports System.Data.DataTable
Imports System.IO
Imports MySql.Data.MySqlClient
Imports MySql.Data

Partial Public Class frmResident
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the note in TextBox2 as history for the household in lblAdditionalInfoHouseholdID, and
    ''' the button's caption decides how. "UPDATE HOUSEHOLD ADDITONAL INFO", which DataGridView1's
    ''' column-0 click sets, rewrites the entry held in lblHouseholdEntry. "SAVE HOUSEHOLD
    ''' INFORMATION" inserts a new row, and any other caption does nothing. Both captions must match
    ''' those strings exactly, spelling included. After either action the caption returns to insert
    ''' mode and the grid is reloaded.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Guests are refused before any check or query; the same role test guards the other
        ' editing handlers below.
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        Else

            If TextBox2.Text = "" Then
                MessageBox.Show("Please Enter information to save!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtAdditioanInfo.Focus()
                txtAdditioanInfo.SelectAll()

                Exit Sub
            Else

                If Button6.Text = "UPDATE HOUSEHOLD ADDITONAL INFO" Then
                    ANS = MessageBox.Show("update Additional Information about this Household?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                    ' ANS is compared with vbYes, which has the same value as DialogResult.Yes
                    ' returned by MessageBox.Show.
                    If ANS = vbYes Then

                        ' The loading process starts before the Try, so it runs for the whole
                        ' database step; the Process object is kept so it can be killed
                        ' afterwards.
                        Dim loading As Process
                        loading = Process.Start(Application.StartupPath & "\loading.exe")

                        Try

                            If dataCnn.State = ConnectionState.Open Then
                            Else
                                dataCnn.Open()
                            End If

                            ' Only the one row whose entry, household and barangay all match is
                            ' changed. Datefiled is restamped with the current date and time
                            ' joined by a space, so it then shows the last edit rather than the
                            ' first filing.
                            QUERY = "UPDATE barangaydatabase.householdhistory set Remarks = @info,datefiled =concat( curdate(),' ',curtime()) where householdnumber = @lblAdditionalInfoHouseholdID and entry = @Enrty and BarangayID = @BarangayID;"
                            dataCMD = New MySqlCommand(QUERY, dataCnn)
                            dataCMD.Parameters.Add(New MySqlParameter("@lblAdditionalInfoHouseholdID", lblAdditionalInfoHouseholdID.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@Info", TextBox2.Text))
                            ' The entry is the one loaded by the Edit click.
                            dataCMD.Parameters.Add(New MySqlParameter("@Enrty", lblHouseholdEntry.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                            ' The reader is opened only to run the statement and is closed at
                            ' once; no rows are read from it.
                            DR = dataCMD.ExecuteReader
                            DR.Close()
                            dataCnn.Close()

                            MessageBox.Show("Successfully Save / Updated!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)

                            ' The reload opens the connection again itself, since it was just
                            ' closed.
                            HouseHoldAdditionalInfoList()
                            TextBox2.Text = ""
                            ' Returning to the insert caption means the next click adds a new row
                            ' instead of rewriting the same entry again.
                            Button6.Text = "SAVE HOUSEHOLD INFORMATION"

                            Me.WindowState = FormWindowState.Maximized
                            Me.BringToFront()


                        Catch exp As MySqlException
                            loading.Kill()
                            MessageBox.Show(exp.Message & vbNewLine & " Error Resident Additonal Edit!")
                            DR.Close()
                            dataCnn.Close()
                            Exit Sub

                        End Try
                        ' On success Kill runs here; the error path kills the process itself
                        ' before Exit Sub, so it is killed once either way.
                        loading.Kill()
                    End If

                ElseIf Button6.Text = "SAVE HOUSEHOLD INFORMATION" Then

                    ANS = MessageBox.Show("Add this Houshold Information about this Household?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                    If ANS = vbYes Then
                        Dim loading As Process
                        loading = Process.Start(Application.StartupPath & "\loading.exe")

                        Try

                            If dataCnn.State = ConnectionState.Open Then
                            Else
                                dataCnn.Open()
                            End If
                            ' No entry value is supplied, so the new row's entry comes from the
                            ' database. Because the reload orders by entry descending, the new row
                            ' appears at the top.
                            QUERY = "insert into barangaydatabase.householdhistory (Datefiled, Remarks, householdnumber,BarangayID) values (concat(curdate(),' ',curtime()),@Info,@lblAdditionalInfoHouseholdID,@BarangayID);"
                            dataCMD = New MySqlCommand(QUERY, dataCnn)
                            dataCMD.Parameters.Add(New MySqlParameter("@Info", TextBox2.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@lblAdditionalInfoHouseholdID", lblAdditionalInfoHouseholdID.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                            DR = dataCMD.ExecuteReader
                            DR.Close()
                            dataCnn.Close()
                            ' TextBox2 is emptied before the reload because DataGridView1's
                            ' column-0 click only loads into an empty box.
                            TextBox2.Text = ""
                            MessageBox.Show("Successfully Save / Updated!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)

                            HouseHoldAdditionalInfoList()

                            Button6.Text = "SAVE HOUSEHOLD INFORMATION"

                            Me.WindowState = FormWindowState.Maximized
                            Me.BringToFront()

                        Catch exp As MySqlException
                            loading.Kill()
                            DR.Close()
                            MessageBox.Show(exp.Message & vbNewLine & " Error household history Additonal Save!")
                            dataCnn.Close()
                            Exit Sub
                        End Try
                        loading.Kill()
                    Else

                    End If
                Else

                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the history rows of the household in lblAdditionalInfoHouseholdID into DataGridView1,
    ''' newest entry first, and configures the Edit and Remove button columns. The Entry column is
    ''' kept but hidden, because the grid's click handler reads it to pick the row to edit or
    ''' delete. Column widths are set by name, so the SELECT must keep returning HouseholdNumber,
    ''' Datefiled, Remarks and Entry under those names.
    ''' </summary>
    Sub HouseHoldAdditionalInfoList()
        Dim loading As Process
        loading = Process.Start(Application.StartupPath & "\loading.exe")

        Try

            If dataCnn.State = ConnectionState.Open Then
            Else
                dataCnn.Open()
            End If
            QUERY = "SELECT HouseholdNumber, Datefiled, Remarks, Entry from `barangaydatabase`.`householdhistory`  where householdNumber = @lblAdditionalInfoHouseholdID and BarangayID= @BarangayID order by entry desc;"
            DA = New MySqlDataAdapter(QUERY, dataCnn)
            DA.SelectCommand.Parameters.Add(New MySqlParameter("@lblAdditionalInfoHouseholdID", lblAdditionalInfoHouseholdID.Text))
            DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
            DT = New DataTable
            ' The grid is bound after Fill, and the column lookups below work only once it has the
            ' columns.
            DA.Fill(DT)
            ' UseColumnTextForButtonValue makes every button cell show the column's Text, here
            ' "Edit", instead of a bound value. Frozen keeps the column in view when the grid
            ' scrolls sideways.
            HouseHoldEdit_History.UseColumnTextForButtonValue = True
            HouseHoldEdit_History.Text = "Edit"
            HouseHoldEdit_History.Frozen = True

            HouseHoldRemove_History.UseColumnTextForButtonValue = True
            HouseHoldRemove_History.Text = "Remove"
            HouseHoldRemove_History.Frozen = True
            DataGridView1.DataSource = DT

            DataGridView1.Columns("Remarks").Width = 500
            DataGridView1.Columns("Datefiled").Width = 150
            DataGridView1.Columns("HouseholdNumber").Width = 100
            DataGridView1.Columns("Entry").Visible = False


            dataCnn.Close()

        Catch exp As MySqlException
            loading.Kill()
            DR.Close()
            MessageBox.Show(exp.Message & vbNewLine & " Error household history Additonal Save!")
            dataCnn.Close()
            Exit Sub
        End Try
        loading.Kill()
    End Sub

    ''' <summary>
    ''' Runs the same query as HouseHoldAdditionalInfoList but for the household in
    ''' lblHouseHoldNumber, shows it in DataGridView3, and configures only the View button column.
    ''' LinkLabel3 calls it after closing the remarks panel, so this grid is reloaded each time that
    ''' panel is dismissed.
    ''' </summary>
    Sub HouseHoldAdditionalInfoList2()
        Dim loading As Process
        loading = Process.Start(Application.StartupPath & "\loading.exe")

        Try

            If dataCnn.State = ConnectionState.Open Then
            Else
                dataCnn.Open()
            End If
            QUERY = "SELECT HouseholdNumber, Datefiled, Remarks, Entry from `barangaydatabase`.`householdhistory` where  householdNumber = @lblAdditionalInfoHouseholdID and BarangayID = @BarangayID order by entry desc;"
            DA = New MySqlDataAdapter(QUERY, dataCnn)
            DA.SelectCommand.Parameters.Add(New MySqlParameter("@lblAdditionalInfoHouseholdID", lblHouseHoldNumber.Text))
            DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
            DT = New DataTable
            DA.Fill(DT)
            ViewhouseholdInfo.UseColumnTextForButtonValue = True
            ViewhouseholdInfo.Text = "View"
            ViewhouseholdInfo.Frozen = True
            DataGridView3.DataSource = DT

            DataGridView3.Columns("Remarks").Width = 500
            DataGridView3.Columns("Datefiled").Width = 150
            DataGridView3.Columns("HouseholdNumber").Width = 100
            DataGridView3.Columns("Entry").Visible = False



            dataCnn.Close()

        Catch exp As MySqlException
            loading.Kill()
            DR.Close()
            MessageBox.Show(exp.Message & vbNewLine & " Error household history Additonal Save!")
            dataCnn.Close()
            Exit Sub
        End Try
        loading.Kill()
    End Sub

    ''' <summary>
    ''' Column 0 loads the clicked row into TextBox2 for editing, and column 1 deletes the row after
    ''' confirmation. The tests use column positions, not names, so reordering the grid's columns
    ''' changes which action a click runs.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex >= 0 Then DataGridView1.CurrentCell = DataGridView1(e.ColumnIndex, e.RowIndex) Else Exit Sub ' Mono raises CellClick before it selects the clicked row.

        ' This runs on any row's cell click, before the column test.
        lblAdditonalInfoEntry.Text = DataGridView1.SelectedRows(0).Cells("Entry").Value
        If e.ColumnIndex = 0 Then
            ' The remarks are copied only when TextBox2 is empty, so text already there is not
            ' overwritten. With text present, the click changes nothing but the entry label set
            ' above.
            If TextBox2.Text = "" Then
                Button6.Text = "UPDATE HOUSEHOLD ADDITONAL INFO"
                TextBox2.Text = DataGridView1.SelectedRows(0).Cells("Remarks").Value
                ' Button6's update filters on lblHouseholdEntry, which pins the update to the
                ' clicked row even if the grid selection moves before saving.
                lblHouseholdEntry.Text = DataGridView1.SelectedRows(0).Cells("Entry").Value

            End If
        ElseIf e.ColumnIndex = 1 Then
            ANS = MessageBox.Show("Remove this Household Information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then

                Dim loading As Process
                loading = Process.Start(Application.StartupPath & "\loading.exe")
                Try

                    If dataCnn.State = ConnectionState.Open Then
                    Else
                        dataCnn.Open()
                    End If

                    ' The row to delete is found by entry and barangay only, without the household
                    ' number.
                    QUERY = "Delete from barangaydatabase.householdhistory where entry  = @Entry and BarangayID= @BarangayID;"

                    dataCMD = New MySqlCommand(QUERY, dataCnn)
                    dataCMD.Parameters.Add(New MySqlParameter("@Entry", DataGridView1.SelectedRows(0).Cells("Entry").Value))
                    dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                    DR = dataCMD.ExecuteReader
                    DR.Close()
                    dataCnn.Close()
                    MessageBox.Show("Successfully Save / Updated!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' The list is reloaded so the removed row disappears; TextBox2 and Button6's
                    ' caption are left as they were.
                    HouseHoldAdditionalInfoList()

                Catch exp As MySqlException
                    loading.Kill()
                    MessageBox.Show(exp.Message & vbNewLine & " Error household Additonal Delete!")
                    DR.Close()
                    dataCnn.Close()
                    Exit Sub
                End Try
                loading.Kill()
            End If

        End If

    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Column 0 of DataGridView2 shows the clicked row's remarks in lblRemarks together with
    ''' Panel37; LinkLabel2 hides both again.
    ''' </summary>
    Private Sub DataGridView2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellClick
        If e.RowIndex >= 0 Then DataGridView2.CurrentCell = DataGridView2(e.ColumnIndex, e.RowIndex) Else Exit Sub ' Mono raises CellClick before it selects the clicked row.
        If e.ColumnIndex = 0 Then
            lblRemarks.Visible = True
            Panel37.Visible = True
            lblRemarks.Text = DataGridView2.SelectedRows(0).Cells("Remarks").Value

        End If

    End Sub

    Private Sub DataGridView2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        lblRemarks.Visible = False
        Panel37.Visible = False
    End Sub

    Private Sub GroupBox20_Enter(sender As Object, e As EventArgs) Handles GroupBox20.Enter

    End Sub


    ''' <summary>
    ''' DataGridView3 follows the same pattern: column 0 puts the remarks into lblHouseholdRemarks
    ''' and shows Panel39, which LinkLabel3 later hides.
    ''' </summary>
    Private Sub DataGridView3_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3.CellClick
        If e.RowIndex >= 0 Then DataGridView3.CurrentCell = DataGridView3(e.ColumnIndex, e.RowIndex) Else Exit Sub ' Mono raises CellClick before it selects the clicked row.
        If e.ColumnIndex = 0 Then
            lblHouseholdRemarks.Text = DataGridView3.SelectedRows(0).Cells("Remarks").Value
            lblHouseholdRemarks.Visible = True
            Panel39.Visible = True
        End If
    End Sub

    Private Sub DataGridView3_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick

    End Sub

    ''' <summary>
    ''' Closing the panel also shows GroupBox21 and reloads DataGridView3, so the grid reflects any
    ''' history saved in the meantime.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Panel39.Visible = False
        GroupBox21.Visible = True
        HouseHoldAdditionalInfoList2()
    End Sub

    Private Sub txtLName_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' These handlers switch their box to uppercase casing on the first edit or key press; from
    ''' then on the box converts typed letters itself, and setting the property again changes
    ''' nothing.
    ''' </summary>
    Private Sub txtLName_TextChanged(sender As Object, e As EventArgs)
        txtLName.CharacterCasing = CharacterCasing.Upper
    End Sub

    Private Sub txtGivenName_Click(sender As Object, e As EventArgs)
    End Sub


    Private Sub txtGivenName_KeyPress(sender As Object, e As KeyPressEventArgs)
        txtGivenName.CharacterCasing = CharacterCasing.Upper
    End Sub

    Private Sub txtMName_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub txtMName_KeyPress(sender As Object, e As KeyPressEventArgs)
        txtMName.CharacterCasing = CharacterCasing.Upper
    End Sub

    Private Sub txtContactpersonName_Click(sender As Object, e As EventArgs) Handles txtContactpersonName.Click
    End Sub

    Private Sub txtContactpersonName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtContactpersonName.KeyPress
        txtContactpersonName.CharacterCasing = CharacterCasing.Upper
    End Sub

    Private Sub txtFamilyName_Click(sender As Object, e As EventArgs) Handles txtFamilyName.Click
    End Sub

    Private Sub txtFamilyName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFamilyName.KeyPress
        txtFamilyName.CharacterCasing = CharacterCasing.Upper

    End Sub

    ''' <summary>
    ''' TextBox2 holds the household note, so notes typed after the first change go in as uppercase.
    ''' </summary>
    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        TextBox2.CharacterCasing = CharacterCasing.Upper

    End Sub

    Private Sub txtSuffix_Click(sender As Object, e As EventArgs) Handles txtSuffix.Click
    End Sub


    ''' <summary>
    ''' Choosing MALE forces the pregnancy field to NO; any other choice leaves that field as it is.
    ''' </summary>
    Private Sub txtGender_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtGender.SelectedIndexChanged
        If txtGender.Text = "MALE" Then
            txtPregnant.Text = "NO"
        End If
    End Sub

    Private Sub txtGender_TextChanged(sender As Object, e As EventArgs) Handles txtGender.TextChanged

    End Sub

    ''' <summary>
    ''' The pregnancy field follows the family planning method: YES only for the item "Pregnant",
    ''' and NO for anything else, a blank included.
    ''' </summary>
    Private Sub txtFamilyPlanning_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtFamilyPlanningMethod.SelectedIndexChanged

        If txtFamilyPlanningMethod.Text = "Pregnant" Then

            txtPregnant.Text = "YES"
        Else
            txtPregnant.Text = "NO"
        End If

    End Sub


    ''' <summary>
    ''' DateDiff by year counts calendar year boundaries crossed, so one year is taken off while this
    ''' year's birthday is still to come: the age is in completed years.
    ''' </summary>
    Private Sub txtBdate_ValueChanged(sender As Object, e As EventArgs) Handles txtBdate.ValueChanged
        Dim bday As Date = txtBdate.Value
        ' Worked example: for a person born in September and checked in June 24 calendar years
        ' later, DateDiff gives 24. The 24th birthday still lies ahead, so years becomes 23.
        Dim years As Integer = DateDiff(DateInterval.Year, bday, Now)
        If bday.AddYears(years) > Now Then years -= 1
        bday = bday.AddYears(years)
        Dim months As Integer = DateDiff(DateInterval.Month, bday, Now)
        bday = bday.AddMonths(months)
        Dim days As Integer = DateDiff(DateInterval.Day, bday, Now)
        ' The slash operator gives a Double, so for 23 years this is 8395 / 30, written as text of
        ' about 279.83.
        MetroTextBox1.Text = (years * 365) / 30
        ' Format item {1} picks the second argument, years, so txtAge receives only the completed
        ' years, such as "23". Assigning the text raises txtAge_TextChanged, which applies the
        ' under-8 and 60-plus defaults.
        txtAge.Text = String.Format("{1}", Environment.NewLine, years, months, days)


        ' CDbl parses the text just written from an Integer, so it is always a whole number and
        ' the conversion does not fail on format.
        If CDbl(txtAge.Text) >= 60 Then
            txtSector.Text = "Senior Citizen"
        End If

    End Sub

    Private Sub txtCivilStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtCivilStatus.SelectedIndexChanged

        ' The comparison is exact and case-sensitive against the item text "SINGLE".
        If txtCivilStatus.Text = "SINGLE" Then
            txtTypeofmarriage.Text = "None"
            txtTypeofmarriage.Text = "None"

        End If

    End Sub

    Private Sub txtAge_Click(sender As Object, e As EventArgs) Handles txtAge.Click
    End Sub

    Private Sub txtAge_TabIndexChanged(sender As Object, e As EventArgs) Handles txtAge.TabIndexChanged


    End Sub

    ''' <summary>
    ''' Val reads leading digits and gives 0 for empty or non-numeric text, so an age of "7" or ""
    ''' sets newborn YES, pregnancy NO, method None and planning status NO. An age of 60 or more
    ''' sets the senior sector, and ages 8 to 59 reset nothing.
    ''' </summary>
    Private Sub txtAge_TextChanged(sender As Object, e As EventArgs) Handles txtAge.TextChanged
        If Val(txtAge.Text) < 8 Then
            txtNewBorn.Text = "YES"
            txtPregnant.Text = "NO"
            txtFamilyPlanningMethod.Text = "None"
            txtFamilyPlanningStatus.Text = "NO"


        ElseIf Val(txtAge.Text) >= 60 Then
            txtSector.Text = "Senior Citizen"
        End If
    End Sub

    ''' <summary>
    ''' Only the two youth sectors set the educational status; choosing any other sector leaves it
    ''' unchanged.
    ''' </summary>
    Private Sub txtSector_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtSector.SelectedIndexChanged

        If txtSector.Text = "In-School Youth" Then
            txtEducationalStatus.Text = "STUDENT"

        ElseIf txtSector.Text = "Out of School Youth" Then
            txtEducationalStatus.Text = "NOT ATTENDING"
        End If


    End Sub

    ''' <summary>
    ''' Both branches clear the three migrant fields, so switching the answer either way discards
    ''' what was typed; only YES enables them for input.
    ''' </summary>
    Private Sub txtMIgrant_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtMIgrant.SelectedIndexChanged
        If txtMIgrant.Text = "YES" Then
            txtMigrantMunicipality.Focus()
            txtMigrantCountry.Text = ""
            txtMigrantCountry.Enabled = True
            txtMigrantMunicipality.Text = ""
            txtMigrantMunicipality.Enabled = True
            txtMigrantProvince.Text = ""
            txtMigrantProvince.Enabled = True
        Else
            txtMigrantCountry.Text = ""
            txtMigrantCountry.Enabled = False
            txtMigrantMunicipality.Text = ""
            txtMigrantMunicipality.Enabled = False
            txtMigrantProvince.Text = ""
            txtMigrantProvince.Enabled = False
        End If


    End Sub

    Private Sub txtEducationalStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtEducationalStatus.SelectedIndexChanged

    End Sub

    Private Sub txt4ps_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txt4ps.SelectedIndexChanged
        ' A member's 4P's number is asked for next.
        If txt4ps.Text = "YES" Then
            ' The number box is emptied and focused so a new number gets typed; any answer other
            ' than YES leaves an earlier number in place.
            txt4PNumber.Text = ""
            txt4PNumber.Focus()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Opens TabPage5 for a medical-condition note about the resident shown on TabPage1. It reads
    ''' that resident's names from the database by resident number and barangay, fills
    ''' txtMedicalCondition with its fixed list, empties the note box and reloads the resident's
    ''' note list. If no resident row matches, the name boxes, category and label keep whatever they
    ''' held before.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        Else
            ANS = MessageBox.Show("Add Additional Health Information about this Resident?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then
                Dim loading As Process
                loading = Process.Start(Application.StartupPath & "\loading.exe")
                Try

                    ' The resident is the one shown on TabPage1.
                    lblAdditionalInforesidentID.Text = lblResidentNumber.Text

                    txtMedicalCondition.Visible = True

                    ' A removed TabPage5 is added back at the end of the tab control. Assigning
                    ' SelectedTab is what finally brings it to the front, wherever it sits.
                    If TabControl1.TabPages.Contains(TabPage5) Then
                        TabControl1.TabIndex = 5
                        TabControl1.SelectedIndex = 5
                        TabControl1.SelectedTab = TabPage5

                    Else
                        TabControl1.TabPages.Add(TabPage5)
                        TabControl1.TabIndex = 5
                        TabControl1.SelectedIndex = 5
                        TabControl1.SelectedTab = TabPage5
                    End If
                    txtAdditioanInfo.SelectAll()

                    If dataCnn.State = ConnectionState.Open Then
                    Else
                        dataCnn.Open()
                    End If

                    QUERY = "SELECT Entry, RESIDENTNUMBER, LASTNAME, GIVENNAME, MIDDLENAME FROM barangaydatabase.resident where  RESIDENTNUMBER = @lblResidentNumber and BarangayID = @BarangayID;"
                    dataCMD = New MySqlCommand(QUERY, dataCnn)
                    dataCMD.Parameters.Add(New MySqlParameter("@lblResidentNumber", lblAdditionalInforesidentID.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                    DR = dataCMD.ExecuteReader
                    If DR.Read Then
                        txtAdditonalInfo_LName.Text = DR.GetString("LASTNAME")
                        txtAdditonalInfo_GName.Text = DR.GetString("GIVENNAME")
                        txtAdditonalInfo_MName.Text = DR.GetString("MIDDLENAME")
                        txtCategory.Text = "MEDICAL CONDITION"
                        Label114.Text = "Medical Condition : "


                        ' The list is cleared before it is refilled, so repeated clicks do not
                        ' duplicate its items. Choosing the blank first item empties the note
                        ' through txtMedicalCondition's selection handler.
                        txtMedicalCondition.Items.Clear()
                        txtMedicalCondition.Items.Add("")
                        txtMedicalCondition.Items.Add("HPN")
                        txtMedicalCondition.Items.Add("CANCER")
                        txtMedicalCondition.Items.Add("DM")
                        txtMedicalCondition.Items.Add("HIGH CHOLESTEROL")
                        txtMedicalCondition.Items.Add("ASTHMA")
                        txtMedicalCondition.Items.Add("KIDNEY DIESEASE")
                        txtMedicalCondition.Items.Add("TUBERCULOSIS")
                        txtMedicalCondition.Items.Add("  FATTY LIVER")


                    End If

                    DR.Close()
                    dataCnn.Close()

                    txtAdditioanInfo.Text = ""
                    ResidentAdditionalInfoList()


                Catch exp As MySqlException
                    loading.Kill()
                    MessageBox.Show(exp.Message & vbNewLine & " Error Additional Resident!")
                    DR.Close()
                    dataCnn.Close()

                    Exit Sub
                End Try
                loading.Kill()
            End If

        End If

    End Sub

    Private Sub txtCategory_Click(sender As Object, e As EventArgs) Handles txtCategory.Click
    End Sub



    ''' <summary>
    ''' Marking every key press handled blocks typing into txtCategory; code can still set its text,
    ''' as LinkLabel4 and ResidentDetails do.
    ''' </summary>
    Private Sub txtCategory_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtCategory.KeyPress
        e.Handled = True
    End Sub


    ''' <summary>
    ''' Picking a condition replaces the whole note with the condition's name, discarding anything
    ''' typed before.
    ''' </summary>
    Private Sub txtMedicalCondition_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtMedicalCondition.SelectedIndexChanged
        txtAdditioanInfo.Text = txtMedicalCondition.Text
    End Sub

    ''' <summary>
    ''' Lets the user pick an image file and passes its path to ShowImageFile for PictureBox3. Any
    ''' exception from loading, including the one the inner handler rethrows, reaches the outer
    ''' handler and is shown as an exclamation box titled with the form's caption. A cancelled
    ''' dialog does nothing.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        Else


            Try
                With OpenFileDialog1
                    ' CheckFileExists and CheckPathExists make the dialog itself refuse names of
                    ' missing files before it returns OK.
                    .CheckFileExists = True
                    .CheckPathExists = True
                    .DefaultExt = "jpg"
                    .DereferenceLinks = True
                    .FileName = ""
                    .Filter = "(*.jpg)|*.jpg|(*.png)|*.png|(*.jpg)|*.jpg|All files|*.*"
                    .Multiselect = False
                    .RestoreDirectory = True
                    .Title = "Select a file to open"
                    .ValidateNames = True
                    If (.ShowDialog() = DialogResult.OK) Then
                        Try
                            ShowImageFile(PictureBox3, OpenFileDialog1.FileName)
                        Catch ex As Exception
                            Throw ex
                        End Try

                    End If
                End With
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Answering NO sets the method to None; other answers leave the method untouched.
    ''' </summary>
    Private Sub txtFamilyPlanningStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtFamilyPlanningStatus.SelectedIndexChanged

        If txtFamilyPlanningStatus.Text = "NO" Then
            txtFamilyPlanningMethod.Text = "None"

        End If

    End Sub

    Private Sub txtOccupationType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtOccupationType.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Enter (character code 13) in TextBox1 runs ResidentListSearch, and other keys reach the box
    ''' unchanged. The guest check runs on every key press, so a guest sees the advisory for each
    ''' character typed.
    ''' </summary>
    Private Sub TextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox1.KeyPress

        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        Else

            Dim ASCIICode As Integer

            ASCIICode = Asc(e.KeyChar)

            If (ASCIICode = 13) Then

                ResidentListSearch()

                Exit Sub
            Else

            End If
        End If
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        pnlSearchResident.Visible = False
    End Sub
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            ' houseHoldList reads txtHouseholdSearch itself.
            houseHoldList()
        End If
    End Sub

    ''' <summary>
    ''' Close followed by Show on the default form instance: a closed modeless form is disposed, and
    ''' the next reference to frmCustomSearch creates a new instance, so each click opens the search
    ''' form anew and maximized.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            frmCustomSearch.Close()
            frmCustomSearch.WindowState = FormWindowState.Maximized
            frmCustomSearch.Show()
            frmCustomSearch.BringToFront()
        End If
    End Sub

    ''' <summary>
    ''' Searches the current barangay's residents whose last, given or middle name, or resident
    ''' number, contains the text in txtSearchName, and binds the result to dgvInfo2. An empty box
    ''' shows the full list through ResidentList instead. The left join keeps residents with no
    ''' additionalinfo_resident rows, and counting the joined ResidentID gives them a FEEDBACK_COUNT
    ''' of 0. The connection is closed and the loading process killed after the Try, on both paths.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ElseIf txtSearchName.Text = "" Then
            ResidentList()
        Else
            Dim PF As Process = Process.Start(Application.StartupPath & "\loading.exe")
            Try
                If dataCnn.State <> ConnectionState.Open Then dataCnn.Open()
                ' The columns the list's buttons read (ResidentNumber, HouseholdNumber, Entry) are kept.
                QUERY = "SELECT R.RESIDENTNUMBER, count(I.RESIDENTID) as FEEDBACK_COUNT, R.LASTNAME, R.GIVENNAME, R.MIDDLENAME, R.SUFFIX, R.GENDER, R.BIRTHDATE, R.AGE, R.CONTACTNUMBER, R.HOUSEHOLDNUMBER, R.Entry, R.ResidentStatus, R.Status " &
                        " from `barangaydatabase`.`resident` R left join `barangaydatabase`.`additionalinfo_resident` I ON (R.Residentnumber = I.ResidentID) " &
                        " where R.BarangayID = @BarangayID and (R.LASTNAME like @Search or R.GIVENNAME like @Search or R.MIDDLENAME like @Search or R.RESIDENTNUMBER like @Search) group by R.residentnumber order by Entry Desc;"
                DA = New MySqlDataAdapter(QUERY, dataCnn)
                DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                ' The text is wrapped in % on both sides, so "CRUZ" matches "DELA CRUZ"; a % or _
                ' typed by the user also acts as a LIKE wildcard.
                DA.SelectCommand.Parameters.Add(New MySqlParameter("@Search", "%" & txtSearchName.Text & "%"))
                DT = New DataTable
                DA.Fill(DT)
                dgvInfo2.DataSource = DT
            Catch ex As MySqlException
                MessageBox.Show(ex.Message & vbNewLine & " Error Resident search!")
            End Try
            dataCnn.Close()
            PF.Kill()
        End If
    End Sub

    Private Sub txtSearchName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSearchName.KeyPress
        ' Enter runs the same search as Button9.
        If Asc(e.KeyChar) = 13 Then Button9_Click(sender, e)
    End Sub

    Private Sub txtSearchName_TextChanged(sender As Object, e As EventArgs) Handles txtSearchName.TextChanged

    End Sub

    Private Sub GroupBox26_Enter(sender As Object, e As EventArgs) Handles GroupBox26.Enter

    End Sub

    ''' <summary>
    ''' Both links open the notes page through ResidentDetails and differ only in the category they
    ''' pass.
    ''' </summary>
    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        ResidentDetails("NEW BORN")
    End Sub

    Private Sub LinkLabel6_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        ResidentDetails("PREGNANT")
    End Sub

    ''' <summary>
    ''' Opens the notes page for the resident shown on TabPage1 with the given category; Button4
    ''' saves the note.
    ''' </summary>
    Private Sub ResidentDetails(category As String)
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        lblAdditionalInforesidentID.Text = lblResidentNumber.Text
        If Not TabControl1.TabPages.Contains(TabPage5) Then TabControl1.TabPages.Add(TabPage5)
        TabControl1.SelectedTab = TabPage5
        ' The names come from the resident form's own text boxes, not from the database as in
        ' LinkLabel4, so edits not yet saved there appear on the notes page.
        txtAdditonalInfo_LName.Text = txtLName.Text
        txtAdditonalInfo_GName.Text = txtGivenName.Text
        txtAdditonalInfo_MName.Text = txtMName.Text
        txtCategory.Text = category
        ' The condition list that LinkLabel4 shows is hidden for these categories.
        txtMedicalCondition.Visible = False
        txtAdditioanInfo.Text = ""
        Button4.Text = "SAVE RESIDENT ADDITIONAL INFO"
        ResidentAdditionalInfoList()
    End Sub

    ''' <summary>
    ''' A click in column 0 of a data row removes that resident from the household after
    ''' confirmation, by blanking householdnumber, FamilyRole, HouseholdHead and householdrole; the
    ''' resident row itself stays. The row is read by e.RowIndex rather than through the selection.
    ''' The guest test comes first, so a guest clicking any cell, headers included, gets the
    ''' warning. Afterwards the member grid and the household list are both reloaded.
    ''' </summary>
    Private Sub dgvFamilyMember_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvFamilyMember.CellClick
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            ANS = MessageBox.Show("Remove this Resident from the household?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then
                Try
                    If dataCnn.State <> ConnectionState.Open Then dataCnn.Open()
                    ' The inverse of frmFamilyMember's save: the resident keeps no household.
                    QUERY = "UPDATE barangaydatabase.resident set householdnumber = '', FamilyRole = '', HouseholdHead = '', householdrole = '' where Residentnumber = @ResidentNumber and BarangayID = @BarangayID"
                    dataCMD = New MySqlCommand(QUERY, dataCnn)
                    dataCMD.Parameters.Add(New MySqlParameter("@ResidentNumber", dgvFamilyMember.Rows(e.RowIndex).Cells("RESIDENTNUMBER").Value))
                    dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                    dataCMD.ExecuteNonQuery()
                    dataCnn.Close()
                    FamilyMemberList()
                    houseHoldList()
                    MessageBox.Show("Successfully Removed / Updated!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Catch ex As MySqlException
                    MessageBox.Show(ex.Message & vbNewLine & " Error Remove household member!")
                    dataCnn.Close()
                End Try
            End If
        End If
    End Sub

    ' Mono's panel can keep its old scroll while hidden, with its bar reset to the top; each showing starts at the top.
    Private Sub pnlAddResisdent_VisibleChanged(sender As Object, e As EventArgs) Handles pnlAddResisdent.VisibleChanged
        If pnlAddResisdent.Visible Then pnlAddResisdent.AutoScrollPosition = New Point(0, 0)
    End Sub

    Private Sub dgvFamilyMember_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvFamilyMember.CellContentClick

    End Sub
End Class
