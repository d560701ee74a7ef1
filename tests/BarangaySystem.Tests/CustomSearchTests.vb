Imports BarangaySystem

Public Class CustomSearchTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Stop()
    End Sub

    Private Shared Sub OpenCustomSearch()
        ResetDatabase()
        Sql("INSERT INTO resident (BarangayID, RESIDENTNUMBER, LASTNAME, GIVENNAME, GENDER, BIRTHDATE, NutritionStatus) VALUES " &
            "('1', '100000000001', 'DELA CRUZ', 'JUAN', 'MALE', DATE_SUB(CURDATE(), INTERVAL 70 YEAR), 'UNDERWEIGHT'), " &
            "('1', '100000000002', 'SANTOS', 'ANA', 'FEMALE', DATE_SUB(CURDATE(), INTERVAL 30 YEAR), 'HEALTHY WEIGHT'), " &
            "('1', '100000000003', 'REYES', 'LITO', 'MALE', DATE_SUB(CURDATE(), INTERVAL 10 YEAR), 'UNDERWEIGHT')")
        Start()
        LogIn("ADMIN", "secret")
        Run(Sub()
                Forms.frmBody.btnResident.PerformClick()
                Forms.frmResident.Button8.PerformClick()
            End Sub)
    End Sub

    Private Shared Function Names() As String()
        Return Forms.frmCustomSearch.dgvInfo2.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("LASTNAME").Value)).OrderBy(Function(n) n).ToArray()
    End Function

    Private Shared Sub Choose(text As String)
        Dim tree = Forms.frmCustomSearch.TreeView1
        tree.SelectedNode = tree.Nodes.Cast(Of TreeNode)().SelectMany(Function(n) n.Nodes.Cast(Of TreeNode)()).First(Function(n) n.Text = text)
    End Sub

    ''' <summary>Types the replies into the next input boxes (Mono's InputBox is a plain form) and clicks OK.</summary>
    Private Shared Sub Type(ParamArray replies As String())
        Dim queue As New Queue(Of String)(replies)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                       Dim ok = box.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "OK")
                                       Dim input = box.Controls.OfType(Of TextBox)().FirstOrDefault()
                                       If box.Visible AndAlso ok IsNot Nothing AndAlso input IsNot Nothing AndAlso queue.Count > 0 Then
                                           input.Text = queue.Dequeue()
                                           ok.PerformClick()
                                       End If
                                   Next
                                   If queue.Count = 0 Then timer.Stop()
                               End Sub
        timer.Start()
    End Sub

    <Fact>
    Public Sub C1_CustomSearchOpensFromResidentsAndFindsByNameOrNumber()
        OpenCustomSearch()

        Run(Sub()
                Dim search = Forms.frmCustomSearch
                Assert.True(search.Visible)
                search.txtSearchName.Text = "SANT"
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

        Run(Sub()
                Type("25", "75")
                Choose("Custom Age")
            End Sub)
        Run(Sub() Assert.Equal({"DELA CRUZ", "SANTOS"}, Names()))
    End Sub
End Class
