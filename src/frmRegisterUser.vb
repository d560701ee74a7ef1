Imports MySql.Data.MySqlClient
''' <summary>
''' A user-registration form with two modes, chosen at load by the form's width. Listing mode shows
''' Panel2 with a grid of users that can be edited or removed. Self-registration mode shows the
''' password fields instead. The UserID field holds the ID of the last clicked grid row, and the
''' update and delete statements bind that value.
''' </summary>
Public Class frmRegisterUser
    Private UserID As String


    ''' <summary>
    ''' Validates the input, asks for confirmation, then inserts one Users row. The checks run in
    ''' order: password, name, username, then password match. The first failure shows a warning and
    ''' returns without saving.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click


        ' In listing mode no password is asked for, so the password panel is hidden and the
        ' password checks are skipped. Otherwise the panel is forced visible, and both password
        ' boxes must be non-empty.
        If Panel2.Visible Then
            pnlPssword.Visible = False
        Else
            pnlPssword.Visible = True
            If txtPassword.Text = "" Then
                MessageBox.Show("Missing Value(Password)!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            Else
                If txtPassword2.Text = "" Then
                    MessageBox.Show("Missing Value(Password(Retype))!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return
                End If
            End If
        End If


        If txtName.Text = "" Then
            MessageBox.Show("Missing Value(Name)!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtName.Focus()
            Return
        End If
        If txtUserName.Text = "" Then
            MessageBox.Show("Missing Value(UserName)!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtUserName.Focus()
            Return
        End If

        ' Passwords are compared only outside listing mode. On a mismatch the first box is focused
        ' and its text selected so it can be retyped.
        If Panel2.Visible Then

        Else
            If txtPassword.Text = txtPassword2.Text Then
            Else
                MessageBox.Show("PASSWORD NOT MATCH, PLEASE TRY AGAIN!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtPassword.Focus()
                txtPassword.SelectAll()
                Exit Sub
            End If

        End If
        

        ' Only a Yes answer goes on to save. On No, every field keeps its value.
        ANS = MessageBox.Show("Save this User?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If ANS = vbYes Then
            Try

                If dataCnn.State <> ConnectionState.Open Then
                    dataCnn.Open()
                End If

                QUERY = "INSERT INTO `barangaydatabase`.`Users` (Username,password, name,Active,Role) Values  (@UserName,@password,@name,@Active,@Role)"
                dataCMD = New MySqlCommand(QUERY, dataCnn)
                ' Listing mode stores a hash of the fixed password "123" and takes Active and Role
                ' from the form. Registration mode hashes the retyped password and stores Active
                ' "NO" with an empty Role.
                If Panel2.Visible Then
                    With dataCMD

                        .Parameters.Add(New MySqlParameter("@UserName", txtUserName.Text))

                        .Parameters.Add(New MySqlParameter("@password", HashPassword("123")))
                        .Parameters.Add(New MySqlParameter("@name", txtName.Text))
                        .Parameters.Add(New MySqlParameter("@Active", txtActive.Text))
                        .Parameters.Add(New MySqlParameter("@Role", cbRole.Text))
                    End With
                Else
                    dataCMD.Parameters.Add(New MySqlParameter("@UserName", txtUserName.Text))

                    dataCMD.Parameters.Add(New MySqlParameter("@password", HashPassword(txtPassword2.Text)))
                    dataCMD.Parameters.Add(New MySqlParameter("@name", txtName.Text))
                    dataCMD.Parameters.Add(New MySqlParameter("@Active", "NO"))
                    dataCMD.Parameters.Add(New MySqlParameter("@Role", ""))
                End If


                ' The INSERT runs through ExecuteReader, and the reader is closed at once, before
                ' the connection is closed. In listing mode the grid is then reloaded so the new
                ' row appears.
                DR = dataCMD.ExecuteReader
                DR.Close()
                dataCnn.Close()
                If Panel2.Visible Then userNameList()
                MessageBox.Show("Successfully Save / Update!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.WindowState = FormWindowState.Maximized
                Me.BringToFront()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' Runs whether the insert succeeded or threw, clearing the four text boxes. txtActive
            ' and cbRole keep their values.
            txtName.Text = ""
            txtPassword.Text = ""
            txtPassword2.Text = ""
            txtUserName.Text = ""
        End If

    End Sub
    ''' <summary>
    ''' Reloads every Users row into dgvinfo through a new DataTable. It opens the shared connection
    ''' if needed and closes it afterwards. The column widths are set by name after binding, so they
    ''' depend on the query returning columns named ID, Name, Username, Active and Role.
    ''' </summary>
    Private Sub userNameList()
        If dataCnn.State <> ConnectionState.Open Then
            dataCnn.Open()
        End If

        QUERY = "SELECT ID,Name,Username,Active,Role from `barangaydatabase`.`Users`;"
        DA = New MySqlDataAdapter(QUERY, dataCnn)
        DT = New DataTable
        DA.Fill(DT)
        ' Column1 and Column2 show fixed EDIT and REMOVE captions on every row instead of cell
        ' values. They stay frozen while the grid scrolls horizontally.
        Column1.UseColumnTextForButtonValue = True
        Column1.Text = "EDIT"
        Column1.Frozen = True
        Column2.UseColumnTextForButtonValue = True
        Column2.Text = "REMOVE"
        Column2.Frozen = True
        dgvinfo.DataSource = DT
        dgvinfo.Columns("Name").Width = 150
        dgvinfo.Columns("Username").Width = 75
        dgvinfo.Columns("Active").Width = 75
        dgvinfo.Columns("ID").Width = 50
        dgvinfo.Columns("Role").Width = 200

        dataCnn.Close()
    End Sub

    Private Sub frmRegisterUser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Character casing is set to upper so that typed usernames and names are kept in capitals.
        txtUserName.CharacterCasing = CharacterCasing.Upper
        txtName.CharacterCasing = CharacterCasing.Upper

        UserID = ""
        dgvinfo.AlternatingRowsDefaultCellStyle.BackColor = Color.Honeydew
        dgvinfo.RowTemplate.Height = 35
        btnUpdate.Visible = False
        ' A form width of exactly 1000 selects listing mode, which loads the grid and shows the
        ' Active field. Any other width, such as 999, hides the grid panel and shows the password
        ' panel for self-registration.
        If Me.Width = 1000 Then
            userNameList()
            Panel2.Visible = True
            pnlActive.Visible = True
            pnlPssword.Visible = False
        Else

            Panel2.Visible = False
            pnlActive.Visible = False
            pnlPssword.Visible = True
        End If

    End Sub

    Private Sub dgvinfo_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvinfo.CellClick
        If e.RowIndex >= 0 Then dgvinfo.CurrentCell = dgvinfo(e.ColumnIndex, e.RowIndex) Else Exit Sub ' Mono raises CellClick before it selects the clicked row.
        ' Reads the ID from the first selected row. This relies on the row having been selected
        ' just above, before the click is handled.
        UserID = dgvinfo.SelectedRows(0).Cells("ID").Value
        ' Column index 0 copies the row into the edit fields, shows btnUpdate and hides the save
        ' button, so that only an update can follow. Nothing happens unless the role label on
        ' frmBody reads "Administrator".
        If e.ColumnIndex = 0 Then
            If frmBody.lblRole.Text = "Administrator" Then
                btnUpdate.Visible = True
                txtName.Text = dgvinfo.SelectedRows(0).Cells("Name").Value
                txtUserName.Text = dgvinfo.SelectedRows(0).Cells("Username").Value
                txtActive.Text = dgvinfo.SelectedRows(0).Cells("Active").Value
                cbRole.Text = dgvinfo.SelectedRows(0).Cells("Role").Value
                Button5.Visible = False
            End If

        End If
        ' Column index 1 asks for confirmation and hides btnUpdate. On Yes it deletes using the
        ' stored UserID over the second connection, then reloads the grid.
        If e.ColumnIndex = 1 Then
            If frmBody.lblRole.Text = "Administrator" Then
                btnUpdate.Visible = False
                ANS = MessageBox.Show("Remove this User Information?", "System advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If ANS = vbYes Then
                    If dataCnn2.State <> ConnectionState.Open Then
                        dataCnn2.Open()
                    End If
                    QUERY2 = "delete from `barangaydatabase`.`Users` where entry = @ID; "
                    dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
                    dataCMD2.Parameters.Add(New MySqlParameter("@ID", UserID))
                    DR2 = dataCMD2.ExecuteReader
                    DR2.Close()
                    dataCnn2.Close()
                    userNameList()


                    MessageBox.Show("Successfully Removed / Updated!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If

        End If


    End Sub

    Private Sub dgvinfo_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvinfo.CellContentClick

    End Sub

    ''' <summary>
    ''' Writes the edited fields back to the row matching UserID, reloads the grid and shows the
    ''' save button again. A user whose role label is not "Administrator" gets a notice instead, and
    ''' the form closes.
    ''' </summary>
    Private Sub btnUpdate_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles btnUpdate.LinkClicked
        If frmBody.lblRole.Text = "Administrator" Then
            ANS = MessageBox.Show("Edit this User Name information?", "System advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then
                If dataCnn2.State <> ConnectionState.Open Then
                    dataCnn2.Open()
                End If
                QUERY2 = "update `barangaydatabase`.`Users` set name = @name, Username = @Username,Active = @Active,Role = @Role where entry = @ID;"
                dataCMD2 = New MySqlCommand(QUERY2, dataCnn2)
                dataCMD2.Parameters.Add(New MySqlParameter("@name", txtName.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@Username", txtUserName.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@Active", txtActive.Text))
                dataCMD2.Parameters.Add(New MySqlParameter("@ID", UserID))
                dataCMD2.Parameters.Add(New MySqlParameter("@Role", cbRole.Text))
                ' The command runs through ExecuteReader like the insert, and its reader is closed
                ' before dataCnn2 is released. Because userNameList uses the other connection,
                ' dataCnn2 is closed first.
                DR2 = dataCMD2.ExecuteReader
                DR2.Close()
                dataCnn2.Close()
                userNameList()
                Button5.Visible = True
                MessageBox.Show("Successfully Saved/Updated!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.WindowState = FormWindowState.Maximized
                Me.BringToFront()
            End If
        Else
            MessageBox.Show("No Permission to perform this function!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        End If


    End Sub

    Private Sub txtUserName_Click(sender As Object, e As EventArgs) Handles txtUserName.Click

    End Sub

    Private Sub txtUserName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtUserName.KeyPress

    End Sub

    Private Sub txtName_Click(sender As Object, e As EventArgs) Handles txtName.Click

    End Sub

    Private Sub txtName_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtName.KeyPress

    End Sub
End Class
