Imports BarangaySystem

''' <summary>Main window jobs M3 to M13: accounts, setup, officials, puroks, navigation.</summary>
Public Class MainWindowJobsTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Stop()
    End Sub

    ''' <summary>
    ''' Walks the control tree depth first: each child is added, then all of its descendants.
    ''' </summary>
    Private Shared Function AllControls(parent As Control) As List(Of Control)
        Dim found As New List(Of Control)
        For Each child As Control In parent.Controls
            found.Add(child)
            found.AddRange(AllControls(child))
        Next
        Return found
    End Function

    Private Shared Function Column(grid As DataGridView, name As String) As String()
        ' The grid's new-row line is skipped. ToString on a null cell value would throw.
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(name).Value.ToString()).ToArray()
    End Function

    ''' <summary>The rows a module's list loaded into its grid (read from the bound table).</summary>
    Private Shared Function Listed(grid As DataGridView, name As String) As String()
        ' The cast fails unless the grid is bound directly to a DataTable. The values come from
        ' the table's rows in their stored order.
        Return DirectCast(grid.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) r(name).ToString()).ToArray()
    End Function

    ''' <summary>
    ''' Answers the next file dialog (Mono shows it as a form titled as the program set it) as a user does:
    ''' the file's folder is typed and opened, then the file's name. Mono's dialog may start in its virtual
    ''' Desktop folder, where a full path is not taken.
    ''' </summary>
    Private Shared Sub ChooseFile(path As String)
        ' A Windows Forms timer ticks through the message loop, which a modal dialog keeps
        ' running, so it can reach the dialog while the program waits inside it.
        Dim timer As New Windows.Forms.Timer With {.Interval = 200}
        Dim steps As Integer = 0
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(shown) shown.Visible AndAlso shown.Text = "Select a file to open")
                                   If dialog Is Nothing Then
                                       ' If no dialog exists before the first step, it has not
                                       ' opened yet, so polling goes on. Once a step has been
                                       ' taken, the dialog's absence means the file was accepted,
                                       ' and the timer stops.
                                       If steps > 0 Then timer.Stop()
                                       Return
                                   End If
                                   Dim controls = AllControls(dialog)
                                   ' The name box is found by its control name or, failing that,
                                   ' as the editable drop-down.
                                   Dim name = controls.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.Name = "fileNameComboBox" OrElse c.DropDownStyle = ComboBoxStyle.DropDown)
                                   Dim open = controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Open")
                                   ' If the dialog's controls are not built yet, the next tick
                                   ' tries again.
                                   If name Is Nothing OrElse open Is Nothing Then Return
                                   ' Even steps type the folder and odd steps type the file name.
                                   ' For tmp/official-photo.png, the first tick opens tmp and the
                                   ' second enters official-photo.png.
                                   name.Text = If(steps Mod 2 = 0, IO.Path.GetDirectoryName(path), IO.Path.GetFileName(path))
                                   steps += 1
                                   open.PerformClick()
                               End Sub
        timer.Start()
    End Sub

    <Fact>
    Public Sub M3_RegisterAnAccountFromTheLoginWindow()
        ResetDatabase()
        Start()

        ' Yes confirms the registration and OK dismisses the success note.
        Answer("Yes", "OK")
        Run(Sub()
                Forms.frmBody.LogInToolStripMenuItem.PerformClick()
                ' The link is raised with its first link, as a click on the link text would do.
                Raise(Forms.frmLogin.lnkRegister, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Forms.frmLogin.lnkRegister.Links(0)))
                Dim register = Forms.frmRegisterUser
                ' Opened from the log-in window, the form shows the password panel and hides
                ' Panel2.
                Assert.True(register.pnlPssword.Visible)
                Assert.False(register.Panel2.Visible)
                register.txtUserName.Text = "JUAN"
                register.txtName.Text = "JUAN DELA CRUZ"
                register.txtPassword.Text = "pw12"
                register.txtPassword2.Text = "pw12"
                register.Button5.PerformClick()
            End Sub)

        Assert.Contains("Successfully Save", Messages.Last())
        ' CONCAT gives NULL if any part is NULL, so the trailing '|' means Role was stored as an
        ' empty string. A self-registered account starts with Active set to NO.
        Assert.Equal("JUAN DELA CRUZ|NO|", Sql("SELECT CONCAT(Name, '|', Active, '|', Role) FROM Users WHERE Username = 'JUAN'"))
        ' The password is stored hashed, and the account, once made active, logs in with it.
        Assert.DoesNotContain("pw12", CStr(Sql("SELECT password FROM Users WHERE Username = 'JUAN'")))
        ' The account is activated directly in the database so the log-in that follows can
        ' succeed.
        Sql("UPDATE Users SET Active = 'YES' WHERE Username = 'JUAN'")
        LogIn("JUAN", "pw12")
        Run(Sub() Assert.Equal("JUAN DELA CRUZ", Forms.frmBody.lblName.Text))
    End Sub

    <Fact>
    Public Sub M4_UserManagementListsAddsEditsAndRemovesUsers()
        ResetDatabase()
        Start()
        LogIn("ADMIN", "secret")

        Run(Sub()
                Forms.frmBody.UserManagementToolStripMenuItem.PerformClick()
                Assert.Equal({"ADMIN"}, Column(Forms.frmRegisterUser.dgvinfo, "Username"))
            End Sub)
        ' Two accounts added one after the other, the window widened in between (as maximizing it
        ' after a save does on a desktop): the screen stays the administrator's.
        For Each account In {"BEN", "CARL"}
            Answer("Yes", "OK")
            Run(Sub()
                    Dim users = Forms.frmRegisterUser
                    ' CARL's save happens after the window is widened to 1200, and the list
                    ' checked after the loop must still show the administrator's accounts.
                    If account = "CARL" Then users.Width = 1200
                    users.txtUserName.Text = account
                    users.txtName.Text = account & " REYES"
                    users.txtActive.Text = "YES"
                    users.cbRole.Text = "User"
                    users.Button5.PerformClick()
                End Sub)
        Next
        Run(Sub() Assert.Equal({"ADMIN", "BEN", "CARL"}, Column(Forms.frmRegisterUser.dgvinfo, "Username")))
        Assert.Equal("BEN REYES|YES|User", Sql("SELECT CONCAT(Name, '|', Active, '|', Role) FROM Users WHERE Username = 'BEN'"))
        Dim stored As String = CStr(Sql("SELECT password FROM Users WHERE Username = 'BEN'"))
        ' Accounts added here get the password 123. Hashing "123" with the stored value passed
        ' along must give the stored value back.
        Assert.Equal(HashPassword("123", stored), stored)

        Answer("Yes", "OK")
        Run(Sub()
                Dim users = Forms.frmRegisterUser
                ' Row 1 is BEN, after ADMIN, and column 0 loads BEN into the fields for editing.
                Raise(users.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(0, 1))
                Assert.Equal("BEN", users.txtUserName.Text)
                users.txtName.Text = "BENJAMIN REYES"
                users.cbRole.Text = "Administrator"
                ' btnUpdate is a LinkLabel, so its click is raised as OnLinkClicked.
                Raise(users.btnUpdate, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(users.btnUpdate.Links(0)))
            End Sub)
        Assert.Equal("BENJAMIN REYES|Administrator", Sql("SELECT CONCAT(Name, '|', Role) FROM Users WHERE Username = 'BEN'"))

        Answer("Yes", "OK")
        ' Column 1 of row 2 removes CARL, the third user listed.
        Run(Sub() Raise(Forms.frmRegisterUser.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(1, 2)))
        Run(Sub() Assert.Equal({"ADMIN", "BEN"}, Column(Forms.frmRegisterUser.dgvinfo, "Username")))
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM Users WHERE Username = 'CARL'"))
    End Sub

    <Fact>
    Public Sub UserManagementDeclinedEditAndNonAdministrator()
        ResetDatabase()
        ' BEN is an active User, not an Administrator, with a hashed password "pw" for the log-in
        ' later in this test.
        Sql("INSERT INTO Users (Name, Username, password, Active, Role) VALUES ('BEN REYES', 'BEN', @p0, 'YES', 'User')", HashPassword("pw"))
        Start()
        LogIn("ADMIN", "secret")

        ' Answering No to the edit leaves the user screen open and the account unchanged.
        Answer("No")
        Run(Sub()
                Forms.frmBody.UserManagementToolStripMenuItem.PerformClick()
                Dim users = Forms.frmRegisterUser
                Raise(users.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(0, 1))
                users.txtName.Text = "CHANGED"
                Raise(users.btnUpdate, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(users.btnUpdate.Links(0)))
            End Sub)
        Run(Sub() Assert.True(Forms.frmRegisterUser.Visible))
        Assert.DoesNotContain(Messages, Function(m) m.Contains("No Permission"))
        Assert.Equal("BEN REYES", Sql("SELECT Name FROM Users WHERE Username = 'BEN'"))

        ' A signed-in user who is not an administrator is refused.
        Answer("Yes")
        Run(Sub()
                Forms.frmRegisterUser.Close()
                Forms.frmBody.LogInToolStripMenuItem.PerformClick()
            End Sub)
        LogIn("BEN", "pw")
        Run(Sub()
                Forms.frmBody.UserManagementToolStripMenuItem.PerformClick()
                ' No frmRegisterUser is among the open forms, so the refusal comes before the form
                ' is shown.
                Assert.False(Application.OpenForms.Cast(Of Form)().Any(Function(f) TypeOf f Is frmRegisterUser))
            End Sub)
        Assert.Contains("Please Log in as Administrator!", Messages.Last())
    End Sub

    <Fact>
    Public Sub M5_AccountPanelShowsTheSignedInAccount()
        ResetDatabase()
        Start()
        LogIn("ADMIN", "secret")

        Run(Sub()
                Dim body = Forms.frmBody
                body.btnGO.PerformClick()
                Assert.True(body.pnlAccount.Visible)
                ' Child index 0 is the top of Panel7's z-order, so the account panel is drawn over
                ' its siblings.
                Assert.Equal(0, body.Panel7.Controls.GetChildIndex(body.pnlAccount))
                Assert.Equal("ADA ADMIN", body.lblName.Text)
                Assert.Equal("Administrator", body.lblRole.Text)
                ' A second click on btnGO hides the panel again.
                body.btnGO.PerformClick()
                Assert.False(body.pnlAccount.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub M6_DashboardTabsListOfficialsBlotterAndPurokCounts()
        ResetDatabase()
        Sql("INSERT INTO officials (Lname, Gname, Mname, Position, Status, BarangayID) VALUES ('SANTOS', 'ANA', 'CRUZ', 'Punong Barangay', 'Active', '1')")
        ' Two rows share BlotterID B-1, so the dashboard shows one blotter line with PersonInvolve
        ' 2.
        Sql("INSERT INTO blotter (BlotterID, Status, DateFiled, Complainant, ResidentNameInvolve, complaintAbout, BarangayID) VALUES ('B-1', 'FILED', CURDATE(), 'PEDRO', 'PEDRO', 'NOISE', '1'), ('B-1', 'FILED', CURDATE(), 'PEDRO', 'JOSE', 'NOISE', '1')")
        Sql("INSERT INTO puroklist (BarangayID, Purok, Leader) VALUES ('1', 'PUROK 1', 'ANA')")
        ' Two residents in PUROK 1 give that purok a Countt of 2.
        Sql("INSERT INTO resident (BarangayID, Purok) VALUES ('1', 'PUROK 1'), ('1', 'PUROK 1')")
        ' No log-in happens in this test: the dashboard tabs fill without a signed-in account.
        Start()

        Run(Sub()
                Dim body = Forms.frmBody
                Assert.True(body.TabPage4.Visible)
                body.TabControl2.SelectedIndex = 1
                Assert.Equal({"SANTOS"}, Column(body.dgvOfficials, "Lname"))
                body.TabControl2.SelectedIndex = 2
                Assert.Equal({"2"}, Column(body.dgvBlotter, "PersonInvolve"))
                body.TabControl2.SelectedIndex = 3
                Assert.Equal({"PUROK 1"}, Column(body.dgvPurok, "Purok"))
                Assert.Equal({"2"}, Column(body.dgvPurok, "Countt"))
            End Sub)
    End Sub

    <Fact>
    Public Sub M7_DashboardTilesOpenResidentsHouseholdsAndManagement()
        ResetDatabase()
        Sql("INSERT INTO household (BarangayID, HOUSEHOLDNUMBER, FAMILYNAME) VALUES ('1', '1000001', 'REYES')")
        Sql("INSERT INTO resident (BarangayID, RESIDENTNUMBER, LASTNAME, HOUSEHOLDNUMBER) VALUES ('1', '2000001', 'REYES', '1000001')")
        Start()
        LogIn("ADMIN", "secret")

        ' Each tile click asks a question first, and Yes opens the module.
        Answer("Yes")
        Run(Sub() Raise(Forms.frmBody.lblPopulation, "OnClick", EventArgs.Empty))
        Run(Sub()
                Assert.True(Forms.frmResident.Visible)
                ' The population tile opens the residents on TabPage4, and the household tile
                ' opens TabPage2.
                Assert.Same(Forms.frmResident.TabPage4, Forms.frmResident.TabControl1.SelectedTab)
                Assert.Equal({"REYES"}, Listed(Forms.frmResident.dgvInfo2, "LASTNAME"))
            End Sub)

        Answer("Yes")
        Run(Sub() Raise(Forms.frmBody.lblHouseholdCount, "OnClick", EventArgs.Empty))
        Run(Sub()
                Assert.Same(Forms.frmResident.TabPage2, Forms.frmResident.TabControl1.SelectedTab)
                Assert.Equal({"1000001"}, Listed(Forms.frmResident.dgvinfo, "HOUSEHOLDNUMBER"))
            End Sub)

        Answer("Yes")
        ' The contact tile switches the main window to management with the barangay setup tab.
        Run(Sub() Raise(Forms.frmBody.lblContact, "OnClick", EventArgs.Empty))
        Run(Sub()
                Assert.True(Forms.frmBody.TabPage1.Visible)
                Assert.Equal("BARANGAY SETUP", Forms.frmBody.Label27.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub M8_DashboardManagementSwitchAndClosingThePanel()
        ResetDatabase()
        Start()
        ' Before log-in, the Management button only shows the log-in prompt.
        Run(Sub() Forms.frmBody.Button1.PerformClick())
        Assert.Contains("Please Log In to your account!", Messages.Last())
        LogIn("ADMIN", "secret")

        Run(Sub()
                Dim body = Forms.frmBody
                body.Button1.PerformClick()
                ' Management mode holds TabPage1 to TabPage3 and dashboard mode holds only
                ' TabPage4. Each click swaps the set, and the button text names the mode the next
                ' click switches to.
                Assert.Equal({"TabPage1", "TabPage2", "TabPage3"}, body.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Name).ToArray())
                Assert.True(body.TabPage1.Visible)
                Assert.Equal("Dashboard", body.Button1.Text.Trim())
                body.Button1.PerformClick()
                Assert.Equal({"TabPage4"}, body.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Name).ToArray())
                Assert.True(body.TabPage4.Visible)
                Assert.Equal("Management", body.Button1.Text.Trim())
                ' Button4 closes the barangay settings panel.
                body.Button4.PerformClick()
                Assert.False(body.PanelBarangaySetting.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub M9_BarangaySetupFirstSaveAddsLaterSavesEdit()
        ' No barangay setup row exists, so the first save must insert one. The admin is created by
        ' hand with the credentials LogIn uses below.
        ResetDatabase(withBarangay:=False)
        Sql("INSERT INTO Users (Name, Username, password, Active, Role) VALUES ('ADA ADMIN', 'ADMIN', @p0, 'YES', 'Administrator')", HashPassword("secret"))
        Start()
        LogIn("ADMIN", "secret")

        Answer("Yes", "OK")
        Run(Sub()
                Dim body = Forms.frmBody
                body.Button1.PerformClick()
                body.txtbarangayName.Text = "SAN ISIDRO"
                body.txtProvince.Text = "Laguna"
                body.TXTmUNICIPALITY.Text = "Bay"
                body.txtGlobe.Text = "0917"
                body.Button3.PerformClick()
            End Sub)
        Assert.Contains("Successfully Add!", Messages.Last())
        ' A count of 1 after the first save shows the save inserted the setup row.
        Assert.Equal("1|SAN ISIDRO|0917", Sql("SELECT CONCAT(COUNT(*), '|', MAX(BarangayName), '|', MAX(Globe)) FROM barangaysettup"))
        ' The name label joins the upper-cased barangay name and municipality ("SAN ISIDRO" and
        ' "Bay" give "SAN ISIDRO BAY"). The address label gives "BAY, LAGUNA".
        Run(Sub() Assert.Equal({"SAN ISIDRO BAY", "BAY, LAGUNA"}, {Forms.frmBody.lblbranagayname.Text, Forms.frmBody.lblbranagayAddress.Text}))

        Answer("Yes", "OK")
        Run(Sub()
                Forms.frmBody.txtbarangayName.Text = "San Roque"
                Forms.frmBody.txtSmart.Text = "0918"
                Forms.frmBody.txtGlobe.Text = "0919"
                Forms.frmBody.Button3.PerformClick()
            End Sub)
        Assert.Contains("Successfully Updated!", Messages.Last())
        ' The count is still 1, so the second save updated the row. BarangayContact takes the
        ' Globe value 0919.
        Assert.Equal("1|San Roque|0918|0919|0919", Sql("SELECT CONCAT(COUNT(*), '|', MAX(BarangayName), '|', MAX(Smart), '|', MAX(Globe), '|', MAX(BarangayContact)) FROM barangaysettup"))
        Run(Sub()
                ' The name is stored as typed, "San Roque", but the label shows it upper-cased.
                Assert.Equal("SAN ROQUE BAY", Forms.frmBody.lblbranagayname.Text)
                Assert.Equal("BAY, LAGUNA", Forms.frmBody.lblbranagayAddress.Text)
                Assert.Contains("Smart : 0918", Forms.frmBody.lblContact.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub M10_OfficialsAddViewEditRemoveWithPhoto()
        ResetDatabase()
        ' A 37 by 23 PNG in the temp folder. Its unusual size lets the test recognise it in
        ' PictureBox3.
        Dim photo As String = IO.Path.Combine(IO.Path.GetTempPath(), "official-photo.png")
        Using picture As New Drawing.Bitmap(37, 23)
            picture.Save(photo, Drawing.Imaging.ImageFormat.Png)
        End Using
        Start()
        LogIn("ADMIN", "secret")

        Run(Sub()
                Dim body = Forms.frmBody
                body.Button1.PerformClick()
                body.TabControl1.SelectedTab = body.TabPage2
                body.Button2.PerformClick()
                ' ChooseFile must start its timer before Button6 opens the modal file dialog,
                ' because the click does not return until the dialog closes.
                ChooseFile(photo)
                body.Button6.PerformClick()
            End Sub)
        Answer("Yes", "OK")
        Run(Sub()
                Dim body = Forms.frmBody
                Assert.Equal(New Drawing.Size(37, 23), body.PictureBox3.Image.Size)
                body.txtOfficialLname.Text = "SANTOS"
                body.txtOfficialGname.Text = "ANA"
                body.txtOfficialMname.Text = "CRUZ"
                body.txtstatus.Text = "Active"
                body.txtPosition.Text = "Punong Barangay"
                body.Button2.PerformClick()
            End Sub)
        Run(Sub() Assert.Equal({"SANTOS"}, Column(Forms.frmBody.dgvofficialList2, "Lname")))
        ' Image IS NOT NULL yields 1 once the photo bytes were saved with the official.
        Assert.Equal("ANA|Active|1", Sql("SELECT CONCAT(Gname, '|', Status, '|', Image IS NOT NULL) FROM officials WHERE Lname = 'SANTOS'"))

        ' Column 0 shows the official's details in a message instead of editing.
        Run(Sub() Raise(Forms.frmBody.dgvofficialList2, "OnCellClick", New DataGridViewCellEventArgs(0, 0)))
        Assert.Contains("Name : " & vbTab & vbTab & "SANTOS, ANA CRUZ", Messages.Last())

        ' Yes opens the edit, and Yes and OK answer the update.
        Answer("Yes", "Yes", "OK")
        Run(Sub()
                Dim body = Forms.frmBody
                Raise(body.dgvofficialList2, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
                body.txtOfficialLname.Text = "SANTOS-REYES"
                body.Button2.PerformClick()
            End Sub)
        Assert.Equal(1L, Sql("SELECT COUNT(*) FROM officials WHERE Lname = 'SANTOS-REYES' AND Gname = 'ANA'"))

        Answer("Yes", "OK")
        ' Column 2 removes the official after Yes, and OK dismisses the note.
        Run(Sub() Raise(Forms.frmBody.dgvofficialList2, "OnCellClick", New DataGridViewCellEventArgs(2, 0)))
        Run(Sub() Assert.Empty(Column(Forms.frmBody.dgvofficialList2, "Lname")))
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM officials"))
    End Sub

    <Fact>
    Public Sub M11_PuroksAddEditRemoveView()
        ResetDatabase()
        Start()
        LogIn("ADMIN", "secret")

        ' The ADD click opens the fields and warns that the name is still empty (as written).
        Answer("OK", "Yes", "OK")
        Run(Sub()
                Dim body = Forms.frmBody
                body.Button1.PerformClick()
                body.TabControl1.SelectedTab = body.TabPage3
                body.Button5.PerformClick()
                body.txtPurokName.Text = "PUROK 1"
                body.txtPurokLeader.Text = "ANA"
                body.Button5.PerformClick()
                ' Both fields are disabled again after a save.
                Assert.False(body.txtPurokName.Enabled)
                Assert.False(body.txtPurokLeader.Enabled)
                Assert.Equal({"PUROK 1"}, Column(body.dgvPurokList2, "Purok"))
            End Sub)
        Assert.Equal("ANA", Sql("SELECT Leader FROM puroklist WHERE Purok = 'PUROK 1' AND BarangayID = 1"))
        ' After a save, and after an update, the next click starts a new purok.
        AddPurok("PUROK 2")

        Answer("Yes", "Yes", "OK")
        Run(Sub()
                Dim body = Forms.frmBody
                ' Column 1 of the PUROK 1 row loads it for editing. The next Button5 click saves
                ' it as an update.
                Raise(body.dgvPurokList2, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
                body.txtPurokLeader.Text = "BEN"
                body.Button5.PerformClick()
                Assert.False(body.txtPurokName.Enabled)
                Assert.False(body.txtPurokLeader.Enabled)
            End Sub)
        ' Only the leader was changed, and the row is found by its unchanged name.
        Assert.Equal("BEN", Sql("SELECT Leader FROM puroklist WHERE Purok = 'PUROK 1'"))
        AddPurok("PUROK 3")
        Assert.Equal("PUROK 1,PUROK 2,PUROK 3", Sql("SELECT GROUP_CONCAT(Purok ORDER BY Purok) FROM puroklist"))

        Run(Sub()
                Forms.frmBody.TabControl1.SelectedTab = Forms.frmBody.TabPage1
                ' The purok list on TabPage1 shows the purok's details in a message when clicked.
                Raise(Forms.frmBody.dgvPurokList, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
            End Sub)
        Assert.Contains("Purok Name : " & vbTab & "PUROK 1", Messages.Last())
        Assert.Contains("PurokLeader : " & vbTab & "BEN", Messages.Last())

        Answer("Yes", "OK")
        Run(Sub()
                Forms.frmBody.TabControl1.SelectedTab = Forms.frmBody.TabPage3
                ' Column 2 of row 0 removes PUROK 1, the first row.
                Raise(Forms.frmBody.dgvPurokList2, "OnCellClick", New DataGridViewCellEventArgs(2, 0))
            End Sub)
        Assert.Equal("PUROK 2,PUROK 3", Sql("SELECT GROUP_CONCAT(Purok ORDER BY Purok) FROM puroklist"))
    End Sub

    ''' <summary>
    ''' Relies on the first Button5 click re-enabling the name box (checked below), after a save or
    ''' an update alike.
    ''' </summary>
    Private Shared Sub AddPurok(name As String)
        ' OK for the empty-name warning on the first click, then Yes and OK for the save.
        Answer("OK", "Yes", "OK")
        Run(Sub()
                Forms.frmBody.Button5.PerformClick()
                Assert.True(Forms.frmBody.txtPurokName.Enabled)
                Forms.frmBody.txtPurokName.Text = name
                Forms.frmBody.Button5.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub M12_SideButtonsAndTreeNodesOpenModulesWithTheirLists()
        ResetDatabase()
        Sql("INSERT INTO household (BarangayID, HOUSEHOLDNUMBER, FAMILYNAME) VALUES ('1', '1000001', 'REYES')")
        Sql("INSERT INTO resident (BarangayID, RESIDENTNUMBER, LASTNAME, HOUSEHOLDNUMBER) VALUES ('1', '2000001', 'REYES', '1000001')")
        Sql("INSERT INTO establishment (BarangayID, EstablishmentName, EstablishmentNumber) VALUES ('1', 'SARI STORE', '3000001')")
        ' The two rows differ only in APPLICATION, so the Programs list must show only PROGRAM and
        ' the Announcement list only ANNOUNCEMENT.
        Sql("INSERT INTO brgyprogram (ProgramTitle, ProgramDate, ProgramDetails, APPLICATION, BarangayID) VALUES ('FEEDING', CURDATE(), 'Lunch', 'PROGRAM', '1'), ('CLEAN UP', CURDATE(), 'Brooms', 'ANNOUNCEMENT', '1')")
        Sql("INSERT INTO appointment (Purpose, AppointmentDate, BarangayID) VALUES ('MEETING', CURDATE(), '1')")
        Sql("INSERT INTO sms (Contact, Message, BarangayID) VALUES ('0917', 'HELLO', '1')")
        Sql("INSERT INTO blotter (BlotterID, DateFiled, Status, BarangayID) VALUES ('400000000001', NOW(), 'ACTIVE', '1')")
        Start()
        LogIn("ADMIN", "secret")

        Run(Sub()
                Dim body = Forms.frmBody
                body.btnHouseHold.PerformClick()
                Assert.Equal({"1000001"}, Listed(Forms.frmResident.dgvinfo, "HOUSEHOLDNUMBER"))
                Assert.Same(Forms.frmResident.TabPage2, Forms.frmResident.TabControl1.SelectedTab)
                body.btnResident.PerformClick()
                Assert.Equal({"REYES"}, Listed(Forms.frmResident.dgvInfo2, "LASTNAME"))
                Assert.Same(Forms.frmResident.TabPage4, Forms.frmResident.TabControl1.SelectedTab)
                body.btnEstablishment.PerformClick()
                Assert.Equal({"SARI STORE"}, Listed(Forms.frmEstablishment.dgvinfo, "EstablishmentName"))
                body.btnCalendar.PerformClick()
                ' The calendar shows each appointment as a LinkLabel carrying its purpose.
                Assert.Contains(AllControls(Forms.frmSchedule).OfType(Of LinkLabel)(), Function(l) l.Text = "MEETING")
                body.txtProgram.PerformClick()
                Assert.Equal({"FEEDING"}, Listed(Forms.frmPrograms.dgvinfo, "ProgramTitle"))
                body.btnAnnouncement.PerformClick()
                Assert.Equal({"CLEAN UP"}, Listed(Forms.frmAnnouncement.dgvinfo, "Title"))
                body.btnBlotter.PerformClick()
                Assert.Equal({"400000000001"}, Listed(Forms.frmBlotter.dgvinfo, "BlotterID"))
                body.btnSMS.PerformClick()
                Assert.Equal({"HELLO"}, Listed(Forms.frmSMS.dgvSMSList, "Message"))
                body.Button8.PerformClick()
                Assert.True(Forms.frmCertificates.Visible)
            End Sub)

        Run(Sub()
                Dim body = Forms.frmBody
                Dim tree = body.TreeView1
                ' The tree must lie inside Panel8 and have some height, so it can actually be
                ' clicked.
                Assert.True(body.Panel8.ClientRectangle.Contains(tree.Bounds.Location) AndAlso tree.Height > 0)
                Dim opened As New List(Of String)
                ' Walks the children of the second root node.
                For Each node As TreeNode In tree.Nodes(1).Nodes.Cast(Of TreeNode)()
                    ' The other forms are closed first, so only the form the node opens is
                    ' visible. ToArray copies the list because closing a form changes OpenForms.
                    For Each open As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot body).ToArray()
                        open.Close()
                    Next
                    tree.SelectedNode = node
                    ' Raised with the ByMouse action, as a click gives.
                    Raise(tree, "OnAfterSelect", New TreeViewEventArgs(node, TreeViewAction.ByMouse))
                    opened.Add(node.Text & ":" & String.Join(",", Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot body AndAlso f.Visible).Select(Function(f) f.Name)))
                Next
                ' DashBoard opens no other form, and each other node opens the module its text
                ' names.
                Assert.Equal({"DashBoard:", "Household Management:frmResident", "Resident Management:frmResident", "Establishment Management:frmEstablishment",
                              "Barangay Blotter Panel:frmBlotter", "Barangay Calendar of Events:frmSchedule"}, opened.ToArray())
                Assert.Contains(AllControls(Forms.frmSchedule).OfType(Of LinkLabel)(), Function(l) l.Text = "MEETING")
            End Sub)
    End Sub

    <Fact>
    Public Sub M13_SidePanelsCollapseAndExpand()
        ResetDatabase()
        Start()

        Run(Sub()
                Dim body = Forms.frmBody
                Dim heights As New List(Of Integer)
                For i As Integer = 1 To 3
                    ' Each click toggles its panel. The heights alternate between expanded (45 and
                    ' 348) and collapsed (0), so three rounds give 45, 348, 0, 0, 45, 348.
                    Raise(body.Label1, "OnClick", EventArgs.Empty)
                    Raise(body.Label11, "OnClick", EventArgs.Empty)
                    heights.Add(body.PanelMasterdataPanel.Height)
                    heights.Add(body.PanelManagementPanel.Height)
                Next
                Assert.Equal({45, 348, 0, 0, 45, 348}, heights.ToArray())
            End Sub)
    End Sub
End Class
