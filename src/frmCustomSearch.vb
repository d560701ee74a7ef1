' Shows the residents of the current barangay in the dgvInfo2 grid, found either by a free-text
' match typed into txtSearchName or by choosing an age, gender or nutrition node in TreeView1.
' Pressing Enter runs search. Choosing a tree node sets filterGroup and filterChoice and then
' calls AgeAge, GenderGender or NutritionNutrition, which read those two fields to choose an extra
' SQL condition (addsql) that is appended to a shared base SELECT. Every query method shares the
' connection dataCnn, the adapter DA, the table DT, the QUERY string and BarangayID. Each one
' starts loading.exe as a busy indicator and kills it once the grid is filled or an error is
' shown. Users whose role label reads "Guest" are turned away before any query runs.
Imports MySql.Data.MySqlClient
Public Class frmCustomSearch

    ''' <summary>
    ''' Builds a query over all residents of BarangayID, or only those whose last, given or middle
    ''' name or resident number contains the typed text. It replaces the grid's data source with a
    ''' fresh table.
    ''' </summary>
    Public Sub search()
        Dim pro As Process = Process.Start(Application.StartupPath & "\loading.exe")
        Try
            If dataCnn.State <> ConnectionState.Open Then
                dataCnn.Open()
            End If

            ' With an empty box, every resident of the barangay is listed.
            If txtSearchName.Text = "" Then

                QUERY = "SELECT  I.PUROK,R.RESIDENTNUMBER, R.LASTNAME, R.GIVENNAME, R.MIDDLENAME, R.SUFFIX, R.GENDER, R.BIRTHPLACE, R.BIRTHDATE, R.AGE, R.CONTACTNUMBER, " &
            " R.EDUCATTAINMENT, R.CIVILSTATUS, R.NATIONALITY, R.TYPEOFMARRIAGE, R.OCCUPATION, R.OCCUPATION_TYPE, R.RELIGION, R.INDIGENCY, " &
            " R.SECTORAFFILIATION, R.DIALECT, R.VOTER, R.VACCINATED, R.VACCINE, MEMBER_4PS, R.ETHNICITY, R.CANCERPATIENT, R.TYPEOFCANCER, " &
            " R.DIABETIC, R.TUBERCULOSIS, R.DIALYSIS, R.HYPERTENSION, R.TYPEOFDISABILITY, R.HOUSEHOLDNUMBER, R.HEADOFTHEFAMILY, R.Entry, " &
            " R.FamilyPlanningMethod , R.FamilyPlanningStatus, R.EducationalStatus, R.Pregnant, R.NewBorn, R.ResidentStatus,R.Status, " &
            " R.MiGrant, R.MiGrantMunicipality, R.MiGrantProvince, R.MiGrantCountry , " &
            " R.Philhealth, R.PhilhelathNumber, R.PhilHealthType, R.PhilHealthCateg, " &
            " R.PhilhealthDependent, R.PwdStatus, R.Smoker, R.Drinker, R.Drinker5Months,R.Number4Ps, R.SchoolName, R.Weight, R.NutritionStatus " &
            " from `barangaydatabase`.`resident` R left join `barangaydatabase`.`household` I ON (R.householdnumber = I.householdnumber) " &
            " where R.BarangayID = @BarangayID " &
            " group by R.residentnumber;"

            Else

                ' SQL AND binds tighter than OR, so each OR branch repeats its own BarangayID
                ' test; without that, a name match from another barangay would also be returned.
                ' GROUP BY residentnumber keeps one row per resident even if the household join
                ' matches several rows.
                QUERY = "SELECT I.PUROK, R.RESIDENTNUMBER, R.LASTNAME, R.GIVENNAME, R.MIDDLENAME, R.SUFFIX, R.GENDER, R.BIRTHPLACE, R.BIRTHDATE, R.AGE, R.CONTACTNUMBER, " &
           " R.EDUCATTAINMENT, R.CIVILSTATUS, R.NATIONALITY, R.TYPEOFMARRIAGE, R.OCCUPATION, R.OCCUPATION_TYPE, R.RELIGION, R.INDIGENCY, " &
           " R.SECTORAFFILIATION, R.DIALECT, R.VOTER, R.VACCINATED, R.VACCINE, MEMBER_4PS, R.ETHNICITY, R.CANCERPATIENT, R.TYPEOFCANCER, " &
           " R.DIABETIC, R.TUBERCULOSIS, R.DIALYSIS, R.HYPERTENSION, R.TYPEOFDISABILITY, R.HOUSEHOLDNUMBER, R.HEADOFTHEFAMILY, R.Entry, " &
           " R.FamilyPlanningMethod , R.FamilyPlanningStatus, R.EducationalStatus, R.Pregnant, R.NewBorn, R.ResidentStatus,R.Status, " &
           " R.MiGrant, R.MiGrantMunicipality, R.MiGrantProvince, R.MiGrantCountry , " &
           " R.Philhealth, R.PhilhelathNumber, R.PhilHealthType, R.PhilHealthCateg, " &
           " R.PhilhealthDependent, R.PwdStatus, R.Smoker, R.Drinker, R.Drinker5Months,R.Number4Ps, R.SchoolName, R.Weight, R.NutritionStatus " &
           " from `barangaydatabase`.`resident` R left join `barangaydatabase`.`household` I ON (R.householdnumber = I.householdnumber) " &
           " where " &
          " R.LASTNAME like @TextBox1 and R.BarangayID = @BarangayID " &
          " or " &
          " R.GIVENNAME like @TextBox1 and R.BarangayID = @BarangayID " &
          " or " &
          " R.MIDDLENAME like @TextBox1 and R.BarangayID = @BarangayID " &
          " or " &
          " R.residentnumber like @TextBox1 and R.BarangayID = @BarangayID group by R.residentnumber;"

            End If
            DA = New MySqlDataAdapter(QUERY, dataCnn)
            DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
            ' The text is wrapped in % wildcards so LIKE matches it anywhere in the value, e.g.
            ' typing cruz matches DELA CRUZ. This parameter is added in both branches, but only
            ' the second query refers to it.
            DA.SelectCommand.Parameters.Add(New MySqlParameter("@TextBox1", "%" & txtSearchName.Text & "%"))
            DT = New DataTable
            ' The grid is bound to the new table after Fill, so it takes the table's columns.
            DA.Fill(DT)
            dgvInfo2.DataSource = DT
            dataCnn.Close()
            ' The loading process is killed on both the success path and the error path, so the
            ' indicator does not stay open after either outcome.
            pro.Kill()
        Catch ex As Exception
            pro.Kill()
            MessageBox.Show(ex.Message & vbNewLine & " Error Selecr Resident Number 4!")
            DR.Close()
            dataCnn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Sets up the grid look and builds the three filter groups in the tree. The child node texts
    ''' must match the exact strings compared in TreeView1_AfterSelect, or selecting a node runs no
    ''' query.
    ''' </summary>
    Private Sub frmCustomSearch_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The logo is copied from frmBody's picture box rather than loaded from a file.
        PictureBox5.Image = frmBody.pictureboxLogo.Image
        dgvInfo2.AlternatingRowsDefaultCellStyle.BackColor = Color.LightCyan
        dgvInfo2.RowTemplate.Height = 35
        Dim nodeParent = TreeView1.Nodes.Add("AGE")
        Dim ChildNodes = nodeParent.Nodes.Add("ALL AGE")
        ChildNodes = nodeParent.Nodes.Add("Youth (0-17)")
        ChildNodes = nodeParent.Nodes.Add("Adult (18-59)")
        ChildNodes = nodeParent.Nodes.Add("Senior (60+)")
        ChildNodes = nodeParent.Nodes.Add("Custom Age")

        Dim nodeParent34 = TreeView1.Nodes.Add("GENDER")
        Dim ChildNodes34 = nodeParent34.Nodes.Add("ALL GENDER")
        ChildNodes34 = nodeParent34.Nodes.Add("MALE")
        ChildNodes34 = nodeParent34.Nodes.Add("FEMALE")

        Dim nodeParent42 = TreeView1.Nodes.Add("NUTRITION")
        Dim ChildNodes42 = nodeParent42.Nodes.Add("ALL NUTRITION")
        ChildNodes42 = nodeParent42.Nodes.Add("HEALTHY WEIGHT")
        ChildNodes42 = nodeParent42.Nodes.Add("UNDERWEIGHT")
        ChildNodes42 = nodeParent42.Nodes.Add("MALNOURISHED")
        ChildNodes42 = nodeParent42.Nodes.Add("OVERWEIGHT")
        ChildNodes42 = nodeParent42.Nodes.Add("OBESITY")

    End Sub
    Private Sub txtSearchName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSearchName.KeyPress
        ' Character code 13 is Enter, so a search runs only when Enter is pressed, not on each
        ' keystroke.
        If Asc(e.KeyChar) = 13 Then
            If frmBody.lblRole.Text = "Guest" Then
                MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Else
                search()
            End If

        End If
    End Sub

    ''' <summary>
    ''' AfterSelect clears txtSearchName, which raises this event; because the handler is empty,
    ''' clearing the box does not start a search.
    ''' </summary>
    Private Sub txtSearchName_TextChanged(sender As Object, e As EventArgs) Handles txtSearchName.TextChanged

    End Sub
    ''' <summary>
    ''' Both are set in TreeView1_AfterSelect just before the matching query sub is called.
    ''' </summary>
    Dim filterGroup As String
    Dim filterChoice As String
    Dim fromAge As String
    Dim toage As String
    ''' <summary>
    ''' addsql holds the extra condition for the next query and starts with "and" so it can follow
    ''' the BarangayID test. A branch that matches nothing leaves the previous value in place.
    ''' </summary>
    Dim addsql As String

    ''' <summary>
    ''' Lists residents filtered by an age band chosen from filterGroup and filterChoice. Age is
    ''' computed in SQL as whole days since BIRTHDATE divided by 365 and floored, e.g. 6569 days
    ''' gives 17.99, which floors to 17 (Youth), while 6570 days gives exactly 18 (Adult). Leap days
    ''' are not counted, so a resident can change band a few days before or after the real birthday.
    ''' </summary>
    Public Sub AgeAge()
        Dim pro As Process = Process.Start(Application.StartupPath & "\loading.exe")

        Try

            ' The codes are: PARENT1 with 1 for 0-17, 2 for 18-59 and 3 for 60 and over; CHILD-C
            ' with 4 for the typed custom range; PARENT with ALLAGE for no age condition. They are
            ' set by TreeView1_AfterSelect.
            If filterGroup = "PARENT1" And filterChoice = "2" Then

                addsql = "and FLOOR(DATEDIFF(CURRENT_DATE, R.BIRTHDATE) / 365) >= 18 and FLOOR(DATEDIFF(CURRENT_DATE, R.BIRTHDATE) / 365) <= 59"

            ElseIf filterGroup = "PARENT1" And filterChoice = "1" Then

                addsql = "and FLOOR(DATEDIFF(CURRENT_DATE, R.BIRTHDATE) / 365) >= 0 and FLOOR(DATEDIFF(CURRENT_DATE, R.BIRTHDATE) / 365) <= 17"

            ElseIf filterGroup = "PARENT1" And filterChoice = "3" Then

                addsql = "and FLOOR(DATEDIFF(CURRENT_DATE, R.BIRTHDATE) / 365) >= 60 "

            ElseIf filterGroup = "CHILD-C" And filterChoice = "4" Then

                ' The custom bounds stay parameters instead of being concatenated into the SQL.
                ' Both bounds are inclusive, so From 5 and To 5 returns only residents whose
                ' computed age is 5.
                addsql = "and FLOOR(DATEDIFF(CURRENT_DATE, R.BIRTHDATE) / 365) >= @FromAge and FLOOR(DATEDIFF(CURRENT_DATE, R.BIRTHDATE) / 365) <= @ToAge"

            ElseIf filterGroup = "PARENT" And filterChoice = "ALLAGE" Then

                addsql = ""

            End If


            If dataCnn.State <> ConnectionState.Open Then
                dataCnn.Open()
            End If

            ' The computed age is also returned as the age11 column, next to the stored R.AGE
            ' column, so both appear in the grid. This query has no GROUP BY, so a resident can
            ' appear more than once if the household join matches several rows.
            QUERY = "SELECT H.Purok, R.RESIDENTNUMBER, R.LASTNAME, R.GIVENNAME, R.MIDDLENAME, R.SUFFIX, R.GENDER, R.BIRTHPLACE, R.BIRTHDATE, R.AGE, R.CONTACTNUMBER, " &
            " R.EDUCATTAINMENT, R.CIVILSTATUS, R.NATIONALITY, R.TYPEOFMARRIAGE, R.OCCUPATION, R.OCCUPATION_TYPE, R.RELIGION, R.INDIGENCY, " &
            " R.SECTORAFFILIATION, R.DIALECT, R.VOTER, R.VACCINATED, R.VACCINE, MEMBER_4PS, R.ETHNICITY, R.CANCERPATIENT, R.TYPEOFCANCER, " &
            " R.DIABETIC, R.TUBERCULOSIS, R.DIALYSIS, R.HYPERTENSION, R.TYPEOFDISABILITY, R.HOUSEHOLDNUMBER, R.HEADOFTHEFAMILY, R.Entry, " &
            " R.FamilyPlanningMethod , R.FamilyPlanningStatus, R.EducationalStatus, R.Pregnant, R.NewBorn, R.ResidentStatus,R.Status, " &
            " R.MiGrant, R.MiGrantMunicipality, R.MiGrantProvince, R.MiGrantCountry , " &
            " R.Philhealth, R.PhilhelathNumber, R.PhilHealthType, R.PhilHealthCateg, " &
            "FLOOR(DATEDIFF(CURRENT_DATE, R.BIRTHDATE) / 365) AS age11, " &
            " R.PhilhealthDependent, R.PwdStatus, R.Smoker, R.Drinker, R.Drinker5Months,R.Number4Ps, R.SchoolName, R.Weight, R.NutritionStatus " &
            " from `barangaydatabase`.`resident` R left join `barangaydatabase`.`household` H on (R.householdnumber = H.Householdnumber) " &
            " where R.BarangayID = @BarangayID " & addsql & " ;"

            DA = New MySqlDataAdapter(QUERY, dataCnn)
            DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
            ' Both age parameters are added on every call, but only the Custom Age condition
            ' refers to them.
            DA.SelectCommand.Parameters.Add(New MySqlParameter("@FromAge", fromAge))
            DA.SelectCommand.Parameters.Add(New MySqlParameter("@ToAge", toage))
            DT = New DataTable
            DA.Fill(DT)
            dgvInfo2.DataSource = DT

            dataCnn.Close()
            pro.Kill()
        Catch ex As Exception
            pro.Kill()
            MessageBox.Show(ex.Message & vbNewLine & " Error Selecr Resident Number 4!")
            DR.Close()
            dataCnn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Lists residents by NutritionStatus. filterChoice 1 to 5 each select one exact stored label,
    ''' and 6 adds no condition, so every resident of the barangay is shown. The labels compared
    ''' here are the same texts as the tree nodes, so a resident whose stored status is spelled
    ''' differently matches no node except ALL NUTRITION.
    ''' </summary>
    Public Sub NutritionNutrition()
        Dim pro As Process = Process.Start(Application.StartupPath & "\loading.exe")

        Try

            ' Every branch tests filterGroup = NUTRITION, so the value must be set together with
            ' filterChoice before this method is called.
            If filterGroup = "NUTRITION" And filterChoice = "1" Then

                addsql = "and NutritionStatus = 'HEALTHY WEIGHT'"

            ElseIf filterGroup = "NUTRITION" And filterChoice = "2" Then

                addsql = "and NutritionStatus = 'UNDERWEIGHT'"

            ElseIf filterGroup = "NUTRITION" And filterChoice = "3" Then

                addsql = "and NutritionStatus = 'MALNOURISHED'"

            ElseIf filterGroup = "NUTRITION" And filterChoice = "4" Then

                addsql = "and NutritionStatus = 'OVERWEIGHT'"

            ElseIf filterGroup = "NUTRITION" And filterChoice = "5" Then

                addsql = "and NutritionStatus = 'OBESITY'"

            ElseIf filterGroup = "NUTRITION" And filterChoice = "6" Then

                addsql = ""

            End If


            If dataCnn.State <> ConnectionState.Open Then
                dataCnn.Open()
            End If

            ' Apart from the appended condition, this is the same column list and join as in
            ' AgeAge, so a column change has to be made in each copy to keep the grid columns
            ' consistent between filters.
            QUERY = "SELECT H.Purok, R.RESIDENTNUMBER, R.LASTNAME, R.GIVENNAME, R.MIDDLENAME, R.SUFFIX, R.GENDER, R.BIRTHPLACE, R.BIRTHDATE, R.AGE, R.CONTACTNUMBER, " &
            " R.EDUCATTAINMENT, R.CIVILSTATUS, R.NATIONALITY, R.TYPEOFMARRIAGE, R.OCCUPATION, R.OCCUPATION_TYPE, R.RELIGION, R.INDIGENCY, " &
            " R.SECTORAFFILIATION, R.DIALECT, R.VOTER, R.VACCINATED, R.VACCINE, MEMBER_4PS, R.ETHNICITY, R.CANCERPATIENT, R.TYPEOFCANCER, " &
            " R.DIABETIC, R.TUBERCULOSIS, R.DIALYSIS, R.HYPERTENSION, R.TYPEOFDISABILITY, R.HOUSEHOLDNUMBER, R.HEADOFTHEFAMILY, R.Entry, " &
            " R.FamilyPlanningMethod , R.FamilyPlanningStatus, R.EducationalStatus, R.Pregnant, R.NewBorn, R.ResidentStatus,R.Status, " &
            " R.MiGrant, R.MiGrantMunicipality, R.MiGrantProvince, R.MiGrantCountry , " &
            " R.Philhealth, R.PhilhelathNumber, R.PhilHealthType, R.PhilHealthCateg, " &
            "FLOOR(DATEDIFF(CURRENT_DATE, R.BIRTHDATE) / 365) AS age11, " &
            " R.PhilhealthDependent, R.PwdStatus, R.Smoker, R.Drinker, R.Drinker5Months,R.Number4Ps, R.SchoolName, R.Weight, R.NutritionStatus " &
            " from `barangaydatabase`.`resident` R left join `barangaydatabase`.`household` H on (R.householdnumber = H.Householdnumber) " &
            " where R.BarangayID = @BarangayID " & addsql & " ;"

            DA = New MySqlDataAdapter(QUERY, dataCnn)
            DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
            DT = New DataTable
            DA.Fill(DT)
            dgvInfo2.DataSource = DT

            dataCnn.Close()
            pro.Kill()
        Catch ex As Exception
            pro.Kill()
            MessageBox.Show(ex.Message & vbNewLine & " Error Selecr Resident Number 4!")
            DR.Close()
            dataCnn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Lists residents by GENDER: filterChoice 1 selects MALE, 2 selects FEMALE and ALLGENDER adds
    ''' no condition. The comparison is against the literal stored value, so it depends on how
    ''' GENDER is written in the resident table.
    ''' </summary>
    Public Sub GenderGender()
        Dim pro As Process = Process.Start(Application.StartupPath & "\loading.exe")

        Try

            If filterGroup = "GENDER" And filterChoice = "1" Then

                addsql = "and GENDER = 'MALE'"

            ElseIf filterGroup = "GENDER" And filterChoice = "2" Then

                addsql = "and GENDER = 'FEMALE'"

            ElseIf filterGroup = "GENDER" And filterChoice = "ALLGENDER" Then

                addsql = ""

            End If


            If dataCnn.State <> ConnectionState.Open Then
                dataCnn.Open()
            End If

            QUERY = "SELECT H.Purok, R.RESIDENTNUMBER, R.LASTNAME, R.GIVENNAME, R.MIDDLENAME, R.SUFFIX, R.GENDER, R.BIRTHPLACE, R.BIRTHDATE, R.AGE, R.CONTACTNUMBER, " &
            " R.EDUCATTAINMENT, R.CIVILSTATUS, R.NATIONALITY, R.TYPEOFMARRIAGE, R.OCCUPATION, R.OCCUPATION_TYPE, R.RELIGION, R.INDIGENCY, " &
            " R.SECTORAFFILIATION, R.DIALECT, R.VOTER, R.VACCINATED, R.VACCINE, MEMBER_4PS, R.ETHNICITY, R.CANCERPATIENT, R.TYPEOFCANCER, " &
            " R.DIABETIC, R.TUBERCULOSIS, R.DIALYSIS, R.HYPERTENSION, R.TYPEOFDISABILITY, R.HOUSEHOLDNUMBER, R.HEADOFTHEFAMILY, R.Entry, " &
            " R.FamilyPlanningMethod , R.FamilyPlanningStatus, R.EducationalStatus, R.Pregnant, R.NewBorn, R.ResidentStatus,R.Status, " &
            " R.MiGrant, R.MiGrantMunicipality, R.MiGrantProvince, R.MiGrantCountry , " &
            " R.Philhealth, R.PhilhelathNumber, R.PhilHealthType, R.PhilHealthCateg, " &
            "FLOOR(DATEDIFF(CURRENT_DATE, R.BIRTHDATE) / 365) AS age11, " &
            " R.PhilhealthDependent, R.PwdStatus, R.Smoker, R.Drinker, R.Drinker5Months,R.Number4Ps, R.SchoolName, R.Weight, R.NutritionStatus " &
            " from `barangaydatabase`.`resident` R left join `barangaydatabase`.`household` H on (R.householdnumber = H.Householdnumber) " &
            " where R.BarangayID = @BarangayID " & addsql & " ;"

            DA = New MySqlDataAdapter(QUERY, dataCnn)
            DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
            DT = New DataTable
            DA.Fill(DT)
            dgvInfo2.DataSource = DT

            dataCnn.Close()
            pro.Kill()
        Catch ex As Exception
            pro.Kill()
            MessageBox.Show(ex.Message & vbNewLine & " Error Selecr Resident Number 4!")
            DR.Close()
            dataCnn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Turns the selected tree node into a filterGroup and filterChoice pair and runs the matching
    ''' query method. A root node (AGE, GENDER or NUTRITION) has no parent, so it only sets
    ''' filterGroup to PARENT and runs no query.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView1.AfterSelect

        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' The guest check comes first, so a guest's selection changes neither the search box
            ' nor the filter fields.
            Return
        End If

        ' The text search box is cleared so it does not suggest that the tree result was filtered
        ' by name.
        txtSearchName.Text = ""
        If Not e.Node.Parent Is Nothing Then
            If e.Node.Parent.GetType Is GetType(TreeNode) Then

                ' CHILD is overwritten by every branch below; it remains only if the node text
                ' matches none of them, and then no query runs.
                filterGroup = "CHILD"

                If TreeView1.SelectedNode.Text = "Youth (0-17)" Then
                    filterGroup = "PARENT1"
                    filterChoice = "1"
                    AgeAge()
                ElseIf TreeView1.SelectedNode.Text = "Adult (18-59)" Then
                    filterGroup = "PARENT1"
                    filterChoice = "2"
                    AgeAge()
                ElseIf TreeView1.SelectedNode.Text = "Senior (60+)" Then
                    filterGroup = "PARENT1"
                    filterChoice = "3"
                    AgeAge()

                ElseIf TreeView1.SelectedNode.Text = "Custom Age" Then
                    filterGroup = "CHILD-C"
                    filterChoice = "4"

                    ' Both bounds come from input boxes that default to 0, so accepting both
                    ' defaults returns only residents whose computed age is 0.
                    fromAge = InputBox("Age from : ", "Please Enter Age From", 0)
                    toage = InputBox("Age To : ", "Please Enter Age To", 0)

                    AgeAge()

                ElseIf TreeView1.SelectedNode.Text = "ALL AGE" Then
                    ' ALL AGE uses group PARENT with choice ALLAGE, the pair AgeAge checks to
                    ' clear addsql. A root node also sets PARENT, but it never calls AgeAge.
                    filterGroup = "PARENT"
                    filterChoice = "ALLAGE"
                    AgeAge()
                ElseIf TreeView1.SelectedNode.Text = "ALL GENDER" Then
                    filterGroup = "GENDER"
                    filterChoice = "ALLGENDER"
                    GenderGender()
                ElseIf TreeView1.SelectedNode.Text = "MALE" Then
                    filterGroup = "GENDER"
                    filterChoice = "1"
                    GenderGender()
                ElseIf TreeView1.SelectedNode.Text = "FEMALE" Then
                    filterGroup = "GENDER"
                    filterChoice = "2"
                    GenderGender()

                ElseIf TreeView1.SelectedNode.Text = "ALL NUTRITION" Then
                    filterGroup = "NUTRITION"
                    filterChoice = "6"
                    NutritionNutrition()
                ElseIf TreeView1.SelectedNode.Text = "HEALTHY WEIGHT" Then
                    filterGroup = "NUTRITION"
                    filterChoice = "1"
                    NutritionNutrition()
                ElseIf TreeView1.SelectedNode.Text = "UNDERWEIGHT" Then
                    filterGroup = "NUTRITION"
                    filterChoice = "2"
                    NutritionNutrition()
                ElseIf TreeView1.SelectedNode.Text = "MALNOURISHED" Then
                    filterGroup = "NUTRITION"
                    filterChoice = "3"
                    NutritionNutrition()
                ElseIf TreeView1.SelectedNode.Text = "OVERWEIGHT" Then
                    filterGroup = "NUTRITION"
                    filterChoice = "4"
                    NutritionNutrition()
                ElseIf TreeView1.SelectedNode.Text = "OBESITY" Then
                    filterGroup = "NUTRITION"
                    filterChoice = "5"
                    NutritionNutrition()

                End If

            End If
        Else
            filterGroup = "PARENT"

        End If


    End Sub

    ''' <summary>
    ''' The handler is wired to the label's Click event but contains no statements, so clicking the
    ''' label has no effect.
    ''' </summary>
    Private Sub lblSelectedHouseHoldNumber_List_Click(sender As Object, e As EventArgs) Handles lblSelectedHouseHoldNumber_List.Click


    End Sub

    Private Sub Label67_Click(sender As Object, e As EventArgs) Handles Label67.Click

    End Sub
End Class
