' Manages a barangay's programs stored in the brgyprogram table: a grid lists them, and a detail
' tab (TabPage3) is used to view, file or edit one. ProgramList reloads the list for the current
' BarangayID after each insert, update, delete or appointment insert, and again whenever the first
' tab is selected. The detail tab is taken out of the tab control on load and is put back only
' when a grid row or Button2 opens it. The caption of btnHouseHold acts as the mode flag that
' decides whether saving inserts a new row or updates the entry held in lblEntry. Clicks made
' under the Guest role are turned away before any database work.
Imports MySql.Data.MySqlClient


Public Class frmPrograms
    ''' <summary>
    ''' Entry value of the last clicked grid row, stored as the ProjectNumber of an appointment
    ''' created from that row.
    ''' </summary>
    Dim ProjectNumber As String

    ''' <summary>
    ''' Saves the detail tab. The caption set by Button2 (SAVE PROGRAMS) or by the grid's edit
    ''' column (UPDATE PROGRAMS) chooses insert or update, and any other caption does nothing. Both
    ''' paths reload the list, reset the caption to SAVE PROGRAMS and hide the detail tab again.
    ''' </summary>
    Private Sub btnHouseHold_Click(sender As System.Object, e As System.EventArgs) Handles btnHouseHold.Click
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub

        End If
        If btnHouseHold.Text = "SAVE PROGRAMS" Then
            ANS = MessageBox.Show("Save this Program Information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then
                ' The shared second connection is opened only if it is not already open, and it is
                ' closed again after the reader.
                If dataCnn2.State = ConnectionState.Open Then Else dataCnn2.Open()
                ' New rows start with Status FILED and Remarks '0', and are tagged APPLICATION =
                ' 'PROGRAM' so that ProgramList's filter picks them up. The date is sent as the
                ' picker's text, which the load handler formats as yyyy-MM-dd.
                QUERY2 = "insert into `barangaydatabase`.`brgyprogram` (ProgramTitle, ProgramDate, ProgramDetails, Status, Remarks, BarangayID, APPLICATION) values  (@txtProjectName,  @txtDate, @txtProgramDetails,'FILED','0',@BarangayID,'PROGRAM');"
                dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
                dataCMD2.Parameters.Add(New MySqlParameter("@txtProjectName", txtProjectName.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@txtDate", txtDate.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@txtProgramDetails", txtProgramDetails.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                DR2 = dataCMD2.ExecuteReader
                MessageBox.Show("Successfully Save Appointment Information!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                DR2.Close()
                dataCnn2.Close()
                Call ProgramList()
                ' Resetting the caption makes the next save an insert again.
                btnHouseHold.Text = "SAVE PROGRAMS"
                ' Removing TabPage3 sends the user back to the list. The page is added again when
                ' a row or Button2 opens it.
                TabControl1.TabPages.Remove(TabPage3)
                Me.WindowState = FormWindowState.Maximized
                Me.BringToFront()
            End If
        ElseIf btnHouseHold.Text = "UPDATE PROGRAMS" Then
            ANS = MessageBox.Show("Save this Program Information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then
                If dataCnn2.State = ConnectionState.Open Then Else dataCnn2.Open()
                ' Matching on both ENTRY and BarangayID limits the change to one row of the loaded
                ' barangay. Every edit sets Status back to FILED and leaves Remarks as it is.
                QUERY2 = "UPDATE `barangaydatabase`.`brgyprogram` set ProgramTitle = @txtProjectName, ProgramDate = @txtDate, ProgramDetails = @txtProgramDetails,  Status = 'FILED' WHERE ENTRY = @ENTRY and BarangayID = @BarangayID; "
                dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
                dataCMD2.Parameters.Add(New MySqlParameter("@txtProjectName", txtProjectName.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@txtDate", txtDate.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@txtProgramDetails", txtProgramDetails.Text))
                ' lblEntry holds the Entry copied from the grid by the edit column, and it is the
                ' only link between this update and a specific row.
                dataCMD2.Parameters.Add(New MySqlParameter("@ENTRY", lblEntry.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                DR2 = dataCMD2.ExecuteReader
                MessageBox.Show("Successfully Save / Update Program Information!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                DR2.Close()
                dataCnn2.Close()
                Call ProgramList()
                btnHouseHold.Text = "SAVE PROGRAMS"
                TabControl1.TabPages.Remove(TabPage3)
                Me.WindowState = FormWindowState.Maximized
                Me.BringToFront()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Reloads the grid with this barangay's PROGRAM rows and sets up the action columns. It opens
    ''' and closes the first shared connection itself, so callers can run it right after closing
    ''' dataCnn2.
    ''' </summary>
    Public Sub ProgramList()
        If dataCnn.State = ConnectionState.Open Then Else dataCnn.Open()
        QUERY = "SELECT ProgramTitle, ProgramDate, ProgramDetails, Status, Remarks, Entry from `barangaydatabase`.`brgyprogram` where  BarangayID = @BarangayID AND APPLICATION  = 'PROGRAM' ;"
        DA = New MySqlDataAdapter(QUERY, dataCnn)
        DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
        DT = New DataTable
        DA.Fill(DT)
        ' With UseColumnTextForButtonValue, each button cell shows the column's Text instead of a
        ' data value. Frozen keeps these columns in view when the wide data columns below scroll
        ' horizontally.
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
        dgvinfo.DataSource = DT
        ' Widths are looked up by the names in the SELECT list. If a column is renamed in the
        ' query but not here, Columns(...) returns Nothing and the width assignment throws.
        dgvinfo.Columns("ProgramTitle").Width = 250
        dgvinfo.Columns("ProgramDate").Width = 75
        dgvinfo.Columns("ProgramDetails").Width = 700
        dgvinfo.Columns("Status").Width = 100
        dgvinfo.Columns("Remarks").Width = 250
        dataCnn.Close()
    End Sub

    ''' <summary>
    ''' Acts on the clicked column index: 0 shows a row read-only, 1 opens it for editing, 2 deletes
    ''' it, and 3 copies it into the appointment table. Header clicks (RowIndex -1) stop at the row
    ''' check below.
    ''' </summary>
    Private Sub dgvinfo_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvinfo.CellClick
        If e.RowIndex >= 0 Then dgvinfo.CurrentCell = dgvinfo(e.ColumnIndex, e.RowIndex) ' Mono raises CellClick before it selects the clicked row.
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub

        End If
        If e.RowIndex < 0 Then Exit Sub
        ' The clicked row is read through SelectedRows(0). The grid's FullRowSelect and
        ' MultiSelect = False keep the row selected above as the only selected row.
        ProjectNumber = dgvinfo.SelectedRows(0).Cells("Entry").Value
        If e.ColumnIndex = 0 Then
            ' Removing and then adding TabPage3 leaves it present exactly once, as the last page,
            ' whether or not it was already shown. SelectedTab then switches to it.
            TabControl1.TabPages.Remove(TabPage3)
            TabControl1.TabPages.Add(TabPage3)
            TabControl1.TabIndex = 1
            TabControl1.SelectedIndex = 1
            TabControl1.SelectedTab = TabPage3
            lblEntry.Text = dgvinfo.SelectedRows(0).Cells("Entry").Value
            txtProjectName.Text = dgvinfo.SelectedRows(0).Cells("ProgramTitle").Value
            txtProgramDetails.Text = dgvinfo.SelectedRows(0).Cells("ProgramDetails").Value
            txtDate.Text = dgvinfo.SelectedRows(0).Cells("ProgramDate").Value
            ' Hiding the save button makes this a view-only display of the row.
            btnHouseHold.Visible = False

        ElseIf e.ColumnIndex = 2 Then

            ANS = MessageBox.Show("Remove / Delete this Program information filed?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then
                If dataCnn2.State = ConnectionState.Open Then Else dataCnn2.Open()
                ' Entry together with BarangayID limits the delete to a single row of the current
                ' barangay.
                QUERY2 = "delete from `barangaydatabase`.`brgyprogram` where entry = @ID and BarangayID = @BarangayID; "
                dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
                dataCMD2.Parameters.Add(New MySqlParameter("@ID", dgvinfo.SelectedRows(0).Cells("Entry").Value))
                dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                DR2 = dataCMD2.ExecuteReader
                DR2.Close()
                dataCnn2.Close()
                Call ProgramList()
                MessageBox.Show("Successfully Removed / Updated!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        ElseIf e.ColumnIndex = 1 Then
            ANS = MessageBox.Show("Edit this Program information filed?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then
                TabControl1.TabPages.Remove(TabPage3)
                TabControl1.TabPages.Add(TabPage3)
                TabControl1.TabIndex = 1
                TabControl1.SelectedIndex = 1
                TabControl1.SelectedTab = TabPage3
                lblEntry.Text = dgvinfo.SelectedRows(0).Cells("Entry").Value
                txtProjectName.Text = dgvinfo.SelectedRows(0).Cells("ProgramTitle").Value
                txtProgramDetails.Text = dgvinfo.SelectedRows(0).Cells("ProgramDetails").Value
                txtDate.Text = dgvinfo.SelectedRows(0).Cells("ProgramDate").Value
                btnHouseHold.Visible = True
                ' Puts btnHouseHold into update mode, so its next click runs the UPDATE keyed by
                ' lblEntry.
                btnHouseHold.Text = "UPDATE PROGRAMS"
            End If

        ElseIf e.ColumnIndex = 3 Then
            ProjectNumber = dgvinfo.SelectedRows(0).Cells("Entry").Value
            ANS = MessageBox.Show("Also Save this as Appointment Information for Monitoring?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then
                If dataCnn2.State = ConnectionState.Open Then Else dataCnn2.Open()
                ' The appointment is built from the selected program: the title becomes the
                ' purpose, the program date becomes the appointment date, Details is fixed to '0',
                ' and the Entry links back through ProjectNumber. Barangay, municipality and
                ' province come from shared values set elsewhere.
                QUERY2 = "insert into `barangaydatabase`.`appointment` (Purpose, AppointmentDate, Details, ProjectNumber, Barangay, Municipality, Province, BarangayID) values  (@txtAppointmentPurpose, @AppointmentDate, @txtAppointmentDetails,@ProjectNumber,@Barangay,@Municipality,@Province, @BarangayID);"
                dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
                dataCMD2.Parameters.Add(New MySqlParameter("@txtAppointmentPurpose", dgvinfo.SelectedRows(0).Cells("ProgramTitle").Value))
                dataCMD2.Parameters.Add(New MySqlParameter("@AppointmentDate", dgvinfo.SelectedRows(0).Cells("ProgramDate").Value))
                dataCMD2.Parameters.Add(New MySqlParameter("@txtAppointmentDetails", "0"))
                dataCMD2.Parameters.Add(New MySqlParameter("@ProjectNumber", ProjectNumber))
                dataCMD2.Parameters.Add(New MySqlParameter("@Barangay", barangay_Public))
                dataCMD2.Parameters.Add(New MySqlParameter("@Municipality", municipality_Public))
                dataCMD2.Parameters.Add(New MySqlParameter("@Province", province_Public))
                dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                DR2 = dataCMD2.ExecuteReader
                MessageBox.Show("Successfully Save Appointment Information!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                DR2.Close()
                dataCnn2.Close()
                Call ProgramList()
            End If
        End If
    End Sub

    Private Sub dgvinfo_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvinfo.CellContentClick

    End Sub

    ''' <summary>
    ''' Copies the logo from frmBody, styles the grid, loads the list and hides the detail tab until
    ''' it is needed.
    ''' </summary>
    Private Sub frmPrograms_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        PictureBox5.Image = frmBody.pictureboxLogo.Image
        dgvinfo.AlternatingRowsDefaultCellStyle.BackColor = Color.Honeydew
        dgvinfo.RowTemplate.Height = 35
        Call ProgramList()
        TabControl1.TabPages.Remove(TabPage3)
        txtDate.Format = DateTimePickerFormat.Custom
        txtDate.CustomFormat = "yyyy-MM-dd"
        ' The year, month and day of ValidDateTime are joined with hyphens. The picker parses that
        ' text and shows it in the yyyy-MM-dd custom format set just above.
        txtDate.Text = ValidDateTime.Year & "-" & ValidDateTime.Month & "-" & ValidDateTime.Day
    End Sub

    ''' <summary>
    ''' Returning to the first tab reloads the list, so it shows changes made on the detail tab.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedIndex = 0 Then
            Call ProgramList()
        End If
    End Sub

    ''' <summary>
    ''' Opens the detail tab for a new program. The caption SAVE PROGRAMS makes btnHouseHold insert
    ''' instead of update, and making the button visible undoes the view-only state left by the
    ''' grid's column 0.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        TabControl1.TabPages.Remove(TabPage3)
        TabControl1.TabPages.Add(TabPage3)
        TabControl1.TabIndex = 1
        TabControl1.SelectedIndex = 1
        TabControl1.SelectedTab = TabPage3
        btnHouseHold.Visible = True
        btnHouseHold.Text = "SAVE PROGRAMS"
    End Sub
End Class
