Imports BarangaySystem

Public Class ResidentTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a fresh instance of this class for each Fact and disposes it afterwards, so
    ''' Ui.Stop runs after every test, including one that fails.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Stop()
    End Sub

    Private Shared Sub Resident(number As String, last As String, given As String, Optional extra As String = "", Optional values As String = "")
        ' The extra and values arguments are pasted straight into the column list and the value
        ' list, so each must start with a comma and name its columns in the same order as its
        ' values, as in ", NewBorn, Pregnant" with ", 'YES', 'YES'". The three arguments after the
        ' statement fill @p0, @p1 and @p2 in that order. Every seeded resident belongs to barangay
        ' 1 and turns 30 today.
        Sql("INSERT INTO resident (BarangayID, RESIDENTNUMBER, LASTNAME, GIVENNAME, MIDDLENAME, GENDER, BIRTHDATE, CONTACTNUMBER, ResidentStatus, Status" & extra & ") VALUES " &
            "('1', @p0, @p1, @p2, 'REYES', 'FEMALE', DATE_SUB(CURDATE(), INTERVAL 30 YEAR), '09171234567', 'PERMANENT', 'Active'" & values & ")", number, last, given)
    End Sub

    Private Shared Sub OpenResidents()
        ' Both page openers repeat the same start and login before clicking their menu button on
        ' frmBody, so each test reaches its page from a fresh start.
        Start()
        LogIn("ADMIN", "secret")
        Run(Sub() Forms.frmBody.btnResident.PerformClick())
    End Sub

    Private Shared Sub OpenHouseholds()
        Start()
        LogIn("ADMIN", "secret")
        Run(Sub() Forms.frmBody.btnHouseHold.PerformClick())
    End Sub

    ''' <summary>Opens the Add Resident page and fills GARCIA, the given name and birth date, and the fields a save requires.</summary>
    Private Shared Sub EnterResident(given As String, born As Date)
        Dim r = Forms.frmResident
        r.Button2.PerformClick()
        r.txtLName.Text = "GARCIA"
        r.txtGivenName.Text = given
        r.txtMName.Text = "LOPEZ"
        r.txtBdate.Value = born
        r.TXTCONTACT.Text = "09171234567"
        r.txtGender.Text = "FEMALE"
        r.txtreidencyStatus.Text = "PERMANENT"
        r.txtResidentStatus.Text = "Active"
    End Sub

    Private Shared Function Column(grid As DataGridView, name As String) As String()
        ' Values are read for every row in grid order, so the assertions that use this also check
        ' the sort order, not only the contents.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(name).Value)).ToArray()
    End Function

    <Fact>
    Public Sub R1_R2_ListAndSearchResidents()
        ' Each test resets the database and seeds only the rows it needs, so no test relies on
        ' data left by another.
        ResetDatabase()
        Resident("100000000001", "DELA CRUZ", "JUAN")
        Resident("100000000002", "SANTOS", "ANA")
        OpenResidents()

        Run(Sub()
                Dim r = Forms.frmResident
                Assert.True(r.dgvInfo2.Visible)
                ' The later-inserted resident comes first, so the list is expected newest first.
                Assert.Equal({"100000000002", "100000000001"}, Column(r.dgvInfo2, "RESIDENTNUMBER"))
                ' The lowercase "cruz" must match "DELA CRUZ", so the search is expected to ignore
                ' case and match part of a name.
                r.txtSearchName.Text = "cruz"
                r.Button9.PerformClick()
                Assert.Equal({"DELA CRUZ"}, Column(r.dgvInfo2, "LASTNAME"))
                r.txtSearchName.Text = "ANA"
                ' Character 13 is Enter, so pressing Enter in the search box is expected to run
                ' the same search as the button.
                Raise(r.txtSearchName, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
                Assert.Equal({"SANTOS"}, Column(r.dgvInfo2, "LASTNAME"))
            End Sub)
    End Sub

    <Fact>
    Public Sub R3_R4_R5_R6_AddViewEditDeleteResident()
        ResetDatabase()
        OpenResidents()

        Answer("Yes", "OK")
        Run(Sub()
                Dim r = Forms.frmResident
                EnterResident("MARIA", Date.Today.AddYears(-30).AddDays(20))
                r.txtCivilStatus.SelectedItem = "SINGLE"
                r.TXTpwdStatus.Text = "YES"
                r.txtPhilHealthStatus.Text = "NO"
                r.txtPhilHealthType.Text = "MEMBER"
                r.txt4ps.SelectedItem = "YES"
                r.btnSaveResident.PerformClick()
            End Sub)
        Assert.Equal("29", Sql("SELECT AGE FROM resident WHERE LASTNAME = 'GARCIA'"))
        Assert.Equal("YES", Sql("SELECT PwdStatus FROM resident WHERE LASTNAME = 'GARCIA'"))
        Assert.Equal("YES", Sql("SELECT MEMBER_4PS FROM resident WHERE LASTNAME = 'GARCIA'"))
        Assert.Equal("NO", Sql("SELECT Philhealth FROM resident WHERE LASTNAME = 'GARCIA'"))
        ' No marriage type was picked for a SINGLE resident, so the save is expected to store
        ' "None".
        Assert.Equal("None", Sql("SELECT TYPEOFMARRIAGE FROM resident WHERE LASTNAME = 'GARCIA'"))

        Answer("Yes")
        Run(Sub()
                Dim r = Forms.frmResident
                Assert.Equal({"GARCIA"}, Column(r.dgvInfo2, "LASTNAME"))
                ' The entry page, scrolled down and left, shows its top again on View, its bar in step.
                For i = 1 To 3 : Raise(r.pnlAddResisdent, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 9, 9, -120)) : Next
                r.TabControl1.SelectedTab = r.TabPage4
                ' In the resident grid, as these tests use it, column 0 opens notes, 1 edits, 2
                ' deletes and 3 views the row.
                Raise(r.dgvInfo2, "OnCellClick", New DataGridViewCellEventArgs(3, 0))
                Assert.True(r.txtLName.Parent.Top > 0 AndAlso r.pnlAddResisdent.VerticalScroll.Value = 0)
                Assert.Equal("MARIA", r.txtGivenName.Text)
                Assert.Equal("YES", r.TXTpwdStatus.Text)
                Assert.Equal("MEMBER", r.txtPhilHealthType.Text)
                Assert.Equal("29", r.txtAge.Text)
                ' A viewed record is read-only, so Save is hidden until Add (Button2) shows it
                ' again and clears the form.
                Assert.False(r.btnSaveResident.Visible)
                r.Button2.PerformClick()
                Assert.True(r.btnSaveResident.Visible)
                Assert.Equal("", r.txtreidencyStatus.Text)
            End Sub)

        ' Edit, then the medical condition page and back to the resident's tab: the update shows the list.
        Answer("Yes", "Yes", "Yes", "OK")
        Run(Sub()
                Dim r = Forms.frmResident
                Raise(r.dgvInfo2, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
                ' The medical condition page is visited before editing, to check that going back
                ' to TabPage1 keeps the loaded resident for the update.
                Raise(r.LinkLabel4, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(r.LinkLabel4.Links(0)))
                r.TabControl1.SelectedTab = r.TabPage1
                r.txtOccupation.Text = "Teacher"
                r.btnSaveResident.PerformClick()
                Assert.True(r.TabPage4.Visible)
            End Sub)
        Assert.Equal("Teacher", Sql("SELECT OCCUPATION FROM resident WHERE LASTNAME = 'GARCIA'"))
        ' Only the occupation was retyped, so these two checks confirm that the fields loaded by
        ' Edit are written back unchanged.
        Assert.Equal("MEMBER", Sql("SELECT PhilHealthType FROM resident WHERE LASTNAME = 'GARCIA'"))
        Assert.Equal("YES", Sql("SELECT PwdStatus FROM resident WHERE LASTNAME = 'GARCIA'"))

        Answer("Yes", "OK")
        Run(Sub() Raise(Forms.frmResident.dgvInfo2, "OnCellClick", New DataGridViewCellEventArgs(2, 0)))
        ' COUNT(*) comes back as a 64-bit integer, so the expected value is written as 0L.
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM resident"))
        Run(Sub() Assert.Equal(0, Forms.frmResident.dgvInfo2.Rows.Count))
    End Sub

    <Fact>
    Public Sub R3_ANewBornOfAgeZeroIsSavedAsNewBorn()
        ResetDatabase()
        Sql("INSERT INTO resident (Entry, BarangayID) VALUES (9, '2')") ' the tenth resident's number keeps 12 digits
        OpenResidents()

        Answer("Yes", "OK")
        Run(Sub()
                Dim r = Forms.frmResident
                ' A birth date 20 days back gives an age of 0, which is what marks the resident as
                ' newborn in the expected row.
                EnterResident("JOY", Date.Today.AddDays(-20))
                r.btnSaveResident.PerformClick()
            End Sub)
        Assert.Equal("0 YES 100000000010", Sql("SELECT CONCAT_WS(' ', AGE, NewBorn, RESIDENTNUMBER) FROM resident WHERE GIVENNAME = 'JOY'"))
    End Sub

    <Fact>
    Public Sub R3_H1_NoSaveGoesOnWithoutANumber()
        ResetDatabase()
        OpenResidents()

        ' The number query fails: the error is shown once, and the save stops there.
        Answer("Yes", "OK")
        WithoutTable("resident", Sub() Run(Sub()
                                               Dim r = Forms.frmResident
                                               EnterResident("JOY", Date.Today.AddYears(-20))
                                               r.btnSaveResident.PerformClick()
                                           End Sub))
        ' Two messages, with the error as the second, means no success message followed. The save
        ' stopped after reporting the error.
        Assert.Equal(2, Messages.Count)
        Assert.Contains("Error Resident Number", Messages(1))

        Run(Sub() Forms.frmBody.btnHouseHold.PerformClick())
        ' The messages are cleared so that the household count below counts only that save.
        Messages.Clear()
        Answer("Yes", "OK")
        WithoutTable("household", Sub() Run(Sub()
                                                Dim r = Forms.frmResident
                                                r.Button3.PerformClick()
                                                r.txtFamilyName.Text = "RIZAL"
                                                r.btnHouseHold.PerformClick()
                                            End Sub))
        Assert.Equal(2, Messages.Count)
        Assert.Contains("Error HouseHold Number", Messages(1))
    End Sub

    <Fact>
    Public Sub R7_R9_ResidentNotesAddEditRemoveThenBackToTheResident()
        ResetDatabase()
        Resident("100000000001", "DELA CRUZ", "JUAN")
        OpenResidents()

        ' One answer is queued per dialog that the two note saves are expected to raise, in the
        ' order they appear.
        Answer("Yes", "Yes", "OK", "Yes", "OK")
        Run(Sub()
                Dim r = Forms.frmResident
                Raise(r.dgvInfo2, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                Assert.Equal("DELA CRUZ", r.txtAdditonalInfo_LName.Text)
                r.txtAdditioanInfo.Text = "FIRST NOTE"
                r.Button4.PerformClick()
                r.txtAdditioanInfo.Text = "SECOND NOTE"
                r.Button4.PerformClick()
            End Sub)

        ' Newest first: row 0 is the second note. Edit the first, then add a third.
        Answer("Yes", "Yes", "OK", "Yes", "OK")
        Run(Sub()
                Dim r = Forms.frmResident
                ' Column 1 is edit in the notes grid. Row 1 is FIRST NOTE because SECOND NOTE, the
                ' newer one, sits in row 0.
                Raise(r.dgvAdditionalInfoResident, "OnCellClick", New DataGridViewCellEventArgs(1, 1))
                Assert.Equal("FIRST NOTE", r.txtAdditioanInfo.Text)
                r.txtAdditioanInfo.Text = "FIRST NOTE EDITED"
                r.Button4.PerformClick()
                r.txtAdditioanInfo.Text = "THIRD NOTE"
                r.Button4.PerformClick()
            End Sub)
        ' Ordering by Entry shows that the edit kept the first note's place and that the third
        ' note was appended.
        Assert.Equal("FIRST NOTE EDITED,SECOND NOTE,THIRD NOTE", Sql("SELECT GROUP_CONCAT(Remarks ORDER BY Entry) FROM additionalinfo_resident WHERE ResidentID = '100000000001'"))

        ' View the third note, then remove the second: the removed one is the one clicked.
        Answer("Yes", "OK")
        Run(Sub()
                Dim r = Forms.frmResident
                ' The rows are now THIRD, SECOND and FIRST NOTE EDITED. Viewing row 0 first checks
                ' that removing row 1 with column 2 still removes SECOND NOTE, not the note last
                ' viewed.
                Raise(r.dgvAdditionalInfoResident, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                Raise(r.dgvAdditionalInfoResident, "OnCellClick", New DataGridViewCellEventArgs(2, 1))
                Assert.Equal(2, r.dgvAdditionalInfoResident.Rows.Count)
            End Sub)
        Assert.Equal("FIRST NOTE EDITED,THIRD NOTE", Sql("SELECT GROUP_CONCAT(Remarks ORDER BY Entry) FROM additionalinfo_resident"))

        Answer("Yes")
        Run(Sub()
                Dim r = Forms.frmResident
                ' LinkLabel1 returns to the resident's tab with that resident reloaded, and
                ' DataGridView2 is expected to show the two notes that remain.
                Raise(r.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(r.LinkLabel1.Links(0)))
                Assert.Same(r.TabPage1, r.TabControl1.SelectedTab)
                Assert.Equal("JUAN", r.txtGivenName.Text)
                Assert.Equal(2, r.DataGridView2.Rows.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub R8_R10_MedicalConditionNewBornAndPregnancyNotesGoToTheResidentShown()
        ResetDatabase()
        Resident("100000000001", "DELA CRUZ", "JUAN")
        ' ANA alone is flagged as newborn and pregnant, which is what should make LinkLabel5 and
        ' LinkLabel6 appear only for her.
        Resident("100000000002", "SANTOS", "ANA", ", NewBorn, Pregnant", ", 'YES', 'YES'")
        Resident("100000000003", "REYES", "LITO")
        OpenResidents()

        ' Row 1 is ANA (newest first). Saving a note reloads the list, whose selection then moves.
        Answer("Yes", "Yes", "OK", "Yes", "Yes", "Yes", "OK", "Yes", "Yes", "OK")
        Run(Sub()
                Dim r = Forms.frmResident
                ' With three residents listed newest first, row 1 is 100000000002, and column 3
                ' views her.
                Raise(r.dgvInfo2, "OnCellClick", New DataGridViewCellEventArgs(3, 1))
                Assert.True(r.LinkLabel5.Visible)
                Assert.True(r.LinkLabel6.Visible)
                ' In this test LinkLabel5 leads to the newborn notes, LinkLabel4 to the medical
                ' conditions and LinkLabel6 to the pregnancy notes. LinkLabel1 returns to the
                ' resident between them.
                Raise(r.LinkLabel5, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(r.LinkLabel5.Links(0)))
                Assert.Same(r.TabPage5, r.TabControl1.SelectedTab)
                Assert.Equal("SANTOS", r.txtAdditonalInfo_LName.Text)
                r.txtAdditioanInfo.Text = "BCG GIVEN"
                r.Button4.PerformClick()
                Raise(r.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(r.LinkLabel1.Links(0)))
                Raise(r.LinkLabel4, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(r.LinkLabel4.Links(0)))
                r.txtMedicalCondition.SelectedItem = "HPN"
                r.Button4.PerformClick()
                Raise(r.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(r.LinkLabel1.Links(0)))
                Raise(r.LinkLabel6, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(r.LinkLabel6.Links(0)))
                r.txtAdditioanInfo.Text = "FIRST CHECK-UP"
                r.Button4.PerformClick()
                Assert.Equal(3, r.dgvAdditionalInfoResident.Rows.Count)
            End Sub)
        ' All three notes must carry ANA's number and their own category, even though each save
        ' reloaded the list and moved its selection.
        Assert.Equal("100000000002 NEW BORN BCG GIVEN,100000000002 MEDICAL CONDITION HPN,100000000002 PREGNANT FIRST CHECK-UP",
                     Sql("SELECT GROUP_CONCAT(CONCAT_WS(' ', ResidentID, category, Remarks) ORDER BY Entry) FROM additionalinfo_resident"))
    End Sub

    <Fact>
    Public Sub H1_H2_H3_H4_H5_H6_AddSearchEditViewDeleteHousehold()
        ResetDatabase()
        Sql("INSERT INTO puroklist (BarangayID, Purok, Leader) VALUES ('1', 'PUROK 1', 'ANA')")
        Sql("INSERT INTO household (Entry, BarangayID) VALUES (9, '2')") ' another barangay's household holds entry 9: the next number is the tenth, still 12 digits
        OpenHouseholds()

        Answer("Yes", "OK")
        Run(Sub()
                Dim r = Forms.frmResident
                r.Button3.PerformClick()
                Assert.Contains("PUROK 1", r.txtPurok_Household.Items.Cast(Of Object)().Select(Function(o) CStr(o)))
                r.txtFamilyName.Text = "RIZAL"
                r.txtPurok_Household.Text = "PUROK 1"
                r.txtWaterSource.Text = "DEEP WELL"
                r.btnHouseHold.PerformClick()
                ' The household number follows the same pattern with a leading 2: entry 10 gives
                ' 200000000010.
                Assert.Equal({"200000000010"}, Column(r.dgvinfo, "HOUSEHOLDNUMBER"))
                ' The count label shows 1, not 2, so the other barangay's seeded household is not
                ' counted.
                Assert.Equal("1", Forms.frmBody.lblHouseholdCount.Text)
                ' A well-formed number that is not in the table must leave the grid empty, not
                ' show every row.
                r.txtHouseholdSearch.Text = "299999999999"
                r.Button10.PerformClick()
                Assert.Equal(0, r.dgvinfo.Rows.Count)
                r.txtHouseholdSearch.Text = "200000000010"
                r.Button10.PerformClick()
                Assert.Equal({"RIZAL"}, Column(r.dgvinfo, "FAMILYNAME"))
            End Sub)
        Assert.Equal("PUROK 1 DEEP WELL", Sql("SELECT CONCAT_WS(' ', PUROK, WATERSOURCE) FROM household WHERE HOUSEHOLDNUMBER = '200000000010'"))

        Answer("Yes", "Yes", "OK")
        Run(Sub()
                Dim r = Forms.frmResident
                ' In the household grid, column 0 tags a member, 1 edits, 2 deletes, 3 opens the
                ' history and 4 views the row.
                Raise(r.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
                Assert.Equal("RIZAL", r.txtFamilyName.Text)
                r.txtFamilyName.Text = "RIZAL MERCADO"
                r.btnHouseHold.PerformClick()
            End Sub)
        ' The filter on barangay 1 skips the other barangay's seeded row, which has no family
        ' name.
        Assert.Equal("RIZAL MERCADO", Sql("SELECT FAMILYNAME FROM household WHERE BarangayID = 1"))

        Run(Sub()
                Dim r = Forms.frmResident
                Raise(r.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(4, 0))
                Assert.Same(r.TabPage3, r.TabControl1.SelectedTab)
                Assert.Equal("RIZAL MERCADO", r.txtFamilyName.Text)
                Assert.Equal("DEEP WELL", r.txtWaterSource.Text)
                Assert.False(r.btnHouseHold.Visible)
            End Sub)

        Answer("Yes", "OK")
        Run(Sub() Raise(Forms.frmResident.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(2, 0)))
        ' The count is filtered by barangay because the other barangay's seeded household is
        ' expected to stay.
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM household WHERE BarangayID = 1"))
        Run(Sub() Assert.Equal(0, Forms.frmResident.dgvinfo.Rows.Count))
    End Sub

    <Fact>
    Public Sub H7_H8_TagAResidentAsMemberThenRemoveIt()
        ResetDatabase()
        Sql("INSERT INTO household (BarangayID, HOUSEHOLDNUMBER, FAMILYNAME, PUROK) VALUES ('1', '200000000001', 'RIZAL', 'PUROK 2')")
        Resident("100000000001", "DELA CRUZ", "JUAN")
        Resident("100000000002", "SANTOS", "ANA")
        OpenHouseholds()

        Answer("Yes", "Yes", "OK")
        Run(Sub()
                Dim r = Forms.frmResident
                Raise(r.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                Assert.True(r.pnlSearchResident.Visible)
                r.TextBox1.Text = "SANTOS"
                Raise(r.TextBox1, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
                Assert.Equal({"100000000002"}, Column(r.dgvSelectedResident, "RESIDENTNUMBER"))
                Raise(r.dgvSelectedResident, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                Dim member = Forms.frmFamilyMember
                Assert.True(member.Visible)
                ' The member form is expected to show the name as "LAST, GIVEN".
                Assert.Contains("SANTOS, ANA", member.lblName.Text)
                member.txtFamilyRole.Text = "MOTHER"
                member.txtHouseholdHead.Text = "YES"
                member.Button3.PerformClick()
            End Sub)
        Assert.Equal("200000000001 MOTHER YES PUROK 2", Sql("SELECT CONCAT_WS(' ', HOUSEHOLDNUMBER, FamilyRole, HouseholdHead, PUROK) FROM resident WHERE RESIDENTNUMBER = '100000000002'"))

        Answer("Yes", "OK")
        Run(Sub()
                Dim r = Forms.frmResident
                ' RESIDENT_COUNT counts the residents tagged to the household, so it reads 1 after
                ' the tagging above.
                Assert.Equal({"1"}, Column(r.dgvinfo, "RESIDENT_COUNT"))
                Raise(r.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(4, 0))
                Assert.Equal({"SANTOS"}, Column(r.dgvFamilyMember, "LASTNAME"))
                ' Clicking column 0 of a listed member removes that member. The member grid and
                ' the household count are both expected to refresh at once.
                Raise(r.dgvFamilyMember, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                Assert.Equal(0, r.dgvFamilyMember.Rows.Count)
                Assert.Equal({"0"}, Column(r.dgvinfo, "RESIDENT_COUNT"))
            End Sub)
        ' Removing a member clears the resident's household number to an empty string.
        Assert.Equal("", Sql("SELECT HOUSEHOLDNUMBER FROM resident WHERE RESIDENTNUMBER = '100000000002'"))
    End Sub

    <Fact>
    Public Sub H9_HouseholdHistoryAddEditRemoveView()
        ResetDatabase()
        Sql("INSERT INTO household (BarangayID, HOUSEHOLDNUMBER, FAMILYNAME) VALUES ('1', '200000000001', 'RIZAL')")
        OpenHouseholds()

        Answer("Yes", "OK", "Yes", "OK")
        Run(Sub()
                Dim r = Forms.frmResident
                Raise(r.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(3, 0))
                Assert.Same(r.TabPage6, r.TabControl1.SelectedTab)
                Assert.Equal("RIZAL", r.MetroTextBox5.Text)
                r.TextBox2.Text = "FLOODED"
                r.Button6.PerformClick()
                r.TextBox2.Text = "REPAIRED"
                r.Button6.PerformClick()
            End Sub)

        ' Newest first: edit the first entry (row 1) after a click on the other row.
        Answer("Yes", "OK")
        Run(Sub()
                Dim r = Forms.frmResident
                Raise(r.DataGridView1, "OnCellClick", New DataGridViewCellEventArgs(0, 1))
                Assert.Equal("FLOODED", r.TextBox2.Text)
                Raise(r.DataGridView1, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                r.TextBox2.Text = "FLOODED IN JULY"
                r.Button6.PerformClick()
            End Sub)
        ' Only the FLOODED entry changed, so the edit went to the entry loaded from row 1, not to
        ' REPAIRED in row 0.
        Assert.Equal("FLOODED IN JULY,REPAIRED", Sql("SELECT GROUP_CONCAT(Remarks ORDER BY Entry) FROM householdhistory WHERE HouseholdNumber = '200000000001'"))

        Answer("Yes", "OK")
        ' Column 1 on row 0 removes REPAIRED, the newest entry. The unfiltered query below then
        ' proves that only the edited entry is left in the whole table.
        Run(Sub() Raise(Forms.frmResident.DataGridView1, "OnCellClick", New DataGridViewCellEventArgs(1, 0)))
        Assert.Equal("FLOODED IN JULY", Sql("SELECT GROUP_CONCAT(Remarks) FROM householdhistory"))

        Run(Sub()
                Dim r = Forms.frmResident
                Raise(r.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(4, 0))
                Assert.True(r.GroupBox21.Visible)
                ' Viewing the household lists its history in DataGridView3. Clicking an entry
                ' opens Panel39 with that entry's remarks.
                Raise(r.DataGridView3, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                Assert.True(r.Panel39.Visible)
                Assert.Equal("FLOODED IN JULY", r.lblHouseholdRemarks.Text)
            End Sub)
    End Sub
End Class
