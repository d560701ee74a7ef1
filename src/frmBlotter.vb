Imports MySql.Data.MySqlClient
Public Class frmBlotter
    ''' <summary>
    ''' One suggestion list is shared by both name boxes, so a name typed into either box offers the
    ''' same resident names. suggestedName fills it once at load, and the complainant click handler
    ''' can add more.
    ''' </summary>
    Dim MySource As New AutoCompleteStringCollection()
    Private Sub frmBlotter_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The header logo is copied from frmBody's picture box, so it matches whatever image that
        ' form holds when this form loads.
        PictureBox5.Image = frmBody.pictureboxLogo.Image

        ' The filing and person-involved tabs are hidden at start. They are added back on demand
        ' by FILE NEW BLOTTER and by the grid's Edit and Add Person buttons.
        ' The list is selected first: Mono leaves the page area blank when the page shown is removed.
        TabControl1.SelectedTab = TabPage1
        TabControl1.TabPages.Remove(TabPage2)
        TabControl1.TabPages.Remove(TabPage4)

        ' Upper-case casing makes typed names match the upper-case full names that suggestedName
        ' loads and that the Enter lookups compare against.
        txtInvolveName.CharacterCasing = CharacterCasing.Upper
        txtComplaintfor.CharacterCasing = CharacterCasing.Upper
        txtAddress.CharacterCasing = CharacterCasing.Upper
        txtContact.CharacterCasing = CharacterCasing.Upper

        ' The suggestion list is filled before the two name boxes are bound to it below, so
        ' suggestions are there from the first keystroke.
        suggestedName()

        'Blotter List
        dgvinfo.AlternatingRowsDefaultCellStyle.BackColor = Color.Honeydew
        ' The row height applies to rows created after it is set, so it is set here before
        ' BlotterList binds any data.
        dgvinfo.RowTemplate.Height = 35

        'Person Involve list
        dgvPersoninvolveList.AlternatingRowsDefaultCellStyle.BackColor = Color.Honeydew
        dgvPersoninvolveList.RowTemplate.Height = 35

        ' SuggestAppend with a custom source proposes and completes names from MySource only, not
        ' from the file system or URL history.
        With Me.txtComplainantName
            .AutoCompleteCustomSource = MySource
            .AutoCompleteMode = AutoCompleteMode.SuggestAppend
            .AutoCompleteSource = AutoCompleteSource.CustomSource
        End With

        With Me.txtInvolveName
            .AutoCompleteCustomSource = MySource
            .AutoCompleteMode = AutoCompleteMode.SuggestAppend
            .AutoCompleteSource = AutoCompleteSource.CustomSource
        End With

        ' The custom format shows the date the way the insert and update statements send it, since
        ' they pass txtDate.Text as the DateHappen value.
        txtDate.Format = DateTimePickerFormat.Custom
        txtDate.CustomFormat = "yyyy-MM-dd"
        ' The starting date is built from ValidDateTime's year, month and day parts rather than
        ' from the local clock.
        txtDate.Text = ValidDateTime.Year & "-" & ValidDateTime.Month & "-" & ValidDateTime.Day

        ' The case list is loaded last, after the grid styling above, so its first rows take the
        ' honeydew alternating colour and the 35-pixel height.
        BlotterList()

    End Sub
    ''' <summary>
    ''' Reloads the case list for the current BarangayID into dgvinfo, one row per case. Callers run
    ''' it again after every save, update, cancel and case close, so the grid shows the new state.
    ''' </summary>
    Public Sub BlotterList()
        ' loading.exe is started as a separate process while the query runs and is killed at the
        ' end.
        Dim FrmLoadingMSG = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")
        If dataCnn.State <> ConnectionState.Open Then : dataCnn.Open() : End If

        ' A case is stored as several rows sharing one BlotterID: the complainant row plus one row
        ' per person added. Grouping folds them into one line. Count counts every row, the
        ' complainant row included, so a case with two added persons shows PersonInvolve 3.
        ' DaysRunning is whole days since filing; a case filed ten days ago shows 10.
        QUERY = "SELECT BlotterID,  Status, DateFiled, DateHappen, Complainant, Count(ResidentNameInvolve) as PersonInvolve,complaintAbout,  datediff(curdate(),DateFiled) as DaysRunning,Remarks, Entry from `barangaydatabase`.`blotter` where BarangayID = @BarangayID group by blotterID;"
        DA = New MySqlDataAdapter(QUERY, dataCnn)
        DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))

        DT = New DataTable
        ' The grid is bound after Fill, so its columns exist for the width settings below.
        DA.Fill(DT)
        ' UseColumnTextForButtonValue puts the column's Text on every row's button, so each case
        ' shows the same label. Frozen keeps the action buttons in view when the wide Remarks
        ' column is scrolled.
        BlotterAddPerson.UseColumnTextForButtonValue = True
        BlotterAddPerson.Text = "Add Person"
        BlotterAddPerson.Frozen = True

        BlotterEdit.UseColumnTextForButtonValue = True
        BlotterEdit.Text = "Edit"
        BlotterEdit.Frozen = True

        BlotterRemove.UseColumnTextForButtonValue = True
        BlotterRemove.Text = "Remove"
        BlotterRemove.Frozen = True

        Column1.UseColumnTextForButtonValue = True
        Column1.Text = "Case Closed"
        Column1.Frozen = True
        dgvinfo.DataSource = DT

        ' Columns are looked up by the aliases in the query above. Renaming an alias there makes
        ' these lookups fail.
        dgvinfo.Columns("Remarks").Width = 500
        dgvinfo.Columns("DateFiled").Width = 150
        dgvinfo.Columns("Status").Width = 150
        dgvinfo.Columns("Complainant").Width = 200
        dgvinfo.Columns("DaysRunning").Width = 100
        ' Entry is hidden but must stay in the query, because the cancel branch of
        ' dgvinfo_CellClick reads it from the selected row.
        dgvinfo.Columns("Entry").Visible = False




        ' The shared connection is closed after each use. The other methods open it again when
        ' they find it not open.
        dataCnn.Close()
        FrmLoadingMSG.Kill()
    End Sub

    ''' <summary>
    ''' Lists every row of one case in dgvPersoninvolveList. It reads the case number from
    ''' lblSelectedCaseNumber, so that label must be set first, as the Add Person click branch does
    ''' before calling it.
    ''' </summary>
    Public Sub personinvolveList()
        Dim FrmLoadingMSG = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")
        If dataCnn.State <> ConnectionState.Open Then : dataCnn.Open() : End If

        ' The complainant row is the one stored with ResidentNameInvolve '0'. The if() shows the
        ' complainant name on that row only and leaves it blank on the rows of added persons.
        QUERY = "SELECT BlotterID, if(ResidentNameInvolve = '0',Complainant,'') as Complainant,ResidentNameInvolve , ResidentAddress, DateFiled, DateHappen,  datediff(curdate(),DateFiled) as DaysRunning,Remarks, Entry from `barangaydatabase`.`blotter` where  blotterID = @BlotterNumber and BarangayID =@BarangayID;"
        DA = New MySqlDataAdapter(QUERY, dataCnn)

        ' The case number is sent as the label's text, and the BarangayID filter keeps the lookup
        ' within the current barangay.
        DA.SelectCommand.Parameters.Add(New MySqlParameter("@BlotterNumber", lblSelectedCaseNumber.Text))
        DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))

        DT = New DataTable
        DA.Fill(DT)
        dgvPersoninvolveList.DataSource = DT

        dgvPersoninvolveList.Columns("Remarks").Width = 500
        dgvPersoninvolveList.Columns("DateFiled").Width = 150
        dgvPersoninvolveList.Columns("Complainant").Width = 200
        dgvPersoninvolveList.Columns("DaysRunning").Width = 100
        dgvPersoninvolveList.Columns("ResidentNameInvolve").Width = 150
        dgvPersoninvolveList.Columns("Entry").Visible = False


        dataCnn.Close()
        FrmLoadingMSG.Kill()
    End Sub

    ''' <summary>
    ''' Loads every resident of the current barangay as "LASTNAME, GIVENNAME MIDDLENAME" into
    ''' MySource, ordered by last name and then given name. This is the same form that the Enter
    ''' lookups in both name boxes compare the typed text against.
    ''' </summary>
    Public Sub suggestedName()
        Dim FrmLoadingMSG = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")
        Try
            If dataCnn.State <> ConnectionState.Open Then : dataCnn.Open() : End If
            QUERY = "Select LASTNAME, GIVENNAME, MIDDLENAME, Concat(LASTNAME,', ', GIVENNAME,' ', MIDDLENAME) as Wholenamea from `barangaydatabase`.`resident`  where BarangayID =@BarangayID order by Lastname asc,GIVENNAME asc;"
            dataCMD = New MySqlCommand(QUERY, dataCnn)
            dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
            ' Rows are read one at a time through the shared reader, which must be closed before
            ' the connection is closed or reused.
            DR = dataCMD.ExecuteReader

            While DR.Read()
                MySource.Add(DR.GetString("Wholenamea"))
            End While
            DR.Close()
            dataCnn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            dataCnn.Close()
        End Try
        FrmLoadingMSG.Kill()

    End Sub
    ''' <summary>
    ''' The typed text is added to the shared suggestion list, so later entries in either name box
    ''' can offer it.
    ''' </summary>
    Private Sub txtComplainantName_Click(sender As Object, e As System.EventArgs)

        MySource.Add(txtComplainantName.Text)

    End Sub

    ''' <summary>
    ''' Pressing Enter looks for a resident of this barangay whose full name matches the typed text
    ''' exactly. If one is found, the box is set to the name as stored; if not, the text is left
    ''' unchanged.
    ''' </summary>
    Private Sub txtComplainantName_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtComplainantName.KeyDown
        If e.KeyCode = Keys.Enter Then
            Try
                Dim FrmLoadingMSG = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")
                If dataCnn.State <> ConnectionState.Open Then : dataCnn.Open() : End If
                ' Grouping by resident number gives one row per resident. HAVING can filter on the
                ' Wholenamea alias, which a WHERE clause cannot use.
                QUERY = "Select residentNumber,BarangayID,LASTNAME, GIVENNAME, MIDDLENAME, Concat(LASTNAME,', ', GIVENNAME,' ', MIDDLENAME) as Wholenamea from  `barangaydatabase`.`resident` where BarangayID = @BarangayID GROUP BY RESIDENTNUMBER HAVING Wholenamea = @txtComplainantName and BarangayID = @BarangayID; "
                dataCMD = New MySqlCommand(QUERY, dataCnn)
                dataCMD.Parameters.Add(New MySqlParameter("@txtComplainantName", txtComplainantName.Text))
                dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                DR = dataCMD.ExecuteReader

                If DR.Read Then
                    txtComplainantName.Text = DR.GetString("Wholenamea")
                End If
                DR.Close()
                dataCnn.Close()
                FrmLoadingMSG.Kill()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                dataCnn.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Holds the text from the cancellation prompt. It is cleared before each prompt, so an earlier
    ''' reason never carries over.
    ''' </summary>
    Dim ReasonForCancellation As String = ""
    Private Sub txtComplainantName_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtComplainantName.KeyPress
        ' Casing is set again on every keypress, so typing stays upper case even if other code
        ' changes the box's setting.
        txtComplainantName.CharacterCasing = CharacterCasing.Upper
    End Sub
    Private Sub txtComplainantName_TextChanged(sender As Object, e As System.EventArgs) Handles txtComplainantName.TextChanged

    End Sub
    ''' <summary>
    ''' Household number of the last resident found by the Enter lookup in txtInvolveName. It is
    ''' what the address query there filters on.
    ''' </summary>
    Dim HouseholdNumber As String = ""
    ''' <summary>
    ''' Handles the save button in two modes, chosen by its caption. "UPDATE BLOTTER", set by the
    ''' grid's Edit branch, changes an existing case. Any other caption, such as the "SAVE BLOTTER"
    ''' set by Button2, files a new case.
    ''' </summary>
    Private Sub btnHouseHold_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveBlotter.Click

        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub

        End If
        ' Validation runs in order and stops at the first failure. A Detailed value of "0" counts
        ' as empty, the same as no text.
        If txtComplainantName.Text = "" Then
            MessageBox.Show("Complainant Name is needed!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtComplainantName.Focus()
            txtComplainantName.SelectAll()
            Exit Sub
        End If

        If txtDetailed.Text = "" Or txtDetailed.Text = "0" Then
            MessageBox.Show("Compaint detailed is needed!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtComplainantName.Focus()
            txtComplainantName.SelectAll()
            Exit Sub
        End If

        If btnSaveBlotter.Text = "UPDATE BLOTTER" Then

            ANS = MessageBox.Show("Update this blotter?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = MsgBoxResult.Yes Then
                Dim FrmLoadingMSG = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")
                Try
                    If dataCnn.State <> ConnectionState.Open Then : dataCnn.Open() : End If

                    ' The update matches on blotterID, not on entry, so every row of the case
                    ' changes together: the complainant row and each added person's row. The case
                    ' number comes from lblBlotterID, which the last grid click set.
                    QUERY = "update `barangaydatabase`.`blotter` set DateHappen = @txtDate, Remarks = @remarks, Complainant = @Complainant,  ComplaintAbout =@ComplaintAbout where blotterID = @Entry and BarangayID = @BarangayID;"
                    dataCMD = New MySqlCommand(QUERY, dataCnn)
                    dataCMD.Parameters.Add(New MySqlParameter("@txtDate", txtDate.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@remarks", txtDetailed.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@Complainant", txtComplainantName.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@ComplaintAbout", txtComplaintfor.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@Entry", lblBlotterID.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))

                    ' The statement returns no rows, so the reader is opened only to run it and is
                    ' closed at once.
                    DR = dataCMD.ExecuteReader

                    DR.Close()
                    dataCnn.Close()
                Catch EX As Exception
                    FrmLoadingMSG.Kill()
                    MessageBox.Show(EX.Message)
                    DR.Close()
                    dataCnn.Close()
                    Exit Sub
                End Try
                FrmLoadingMSG.Kill()
                ' Both lists are reloaded after the update. The person list is reloaded only while
                ' its page is shown, since it reads the case number from that page's label.
                BlotterList()
                If TabControl1.TabPages.Contains(TabPage4) Then personinvolveList()
                MessageBox.Show("Successfully Updated / Save Blotter!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Me.WindowState = FormWindowState.Maximized
                Me.BringToFront()

                ' The list page is selected before the filing page is removed. The next Edit or
                ' FILE NEW BLOTTER adds that page back.
                TabControl1.SelectedTab = TabPage1
                TabControl1.TabPages.Remove(TabPage2)


            End If
        Else
            ANS = MessageBox.Show("Add / Save this blotter?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = MsgBoxResult.Yes Then
                Dim FrmLoadingMSG = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")
                Try
                    If dataCnn.State <> ConnectionState.Open Then : dataCnn.Open() : End If
                    ' A new case takes its own number, as the other records do: the digit 4 and the
                    ' entry, twelve digits in all (400000000000 for the first case).
                    dataCMD = New MySqlCommand("SELECT 400000000000 + ifnull(max(Entry), 0) FROM barangaydatabase.blotter", dataCnn)
                    ' ExecuteScalar returns an object. Assigning it to the label's Text converts
                    ' it to the string that is passed as @BlotterID below.
                    lblBlotterID.Text = dataCMD.ExecuteScalar()

                    ' A new case is stored as a single complainant row. ResidentNameInvolve,
                    ' ResidentNumber, ResidentAge and ResidentAddress are set to '0' and identity
                    ' to 'COMPLAINANT'. The '0' name is what personinvolveList and the Add Person
                    ' insert look for. DateFiled is the server's current date and time joined by a
                    ' space.
                    QUERY = "insert into `barangaydatabase`.`blotter` (DateFiled, DateHappen, Remarks, Complainant, BlotterID, ResidentNameInvolve,identity, ResidentNumber, ResidentAge, ResidentAddress,ComplaintAbout, BarangayID) values  (Concat(curdate(),' ',curtime()), @txtDate, @remarks,@Complainant, @BlotterID,'0','COMPLAINANT','0','0','0',@ComplaintAbout,@BarangayID) "
                    dataCMD = New MySqlCommand(QUERY, dataCnn)
                    dataCMD.Parameters.Add(New MySqlParameter("@txtDate", txtDate.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@remarks", txtDetailed.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@Complainant", txtComplainantName.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@ComplaintAbout", txtComplaintfor.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@BlotterID", lblBlotterID.Text))
                    ' These three parameters have no placeholder in the statement above, so they
                    ' do not change what is inserted.
                    dataCMD.Parameters.Add(New MySqlParameter("@Barangay", txtComplainantName.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@Municipality", txtComplaintfor.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@province", lblBlotterID.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))

                    DR = dataCMD.ExecuteReader

                    DR.Close()
                    dataCnn.Close()
                Catch EX As Exception
                    FrmLoadingMSG.Kill()
                    MessageBox.Show(EX.Message)
                    DR.Close()
                    dataCnn.Close()
                    Exit Sub
                End Try
                FrmLoadingMSG.Kill()
                ' Only the case list is reloaded. The filing page stays open with the entered
                ' values.
                BlotterList()
                MessageBox.Show("Successfully Save Blotter!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Me.WindowState = FormWindowState.Maximized
                Me.BringToFront()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Switching to upper case on the first text change makes the remaining typing in the details
    ''' box upper case.
    ''' </summary>
    Private Sub txtDetailed_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtDetailed.TextChanged
        txtDetailed.CharacterCasing = CharacterCasing.Upper
    End Sub

    ''' <summary>
    ''' Opens the filing page for a new case. The caption switch makes the save handler insert
    ''' rather than update. The date is enabled here because the Edit branch disables it.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub

        End If

        ' The caption is the only thing that tells the save handler which mode it is in.
        btnSaveBlotter.Text = "SAVE BLOTTER"
        txtDate.Enabled = True
        ' The page is added only when it is missing, so repeated clicks do not add a second copy
        ' of the filing tab.
        If TabControl1.TabPages.Contains(TabPage2) Then
            TabControl1.TabIndex = 2
            TabControl1.SelectedTab = TabPage2
        Else
            TabControl1.TabPages.Add(TabPage2)
            TabControl1.TabIndex = 2
            TabControl1.SelectedTab = TabPage2
        End If
    End Sub

    Private Sub dgvinfo_CellBorderStyleChanged(sender As System.Object, e As System.EventArgs) Handles dgvinfo.CellBorderStyleChanged

    End Sub

    ''' <summary>
    ''' Acts on the grid's button columns by column index. Index 0 opens the person list, 1 edits
    ''' the case, 2 cancels it, and 3 opens the case-close page. A click in any other column only
    ''' updates lblBlotterID.
    ''' </summary>
    Private Sub dgvinfo_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvinfo.CellClick
        If e.RowIndex >= 0 Then dgvinfo.CurrentCell = dgvinfo(e.ColumnIndex, e.RowIndex) Else Exit Sub ' Mono raises CellClick before it selects the clicked row.
        ' The guest check comes after the row selection, so a guest's click still moves the grid
        ' selection but changes nothing else.
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Set before any branch so that a later UPDATE BLOTTER targets the case that was clicked.
        ' FullRowSelect with MultiSelect off keeps the clicked row, selected above, as the only
        ' selected row.
        lblBlotterID.Text = dgvinfo.SelectedRows.Item(0).Cells("BlotterID").Value


        ' Fills the case-close page with a read-only view of the case. lblBlotterTagiingNumber is
        ' the case number that Button4 closes.
        If e.ColumnIndex = 3 Then
            If TabControl1.TabPages.Contains(TabPage6) Then
                TabControl1.TabIndex = 2
                TabControl1.SelectedTab = TabPage6
            Else
                TabControl1.TabPages.Add(TabPage6)
                TabControl1.TabIndex = 2
                TabControl1.SelectedTab = TabPage6
            End If
            lblBlotterTagiingNumber.Text = dgvinfo.SelectedRows.Item(0).Cells("BlotterID").Value
            DateTimePicker2.Format = DateTimePickerFormat.Custom
            DateTimePicker2.CustomFormat = "yyyy-MM-dd"
            ' The date value is converted to text and parsed by the picker, which is then disabled
            ' so the incident date cannot be changed here.
            DateTimePicker2.Text = dgvinfo.SelectedRows.Item(0).Cells("DateHappen").Value
            DateTimePicker2.Enabled = False

            txtViewBlotterDetails.Text = dgvinfo.SelectedRows.Item(0).Cells("Remarks").Value

            txtComplainant_CaseClose.Text = dgvinfo.SelectedRows.Item(0).Cells("Complainant").Value
            txtCompliantFor_CaseClose.Text = dgvinfo.SelectedRows.Item(0).Cells("Complaintabout").Value

        ElseIf e.ColumnIndex = 0 Then

            ' Opens the person-involved page for this case. lblSelectedCaseNumber must be set
            ' before personinvolveList runs, because that method reads it.
            If TabControl1.TabPages.Contains(TabPage4) Then
                TabControl1.TabIndex = 2
                TabControl1.SelectedTab = TabPage4
            Else
                TabControl1.TabPages.Add(TabPage4)
                TabControl1.TabIndex = 2
                TabControl1.SelectedTab = TabPage4
            End If
            lblSelectedCaseNumber.Text = dgvinfo.SelectedRows.Item(0).Cells("BlotterID").Value
            DateTimePicker1.Format = DateTimePickerFormat.Custom
            DateTimePicker1.CustomFormat = "yyyy-MM-dd"
            DateTimePicker1.Text = dgvinfo.SelectedRows.Item(0).Cells("DateHappen").Value
            DateTimePicker1.Enabled = False
            personinvolveList()
        ElseIf e.ColumnIndex = 1 Then
            ' After a Yes, the case's values are copied into the filing form. The caption switch
            ' puts the save handler in update mode. The date is disabled, so an update sends back
            ' the stored incident date.
            ANS = MessageBox.Show("Edit this Bloter?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = MsgBoxResult.Yes Then
                If TabControl1.TabPages.Contains(TabPage2) Then
                    TabControl1.TabIndex = 2
                    TabControl1.SelectedTab = TabPage2
                Else
                    TabControl1.TabPages.Add(TabPage2)
                    TabControl1.TabIndex = 2
                    TabControl1.SelectedTab = TabPage2
                End If
                txtDetailed.Text = dgvinfo.SelectedRows.Item(0).Cells("Remarks").Value
                ' This picker uses the yyyy-MM-dd format set at load, and its text is what the
                ' update statement sends as DateHappen.
                txtDate.Text = dgvinfo.SelectedRows.Item(0).Cells("DateHappen").Value
                txtComplainantName.Text = dgvinfo.SelectedRows.Item(0).Cells("Complainant").Value
                txtComplaintfor.Text = dgvinfo.SelectedRows.Item(0).Cells("Complaintabout").Value
                btnSaveBlotter.Text = "UPDATE BLOTTER"
                txtDate.Enabled = False

            End If

        ElseIf e.ColumnIndex = 2 Then
            ' Cancelling marks the case CANCELLED rather than deleting it, and adds the reason to
            ' its remarks.
            ReasonForCancellation = ""
            ANS = MessageBox.Show("Cancel this blotter Information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = MsgBoxResult.Yes Then
                ' InputBox returns an empty string when its Cancel button is pressed. The check
                ' below therefore stops both an empty answer and a cancelled prompt.
                ReasonForCancellation = InputBox("Reason for cancellation : ", "Cancellation", 0)

                If ReasonForCancellation = "" Or ReasonForCancellation.ToString.Count <= 0 Then
                    MessageBox.Show("Please enter reason for Cancellation!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
                Try

                    Dim FrmLoadingMSG = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")
                    If dataCnn.State <> ConnectionState.Open Then : dataCnn.Open() : End If

                    ' The reason and the server time are added after the existing remarks. Remarks
                    ' "NOISE" with reason "SETTLED" becomes "NOISE SETTLED - " followed by the
                    ' date and the time. The match is on the selected row's hidden Entry value.
                    QUERY = "Update barangaydatabase.blotter set Status = 'CANCELLED', Remarks = Concat(Remarks,' ',@Reason , ' - ',curdate(),' ',curtime())  where entry  = @Entry and BarangayID = @BarangayID;"
                    dataCMD = New MySqlCommand(QUERY, dataCnn)
                    dataCMD.Parameters.Add(New MySqlParameter("@Reason", ReasonForCancellation))
                    dataCMD.Parameters.Add(New MySqlParameter("@Entry", dgvinfo.SelectedRows.Item(0).Cells("Entry").Value))
                    dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                    DR = dataCMD.ExecuteReader

                    DR.Close()
                    dataCnn.Close()
                    FrmLoadingMSG.Kill()

                    MessageBox.Show("Successfully Save / Updated!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    BlotterList()
                Catch ex As MySqlException
                    MessageBox.Show(ex.Message & vbNewLine & " Error blotter Additonal Delete!")
                    dataCnn.Close()
                    Exit Sub
                End Try

            End If

        End If
    End Sub

    Private Sub dgvinfo_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvinfo.CellContentClick

    End Sub

    Private Sub txtSearchResident_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Adds a person to the case named in lblSelectedCaseNumber by copying that case's complainant
    ''' row. The insert takes the person's name, number, age and address from the form.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub

        End If
        ANS = MessageBox.Show("Add this person involve the incident?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If ANS = MsgBoxResult.Yes Then
            Dim FrmLoadingMSG = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")
            Try
                If dataCnn.State <> ConnectionState.Open Then : dataCnn.Open() : End If

                ' INSERT ... SELECT copies the filing date, incident date, remarks, complainant,
                ' status and identity from the row with ResidentNameInvolve '0'. If the case has
                ' no such row, nothing is inserted.
                QUERY = "insert into barangaydatabase.blotter (DateFiled, DateHappen, Remarks, Complainant, BlotterID, ResidentNameInvolve, ResidentNumber, ResidentAge, ResidentAddress, Status, identity, BarangayID) select DateFiled, DateHappen, Remarks, Complainant, BlotterID, @ResidentNameInvolve, @ResidentNumber, @ResidentAge, @ResidentAddress, Status, identity, @BarangayID from  barangaydatabase.blotter where BlotterID = @BlotterID AND RESIDENTNAMEINVOLVE = '0' ;"
                dataCMD = New MySqlCommand(QUERY, dataCnn)

                dataCMD.Parameters.Add(New MySqlParameter("@ResidentNameInvolve", txtInvolveName.Text))
                ' lblResidentNumber and txtage are the values filled by the Enter lookup in
                ' txtInvolveName. They are blank when the name did not match a resident.
                dataCMD.Parameters.Add(New MySqlParameter("@ResidentNumber", lblResidentNumber.Text))
                dataCMD.Parameters.Add(New MySqlParameter("@ResidentAge", txtage.Text))
                dataCMD.Parameters.Add(New MySqlParameter("@ResidentAddress", txtAddress.Text))
                dataCMD.Parameters.Add(New MySqlParameter("@BlotterID", lblSelectedCaseNumber.Text))
                dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))

                DR = dataCMD.ExecuteReader
                DR.Close()
                dataCnn.Close()
                FrmLoadingMSG.Kill()
            Catch EX As Exception
                FrmLoadingMSG.Kill()
                MessageBox.Show(EX.Message)
                dataCnn.Close()
            End Try
        End If
        ' The person list is reloaded whether or not the insert ran, so the grid always shows what
        ' is stored for the case.
        personinvolveList()
        Me.WindowState = FormWindowState.Maximized
        Me.BringToFront()
    End Sub


    ''' <summary>
    ''' On Enter, runs two lookups in order. First it finds the resident by exact full name and
    ''' fills the contact, resident number and age fields. Then it builds the address from the
    ''' household whose number the first lookup stored.
    ''' </summary>
    Private Sub txtInvolveName_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtInvolveName.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim FrmLoadingMSG = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")
            Try
                If dataCnn.State <> ConnectionState.Open Then : dataCnn.Open() : End If
                ' Age is whole days since the birth date divided by 365 and rounded down. 3660
                ' days gives 10.
                QUERY = "Select residentNumber,LASTNAME, GIVENNAME, MIDDLENAME, Concat(LASTNAME,', ', GIVENNAME,' ', MIDDLENAME) as Wholenamea,householdnumber, Contactnumber, FLOOR(DATEDIFF(CURRENT_DATE, BIRTHDATE) / 365) AS age  from `barangaydatabase`.`resident` where BarangayID = @BarangayID GROUP BY RESIDENTNUMBER HAVING Wholenamea = @txtComplainantName "

                dataCMD = New MySqlCommand(QUERY, dataCnn)
                dataCMD.Parameters.Add(New MySqlParameter("@txtComplainantName", txtInvolveName.Text))
                dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))

                DR = dataCMD.ExecuteReader

                If DR.Read Then
                    txtInvolveName.Text = DR.GetString("Wholenamea")
                    ' HouseholdNumber is a form-level field that the address query below uses.
                    HouseholdNumber = DR.GetString("householdnumber")
                    txtContact.Text = DR.GetString("contactnumber")
                    lblResidentNumber.Text = DR.GetString("residentNumber")
                    txtage.Text = DR.GetString("age")
                Else
                    ' A person who is not a resident takes no details of the person looked up before.
                    HouseholdNumber = ""
                    txtContact.Text = ""
                    lblResidentNumber.Text = ""
                    txtage.Text = ""
                    txtAddress.Text = ""
                End If
                DR.Close()
                dataCnn.Close()
            Catch ex As Exception

                FrmLoadingMSG.Kill()
                MessageBox.Show(ex.Message)
                dataCnn.Close()
                Exit Sub
            End Try

            ' The second query runs even when no resident was found, with HouseholdNumber set to
            ' empty.
            Try
                If dataCnn.State <> ConnectionState.Open Then : dataCnn.Open() : End If

                ' The address joins house number, purok, barangay, municipality and province,
                ' followed by phase, block, lot and subdivision in brackets. The if() calls return
                ' the value unchanged whether it is empty or not.
                QUERY = "Select concat(Housenumber,' ',Purok, ' ', barangay, ' ', municipality, ' ', province, ' (', if(phase = '','',phase),' ',if(block = '','',block), ' ', if(lot = '','',Lot), ' ',if(subdivisionname = '','',subdivisionname),')') as CompleteAddress FROM  barangaydatabase.household where householdnumber = @HouseholdNumber and BarangayID= @BarangayID GROUP BY householdnumber;"

                dataCMD = New MySqlCommand(QUERY, dataCnn)
                dataCMD.Parameters.Add(New MySqlParameter("@HouseholdNumber", HouseholdNumber))
                dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                DR = dataCMD.ExecuteReader
                ' When no household row matches, txtAddress keeps its current text. For a
                ' non-resident that text has just been cleared above.
                If DR.Read Then
                    txtAddress.Text = DR.GetString("CompleteAddress")
                End If
                DR.Close()
                dataCnn.Close()
            Catch ex As Exception
                FrmLoadingMSG.Kill()
                MessageBox.Show(ex.Message)
                dataCnn.Close()
                Exit Sub
            End Try
            FrmLoadingMSG.Kill()
        End If
    End Sub

    Private Sub txtInvolveName_TextChanged(sender As Object, e As System.EventArgs) Handles txtInvolveName.TextChanged

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub

        Else

            ' Closing the default instance first makes the summon form open again as a new
            ' instance, not as the one already open.
            frmSummon.Close()
            frmSummon.Show()
        End If

    End Sub

    Private Sub txtComplaintfor_TextChanged(sender As Object, e As System.EventArgs) Handles txtComplaintfor.TextChanged

    End Sub

    Private Sub txtContact_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtContact.TextChanged

    End Sub

    Private Sub txtAddress_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtAddress.TextChanged

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub

        Else

            ' Enlarges GroupBox4 to show more of its contents. Guests are stopped before this.
            GroupBox4.Height = 631
        End If

    End Sub

    ''' <summary>
    ''' Closes the case named in lblBlotterTagiingNumber, which the Case Closed grid button sets.
    ''' The closing remarks are stored, the server date and time are stamped, and the status becomes
    ''' CASE_CLOSED.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub

        End If

        ANS = MessageBox.Show("Tag this blotter as Case Close?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If ANS = MsgBoxResult.Yes Then
            Dim FrmLoadingMSG = System.Diagnostics.Process.Start(Application.StartupPath & "\loading.exe")
            Try
                If dataCnn.State <> ConnectionState.Open Then : dataCnn.Open() : End If

                ' The match is on blotterID, so the complainant row and every added person's row
                ' of the case are closed together.
                QUERY = "update `barangaydatabase`.`blotter` set CaseCloseTagged = concat(curdate(),' ', Curtime()), CaseCloseDetails = @remarks,  Status = 'CASE_CLOSED' where blotterID = @BlotterNumber and BarangayID = @BarangayID;"
                dataCMD = New MySqlCommand(QUERY, dataCnn)
                dataCMD.Parameters.Add(New MySqlParameter("@remarks", txtCaseCloseRemarks.Text))
                dataCMD.Parameters.Add(New MySqlParameter("@BlotterNumber", lblBlotterTagiingNumber.Text))
                dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))

                DR = dataCMD.ExecuteReader

                DR.Close()
                dataCnn.Close()
            Catch ex As Exception
                FrmLoadingMSG.Kill()
                MessageBox.Show(ex.Message)
                DR.Close()
                dataCnn.Close()
                Exit Sub
            End Try

            FrmLoadingMSG.Kill()
            ' The case list is reloaded so the new status shows.
            BlotterList()
            MessageBox.Show("Successfully Updated / Save Blotter!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Me.WindowState = FormWindowState.Maximized
            Me.BringToFront()

        End If

    End Sub

    ''' <summary>
    ''' Every typed character is marked handled, so typing cannot change the details shown on the
    ''' case-close page.
    ''' </summary>
    Private Sub txtViewBlotterDetails_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtViewBlotterDetails.KeyPress
        e.Handled = True
    End Sub

    Private Sub txtComplainant_CaseClose_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtComplainant_CaseClose.TextChanged

    End Sub
End Class
