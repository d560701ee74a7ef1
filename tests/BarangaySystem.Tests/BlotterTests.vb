Imports BarangaySystem

''' <summary>
''' UI tests of the blotter module. Each test seeds the database, drives frmBlotter through its
''' controls inside Run, and then checks both the grid and the stored blotter rows.
''' </summary>
Public Class BlotterTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes and disposes one instance per test, so Ui.Stop runs after every test and the
    ''' next test begins again with Start.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Stop()
    End Sub

    ''' <summary>
    ''' The seeded resident's name as LASTNAME, GIVENNAME MIDDLENAME. Tests compare stored
    ''' Complainant and ResidentNameInvolve values against it.
    ''' </summary>
    Private Const Juan As String = "DELA CRUZ, JUAN SANTOS"

    ''' <summary>Seeds the cases and opens the blotter logged in.</summary>
    Private Sub OpenBlotter(ParamArray cases As String())
        Seed(cases)
        Open()
    End Sub

    ''' <summary>Empties the database, adds a resident in a household and a complainant row for each case.</summary>
    Private Sub Seed(ParamArray cases As String())
        ResetDatabase()
        ' The household parts 12, PUROK 1, SAN ROQUE, CALAMBA, LAGUNA, P1, B3, L4 and VILLA ROSA
        ' are the ones B5 expects to see joined into the involved person's address.
        Sql("INSERT INTO household (BarangayID, HOUSEHOLDNUMBER, HOUSENUMBER, PUROK, BARANGAY, MUNICIPALITY, PROVINCE, PHASE, BLOCK, LOT, SUBDIVISIONNAME) VALUES ('1', '200000000000', '12', 'PUROK 1', 'SAN ROQUE', 'CALAMBA', 'LAGUNA', 'P1', 'B3', 'L4', 'VILLA ROSA')")
        ' The birthdate is exactly 30 years before today, so the age B5 reads back is 30 whatever
        ' day the test runs.
        Sql("INSERT INTO resident (BarangayID, RESIDENTNUMBER, LASTNAME, GIVENNAME, MIDDLENAME, HOUSEHOLDNUMBER, CONTACTNUMBER, BIRTHDATE) VALUES ('1', '100000000000', 'DELA CRUZ', 'JUAN', 'SANTOS', '200000000000', '09171234567', DATE_SUB(CURDATE(), INTERVAL 30 YEAR))")
        For Each id As String In cases
            ' Each case gets one row filed by REYES, ANA, with '0' in the resident fields.
            ' DateFiled is NOW(), while DateHappen is a fixed date.
            Sql("INSERT INTO blotter (BlotterID, DateFiled, DateHappen, Complainant, ResidentNameInvolve, `identity`, ResidentNumber, ResidentAge, ResidentAddress, ComplaintAbout, Remarks, BarangayID) VALUES (@p0, NOW(), '2026-12-01', 'REYES, ANA', '0', 'COMPLAINANT', '0', '0', '0', 'NOISE', 'LOUD MUSIC', '1')", id)
        Next
    End Sub

    Private Sub Open()
        Start()
        LogIn("ADMIN", "secret")
        Run(Sub() Forms.frmBody.btnBlotter.PerformClick())
    End Sub

    Private Sub FileCase(complaint As String, summary As String)
        Run(Sub()
                Dim form = Forms.frmBlotter
                form.Button2.PerformClick()
                ' The name is typed in lower case, yet B2 expects Complainant to equal the
                ' upper-case Juan, so the form must normalise the typed name before saving.
                form.txtComplainantName.Text = "dela cruz, juan santos"
                ' Pressing Enter in the name box is what fills the resident's details.
                ' PerformClick has no key equivalent, so the box's OnKeyDown is raised with Enter.
                Raise(form.txtComplainantName, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                form.txtComplaintfor.Text = complaint
                form.txtDetailed.Text = summary
            End Sub)
        ' These two answers are queued before the save click: Yes for the "Add / Save this
        ' blotter?" question and OK for the success note. B2 expects exactly these two messages
        ' for each case.
        Answer("Yes", "OK")
        Run(Sub() Forms.frmBlotter.btnSaveBlotter.PerformClick())
    End Sub

    Private Function CaseCount() As Integer
        Dim count As Integer = 0
        Run(Sub() count = Forms.frmBlotter.dgvinfo.Rows.Count)
        Return count
    End Function

    <Fact>
    Public Sub B1_ListsOneLinePerCase()
        Seed("400000000000", "400000000001")
        ' This second row reuses BlotterID 400000000000, so it is a second person on the same
        ' case. The grid must still show one line for that case, with PersonInvolve 2.
        Sql("INSERT INTO blotter (BlotterID, ResidentNameInvolve, BarangayID) VALUES ('400000000000', 'SANTOS, PEDRO', '1')")
        Open()

        Run(Sub()
                Dim grid = Forms.frmBlotter.dgvinfo
                Assert.True(Forms.frmBlotter.Visible)
                Assert.True(Forms.frmBlotter.TabPage1.Visible)
                ' There are three blotter rows but only two distinct BlotterIDs, so the grid has
                ' two lines.
                Assert.Equal(2, grid.Rows.Count)
                Assert.Equal("400000000000", grid.Rows(0).Cells("BlotterID").Value.ToString())
                Assert.Equal("2", grid.Rows(0).Cells("PersonInvolve").Value.ToString())
                Assert.Equal("REYES, ANA", grid.Rows(1).Cells("Complainant").Value.ToString())
            End Sub)
    End Sub

    <Fact>
    Public Sub B2_FilesNewCasesEachWithItsOwnNumber()
        OpenBlotter()

        FileCase("THEFT", "A BICYCLE WAS TAKEN")
        FileCase("NOISE", "KARAOKE AFTER MIDNIGHT")

        ' A COUNT(DISTINCT BlotterID) of 2 for Juan's filings shows the second filing got its own
        ' number instead of reusing the first one.
        Assert.Equal(2, CInt(Sql("SELECT COUNT(DISTINCT BlotterID) FROM blotter WHERE BarangayID = 1 AND Complainant = @p0", Juan)))
        Assert.Equal(2, CaseCount())
        Assert.Equal({"System Advisory: Add / Save this blotter?", "System Advisory: Successfully Save Blotter!",
                      "System Advisory: Add / Save this blotter?", "System Advisory: Successfully Save Blotter!"}, Messages.ToArray())
    End Sub

    <Fact>
    Public Sub B2_AFilingTheDatabaseRefusesIsNotReportedSaved()
        OpenBlotter()

        ' The filing runs inside WithoutTable("blotter"), so the save fails. Only two messages may
        ' appear: the question, then an error mentioning blotter, and no success note.
        WithoutTable("blotter", Sub() FileCase("THEFT", "A BICYCLE WAS TAKEN"))

        Assert.Equal(2, Messages.Count)
        Assert.Contains("blotter", Messages(1))
        Assert.DoesNotContain(Messages, Function(m) m.Contains("Successfully"))
    End Sub

    <Fact>
    Public Sub B3_EditsACase()
        OpenBlotter("400000000000")

        ' One Yes answers the question the edit click (column 1, row 0) asks. The later Yes and OK
        ' cover the save's question and its success note.
        Answer("Yes")
        Run(Sub() Raise(Forms.frmBlotter.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(1, 0)))
        Answer("Yes", "OK")
        Run(Sub()
                Assert.Equal("LOUD MUSIC", Forms.frmBlotter.txtDetailed.Text)
                Forms.frmBlotter.txtDetailed.Text = "LOUD MUSIC UNTIL 3 AM"
                Forms.frmBlotter.btnSaveBlotter.PerformClick()
            End Sub)

        Assert.Equal("LOUD MUSIC UNTIL 3 AM", Sql("SELECT Remarks FROM blotter WHERE BlotterID = '400000000000'"))
        Run(Sub() Assert.Equal("LOUD MUSIC UNTIL 3 AM", Forms.frmBlotter.dgvinfo.Rows(0).Cells("Remarks").Value))
    End Sub

    <Fact>
    Public Sub B4_CancelsACaseWithAReason()
        OpenBlotter("400000000000")

        ' Cancel (column 2) consumes three answers in order: Yes to confirm, the reason given as
        ' the reply to a text prompt, and OK. The reason must end up inside Remarks.
        Answer("Yes", "SETTLED BY BOTH PARTIES", "OK")
        Run(Sub() Raise(Forms.frmBlotter.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(2, 0)))

        Assert.Equal("CANCELLED", Sql("SELECT Status FROM blotter WHERE BlotterID = '400000000000'"))
        Assert.Contains("SETTLED BY BOTH PARTIES", CStr(Sql("SELECT Remarks FROM blotter WHERE BlotterID = '400000000000'")))
        Run(Sub() Assert.Equal("CANCELLED", Forms.frmBlotter.dgvinfo.Rows(0).Cells("Status").Value))
    End Sub

    <Fact>
    Public Sub B5_AddsAPersonInvolvedWithTheirAddress()
        OpenBlotter("400000000000")

        Run(Sub()
                Dim form = Forms.frmBlotter
                ' Column 0 of the case row opens the persons-involved fields for that case.
                Raise(form.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                form.txtInvolveName.Text = Juan
                Raise(form.txtInvolveName, "OnKeyDown", New KeyEventArgs(Keys.Enter))
                ' The address is built as house number, purok, barangay, municipality and
                ' province, followed by phase, block, lot and subdivision name in parentheses.
                Assert.Equal("12 PUROK 1 SAN ROQUE CALAMBA LAGUNA (P1 B3 L4 VILLA ROSA)", form.txtAddress.Text)
                Assert.Equal("30", form.txtage.Text)
            End Sub)
        Answer("Yes")
        Run(Sub() Forms.frmBlotter.Button3.PerformClick())

        ' The new person row keeps the resident number 100000000000 that the Enter lookup found.
        Assert.Equal("100000000000", Sql("SELECT ResidentNumber FROM blotter WHERE BlotterID = '400000000000' AND ResidentNameInvolve = @p0", Juan))
        ' The list holds the case's seeded row plus the person just added.
        Run(Sub() Assert.Equal(2, Forms.frmBlotter.dgvPersoninvolveList.Rows.Count))

        ' A name that is not a resident's takes none of the previous person's details.
        Run(Sub()
                Forms.frmBlotter.txtInvolveName.Text = "SANTOS, MARK"
                Raise(Forms.frmBlotter.txtInvolveName, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            End Sub)
        Answer("Yes")
        Run(Sub() Forms.frmBlotter.Button3.PerformClick())
        ' CONCAT gives NULL if any part is NULL, so '||' means all three fields were stored as
        ' empty strings, not 0 and not the previous person's values.
        Assert.Equal("||", Sql("SELECT CONCAT(ResidentNumber, '|', ResidentAge, '|', ResidentAddress) FROM blotter WHERE ResidentNameInvolve = 'SANTOS, MARK'"))
    End Sub

    <Fact>
    Public Sub B6_TagsACaseClosed()
        OpenBlotter("400000000000")

        Run(Sub()
                ' Column 3 opens the case-close fields, whose remarks Button4 then saves.
                Raise(Forms.frmBlotter.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(3, 0))
                Forms.frmBlotter.txtCaseCloseRemarks.Text = "AMICABLY SETTLED"
            End Sub)
        Answer("Yes", "OK")
        Run(Sub() Forms.frmBlotter.Button4.PerformClick())

        Assert.Equal("CASE_CLOSED", Sql("SELECT Status FROM blotter WHERE BlotterID = '400000000000'"))
        Assert.Equal("AMICABLY SETTLED", Sql("SELECT CaseCloseDetails FROM blotter WHERE BlotterID = '400000000000'"))
        Run(Sub() Assert.Equal("CASE_CLOSED", Forms.frmBlotter.dgvinfo.Rows(0).Cells("Status").Value))
    End Sub

    <Fact>
    Public Sub B7_PrintsTheSummonWithTheBarangay()
        OpenBlotter("400000000000")

        Run(Sub() Forms.frmBlotter.Button1.PerformClick())

        Run(Sub()
                Dim report As String = Forms.frmSummon.ReportViewer1.Text
                Assert.True(Forms.frmSummon.Visible)
                ' The stub viewer's text lists the embedded report name and then each parameter as
                ' "Name: values", which is what these Contains checks read.
                Assert.Contains("BarangaySystem.Summon.rdlc", report)
                Assert.Contains("BarangayName: SAN ROQUE", report)
                Assert.Contains("MUNICIPALITY: CALAMBA", report)
                Assert.Contains("Province: LAGUNA", report)
            End Sub)
    End Sub

    <Fact>
    Public Sub FileNewAfterAnEditAddsACaseAndLeavesTheEditedOne()
        OpenBlotter("400000000000")

        ' Yes opens the edit, and Yes and OK answer the save of the still-unchanged case.
        Answer("Yes", "Yes", "OK")
        Run(Sub()
                Raise(Forms.frmBlotter.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
                Forms.frmBlotter.btnSaveBlotter.PerformClick()
            End Sub)
        FileCase("THEFT", "A BICYCLE WAS TAKEN")

        Run(Sub() Assert.True(Forms.frmBlotter.txtDate.Enabled))
        ' The edited case keeps its complainant, and exactly one other case belongs to Juan. So
        ' filing after an edit adds a new case and does not overwrite the edited one.
        Assert.Equal("REYES, ANA", Sql("SELECT Complainant FROM blotter WHERE BlotterID = '400000000000'"))
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM blotter WHERE Complainant = @p0 AND BlotterID <> '400000000000'", Juan)))
        Assert.Equal(2, CaseCount())
    End Sub
End Class
