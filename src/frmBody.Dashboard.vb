' Loads one barangay's setup row and its dashboard figures from a MySQL database into the main
' form, and sets up the form's tree menu, grids and login menu items. On load, the form styles its
' controls and reads the server's current time. It then reads the settings row whose Entry is '1'
' into labels and shared fields such as BarangayID, and calls dashboard, which runs a series of
' count queries and ends with LoadChart. PurokListNumber and BlotterList fill grids through a data
' adapter, and every dashboard, grid and chart query filters on the shared BarangayID, so the
' settings row has to be read first. Connections, commands, readers, adapters and query strings
' are shared fields: each step opens its connection only when it is not already open and closes it
' after its query.
Imports MySql.Data.MySqlClient
Imports System.Net.Mail
Imports System.Text
Imports System.Drawing
Imports MetroFramework
Imports System.Windows.Forms.DataVisualization.Charting

Partial Class frmBody
    Inherits System.Windows.Forms.Form

    Private Sub frmBody_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim LOADING As Process
        ' The process handle is kept so that this same loading window can be killed once the
        ' settings are read; dashboard starts and kills its own loading window afterwards.
        LOADING = Process.Start(Application.StartupPath & "\loading.exe")

        LoadOnlineDataBase()
        ' Upper casing makes these boxes change letters to capitals as they are typed, so names,
        ' terms and purok names reach the database in upper case.
        txtOfficialLname.CharacterCasing = CharacterCasing.Upper
        txtOfficialGname.CharacterCasing = CharacterCasing.Upper
        txtOfficialMname.CharacterCasing = CharacterCasing.Upper
        txtStartTerm.CharacterCasing = CharacterCasing.Upper
        txtEndterm.CharacterCasing = CharacterCasing.Upper
        txtPurokName.CharacterCasing = CharacterCasing.Upper

        ' Setting Parent moves each picture box into that panel's controls, so its Location is
        ' measured from the panel and it draws over the panel.
        PictureBox4.Parent = Panel31
        PictureBox5.Parent = Panel39
        PictureBoxDashBoard.Image = pictureboxLogo.Image
        PanelMasterdataPanel.Height = 45

        PanelManagementPanel.Height = 462
        PanelBarangaySetting.Visible = True
        ' The RowTemplate height only applies to rows created after it is set, so it is set here,
        ' before any grid is filled.
        dgvPurok.AlternatingRowsDefaultCellStyle.BackColor = Color.LightCyan
        dgvPurok.RowTemplate.Height = 35

        dgvofficialList.AlternatingRowsDefaultCellStyle.BackColor = Color.LightCyan
        dgvofficialList.RowTemplate.Height = 35

        dgvofficialList2.AlternatingRowsDefaultCellStyle.BackColor = Color.LightCyan
        dgvofficialList2.RowTemplate.Height = 35

        dgvPurokList.AlternatingRowsDefaultCellStyle.BackColor = Color.LightCyan
        dgvPurokList.RowTemplate.Height = 35

        dgvPurokList2.AlternatingRowsDefaultCellStyle.BackColor = Color.LightCyan
        dgvPurokList2.RowTemplate.Height = 35

        dgvOfficials.AlternatingRowsDefaultCellStyle.BackColor = Color.LightCyan
        dgvOfficials.RowTemplate.Height = 35

        dgvBlotter.AlternatingRowsDefaultCellStyle.BackColor = Color.LightCyan
        dgvBlotter.RowTemplate.Height = 35

        ' The official and purok entry boxes start disabled, so nothing can be typed into them
        ' when the form first shows.
        txtOfficialContact.Enabled = False
        txtOfficialLname.Enabled = False
        txtOfficialGname.Enabled = False
        txtOfficialMname.Enabled = False
        txtStartTerm.Enabled = False
        txtEndterm.Enabled = False
        txtstatus.Enabled = False
        txtPosition.Enabled = False
        txtPurokLeader.Enabled = False
        txtPurokName.Enabled = False
        Button5.Text = "ADD PUROK INFORMATION"

        Dim mainBrgy As TreeNode
        Dim mainMaster As TreeNode

        ' Two top-level nodes are built: Master Data with one child and Management Panel with six,
        ' in the order they appear.
        mainMaster = TreeView1.Nodes.Add("Master Data")
        mainMaster.Nodes.Add("Barangay Management")

        mainBrgy = TreeView1.Nodes.Add("Management Panel")
        mainBrgy.Nodes.Add("DashBoard")
        mainBrgy.Nodes.Add("Household Management")
        mainBrgy.Nodes.Add("Resident Management")
        mainBrgy.Nodes.Add("Establishment Management")
        mainBrgy.Nodes.Add("Barangay Blotter Panel")
        mainBrgy.Nodes.Add("Barangay Calendar of Events")

        'FOR Checking Days Running
        Try
            'FOR TODAY DATE

            If dataCnn.State = ConnectionState.Open Then
            Else
                ' The empty If branch leaves an already open connection as it is; the same
                ' open-only-if-closed pattern comes before every query in this file.
                dataCnn.Open()
            End If

            ' The date comes from the database server's clock, not this machine's, with or without
            ' a settings row.
            QUERY = "Select Now();"
            dataCMD = New MySqlCommand(QUERY, dataCnn)
            DR = dataCMD.ExecuteReader
            DR.Read()
            ' The single row's first column is converted with CDate and kept in ValidDateTime.
            ValidDateTime = CDate(DR(0))
            DR.Close()
            dataCnn.Close()

        Catch ex As Exception
            ' On any failure here the message is shown and the connection closed, and loading goes
            ' on with ValidDateTime holding whatever value it had before.
            MessageBox.Show(ex.Message)
            dataCnn.Close()
        End Try

        ' An empty AccntCode is the logged-out state that UserManagementToolStripMenuItem_Click
        ' checks for.
        AccntCode = ""

        If dataCnn2.State = ConnectionState.Open Then
        Else
            dataCnn2.Open()
        End If
        ' The query has no parameters and reads only the row whose Entry is '1'; limit 1 keeps the
        ' result to at most one row.
        QUERY2 = "select Entry, BarangayName, Province, BarangayContact,MUNICIPALITY , Globe, Smart, Landline from `barangaydatabase`.`barangaysettup` where Entry  = '1' limit 1;"
        dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
        DR2 = dataCMD2.ExecuteReader

        ' With no row, the text boxes, labels and shared fields keep their earlier values,
        ' BarangayID included. Every column read with GetString has to be non-null.
        If DR2.Read Then
            TXTmUNICIPALITY.Text = DR2.GetString("MUNICIPALITY")
            txtProvince.Text = DR2.GetString("Province")
            txtbarangayName.Text = DR2.GetString("BarangayName")
            txtGlobe.Text = DR2.GetString("Globe")
            txtSmart.Text = DR2.GetString("Smart")
            txtLandLiine.Text = DR2.GetString("Landline")
            ' For example, Globe "A", Smart "B" and Landline "C" give three lines: "Globe : A",
            ' "Smart : B" and "Landline : C".
            lblContact.Text = "Globe : " & txtGlobe.Text & vbNewLine & "Smart : " & txtSmart.Text & vbNewLine & "Landline : " & txtLandLiine.Text
            BarangayID = DR2.GetString("Entry")
            municipality_Public = DR2.GetString("MUNICIPALITY")
            province_Public = DR2.GetString("Province")
            barangay_Public = DR2.GetString("BarangayName")
            ' Each value is kept three ways: in the text boxes, in the _Public fields and in the
            ' Old fields. The two header labels are built from the Old fields, so BarangayName
            ' "X", MUNICIPALITY "Y" and Province "Z" show "X Y" and "Y, Z".
            OldMunicipality = DR2.GetString("MUNICIPALITY")
            OldProvince = DR2.GetString("Province")
            OldbaragayName = DR2.GetString("BarangayName")
            lblbranagayname.Text = OldbaragayName & " " & OldMunicipality
            lblbranagayAddress.Text = OldMunicipality & ", " & OldProvince

        End If
        DR2.Close()
        dataCnn2.Close()
        LOADING.Kill()
        ' dashboard runs only after BarangayID has been set from the settings row, because each of
        ' its queries binds that value.
        dashboard()

        Label27.Text = "DASHBOARD"
    End Sub
    ''' <summary>
    ''' Rebuilds the bar chart with one point per purok, in P.Entry order. The left join keeps
    ''' puroks that have no residents, and count(R.entry) gives them 0. ListBox1 receives the same
    ''' counts in the same order as the points, so the second loop can label point i from item i.
    ''' For example, puroks A with 12 residents and B with none give the points ("A", 12) and ("B",
    ''' 0), labelled "12" and "0".
    ''' </summary>
    Sub LoadChart()
        Chart1.Series.Clear()
        Chart1.Titles.Clear()
        seriesName = "Purok"
        Chart1.Series.Add(seriesName)
        ListBox1.Items.Clear()
        ' An angle of -90 draws the purok names on the X axis vertically.
        Chart1.ChartAreas(0).AxisX.LabelStyle.Angle = -90

        If dataCnn2.State = ConnectionState.Open Then
        Else
            dataCnn2.Open()
        End If
        ' Residents are matched to a purok by its Purok text, and only the purok list is filtered
        ' by BarangayID.
        QUERY2 = "SELECT P.Purok as Purok,count(R.entry) as Countt FROM `barangaydatabase`.`puroklist` P  left join `barangaydatabase`.`resident` R on (P.Purok = R.Purok)  where P.BarangayID =@BarangayID group by P.Purok order by P.Entry asc;"
        dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
        dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
        DR2 = dataCMD2.ExecuteReader

        While DR2.Read
            Chart1.Series(seriesName).Points.AddXY(DR2.GetString("Purok"), Convert.ToDouble(DR2.GetString("Countt")))
            ListBox1.Items.Add(DR2.GetString("Countt"))
        End While

        DR2.Close()
        dataCnn2.Close()

        Chart1.Series(seriesName).LabelBackColor = Color.Black
        Chart1.Series(seriesName).LabelForeColor = Color.White

        ' The loop bound is the ListBox1 count, which equals the point count because both were
        ' filled in the same read loop.
        For i As Integer = 0 To ListBox1.Items.Count - 1
            Chart1.Series(seriesName).Points(i).Label = CStr(Convert.ToDouble(ListBox1.Items(i)))
            Chart1.Series(seriesName).Points(i).Color = Color.DarkCyan
        Next
    End Sub
    ''' <summary>
    ''' Runs the same purok-and-resident count as LoadChart, but into the dgvPurok grid through a
    ''' data adapter on dataCnn, which is closed after the fill.
    ''' </summary>
    Sub PurokListNumber()

        Dim LOADING As Process
        LOADING = Process.Start(Application.StartupPath & "\loading.exe")

        If dataCnn.State = ConnectionState.Open Then
        Else
            dataCnn.Open()
        End If
        QUERY2 = "SELECT P.Purok as Purok,count(R.entry) as Countt FROM `barangaydatabase`.`puroklist` P  left join `barangaydatabase`.`resident` R on (P.Purok = R.Purok)  where P.BarangayID =@BarangayID group by P.Purok order by P.Entry asc;"
        DA = New MySqlDataAdapter(QUERY2, dataCnn)

        DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
        DT = New DataTable

        ' The grid is bound after Fill, so it makes its columns from the filled table (Mono makes
        ' none for columns added later); the widths below need the query aliases Purok and Countt
        ' unchanged.
        DA.Fill(DT)

        dgvPurok.DataSource = DT

        ' These column names are the Purok and Countt aliases from the query.
        dgvPurok.Columns("Purok").Width = 250
        dgvPurok.Columns("Countt").Width = 150

        dataCnn.Close()
        LOADING.Kill()

    End Sub
    ''' <summary>
    ''' Fills dgvBlotter with one row per blotter, because of group by blotterID. PersonInvolve
    ''' counts the non-null ResidentNameInvolve values in each group. DaysRunning is the number of
    ''' days from DateFiled to the server's current date; a case filed ten days ago shows 10.
    ''' </summary>
    Sub BlotterList()

        Dim LOADING As Process
        LOADING = Process.Start(Application.StartupPath & "\loading.exe")

        '////////////////////////////////////  DISPLAY COMPLAINTS ON THE GRID VIEW ////////////////////////////////////
        If dataCnn.State = ConnectionState.Open Then
        Else
            dataCnn.Open()
        End If

        QUERY = "SELECT BlotterID, Status, DateFiled, DateHappen, Complainant, Count(ResidentNameInvolve) as PersonInvolve,complaintAbout,  datediff(curdate(),DateFiled) as DaysRunning,Remarks, Entry from `barangaydatabase`.`blotter` where BarangayID = @BarangayID group by blotterID;"
        DA = New MySqlDataAdapter(QUERY, dataCnn)

        DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
        DT = New DataTable

        DA.Fill(DT)

        dgvBlotter.DataSource = DT

        ' Each column is looked up by its query alias, so the names here must match the select
        ' list.
        dgvBlotter.Columns("Remarks").Width = 500
        dgvBlotter.Columns("DateFiled").Width = 150
        dgvBlotter.Columns("Status").Width = 150
        dgvBlotter.Columns("Complainant").Width = 200
        dgvBlotter.Columns("DaysRunning").Width = 100
        ' Entry stays in the bound table and its rows but is hidden from view.
        dgvBlotter.Columns("Entry").Visible = False
        dataCnn.Close()

        LOADING.Kill()

    End Sub

    ''' <summary>
    ''' Fills the dashboard labels from nine queries on dataCnn2, each opened, read and closed in
    ''' turn, then draws the purok chart. Each query returns one aggregate row, and only the first
    ''' row's values are copied to the labels.
    ''' </summary>
    Sub dashboard()
        Dim LOADING As Process
        LOADING = Process.Start(Application.StartupPath & "\loading.exe")

        '===========================================================================================
        '===============               RESIDENT
        '===========================================================================================
        If dataCnn2.State = ConnectionState.Open Then
        Else
            dataCnn2.Open()
        End If

        'population----------------------------------------------------

        QUERY2 = "select if(count(*)=0,0,sum(if(Occupation = 'None' or Occupation = '0' or Occupation = '',0,1))) as Employed, " & _
                 " if(count(*)=0,0,sum(if(Occupation = 'None' or Occupation = '0' or Occupation = '',1,0))) as UnEmployed, " & _
                 " if(count(*)=0,0,sum(if(SectorAffiliation = 'Solo Parent',1,0))) as Solo_Parent " & _
                 " from `barangaydatabase`.`resident` where BarangayID = @BarangayID;"
        ' SUM over no rows gives NULL, so the if(count(*)=0,0,...) wrapper returns 0 instead,
        ' which GetString can read. Employed counts any Occupation other than 'None', '0' or ''. A
        ' NULL Occupation makes the condition NULL, so it counts as employed and not unemployed.
        dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
        dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
        DR2 = dataCMD2.ExecuteReader

        If DR2.Read Then
            lblEmployed.Text = DR2.GetString("Employed")
            lblUnemployed.Text = DR2.GetString("UnEmployed")
            lblSoloParent.Text = DR2.GetString("Solo_Parent")

        End If
        DR2.Close()
        dataCnn2.Close()

        If dataCnn2.State = ConnectionState.Open Then
        Else
            dataCnn2.Open()
        End If
        QUERY2 = "select if(count(*)=0,0,sum(if(SectorAffiliation = 'Solo Parent',1,0))) as Solo_Parent, " & _
         " if(count(*)=0,0,sum(if(FLOOR(DATEDIFF(CURRENT_DATE, BIRTHDATE) / 365) >= 60,1,0))) as Senior, " & _
         " if(count(*)=0,0,sum(if(FLOOR(DATEDIFF(CURRENT_DATE, BIRTHDATE) / 365) >= 11 and FLOOR(DATEDIFF(CURRENT_DATE, BIRTHDATE) / 365) <= 19,1,0))) as TEENAGER " & _
         " from `barangaydatabase`.`resident` where BarangayID = @BarangayID;"
        ' Age is the whole number of years from FLOOR(days since BIRTHDATE / 365): 60 or more is
        ' Senior, and 11 through 19 is a teenager. For example, 6935 days gives 19 and counts as a
        ' teenager, while 7300 days gives 20 and does not.
        dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
        dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
        DR2 = dataCMD2.ExecuteReader

        If DR2.Read Then
            ' This overwrites the Solo_Parent value set by the first query with the same
            ' expression's result.
            lblSoloParent.Text = DR2.GetString("Solo_Parent")
            lblSenior.Text = DR2.GetString("Senior")
            lblTeenager.Text = DR2.GetString("TEENAGER")
        End If
        DR2.Close()
        dataCnn2.Close()

        If dataCnn2.State = ConnectionState.Open Then
        Else
            dataCnn2.Open()
        End If
        QUERY2 = "select if(count(*)=0,0,sum(if(PWDStatus = 'YES',1,0))) as PWD, " & _
                " if(count(*)=0,0,sum(if(Indigency = 'YES',1,0))) as INDIGENT " & _
                " from `barangaydatabase`.`resident` where BarangayID = @BarangayID;"
        dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
        dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
        DR2 = dataCMD2.ExecuteReader

        If DR2.Read Then
            lblPWD.Text = DR2.GetString("PWD")
            lblIndigent.Text = DR2.GetString("INDIGENT")
        End If
        DR2.Close()
        dataCnn2.Close()
        '===========================================================================================
        '===============               RESIDENT STATUS
        '===========================================================================================

        If dataCnn2.State = ConnectionState.Open Then
        Else
            dataCnn2.Open()
        End If
        QUERY2 = "select if(count(*)=0,0,sum(if(status = 'Active',1,0))) as Active, " & _
                 " if(count(*)=0,0,sum(if(status = 'Inactive' or status = '0',1,0))) as Inactive, " & _
                 " if(count(*)=0,0,sum(if(status = 'Deceased',1,0))) as Deceased " & _
                 " from `barangaydatabase`.`resident` where BarangayID = @BarangayID;"
        ' Inactive counts both 'Inactive' and '0'. A status outside 'Active', 'Inactive', '0' and
        ' 'Deceased' is counted in none of the three labels.
        dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
        dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
        DR2 = dataCMD2.ExecuteReader

        If DR2.Read Then
            lblActive.Text = DR2.GetString("Active")
            lblInactive.Text = DR2.GetString("Inactive")
            lblDeceased.Text = DR2.GetString("Deceased")
        End If
        DR2.Close()
        dataCnn2.Close()
        '===========================================================================================
        '===============               RESIDENT VOTER
        '===========================================================================================
        If dataCnn2.State = ConnectionState.Open Then
        Else
            dataCnn2.Open()
        End If

        QUERY2 = "select Count(Entry) as CCC " & _
                 " from `barangaydatabase`.`resident` where BarangayID = @BarangayID;"
        dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
        dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
        DR2 = dataCMD2.ExecuteReader

        If DR2.Read Then
            ' The population is the count of non-null Entry values for the barangay.
            lblPopulation.Text = DR2.GetString("CCC")
        End If
        DR2.Close()
        dataCnn2.Close()

        If dataCnn2.State = ConnectionState.Open Then
        Else
            dataCnn2.Open()
        End If
        QUERY2 = "select ifnull(sum(if(voter = 'YES',1,0)),0) as Voter, " & _
                 "  ifnull(sum(if(voter = 'NO' or voter = '0' or voter is null or voter = '',1,0)),0) as NonVoter " & _
                 " from `barangaydatabase`.`resident` where BarangayID = @BarangayID;"
        ' ifnull turns the NULL sum into 0 when there are no residents. NonVoter also takes in
        ' NULL and empty values: residents marked YES, NO and NULL give Voter 1 and NonVoter 2.
        dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
        dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
        DR2 = dataCMD2.ExecuteReader

        If DR2.Read Then
            lblVoter.Text = DR2.GetString("Voter")
            lblnonVoter.Text = DR2.GetString("NonVoter")
        End If
        DR2.Close()
        dataCnn2.Close()

        '===========================================================================================
        '===============               HOUSEHOLD COUNT
        '===========================================================================================
        If dataCnn2.State = ConnectionState.Open Then
        Else
            dataCnn2.Open()
        End If

        QUERY2 = "select Count(Entry) as CCC " & _
                 " from `barangaydatabase`.`household` where BarangayID = @BarangayID;"
        dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
        dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
        DR2 = dataCMD2.ExecuteReader

        If DR2.Read Then
            lblHouseholdCount.Text = DR2.GetString("CCC")
        End If
        DR2.Close()
        dataCnn2.Close()

        '===========================================================================================
        '===============               ANNOUNCEMENT
        '===========================================================================================
        If dataCnn2.State = ConnectionState.Open Then
        Else
            dataCnn2.Open()
        End If

        QUERY2 = "select ProgramTitle, ProgramDate, ProgramDetails, Status, Remarks, Barangay, Municipality, Province, Application " & _
                 " from `barangaydatabase`.`brgyprogram` where application = 'ANNOUNCEMENT' and BarangayID = @BarangayID;"
        dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
        dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
        DR2 = dataCMD2.ExecuteReader

        ' Only the first announcement returned is shown, and the query has no ORDER BY. With no
        ' announcement, the label keeps its previous text.
        If DR2.Read Then
            lblAnnouncement.Text = "Title : " & DR2.GetString("ProgramTitle") & vbNewLine & _
                                    "Date : " & DR2.GetString("ProgramDate") & vbNewLine & _
                                    "Details : " & DR2.GetString("ProgramDetails")

        End If
        DR2.Close()
        dataCnn2.Close()

        '===========================================================================================
        '===============               PUROK COUNT
        '===========================================================================================
        If dataCnn2.State = ConnectionState.Open Then
        Else
            dataCnn2.Open()
        End If

        QUERY2 = "select Count(Entry) as CCC " & _
                 " from `barangaydatabase`.`puroklist` where BarangayID = @BarangayID;"
        dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
        dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
        DR2 = dataCMD2.ExecuteReader

        If DR2.Read Then
            lblpurokCount.Text = DR2.GetString("CCC")

        End If
        DR2.Close()
        dataCnn2.Close()

        ' LoadChart opens dataCnn2 again itself, since it was closed after the purok count.
        LoadChart()

        LOADING.Kill()
    End Sub

    ''' <summary>
    ''' The menu item's own text stands for the login state: "Log In" opens the login form and "Log
    ''' Out" asks first. Closing frmLogin before Show makes Show open a fresh default instance.
    ''' </summary>
    Private Sub LogInToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LogInToolStripMenuItem.Click
        If LogInToolStripMenuItem.Text = "Log In" Then
            frmLogin.Close()
            frmLogin.Show()

        ElseIf LogInToolStripMenuItem.Text = "Log Out" Then
            ANS = MessageBox.Show("Are you sure you want to Log Out?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then
                ' Logging out resets the labels to guest values and clears AccntCode, which puts
                ' the form back in the state it had after load.
                LogInToolStripMenuItem.Text = "Log In"
                lblRole.Text = "Guest"
                lblName.Text = "Guest"
                lblID.Text = "0000"
                lblStatus.Text = "0000"
                AccntCode = ""

            End If
        End If
    End Sub

    ''' <summary>
    ''' The user form opens only when lblRole reads Administrator. AccntCode "1" with any other role
    ''' passes the outer test but fails the inner one, so nothing happens. An empty code opens the
    ''' login form, and any other code shows the error: AccntCode "2" with role "Staff" gives the
    ''' message.
    ''' </summary>
    Private Sub UserManagementToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UserManagementToolStripMenuItem.Click
        If AccntCode = "1" Or lblRole.Text = "Administrator" Then
            If lblRole.Text = "Administrator" Then
                frmRegisterUser.Close()
                frmRegisterUser.Width = 1000
                frmRegisterUser.Height = 500
                frmRegisterUser.Show()

            End If

        ElseIf (AccntCode = "") Then
            frmLogin.Close()
            frmLogin.Show()

        Else
            MetroMessageBox.Show(Me, "Please Log in as Administrator!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
    ''' <summary>
    ''' Toggles the account panel. BringToFront is called only when showing it, so that it draws
    ''' above sibling controls.
    ''' </summary>
    Private Sub btnGO_Click(sender As Object, e As EventArgs) Handles btnGO.Click


        If pnlAccount.Visible = False Then
            pnlAccount.Visible = True
            pnlAccount.BringToFront()
        ElseIf pnlAccount.Visible = True Then
            pnlAccount.Visible = False
        End If
    End Sub
End Class
