Imports MySql.Data.MySqlClient
Public Class frmLogin

    Private Sub btnLogin_Click(sender As Object, e As EventArgs) Handles btnLogin.Click
        If dataCnn.State <> ConnectionState.Open Then
            dataCnn.Open()
        End If

        ' The stored password is a salted hash (HashPassword): the typed one is hashed with the
        ' account's salt, and the query below compares the two.
        dataCMD = New MySqlCommand("SELECT password FROM `barangaydatabase`.`Users` WHERE Username = @UserName;", dataCnn)
        dataCMD.Parameters.Add(New MySqlParameter("@UserName", txtUserName.Text))
        Dim stored As String = If(dataCMD.ExecuteScalar(), "").ToString()

        QUERY = "SELECT ID,Name,Active,Role from `barangaydatabase`.`Users` where Username = @UserName and password = @password;"
        dataCMD = New MySqlCommand(QUERY, dataCnn)
        dataCMD.Parameters.Add(New MySqlParameter("@UserName", txtUserName.Text))
        dataCMD.Parameters.Add(New MySqlParameter("@password", HashPassword(txtPassword.Text, stored)))
        DA = New MySqlDataAdapter(dataCMD)
        DT = New DataTable
        DA.Fill(DT)
        dataCnn.Close()

        If DT.Rows.Count = 0 Then
            MessageBox.Show("Wrong username or password!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtPassword.Text = ""
            Return
        End If
        Dim account As DataRow = DT.Rows(0)
        If account("Active").ToString() <> "YES" Then
            MessageBox.Show("This account is not active yet!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If

        ' An account without a role gets no more rights than a guest.
        Dim role As String = account("Role").ToString()
        frmBody.lblRole.Text = If(role = "", "Guest", role)
        frmBody.lblName.Text = account("Name").ToString()
        frmBody.lblID.Text = account("ID").ToString()
        frmBody.lblStatus.Text = account("Active").ToString()
        AccntCode = If(role = "Administrator", "1", "2")
        frmBody.LogInToolStripMenuItem.Text = "Log Out"
        Me.Close()
    End Sub

    Private Sub lnkRegister_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkRegister.LinkClicked
        ' A width other than 1000 opens the registration form in self-registration mode.
        frmRegisterUser.Close()
        frmRegisterUser.Width = 400
        frmRegisterUser.Height = 500
        frmRegisterUser.Show()
    End Sub
End Class
