' Lets a logged-in user add, edit and remove establishment records and their contact persons in
' the barangaydatabase MySQL schema. The captions of btnHouseHold and Button1 serve as mode flags
' that pick between insert and update. A grid click first copies the row's establishment number
' into lblEstablishmentNumber, and every later update, delete and contact save reads that label as
' its key, together with BarangayID. Each database step opens the shared dataCnn if needed, runs
' one command through the shared dataCMD and DR fields, and on success closes the reader and the
' connection before the next step begins. Tab pages are added and removed so that the list, the
' edit page or the contact page is the one showing.
Imports MySql.Data.MySqlClient
Partial Public Class frmEstablishment
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' In update mode the form fields are written back over the row picked in the grid. Otherwise a
    ''' new establishment number is generated, bumped once if it is already in use, and the row is
    ''' inserted. Each of the three insert steps has its own Try, and a database error in either of
    ''' the first two ends the handler before the insert runs.
    ''' </summary>
    Private Sub btnHouseHold_Click(sender As Object, e As EventArgs) Handles btnHouseHold.Click


        ' The role label on frmBody gates every write, so a guest gets the advisory and nothing is
        ' sent to the database.
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        ElseIf btnHouseHold.Text = "UPDATE ESTABLISHMENT" Then
            ANS = MessageBox.Show("Update this Establishment Information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then
                Try
                    '----------------create command ------------------------------------------
                    If dataCnn.State = ConnectionState.Open Then
                    Else
                        ' The connection is opened only if it is not already open, so a connection
                        ' left open by an earlier step is reused as it is.
                        dataCnn.Open()
                    End If
                    ' The row is matched by the number that the last grid click put in
                    ' lblEstablishmentNumber, plus BarangayID. If no row matches, no error is
                    ' raised, so the success message still shows.
                    QUERY = "Update `barangaydatabase`.`establishment` set EstablishmentName = @EstablishmentName, CompleteAddress = @txtCompleteAddress, Barangay =  @txtBarangay,  Municipality = @txtMunicipality, Province = @txtProvince, ZipCode = @txtZipCode, Category = @txtCategory, Sector = @txtSector, numberofEmployee = @txtNoofEmployee where  EstablishmentNumber =@EstablishmentNumber and BarangayID = @BarangayID "
                    dataCMD = New MySqlCommand(QUERY, dataCnn)
                    dataCMD.Parameters.Add(New MySqlParameter("@EstablishmentName", txtEstablishmentName.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@txtCompleteAddress", txtCompleteAddress.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@txtBarangay", txtBarangay.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@txtMunicipality", txtMunicipality.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@txtProvince", txtProvince.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@txtZipCode", txtZipCode.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@txtCategory", txtCategory.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@txtSector", txtSector.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@txtNoofEmployee", txtNoofEmployee.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@EstablishmentNumber", lblEstablishmentNumber.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                    ' ExecuteReader runs the UPDATE. The reader returns no rows and is closed at
                    ' once, which frees the shared connection for the next command.
                    DR = dataCMD.ExecuteReader
                    DR.Close()
                    dataCnn.Close()
                    MessageBox.Show("Successfully Save / Update!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    ' The form is maximized and raised so the list page is in view after the save.
                    Me.WindowState = FormWindowState.Maximized
                    Me.BringToFront()

                    ' The edit page is taken away, and the list page is re-added if an earlier
                    ' step removed it. SelectedTab is the assignment that settles which page
                    ' shows, because TabIndex only sets the control's focus order.
                    TabControl1.TabPages.Remove(TabPage3)
                    If TabControl1.TabPages.Contains(TabPage2) Then
                        TabControl1.TabIndex = 2
                        TabControl1.SelectedIndex = 2
                        TabControl1.SelectedTab = TabPage2

                    Else
                        TabControl1.TabPages.Add(TabPage2)
                        TabControl1.TabIndex = 2
                        TabControl1.SelectedIndex = 2
                        TabControl1.SelectedTab = TabPage2
                    End If

                    ' EstablishmentList is called only once the list page is back in the tab
                    ' control.
                    EstablishmentList()

                    TabControl1.TabPages.Remove(TabPage3)
                Catch ex As Exception
                    MsgBox(ex.Message & vbNewLine & " Error Save Establishemnt Edit / Update!")
                End Try
            Else
            End If
        Else
            ' The insert path runs three steps in order: generate a number, check it against this
            ' BarangayID, then insert.
            ANS = MessageBox.Show("Save this Establishment Information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If ANS = vbYes Then

                'Used for entry saving----------------------------------------------------
                Try
                    If dataCnn.State = ConnectionState.Open Then
                    Else
                        dataCnn.Open()
                    End If
                    ' Newest entry first, so the first row the reader returns is the last one added.
                    ' Its entry value, read as a string, drives the generated number.
                    QUERY = "SELECT entry as DDD FROM barangaydatabase.establishment ORDER BY entry DESC"
                    ' The query has no BarangayID filter, so the highest entry in the whole table
                    ' drives the number for every barangay.
                    dataCMD = New MySqlCommand(QUERY, dataCnn)
                    DR = dataCMD.ExecuteReader
                    If DR.Read Then
                        ' GetString returns text, and comparing it with 0 or adding 1 makes VB
                        ' convert it to a number. An entry of "0" gives the starting number itself
                        ' rather than 300000000001.
                        If DR.GetString("DDD") = 0 Then
                            lblEstablishmentNumber.Text = "300000000000"
                        ElseIf (DR.GetString("DDD") + 1).ToString.Count = 1 Then
                            ' The + binds tighter than &, so the entry is incremented before it is
                            ' appended. For example, entry "7" (8, one digit) gives "30000000000" & 8
                            ' = "300000000008", twelve characters.
                            lblEstablishmentNumber.Text = "30000000000" & DR.GetString("DDD") + 1
                        ElseIf (DR.GetString("DDD") + 1).ToString.Count = 2 Then
                            ' For example, entry "42" gives "3000000000" & 43 = "300000000043".
                            ' Each branch shortens the prefix by one zero as the entry plus one
                            ' gains a digit.
                            lblEstablishmentNumber.Text = "3000000000" & DR.GetString("DDD") + 1
                        ElseIf (DR.GetString("DDD") + 1).ToString.Count = 3 Then
                            ' For example, entry "499" gives 500, which has three digits, so the
                            ' result is "300000000" & 500 = "300000000500".
                            lblEstablishmentNumber.Text = "300000000" & DR.GetString("DDD") + 1
                        ElseIf (DR.GetString("DDD") + 1).ToString.Count = 4 Then
                            ' Entry "999" rolls over to 1000, which has four digits, so this
                            ' branch gives "30000000" & 1000 = "300000001000" instead of the
                            ' three-digit branch.
                            lblEstablishmentNumber.Text = "30000000" & DR.GetString("DDD") + 1
                        ElseIf (DR.GetString("DDD") + 1).ToString.Count = 5 Then
                            lblEstablishmentNumber.Text = "3000000" & DR.GetString("DDD") + 1
                        ElseIf (DR.GetString("DDD") + 1).ToString.Count = 6 Then
                            lblEstablishmentNumber.Text = "300000" & DR.GetString("DDD") + 1

                        ElseIf (DR.GetString("DDD") + 1).ToString.Count = 7 Then
                            lblEstablishmentNumber.Text = "30000" & DR.GetString("DDD") + 1

                        ElseIf (DR.GetString("DDD") + 1).ToString.Count = 8 Then
                            lblEstablishmentNumber.Text = "3000" & DR.GetString("DDD") + 1

                        ElseIf (DR.GetString("DDD") + 1).ToString.Count = 9 Then
                            ' A nine-digit value leaves room for a three-character prefix, which
                            ' keeps the result at twelve characters.
                            lblEstablishmentNumber.Text = "300" & DR.GetString("DDD") + 1
                        ElseIf (DR.GetString("DDD") + 1).ToString.Count = 9 Then
                            lblEstablishmentNumber.Text = "300" & DR.GetString("DDD") + 1
                        ElseIf (DR.GetString("DDD") + 1).ToString.Count = 10 Then
                            ' Entry "1234567890" gives 1234567891, ten digits, so the result is
                            ' "30" & 1234567891 = "301234567891".
                            lblEstablishmentNumber.Text = "30" & DR.GetString("DDD") + 1
                        ElseIf (DR.GetString("DDD") + 1).ToString.Count = 11 Then
                            ' Eleven digits leave room only for the leading 3. This is the last
                            ' length that still fits in twelve characters.
                            lblEstablishmentNumber.Text = "3" & DR.GetString("DDD") + 1
                        Else
                            ' If the entry plus one has twelve or more digits, no branch matches.
                            ' This message is shown and lblEstablishmentNumber is not set in this
                            ' step.
                            MessageBox.Show("Maximum Number of Establishment Number have reach!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If
                    Else
                        ' An empty table gives the same starting number as an entry of 0.
                        lblEstablishmentNumber.Text = "300000000000"
                    End If

                    ' The reader and the connection are closed before the checker opens a new
                    ' command on the same connection.
                    DR.Close()
                    dataCnn.Close()
                Catch ex As MySqlException
                    MessageBox.Show(ex.Message & vbNewLine & " Error establishment Number!")
                    dataCnn.Close()
                    ' Only a MySqlException is caught in this step, and leaving here skips both
                    ' the checker and the insert.
                    Exit Sub
                End Try


                Try
                    If dataCnn.State = ConnectionState.Open Then
                    Else
                        dataCnn.Open()
                    End If
                    '----------------Used for check if establishment number update --------------
                    QUERY = "SELECT EstablishmentNumber FROM barangaydatabase.establishment where EstablishmentNumber = @lblEstablishmentNumber and BarangayID=@BarangayID"
                    dataCMD = New MySqlCommand(QUERY, dataCnn)
                    dataCMD.Parameters.Add(New MySqlParameter("@lblEstablishmentNumber", lblEstablishmentNumber.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                    DR = dataCMD.ExecuteReader

                    ' A match means the generated number is already used within this BarangayID.
                    If DR.Read Then

                        ' Val parses the stored number and one is added, so 300000000008 becomes
                        ' 300000000009. This single bump is the only change made to the number
                        ' before the insert.
                        lblEstablishmentNumber.Text = Val(DR.GetString("EstablishmentNumber")) + 1

                    Else
                    End If

                    DR.Close()
                    dataCnn.Close()
                Catch ex As MySqlException
                    MessageBox.Show(ex.Message & vbNewLine & " Error Establishment Number Checker!")
                    dataCnn.Close()
                    ' An error in the checker also ends the handler before the insert.
                    Exit Sub
                End Try

                Try
                    '----------------create command ------------------------------------------
                    If dataCnn.State = ConnectionState.Open Then
                    Else
                        dataCnn.Open()
                    End If
                    ' DateFiled is built on the server from curdate() and curtime() joined by a
                    ' space, so the server's clock sets it. EstablishmentNumber comes from the
                    ' label as adjusted above. Entry is not in the column list, so the database
                    ' supplies it.
                    QUERY = "INSERT INTO `barangaydatabase`.`establishment` (EstablishmentNumber, EstablishmentName, DateFiled, CompleteAddress, Barangay, Municipality, Province, ZipCode, Category, Sector, numberofEmployee,BarangayID) Values   (@EstablishmentNumber, @EstablishmentName, concat(curdate(),' ',curtime()), @txtCompleteAddress, @txtBarangay, @txtMunicipality,@txtProvince,@txtZipCode, @txtCategory,@txtSector,@txtNoofEmployee,@BarangayID)"
                    dataCMD = New MySqlCommand(QUERY, dataCnn)
                    dataCMD.Parameters.Add(New MySqlParameter("@EstablishmentNumber", lblEstablishmentNumber.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@EstablishmentName", txtEstablishmentName.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@txtCompleteAddress", txtCompleteAddress.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@txtBarangay", txtBarangay.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@txtMunicipality", txtMunicipality.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@txtProvince", txtProvince.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@txtZipCode", txtZipCode.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@txtCategory", txtCategory.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@txtSector", txtSector.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@txtNoofEmployee", txtNoofEmployee.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                    DR = dataCMD.ExecuteReader
                    DR.Close()
                    dataCnn.Close()
                    MessageBox.Show("Successfully Save / Update!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    Me.WindowState = FormWindowState.Maximized
                    Me.BringToFront()

                    ' This repeats the update path: the edit page is dropped, the list page is
                    ' shown, and EstablishmentList is called.
                    TabControl1.TabPages.Remove(TabPage3)
                    If TabControl1.TabPages.Contains(TabPage2) Then
                        TabControl1.TabIndex = 2
                        TabControl1.SelectedIndex = 2
                        TabControl1.SelectedTab = TabPage2

                    Else
                        TabControl1.TabPages.Add(TabPage2)
                        TabControl1.TabIndex = 2
                        TabControl1.SelectedIndex = 2
                        TabControl1.SelectedTab = TabPage2
                    End If

                    EstablishmentList()

                    TabControl1.TabPages.Remove(TabPage3)
                Catch ex As Exception
                    ' This Catch takes every exception type, while the two steps above catch only
                    ' MySqlException.
                    MsgBox(ex.Message & vbNewLine & " Error Save Establishemnt Save!")
                End Try
            Else

            End If

        End If
    End Sub

    ''' <summary>
    ''' Clicks are routed by column. Column 0 opens the contact page for the clicked establishment,
    ''' column 1 loads it into the edit page and puts btnHouseHold in update mode, and column 2
    ''' deletes it after confirmation. A click on any other column only sets lblEstablishmentNumber.
    ''' </summary>
    Private Sub dgvinfo_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvinfo.CellClick
        ' A header click has RowIndex -1 and ends here. Otherwise the clicked cell becomes
        ' current, so the selection follows the click before SelectedRows(0) is read.
        If e.RowIndex >= 0 Then dgvinfo.CurrentCell = dgvinfo(e.ColumnIndex, e.RowIndex) Else Exit Sub ' Mono raises CellClick before it selects the clicked row.
        ' Guests are stopped before lblEstablishmentNumber is touched.
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        Else
            ' This runs before the column is checked, so any cell click changes the number that
            ' later updates, deletes and contact saves use.
            lblEstablishmentNumber.Text = dgvinfo.SelectedRows(0).Cells("Establishmentnumber").Value
            If e.ColumnIndex = 0 Then
                ANS = MessageBox.Show("Add Contact person / owner of this establishment?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                If ANS = vbYes Then

                    ' TabPage1 is re-added if an earlier step removed it, and then selected.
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

                    ' The name goes into MetroTextBox1, whose KeyPress handler discards typed
                    ' keys, so the box shows which establishment the contacts belong to.
                    MetroTextBox1.Text = dgvinfo.SelectedRows(0).Cells("establishmentName").Value
                    ' cleartest and personel both run with lblEstablishmentNumber already holding
                    ' the clicked number.
                    cleartest()

                    personel()

                Else

                End If
            ElseIf e.ColumnIndex = 1 Then
                ANS = MessageBox.Show("Edit this establishment information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                If ANS = vbYes Then
                    If TabControl1.TabPages.Contains(TabPage3) Then
                        TabControl1.TabIndex = 3
                        TabControl1.SelectedIndex = 3
                        TabControl1.SelectedTab = TabPage3
                    Else
                        TabControl1.TabPages.Add(TabPage3)
                        TabControl1.TabIndex = 3
                        TabControl1.SelectedIndex = 3
                        TabControl1.SelectedTab = TabPage3
                    End If

                    ' cleartest runs before the query. When no row matches, none of the text boxes
                    ' below is assigned.
                    cleartest()

                    Try
                        '----------------create command ------------------------------------------
                        If dataCnn.State = ConnectionState.Open Then
                        Else
                            dataCnn.Open()
                        End If
                        ' Only this establishment in this BarangayID is selected. DateFiled is
                        ' fetched but is not placed in any box.
                        QUERY = "select EstablishmentNumber, EstablishmentName, DateFiled, CompleteAddress, Barangay, Municipality, " & _
                                " Province, ZipCode, Category, Sector, numberofEmployee from `barangaydatabase`.`establishment` where EstablishmentNumber = @EstablishmentNumber and BarangayID = @BarangayID;"
                        dataCMD = New MySqlCommand(QUERY, dataCnn)
                        dataCMD.Parameters.Add(New MySqlParameter("@EstablishmentNumber", lblEstablishmentNumber.Text))
                        dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                        DR = dataCMD.ExecuteReader
                        If DR.Read Then

                            ' The columns are copied into the edit page's text boxes, the same
                            ' boxes that the update in btnHouseHold_Click reads back.
                            txtBarangay.Text = DR.GetString("Barangay")
                            txtEstablishmentName.Text = DR.GetString("EstablishmentName")
                            txtCompleteAddress.Text = DR.GetString("CompleteAddress")
                            txtMunicipality.Text = DR.GetString("Municipality")
                            txtProvince.Text = DR.GetString("Province")
                            txtZipCode.Text = DR.GetString("ZipCode")
                            txtCategory.Text = DR.GetString("Category")
                            txtSector.Text = DR.GetString("Sector")
                            txtNoofEmployee.Text = DR.GetString("numberofEmployee")


                        Else
                        End If
                        DR.Close()
                        dataCnn.Close()
                        ' The caption is set last, so it switches to update mode only after the
                        ' row has loaded without error. From then on btnHouseHold_Click updates
                        ' instead of inserting.
                        btnHouseHold.Text = "UPDATE ESTABLISHMENT"
                    Catch ex As Exception
                        MsgBox(ex.Message & vbNewLine & " ERROR Save Establishemnt Select!")
                    End Try
                Else

                End If
            ElseIf e.ColumnIndex = 2 Then
                ANS = MessageBox.Show("Remove this establishment information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                If ANS = vbYes Then
                    Try
                        If dataCnn.State = ConnectionState.Open Then
                        Else
                            dataCnn.Open()
                        End If
                        ' The delete is keyed like the update, by label number and BarangayID.
                        ' This statement touches only the establishment table.
                        QUERY = "delete from  `barangaydatabase`.`establishment` where EstablishmentNumber =@EstablishmentNumber and BarangayID = @BarangayID;"
                        dataCMD = New MySqlCommand(QUERY, dataCnn)
                        dataCMD.Parameters.Add(New MySqlParameter("@EstablishmentNumber", lblEstablishmentNumber.Text))
                        dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                        DR = dataCMD.ExecuteReader
                        DR.Close()
                        dataCnn.Close()
                        MessageBox.Show("Successfully Remove / Updated!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        ' EstablishmentList is called only after the delete has succeeded.
                        EstablishmentList()
                    Catch ex As Exception
                        MsgBox(ex.Message & vbNewLine & " Error Remove Establishment!")
                        dataCnn.Close()
                    End Try
                Else

                End If
            End If
        End If
        
    End Sub


    Private Sub dgvinfo_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvinfo.CellContentClick

    End Sub
    Private Sub MetroTextBox1_Click(sender As Object, e As EventArgs) Handles MetroTextBox1.Click

    End Sub

    ''' <summary>
    ''' Every key press is marked handled, which keeps typed characters out of the box, so its text
    ''' changes only through code.
    ''' </summary>
    Private Sub MetroTextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MetroTextBox1.KeyPress
        e.Handled = True
    End Sub


    ''' <summary>
    ''' Button1 also uses its caption as the mode flag: "UPDATE CONTACT PERSON" edits the contact
    ''' last opened with Edit, and any other caption inserts one.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' This is the same guest gate as the establishment button.
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        ElseIf Button1.Text = "UPDATE CONTACT PERSON" Then
            ANS = MessageBox.Show("Update this Contact Person Information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then
                Try
                    If dataCnn.State = ConnectionState.Open Then
                    Else
                        dataCnn.Open()
                    End If
                    QUERY = "UPDATE `barangaydatabase`.`personel` set Name = @Name, Position = @Position, Gender = @Gender, Contact = @Contact " & _
                            "where EstablishmentNumber = @EstablishmentNumber and entry = @Entry and BarangayID=@BarangayID;"

                    ' The contact row is matched on three keys: the establishment number from the
                    ' label, BarangayID, and the entry stored in Button1.Tag.
                    dataCMD = New MySqlCommand(QUERY, dataCnn)
                    dataCMD.Parameters.Add(New MySqlParameter("@Name", txtContactName.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@Position", txtPosition.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@Gender", txtContactGender.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@Contact", txtContactContactNumber.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@EstablishmentNumber", lblEstablishmentNumber.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                    ' The entry is the one the contact's Edit click kept, whatever row is selected now.
                    dataCMD.Parameters.Add(New MySqlParameter("@Entry", Button1.Tag))
                    DR = dataCMD.ExecuteReader
                    DR.Close()
                    dataCnn.Close()
                    ' personel is called before the success message and before the caption is
                    ' reset.
                    personel()

                    MessageBox.Show("Successfully Save / Updated!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' Resetting the caption returns Button1 to insert mode. On failure the Catch
                    ' leaves the caption alone, so the same contact can be sent again.
                    Button1.Text = "SAVE CONTACT PERSON"
                Catch ex As Exception
                    MsgBox(ex.Message & vbNewLine & " Error Save Personel Update!")
                    dataCnn.Close()
                End Try
            Else

            End If
        Else
            ANS = MessageBox.Show("Save this Contact person Information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If ANS = vbYes Then
                Try
                    '----------------create command ------------------------------------------
                    If dataCnn.State = ConnectionState.Open Then
                    Else
                        dataCnn.Open()
                    End If
                    ' Category is fixed to CONTACTPERSON for rows saved here. The contact is tied
                    ' to its establishment by lblEstablishmentNumber, which the grid's column-0
                    ' click set. Entry is not in the column list, so the database supplies it.
                    QUERY = "INSERT INTO `barangaydatabase`.`personel` (Name, Position, Gender, Contact, EstablishmentNumber,Category, BarangayID) Values   (@Name, @Position, @Gender, @Contact, @EstablishmentNumber,'CONTACTPERSON', @BarangayID)"
                    dataCMD = New MySqlCommand(QUERY, dataCnn)
                    dataCMD.Parameters.Add(New MySqlParameter("@Name", txtContactName.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@Position", txtPosition.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@Gender", txtContactGender.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@Contact", txtContactContactNumber.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@EstablishmentNumber", lblEstablishmentNumber.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                    DR = dataCMD.ExecuteReader
                    DR.Close()
                    dataCnn.Close()
                    MessageBox.Show("Successfully Save / Update!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    personel()
                    ' TabPage3, the establishment edit page, is dropped after a contact is saved.
                    TabControl1.TabPages.Remove(TabPage3)
                Catch ex As Exception
                    MsgBox(ex.Message & vbNewLine & " Error Save Personel Save!")
                End Try
            Else

            End If
        End If
        
    End Sub
End Class
