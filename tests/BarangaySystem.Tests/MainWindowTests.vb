Imports BarangaySystem

''' <summary>
''' Each test seeds the database, starts the application and drives its forms, and Dispose stops the
''' UI afterwards so the next test begins with a fresh main window.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Stop()
    End Sub

    <Fact>
    Public Sub StartShowsTheDashboardCountedFromTheDatabase()
        ResetDatabase()
        Sql("INSERT INTO puroklist (BarangayID, Purok, Leader) VALUES ('1', 'PUROK 1', 'ANA'), ('1', 'PUROK 2', 'BEN')")
        ' The first row, the one a bare column in an aggregate reads, has no occupation, sector,
        ' birth date, PWD, indigency or status: the counts still come from all rows.
        Sql("INSERT INTO resident (BarangayID, Purok, Occupation, SectorAffiliation, BIRTHDATE, PWDStatus, Indigency, status, voter) VALUES " &
            "('1', 'PUROK 2', NULL, NULL, NULL, NULL, NULL, NULL, 'NO'), " &
            "('1', 'PUROK 1', 'FARMER', 'Solo Parent', DATE_SUB(CURDATE(), INTERVAL 70 YEAR), 'YES', 'NO', 'Active', 'YES'), " &
            "('1', 'PUROK 1', 'None', 'None', DATE_SUB(CURDATE(), INTERVAL 15 YEAR), 'NO', 'YES', 'Inactive', 'NO'), " &
            "('1', 'PUROK 2', '0', 'None', DATE_SUB(CURDATE(), INTERVAL 35 YEAR), 'NO', 'NO', 'Deceased', '')")
        Sql("INSERT INTO household (BarangayID, HOUSEHOLDNUMBER) VALUES ('1', '1000001')")
        Sql("INSERT INTO brgyprogram (ProgramTitle, ProgramDate, ProgramDetails, Application, BarangayID) VALUES ('CLEAN UP', '2026-12-20', 'Bring brooms', 'ANNOUNCEMENT', '1')")

        Start()

        Run(Sub()
                Dim body = Forms.frmBody
                Assert.True(body.Panel30.Visible)
                ' Label order is employed, unemployed, solo parent, senior, teenager, PWD,
                ' indigent, active, inactive, deceased, population, voter, non-voter, households
                ' and puroks. The 70-year-old is the one senior and the 15-year-old the one
                ' teenager. Population is all 4 rows. Only the 'YES' row is a voter, so 'NO', 'NO'
                ' and '' make 3 non-voters. Employed plus unemployed, 2 and 2, also cover all 4
                ' rows.
                Assert.Equal({"2", "2", "1", "1", "1", "1", "1", "1", "1", "1", "4", "1", "3", "1", "2"},
                             {body.lblEmployed.Text, body.lblUnemployed.Text, body.lblSoloParent.Text, body.lblSenior.Text,
                              body.lblTeenager.Text, body.lblPWD.Text, body.lblIndigent.Text, body.lblActive.Text,
                              body.lblInactive.Text, body.lblDeceased.Text, body.lblPopulation.Text, body.lblVoter.Text,
                              body.lblnonVoter.Text, body.lblHouseholdCount.Text, body.lblpurokCount.Text})
                Assert.Contains("CLEAN UP", body.lblAnnouncement.Text)
                ' Each purok becomes a chart point labelled with its resident count: PUROK 1 holds
                ' the FARMER and None rows and PUROK 2 the other two, hence 2 and 2.
                Dim points = body.Chart1.Series("Purok").Points
                Assert.Equal({"PUROK 1", "PUROK 2"}, points.Select(Function(p) p.AxisLabel).ToArray())
                Assert.Equal({"2", "2"}, points.Select(Function(p) p.Label).ToArray())
                ' The barangay name comes from the barangay row that ResetDatabase inserts unless
                ' withBarangay is False, as the next test passes.
                Assert.Contains("SAN ROQUE", body.lblbranagayname.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub StartOnAnEmptySchemaShowsZeroCounts()
        ' With no barangay row and no data, every count must read 0 and no message may appear.
        ResetDatabase(withBarangay:=False)

        Start()

        Run(Sub()
                Assert.True(Forms.frmBody.Visible)
                Assert.Equal("0", Forms.frmBody.lblPopulation.Text)
                Assert.Equal("0", Forms.frmBody.lblVoter.Text)
                Assert.Equal("0", Forms.frmBody.lblHouseholdCount.Text)
            End Sub)
        Assert.Empty(Messages)
        ' ValidDateTime is compared with the MySQL server's CURDATE.
        Assert.Equal(Sql("SELECT CURDATE()"), Database.ValidDateTime.Date)
    End Sub

    <Fact>
    Public Sub LogInAndLogOut()
        ResetDatabase()
        Start()

        LogIn("ADMIN", "secret")
        Run(Sub()
                Assert.Equal("Administrator", Forms.frmBody.lblRole.Text)
                Assert.Equal("ADA ADMIN", Forms.frmBody.lblName.Text)
                Assert.Equal("Log Out", Forms.frmBody.LogInToolStripMenuItem.Text)
                ' A successful login stores the account code, 1 for the seeded administrator, and
                ' logging out resets it to an empty string.
                Assert.Equal("1", Database.AccntCode)
            End Sub)

        ' Logging out asks for confirmation, so the "Yes" reply is set before the click.
        Answer("Yes")
        Run(Sub() Forms.frmBody.LogInToolStripMenuItem.PerformClick())
        Run(Sub()
                Assert.Equal("Guest", Forms.frmBody.lblRole.Text)
                Assert.Equal("Log In", Forms.frmBody.LogInToolStripMenuItem.Text)
                Assert.Equal("", Database.AccntCode)
            End Sub)
    End Sub

    <Fact>
    Public Sub LogInRefusesAWrongPasswordAndAnInactiveAccount()
        ResetDatabase()
        ' The stored password is a hash of the right one, so this login meets only the Active 'NO'
        ' check.
        Sql("INSERT INTO Users (Name, Username, password, Active, Role) VALUES ('NEW USER', 'NEWU', @p0, 'NO', 'User')", HashPassword("pass"))
        Start()

        LogIn("ADMIN", "wrong")
        LogIn("NEWU", "pass")

        Run(Sub()
                Assert.Equal("Guest", Forms.frmBody.lblRole.Text)
                Assert.Equal("Log In", Forms.frmBody.LogInToolStripMenuItem.Text)
            End Sub)
        ' There must be exactly two messages in login order, and both attempts leave the session
        ' as Guest.
        Assert.Equal(2, Messages.Count)
        Assert.Contains("Wrong username or password", Messages(0))
        Assert.Contains("not active", Messages(1))
    End Sub

    <Fact>
    Public Sub CertificateShowsRequesterPurposeAndServerDateWithNoResidents()
        ResetDatabase()
        ' Month (%M, the full name) and year are read from the database server, so the report's
        ' date is checked against the server's clock.
        Dim year As String = Sql("SELECT DATE_FORMAT(CURDATE(), '%Y')").ToString()
        Dim month As String = Sql("SELECT DATE_FORMAT(CURDATE(), '%M')").ToString()
        Start()
        LogIn("ADMIN", "secret")

        Run(Sub()
                Forms.frmBody.Button8.PerformClick()
                Forms.frmCertificates.txtRequestedBy.Text = "JUAN DELA CRUZ"
                Forms.frmCertificates.txtPurpose.Text = "FENCE REPAIR"
                Forms.frmCertificates.btnConstruction.PerformClick()
            End Sub)

        Run(Sub()
                ' The viewer's text carries the report definition name and each parameter as
                ' "Name: value", which the assertions match.
                Dim report As String = Forms.Construction.ReportViewer1.Text
                Assert.Contains("BarangaySystem.Construction.rdlc", report)
                Assert.Contains("RequestedBy: JUAN DELA CRUZ", report)
                Assert.Contains("Purpose: FENCE REPAIR", report)
                Assert.Contains("Month: " & month, report)
                Assert.Contains("Year: " & year, report)
            End Sub)
    End Sub
End Class
