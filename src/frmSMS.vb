' Lets a barangay user pick an announcement, choose residents or active officials as recipients,
' and queue SMS rows for them, all filtered by the shared BarangayID. Each list method opens the
' shared dataCnn if needed, fills a new DataTable through the shared DA and QUERY, sets up its
' grid's button column and binds the grid. A column-0 click on an announcement stores its Details
' and shows Panel7. A column-0 click on a person then inserts an sms row carrying that text and
' reloads the SMS grid. The send buttons only confirm and show a message box.
Imports MySql.Data.MySqlClient
Public Class frmSMS
    ''' <summary>
    ''' Holds the Details text of the announcement last picked in dgvAnnouncementList. It becomes
    ''' the Message of every sms row inserted from the person grid, and Button4 does not reset it.
    ''' </summary>
    Dim Details As String = ""
    ''' <summary>
    ''' Entry value of the row last clicked in dgvSMSList.
    ''' </summary>
    Dim entrySMS As String = ""
    Private Sub frmSMS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PictureBox5.Image = frmBody.pictureboxLogo.Image
        dgvinfo.AlternatingRowsDefaultCellStyle.BackColor = Color.Honeydew
        dgvinfo.RowTemplate.Height = 35

        dgvSMSList.AlternatingRowsDefaultCellStyle.BackColor = Color.Honeydew
        dgvSMSList.RowTemplate.Height = 35

        dgvAnnouncementList.AlternatingRowsDefaultCellStyle.BackColor = Color.Honeydew
        dgvAnnouncementList.RowTemplate.Height = 35

        dgvResidentList.AlternatingRowsDefaultCellStyle.BackColor = Color.Honeydew
        dgvResidentList.RowTemplate.Height = 35


        dgvSMSList.AlternatingRowsDefaultCellStyle.BackColor = Color.Honeydew
        dgvSMSList.RowTemplate.Height = 35

        Panel7.Visible = False

        ' BrgyOfficialList and ResidentListSearch both bind dgvResidentList, so after load the
        ' resident list is the one shown; Button6 and Button5 switch between the two lists.
        BrgyOfficialList()
        AnnouncementList()
        ResidentListSearch()
        SMSList()
    End Sub
    Sub SMSList()
        ' VB reads this as (State = Open) = False, so the connection opens only when it is not
        ' already open; every query method here uses the same test.
        If dataCnn.State = ConnectionState.Open = False Then dataCnn.Open()
        QUERY = "SELECT Contact, DateSent, Datefiled, Message, Barangay, Municipality, Province, ResidentNumber, Entry from `barangaydatabase`.`sms`  where BarangayID = @BarangayID ;"
        DA = New MySqlDataAdapter(QUERY, dataCnn)
        DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
        DT = New DataTable
        DA.Fill(DT)
        ' With UseColumnTextForButtonValue, each row's button shows the column Text instead of a
        ' cell value; Frozen keeps the column in place when the wide table scrolls sideways.
        SendSMS.UseColumnTextForButtonValue = True
        SendSMS.Text = "SEND"
        SendSMS.Frozen = True

        SMSRemove.UseColumnTextForButtonValue = True
        SMSRemove.Text = "REMOVE"
        SMSRemove.Frozen = True
        ' Fill has already copied all rows into DT, so the connection can close before the grid is
        ' bound.
        dataCnn.Close()
        dgvSMSList.DataSource = DT


    End Sub
    Sub ResidentListSearch()


        If dataCnn.State = ConnectionState.Open = False Then dataCnn.Open()
        ' The left join to additionalinfo_resident counts feedback rows per resident, and GROUP BY
        ' residentnumber collapses them to one row each. Because WHERE tests H.BarangayID,
        ' residents with no matching household row are dropped, as NULL never equals the
        ' parameter. The aliases Contact and Name match the cells read in
        ' dgvResidentList_CellClick.
        QUERY = "SELECT R.RESIDENTNUMBER, R.CONTACTNUMBER as Contact,Concat(R.LASTNAME, ', ', R.GIVENNAME, ' ', R.MIDDLENAME,' ', R.SUFFIX) as Name, count(I.RESIDENTID) as FEEDBACK_COUNT, R.LASTNAME, R.GIVENNAME, R.MIDDLENAME, R.SUFFIX, R.GENDER, R.BIRTHPLACE, R.BIRTHDATE, R.AGE,  R.EDUCATTAINMENT, R.CIVILSTATUS, R.NATIONALITY, R.TYPEOFMARRIAGE, R.OCCUPATION, R.OCCUPATION_TYPE, R.RELIGION, R.MEMBERSHIP,  R.SECTORAFFILIATION, R.DIALECT, R.VOTER, R.VACCINATED, R.VACCINE, MEMBER_4PS, R.ETHNICITY, R.CANCERPATIENT, R.TYPEOFCANCER,  R.DIABETIC, R.TUBERCULOSIS, R.DIALYSIS, R.HYPERTENSION, R.TYPEOFDISABILITY, R.HOUSEHOLDNUMBER, R.HEADOFTHEFAMILY, R.Entry  from `barangaydatabase`.`resident` R left join `barangaydatabase`.`additionalinfo_resident` I ON (R.Residentnumber = I.ResidentID)  left join `barangaydatabase`.`household` H on (R.householdnumber = H.Householdnumber)  where H.BarangayID = @BarangayID group by R.residentnumber;"
        DA = New MySqlDataAdapter(QUERY, dataCnn)
        DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
        DT = New DataTable
        DA.Fill(DT)
        ' Column1 belongs to dgvResidentList, so both the resident and official lists set it up
        ' the same way.
        Column1.UseColumnTextForButtonValue = True
        Column1.Text = "ADD"
        Column1.Frozen = True
        dgvResidentList.DataSource = DT

        dataCnn.Close()

    End Sub

    Sub BrgyOfficialList()
        If dataCnn.State = ConnectionState.Open = False Then dataCnn.Open()
        ' Only Active officials are listed. The constant 0 as residentnumber gives official rows a
        ' value for the ResidentNumber cell read on click, so an sms row queued for an official
        ' stores 0.
        QUERY = "SELECT Status, Contact,Concat(Lname, ', ', Gname, ' ', Mname) as Name, Lname, Gname, Mname, Position, StartTerm, EndTerm ,Remarks,entry, 0 as residentnumber from `barangaydatabase`.`officials` where  BarangayID = @BarangayID and Status = 'Active' ;"
        DA = New MySqlDataAdapter(QUERY, dataCnn)
        DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))

        DT = New DataTable
        DA.Fill(DT)
        Column1.UseColumnTextForButtonValue = True
        Column1.Text = "ADD"
        Column1.Frozen = True
        dgvResidentList.DataSource = DT

        ' Widths are looked up by column name, so these names must match the SELECT aliases; an
        ' unknown name returns Nothing and setting Width on it fails.
        dgvResidentList.Columns("Status").Width = 100
        dgvResidentList.Columns("Lname").Width = 150
        dgvResidentList.Columns("Gname").Width = 150
        dgvResidentList.Columns("Mname").Width = 150

        dgvResidentList.Columns("Contact").Width = 100
        dgvResidentList.Columns("Position").Width = 100
        dgvResidentList.Columns("StartTerm").Width = 100
        dgvResidentList.Columns("EndTerm").Width = 100

        dgvResidentList.Columns("Remarks").Width = 500

        dataCnn.Close()
    End Sub

    Sub AnnouncementList()
        If dataCnn.State = ConnectionState.Open = False Then dataCnn.Open()
        ' The aliases Title, Date and Details are the names used by the width settings below and
        ' by the CellClick handler.
        QUERY = "SELECT ProgramTitle As Title, ProgramDate as Date, ProgramDetails as Details, Status, Remarks, Entry from `barangaydatabase`.`brgyprogram`  where BarangayID = @BarangayID ;"
        DA = New MySqlDataAdapter(QUERY, dataCnn)
        DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
        DT = New DataTable
        DA.Fill(DT)
        AddToSMS.UseColumnTextForButtonValue = True
        AddToSMS.Text = "ADD"
        AddToSMS.Frozen = True
        dgvAnnouncementList.DataSource = DT


        dgvAnnouncementList.Columns("Title").Width = 250
        dgvAnnouncementList.Columns("Date").Width = 75
        dgvAnnouncementList.Columns("Details").Width = 700
        dgvAnnouncementList.Columns("Status").Width = 100
        dgvAnnouncementList.Columns("Remarks").Width = 250

        dataCnn.Close()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ResidentListSearch()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        BrgyOfficialList()
    End Sub

    Private Sub dgvAnnouncementList_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvAnnouncementList.CellClick
        ' Header clicks arrive with RowIndex -1 and exit here.
        If e.RowIndex >= 0 Then dgvAnnouncementList.CurrentCell = dgvAnnouncementList(e.ColumnIndex, e.RowIndex) Else Exit Sub ' Mono raises CellClick before it selects the clicked row.
        ' Only a click in column 0 picks the announcement; it shows Panel7 and keeps the row's
        ' Details for later inserts.
        If e.ColumnIndex = 0 Then
            Panel7.Visible = True
            Details = dgvAnnouncementList.SelectedRows(0).Cells("Details").Value
        End If
    End Sub

    Private Sub dgvAnnouncementList_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvAnnouncementList.CellContentClick

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' SelectedIndexChanged fires after the tab has already switched, so a Guest still sees the
        ' other tab, only without a reload.
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Tab 0 reloads the SMS list and any other tab reloads announcements; Panel7 is hidden on
        ' every non-Guest switch.
        If TabControl1.SelectedIndex = 0 Then
            SMSList()
        Else
            AnnouncementList()
        End If
        Panel7.Visible = False
    End Sub
    ''' <summary>
    ''' Recipient values captured from the clicked person row; Button4 clears them.
    ''' </summary>
    Dim contact As String = ""
    Dim personName As String = ""
    Dim residentnumber As String = ""

    Private Sub dgvResidentList_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvResidentList.CellClick
        If e.RowIndex >= 0 Then dgvResidentList.CurrentCell = dgvResidentList(e.ColumnIndex, e.RowIndex) ' Mono raises CellClick before it selects the clicked row.
        ' RowIndex is tested again here because the first If has no Else exit in this handler.
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 Then
            ' FullRowSelect with MultiSelect off keeps the clicked row, selected above, as the only
            ' selected one.
            personName = dgvResidentList.SelectedRows(0).Cells("Name").Value
            contact = dgvResidentList.SelectedRows(0).Cells("Contact").Value
            residentnumber = dgvResidentList.SelectedRows(0).Cells("ResidentNumber").Value
            ANS = MessageBox.Show("Add this Person to send announcement via SMS?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then

                If dataCnn2.State = ConnectionState.Open = False Then dataCnn2.Open()
                ' Datefiled is built on the server by joining CURDATE() and CURTIME() with a
                ' space; DateSent is written as 0. The place names come from the shared
                ' barangay_Public, municipality_Public and province_Public values.
                QUERY2 = "insert into `barangaydatabase`.`sms` (ResidentNumber, Contact, Message, Datefiled, DateSent, BarangayID, Name, Barangay, Municipality, Province) " &
                         "values  (@residentnumber,@contact,@Message,concat(curdate(),' ',curtime()),0,@BarangayID, @namename,@txtbarangayName,@municipality,@Province); "
                dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
                dataCMD2.Parameters.Add(New MySqlParameter("@residentnumber", residentnumber))
                dataCMD2.Parameters.Add(New MySqlParameter("@contact", contact))
                dataCMD2.Parameters.Add(New MySqlParameter("@Message", Details))
                dataCMD2.Parameters.Add(New MySqlParameter("@namename", personName))
                dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                dataCMD2.Parameters.Add(New MySqlParameter("@txtbarangayName", barangay_Public))
                dataCMD2.Parameters.Add(New MySqlParameter("@municipality", municipality_Public))
                dataCMD2.Parameters.Add(New MySqlParameter("@Province", province_Public))
                ' The insert runs through ExecuteReader; the reader is closed before the
                ' connection so dataCnn2 is free for later commands.
                DR2 = dataCMD2.ExecuteReader

                DR2.Close()
                dataCnn2.Close()

                ' Reloading SMSList shows the new row in the SMS grid right away.
                SMSList()
                MessageBox.Show("Successfully Saved / Updated!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If

    End Sub

    Private Sub dgvResidentList_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvResidentList.CellContentClick

    End Sub
    Private Sub dgvSMSList_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvSMSList.CellClick
        If e.RowIndex >= 0 Then dgvSMSList.CurrentCell = dgvSMSList(e.ColumnIndex, e.RowIndex) Else Exit Sub ' Mono raises CellClick before it selects the clicked row.
        ' Entry is read on any data-row click, before the column test.
        entrySMS = dgvSMSList.SelectedRows(0).Cells("Entry").Value

        ' Column 0 asks to confirm a single send; a Yes only shows a message box.
        If e.ColumnIndex = 0 Then
            ANS = MessageBox.Show("Send this Message?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then

                MessageBox.Show("Send to individual Message!")
            End If


        End If

    End Sub

    Private Sub dgvSMSList_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvSMSList.CellContentClick

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Guests are stopped here with the same role check as the tab handler.
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Confirming only shows a message box; no rows are read or changed.
        ANS = MessageBox.Show("Send this Message?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If ANS = vbYes Then

            MessageBox.Show("Send to All Message!")
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Hides Panel7 and clears the captured recipient values; Details and entrySMS keep theirs.
        Panel7.Visible = False
        residentnumber = ""
        contact = ""
        personName = ""
    End Sub
End Class
