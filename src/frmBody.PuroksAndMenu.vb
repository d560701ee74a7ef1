' Runs the main form's purok maintenance panel, its collapsible menu sections, and the buttons
' that open the other modules. Button5's caption holds the purok editing mode (add, save or
' update). Clicks on the purok grid switch that mode and copy the chosen row into the text fields
' and lblEntryPurok, which the update and delete statements then read. All database work shares
' dataCnn2, dataCMD2, DR2 and QUERY2: each handler opens the connection only when it is not
' already open, closes it before leaving, and filters every statement by BarangayID. Module
' buttons do nothing but warn while lblRole reads "Guest", and most of them run loading.exe from
' the startup folder and kill it when done.
Imports MySql.Data.MySqlClient
Partial Public Class frmBody
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The three captions "ADD PUROK INFORMATION", "SAVE PUROK INFORMATION" and "UPDATE PUROK
    ''' INFORMATION" are the only mode state and are compared as exact strings.
    ''' dgvPurokList2_CellClick sets the same captions, so any change to their wording must be made
    ''' in both places.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Entering add mode unlocks both fields and blanks them, so values loaded by an earlier
        ' grid click are not carried into a new purok.
        If Button5.Text = "ADD PUROK INFORMATION" Then
            Button5.Text = "SAVE PUROK INFORMATION"
            txtPurokLeader.Enabled = True
            txtPurokName.Enabled = True
            txtPurokLeader.Text = ""
            txtPurokName.Text = ""
        End If

        If Button5.Text = "SAVE PUROK INFORMATION" Then
            ' Only the purok name is required. The leader may be saved blank.
            If txtPurokName.Text = "" Then
                MessageBox.Show("Please Purok Name Status information!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtPurokName.Focus()
            Else
                ' The empty Then branch means the connection is opened only when it is closed,
                ' because opening an already open connection throws.
                If dataCnn2.State = ConnectionState.Open Then
                Else
                    dataCnn2.Open()
                End If
                ' The duplicate test is scoped to this barangay, so the same purok name may exist
                ' under a different BarangayID.
                QUERY2 = "select purok from `barangaydatabase`.`puroklist` WHERE purok = @Purok and BarangayID = @BarangayID;"
                dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
                dataCMD2.Parameters.Add(New MySqlParameter("@Purok", txtPurokName.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                DR2 = dataCMD2.ExecuteReader
                ' Any returned row counts as a duplicate. The reader and connection are closed
                ' before Exit Sub so the shared connection is left closed for the next handler
                ' that uses it.
                If DR2.Read Then
                    MessageBox.Show("Already assigned a Purok name " & txtPurokName.Text & ", Please use the Edit function instead!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    DR2.Close()
                    dataCnn2.Close()
                    Exit Sub
                End If
                ' The connection is closed here and reopened after the Yes/No dialog, so it is not
                ' held open while the user decides.
                DR2.Close()
                dataCnn2.Close()

                ANS = MessageBox.Show("Save this Purok Information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If ANS = vbYes Then
                    Dim proc As Process
                    ' The loading window is only an indicator. It runs as a separate process while
                    ' the insert executes and is killed right after.
                    proc = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")
                    If dataCnn2.State = ConnectionState.Open Then
                    Else
                        dataCnn2.Open()
                    End If
                    ' The entry column is not supplied. Update and delete later find a row by the
                    ' entry value that the grid shows after PurokList reloads it.
                    QUERY2 = "insert into `barangaydatabase`.`puroklist` (BarangayID, Purok, Leader) values  (@BarangayID, @Purok ,@txtPurokLeader);"
                    dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
                    dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                    dataCMD2.Parameters.Add(New MySqlParameter("@Purok", txtPurokName.Text))
                    dataCMD2.Parameters.Add(New MySqlParameter("@txtPurokLeader", txtPurokLeader.Text))

                    ' The insert runs through ExecuteReader. The reader carries no rows and is
                    ' closed after the success message.
                    DR2 = dataCMD2.ExecuteReader
                    proc.Kill()
                    MessageBox.Show("Successfully Save Purok Information!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    DR2.Close()
                    dataCnn2.Close()
                    ' Returns to add mode, reloads the lists through PurokList and locks both
                    ' fields again until the next add or edit.
                    Button5.Text = "ADD PUROK INFORMATION"
                    PurokList()
                    txtPurokLeader.Enabled = False
                    txtPurokName.Enabled = False

                    ' Maximizing and bringing the form forward puts it back on top after the
                    ' loading window has been killed.
                    Me.WindowState = FormWindowState.Maximized
                    Me.BringToFront()
                End If
            End If
        ElseIf Button5.Text = "UPDATE PUROK INFORMATION" Then
            ANS = MessageBox.Show("Update this Purok Information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then
                Dim proc As Process
                proc = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")
                If dataCnn2.State = ConnectionState.Open Then
                Else
                    dataCnn2.Open()
                End If
                ' Changes the row whose entry was copied into lblEntryPurok by the last grid
                ' click. The BarangayID condition keeps a row of another barangay from being
                ' changed even when its entry matches.
                QUERY2 = "Update `barangaydatabase`.`puroklist` set Purok = @Purok, Leader = @txtPurokLeader   where entry  = @entry and BarangayID = @BarangayID;"
                dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
                dataCMD2.Parameters.Add(New MySqlParameter("@Purok", txtPurokName.Text))
                ' The entry is passed as the label's text, so the value sent is whatever the
                ' grid's Entry cell held when it was copied.
                dataCMD2.Parameters.Add(New MySqlParameter("@entry", lblEntryPurok.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@txtPurokLeader", txtPurokLeader.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                DR2 = dataCMD2.ExecuteReader
                proc.Kill()
                MessageBox.Show("Successfully Save / Update Purok Information!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                DR2.Close()
                dataCnn2.Close()
                ' The button returns to add mode, so the next click starts a new purok.
                Button5.Text = "ADD PUROK INFORMATION"


                txtPurokLeader.Enabled = False
                txtPurokName.Enabled = False
                PurokList()
                Me.WindowState = FormWindowState.Maximized
                Me.BringToFront()
            End If
        End If


    End Sub

    ''' <summary>
    ''' Column 1 of this grid is the edit action and column 2 is the delete action. A click on any
    ''' other column only loads the row into the fields.
    ''' </summary>
    Private Sub dgvPurokList2_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvPurokList2.CellClick
        If e.RowIndex >= 0 Then dgvPurokList2.CurrentCell = dgvPurokList2(e.ColumnIndex, e.RowIndex) Else Exit Sub ' Mono raises CellClick before it selects the clicked row.
        ' Every click on a row first copies that row into the fields and
        ' lblEntryPurok, and the delete below reads its entry from there, so this copy has to come
        ' first.
        lblEntryPurok.Text = dgvPurokList2.SelectedRows(0).Cells("Entry").Value
        txtPurokName.Text = dgvPurokList2.SelectedRows(0).Cells("Purok").Value
        txtPurokLeader.Text = dgvPurokList2.SelectedRows(0).Cells("PurokLeader").Value

        ' Delete runs without the loading window. Afterwards the fields still show the removed
        ' row's values but are locked, and the button is back in add mode.
        If e.ColumnIndex = 2 Then
            ANS = MessageBox.Show("Remove / Delete this Purok information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then
                ' Same open-if-closed guard as in Button5_Click, so the shared connection is never
                ' opened twice.
                If dataCnn2.State = ConnectionState.Open Then
                Else
                    dataCnn2.Open()
                End If
                QUERY2 = "delete from `barangaydatabase`.`puroklist` where entry = @ID and BarangayID = @BarangayID; "
                dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
                dataCMD2.Parameters.Add(New MySqlParameter("@ID", lblEntryPurok.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                ' After the delete, PurokList runs before the message, so the removed row is
                ' already gone from the list when the user confirms.
                DR2 = dataCMD2.ExecuteReader
                DR2.Close()
                dataCnn2.Close()
                PurokList()
                MessageBox.Show("Successfully Removed / Updated!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                txtPurokLeader.Enabled = False
                txtPurokName.Enabled = False
                Button5.Text = "ADD PUROK INFORMATION"

            End If

        ElseIf e.ColumnIndex = 1 Then
            ' Answering Yes reloads the row into the fields, unlocks them and sets the update
            ' caption, so the next Button5 click runs the update branch. Answering No locks the
            ' fields and resets to add mode.
            ANS = MessageBox.Show("Edit this Purok information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then
                txtPurokName.Text = dgvPurokList2.SelectedRows(0).Cells("Purok").Value
                txtPurokLeader.Text = dgvPurokList2.SelectedRows(0).Cells("PuroklEADER").Value
                txtPurokName.Enabled = True
                txtPurokLeader.Enabled = True
                Button5.Text = "UPDATE PUROK INFORMATION"

            Else
                txtPurokLeader.Enabled = False
                txtPurokName.Enabled = False
                Button5.Text = "ADD PUROK INFORMATION"
            End If
        End If


    End Sub


    Private Sub dgvPurokList2_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvPurokList2.CellContentClick

    End Sub

    ''' <summary>
    ''' The leading "-" or "+" in the caption is both the indicator and the state. A height of 0
    ''' hides the panel and 45 shows it again, so the caption must stay exactly as the designer sets
    ''' it.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        If Label1.Text = "- Master Data" Then
            PanelMasterdataPanel.Height = 0
            Label1.Text = "+ Master Data"
        ElseIf Label1.Text = "+ Master Data" Then
            PanelMasterdataPanel.Height = 45
            Label1.Text = "- Master Data"
        End If
    End Sub

    ''' <summary>
    ''' Same toggle as Label1_Click, but the section opens to a height of 348. The compared captions
    ''' must match the designer's text character for character.
    ''' </summary>
    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click
        If Label11.Text = "- Brangay Tools Panel" Then
            PanelManagementPanel.Height = 0
            Label11.Text = "+ Brangay Tools Panel"
        ElseIf Label11.Text = "+ Brangay Tools Panel" Then
            PanelManagementPanel.Height = 348
            Label11.Text = "- Brangay Tools Panel"
        End If
    End Sub

    ''' <summary>
    ''' Each click switches between the management view (tabs 1–3 plus the officials list) and the
    ''' dashboard view (TabPage4 with the chart). The button text then names the other view.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        pnlAccount.Visible = False
        If lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            Dim proc As Process
            proc = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")

            ' PanelBarangaySetting is shown on every click, whichever view is chosen, and
            ' pnlAccount is hidden even for a guest.
            PanelBarangaySetting.Visible = True
            ' Whether TabPage4 is present tells which view is showing. TabPage4 is removed before
            ' tabs 1–3 are added, so the first one added is the page shown, and the caption then
            ' names the view the next click will switch to.
            If TabControl1.TabPages.Contains(TabPage4) Then
                Button1.Text = "            Dashboard"
                TabControl1.TabPages.Remove(TabPage4)
                TabControl1.TabPages.Add(TabPage1)
                TabControl1.TabPages.Add(TabPage2)
                TabControl1.TabPages.Add(TabPage3)
                BrgyOfficialList()

            Else
                Button1.Text = "            Management"
                TabControl1.TabPages.Remove(TabPage1)
                TabControl1.TabPages.Remove(TabPage2)
                TabControl1.TabPages.Remove(TabPage3)
                TabControl1.TabPages.Add(TabPage4)

                ' The chart's series and titles are removed before dashboard runs, so nothing from
                ' an earlier visit is left on the chart.
                Chart1.Series.Clear()
                Chart1.Titles.Clear()
                dashboard()
            End If


            If dataCnn2.State = ConnectionState.Open Then
            Else
                dataCnn2.Open()
            End If
            ' Runs in both views. It reads only the nnname column, the first Punong Barangay row
            ' of this barangay because of limit 1. When no row is found, txtBarangayCaptain keeps
            ' its previous text.
            QUERY2 = "select entry, Lname, Gname, Mname,CONCAT(Lname, ', ', Gname, ' ', Mname) AS nnname, Position, Status, Remarks, Contact, StartTerm, EndTerm, barangayname from `barangaydatabase`.`officials` WHERE POSITION = 'Punong Barangay' AND BarangayID = @BarangayID limit 1;"
            dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
            dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
            DR2 = dataCMD2.ExecuteReader
            If DR2.Read Then
                txtBarangayCaptain.Text = DR2.GetString("nnname")
            End If
            DR2.Close()
            dataCnn2.Close()

            Label27.Text = "BARANGAY SETUP"
            ' The loading window stays up through the tab switch, the list or chart load and the
            ' captain lookup, and is killed only after all of them finish.
            proc.Kill()
        End If


    End Sub


    ''' <summary>
    ''' Opens the resident form on its household page. TabPage4 is removed, and Button3 is shown
    ''' instead of Button2.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles btnHouseHold.Click
        If lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            Dim proc As Process
            proc = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")

            ' Closing the default form instance disposes it, so the following references get a new
            ' form with all its tab pages. That is why the page removed by the resident button is
            ' present again here.
            frmResident.Close()
            frmResident.WindowState = FormWindowState.Maximized
            frmResident.BringToFront()
            frmResident.Show()
            frmResident.TabControl1.TabIndex = 2
            frmResident.TabControl1.SelectedIndex = 2
            frmResident.TabControl1.SelectedTab = frmResident.TabPage2
            frmResident.TabControl1.TabPages.Remove(frmResident.TabPage4)
            frmResident.Button2.Visible = False
            frmResident.Button3.Visible = True
            ' Both lists are loaded even though only the household page remains visible.
            frmResident.houseHoldList()
            frmResident.ResidentList()

            proc.Kill()
        End If

    End Sub

    ''' <summary>
    ''' Mirror of the household button. It shows TabPage4 with Button2, removes TabPage2, and runs
    ''' without the loading window.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles btnResident.Click
        If lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            ' Same close-then-reference step as the household button, so TabPage2 exists again
            ' before it is removed.
            frmResident.Close()
            frmResident.WindowState = FormWindowState.Maximized
            frmResident.BringToFront()
            frmResident.Show()
            frmResident.TabControl1.TabIndex = 4
            frmResident.TabControl1.SelectedIndex = 4
            frmResident.TabControl1.SelectedTab = frmResident.TabPage4
            frmResident.TabControl1.TabPages.Remove(frmResident.TabPage2)
            frmResident.Button3.Visible = False
            frmResident.Button2.Visible = True
            frmResident.houseHoldList()
            frmResident.ResidentList()

        End If
    End Sub

    ''' <summary>
    ''' frmEstablishment is not closed first, so the same instance is reused across clicks. TabPage1
    ''' and TabPage3 are removed, leaving TabPage2, which is the page selected.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles btnEstablishment.Click
        If lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            Dim proc As Process
            proc = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")

            frmEstablishment.WindowState = FormWindowState.Maximized
            frmEstablishment.BringToFront()
            frmEstablishment.Show()

            frmEstablishment.TabControl1.TabIndex = 0
            frmEstablishment.TabControl1.SelectedIndex = 0
            frmEstablishment.TabControl1.SelectedTab = frmEstablishment.TabPage2
            frmEstablishment.TabControl1.TabPages.Remove(frmEstablishment.TabPage3)
            frmEstablishment.TabControl1.TabPages.Remove(frmEstablishment.TabPage1)

            frmEstablishment.EstablishmentList()
            proc.Kill()
        End If
    End Sub

    ''' <summary>
    ''' Opens the schedule form maximized for logged-in users, with the loading window shown while
    ''' it opens.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles btnCalendar.Click
        If lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            Dim proc As Process
            proc = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")

            frmSchedule.WindowState = FormWindowState.Maximized
            frmSchedule.BringToFront()
            frmSchedule.Show()
            proc.Kill()
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for the blotter form: the guest check, then the loading window around the Show
    ''' call.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles btnBlotter.Click
        If lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            Dim proc As Process
            proc = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")

            frmBlotter.WindowState = FormWindowState.Maximized
            frmBlotter.BringToFront()
            frmBlotter.Show()
            proc.Kill()
        End If
    End Sub

    ''' <summary>
    ''' This handler is wired to txtProgram's click, not to a control named Button11. It opens the
    ''' programs form the same way as the other module buttons.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles txtProgram.Click
        If lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            Dim proc As Process
            proc = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")

            frmPrograms.WindowState = FormWindowState.Maximized
            frmPrograms.BringToFront()
            frmPrograms.Show()
            proc.Kill()
        End If
    End Sub

    Private Sub Panel27_Paint(sender As Object, e As PaintEventArgs) Handles Panel27.Paint

    End Sub

    Private Sub Panel26_Paint(sender As Object, e As PaintEventArgs) Handles Panel26.Paint

    End Sub

    Private Sub Panel25_Paint(sender As Object, e As PaintEventArgs) Handles Panel25.Paint

    End Sub

    Private Sub Panel24_Paint(sender As Object, e As PaintEventArgs) Handles Panel24.Paint

    End Sub

    Private Sub Panel23_Paint(sender As Object, e As PaintEventArgs) Handles Panel23.Paint

    End Sub

    ''' <summary>
    ''' Only column 0 reacts. It shows the selected official's name, position, status, contact and
    ''' term dates in one message box built from the row's cells.
    ''' </summary>
    Private Sub dgvofficialList_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvofficialList.CellClick
        If e.RowIndex >= 0 Then dgvofficialList.CurrentCell = dgvofficialList(e.ColumnIndex, e.RowIndex) Else Exit Sub ' Mono raises CellClick before it selects the clicked row.
        If e.ColumnIndex = 0 Then
            MessageBox.Show("* * * * * * * * * * * * * * * * * * * * * * * * * * * * *" & vbNewLine & "* * * * * * Public Official Information * * * * * *" & vbNewLine & "* * * * * * * * * * * * * * * * * * * * * * * * * * * * *" & vbNewLine & "Name : " & vbTab & vbTab & dgvofficialList.SelectedRows(0).Cells("LNAME").Value & ", " & dgvofficialList.SelectedRows(0).Cells("GNAME").Value & " " & dgvofficialList.SelectedRows(0).Cells("MNAME").Value & "" & vbNewLine & "Position : " & vbTab & dgvofficialList.SelectedRows(0).Cells("Position").Value & vbNewLine & "Status : " & vbTab & vbTab & dgvofficialList.SelectedRows(0).Cells("Status").Value & "" & vbNewLine & "Contact : " & vbTab & dgvofficialList.SelectedRows(0).Cells("Contact").Value & vbNewLine & "Start Term : " & vbTab & dgvofficialList.SelectedRows(0).Cells("StartTerm").Value & "" & vbNewLine & "End Term : " & vbTab & dgvofficialList.SelectedRows(0).Cells("EndTerm").Value)

        End If
    End Sub

    Private Sub dgvofficialList_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvofficialList.CellContentClick

    End Sub

    Private Sub dgvPurokList_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvPurokList.CellClick
        ' Same guard as the other grids, so SelectedRows(0) below refers to the clicked row.
        If e.RowIndex >= 0 Then dgvPurokList.CurrentCell = dgvPurokList(e.ColumnIndex, e.RowIndex) Else Exit Sub ' Mono raises CellClick before it selects the clicked row.
        ' Only column 0 reacts. It shows the purok, its leader and the barangay, municipality and
        ' province columns of the clicked row.
        If e.ColumnIndex = 0 Then
            MessageBox.Show("* * * * * * * * * * * * * * * * * * * * * * * * * * * * *" & vbNewLine & "* * * * * * Barangay Purok Information * * * * * *" & vbNewLine & "* * * * * * * * * * * * * * * * * * * * * * * * * * * * *" & vbNewLine & "Purok Name : " & vbTab & dgvPurokList.SelectedRows(0).Cells("Purok").Value & vbNewLine & "PurokLeader : " & vbTab & dgvPurokList.SelectedRows(0).Cells("PurokLeader").Value & "" & vbNewLine & "Barangay : " & vbTab & dgvPurokList.SelectedRows(0).Cells("Barangay").Value & vbNewLine & "Municipality : " & vbTab & dgvPurokList.SelectedRows(0).Cells("Municipality").Value & "" & vbNewLine & "Province : " & vbTab & dgvPurokList.SelectedRows(0).Cells("Province").Value)

        End If
    End Sub

    Private Sub dgvPurokList_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvPurokList.CellContentClick

    End Sub

    ''' <summary>
    ''' Opens the announcement form maximized for logged-in users, with the loading window around
    ''' the Show call.
    ''' </summary>
    Private Sub btnAnnouncement_Click(sender As Object, e As EventArgs) Handles btnAnnouncement.Click
        If lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            Dim proc As Process
            proc = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")
            frmAnnouncement.WindowState = FormWindowState.Maximized
            frmAnnouncement.BringToFront()
            frmAnnouncement.Show()
            proc.Kill()
        End If
    End Sub

    ''' <summary>
    ''' Opens the SMS form the same way, refusing while lblRole reads "Guest".
    ''' </summary>
    Private Sub btnSMS_Click(sender As Object, e As EventArgs) Handles btnSMS.Click
        If lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            Dim proc As Process
            proc = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")

            frmSMS.WindowState = FormWindowState.Maximized
            frmSMS.BringToFront()
            frmSMS.Show()
            proc.Kill()
        End If
    End Sub
End Class
