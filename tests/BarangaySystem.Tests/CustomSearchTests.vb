Imports BarangaySystem

Public Class CustomSearchTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Stop()
    End Sub

    Private Shared Sub OpenCustomSearch()
        ResetDatabase()
        ' The three residents are aged 70, 30 and 10, one in each age band. Two are MALE, and only
        ' SANTOS is HEALTHY WEIGHT, so every filter below picks a different set.
        Sql("INSERT INTO resident (BarangayID, RESIDENTNUMBER, LASTNAME, GIVENNAME, GENDER, BIRTHDATE, NutritionStatus) VALUES " &
            "('1', '100000000001', 'DELA CRUZ', 'JUAN', 'MALE', DATE_SUB(CURDATE(), INTERVAL 70 YEAR), 'UNDERWEIGHT'), " &
            "('1', '100000000002', 'SANTOS', 'ANA', 'FEMALE', DATE_SUB(CURDATE(), INTERVAL 30 YEAR), 'HEALTHY WEIGHT'), " &
            "('1', '100000000003', 'REYES', 'LITO', 'MALE', DATE_SUB(CURDATE(), INTERVAL 10 YEAR), 'UNDERWEIGHT')")
        Start()
        LogIn("ADMIN", "secret")
        Run(Sub()
                Forms.frmBody.btnResident.PerformClick()
                ' Button8 on the resident screen is the button that opens the custom search.
                Forms.frmResident.Button8.PerformClick()
            End Sub)
    End Sub

    Private Shared Function Names() As String()
        ' Last names are sorted so the assertions do not depend on the grid's row order. CStr
        ' turns a null cell into Nothing.
        Return Forms.frmCustomSearch.dgvInfo2.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("LASTNAME").Value)).OrderBy(Function(n) n).ToArray()
    End Function

    Private Shared Sub Choose(text As String)
        Dim tree = Forms.frmCustomSearch.TreeView1
        ' Only second-level nodes are searched, and the first whose text matches is taken (First
        ' throws if there is none). Setting SelectedNode raises AfterSelect as a click would.
        tree.SelectedNode = tree.Nodes.Cast(Of TreeNode)().SelectMany(Function(n) n.Nodes.Cast(Of TreeNode)()).First(Function(n) n.Text = text)
    End Sub

    <Fact>
    Public Sub C1_CustomSearchOpensFromResidentsAndFindsByNameOrNumber()
        OpenCustomSearch()

        Run(Sub()
                Dim search = Forms.frmCustomSearch
                Assert.True(search.Visible)
                search.txtSearchName.Text = "SANT"
                ' ChrW(13) is Enter. The search runs on KeyPress and matches either a name prefix
                ' such as SANT or a full resident number.
                Raise(search.txtSearchName, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
                Assert.Equal({"SANTOS"}, Names())
                search.txtSearchName.Text = "100000000003"
                Raise(search.txtSearchName, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
                Assert.Equal({"REYES"}, Names())
            End Sub)
    End Sub

    <Fact>
    Public Sub C2_CustomSearchByAgeBandCustomRangeGenderAndNutrition()
        OpenCustomSearch()

        Run(Sub()
                Choose("Senior (60+)")
                Assert.Equal({"DELA CRUZ"}, Names())
                Choose("Youth (0-17)")
                Assert.Equal({"REYES"}, Names())
                Choose("MALE")
                Assert.Equal({"DELA CRUZ", "REYES"}, Names())
                Choose("HEALTHY WEIGHT")
                Assert.Equal({"SANTOS"}, Names())
            End Sub)

        ' Custom Age prompts for a lower bound and then an upper bound. The range 25 to 75 keeps
        ' ages 70 and 30 and drops 10.
        Answer("25", "75")
        ' The prompts are answered from the queue filled just above, so the Choose call runs in
        ' its own Run after the answers are set.
        Run(Sub() Choose("Custom Age"))
        Run(Sub() Assert.Equal({"DELA CRUZ", "SANTOS"}, Names()))
    End Sub
End Class
