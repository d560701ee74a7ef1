' Wires the dashboard form's count labels, buttons and tabs to the screens and lists they open.
' Clickable labels first ask a yes/no question, storing the answer in the shared ANS field. On Yes
' they reopen frmResident on one tab with the other tab removed and reload its household and
' resident lists, or, for the contact label, replay Button1. Two buttons let the user pick an
' image file and pass it to ShowImageFile for a PictureBox, reporting any error in a message box.
' Tab changes load their lists only when that tab is selected, several labels force their text to
' upper case, and hover events switch the count labels between black and white text.
Imports MySql.Data.MySqlClient
Partial Public Class frmBody
    Inherits System.Windows.Forms.Form

    Private Sub lblPopulation_Click(sender As Object, e As EventArgs) Handles lblPopulation.Click
        ' ANS is compared with vbYes, which has the same value as DialogResult.Yes, so only the
        ' Yes button opens the resident screen.
        ANS = MessageBox.Show("View / Show this function?", "System Advisory", MessageBoxButtons.YesNo)
        If ANS = vbYes Then
            ' Closing the current default instance first means the With block below works on a
            ' newly created frmResident rather than one still showing an earlier tab layout.
            frmResident.Close()
            With frmResident
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .TabControl1.TabIndex = 4
                .TabControl1.SelectedIndex = 4
                .TabControl1.SelectedTab = .TabPage4
                ' The population view keeps TabPage4 and drops TabPage2, showing Button2 and
                ' hiding Button3; lblHouseholdCount_Click does the exact mirror image, so changes
                ' to one layout usually need the matching change in the other.
                .TabControl1.TabPages.Remove(.TabPage2)
                .Button3.Visible = False
                .Button2.Visible = True
                ' Both lists are reloaded on every confirmed click, after the tab layout is set.
                .houseHoldList()
                .ResidentList()
            End With
        End If
    End Sub

    Private Sub Panel32_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub Button6_Click_1(sender As Object, e As EventArgs) Handles Button6.Click
        ' Picks an image for PictureBox3; Button7_Click_1 does the same for PictureBox2 with only
        ' the default extension differing.
        Try
            With OpenFileDialog1
                .CheckFileExists = True
                .CheckPathExists = True
                ' DefaultExt is appended when the user types a name without an extension, so
                ' "logo" is looked up as "logo.jpg" before CheckFileExists validates it.
                .DefaultExt = "jpg"
                .DereferenceLinks = True
                .FileName = ""
                .Filter = "(*.jpg)|*.jpg|(*.png)|*.png|(*.jpg)|*.jpg|All files|*.*"
                .Multiselect = False
                .RestoreDirectory = True
                .Title = "Select a file to open"
                .ValidateNames = True
                If (.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
                    Try
                        ShowImageFile(Me.PictureBox3, OpenFileDialog1.FileName)
                    Catch ex As System.Exception
                        Throw ex
                    End Try
                End If
            End With
        Catch ex As System.Exception
            ' Any failure from the dialog or from ShowImageFile ends up here and is shown as a
            ' warning titled with the form caption, so the form stays open.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub

    Private Sub Button7_Click_1(sender As Object, e As EventArgs) Handles Button7.Click
        Try
            With OpenFileDialog1
                .CheckFileExists = True
                .CheckPathExists = True
                .DefaultExt = "png"
                .DereferenceLinks = True
                .FileName = ""
                .Filter = "(*.jpg)|*.jpg|(*.png)|*.png|(*.jpg)|*.jpg|All files|*.*"
                .Multiselect = False
                .RestoreDirectory = True
                .Title = "Select a file to open"
                .ValidateNames = True
                If (.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
                    Try
                        ShowImageFile(Me.PictureBox2, OpenFileDialog1.FileName)
                    Catch ex As System.Exception
                        Throw ex
                    End Try
                End If
            End With
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Lists load lazily on tab selection: index 1 fills officials, index 2 fills puroks, and
        ' index 0 or any other index loads nothing.
        If TabControl1.SelectedIndex = 1 Then
            BrgyOfficialList()
        ElseIf TabControl1.SelectedIndex = 2 Then
            PurokList()
        End If
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click

    End Sub

    Private Sub lblbranagayname_Click(sender As Object, e As EventArgs) Handles lblbranagayname.Click

    End Sub

    Private Sub lblbranagayname_TextChanged(sender As Object, e As EventArgs) Handles lblbranagayname.TextChanged
        ' Assigning Text here raises TextChanged once more, but that second pass assigns identical
        ' text, so the chain stops; "Poblacion" becomes "POBLACION" after one extra event.
        lblbranagayname.Text = lblbranagayname.Text.ToUpper
    End Sub

    Private Sub lblbranagayAddress_Click(sender As Object, e As EventArgs) Handles lblbranagayAddress.Click

    End Sub

    Private Sub lblbranagayAddress_TextChanged(sender As Object, e As EventArgs) Handles lblbranagayAddress.TextChanged
        lblbranagayAddress.Text = lblbranagayAddress.Text.ToUpper
    End Sub

    Private Sub Label42_Click(sender As Object, e As EventArgs) Handles Label42.Click

    End Sub

    Private Sub Label42_TextChanged(sender As Object, e As EventArgs) Handles Label42.TextChanged
        Label42.Text = Label42.Text.ToUpper
    End Sub

    Private Sub Label34_Click(sender As Object, e As EventArgs) Handles Label34.Click

    End Sub

    Private Sub Label34_TextChanged(sender As Object, e As EventArgs) Handles Label34.TextChanged
        Label34.Text = Label34.Text.ToUpper
    End Sub

    Private Sub TabControl2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl2.SelectedIndexChanged
        ' Dashboard tabs 1 to 3 each load their own list when selected; tab 0 loads nothing here.
        If TabControl2.SelectedIndex = 1 Then
            BrgyOfficialList_DashBoard()
        ElseIf TabControl2.SelectedIndex = 2 Then
            BlotterList()
        ElseIf TabControl2.SelectedIndex = 3 Then
            PurokListNumber()
        End If
    End Sub

    Private Sub Panel30_Paint(sender As Object, e As PaintEventArgs) Handles Panel30.Paint
    End Sub

    Private Sub Button8_Click_1(sender As Object, e As EventArgs) Handles Button8.Click
        ' The role label text is the only gate: exactly "Guest" blocks the certificates screen,
        ' and any other text, including empty, lets it open.
        If lblRole.Text = "Guest" Then
            MessageBox.Show("Please Log In to your account!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        With frmCertificates
            .WindowState = FormWindowState.Maximized
            .BringToFront()
            .Show()
        End With
    End Sub

    Private Sub lblHouseholdCount_MouseHover(sender As Object, e As EventArgs) Handles lblPopulation.MouseHover

    End Sub

    Private Sub lblPopulation_MouseLeave(sender As Object, e As EventArgs) Handles lblPopulation.MouseLeave
        ' Hover turns the label text black and leaving restores white, giving a link-like cue that
        ' the label is clickable.
        lblPopulation.ForeColor = Color.White
    End Sub

    Private Sub lblPopulation_MouseHover(sender As Object, e As EventArgs) Handles lblPopulation.MouseHover
        lblPopulation.ForeColor = Color.Black
    End Sub

    Private Sub lblHouseholdCount_MouseLeave(sender As Object, e As EventArgs) Handles lblPopulation.MouseLeave

    End Sub

    Private Sub lblHouseholdCount_Click(sender As Object, e As EventArgs) Handles lblHouseholdCount.Click
        ANS = MessageBox.Show("View / Show this function?", "System Advisory", MessageBoxButtons.YesNo)
        If ANS = vbYes Then
            ' loading.exe is started from the application folder while the resident lists load; if
            ' it cannot be started, Process.Start throws and the resident form is not opened.
            Dim loadingFace As Process = Process.Start(Application.StartupPath & "\" & "loading.exe")
            frmResident.Close()
            With frmResident
                .WindowState = FormWindowState.Maximized
                .BringToFront()
                .Show()
                .TabControl1.TabIndex = 2
                .TabControl1.SelectedIndex = 2
                .TabControl1.SelectedTab = .TabPage2
                .TabControl1.TabPages.Remove(.TabPage4)
                .Button2.Visible = False
                .Button3.Visible = True
                .houseHoldList()
                .ResidentList()
                ' The loading process is killed only after both lists finish, so any exception in
                ' the lines above leaves it running.
                loadingFace.Kill()
            End With
        End If
    End Sub

    Private Sub lblContact_Click(sender As Object, e As EventArgs) Handles lblContact.Click
        ANS = MessageBox.Show("View / Show this function?", "System Advisory", MessageBoxButtons.YesNo)
        If ANS = vbYes Then
            ' PerformClick runs whatever Button1's click handler does, so the contact label
            ' follows that button's behaviour.
            Button1.PerformClick()
        End If
    End Sub

    Private Sub lblContact_MouseHover(sender As Object, e As EventArgs) Handles lblContact.MouseHover
        lblContact.ForeColor = Color.Black

    End Sub

    Private Sub lblContact_MouseLeave(sender As Object, e As EventArgs) Handles lblContact.MouseLeave
        lblContact.ForeColor = Color.White
    End Sub


    Private Sub lblHouseholdCount_MouseHover1(sender As Object, e As EventArgs) Handles lblHouseholdCount.MouseHover
        ' Same hover colour scheme as lblPopulation and lblContact.
        lblHouseholdCount.ForeColor = Color.Black
    End Sub

    Private Sub lblHouseholdCount_MouseLeave1(sender As Object, e As EventArgs) Handles lblHouseholdCount.MouseLeave
        lblHouseholdCount.ForeColor = Color.White
    End Sub
End Class
