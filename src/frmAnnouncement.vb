' Lists a barangay's announcements in a grid and lets a logged-in user add, view, edit, delete or
' copy them into appointments. AnnouncementList loads the brgyprogram rows whose APPLICATION is
' 'ANNOUNCEMENT' and binds them to dgvinfo. Grid button clicks and btnHouseHold then write through
' the shared connection dataCnn2 and call AnnouncementList again to refresh. The entry form lives
' on TabPage3, which is taken out of the tab control and put back on demand. The text of
' btnHouseHold picks between insert and update, and every database step starts loading.exe and
' kills it when done.
Imports MySql.Data.MySqlClient

Public Class frmAnnouncement
    ''' <summary>
    ''' Entry of the last clicked grid row. It is set on any row click, but only the appointment
    ''' insert reads it, as the appointment's ProjectNumber.
    ''' </summary>
    Dim ProjectNumber As String
    Private Sub frmAnnouncement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Takes the logo from frmBody's picture box, so frmBody must already hold its image when
        ' this form loads.
        PictureBox5.Image = frmBody.pictureboxLogo.Image
        dgvinfo.AlternatingRowsDefaultCellStyle.BackColor = Color.Honeydew
        dgvinfo.RowTemplate.Height = 35
        ' Hides the entry form until Add, View or Edit puts the page back.
        TabControl1.TabPages.Remove(TabPage3)
        txtDate.Format = DateTimePickerFormat.Custom
        txtDate.CustomFormat = "yyyy-MM-dd"
        ' Starts the date picker on the day held in ValidDateTime. The picker parses this text and
        ' shows it as yyyy-MM-dd.
        txtDate.Text = ValidDateTime.Year & "-" & ValidDateTime.Month & "-" & ValidDateTime.Day
        AnnouncementList()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The role shown on frmBody is the only gate. Guests get a warning and no form.
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            ' Removing first means a page that is already showing is not added twice, and it
            ' always returns as the last tab.
            TabControl1.TabPages.Remove(TabPage3)
            TabControl1.TabPages.Add(TabPage3)
            TabControl1.TabIndex = 1
            TabControl1.SelectedIndex = 1
            TabControl1.SelectedTab = TabPage3
            btnHouseHold.Visible = True
            ' The button text works as the mode flag. btnHouseHold_Click inserts when it reads
            ' "SAVE ANNOUNCEMENT".
            btnHouseHold.Text = "SAVE ANNOUNCEMENT"
        End If
      
    End Sub
    ''' <summary>
    ''' Reloads the grid from the database for the current BarangayID. Every write path calls it
    ''' after its change.
    ''' </summary>
    Sub AnnouncementList()
        Dim p1 As Process = Process.Start(Application.StartupPath + "\loading.exe")
        If dataCnn.State = ConnectionState.Open Then Else dataCnn.Open()
        ' The aliases give the grid columns the names Title, Date, Details, Status, Remarks and
        ' Entry. The cell-click handlers and the width settings below look columns up by these
        ' names.
        QUERY = "SELECT ProgramTitle As Title, ProgramDate as Date, ProgramDetails as Details, Status, Remarks, Entry from `barangaydatabase`.`brgyprogram` where BarangayID = @BarangayID and APPLICATION = 'ANNOUNCEMENT';"
        DA = New MySqlDataAdapter(QUERY, dataCnn)
        ' BarangayID is passed as a parameter, so the list only holds this barangay's rows.
        DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
        DT = New DataTable
        DA.Fill(DT)
        ' With UseColumnTextForButtonValue, every row's button shows the column's Text. Frozen
        ' keeps the buttons in view while the user scrolls across the 700-wide Details column.
        View.UseColumnTextForButtonValue = True
        View.Text = "VIEW"
        View.Frozen = True
        AddToAppointment.UseColumnTextForButtonValue = True
        AddToAppointment.Text = "ADD"
        AddToAppointment.Frozen = True
        Edit.UseColumnTextForButtonValue = True
        Edit.Text = "EDIT"
        Edit.Frozen = True
        ProgramRemove.UseColumnTextForButtonValue = True
        ProgramRemove.Text = "REMOVE"
        ProgramRemove.Frozen = True
        ' Binding replaces the previous DataTable, so the grid shows exactly what this query
        ' returned.
        dgvinfo.DataSource = DT
        dgvinfo.Columns("Title").Width = 250
        dgvinfo.Columns("Date").Width = 75
        dgvinfo.Columns("Details").Width = 700
        dgvinfo.Columns("Status").Width = 100
        dgvinfo.Columns("Remarks").Width = 250

        dataCnn.Close()
        p1.Kill()

    End Sub
    ''' <summary>
    ''' Saves the entry form. The caption decides the action: "SAVE ANNOUNCEMENT" inserts a new row
    ''' and "UPDATE ANNOUNCEMENT" rewrites the row named in lblEntry.
    ''' </summary>
    Private Sub btnHouseHold_Click(sender As Object, e As EventArgs) Handles btnHouseHold.Click
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            If btnHouseHold.Text = "SAVE ANNOUNCEMENT" Then
                ANS = MessageBox.Show("Save this Announcement Information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If ANS = vbYes Then
                    Dim p1 As Process = Process.Start(Application.StartupPath + "\loading.exe")
                    If dataCnn2.State = ConnectionState.Open Then Else dataCnn2.Open()
                    ' New announcements start with Status 'FILED' and Remarks '0'. The date is
                    ' sent as the picker's yyyy-MM-dd text.
                    QUERY2 = "insert into `barangaydatabase`.`brgyprogram` (ProgramTitle, ProgramDate, ProgramDetails, Status, Remarks, BarangayID, APPLICATION) values  (@txtProjectName,  @txtDate, @txtProgramDetails,'FILED','0',@BarangayID,'ANNOUNCEMENT');"
                    dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
                    dataCMD2.Parameters.Add(New MySqlParameter("@txtProjectName", txtAnnouncementName.Text))
                    dataCMD2.Parameters.Add(New MySqlParameter("@txtDate", txtDate.Text))
                    dataCMD2.Parameters.Add(New MySqlParameter("@txtProgramDetails", txtAnnouncementDetails.Text))
                    dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                    DR2 = dataCMD2.ExecuteReader
                    DR2.Close()
                    dataCnn2.Close()
                    ' Refreshes before the form is reset, so the grid already shows the new row
                    ' when the success message appears.
                    AnnouncementList()
                    btnHouseHold.Text = "SAVE ANNOUNCEMENT"
                    TabControl1.TabPages.Remove(TabPage3)
                    p1.Kill()
                    MessageBox.Show("Successfully Save Announcement Information!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.WindowState = FormWindowState.Maximized
                    Me.BringToFront()
                End If
            ElseIf btnHouseHold.Text = "UPDATE ANNOUNCEMENT" Then
                ANS = MessageBox.Show("Update this Program Information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If ANS = vbYes Then
                    Dim p1 As Process = Process.Start(Application.StartupPath + "\loading.exe")
                    If dataCnn2.State = ConnectionState.Open Then Else dataCnn2.Open()
                    ' Matches on both Entry and BarangayID, so an entry number from another
                    ' barangay changes nothing. Status goes back to 'FILED' on every edit.
                    QUERY2 = "UPDATE `barangaydatabase`.`brgyprogram` set ProgramTitle = @txtProjectName, ProgramDate = @txtDate, ProgramDetails = @txtProgramDetails, Status = 'FILED' WHERE ENTRY = @ENTRY and BarangayID = @BarangayID; "
                    dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
                    dataCMD2.Parameters.Add(New MySqlParameter("@txtProjectName", txtAnnouncementName.Text))
                    dataCMD2.Parameters.Add(New MySqlParameter("@txtDate", txtDate.Text))
                    dataCMD2.Parameters.Add(New MySqlParameter("@txtProgramDetails", txtAnnouncementDetails.Text))
                    ' lblEntry was filled when the row was opened through View or Edit.
                    dataCMD2.Parameters.Add(New MySqlParameter("@ENTRY", lblEntry.Text))
                    dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                    DR2 = dataCMD2.ExecuteReader
                    DR2.Close()
                    dataCnn2.Close()
                    AnnouncementList()
                    btnHouseHold.Text = "SAVE ANNOUNCEMENT"
                    TabControl1.TabPages.Remove(TabPage3)
                    p1.Kill()
                    MessageBox.Show("Successfully Save / Update Announcement Information!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.WindowState = FormWindowState.Maximized
                    Me.BringToFront()
                End If
            End If
        End If

    End Sub

    Private Sub dgvinfo_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvinfo.CellClick
        ' This runs first so that SelectedRows below points at the clicked row.
        If e.RowIndex >= 0 Then dgvinfo.CurrentCell = dgvinfo(e.ColumnIndex, e.RowIndex) ' Mono raises CellClick before it selects the clicked row.
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ElseIf e.RowIndex >= 0 AndAlso dgvinfo.SelectedRows.Count > 0 Then
            ProjectNumber = dgvinfo.SelectedRows(0).Cells("Entry").Value
            ' The button columns are told apart by index: 0 views, 1 edits, 2 removes and 3 copies
            ' to an appointment. The grid's column order must keep these positions.
            If e.ColumnIndex = 0 Then
                TabControl1.TabPages.Remove(TabPage3)
                TabControl1.TabPages.Add(TabPage3)
                TabControl1.TabIndex = 1
                TabControl1.SelectedIndex = 1
                TabControl1.SelectedTab = TabPage3
                lblEntry.Text = dgvinfo.SelectedRows(0).Cells("Entry").Value
                txtAnnouncementName.Text = dgvinfo.SelectedRows(0).Cells("Title").Value
                txtAnnouncementDetails.Text = dgvinfo.SelectedRows(0).Cells("Details").Value
                txtDate.Text = dgvinfo.SelectedRows(0).Cells("Date").Value
                ' Viewing fills the form but offers no save. The button comes back through Add or
                ' Edit.
                btnHouseHold.Visible = False
            ElseIf e.ColumnIndex = 2 Then
                ANS = MessageBox.Show("Remove / Delete this Program information filed?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If ANS = vbYes Then
                    Dim p1 As Process = Process.Start(Application.StartupPath + "\loading.exe")
                    ' Only the delete is wrapped. On a MySqlException the loading window is
                    ' closed, the error is shown and the method exits before the grid refresh.
                    Try
                        If dataCnn2.State = ConnectionState.Open Then Else dataCnn2.Open()
                        QUERY2 = "delete from `barangaydatabase`.`brgyprogram` where entry = @ID and BarangayID = @BarangayID; "
                        dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
                        dataCMD2.Parameters.Add(New MySqlParameter("@ID", dgvinfo.SelectedRows(0).Cells("Entry").Value))
                        dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                        DR2 = dataCMD2.ExecuteReader
                        DR2.Close()
                        dataCnn2.Close()
                    Catch ex As MySqlException
                        p1.Kill()
                        MessageBox.Show(ex.Message & vbCrLf & " Error Program delete!")
                        dataCnn2.Close()
                        Exit Sub
                    End Try
                    p1.Kill()
                    AnnouncementList()
                    MessageBox.Show("Successfully Removed / Updated!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            ElseIf e.ColumnIndex = 1 Then
                ANS = MessageBox.Show("Edit this Announcement information filed?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If ANS = vbYes Then
                    ' Fills the same form as View, but shows the button in update mode so the save
                    ' rewrites this entry.
                    TabControl1.TabPages.Remove(TabPage3)
                    TabControl1.TabPages.Add(TabPage3)
                    TabControl1.TabIndex = 1
                    TabControl1.SelectedIndex = 1
                    TabControl1.SelectedTab = TabPage3
                    lblEntry.Text = dgvinfo.SelectedRows(0).Cells("Entry").Value
                    txtAnnouncementName.Text = dgvinfo.SelectedRows(0).Cells("Title").Value
                    txtAnnouncementDetails.Text = dgvinfo.SelectedRows(0).Cells("Details").Value
                    txtDate.Text = dgvinfo.SelectedRows(0).Cells("Date").Value
                    btnHouseHold.Visible = True
                    btnHouseHold.Text = "UPDATE ANNOUNCEMENT"
                End If
            ElseIf e.ColumnIndex = 3 Then
                ProjectNumber = dgvinfo.SelectedRows(0).Cells("Entry").Value
                ANS = MessageBox.Show("Also Save this as Appointment Information for Monitoring?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If ANS = vbYes Then
                    Dim p1 As Process = Process.Start(Application.StartupPath + "\loading.exe")
                    If dataCnn2.State = ConnectionState.Open Then Else dataCnn2.Open()
                    ' The appointment takes its Purpose and date from the row's Title and Date.
                    ' Details is fixed to "0", and ProjectNumber links it back to the
                    ' announcement's Entry.
                    QUERY2 = "insert into `barangaydatabase`.`appointment` (Purpose, AppointmentDate, Details, ProjectNumber, BarangayID) values  (@txtAppointmentPurpose, @AppointmentDate, @txtAppointmentDetails,@ProjectNumber,@BarangayID);"
                    dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
                    dataCMD2.Parameters.Add(New MySqlParameter("@txtAppointmentPurpose", dgvinfo.SelectedRows(0).Cells("Title").Value))
                    dataCMD2.Parameters.Add(New MySqlParameter("@AppointmentDate", dgvinfo.SelectedRows(0).Cells("Date").Value))
                    dataCMD2.Parameters.Add(New MySqlParameter("@txtAppointmentDetails", "0"))
                    dataCMD2.Parameters.Add(New MySqlParameter("@ProjectNumber", ProjectNumber))
                    dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                    DR2 = dataCMD2.ExecuteReader
                    DR2.Close()
                    dataCnn2.Close()
                    p1.Kill()
                    MessageBox.Show("Successfully Save Appointment Information!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' Reloads the announcement grid after the appointment insert, even though the
                    ' insert does not touch brgyprogram.
                    AnnouncementList()
                End If
            End If
        End If
       
    End Sub

    Private Sub dgvinfo_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvinfo.CellContentClick

    End Sub
End Class
