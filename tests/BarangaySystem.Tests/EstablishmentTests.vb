Imports BarangaySystem

''' <summary>
''' UI tests of the establishment module: its list, adding, editing and removing establishments, and
''' the contact-person and owner lists on its second page.
''' </summary>
Public Class EstablishmentTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Stop()
    End Sub

    ''' <summary>Starts the program, logs in and opens Establishment from the side button.</summary>
    Private Sub OpenEstablishments()
        Start()
        LogIn("ADMIN", "secret")
        Run(Sub() Forms.frmBody.btnEstablishment.PerformClick())
    End Sub

    Private Sub SeedEstablishment(number As String, name As String)
        ' The DateFiled, address and category fields are fixed, and only the number and name vary.
        ' The seeded rows carry no Entry value.
        Sql("INSERT INTO establishment (EstablishmentNumber, EstablishmentName, DateFiled, CompleteAddress, Barangay, Municipality, Province, ZipCode, Category, Sector, numberofEmployee, BarangayID) " &
            "VALUES (@p0, @p1, '2026-01-05 09:00:00', 'MAIN ST', 'SAN ROQUE', 'CALAMBA', 'LAGUNA', '4027', 'FOOD', 'PRIVATE SECTOR', '3', '1')", number, name)
    End Sub

    Private Function Names(grid As DataGridView, column As String) As String()
        ' Cells are read in grid order with no sorting, so the assertions also check the order of
        ' the rows.
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(column).Value)).ToArray()
    End Function

    ''' <summary>Types a new establishment on the entry tab and saves it.</summary>
    Private Sub AddEstablishment(name As String)
        ' Yes confirms the save and OK dismisses its success note. Both are queued before Run
        ' because the dialogs open during the click.
        Answer("Yes", "OK")
        Run(Sub()
                Dim form = Forms.frmEstablishment
                ' Button2 clears the entry tab for a new establishment.
                form.Button2.PerformClick()
                form.txtEstablishmentName.Text = name
                form.txtCompleteAddress.Text = "RIZAL ST"
                form.txtBarangay.Text = "SAN ROQUE"
                form.txtMunicipality.Text = "CALAMBA"
                form.txtProvince.Text = "LAGUNA"
                form.txtZipCode.Text = "4027"
                form.txtCategory.Text = "SERVICE"
                form.txtSector.Text = "PRIVATE SECTOR"
                form.txtNoofEmployee.Text = "5"
                ' On this form, btnHouseHold is the button that saves the entry.
                form.btnHouseHold.PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub E1_ListShowsTheEstablishments()
        ResetDatabase()
        SeedEstablishment("300000000000", "SARI STORE")
        SeedEstablishment("300000000002", "BAKERY")
        OpenEstablishments()

        Run(Sub()
                Dim form = Forms.frmEstablishment
                Assert.True(form.Visible)
                ' The list tab, TabPage2, is the one selected when the module opens.
                Assert.Same(form.TabPage2, form.TabControl1.SelectedTab)
                Assert.Equal({"SARI STORE", "BAKERY"}, Names(form.dgvinfo, "EstablishmentName"))
            End Sub)
    End Sub

    <Fact>
    Public Sub E2_AddGivesTheFirstNumber()
        ResetDatabase()
        OpenEstablishments()

        AddEstablishment("CARINDERIA")

        Run(Sub()
                Dim form = Forms.frmEstablishment
                Assert.Equal({"CARINDERIA"}, Names(form.dgvinfo, "EstablishmentName"))
                ' With no establishments yet, the first number is 300000000000.
                Assert.Equal({"300000000000"}, Names(form.dgvinfo, "EstablishmentNumber"))
                Assert.Same(form.TabPage2, form.TabControl1.SelectedTab)
            End Sub)
        Assert.Equal("RIZAL ST", Sql("SELECT CompleteAddress FROM establishment WHERE EstablishmentNumber = '300000000000' AND BarangayID = 1"))

        ' After entry 9 the next number is the tenth, still 12 digits.
        Sql("UPDATE establishment SET Entry = 9")
        AddEstablishment("BAKERY")
        Assert.Equal("300000000010", Sql("SELECT EstablishmentNumber FROM establishment WHERE EstablishmentName = 'BAKERY'"))
    End Sub

    <Fact>
    Public Sub E3_EditSavesTheChangedFields()
        ResetDatabase()
        SeedEstablishment("300000000000", "SARI STORE")
        OpenEstablishments()

        Answer("Yes")
        ' Column 1 of row 0 is the edit cell. Its Yes answers the question the click asks.
        Run(Sub() Raise(Forms.frmEstablishment.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(1, 0)))
        Answer("Yes", "OK")
        Run(Sub()
                Dim form = Forms.frmEstablishment
                Assert.Equal("SARI STORE", form.txtEstablishmentName.Text)
                form.txtEstablishmentName.Text = "SARI SARI STORE"
                form.txtNoofEmployee.Text = "4"
                form.btnHouseHold.PerformClick()
            End Sub)

        Run(Sub() Assert.Equal({"SARI SARI STORE"}, Names(Forms.frmEstablishment.dgvinfo, "EstablishmentName")))
        ' numberofEmployee is stored as text, so the value compares as "4".
        Assert.Equal("4", Sql("SELECT numberofEmployee FROM establishment WHERE EstablishmentNumber = '300000000000'"))
    End Sub

    <Fact>
    Public Sub E4_RemoveDeletesTheEstablishment()
        ResetDatabase()
        SeedEstablishment("300000000000", "SARI STORE")
        SeedEstablishment("300000000002", "BAKERY")
        OpenEstablishments()

        Answer("Yes", "OK")
        ' Column 2 of row 0 removes SARI STORE after Yes, and OK dismisses the note that follows.
        Run(Sub() Raise(Forms.frmEstablishment.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(2, 0)))

        Run(Sub() Assert.Equal({"BAKERY"}, Names(Forms.frmEstablishment.dgvinfo, "EstablishmentName")))
        ' COUNT(*) comes back as a Long, hence 1L. Comparing an Integer 1 with the boxed Long
        ' would fail.
        Assert.Equal(1L, Sql("SELECT COUNT(*) FROM establishment"))
    End Sub

    <Fact>
    Public Sub E5_ContactPersonsAddEditRemove()
        ResetDatabase()
        SeedEstablishment("300000000000", "SARI STORE")
        OpenPersonel()

        Answer("Yes", "OK")
        Run(Sub()
                Dim form = Forms.frmEstablishment
                ' The personel page opened by OpenPersonel shows the chosen establishment's name
                ' in this box.
                Assert.Equal("SARI STORE", form.MetroTextBox1.Text)
                form.txtContactName.Text = "ANA CRUZ"
                form.txtPosition.Text = "MANAGER"
                form.txtContactGender.Text = "Female"
                form.txtContactContactNumber.Text = "09171234567"
                ' Button1 saves the contact person, and Button3 saves the owner.
                form.Button1.PerformClick()
            End Sub)
        Run(Sub() Assert.Equal({"ANA CRUZ"}, Names(Forms.frmEstablishment.dgvContactPerson, "Name")))

        ' Edit loads every field of the contact, the position too, over what the boxes held.
        Answer("Yes")
        Run(Sub()
                Forms.frmEstablishment.txtPosition.Text = "CASHIER"
                Raise(Forms.frmEstablishment.dgvContactPerson, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
            End Sub)
        Answer("Yes", "OK")
        Run(Sub()
                Dim form = Forms.frmEstablishment
                Assert.Equal("09171234567", form.txtContactContactNumber.Text)
                Assert.Equal("MANAGER", form.txtPosition.Text)
                form.txtContactName.Text = "ANA REYES"
                form.Button1.PerformClick()
            End Sub)
        Run(Sub() Assert.Equal({"ANA REYES"}, Names(Forms.frmEstablishment.dgvContactPerson, "Name")))
        ' GROUP_CONCAT over every contact row of the establishment returning just MANAGER means
        ' the edit updated the one row, without adding another or changing its position.
        Assert.Equal("MANAGER", Sql("SELECT GROUP_CONCAT(Position) FROM personel WHERE Category = 'CONTACTPERSON' AND EstablishmentNumber = '300000000000'"))

        Answer("Yes", "OK")
        ' Column 1 of the contact row removes it.
        Run(Sub() Raise(Forms.frmEstablishment.dgvContactPerson, "OnCellClick", New DataGridViewCellEventArgs(1, 0)))
        Run(Sub() Assert.Equal(0, Forms.frmEstablishment.dgvContactPerson.Rows.Count))
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM personel"))
    End Sub

    <Fact>
    Public Sub E6_OwnersAddEditRemove()
        ResetDatabase()
        SeedEstablishment("300000000000", "SARI STORE")
        OpenPersonel()

        ' The first owner save consumes three answers, one more Yes than the contact save above.
        Answer("Yes", "Yes", "OK")
        Run(Sub()
                Dim form = Forms.frmEstablishment
                form.txtOwnerName.Text = "BEN SANTOS"
                form.txtOwnerGender.Text = "Male"
                form.txtOwnerContactNumber.Text = "09181234567"
                form.Button3.PerformClick()
            End Sub)
        Run(Sub() Assert.Equal({"BEN SANTOS"}, Names(Forms.frmEstablishment.dgvOwner, "Name")))

        Answer("Yes")
        Run(Sub() Raise(Forms.frmEstablishment.dgvOwner, "OnCellClick", New DataGridViewCellEventArgs(0, 0)))
        Answer("Yes", "OK")
        Run(Sub()
                Dim form = Forms.frmEstablishment
                Assert.Equal("09181234567", form.txtOwnerContactNumber.Text)
                form.txtOwnerName.Text = "BEN SANTOS JR"
                form.Button3.PerformClick()
            End Sub)
        Run(Sub()
                Assert.Equal({"BEN SANTOS JR"}, Names(Forms.frmEstablishment.dgvOwner, "Name"))
                ' The button reading SAVE OWNER again shows the form left edit mode after the
                ' update.
                Assert.Equal("SAVE OWNER", Forms.frmEstablishment.Button3.Text)
            End Sub)
        ' One owner row remains, so the update changed the existing row instead of inserting a new
        ' one.
        Assert.Equal(1L, Sql("SELECT COUNT(*) FROM personel WHERE Category = 'OWNER'"))

        Answer("Yes", "OK")
        Run(Sub() Raise(Forms.frmEstablishment.dgvOwner, "OnCellClick", New DataGridViewCellEventArgs(1, 0)))
        Run(Sub() Assert.Equal(0, Forms.frmEstablishment.dgvOwner.Rows.Count))
        Assert.Equal(0L, Sql("SELECT COUNT(*) FROM personel"))
    End Sub

    <Fact>
    Public Sub NewNumbersFollowTheLastEstablishment()
        ResetDatabase()
        SeedEstablishment("300000000000", "SARI STORE")
        SeedEstablishment("300000000002", "BAKERY")
        SeedEstablishment("300000000003", "PHARMACY")
        OpenEstablishments()

        AddEstablishment("CARINDERIA")
        AddEstablishment("BARBER SHOP")

        Run(Sub() Assert.Equal({"300000000000", "300000000002", "300000000003", "300000000004", "300000000005"},
                               Names(Forms.frmEstablishment.dgvinfo, "EstablishmentNumber")))
    End Sub

    <Fact>
    Public Sub AddAfterAnEditInsertsANewEstablishment()
        ResetDatabase()
        SeedEstablishment("300000000000", "SARI STORE")
        OpenEstablishments()
        Answer("Yes")
        Run(Sub() Raise(Forms.frmEstablishment.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(1, 0)))
        Answer("Yes", "OK")
        Run(Sub() Forms.frmEstablishment.btnHouseHold.PerformClick())

        AddEstablishment("CARINDERIA")

        Run(Sub() Assert.Equal({"SARI STORE", "CARINDERIA"}, Names(Forms.frmEstablishment.dgvinfo, "EstablishmentName")))
    End Sub

    Private Sub SeedPersonel(name As String, category As String)
        Sql("INSERT INTO personel (Name, Position, Gender, Contact, EstablishmentNumber, Category, BarangayID) VALUES (@p0, 'CLERK', 'Female', '0917', '300000000000', @p1, 1)", name, category)
    End Sub

    ''' <summary>Opens the contact and owner page of the first establishment.</summary>
    Private Sub OpenPersonel()
        OpenEstablishments()
        Answer("Yes")
        ' Column 0 of the first establishment row opens its personel page after a Yes.
        Run(Sub() Raise(Forms.frmEstablishment.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(0, 0)))
    End Sub

    <Fact>
    Public Sub AnUpdateWritesTheRowItsEditOpenedAfterAnotherRowIsClicked()
        ResetDatabase()
        SeedEstablishment("300000000000", "SARI STORE")
        SeedPersonel("ANA CRUZ", "CONTACTPERSON")
        SeedPersonel("BEA LIM", "CONTACTPERSON")
        SeedPersonel("BEN SANTOS", "OWNER")
        SeedPersonel("CARL GO", "OWNER")
        OpenPersonel()

        ' Answers in order: Yes to edit a contact, Yes and OK for its save, then the same three
        ' for the owner.
        Answer("Yes", "Yes", "OK", "Yes", "Yes", "OK")
        Run(Sub()
                Dim form = Forms.frmEstablishment
                Raise(form.dgvContactPerson, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                ' Clicking column 2 of row 1 happens between opening the edit of row 0 and saving
                ' it. The save must still write row 0.
                Raise(form.dgvContactPerson, "OnCellClick", New DataGridViewCellEventArgs(2, 1))
                form.txtContactName.Text = "ANA REYES"
                form.Button1.PerformClick()
                Raise(form.dgvOwner, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                Raise(form.dgvOwner, "OnCellClick", New DataGridViewCellEventArgs(2, 1))
                form.txtOwnerName.Text = "BEN SANTOS JR"
                form.Button3.PerformClick()
            End Sub)

        ' Ordered by Entry, only the first contact and the first owner are renamed, so each update
        ' hit the row its edit opened.
        Assert.Equal("ANA REYES,BEA LIM,BEN SANTOS JR,CARL GO", Sql("SELECT GROUP_CONCAT(Name ORDER BY Entry) FROM personel"))
    End Sub

    <Fact>
    Public Sub ARemoveOrUpdateTheDatabaseRefusesShowsItsErrorAndChangesNothing()
        ResetDatabase()
        SeedEstablishment("300000000000", "SARI STORE")
        SeedPersonel("ANA CRUZ", "CONTACTPERSON")
        SeedPersonel("BEN SANTOS", "OWNER")
        OpenPersonel()
        ' Opens the edit of the first contact and the first owner so the Button1 and Button3
        ' clicks below are updates.
        Answer("Yes", "Yes")
        Run(Sub()
                Raise(Forms.frmEstablishment.dgvContactPerson, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
                Raise(Forms.frmEstablishment.dgvOwner, "OnCellClick", New DataGridViewCellEventArgs(0, 0))
            End Sub)

        ' Four Yes/OK pairs, one for each action below. Here each OK dismisses an error instead of
        ' a success note.
        Answer("Yes", "OK", "Yes", "OK", "Yes", "OK", "Yes", "OK")
        WithoutTable("personel", Sub() Run(Sub()
                                              Dim form = Forms.frmEstablishment
                                              form.Button1.PerformClick()
                                              Raise(form.dgvContactPerson, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
                                              form.Button3.PerformClick()
                                              Raise(form.dgvOwner, "OnCellClick", New DataGridViewCellEventArgs(1, 0))
                                          End Sub))
        Answer("Yes", "OK")
        ' The establishment remove runs with its own table unavailable, after the personel
        ' actions.
        WithoutTable("establishment", Sub() Run(Sub() Raise(Forms.frmEstablishment.dgvinfo, "OnCellClick", New DataGridViewCellEventArgs(2, 0))))

        ' Taking each message from "Error" onward drops any text before it, so only the error
        ' wording is compared, in the order the actions ran.
        Assert.Equal({"Error Save Personel Update!", "Error Remove Personel!", "Error Save Personel Update!", "Error Remove Personel!", "Error Remove Establishment!"},
                     Messages.Where(Function(m) m.Contains("Error")).Select(Function(m) m.Substring(m.IndexOf("Error"))).ToArray())
        ' "2 1" means both personel rows and the establishment are still there.
        Assert.Equal("2 1", Sql("SELECT CONCAT((SELECT COUNT(*) FROM personel), ' ', (SELECT COUNT(*) FROM establishment))"))
    End Sub
End Class
