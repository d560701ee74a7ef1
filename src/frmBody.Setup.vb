' Drives the main window's navigation and its barangay settings panel. Clicking a tree node opens
' another form, preset to one mode and with this window minimized. The settings panel is filled
' from the shared `*_Public` values and a query for the Punong Barangay, and its grids are loaded
' by `BrgyOfficialList` and `PurokList`. `Button3` saves the settings by first checking whether a
' `barangaysettup` row exists for `BarangayID`, then updating it or inserting a new one and
' reading it back. Every query goes through shared connection, command, reader and table
' variables, and each list loader starts `loading.exe` before its query and kills it afterwards.
Imports System.IO
Imports MySql.Data.MySqlClient
Partial Public Class frmBody
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only selections made with the mouse do anything; keyboard or code-driven selections fall
    ''' through the Select Case. Each branch is chosen by the exact text of the selected node, so a
    ''' renamed node silently stops opening its form.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        Select Case e.Action
            Case TreeViewAction.ByMouse
                If TreeView1.SelectedNode.Text = "Resident Management" Then
                    ' The form is closed and shown again on each click so the tab, button and list
                    ' setup below is applied again on every selection.
                    frmResident.Close()
                    frmResident.Show()
                    ' TabIndex only changes the control's tab order; the page actually shown comes
                    ' from SelectedIndex and SelectedTab on the next two lines.
                    frmResident.TabControl1.TabIndex = 4
                    frmResident.TabControl1.SelectedIndex = 4
                    frmResident.TabControl1.SelectedTab = frmResident.TabPage4
                    ' Removing the household page leaves the form in resident mode, and the
                    ' Button3/Button2 swap below matches that mode.
                    frmResident.TabControl1.TabPages.Remove(frmResident.TabPage2)
                    frmResident.Button3.Visible = False
                    frmResident.Button2.Visible = True
                    ' Both lists are reloaded whichever mode is chosen, so either page shows
                    ' current rows.
                    frmResident.houseHoldList()
                    frmResident.ResidentList()
                    ' Minimizing this window lets the opened form sit in front of it.
                    Me.WindowState = FormWindowState.Minimized

                ElseIf TreeView1.SelectedNode.Text = "Household Management" Then
                    ' Mirror of the resident branch: the household page is kept, the resident page
                    ' is removed and the two buttons are swapped the other way round.
                    frmResident.Close()
                    frmResident.Show()
                    frmResident.TabControl1.TabIndex = 2
                    frmResident.TabControl1.SelectedIndex = 2
                    frmResident.TabControl1.SelectedTab = frmResident.TabPage2
                    frmResident.TabControl1.TabPages.Remove(frmResident.TabPage4)
                    frmResident.Button2.Visible = False
                    frmResident.Button3.Visible = True
                    frmResident.houseHoldList()
                    frmResident.ResidentList()
                    Me.WindowState = FormWindowState.Minimized

                ElseIf TreeView1.SelectedNode.Text = "Establishment Management" Then
                    ' After TabPage3 and TabPage1 are removed, TabPage2 is the only page left on
                    ' the establishment form, so it is the page the user sees.
                    frmEstablishment.Close()
                    frmEstablishment.Show()
                    frmEstablishment.TabControl1.TabIndex = 0
                    frmEstablishment.TabControl1.SelectedIndex = 0
                    frmEstablishment.TabControl1.SelectedTab = frmEstablishment.TabPage2
                    frmEstablishment.TabControl1.TabPages.Remove(frmEstablishment.TabPage3)
                    frmEstablishment.TabControl1.TabPages.Remove(frmEstablishment.TabPage1)
                    frmEstablishment.EstablishmentList()
                    Me.WindowState = FormWindowState.Minimized

                ElseIf TreeView1.SelectedNode.Text = "Barangay Management" Then


                ElseIf TreeView1.SelectedNode.Text = "Barangay Calendar of Events" Then
                    ' Unlike the other branches, the schedule form is opened without minimizing
                    ' this window.
                    frmSchedule.Close()
                    frmSchedule.Show()

                ElseIf TreeView1.SelectedNode.Text = "Barangay Blotter Panel" Then
                    ' MinimizeBox is switched on before the window is minimized in this branch.
                    Me.MinimizeBox = True
                    frmBlotter.Close()
                    frmBlotter.Show()
                    Me.WindowState = FormWindowState.Minimized

                End If


        End Select
    End Sub

    Private Sub TreeView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TreeView1.Click


    End Sub

    ''' <summary>
    ''' Shows the settings panel and fills its text boxes from the shared values, then looks up the
    ''' captain's name and reloads both the officials grid and the purok grid.
    ''' </summary>
    Private Sub SettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PanelBarangaySetting.Visible = True
        TXTmUNICIPALITY.Text = municipality_Public
        txtProvince.Text = province_Public
        txtbarangayName.Text = barangay_Public
        txtGlobe.Text = barangayContact_Public


        ' dataCnn2 is opened only when it is not already open, so the call does not fail on a
        ' connection left open elsewhere.
        If dataCnn2.State <> ConnectionState.Open Then dataCnn2.Open() '========================================================================================Run the SQL
        ' nnname is built as "Lname, Gname Mname", so Cruz/Juan/Santos gives "Cruz, Juan Santos".
        ' LIMIT 1 keeps only the first Punong Barangay row for this barangay.
        QUERY2 = "select entry, Lname, Gname, Mname,CONCAT(Lname, ', ', Gname, ' ', Mname) AS nnname, Position, Status, Remarks, Contact, StartTerm, EndTerm, barangayname from `barangaydatabase`.`officials` WHERE POSITION = 'Punong Barangay' AND BarangayID = @BarangayID limit 1;"
        dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
        dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
        'execute query
        DR2 = dataCMD2.ExecuteReader

        'store result
        If DR2.Read Then
            ' When no captain row exists, Read returns False and the text box keeps whatever it
            ' showed before.
            txtBarangayCaptain.Text = DR2.GetString("nnname")
        End If
        DR2.Close()
        dataCnn2.Close()

        ' These run after dataCnn2 is closed and use dataCnn, so the two connections are never
        ' both held by this method.
        BrgyOfficialList()
        PurokList()
    End Sub

    ''' <summary>
    ''' Loads every purok of the current BarangayID into one DataTable and binds that table to both
    ''' purok grids.
    ''' </summary>
    Sub PurokList()
        Dim myProcess As Process = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")
        If dataCnn.State <> ConnectionState.Open Then dataCnn.Open() '========================================================================================Run the SQL
        ' Leader is aliased to PurokLeader, and the width lines below look columns up by that
        ' alias. Renaming any selected column or alias makes Columns(name) return Nothing and the
        ' Width assignment throw.
        QUERY = "SELECT Leader as PurokLeader,Purok, Barangay, Municipality, Province, Entry from `barangaydatabase`.`puroklist` where BarangayID = @BarangayID;"
        DA = New MySqlDataAdapter(QUERY, dataCnn)
        DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
        DT = New DataTable
        DA.Fill(DT)
        ' These are button columns: with UseColumnTextForButtonValue set, every cell shows the
        ' column's Text ("VIEW", "EDIT", "REMOVE") instead of a bound value.
        Column6.UseColumnTextForButtonValue = True
        Column6.Text = "VIEW"
        Column6.Frozen = True

        Column7.UseColumnTextForButtonValue = True
        Column7.Text = "VIEW"
        Column7.Frozen = True

        Column4.UseColumnTextForButtonValue = True
        Column4.Text = "EDIT"
        Column4.Frozen = True
        Column5.UseColumnTextForButtonValue = True
        Column5.Text = "REMOVE"
        Column5.Frozen = True
        ' Both grids get the same DataTable object, so they show the same rows rather than
        ' separate copies.
        dgvPurokList2.DataSource = DT
        dgvPurokList.DataSource = DT

        dgvPurokList2.Columns("Purok").Width = 250
        dgvPurokList2.Columns("Barangay").Width = 100
        dgvPurokList2.Columns("Municipality").Width = 100
        dgvPurokList2.Columns("Province").Width = 100
        dgvPurokList2.Columns("PurokLeader").Width = 100
        dgvPurokList.Columns("PurokLeader").Width = 100
        dgvPurokList.Columns("Purok").Width = 250
        dgvPurokList.Columns("Barangay").Width = 100
        dgvPurokList.Columns("Municipality").Width = 100
        dgvPurokList.Columns("Province").Width = 100

        ' The filled DataTable stays usable after the connection closes, because DataAdapter.Fill
        ' copies the rows into it.
        dataCnn.Close()
        myProcess.Kill()
    End Sub
    ''' <summary>
    ''' Dashboard version of the officials list: it has no button columns and no Remarks or entry
    ''' columns, and binds only dgvOfficials.
    ''' </summary>
    Sub BrgyOfficialList_DashBoard()

        Dim myProcess As Process = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")
        If dataCnn.State <> ConnectionState.Open Then dataCnn.Open() '========================================================================================Run the SQL
        ' Position is selected first, so it is the leftmost column on the dashboard grid.
        QUERY = "SELECT Position, Lname, Gname, Mname,Status , Contact, StartTerm, EndTerm from `barangaydatabase`.`officials` where  BarangayID = @BarangayID  ;"
        DA = New MySqlDataAdapter(QUERY, dataCnn)
        DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
        DT = New DataTable
        DA.Fill(DT)
        dgvOfficials.DataSource = DT
        dgvOfficials.Columns("Status").Width = 100
        dgvOfficials.Columns("Lname").Width = 150
        dgvOfficials.Columns("Gname").Width = 150
        dgvOfficials.Columns("Mname").Width = 150
        dgvOfficials.Columns("Contact").Width = 100
        dgvOfficials.Columns("Position").Width = 170
        dgvOfficials.Columns("StartTerm").Width = 100
        dgvOfficials.Columns("EndTerm").Width = 100
        dataCnn.Close()
        myProcess.Kill()
    End Sub

    ''' <summary>
    ''' Full officials list for the settings panel. It includes Remarks and entry, sets up four
    ''' button columns and binds the same table to two grids.
    ''' </summary>
    Sub BrgyOfficialList()
        Dim myProcess As Process = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")
        If dataCnn.State <> ConnectionState.Open Then dataCnn.Open() '========================================================================================Run the SQL
        QUERY = "SELECT Status, Lname, Gname, Mname, Position, Contact, StartTerm, EndTerm ,Remarks,entry from `barangaydatabase`.`officials` where  BarangayID = @BarangayID  ;"
        DA = New MySqlDataAdapter(QUERY, dataCnn)
        DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
        DT = New DataTable
        DA.Fill(DT)
        ' The Text values set here become the labels on every row of these button columns.
        Column1.UseColumnTextForButtonValue = True
        Column1.Text = "EDIT"
        Column1.Frozen = True
        ViewColumn1.UseColumnTextForButtonValue = True
        ViewColumn1.Text = "VIEW"
        ViewColumn1.Frozen = True
        Column2.UseColumnTextForButtonValue = True
        Column2.Text = "REMOVE"
        Column2.Frozen = True
        Column3.UseColumnTextForButtonValue = True
        Column3.Text = "VIEW"
        Column3.Frozen = True
        dgvofficialList.DataSource = DT
        dgvofficialList2.DataSource = DT

        ' Each width lookup needs the column name exactly as the SELECT returns it.
        dgvofficialList2.Columns("Status").Width = 100
        dgvofficialList2.Columns("Lname").Width = 150
        dgvofficialList2.Columns("Gname").Width = 150
        dgvofficialList2.Columns("Mname").Width = 150
        dgvofficialList2.Columns("Contact").Width = 100
        dgvofficialList2.Columns("Position").Width = 100
        dgvofficialList2.Columns("StartTerm").Width = 100
        dgvofficialList2.Columns("EndTerm").Width = 100
        dgvofficialList2.Columns("Remarks").Width = 500

        dgvofficialList.Columns("Status").Width = 100
        dgvofficialList.Columns("Lname").Width = 150
        dgvofficialList.Columns("Gname").Width = 150
        dgvofficialList.Columns("Mname").Width = 150
        dgvofficialList.Columns("Contact").Width = 100
        dgvofficialList.Columns("Position").Width = 100
        dgvofficialList.Columns("StartTerm").Width = 100
        dgvofficialList.Columns("EndTerm").Width = 100
        dgvofficialList.Columns("Remarks").Width = 500


        dataCnn.Close()
        myProcess.Kill()

    End Sub

    ''' <summary>
    ''' After a Yes, the code decides between inserting and updating the barangay settings from a
    ''' row count, saves the logo and contact fields, and reads the stored row back into the shared
    ''' values and labels.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ANS = MessageBox.Show("Update this Barangay Information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If ANS = vbYes Then
            If dataCnn2.State <> ConnectionState.Open Then dataCnn2.Open() '========================================================================================Run the SQL
            ' The aggregate without GROUP BY always returns one row. With no match, entry is NULL
            ' and BARGY is 0, which picks ADD; with a match, BARGY is the count (for example 1),
            ' which picks EDIT.
            QUERY2 = "select if(entry is null,0,count(Entry)) as BARGY from `barangaydatabase`.`barangaysettup` where Entry = @BarangayID limit 1;"
            dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
            dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
            'execute query
            DR2 = dataCMD2.ExecuteReader

            'store result
            If DR2.Read Then
                If DR2.GetString("BARGY") = "0" Then
                    baragaysetp = "ADD"
                Else
                    baragaysetp = "EDIT"
                End If
            End If
            DR2.Close()
            dataCnn2.Close()

            ' Update path for an existing settings row.
            If baragaysetp = "EDIT" Then
                Dim myProcess As Process = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")
                Try

                    ' The picture box image is re-encoded as JPEG in memory and sent as the Logo
                    ' blob. If PictureBox2 has no image, Save throws and the Catch shows "Error
                    ' Image!".
                    Dim ms As New MemoryStream
                    PictureBox2.Image.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
                    arrImage = ms.GetBuffer
                    ms.Close()

                    If dataCnn.State <> ConnectionState.Open Then dataCnn.Open()
                    ' Logo and phone numbers are written first, and on an error the method
                    ' exits. If that happens, the name, province and municipality update below
                    ' never runs.
                    QUERY = "Update barangaydatabase.barangaysettup set Logo = @ImageFile,  Globe = @Globe, Smart =@Smart, Landline= @Landline  where BarangayID = @BarangayID;"
                    dataCMD = New MySqlCommand(QUERY, dataCnn)
                    dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                    dataCMD.Parameters.Add(New MySqlParameter("@Globe", txtGlobe.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@Smart", txtSmart.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@Landline", txtLandLiine.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@ImageFile", arrImage))


                    ' ExecuteReader is used to run the UPDATE; the reader is closed at once
                    ' because it returns no rows.
                    DR = dataCMD.ExecuteReader
                    DR.Close()
                    dataCnn.Close()
                Catch ex As Exception
                    myProcess.Kill()
                    MessageBox.Show(ex.Message & vbNewLine & " Error Image!")
                    If DR IsNot Nothing Then DR.Close()
                    dataCnn.Close()
                    Exit Sub
                End Try

                If dataCnn2.State <> ConnectionState.Open Then dataCnn2.Open()
                ' The second update writes the name, province and municipality, and also stores
                ' the Globe number as BarangayContact.
                QUERY2 = "update `barangaydatabase`.`barangaysettup` set BarangayName = @txtbarangayName, Province = @Province,  Municipality = @Municipality, BarangayContact = @txtContact, Globe = @Globe, Smart =@Smart, Landline= @Landline where Entry = @BarangayID; ;"
                dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
                dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                dataCMD2.Parameters.Add(New MySqlParameter("@txtContact", txtGlobe.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@Globe", txtGlobe.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@Smart", txtSmart.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@Landline", txtLandLiine.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@txtbarangayName", txtbarangayName.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@Province", txtProvince.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@Municipality", TXTmUNICIPALITY.Text))


                DR2 = dataCMD2.ExecuteReader
                DR2.Close()
                dataCnn2.Close()

                ' The shared values are set from the text boxes right away. They are then
                ' overwritten by the read-back below when a row is found.
                barangayContact_Public = txtGlobe.Text
                province_Public = txtProvince.Text
                barangay_Public = txtbarangayName.Text
                municipality_Public = TXTmUNICIPALITY.Text

                ' The Old* values feed the two header labels. For example, name "Poblacion",
                ' municipality "Santa Cruz" and province "Laguna" give "Poblacion Santa Cruz" and
                ' "Santa Cruz, Laguna".
                OldMunicipality = TXTmUNICIPALITY.Text
                OldProvince = txtProvince.Text
                OldbaragayName = txtbarangayName.Text
                ' Shows the three numbers on separate lines, each after its carrier label.
                lblContact.Text = "Globe : " & txtGlobe.Text & vbNewLine & "Smart : " & txtSmart.Text & vbNewLine & "Landline : " & txtLandLiine.Text
                lblbranagayname.Text = OldbaragayName & " " & OldMunicipality
                lblbranagayAddress.Text = OldMunicipality & ", " & OldProvince

                If dataCnn2.State <> ConnectionState.Open Then dataCnn2.Open()
                ' Reads back the stored row so the shared values and contact boxes show what the
                ' database now holds.
                QUERY2 = "select Entry, BarangayName, Province, BarangayContact,MUNICIPALITY, Globe,Smart,Landline from `barangaydatabase`.`barangaysettup` where entry = @BarangayID;"
                dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
                dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                'execute query
                DR2 = dataCMD2.ExecuteReader

                'store result
                If DR2.Read Then
                    municipality_Public = DR2.GetString("MUNICIPALITY")
                    province_Public = DR2.GetString("Province")
                    barangay_Public = DR2.GetString("BarangayName")
                    barangayContact_Public = DR2.GetString("BarangayContact")
                    txtGlobe.Text = DR2.GetString("Globe")
                    txtSmart.Text = DR2.GetString("Smart")
                    txtLandLiine.Text = DR2.GetString("Landline")
                    lblContact.Text = "Globe : " & txtGlobe.Text & vbNewLine & "Smart : " & txtSmart.Text & vbNewLine & "Landline : " & txtLandLiine.Text
                End If
                DR2.Close()
                dataCnn2.Close()

                myProcess.Kill()

                MessageBox.Show("Successfully Updated!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Restores and raises this window, which the navigation branches may have
                ' minimized.
                Me.WindowState = FormWindowState.Maximized
                Me.BringToFront()
            ElseIf baragaysetp = "ADD" Then
                ' Insert path for a barangay that has no settings row yet. Only the image encoding
                ' sits inside the Try; the insert and read-back run after it.
                Dim myProcess As Process = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")
                Try

                    Dim ms As New MemoryStream
                    PictureBox2.Image.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
                    arrImage = ms.GetBuffer
                    ms.Close()


                Catch ex As Exception
                    myProcess.Kill()
                    MessageBox.Show(ex.Message & vbNewLine & " Error Image!")
                    If DR IsNot Nothing Then DR.Close()
                    dataCnn.Close()
                    Exit Sub
                End Try
                'ADD CODE TO INSERT DETAIL ON BARANGAY
                If dataCnn2.State <> ConnectionState.Open Then dataCnn2.Open()
                ' Entry is not in the column list, and the row's new key is taken from
                ' LastInsertedId below.
                QUERY2 = "insert into `barangaydatabase`.`barangaysettup` (BarangayName, Province, BarangayContact, MUNICIPALITY, Logo, Globe,Smart,Landline ) values (@txtbarangayName,@Province,@txtContact,@Municipality,@ImageFile, @Globe,@Smart,@Landline);"
                dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
                dataCMD2.Parameters.Add(New MySqlParameter("@Province", txtProvince.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@txtbarangayName", txtbarangayName.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@txtContact", txtGlobe.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@Municipality", TXTmUNICIPALITY.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@ImageFile", arrImage))

                dataCMD2.Parameters.Add(New MySqlParameter("@Globe", txtGlobe.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@Smart", txtSmart.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@Landline", txtLandLiine.Text))
                DR2 = dataCMD2.ExecuteReader
                DR2.Close()
                dataCnn2.Close()
                ' LastInsertedId is stored on the command after execution, so it can be read after
                ' the connection is closed. From here on, every query in this form uses the new
                ' row's Entry as BarangayID.
                BarangayID = dataCMD2.LastInsertedId

                'Refresh Data
                If dataCnn2.State <> ConnectionState.Open Then dataCnn2.Open()
                ' Reads back the new row by its Entry, which fills the shared values, contact
                ' boxes and header labels in one place.
                QUERY2 = "select Entry, BarangayName, Province, BarangayContact,MUNICIPALITY, Globe,Smart,Landline from `barangaydatabase`.`barangaysettup` where Entry = @BarangayID;"
                dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
                dataCMD2.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                'execute query
                DR2 = dataCMD2.ExecuteReader

                'store result
                If DR2.Read Then
                    municipality_Public = DR2.GetString("MUNICIPALITY")
                    province_Public = DR2.GetString("Province")
                    barangay_Public = DR2.GetString("BarangayName")
                    barangayContact_Public = DR2.GetString("BarangayContact")
                    txtGlobe.Text = DR2.GetString("Globe")
                    txtSmart.Text = DR2.GetString("Smart")
                    txtLandLiine.Text = DR2.GetString("Landline")
                    lblContact.Text = "Globe : " & txtGlobe.Text & vbNewLine & "Smart : " & txtSmart.Text & vbNewLine & "Landline : " & txtLandLiine.Text
                    lblbranagayname.Text = barangay_Public & " " & municipality_Public
                    lblbranagayAddress.Text = municipality_Public & ", " & province_Public
                End If
                DR2.Close()
                dataCnn2.Close()
                myProcess.Kill()

                MessageBox.Show("Successfully Add!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.WindowState = FormWindowState.Maximized
                Me.BringToFront()
            End If
        End If

        ' Runs on every path that does not exit early, including when the user answered No.
        ViewLogo()
    End Sub

    ''' <summary>
    ''' A Guest role cannot close the settings panel; any other role text hides it.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If lblRole.Text = "Guest" Then


            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            PanelBarangaySetting.Visible = False
        End If
    End Sub

End Class
