' Handles the household button on the resident form, whose own caption acts as a three-step state:
' "ADD HOUSEHOLD" prepares the form, "SAVE HOUSEHOLD" builds a household number and inserts a row,
' and "UPDATE HOUSEHOLD" rewrites an existing row. The save path runs three steps in a fixed order
' on the shared connection dataCnn, command dataCMD and reader DR: compute the next number, check
' it against the table, then insert. Each step opens the connection if needed and closes it at the
' end. A separate loading.exe process runs during the database work and is killed on success or in
' each catch block. After a successful save or update, the text boxes are cleared, the household
' list is reloaded and TabPage3 is removed.
Imports MySql.Data.MySqlClient
Imports MetroFramework

Partial Public Class frmResident
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Guests get a warning and nothing else. For any other role, the current button caption picks
    ''' the branch, and each branch sets the caption that the next click will see.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles btnHouseHold.Click
        ' The role comes from the label text on frmBody, so the check depends on that label being
        ' set at log-in.
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            ' The first click only switches the caption to the save state, clears the inputs and
            ' calls Purok, so the following click performs the save.
            If btnHouseHold.Text = "ADD HOUSEHOLD" Then
                btnHouseHold.Text = "SAVE HOUSEHOLD"
                cleartextBoxes()
                Purok()

            ElseIf btnHouseHold.Text = "SAVE HOUSEHOLD" Then
                ' Family name is the only required field; every other text box is sent to the
                ' database as typed, including empty text.
                If txtFamilyName.Text = "" Then
                    MetroMessageBox.Show(Me, "Family name is required!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    txtFamilyName.Focus()
                Else
                    ' The answer is kept in the shared ANS variable and compared with vbYes;
                    ' choosing No leaves the form and caption unchanged.
                    ANS = MessageBox.Show("Save this Household Information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If ANS = vbYes Then
                        Dim LoadProcess3 As System.Diagnostics.Process
                        ' The process is started before any database work so it can be killed from
                        ' each of the blocks below.
                        LoadProcess3 = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")
                        Try
                            ' The connection is opened only when it is not already open, because
                            ' opening an open connection raises an error.
                            If dataCnn.State = ConnectionState.Open Then
                                'Nothing
                            Else
                                dataCnn.Open()
                            End If
                            ' Ordering by entry descending makes the first row hold the largest
                            ' entry, and only that row is read.
                            QUERY = "SELECT entry as DDD FROM barangaydatabase.household order by entry desc"
                            dataCMD = New MySqlCommand(QUERY, dataCnn)
                            DR = dataCMD.ExecuteReader
                            If DR.Read Then
                                ' With Option Strict off, the string from GetString is compared
                                ' and added numerically. Because + binds tighter than &, each
                                ' branch appends entry+1 to a prefix.
                                If DR.GetString("DDD") = 0 Then
                                    lblHouseHoldNumber.Text = "200000000000"
                                ElseIf (DR.GetString("DDD") + 1).ToString.Count = 1 Then
                                    lblHouseHoldNumber.Text = "20000000000" & DR.GetString("DDD") + 1

                                ElseIf (DR.GetString("DDD") + 1).ToString.Count = 2 Then
                                    lblHouseHoldNumber.Text = "2000000000" & DR.GetString("DDD") + 1

                                ElseIf (DR.GetString("DDD") + 1).ToString.Count = 3 Then
                                    lblHouseHoldNumber.Text = "200000000" & DR.GetString("DDD") + 1
                                ElseIf (DR.GetString("DDD") + 1).ToString.Count = 4 Then
                                    lblHouseHoldNumber.Text = "20000000" & DR.GetString("DDD") + 1
                                ElseIf (DR.GetString("DDD") + 1).ToString.Count = 5 Then
                                    lblHouseHoldNumber.Text = "2000000" & DR.GetString("DDD") + 1
                                ElseIf (DR.GetString("DDD") + 1).ToString.Count = 6 Then
                                    lblHouseHoldNumber.Text = "200000" & DR.GetString("DDD") + 1
                                ElseIf (DR.GetString("DDD") + 1).ToString.Count = 7 Then
                                    lblHouseHoldNumber.Text = "20000" & DR.GetString("DDD") + 1
                                ElseIf (DR.GetString("DDD") + 1).ToString.Count = 8 Then
                                    lblHouseHoldNumber.Text = "2000" & DR.GetString("DDD") + 1
                                ElseIf (DR.GetString("DDD") + 1).ToString.Count = 9 Then
                                    lblHouseHoldNumber.Text = "200" & DR.GetString("DDD") + 1
                                ElseIf (DR.GetString("DDD") + 1).ToString.Count = 9 Then
                                    lblHouseHoldNumber.Text = "200" & DR.GetString("DDD") + 1
                                ElseIf (DR.GetString("DDD") + 1).ToString.Count = 10 Then
                                    ' A 10-digit value gets the prefix "20" and an 11-digit value
                                    ' gets "2", still giving 12 characters in total.
                                    lblHouseHoldNumber.Text = "20" & DR.GetString("DDD") + 1
                                ElseIf (DR.GetString("DDD") + 1).ToString.Count = 11 Then
                                    lblHouseHoldNumber.Text = "2" & DR.GetString("DDD") + 1
                                Else
                                    ' With more than 11 digits in the entry plus one no number is assigned. The label
                                    ' keeps its previous text, and the checker and insert below
                                    ' still run with it.
                                    MessageBox.Show("Maximum Number of Household Number have reach!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                End If
                            Else
                                ' An empty table gets the same starting number as an entry of 0.
                                lblHouseHoldNumber.Text = "200000000000"
                            End If
                            ' The reader is closed before the connection so the next command can
                            ' run on dataCnn.
                            DR.Close()
                            dataCnn.Close()
                        Catch ex As MySqlException
                            ' A failure here is reported, and nothing is saved without a number.
                            LoadProcess3.Kill()
                            ' The error text is shown, and Exit Sub stops the save so the checker
                            ' and insert never run.
                            MessageBox.Show(ex.Message & vbNewLine & " Error HouseHold Number!")
                            DR.Close()
                            dataCnn.Close()
                            Exit Sub
                        End Try
                        Try
                            If dataCnn.State = ConnectionState.Open Then
                                'Nothing
                            Else
                                dataCnn.Open()
                            End If
                            ' This checks whether the generated number already exists for the
                            ' current BarangayID, so a match in another barangay does not count.
                            QUERY = "SELECT householdnumber FROM barangaydatabase.household where householdnumber = @lblHouseHoldNumberCheck and BarangayID =@BarangayID;"
                            dataCMD = New MySqlCommand(QUERY, dataCnn)

                            dataCMD.Parameters.Add(New MySqlParameter("@lblHouseHoldNumberCheck", lblHouseHoldNumber.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                            DR = dataCMD.ExecuteReader
                            If DR.Read Then
                                ' On a match, the number is bumped by one with Val. For example,
                                ' "200000000042" becomes 200000000043. That value goes straight to
                                ' the insert without a second check.
                                lblHouseHoldNumber.Text = Val(DR.GetString("householdnumber")) + 1
                            Else
                                'Nothing
                            End If
                            DR.Close()
                            dataCnn.Close()
                        Catch ex As MySqlException
                            LoadProcess3.Kill()
                            ' A checker failure is reported and the handler exits, so no insert is
                            ' attempted.
                            MessageBox.Show(ex.Message & vbNewLine & " Error HouseHold Checker!")
                            DR.Close()
                            dataCnn.Close()
                            Exit Sub
                        End Try
                        Try
                            If dataCnn.State = ConnectionState.Open Then
                                'Nothing
                            Else
                                dataCnn.Open()
                            End If
                            ' Parameters are matched by name, so the order of the Add calls does
                            ' not have to follow the column list; BarangayID is added last even
                            ' though it is the eighth column. The entry column is not written
                            ' here.
                            QUERY = "INSERT INTO `barangaydatabase`.`household` (HOUSEHOLDNUMBER, FAMILYNAME, HOUSENUMBER, PUROK, BARANGAY, MUNICIPALITY, PROVINCE,BarangayID,  SUBDIVISIONNAME, PHASE, BLOCK, LOT, WATERSOURCE, WATERSOURCE_TYPE,  TOILETFACILITY, DWELLING, SEPTICTANK, TENUREHOUSING, ACCESSTOCOMMUNITY, LIGHTSOURCE, FUELSOURCE) Values  (@HOUSEHOLDNUMBER, @FAMILYNAME, @HOUSENUMBER, @PUROK, @BARANGAY, @MUNICIPALITY, @PROVINCE, @BarangayID,  @SUBDIVISIONNAME, @PHASE, @BLOCK, @LOT, @WATERSOURCE, @WATERSOURCE_TYPE,  @TOILETFACILITY, @DWELLING, @SEPTICTANK, @TENUREHOUSING, @ACCESSTOCOMMUNITY, @LIGHTSOURCE, @FUELSOURCE)"
                            dataCMD = New MySqlCommand(QUERY, dataCnn)
                            ' The household number comes from the label filled in by the two
                            ' blocks above.
                            dataCMD.Parameters.Add(New MySqlParameter("@HOUSEHOLDNUMBER", lblHouseHoldNumber.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@FAMILYNAME", txtFamilyName.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@HOUSENUMBER", txtHouseNumber_Household.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@PUROK", txtPurok_Household.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@BARANGAY", txtBarangay_Household.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@MUNICIPALITY", txtMunicipality_Household.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@PROVINCE", txtProvince_Household.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@SUBDIVISIONNAME", txtSubdivisionname.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@PHASE", txtPhase.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@BLOCK", txtBlock.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@LOT", txtLot.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@WATERSOURCE", txtWaterSource.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@WATERSOURCE_TYPE", txtWatersourceType.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@TOILETFACILITY", txttoiletFacility.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@DWELLING", txtDweling.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@SEPTICTANK", txtSepticTank.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@TENUREHOUSING", txtTenuerHouse.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@ACCESSTOCOMMUNITY", txtAccessCommunity.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@LIGHTSOURCE", txtLightSource.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@FUELSOURCE", txtFuelSource.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                            ' The INSERT runs through ExecuteReader. The reader returns no rows
                            ' and is closed at once to release the connection.
                            DR = dataCMD.ExecuteReader
                            DR.Close()
                            dataCnn.Close()

                            ' On success the loading process is killed only after the insert; the
                            ' two earlier blocks leave it running unless they fail.
                            LoadProcess3.Kill()
                            ' After the insert, the inputs are cleared, the household list is
                            ' reloaded and frmBody's dashboard is refreshed, so the new row
                            ' appears in both places.
                            cleartextBoxes()
                            houseHoldList()
                            frmBody.dashboard()
                            ' Removing TabPage3 takes the household entry tab away once the save
                            ' has finished.
                            TabControl1.TabPages.Remove(TabPage3)
                            ' The caption stays in the save state, so the next click saves another
                            ' household without passing through the add step.
                            btnHouseHold.Text = "SAVE HOUSEHOLD"


                            MessageBox.Show("Successfully Save / Update!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)

                            ' Once the success message is closed, the form is maximized and
                            ' brought to the front again.
                            Me.WindowState = FormWindowState.Maximized
                            Me.BringToFront()
                        Catch ex As Exception
                            LoadProcess3.Kill()
                            MsgBox(ex.Message & vbNewLine & " Error Save HouseHold Number!")
                            DR.Close()
                            dataCnn.Close()
                        End Try

                    End If
                End If

            ElseIf btnHouseHold.Text = "UPDATE HOUSEHOLD" Then
                ' The update branch does not check the family name; it only asks for confirmation
                ' before writing.
                ANS = MessageBox.Show("Update This house Hold?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If ANS = vbYes Then
                    Dim LoadProcess3 As System.Diagnostics.Process
                    ' A fresh loading process is started for the update, the same way as in the
                    ' save path.
                    LoadProcess3 = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")
                    Try
                        If dataCnn.State = ConnectionState.Open Then
                            'Nothing
                        Else
                            dataCnn.Open()
                        End If
                        ' The row is found by the household number shown in the label together
                        ' with BarangayID. The household number itself is not changed. If no row
                        ' matches, nothing is written and the success message is still shown.
                        QUERY = "UPDATE barangaydatabase.household set FAMILYNAME = @FAMILYNAME, HOUSENUMBER =@HOUSENUMBER,  PUROK = @PUROK, BARANGAY = @BARANGAY, MUNICIPALITY = @MUNICIPALITY, PROVINCE = @PROVINCE,  SUBDIVISIONNAME = @SUBDIVISIONNAME, PHASE = @PHASE, BLOCK = @BLOCK, LOT = @LOT,  WATERSOURCE = @WATERSOURCE, WATERSOURCE_TYPE = @WATERSOURCE_TYPE, TOILETFACILITY = @TOILETFACILITY,  DWELLING = @DWELLING, SEPTICTANK = @SEPTICTANK, TENUREHOUSING = @TENUREHOUSING,  ACCESSTOCOMMUNITY = @ACCESSTOCOMMUNITY, LIGHTSOURCE = @LIGHTSOURCE, FUELSOURCE = @FUELSOURCE where householdnumber = @lblHouseHoldNumber and BarangayID = @BarangayID;"
                        dataCMD = New MySqlCommand(QUERY, dataCnn)
                        dataCMD.Parameters.Add(New MySqlParameter("@FAMILYNAME", txtFamilyName.Text))
                        dataCMD.Parameters.Add(New MySqlParameter("@HOUSENUMBER", txtHouseNumber_Household.Text))
                        dataCMD.Parameters.Add(New MySqlParameter("@PUROK", txtPurok_Household.Text))
                        dataCMD.Parameters.Add(New MySqlParameter("@BARANGAY", txtBarangay_Household.Text))
                        dataCMD.Parameters.Add(New MySqlParameter("@MUNICIPALITY", txtMunicipality_Household.Text))
                        dataCMD.Parameters.Add(New MySqlParameter("@PROVINCE", txtProvince_Household.Text))
                        dataCMD.Parameters.Add(New MySqlParameter("@SUBDIVISIONNAME", txtSubdivisionname.Text))
                        dataCMD.Parameters.Add(New MySqlParameter("@PHASE", txtPhase.Text))
                        dataCMD.Parameters.Add(New MySqlParameter("@BLOCK", txtBlock.Text))
                        dataCMD.Parameters.Add(New MySqlParameter("@LOT", txtLot.Text))
                        dataCMD.Parameters.Add(New MySqlParameter("@WATERSOURCE", txtWaterSource.Text))
                        dataCMD.Parameters.Add(New MySqlParameter("@WATERSOURCE_TYPE", txtWatersourceType.Text))
                        dataCMD.Parameters.Add(New MySqlParameter("@TOILETFACILITY", txttoiletFacility.Text))
                        dataCMD.Parameters.Add(New MySqlParameter("@DWELLING", txtDweling.Text))
                        dataCMD.Parameters.Add(New MySqlParameter("@SEPTICTANK", txtSepticTank.Text))
                        dataCMD.Parameters.Add(New MySqlParameter("@TENUREHOUSING", txtTenuerHouse.Text))
                        dataCMD.Parameters.Add(New MySqlParameter("@ACCESSTOCOMMUNITY", txtAccessCommunity.Text))
                        dataCMD.Parameters.Add(New MySqlParameter("@LIGHTSOURCE", txtLightSource.Text))
                        dataCMD.Parameters.Add(New MySqlParameter("@FUELSOURCE", txtFuelSource.Text))
                        ' The label's text is the key for the update, so it must still hold the
                        ' number of the household being edited when this runs.
                        dataCMD.Parameters.Add(New MySqlParameter("@lblHouseHoldNumber", lblHouseHoldNumber.Text))
                        dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                        ' As with the insert, the statement runs through ExecuteReader and the
                        ' reader is closed right away.
                        DR = dataCMD.ExecuteReader
                        DR.Close()
                        dataCnn.Close()
                        ' On success, the loading process is killed before the inputs are cleared
                        ' and the list is reloaded.
                        LoadProcess3.Kill()
                        cleartextBoxes()
                        houseHoldList()
                        ' The MetroFramework box is shown with this form as its owner; the extra
                        ' 250 argument is passed to that library's Show overload.
                        MetroMessageBox.Show(Me, "Sucessfully Save / Updated!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information, 250)
                        Me.WindowState = FormWindowState.Maximized
                        Me.BringToFront()
                        ' Unlike the save branch, a finished update resets the caption to "ADD
                        ' HOUSEHOLD", so the next click starts a new entry.
                        btnHouseHold.Text = "ADD HOUSEHOLD"
                        TabControl1.TabPages.Remove(TabPage3)
                    Catch ex As MySqlException
                        LoadProcess3.Kill()
                        MessageBox.Show(ex.Message & vbNewLine & " Error Resident Checker!")
                        dataCnn.Close()
                    End Try
                End If
            End If
        End If
    End Sub

End Class
