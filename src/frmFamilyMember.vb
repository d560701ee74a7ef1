' Assigns a resident to a household for a logged-in user, after a yes/no confirmation. The update
' writes the household number, family role, purok, household head and household role from this
' form's labels and textboxes into the matching resident row. It shares dataCnn, dataCMD, DR,
' QUERY and puroktoHousehold with other forms, then refreshes and raises frmResident.
Imports MySql.Data.MySqlClient
Imports System.Math
Public Class frmFamilyMember


    Private Sub frmFamilyMember_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PictureBox5.Image = frmBody.pictureboxLogo.Image
        Me.MaximizeBox = False

    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Only the exact role text "Guest" is blocked from updating.
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else

            Try

                ANS = MessageBox.Show("Set this Resident to houshold member?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                If ANS = vbYes Then


                    ' Open is called only when the shared connection is not already open.
                    If dataCnn.State = ConnectionState.Open Then


                    Else

                        dataCnn.Open()

                    End If

                    ' The row must match both the resident number and BarangayID, so residents of
                    ' other barangays are untouched.
                    QUERY = "UPDATE barangaydatabase.resident set householdnumber = @SelectedHouseHoldNumber, FamilyRole = @FamilyRole,purok = @purok,  HouseholdHead= @txtHouseholdHead,householdrole = @txthouseholdRole  where Residentnumber = @SelectedresidentNumber and BarangayID = @BarangayID"

                    dataCMD = New MySqlCommand(QUERY, dataCnn)

                    dataCMD.Parameters.Add(New MySqlParameter("@SelectedHouseHoldNumber", lblSelectedHouseHoldNumber.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@SelectedresidentNumber", lblSelectedresidentNumber.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@txtHouseholdHead", txtHouseholdHead.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@txthouseholdRole", txthouseholdRole.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@Familyrole", txtFamilyRole.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@purok", puroktoHousehold))
                    dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", CType(BarangayID, Integer)))

                    DR = dataCMD.ExecuteReader
                    DR.Close()
                    dataCnn.Close()
                    ' Clearing puroktoHousehold keeps a later assignment from reusing this purok.
                    puroktoHousehold = ""


                    MessageBox.Show("Sucessfully Save / Updated!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Me.Close()
                    ' The household list is reloaded after this form closes so frmResident shows
                    ' the new assignment.
                    frmResident.houseHoldList()
                    frmResident.WindowState = FormWindowState.Maximized
                    frmResident.BringToFront()
                End If


            Catch ex As MySqlException
                MessageBox.Show(ex.Message & vbNewLine & " Error Resident selector!")
                ' The shared connection is closed after a database error so the next attempt
                ' starts from a closed state.
                dataCnn.Close()
            End Try
        End If

    End Sub


End Class
