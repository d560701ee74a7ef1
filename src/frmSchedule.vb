' Draws a month calendar as a 42-cell grid of day panels and fills each cell with that month's
' appointments read from MySQL. On load the panels are built once and kept in listflDay; each
' month change then relabels them and reloads appointments for currentDate's month. A day lands in
' a cell by its day number plus the weekday offset of the month's first day, and both labels and
' appointment links use this same index. Clicking a cell that holds a day opens the
' add-appointment dialog with that date, then redraws the month.
Imports MySql.Data.MySqlClient
Imports System.Data

Public Class frmSchedule

    ''' <summary>
    ''' Cells are kept in creation order, so index 0 is the top-left cell of the grid.
    ''' </summary>
    Dim listflDay As New List(Of FlowLayoutPanel)
    Dim currentDate As DateTime = Date.Today

    Dim startDateMonth As String
    Dim endDateMonth As String

    Private Sub frmSchedule_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.PictureBox5.Image = frmBody.pictureboxLogo.Image
        ' Forty-two cells are six rows of seven, enough for any month: a 31-day month whose first
        ' cell is 7 ends at index 36. The panels must exist before DisplayCurrentDate indexes
        ' listflDay.
        GenerateDatPanel(42)
        DisplayCurrentDate()
        Me.MaximizeBox = False
    End Sub


    Private Function GetFirstDayofWeekOFCurrentDate() As Integer
        Dim FirstDayofCurrentDate As New DateTime(currentDate.Year, currentDate.Month, 1)
        ' DayOfWeek is 0 for Sunday, so adding 1 gives a 1-based start cell; a month starting on
        ' Wednesday returns 4, and day 1 goes to listflDay(3).
        Return CInt(FirstDayofCurrentDate.DayOfWeek) + 1
    End Function
    Private Function GettotalDayofCurrentDate() As Integer
        Dim firstDayofCurrentDate As New DateTime(currentDate.Year, currentDate.Month, 1)
        ' Moving to the first of the next month and back one day gives the last day, e.g. 29 for
        ' February in a leap year.
        Return firstDayofCurrentDate.AddMonths(1).AddDays(-1).Day()
    End Function

    Private Sub DisplayCurrentDate()
        lblMonthandYear.Text = currentDate.ToString("MMMM, yyyy")
        Dim startdayatFLnumber = GetFirstDayofWeekOFCurrentDate()
        Dim totalDays = GettotalDayofCurrentDate()
        AddLabelDaytoFLDay(startdayatFLnumber, totalDays)
        ' Appointments are added after the labels because relabelling clears every panel and would
        ' remove them.
        addAppointmentToFLDay(startdayatFLnumber)
    End Sub
    Private Sub prevMonth()
        currentDate = currentDate.AddMonths(-1)
        DisplayCurrentDate()
    End Sub
    Private Sub Today()
        currentDate = Date.Today
        DisplayCurrentDate()
    End Sub
    Private Sub nextMonth()
        currentDate = currentDate.AddMonths(1)
        DisplayCurrentDate()
    End Sub
    Private Sub GenerateDatPanel(ByVal totalDays As Integer)
        flDays.Controls.Clear()
        For i = 1 To totalDays
            Dim flDay As New FlowLayoutPanel
            flDay.Name = "flDay" & i
            ' The grid width is split into seven columns, less 6 pixels each so that seven panels
            ' fit on one row.
            flDay.Size = New Size(flDays.Width \ 7 - 6, 73)
            flDay.BackColor = Color.White
            flDay.BorderStyle = BorderStyle.FixedSingle
            flDay.Cursor = Cursors.Hand
            flDay.AutoScroll = True
            ' Every cell gets this handler, and AddNewAppointment ignores cells whose Tag is 0.
            AddHandler flDay.Click, AddressOf AddNewAppointment
            flDays.Controls.Add(flDay)
            listflDay.Add(flDay)
        Next

    End Sub
    Private Sub AddLabelDaytoFLDay(ByVal startDayatFLNumber As Integer, ByVal totalDaysInMonth As Integer)
        'Reset FL before adding New Days
        For Each fl In listflDay
            fl.Controls.Clear()
            ' A Tag of 0 marks a cell outside the month; cells inside the month get their day
            ' number below.
            fl.Tag = 0
        Next
        For i = 1 To totalDaysInMonth
            Dim lblDay As New Label
            lblDay.Name = "lblDay" & i
            lblDay.AutoSize = False
            lblDay.TextAlign = ContentAlignment.MiddleRight
            lblDay.Size = New Size(121, 24)
            lblDay.Text = i
            lblDay.Font = New Font("Segoe UI", 8)
            listflDay(i - 1 + (startDayatFLNumber - 1)).Tag = i
            listflDay(i - 1 + (startDayatFLNumber - 1)).Controls.Clear()
            listflDay(i - 1 + (startDayatFLNumber - 1)).Controls.Add(lblDay)
        Next
    End Sub
    Private Sub AddNewAppointment(ByVal sender As Object, ByVal e As EventArgs)
        ' The Tag holds the day number that AddLabelDaytoFLDay stored.
        Dim DayNumberSender As Integer = DirectCast(sender, FlowLayoutPanel).Tag
        If DayNumberSender <> 0 Then
            frmAddAppointment.txtDate.Value = New DateTime(currentDate.Year, currentDate.Month, CInt(DirectCast(sender, FlowLayoutPanel).Tag))
            frmAddAppointment.txtAppointmentPurpose.Text = ""
            frmAddAppointment.txtAppointmentDetails.Text = ""
            frmAddAppointment.ShowDialog()
            ' Redraws the month so a saved appointment appears in its cell.
            DisplayCurrentDate()
        End If
    End Sub
    Private Sub addAppointmentToFLDay(ByVal startDayAtFLNumber As Integer)
        ' A helper program from the application folder runs while the query executes and is killed
        ' on both exit paths.
        Dim loading As Process = Process.Start(Application.StartupPath & "\loading.exe")
        Dim startDateofCurrentDate As New DateTime(currentDate.Year, currentDate.Month, 1)
        Dim endDayofCurrentDate As DateTime = startDateofCurrentDate.AddMonths(1).AddDays(-1)

        'Start Date.
        If startDateofCurrentDate.Date.Month.ToString.Count = 1 Then
            startDateMonth = "0" & startDateofCurrentDate.Date.Month
        Else
            startDateMonth = startDateofCurrentDate.Date.Month
        End If


        If endDayofCurrentDate.Date.Month.ToString.Count = 1 Then
            endDateMonth = "0" & endDayofCurrentDate.Date.Month
        Else
            endDateMonth = endDayofCurrentDate.Date.Month
        End If

        Try
            If dataCnn.State <> ConnectionState.Open Then dataCnn.Open()
            QUERY = "SELECT AppointmentDate,Purpose,Details,Entry FROM barangaydatabase.appointment where AppointmentDate between @startDate and @endDate and BarangayID = @BarangayID order by AppointmentDate asc;"
            dataCMD = New MySqlCommand(QUERY, dataCnn)
            dataCMD.Parameters.Add(New MySqlParameter("@startDate", startDateofCurrentDate.Date.Year & "-" & startDateMonth & "-01"))
            ' The end bound is the month's last day, e.g. day 30 for a 30-day month, and BETWEEN
            ' includes both bounds.
            dataCMD.Parameters.Add(New MySqlParameter("@endDate", endDayofCurrentDate.Date.Year & "-" & endDateMonth & "-" & endDayofCurrentDate.Day))
            dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
            DR = dataCMD.ExecuteReader

            While DR.Read
                ' The parsed day number selects the cell with the same offset formula used for the
                ' labels.
                Dim separatedDate As DateTime = System.DateTime.Parse(DR.GetString("AppointmentDate"))
                Dim AppointmentLink As New LinkLabel

                AppointmentLink.Name = "Link" & DR.GetString("Entry").ToString
                AppointmentLink.Text = DR.GetString("Purpose").ToString

                listflDay(separatedDate.Day - 1 + (startDayAtFLNumber - 1)).Controls.Add(AppointmentLink)
                AppointmentLink.Font = New Font("Segoe UI", 8)
            End While
            DR.Close()
            dataCnn.Close()

        Catch ex As MySqlException
            ' On a database error the process is killed, the error is shown and the method
            ' returns, so the Kill below is skipped.
            loading.Kill()
            MessageBox.Show(ex.Message & vbCrLf & " Error in Appointment Checker!")
            DR.Close()
            dataCnn.Close()

            Exit Sub
        End Try

        loading.Kill()

    End Sub

    ''' <summary>
    ''' The three links move currentDate back a month, forward a month, or to today, and each
    ''' redraws the grid.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        prevMonth()
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        nextMonth()
    End Sub
    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Today()
    End Sub

    Private Function GetfirstDayofCurrentDate() As Integer
        Dim firstDayofCurrentDate As New DateTime(currentDate.Year, currentDate.Month, 1)
        Return CInt(firstDayofCurrentDate.DayOfWeek) + 1
    End Function
    Private Function getTotalofCurrentDate() As Integer
        Dim firstDayofCurrentDate As New DateTime(currentDate.Year, currentDate.Month, 1)

        Return firstDayofCurrentDate.AddDays(-1).Day
    End Function

End Class
