' Manages the owner and contact-person rows of one establishment in the personel table. It saves
' or updates an owner from the owner text boxes, and it edits or removes rows picked in the two
' grids. Every statement is keyed by the establishment number in lblEstablishmentNumber and the
' form's BarangayID, and updates and deletes also match the row's entry value. An Edit click in a
' grid copies the row into the text boxes and switches the button to update mode by changing its
' caption and storing the entry in its Tag, so the button's next press runs the UPDATE instead of
' the INSERT. The shared connection is closed and personel() is called after each successful
' write.
Imports MySql.Data.MySqlClient
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Partial Public Class frmEstablishment
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Button3 has two modes, chosen only by its caption. The caption "UPDATE OWNER" runs an UPDATE
    ''' on the entry kept in Tag, and any other caption inserts a new owner.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Only the role label's text is checked, and any value other than Guest reaches the
        ' database code.
        If frmBody.lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            If Button3.Text = "UPDATE OWNER" Then '//for update
                ANS = MessageBox.Show("Update this Owner Information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If ANS = vbYes Then
                    Try
                        ' The connection is shared across handlers, so it is opened only when it
                        ' is not already open, because calling Open on an open MySqlConnection
                        ' throws.
                        If dataCnn.State = ConnectionState.Open Then
                        Else
                            dataCnn.Open()
                        End If
                        ' Only Name, Gender and Contact change, and only in rows that match the
                        ' establishment number, the entry and the BarangayID together. If no row
                        ' matches, nothing changes and no error is raised.
                        QUERY = "UPDATE `barangaydatabase`.`personel` set Name = @Name, Gender = @Gender, Contact = @Contact where EstablishmentNumber = @EstablishmentNumber and entry = @Entry and BarangayID= @BarangayID;"
                        dataCMD = New MySqlCommand(QUERY, dataCnn)
                        dataCMD.Parameters.Add(New MySqlParameter("@Name", txtOwnerName.Text))
                        dataCMD.Parameters.Add(New MySqlParameter("@Gender", txtOwnerGender.Text))
                        dataCMD.Parameters.Add(New MySqlParameter("@Contact", txtOwnerContactNumber.Text))
                        ' BarangayID comes from the form, not from a grid cell, so a row of
                        ' another barangay with the same establishment number and entry is not
                        ' matched.
                        dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                        dataCMD.Parameters.Add(New MySqlParameter("@EstablishmentNumber", lblEstablishmentNumber.Text))
                        ' Entry is the one the owner's Edit click kept, whatever row is selected now.
                        dataCMD.Parameters.Add(New MySqlParameter("@Entry", Button3.Tag))
                        ' The statement runs through ExecuteReader, and the reader is closed at
                        ' once because it returns no rows and an open reader keeps the shared
                        ' connection busy.
                        DR = dataCMD.ExecuteReader
                        DR.Close()
                        dataCnn.Close()
                        MessageBox.Show("Successfully Save / Updated!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        personel()
                        ' Resetting the caption puts the button back in insert mode. Tag still
                        ' holds the old entry, but Tag is read only under the UPDATE OWNER
                        ' caption, and only the owner grid's Edit sets that caption, together with
                        ' a fresh Tag.
                        Button3.Text = "SAVE OWNER"
                    Catch ex As Exception
                        ' The caption is not reset on failure, so pressing the button again
                        ' retries the same entry.
                        MsgBox(ex.Message & vbNewLine & " Error Save Personel Update!")
                        dataCnn.Close()
                    End Try
                End If
            Else
                ' Insert mode asks two Yes/No questions in a row, and both must be answered Yes
                ' before anything is written.
                ANS = MessageBox.Show("Save this Owner Information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If ANS = vbYes Then
                    ANS = MessageBox.Show("Save this Contact person Information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If ANS = vbYes Then
                        Try
                            If dataCnn.State = ConnectionState.Open Then
                            Else
                                dataCnn.Open()
                            End If
                            ' Category is fixed to OWNER in the SQL text and Position is bound to
                            ' the same word. The statement sends no entry value.
                            QUERY = "INSERT INTO `barangaydatabase`.`personel` (Name, Position, Gender, Contact, EstablishmentNumber,Category,BarangayID) Values " & _
                              "  (@Name, @Position, @Gender, @Contact, @EstablishmentNumber,'OWNER',@BarangayID)"
                            dataCMD = New MySqlCommand(QUERY, dataCnn)
                            dataCMD.Parameters.Add(New MySqlParameter("@Name", txtOwnerName.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@Position", "OWNER"))
                            dataCMD.Parameters.Add(New MySqlParameter("@Gender", txtOwnerGender.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@Contact", txtOwnerContactNumber.Text))
                            dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                            ' The establishment number is read from the label when the button is
                            ' pressed, so the owner is attached to whatever establishment the form
                            ' shows at that moment.
                            dataCMD.Parameters.Add(New MySqlParameter("@EstablishmentNumber", lblEstablishmentNumber.Text))
                            DR = dataCMD.ExecuteReader
                            DR.Close()
                            dataCnn.Close()
                            MessageBox.Show("Successfully Save / Update!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                            personel()
                        Catch ex As Exception
                            MsgBox(ex.Message & vbNewLine & " Error Save Personel Save!")
                        End Try
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Column 0 of each row acts as Edit and column 1 as Remove. A click in any other column only
    ''' makes its row current.
    ''' </summary>
    Private Sub dgvContactPerson_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvContactPerson.CellClick
        If e.RowIndex >= 0 Then dgvContactPerson.CurrentCell = dgvContactPerson(e.ColumnIndex, e.RowIndex) Else Exit Sub ' Mono raises CellClick before it selects the clicked row.

        If e.ColumnIndex = 1 Then
            ANS = MessageBox.Show("Remove this Contact person information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then
                Try
                    If dataCnn.State = ConnectionState.Open Then
                    Else
                        dataCnn.Open()
                    End If
                    ' The row is deleted only if it matches all three of the label's establishment
                    ' number, the clicked row's entry (for example 12) and the form's BarangayID.
                    QUERY = "delete from  `barangaydatabase`.`personel` where EstablishmentNumber =@EstablishmentNumber and entry = @Entry and BarangayID = @BarangayID;"
                    dataCMD = New MySqlCommand(QUERY, dataCnn)
                    dataCMD.Parameters.Add(New MySqlParameter("@EstablishmentNumber", lblEstablishmentNumber.Text))
                    ' SelectedRows(0) is the row made current above. It holds a row only when the
                    ' grid selects whole rows; otherwise indexing it throws, and the catch shows
                    ' the error.
                    dataCMD.Parameters.Add(New MySqlParameter("@Entry", dgvContactPerson.SelectedRows(0).Cells("Entry").Value))
                    dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                    DR = dataCMD.ExecuteReader
                    DR.Close()
                    dataCnn.Close()
                    MessageBox.Show("Successfully Remove / Updated!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    personel()
                Catch ex As Exception
                    MsgBox(ex.Message & vbNewLine & " Error Remove Personel!")
                    dataCnn.Close()
                End Try
            End If
        ElseIf e.ColumnIndex = 0 Then
            ' Answering No leaves the text boxes and Button1 as they were.
            ANS = MessageBox.Show("Edit this Contact Person information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then
                ' The Name, ContactNumber, Gender and Position cells must hold values. A DBNull cell
                ' cannot be converted to text and throws here.
                txtContactName.Text = dgvContactPerson.SelectedRows(0).Cells("Name").Value
                txtContactContactNumber.Text = dgvContactPerson.SelectedRows(0).Cells("ContactNumber").Value
                txtContactGender.Text = dgvContactPerson.SelectedRows(0).Cells("Gender").Value
                txtPosition.Text = dgvContactPerson.SelectedRows(0).Cells("Position").Value
                ' The caption and the kept entry are the edit-mode state set here. Nothing is
                ' written until the button is pressed.
                Button1.Text = "UPDATE CONTACT PERSON"
                Button1.Tag = dgvContactPerson.SelectedRows(0).Cells("Entry").Value
            End If
        End If
    End Sub

    Private Sub dgvContactPerson_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvContactPerson.CellContentClick

    End Sub

    ''' <summary>
    ''' The owner grid works like the contact-person grid: column 1 removes the owner row and column
    ''' 0 loads it into the owner boxes for Button3.
    ''' </summary>
    Private Sub dgvOwner_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvOwner.CellClick
        If e.RowIndex >= 0 Then dgvOwner.CurrentCell = dgvOwner(e.ColumnIndex, e.RowIndex) Else Exit Sub ' Mono raises CellClick before it selects the clicked row.
        If e.ColumnIndex = 1 Then
            ANS = MessageBox.Show("Remove this Owner information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then
                Try
                    If dataCnn.State = ConnectionState.Open Then
                    Else
                        dataCnn.Open()
                    End If
                    ' The delete runs as soon as the user answers Yes. If Button3 is holding this
                    ' row's entry for an update, its caption and Tag are left as they are.
                    QUERY = "delete from  `barangaydatabase`.`personel` where EstablishmentNumber =@EstablishmentNumber and entry = @Entry and BarangayID = @BarangayID;"
                    dataCMD = New MySqlCommand(QUERY, dataCnn)
                    dataCMD.Parameters.Add(New MySqlParameter("@EstablishmentNumber", lblEstablishmentNumber.Text))
                    ' The entry comes from the row made current at the top of this handler, not
                    ' from Button3.Tag.
                    dataCMD.Parameters.Add(New MySqlParameter("@Entry", dgvOwner.SelectedRows(0).Cells("Entry").Value))
                    dataCMD.Parameters.Add(New MySqlParameter("@BarangayID", BarangayID))
                    DR = dataCMD.ExecuteReader
                    DR.Close()
                    dataCnn.Close()
                    MessageBox.Show("Successfully Remove / Updated!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    personel()
                Catch ex As Exception
                    MsgBox(ex.Message & vbNewLine & " Error Remove Personel!")
                    dataCnn.Close()
                End Try
            End If
        ElseIf e.ColumnIndex = 0 Then
            ' Answering No leaves Button3 in its current mode with its current Tag.
            ANS = MessageBox.Show("Edit this Owner information?", "System Advisory", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ANS = vbYes Then
                ' Loading the row only fills the boxes and keeps the entry to update in Button3.Tag,
                ' so a later click on another row does not change the owner that is updated.
                txtOwnerName.Text = dgvOwner.SelectedRows(0).Cells("Name").Value
                txtOwnerContactNumber.Text = dgvOwner.SelectedRows(0).Cells("ContactNumber").Value
                txtOwnerGender.Text = dgvOwner.SelectedRows(0).Cells("Gender").Value
                Button3.Text = "UPDATE OWNER"
                Button3.Tag = dgvOwner.SelectedRows(0).Cells("Entry").Value
            End If
        End If
    End Sub

    Private Sub dgvOwner_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvOwner.CellContentClick

    End Sub

    Private Sub txtEstablishmentName_Click(sender As System.Object, e As System.EventArgs) Handles txtEstablishmentName.Click

    End Sub

    ''' <summary>
    ''' CharacterCasing is set on each key press, so the box switches to upper case at the first key
    ''' and later presses set the same value again.
    ''' </summary>
    Private Sub txtEstablishmentName_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtEstablishmentName.KeyPress
        txtEstablishmentName.CharacterCasing = CharacterCasing.Upper
    End Sub

    Private Sub txtCompleteAddress_Click(sender As System.Object, e As System.EventArgs) Handles txtCompleteAddress.Click

    End Sub

    ''' <summary>
    ''' The address box uses the same upper-case switch as the establishment name box.
    ''' </summary>
    Private Sub txtCompleteAddress_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtCompleteAddress.KeyPress
        txtCompleteAddress.CharacterCasing = CharacterCasing.Upper
    End Sub

    Private Sub txtContactName_Click(sender As System.Object, e As System.EventArgs) Handles txtContactName.Click

    End Sub

    ''' <summary>
    ''' The contact name box switches to upper case on its first key press, like the other name
    ''' boxes.
    ''' </summary>
    Private Sub txtContactName_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtContactName.KeyPress
        txtContactName.CharacterCasing = CharacterCasing.Upper
    End Sub

    Private Sub txtOwnerName_Click(sender As System.Object, e As System.EventArgs) Handles txtOwnerName.Click

    End Sub

    ''' <summary>
    ''' The owner name box switches to upper case the same way. Names loaded from the grid by Edit
    ''' are put in through code, not by key presses.
    ''' </summary>
    Private Sub txtOwnerName_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtOwnerName.KeyPress
        txtOwnerName.CharacterCasing = CharacterCasing.Upper
    End Sub
End Class
