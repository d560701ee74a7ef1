' Adds, edits, shows and deletes rows of the officials table for the current BarangayID, using one
' button whose caption acts as a state machine and a grid whose clicked column picks the action.
' Button2 moves from ADD to SAVE (insert) and back. A grid click on column 1 puts it into UPDATE,
' which rewrites the text fields and then the image of the row whose entry key the grid click left
' in lblEntry. The handlers share form-level fields (ANS, QUERY/QUERY2, dataCnn/dataCnn2, DR/DR2,
' arrImage, BarangayID). Each write starts loading.exe, kills it when done, then calls
' BrgyOfficialList to reload the grid.
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms.ReportParameter
Imports BarangaySystem.Database

Partial Public Class frmBody
    Inherits System.Windows.Forms.Form

#Region "Barangay Official"

    ''' <summary>
    ''' The caption of Button2 decides the action, so this one handler serves as "new", "save" and
    ''' "update". For example, a click while the caption reads SAVE with an empty given name only
    ''' warns and focuses that box; nothing is written and the caption stays SAVE, so the next click
    ''' tries again.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Starting a new entry unlocks and blanks the eight text fields. PictureBox3 and txtSector
        ' are neither cleared nor unlocked here, so whatever they already hold is what the insert
        ' stores.
        If Button2.Text = "ADD BARANGAY OFFICIAL INFORMATION" Then
            txtOfficialContact.Enabled = True
            txtOfficialLname.Enabled = True
            txtOfficialGname.Enabled = True
            txtOfficialMname.Enabled = True
            txtStartTerm.Enabled = True
            txtEndterm.Enabled = True
            txtstatus.Enabled = True
            txtPosition.Enabled = True
            txtOfficialContact.Text = ""
            txtOfficialLname.Text = ""
            txtOfficialGname.Text = ""
            txtOfficialMname.Text = ""
            txtStartTerm.Text = ""
            txtEndterm.Text = ""
            txtstatus.Text = ""
            txtPosition.Text = ""
            Button2.Text = "SAVE BARANGAY OFFICIAL INFORMATION"
        ElseIf txtOfficialGname.Text = "" Then
            MessageBox.Show("Please enter Given Name information!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtOfficialGname.Focus()
        ElseIf txtOfficialLname.Text = "" Then
            MessageBox.Show("Please enter Last Name information!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtOfficialLname.Focus()
        ElseIf txtOfficialMname.Text = "" Then
            MessageBox.Show("Please enter Middle Name information!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtOfficialMname.Focus()
        ElseIf txtstatus.Text = "" Then
            MessageBox.Show("Please enter Status information!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtstatus.Focus()
        ElseIf Button2.Text = "SAVE BARANGAY OFFICIAL INFORMATION" Then
            ' Answering No exits with the caption still SAVE, so the fields stay unlocked and the
            ' typed values are kept for another try.
            ANS = MessageBox.Show("Save this Barangay Official Information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then
                ' The helper program is looked up in the application's own folder and is killed
                ' again once the insert finishes or the image step fails.
                Dim LOADING As Process = Process.Start(Application.StartupPath & "\loading.exe")
                'save image file
                Try
                    ' The picture is re-encoded as JPEG into memory and its bytes are kept in the
                    ' shared arrImage field for the Image parameter. If PictureBox3 holds no
                    ' image, calling Save on Nothing throws, the catch shows the error, and no row
                    ' is inserted.
                    Dim mstream As New System.IO.MemoryStream()
                    Me.PictureBox3.Image.Save(mstream, System.Drawing.Imaging.ImageFormat.Jpeg)
                    arrImage = mstream.GetBuffer()
                    mstream.Close()
                Catch myerror As Exception
                    LOADING.Kill()
                    MessageBox.Show(myerror.Message & vbCrLf & " Error Image!")
                    If DR IsNot Nothing Then DR.Close()
                    dataCnn.Close()
                    Exit Sub
                End Try
                ' An already open connection is reused rather than opened a second time, which
                ' would throw.
                If dataCnn2.State <> ConnectionState.Open Then
                    dataCnn2.Open()
                End If
                'command
                QUERY2 = "insert into `barangaydatabase`.`officials` (Lname, Gname, Mname, Position, Status, Remarks, Contact, StartTerm, EndTerm, BarangayID, Image, Sector) values  (@Lname, @Gname, @Mname, @Position, @Status, @Remarks, @Contact, @StartTerm, @EndTerm,@BarangayID, @ImageFile, @Sector);"
                dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
                dataCMD2.Parameters.Add(New MySqlParameter("@Lname", txtOfficialLname.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@Gname", txtOfficialGname.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@Mname", txtOfficialMname.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@Position", txtPosition.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@Status", txtstatus.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@Remarks", "0"))
                dataCMD2.Parameters.Add(New MySqlParameter("@Contact", txtOfficialContact.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@EndTerm", txtEndterm.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@StartTerm", txtStartTerm.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                dataCMD2.Parameters.Add(New MySqlParameter("@ImageFile", arrImage))
                dataCMD2.Parameters.Add(New MySqlParameter("@Sector", txtSector.Text))
                ' The insert runs through ExecuteReader, so the reader has to be closed before
                ' dataCnn2 can run another command.
                DR2 = dataCMD2.ExecuteReader
                'end
                'close loading
                LOADING.Kill()
                MessageBox.Show("Successfully Save Barangay Official Information!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                DR2.Close()
                dataCnn2.Close()
                'end
                Button2.Text = "ADD BARANGAY OFFICIAL INFORMATION"
                Call BrgyOfficialList()
                txtOfficialContact.Enabled = False
                txtOfficialLname.Enabled = False
                txtOfficialGname.Enabled = False
                txtOfficialMname.Enabled = False
                txtStartTerm.Enabled = False
                txtEndterm.Enabled = False
                txtstatus.Enabled = False
                txtPosition.Enabled = False
                ' Maximizing and raising the form brings it back in front of the loading window
                ' that was just killed.
                Me.WindowState = FormWindowState.Maximized
                Me.BringToFront()
            Else
                Exit Sub
            End If

        ElseIf Button2.Text = "UPDATE BARANGAY OFFICIAL INFORMATION" Then
            ' Reached only after a grid click in the edit column has set the caption to UPDATE and
            ' loaded lblEntry with that row's key.
            ANS = MessageBox.Show("Update this Barangay Official Information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then
                Dim LOADING As Process = Process.Start(Application.StartupPath & "\loading.exe")
                If dataCnn2.State <> ConnectionState.Open Then
                    dataCnn2.Open()
                End If
                'command
                QUERY2 = "Update `barangaydatabase`.`officials` set Lname = @Lname, Gname = @Gname, Mname = @Mname, Position = @Position, Status = @Status, Contact = @Contact, StartTerm = @StartTerm, EndTerm = @EndTerm   where entry  = @entry and BarangayID = @BarangayID;"
                dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
                dataCMD2.Parameters.Add(New MySqlParameter("@Lname", txtOfficialLname.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@Gname", txtOfficialGname.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@Mname", txtOfficialMname.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@Position", txtPosition.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@Status", txtstatus.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@Contact", txtOfficialContact.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@EndTerm", txtEndterm.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@StartTerm", txtStartTerm.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@entry", lblEntry.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                ' The text update is finished and its connection closed before the image step
                ' starts. If the image step then fails, the text changes are already saved.
                DR2 = dataCMD2.ExecuteReader
                DR2.Close()
                dataCnn2.Close()
                'end
                'update image file
                Try
                    ' The image goes through the second set of shared objects (dataCnn, dataCMD,
                    ' DR, QUERY), again keyed by entry and BarangayID. As on save, an empty
                    ' PictureBox3 throws and lands in the catch.
                    Dim mstream As New System.IO.MemoryStream()
                    Me.PictureBox3.Image.Save(mstream, System.Drawing.Imaging.ImageFormat.Jpeg)
                    arrImage = mstream.GetBuffer()
                    mstream.Close()
                    'save image file
                    If dataCnn.State <> ConnectionState.Open Then
                        dataCnn.Open()
                    End If
                    'command
                    QUERY = "Update barangaydatabase.officials set Image = @ImageFile  where BarangayID = @BarangayID and entry = @entry;"
                    dataCMD = New MySqlCommand(QUERY, dataCnn)
                    dataCMD.Parameters.Add(New MySqlParameter("@entry", lblEntry.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                    dataCMD.Parameters.Add(New MySqlParameter("@ImageFile", arrImage))
                    DR = dataCMD.ExecuteReader
                    'end
                    DR.Close()
                    dataCnn.Close()
                Catch myerror As Exception
                    LOADING.Kill()
                    MessageBox.Show(myerror.Message & vbCrLf & " Error Image!")
                    If DR IsNot Nothing Then DR.Close()
                    dataCnn.Close()
                    Exit Sub
                End Try
                'end
                'close loading
                LOADING.Kill()
                ' Success leaves the form in the same state as after an insert: caption ADD,
                ' fields locked, grid reloaded.
                MessageBox.Show("Successfully Save / Update Barangay Official Information!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Button2.Text = "ADD BARANGAY OFFICIAL INFORMATION"
                txtOfficialContact.Enabled = False
                txtOfficialLname.Enabled = False
                txtOfficialGname.Enabled = False
                txtOfficialMname.Enabled = False
                txtStartTerm.Enabled = False
                txtEndterm.Enabled = False
                txtstatus.Enabled = False
                txtPosition.Enabled = False
                Call BrgyOfficialList()
                Me.WindowState = FormWindowState.Maximized
                Me.BringToFront()
            Else
                Exit Sub
            End If

        End If

    End Sub

    ''' <summary>
    ''' A click on a header (row index below zero) is ignored. Every other click first selects that
    ''' row, so SelectedRows(0) below refers to the clicked row.
    ''' </summary>
    Private Sub dgvofficialList2_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvofficialList2.CellClick
        If e.RowIndex >= 0 Then dgvofficialList2.CurrentCell = dgvofficialList2(e.ColumnIndex, e.RowIndex) Else Exit Sub ' Mono raises CellClick before it selects the clicked row.
        ' A click on a row loads that row into locked fields for viewing, and
        ' the column clicked picks the action: 0 shows details, 1 edits and 2 deletes.
        lblEntry.Text = dgvofficialList2.SelectedRows(0).Cells("Entry").Value
        txtOfficialContact.Enabled = False
        txtOfficialLname.Enabled = False
        txtOfficialGname.Enabled = False
        txtOfficialMname.Enabled = False
        txtStartTerm.Enabled = False
        txtEndterm.Enabled = False
        txtstatus.Enabled = False
        txtPosition.Enabled = False
        ' Position is not copied here, so txtPosition keeps its previous value unless the edit
        ' column is clicked.
        txtOfficialContact.Text = dgvofficialList2.SelectedRows(0).Cells("Contact").Value
        txtOfficialLname.Text = dgvofficialList2.SelectedRows(0).Cells("Lname").Value
        txtOfficialGname.Text = dgvofficialList2.SelectedRows(0).Cells("Gname").Value
        txtOfficialMname.Text = dgvofficialList2.SelectedRows(0).Cells("Mname").Value
        txtStartTerm.Text = dgvofficialList2.SelectedRows(0).Cells("StartTerm").Value
        txtEndterm.Text = dgvofficialList2.SelectedRows(0).Cells("EndTerm").Value
        txtstatus.Text = dgvofficialList2.SelectedRows(0).Cells("Status").Value
        ' The show column writes the same values again and, since the inner test repeats the outer
        ' one, always pops up a summary built from the row's cells.
        If e.ColumnIndex = 0 Then
            txtOfficialContact.Text = dgvofficialList2.SelectedRows(0).Cells("Contact").Value
            txtOfficialLname.Text = dgvofficialList2.SelectedRows(0).Cells("Lname").Value
            txtOfficialGname.Text = dgvofficialList2.SelectedRows(0).Cells("Gname").Value
            txtOfficialMname.Text = dgvofficialList2.SelectedRows(0).Cells("Mname").Value
            txtStartTerm.Text = dgvofficialList2.SelectedRows(0).Cells("StartTerm").Value
            txtEndterm.Text = dgvofficialList2.SelectedRows(0).Cells("EndTerm").Value
            txtstatus.Text = dgvofficialList2.SelectedRows(0).Cells("Status").Value
            If e.ColumnIndex = 0 Then
                MessageBox.Show("* * * * * * * * * * * * * * * * * * * * * * * * * * * * *" & vbCrLf _
                                & "* * * * * *" & " " & "Public Official Information" & " " & "* * * * * *" & vbCrLf _
                                & "* * * * * * * * * * * * * * * * * * * * * * * * * * * * *" & vbCrLf &
                                 "Name : " & vbTab & vbTab & dgvofficialList2.SelectedRows(0).Cells("LNAME").Value & ", " & dgvofficialList2.SelectedRows(0).Cells("GNAME").Value & " " & dgvofficialList2.SelectedRows(0).Cells("MNAME").Value & "" & vbCrLf _
                                 & "Position : " & vbTab & dgvofficialList2.SelectedRows(0).Cells("Position").Value & vbCrLf _
                                 & "Status : " & vbTab & vbTab & dgvofficialList2.SelectedRows(0).Cells("Status").Value & "" & vbCrLf _
                                 & "Contact : " & vbTab & dgvofficialList2.SelectedRows(0).Cells("Contact").Value & vbCrLf _
                                 & "Start Term : " & vbTab & dgvofficialList2.SelectedRows(0).Cells("StartTerm").Value & "" & vbCrLf _
                                 & "End Term : " & vbTab & dgvofficialList2.SelectedRows(0).Cells("EndTerm").Value)

            End If
        ElseIf e.ColumnIndex = 2 Then
            ' Only MySqlException is caught here. The delete uses the second connection and
            ' removes at most the row matching both the entry key and the current barangay.
            ANS = MessageBox.Show("Remove / Delete this Barangay Official information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then
                Dim LOADING As Process = Process.Start(Application.StartupPath & "\loading.exe")
                Try
                    If dataCnn2.State <> ConnectionState.Open Then
                        dataCnn2.Open()
                    End If
                    'command
                    QUERY2 = "delete from `barangaydatabase`.`officials` where entry = @ID and BarangayID = @BarangayID; "
                    dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
                    dataCMD2.Parameters.Add(New MySqlParameter("@ID", lblEntry.Text))
                    dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                    DR2 = dataCMD2.ExecuteReader
                    DR2.Close()
                    dataCnn2.Close()
                Catch ex As MySqlException
                    LOADING.Kill()
                    MessageBox.Show(ex.Message & vbCrLf & " Error Official delete!")
                    dataCnn2.Close()
                    Exit Sub
                End Try
                'end
                'close loading
                LOADING.Kill()
                'end
                Call BrgyOfficialList()
                MessageBox.Show("Successfully Removed / Updated!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Button2.Text = "ADD BARANGAY OFFICIAL INFORMATION"
                txtOfficialContact.Enabled = False
                txtOfficialLname.Enabled = False
                txtOfficialGname.Enabled = False
                txtOfficialMname.Enabled = False
                txtStartTerm.Enabled = False
                txtEndterm.Enabled = False
                txtstatus.Enabled = False
                txtPosition.Enabled = False
            Else
                Exit Sub
            End If

        ElseIf e.ColumnIndex = 1 Then
            ' Answering Yes copies all eight values, this time including Position, unlocks the
            ' fields and sets the caption to UPDATE. The next Button2 click then validates and
            ' runs the update branch. Answering No puts the button back to ADD and locks the
            ' fields.
            ANS = MessageBox.Show("Edit this Barangay Official information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then
                txtOfficialContact.Text = dgvofficialList2.SelectedRows(0).Cells("Contact").Value
                txtOfficialLname.Text = dgvofficialList2.SelectedRows(0).Cells("Lname").Value
                txtOfficialGname.Text = dgvofficialList2.SelectedRows(0).Cells("Gname").Value
                txtOfficialMname.Text = dgvofficialList2.SelectedRows(0).Cells("Mname").Value
                txtStartTerm.Text = dgvofficialList2.SelectedRows(0).Cells("StartTerm").Value
                txtEndterm.Text = dgvofficialList2.SelectedRows(0).Cells("EndTerm").Value
                txtstatus.Text = dgvofficialList2.SelectedRows(0).Cells("Status").Value
                txtPosition.Text = dgvofficialList2.SelectedRows(0).Cells("Position").Value
                txtOfficialContact.Enabled = True
                txtOfficialLname.Enabled = True
                txtOfficialGname.Enabled = True
                txtOfficialMname.Enabled = True
                txtStartTerm.Enabled = True
                txtEndterm.Enabled = True
                txtstatus.Enabled = True
                txtPosition.Enabled = True
                Button2.Text = "UPDATE BARANGAY OFFICIAL INFORMATION"
            Else
                Button2.Text = "ADD BARANGAY OFFICIAL INFORMATION"
                txtOfficialContact.Enabled = False
                txtOfficialLname.Enabled = False
                txtOfficialGname.Enabled = False
                txtOfficialMname.Enabled = False
                txtStartTerm.Enabled = False
                txtEndterm.Enabled = False
                txtstatus.Enabled = False
                txtPosition.Enabled = False
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Left empty; all grid click handling is in CellClick.
    ''' </summary>
    Private Sub dgvofficialList2_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvofficialList2.CellContentClick

    End Sub

    ''' <summary>
    ''' Marking every key press as handled throws away typed characters, so this box only shows text
    ''' that code puts into it.
    ''' </summary>
    Private Sub txtBarangayCaptain_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtBarangayCaptain.KeyPress
        e.Handled = True
    End Sub

    Private Sub txtBarangayCaptain_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtBarangayCaptain.TextChanged

    End Sub

    Private Sub txtPosition_Click(sender As Object, e As System.EventArgs) Handles txtPosition.Click

    End Sub

    ''' <summary>
    ''' Left empty; the chosen position matters only when Button2 reads txtPosition.Text during a
    ''' save or update.
    ''' </summary>
    Private Sub txtPosition_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles txtPosition.SelectedIndexChanged

    End Sub

#End Region


End Class
