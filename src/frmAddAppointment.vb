' Lets a user add and remove appointments for the current BarangayID in the MySQL appointment
' table, and lists that barangay's appointments in a grid. Loading the form sets up the date
' picker and grid, then fills the grid. The save button inserts a row built from the form fields.
' A click on grid column index 2 deletes the clicked row after confirmation and then reloads the
' list. Users whose role label reads Guest are stopped before any database work, and each database
' step runs loading.exe as a busy indicator that is killed afterwards.
Imports MySql.Data.MySqlClient

Public Class frmAddAppointment

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        ' The role is read from frmBody's label, so frmBody must already be loaded when this
        ' button is clicked.
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ANS = MessageBox.Show("Save this Appointment Information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If ANS = vbYes Then
            Dim LD As Process
            ' The indicator process is killed on both the success and the exception path.
            LD = Process.Start(Application.StartupPath & "\loading.exe")
            Try
                ' The AppointmentDate parameter comes from txtRealDate's text, which uses the
                ' yyyy-MM-dd custom format set in Load, rather than directly from txtDate.
                txtRealDate.Text = txtDate.Text
                If dataCnn2.State <> ConnectionState.Open Then dataCnn2.Open()
                ' ProjectNumber is always inserted as the literal '0', and Entry is not supplied
                ' by this statement.
                QUERY2 = "insert into `barangaydatabase`.`appointment` (Purpose, AppointmentDate, Details, ProjectNumber, BarangayID) values  (@txtAppointmentPurpose, @AppointmentDate, @txtAppointmentDetails,'0',@BarangayID);"
                dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
                dataCMD2.Parameters.Add(New MySqlParameter("@txtAppointmentDetails", txtAppointmentDetails.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@txtAppointmentPurpose", txtAppointmentPurpose.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@AppointmentDate", txtRealDate.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                ' The statement returns no rows, so the reader is closed at once, which lets the
                ' connection close.
                DR2 = dataCMD2.ExecuteReader
                DR2.Close()
                dataCnn2.Close()
                LD.Kill()
                MessageBox.Show("Successfully Save Appointment Information!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Button3.Text = "SAVE APPOINTMENT"
                Me.WindowState = FormWindowState.Maximized
                Me.BringToFront()
            Catch ex As Exception
                LD.Kill()
                MessageBox.Show("" & ex.Message & " ERROR APPOINT-1")
                dataCnn.Close()
            End Try
        End If
    End Sub
    Private Sub frmAddAppointment_Load(sender As Object, e As EventArgs) Handles Me.Load
        PictureBox5.Image = frmBody.pictureboxLogo.Image
        TabControl1.SelectedIndex = 0
        Me.MaximizeBox = False
        txtRealDate.Format = DateTimePickerFormat.Custom
        txtRealDate.CustomFormat = "yyyy-MM-dd"
        ' The parts are joined without padding, so month 3 and day 7 give "-3-7". The picker then
        ' shows the date in the yyyy-MM-dd format set just above.
        txtRealDate.Text = ValidDateTime.Year & "-" & ValidDateTime.Month & "-" & ValidDateTime.Day

        dgvinfo.AlternatingRowsDefaultCellStyle.BackColor = Color.Honeydew
        dgvinfo.RowTemplate.Height = 35

        AppointmentList()
    End Sub
    Sub AppointmentList()
        Dim LD As Process
        LD = Process.Start(Application.StartupPath & "\loading.exe")
        Try
            If dataCnn.State <> ConnectionState.Open Then dataCnn.Open()
            ' Entry is selected so the grid click handler can read each row's key from the "Entry"
            ' cell.
            QUERY = "SELECT Purpose, AppointmentDate, Details, ProjectNumber, Barangay, Municipality, Province, Entry from `barangaydatabase`.`appointment` where BarangayID = @BarangayID;"
            DA = New MySqlDataAdapter(QUERY, dataCnn)
            DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
            DT = New DataTable
            DA.Fill(DT)
            ' On each of these button columns, UseColumnTextForButtonValue shows the column's Text
            ' on every row, and Frozen keeps the column in view during horizontal scrolling.
            View.UseColumnTextForButtonValue = True
            View.Text = "VIEW"
            View.Frozen = True

            Edit.UseColumnTextForButtonValue = True
            Edit.Text = "EDIT"
            Edit.Frozen = True

            AppointmentRemove.UseColumnTextForButtonValue = True
            AppointmentRemove.Text = "REMOVE"
            AppointmentRemove.Frozen = True
            ' The bound columns take their names from the SELECT fields, which the width settings
            ' below look up by name.
            dgvinfo.DataSource = DT
            dgvinfo.Columns("Purpose").Width = 250
            dgvinfo.Columns("AppointmentDate").Width = 75
            dgvinfo.Columns("Details").Width = 700


            dataCnn.Close()
        Catch ex As Exception
            LD.Kill()
            MessageBox.Show("" & ex.Message & " ERROR APPOINT-2")
            DR.Close()
            dataCnn.Close()
            Exit Sub
        End Try
        LD.Kill()
    End Sub

    Private Sub dgvinfo_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvinfo.CellClick
        If e.RowIndex >= 0 Then dgvinfo.CurrentCell = dgvinfo(e.ColumnIndex, e.RowIndex) Else Exit Sub ' Mono raises CellClick before it selects the clicked row.


        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' With FullRowSelect and MultiSelect off, the clicked row selected above is SelectedRows(0).
        lblEntry.Text = dgvinfo.SelectedRows(0).Cells("Entry").Value
        ' Only index 2 runs a command. Clicks on indexes 0 and 1 just copy the row's Entry into
        ' lblEntry.
        If e.ColumnIndex = 0 Then
        ElseIf e.ColumnIndex = 1 Then
        ElseIf e.ColumnIndex = 2 Then
            Dim LD As Process
            LD = Process.Start(Application.StartupPath & "\loading.exe")
            Try
                ANS = MessageBox.Show("Remove / Delete this Appointment information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If ANS = vbYes Then
                    If dataCnn2.State <> ConnectionState.Open Then dataCnn2.Open()
                    ' Matching BarangayID as well as entry restricts the delete to rows of the
                    ' current barangay.
                    QUERY2 = "delete from `barangaydatabase`.`appointment` where entry = @ID and BarangayID = @BarangayID; "
                    dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
                    dataCMD2.Parameters.Add(New MySqlParameter("@ID", dgvinfo.SelectedRows(0).Cells("Entry").Value))
                    dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                    DR2 = dataCMD2.ExecuteReader
                    DR2.Close()
                    dataCnn2.Close()
                    LD.Kill()
                    ' The indicator is killed before the reload because AppointmentList starts its
                    ' own loading process and kills it itself.
                    AppointmentList()
                    MessageBox.Show("Successfully Removed / Updated!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    ' When the user declines, nothing is deleted and only the indicator is
                    ' stopped.
                    LD.Kill()
                End If
            Catch ex As Exception
                LD.Kill()
                MessageBox.Show("" & ex.Message & " ERROR APPOINT-3")
                DR.Close()
                dataCnn.Close()
            End Try
        End If
    End Sub

    Private Sub dgvinfo_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvinfo.CellContentClick

    End Sub
End Class
