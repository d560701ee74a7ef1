' Lists the establishments of the current barangay in a grid, and shows the contact persons and
' owners of one establishment in two more grids, all read from MySQL. The reads use shared
' connection, adapter, table and query fields. Load hides two tab pages, styles the grids and
' fills the establishment list. Button2 brings back the entry tab in save mode with empty fields.
' Each query method opens the connection if needed and closes it when done.
Imports MetroFramework
Imports MySql.Data.MySqlClient
Partial Public Class frmEstablishment
    Inherits System.Windows.Forms.Form

    Private Sub frmEstablishment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PictureBox5.Image = frmBody.pictureboxLogo.Image
        ' Removing the pages keeps them out of the tab strip until code adds one back, as Button2
        ' does for TabPage3.
        TabControl1.TabPages.Remove(TabPage1)
        TabControl1.TabPages.Remove(TabPage3)
        dgvinfo.AlternatingRowsDefaultCellStyle.BackColor = Color.Honeydew
        dgvinfo.RowTemplate.Height = 35
        dgvContactPerson.AlternatingRowsDefaultCellStyle.BackColor = Color.Honeydew
        dgvContactPerson.RowTemplate.Height = 35
        dgvOwner.AlternatingRowsDefaultCellStyle.BackColor = Color.Honeydew
        dgvOwner.RowTemplate.Height = 35
        EstablishmentList()

    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' The role text on frmBody is the only check here: a Guest gets a warning and the entry
        ' tab is not shown.
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' TabPage3 is added only when absent, so repeated clicks never add it twice; in both
        ' branches the SelectedTab assignment lands the user on it.
        If TabControl1.TabPages.Contains(TabPage3) Then
            TabControl1.TabIndex = 3
            TabControl1.SelectedIndex = 3
            TabControl1.SelectedTab = TabPage3
        Else
            TabControl1.TabPages.Add(TabPage3)
            TabControl1.TabIndex = 3
            TabControl1.SelectedIndex = 3
            TabControl1.SelectedTab = TabPage3
        End If
        ' Clearing the fields and relabelling the button makes the entry tab start as a blank new
        ' record.
        cleartest()
        btnHouseHold.Text = "SAVE ESTABLISHMENT"
    End Sub

    Public Sub EstablishmentList()
        If dataCnn.State <> ConnectionState.Open Then
            dataCnn.Open()
        End If

        QUERY = "SELECT EstablishmentName, DateFiled, CompleteAddress, Barangay, Municipality, Province, ZipCode, Category, Sector, numberofEmployee, EstablishmentNumber,  Entry  from  `barangaydatabase`.`establishment` where BarangayID  = @BarangayID;"

        DA = New MySqlDataAdapter(QUERY, dataCnn)
        ' BarangayID is sent as a parameter, so only rows of the current barangay come back, and
        ' none if no row matches.
        DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
        DT = New DataTable
        ' The grid is bound after Fill, so its columns come from the filled table.
        DA.Fill(DT)
        ' Each button cell shows the column Text instead of a bound value, and Frozen keeps these
        ' columns in view when the grid scrolls sideways.
        EstablishmentAddContact.UseColumnTextForButtonValue = True
        EstablishmentAddContact.Text = "Add Contact"
        EstablishmentAddContact.Frozen = True
        EstablishmentRemove.UseColumnTextForButtonValue = True
        EstablishmentRemove.Text = "Remove"
        EstablishmentRemove.Frozen = True
        EstablishmentEdit.UseColumnTextForButtonValue = True
        EstablishmentEdit.Text = "Edit"
        EstablishmentEdit.Frozen = True
        dgvinfo.DataSource = DT



        dataCnn.Close()
    End Sub

    ''' <summary>
    ''' Fills the contact person grid and then the owner grid for the establishment number in
    ''' lblEstablishmentNumber, so that label must be set before calling.
    ''' </summary>
    Public Sub personel()

        If dataCnn.State <> ConnectionState.Open Then
            dataCnn.Open()
        End If

        QUERY = "SELECT  Name, Position, Gender, Contact AS ContactNumber, Entry  from  `barangaydatabase`.`personel` where  Category = 'CONTACTPERSON' AND ESTABLISHMENTNUMBER = @lblEstablishmentNumber and BarangayID =@BarangayID ;"

        DA = New MySqlDataAdapter(QUERY, dataCnn)
        DA.SelectCommand.Parameters.Add(New MySqlParameter("@lblEstablishmentNumber", lblEstablishmentNumber.Text))
        DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
        DT = New DataTable
        DA.Fill(DT)
        RemoveContactPerson.UseColumnTextForButtonValue = True
        RemoveContactPerson.Text = "Remove"
        RemoveContactPerson.Frozen = True
        EditContactPerson.UseColumnTextForButtonValue = True
        EditContactPerson.Text = "Edit"
        EditContactPerson.Frozen = True
        dgvContactPerson.DataSource = DT




        dataCnn.Close()

        If dataCnn.State <> ConnectionState.Open Then
            dataCnn.Open()
        End If

        QUERY = "SELECT  Name, Position, Gender, Contact AS ContactNumber, Entry  from  `barangaydatabase`.`personel` where  Category = 'OWNER' AND ESTABLISHMENTNUMBER = @lblEstablishmentNumber and BarangayID =@BarangayID ;"

        DA = New MySqlDataAdapter(QUERY, dataCnn)
        DA.SelectCommand.Parameters.Add(New MySqlParameter("@lblEstablishmentNumber", lblEstablishmentNumber.Text))
        DA.SelectCommand.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
        ' A fresh DataTable is needed here, because refilling the first one would put owner rows
        ' into the table dgvContactPerson is still bound to.
        DT = New DataTable
        DA.Fill(DT)
        RemoveOwner.UseColumnTextForButtonValue = True
        RemoveOwner.Text = "Remove"
        RemoveOwner.Frozen = True
        EditOwner.UseColumnTextForButtonValue = True
        EditOwner.Text = "Edit"
        EditOwner.Frozen = True
        dgvOwner.DataSource = DT


        dataCnn.Close()

    End Sub

    ''' <summary>
    ''' Clears the establishment, contact and owner text boxes, leaving labels and grids unchanged.
    ''' </summary>
    Sub cleartest()
        txtZipCode.Text = ""
        txtSector.Text = ""
        txtProvince.Text = ""
        txtPosition.Text = ""
        txtOwnerName.Text = ""
        txtOwnerGender.Text = ""
        txtOwnerContactNumber.Text = ""
        txtNoofEmployee.Text = ""
        txtMunicipality.Text = ""
        txtEstablishmentName.Text = ""
        txtContactName.Text = ""
        txtContactGender.Text = ""
        txtCompleteAddress.Text = ""
        txtCategory.Text = ""
        txtBarangay.Text = ""
    End Sub

End Class
