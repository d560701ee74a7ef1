Imports BarangaySystem

''' <summary>
''' In the program and announcement grids a click passes a column index: 0 is VIEW, 1 EDIT, 2 REMOVE
''' and 3 ADD, the captions checked in the row-button test.
''' </summary>
Public Class ProgramsTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The appointment dialog is only hidden when it closes: drop it so the next test loads it anew.
        Run(Sub() Forms.frmAddAppointment = Nothing)
        Ui.Stop()
    End Sub

    ''' <summary>
    ''' Clicks a calendar day, which opens frmAddAppointment as a modal dialog; acts in the dialog
    ''' once it is on screen, closes it, and reports a failure seen inside it.
    ''' </summary>
    Private Sub InAppointmentDialog(day As Integer, action As Action)
        ' The dialog is read before the click, and the action and the close both act on this
        ' instance, which is only hidden between uses.
        Dim dialog = Forms.frmAddAppointment
        Dim failure As Exception = Nothing
        ' The day click blocks in the dialog's modal loop until the dialog closes. A Windows Forms
        ' timer ticks on the UI thread inside that loop, so it can run the action there, polling
        ' every 100 ms until the dialog is visible.
        Dim timer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   If Not dialog.Visible Then Return
                                   ' Stopping first keeps later ticks from running the action
                                   ' again.
                                   timer.Stop()
                                   Try
                                       action()
                                   Catch ex As Exception
                                       failure = ex
                                   Finally
                                       ' Closing in Finally lets the modal click return even when
                                       ' the action fails, so the test does not hang.
                                       dialog.Close()
                                   End Try
                               End Sub
        timer.Start()
        ' The day cell is found by its Tag, the day number; First throws if the shown month has no
        ' such day.
        Raise(Forms.frmSchedule.flDays.Controls.Cast(Of Control)().First(Function(c) CInt(c.Tag) = day), "OnClick", EventArgs.Empty)
        ' The inner exception is attached so the original assertion message and stack survive.
        If failure IsNot Nothing Then Throw New Exception("In the appointment dialog: " & failure.Message, failure)
    End Sub

    ''' <summary>Whether the process is the busy splash, loading.exe, which Mono runs as mono-sgen.</summary>
    Private Shared Function IsSplash(candidate As Process) As Boolean
        Try
            ' This reads /proc, so it works only on Linux; a Mono process's command line names the
            ' .exe it runs.
            Return IO.File.ReadAllText("/proc/" & candidate.Id & "/cmdline").Contains("loading.exe")
        Catch gone As IO.IOException
            ' A process can exit between being listed and having its file read, and it then counts
            ' as no splash.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' This returns the text of each link in a day's cell, in control order, which is how the
    ''' calendar shows that day's appointments.
    ''' </summary>
    Private Function Links(day As Integer) As String()
        Dim cell = Forms.frmSchedule.flDays.Controls.Cast(Of Control)().First(Function(c) CInt(c.Tag) = day)
        Return cell.Controls.OfType(Of LinkLabel)().Select(Function(l) l.Text).ToArray()
    End Function

    <Fact>
    Public Sub P1_ProgramsListAddViewEditRemove()
        ResetDatabase()
        Start()
        LogIn("ADMIN", "secret")

        Run(Sub()
                Forms.frmBody.txtProgram.PerformClick()
                Forms.frmPrograms.Button2.PerformClick()
                Forms.frmPrograms.txtProjectName.Text = "TREE PLANTING"
                Forms.frmPrograms.txtDate.Text = "2026-12-20"
                Forms.frmPrograms.txtProgramDetails.Text = "Bring seedlings"
            End Sub)
        ' The save raises a "Yes" confirmation and then an "OK" notice, and the replies are queued
        ' before the click in that order.
        Answer("Yes", "OK")
        Run(Sub() Forms.frmPrograms.btnHouseHold.PerformClick())
        Run(Sub()
                Dim grid = Forms.frmPrograms.dgvinfo
                Assert.Equal(1, grid.Rows.Count)
                Assert.Equal("TREE PLANTING", grid.Rows(0).Cells("ProgramTitle").Value)
                ' VIEW fills the form from row 0 and hides the save button.
                Raise(grid, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                Assert.Equal("Bring seedlings", Forms.frmPrograms.txtProgramDetails.Text)
                Assert.False(Forms.frmPrograms.btnHouseHold.Visible)
            End Sub)
        ' EDIT asks one confirmation before it fills the form for changes.
        Answer("Yes")
        Run(Sub()
                Raise(Forms.frmPrograms.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
                Forms.frmPrograms.txtProjectName.Text = "TREE PLANTING 2"
            End Sub)
        Answer("Yes", "OK")
        Run(Sub() Forms.frmPrograms.btnHouseHold.PerformClick())
        Run(Sub() Assert.Equal("TREE PLANTING 2", Forms.frmPrograms.dgvinfo.Rows(0).Cells("ProgramTitle").Value))
        ' The edit only renames the row, keeping its date and its 'PROGRAM' application value.
        Assert.Equal("2026-12-20", Sql("SELECT ProgramDate FROM brgyprogram WHERE ProgramTitle = 'TREE PLANTING 2' AND APPLICATION = 'PROGRAM'"))

        Answer("Yes", "OK")
        ' REMOVE confirms and then reports. Afterwards the grid and the table are both empty, and
        ' COUNT(*) comes back as a Long, hence 0L.
        Run(Sub() Raise(Forms.frmPrograms.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(2, 0)))
        Run(Sub() Assert.Equal(0, Forms.frmPrograms.dgvinfo.Rows.Count))
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM brgyprogram"))
    End Sub

    <Fact>
    Public Sub P2_ProgramCopiedToTheCalendar()
        ResetDatabase()
        Sql("INSERT INTO brgyprogram (ProgramTitle, ProgramDate, ProgramDetails, Status, Remarks, APPLICATION, BarangayID) VALUES ('FEEDING', '2026-12-05', 'Lugaw', 'FILED', '0', 'PROGRAM', 1)")
        Start()
        LogIn("ADMIN", "secret")

        Run(Sub() Forms.frmBody.txtProgram.PerformClick())
        Answer("Yes", "OK")
        ' ADD copies the program into the appointment table, linked by ProjectNumber to the
        ' program's Entry. The barangay name comes from the seeded barangay row.
        Run(Sub() Raise(Forms.frmPrograms.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(3, 0)))

        Assert.Equal("FEEDING|2026-12-05|SAN ROQUE", Sql("SELECT CONCAT(Purpose, '|', AppointmentDate, '|', Barangay) FROM appointment WHERE ProjectNumber = (SELECT Entry FROM brgyprogram)"))
    End Sub

    <Fact>
    Public Sub RowButtonsCaptionedAndActingOnTheClickedRowAfterAReload()
        ResetDatabase()
        Sql("INSERT INTO brgyprogram (ProgramTitle, ProgramDate, ProgramDetails, Status, Remarks, APPLICATION, BarangayID) VALUES ('FEEDING', '2026-12-05', 'a', 'FILED', '0', 'PROGRAM', 1), ('LIGHTS', '2026-12-06', 'b', 'FILED', '0', 'PROGRAM', 1), ('PARADE', '2026-12-07', 'c', 'FILED', '0', 'PROGRAM', 1)")
        Start()
        LogIn("ADMIN", "secret")

        Run(Sub()
                Forms.frmBody.txtProgram.PerformClick()
                Dim row = Forms.frmPrograms.dgvinfo.Rows(0)
                ' Every row carries the four button captions in columns 0 to 3.
                Assert.Equal({"VIEW", "EDIT", "REMOVE", "ADD"}, {row.Cells(0).Value, row.Cells(1).Value, row.Cells(2).Value, row.Cells(3).Value})
            End Sub)
        ' ADD reloads the list inside the click; the next click on the first row must act on it.
        Answer("Yes", "OK", "Yes", "OK")
        Run(Sub()
                ' ADD on row 2 (PARADE) reloads the list, then REMOVE acts on row 0 (FEEDING); the
                ' four replies cover both confirmations and both notices.
                Raise(Forms.frmPrograms.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(3, 2))
                Raise(Forms.frmPrograms.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(2, 0))
            End Sub)

        ' FEEDING is gone and only PARADE reached the calendar, so each click hit the intended
        ' row.
        Assert.Equal("LIGHTS,PARADE", Sql("SELECT GROUP_CONCAT(ProgramTitle ORDER BY ProgramTitle) FROM brgyprogram"))
        Assert.Equal("PARADE", Sql("SELECT GROUP_CONCAT(Purpose) FROM appointment"))
    End Sub

    <Fact>
    Public Sub A1_AnnouncementsListedOnOpenAddViewEditRemove()
        ResetDatabase()
        Sql("INSERT INTO brgyprogram (ProgramTitle, ProgramDate, ProgramDetails, Status, Remarks, APPLICATION, BarangayID) VALUES ('CLEAN UP', '2026-12-20', 'Bring brooms', 'FILED', '0', 'ANNOUNCEMENT', 1)")
        Start()
        LogIn("ADMIN", "secret")

        Run(Sub()
                Forms.frmBody.btnAnnouncement.PerformClick()
                Dim grid = Forms.frmAnnouncement.dgvinfo
                Assert.Equal(1, grid.Rows.Count)
                ' The announcement grid calls its title column Title, where the programs grid uses
                ' ProgramTitle.
                Assert.Equal("CLEAN UP", grid.Rows(0).Cells("Title").Value)
                Raise(grid, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                Assert.Equal("Bring brooms", Forms.frmAnnouncement.txtAnnouncementDetails.Text)
                ' After the view has filled the form, Button2 starts a new entry.
                Forms.frmAnnouncement.Button2.PerformClick()
                Forms.frmAnnouncement.txtAnnouncementName.Text = "VACCINATION"
                Forms.frmAnnouncement.txtDate.Text = "2026-12-28"
                Forms.frmAnnouncement.txtAnnouncementDetails.Text = "At the hall"
            End Sub)
        Answer("Yes", "OK")
        Run(Sub() Forms.frmAnnouncement.btnHouseHold.PerformClick())
        Run(Sub() Assert.Equal(2, Forms.frmAnnouncement.dgvinfo.Rows.Count))
        ' The new row is stored with APPLICATION 'ANNOUNCEMENT' and the typed date.
        Assert.Equal("At the hall", Sql("SELECT ProgramDetails FROM brgyprogram WHERE ProgramTitle = 'VACCINATION' AND APPLICATION = 'ANNOUNCEMENT' AND ProgramDate = '2026-12-28'"))

        Answer("Yes")
        Run(Sub()
                ' Row 0 is still CLEAN UP after the reload, so the edit and the later removal act
                ' on it and VACCINATION remains.
                Raise(Forms.frmAnnouncement.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
                Forms.frmAnnouncement.txtAnnouncementName.Text = "CLEAN UP DRIVE"
            End Sub)
        Answer("Yes", "OK")
        Run(Sub() Forms.frmAnnouncement.btnHouseHold.PerformClick())
        Run(Sub() Assert.Equal("CLEAN UP DRIVE", Forms.frmAnnouncement.dgvinfo.Rows(0).Cells("Title").Value))

        Answer("Yes", "OK")
        Run(Sub() Raise(Forms.frmAnnouncement.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(2, 0)))
        Run(Sub() Assert.Equal(1, Forms.frmAnnouncement.dgvinfo.Rows.Count))
        Assert.Equal("VACCINATION", Sql("SELECT GROUP_CONCAT(ProgramTitle) FROM brgyprogram"))
    End Sub

    <Fact>
    Public Sub A2_AnnouncementCopiedToTheCalendar()
        ResetDatabase()
        Sql("INSERT INTO brgyprogram (ProgramTitle, ProgramDate, ProgramDetails, Status, Remarks, APPLICATION, BarangayID) VALUES ('CLEAN UP', '2026-12-20', 'Bring brooms', 'FILED', '0', 'ANNOUNCEMENT', 1)")
        Start()
        LogIn("ADMIN", "secret")

        Run(Sub() Forms.frmBody.btnAnnouncement.PerformClick())
        Answer("Yes", "OK")
        Run(Sub() Raise(Forms.frmAnnouncement.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(3, 0)))

        ' For announcements only purpose and date are checked in the copied appointment.
        Assert.Equal("CLEAN UP|2026-12-20", Sql("SELECT CONCAT(Purpose, '|', AppointmentDate) FROM appointment WHERE ProjectNumber = (SELECT Entry FROM brgyprogram)"))
    End Sub

    <Fact>
    Public Sub AddAfterViewOrEditSavesANewRow()
        ResetDatabase()
        ' One program and one announcement; each is opened by EDIT or VIEW before Button2 starts a
        ' new entry.
        Sql("INSERT INTO brgyprogram (ProgramTitle, ProgramDate, ProgramDetails, Status, Remarks, APPLICATION, BarangayID) VALUES ('FEEDING', '2026-12-05', 'Lugaw', 'FILED', '0', 'PROGRAM', 1), ('CLEAN UP', '2026-12-20', 'Brooms', 'FILED', '0', 'ANNOUNCEMENT', 1)")
        Start()
        LogIn("ADMIN", "secret")

        ' The single "Yes" answers the EDIT confirmation on the program row.
        Answer("Yes")
        Run(Sub()
                Forms.frmBody.txtProgram.PerformClick()
                Raise(Forms.frmPrograms.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
                Forms.frmPrograms.Button2.PerformClick()
                Forms.frmPrograms.txtProjectName.Text = "LIGHTS"
                Forms.frmBody.btnAnnouncement.PerformClick()
                Raise(Forms.frmAnnouncement.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                Forms.frmAnnouncement.Button2.PerformClick()
                Forms.frmAnnouncement.txtAnnouncementName.Text = "CURFEW"
                ' Button2 makes the save button visible again even after a VIEW hid it.
                Assert.True(Forms.frmAnnouncement.btnHouseHold.Visible)
            End Sub)
        Answer("Yes", "OK", "Yes", "OK")
        Run(Sub()
                Forms.frmPrograms.btnHouseHold.PerformClick()
                Forms.frmAnnouncement.btnHouseHold.PerformClick()
            End Sub)

        ' Both saves insert new rows rather than overwriting the opened ones: FEEDING and CLEAN UP
        ' keep their titles and four rows exist.
        Assert.Equal("CLEAN UP,CURFEW,FEEDING,LIGHTS", Sql("SELECT GROUP_CONCAT(ProgramTitle ORDER BY ProgramTitle) FROM brgyprogram"))
    End Sub

    <Fact>
    Public Sub K1_CalendarMonthPreviousNextToday()
        ResetDatabase()
        ' DATE_SUB by one month and Date.AddMonths(-1) both clamp to the last day of the shorter
        ' month. For example, from March 31 both give February 28 or 29, so earlier.Day names the
        ' cell holding ASSEMBLY.
        Sql("INSERT INTO appointment (Purpose, AppointmentDate, Details, BarangayID) VALUES ('MEETING', CURDATE(), 'x', 1), ('ASSEMBLY', DATE_SUB(CURDATE(), INTERVAL 1 MONTH), 'y', 1)")
        Dim today As Integer = Date.Today.Day
        Dim earlier As Date = Date.Today.AddMonths(-1)
        Start()
        LogIn("ADMIN", "secret")

        Run(Sub()
                Forms.frmBody.btnCalendar.PerformClick()
                Dim calendar = Forms.frmSchedule
                Assert.Equal(Date.Today.ToString("MMMM, yyyy"), calendar.lblMonthandYear.Text)
                Assert.Equal({"MEETING"}, Links(today))
                ' Seven days to a week: the eighth cell starts the second row.
                Assert.Equal(calendar.flDays.Controls(0).Left, calendar.flDays.Controls(7).Left)
                ' LinkLabel2 steps back a month, LinkLabel3 forward and LinkLabel4 to the current
                ' month, so two forward steps from last month land on next month.
                Raise(calendar.LinkLabel2, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(calendar.LinkLabel2.Links(0)))
                Assert.Equal(earlier.ToString("MMMM, yyyy"), calendar.lblMonthandYear.Text)
                Assert.Equal({"ASSEMBLY"}, Links(earlier.Day))
                Raise(calendar.LinkLabel3, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(calendar.LinkLabel3.Links(0)))
                Raise(calendar.LinkLabel3, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(calendar.LinkLabel3.Links(0)))
                Assert.Equal(Date.Today.AddMonths(1).ToString("MMMM, yyyy"), calendar.lblMonthandYear.Text)
                Raise(calendar.LinkLabel4, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(calendar.LinkLabel4.Links(0)))
                Assert.Equal(Date.Today.ToString("MMMM, yyyy"), calendar.lblMonthandYear.Text)
                Assert.Equal({"MEETING"}, Links(today))
            End Sub)
    End Sub

    <Fact>
    Public Sub K2_AppointmentAddedOnADay()
        ResetDatabase()
        Start()
        LogIn("ADMIN", "secret")

        Run(Sub() Forms.frmBody.btnCalendar.PerformClick())
        Run(Sub()
                Dim dialog = Forms.frmAddAppointment
                InAppointmentDialog(12, Sub()
                                            ' Day 12 exists in every month, and the dialog fills
                                            ' its date as yyyy-MM-dd from the clicked day of the
                                            ' shown month.
                                            Assert.Equal(New Date(Date.Today.Year, Date.Today.Month, 12).ToString("yyyy-MM-dd"), dialog.txtDate.Text)
                                            dialog.txtAppointmentPurpose.Text = "BASKETBALL LEAGUE"
                                            dialog.txtAppointmentDetails.Text = "Opening"
                                            ' The replies are queued inside the action because the
                                            ' save's prompts appear while the dialog is open.
                                            Answer("Yes", "OK")
                                            dialog.Button3.PerformClick()
                                        End Sub)
                ' Once the dialog closes, the calendar cell for day 12 shows the new appointment.
                Assert.Equal({"BASKETBALL LEAGUE"}, Links(12))
            End Sub)
        Assert.Equal("Opening", Sql("SELECT Details FROM appointment WHERE Purpose = 'BASKETBALL LEAGUE' AND AppointmentDate = @p0", New Date(Date.Today.Year, Date.Today.Month, 12)))
    End Sub

    <Fact>
    Public Sub K3_AppointmentListAndRemove()
        ResetDatabase()
        Sql("INSERT INTO appointment (Purpose, AppointmentDate, Details, BarangayID) VALUES ('MEETING', CURDATE(), 'x', 1), ('ASSEMBLY', CURDATE(), 'y', 1)")
        Dim today As Integer = Date.Today.Day
        Start()
        LogIn("ADMIN", "secret")

        Run(Sub() Forms.frmBody.btnCalendar.PerformClick())
        Run(Sub()
                Dim dialog = Forms.frmAddAppointment
                InAppointmentDialog(today, Sub()
                                               ' Tab 1 lists the clicked day's appointments, here
                                               ' the two seeded for today.
                                               dialog.TabControl1.SelectedIndex = 1
                                               Assert.Equal(2, dialog.dgvinfo.Rows.Count)
                                               ' No removes nothing and leaves no busy splash behind.
                                               Answer("No")
                                               Raise(dialog.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(2, 0))
                                               ' Each mono-sgen process running loading.exe gets 5
                                               ' seconds to exit; if there are none, Assert.All
                                               ' passes on the empty set.
                                               Assert.All(Process.GetProcessesByName("mono-sgen").Where(AddressOf IsSplash), Sub(splash) Assert.True(splash.WaitForExit(5000)))
                                               Answer("Yes", "OK")
                                               ' Row 0 is MEETING, so removing it leaves ASSEMBLY
                                               ' in the dialog, the calendar cell and the table.
                                               Raise(dialog.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(2, 0))
                                               Assert.Equal(1, dialog.dgvinfo.Rows.Count)
                                               Assert.Equal("ASSEMBLY", dialog.dgvinfo.Rows(0).Cells("Purpose").Value)
                                           End Sub)
                Assert.Equal({"ASSEMBLY"}, Links(today))
            End Sub)
        Assert.Equal(1L, Sql("SELECT COUNT(*) FROM appointment"))

        ' A list the database refuses shows its error once, and the dialog still opens.
        Messages.Clear()
        WithoutTable("appointment", Sub() Run(Sub() InAppointmentDialog(today, Sub() Assert.True(Forms.frmAddAppointment.Visible))))
        ' Messages was cleared first, so only this opening counts, and exactly one message may
        ' carry ERROR APPOINT-2.
        Assert.Single(Messages, Function(m) m.Contains("ERROR APPOINT-2"))
    End Sub

    <Fact>
    Public Sub S1_S2_AnnouncementQueuedForAResidentAndAnOfficial()
        ResetDatabase()
        Sql("INSERT INTO brgyprogram (ProgramTitle, ProgramDate, ProgramDetails, Status, Remarks, APPLICATION, BarangayID) VALUES ('CLEAN UP', '2026-12-20', 'Bring brooms', 'FILED', '0', 'ANNOUNCEMENT', 1)")
        Sql("INSERT INTO household (HOUSEHOLDNUMBER, BarangayID) VALUES ('1000001', 1)")
        Sql("INSERT INTO resident (RESIDENTNUMBER, LASTNAME, GIVENNAME, MIDDLENAME, SUFFIX, CONTACTNUMBER, HOUSEHOLDNUMBER, BarangayID) VALUES ('2026-0001', 'CRUZ', 'JUAN', 'D', '', '09171112222', '1000001', 1)")
        ' Of the two officials only the Active one is expected in the list and in the queue.
        Sql("INSERT INTO officials (Lname, Gname, Mname, Position, Status, Contact, BarangayID) VALUES ('REYES', 'ANA', 'B', 'KAGAWAD', 'Active', '09183334444', 1), ('LIM', 'BEN', 'C', 'KAGAWAD', 'Inactive', '09185556666', 1)")
        Start()
        LogIn("ADMIN", "secret")

        Run(Sub()
                Forms.frmBody.btnSMS.PerformClick()
                Forms.frmSMS.TabControl1.SelectedIndex = 1
                ' Tab 1 lists announcements; clicking row 0 picks CLEAN UP and shows Panel7.
                Raise(Forms.frmSMS.dgvAnnouncementList, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                Assert.True(Forms.frmSMS.Panel7.Visible)
                ' Button5 lists residents and Button6 officials, one row each here.
                Forms.frmSMS.Button5.PerformClick()
                Assert.Equal(1, Forms.frmSMS.dgvResidentList.Rows.Count)
            End Sub)
        Answer("Yes", "OK")
        ' Clicking a recipient row, answered Yes and then OK, queues the announcement's details
        ' for that contact.
        Run(Sub() Raise(Forms.frmSMS.dgvResidentList, "OnCellClick", New DataGridViewCellEventArgs(0, 0)))
        Run(Sub()
                Forms.frmSMS.Button6.PerformClick()
                Assert.Equal(1, Forms.frmSMS.dgvResidentList.Rows.Count)
            End Sub)
        Answer("Yes", "OK")
        Run(Sub() Raise(Forms.frmSMS.dgvResidentList, "OnCellClick", New DataGridViewCellEventArgs(0, 0)))

        Run(Sub()
                Forms.frmSMS.TabControl1.SelectedIndex = 0
                Dim queue = Forms.frmSMS.dgvSMSList
                Assert.Equal(2, queue.Rows.Count)
                ' The queue follows insertion order, resident first and official second. Each row
                ' carries the barangay, municipality and province of the seeded barangay.
                Assert.Equal({"09171112222", "09183334444"}, {queue.Rows(0).Cells("Contact").Value, queue.Rows(1).Cells("Contact").Value})
                Assert.Equal("SAN ROQUE", queue.Rows(0).Cells("Barangay").Value)
                Assert.Equal("CALAMBA", queue.Rows(1).Cells("Municipality").Value)
                Assert.Equal("LAGUNA", queue.Rows(1).Cells("Province").Value)
            End Sub)
        ' The official's row gets ResidentNumber '0', so the two rows ordered by Entry read
        ' "2026-0001,0".
        Assert.Equal("2026-0001,0", Sql("SELECT GROUP_CONCAT(ResidentNumber ORDER BY Entry) FROM sms WHERE Message = 'Bring brooms'"))
    End Sub

    <Fact>
    Public Sub S3_SendOneAndSendAllOnlyConfirm()
        ResetDatabase()
        ' One queued message whose DateSent is '0'.
        Sql("INSERT INTO sms (ResidentNumber, Contact, Name, Message, Datefiled, DateSent, BarangayID) VALUES ('0', '09183334444', 'REYES, ANA B', 'Bring brooms', '2026-12-15 08:00:00', '0', 1)")
        Start()
        LogIn("ADMIN", "secret")

        Run(Sub() Forms.frmBody.btnSMS.PerformClick())
        Answer("Yes", "OK", "Yes", "OK")
        Run(Sub()
                ' Clicking column 0 of the queue sends one message and Button2 sends all; each
                ' asks "Yes" and then shows an "OK" notice.
                Raise(Forms.frmSMS.dgvSMSList, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                Forms.frmSMS.Button2.PerformClick()
            End Sub)

        Assert.Contains(": Send to individual Message!", Messages)
        Assert.Contains(": Send to All Message!", Messages)
        ' Neither action changes DateSent, which stays '0'.
        Assert.Equal("0", Sql("SELECT DateSent FROM sms"))
    End Sub
End Class
