Imports BarangaySystem

Public Class ResidentTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Stop()
    End Sub

    Private Shared Sub Resident(number As String, last As String, given As String, Optional extra As String = "", Optional values As String = "")
        Sql("INSERT INTO resident (BarangayID, RESIDENTNUMBER, LASTNAME, GIVENNAME, MIDDLENAME, GENDER, BIRTHDATE, CONTACTNUMBER, ResidentStatus, Status" & extra & ") VALUES " &
            "('1', @p0, @p1, @p2, 'REYES', 'FEMALE', DATE_SUB(CURDATE(), INTERVAL 30 YEAR), '09171234567', 'PERMANENT', 'Active'" & values & ")", number, last, given)
    End Sub

    Private Shared Sub OpenResidents()
        Start()
        LogIn("ADMIN", "secret")
        Run(Sub() Forms.frmBody.btnResident.PerformClick())
    End Sub

    Private Shared Sub OpenHouseholds()
        Start()
        LogIn("ADMIN", "secret")
        Run(Sub() Forms.frmBody.btnHouseHold.PerformClick())
    End Sub

    Private Shared Function Column(grid As DataGridView, name As String) As String()
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(name).Value)).ToArray()
    End Function

    <Fact>
    Public Sub R1_R2_ListAndSearchResidents()
        ResetDatabase()
        Resident("100000000001", "DELA CRUZ", "JUAN")
        Resident("100000000002", "SANTOS", "ANA")
        OpenResidents()

        Run(Sub()
                Dim r = Forms.frmResident
                Assert.Equal({"100000000002", "100000000001"}, Column(r.dgvInfo2, "RESIDENTNUMBER"))
                r.txtSearchName.Text = "cruz"
                r.Button9.PerformClick()
                Assert.Equal({"DELA CRUZ"}, Column(r.dgvInfo2, "LASTNAME"))
                r.txtSearchName.Text = "ANA"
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
                r.Button2.PerformClick()
                r.txtLName.Text = "GARCIA"
                r.txtGivenName.Text = "MARIA"
                r.txtMName.Text = "LOPEZ"
                r.txtBdate.Value = Date.Today.AddYears(-30).AddDays(20)
                r.TXTCONTACT.Text = "09171234567"
                r.txtGender.Text = "FEMALE"
                r.txtreidencyStatus.Text = "PERMANENT"
                r.txtResidentStatus.Text = "Active"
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
        Assert.Equal("None", Sql("SELECT TYPEOFMARRIAGE FROM resident WHERE LASTNAME = 'GARCIA'"))

        Answer("Yes")
        Run(Sub()
                Dim r = Forms.frmResident
                Assert.Equal({"GARCIA"}, Column(r.dgvInfo2, "LASTNAME"))
                Raise(r.dgvInfo2, "OnCellClick", New DataGridViewCellEventArgs(3, 0))
                Assert.Equal("MARIA", r.txtGivenName.Text)
                Assert.Equal("YES", r.TXTpwdStatus.Text)
                Assert.Equal("MEMBER", r.txtPhilHealthType.Text)
                Assert.Equal("29", r.txtAge.Text)
                Assert.False(r.btnSaveResident.Visible)
                r.Button2.PerformClick()
                Assert.True(r.btnSaveResident.Visible)
                Assert.Equal("", r.txtreidencyStatus.Text)
            End Sub)

        Answer("Yes", "Yes", "OK")
        Run(Sub()
                Dim r = Forms.frmResident
                Raise(r.dgvInfo2, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
                r.txtOccupation.Text = "Teacher"
                r.btnSaveResident.PerformClick()
            End Sub)
        Assert.Equal("Teacher", Sql("SELECT OCCUPATION FROM resident WHERE LASTNAME = 'GARCIA'"))
        Assert.Equal("MEMBER", Sql("SELECT PhilHealthType FROM resident WHERE LASTNAME = 'GARCIA'"))
        Assert.Equal("YES", Sql("SELECT PwdStatus FROM resident WHERE LASTNAME = 'GARCIA'"))

        Answer("Yes", "OK")
        Run(Sub() Raise(Forms.frmResident.dgvInfo2, "OnCellClick", New DataGridViewCellEventArgs(2, 0)))
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM resident"))
        Run(Sub() Assert.Equal(0, Forms.frmResident.dgvInfo2.Rows.Count))
    End Sub
End Class
