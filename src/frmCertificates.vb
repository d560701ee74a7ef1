''' <summary>
''' Requires a requester, copies requester and purpose into shared variables, then reopens the
''' Construction form.
''' </summary>
Public Class frmCertificates

    Private Sub btnConstruction_Click(sender As Object, e As EventArgs) Handles btnConstruction.Click
        If txtRequestedBy.Text = "" Then
            MessageBox.Show("Missing Value(Requested By)!", "System Advisory", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtRequestedBy.Focus()
            Return
        End If

        ' The Construction report reads both values when it loads.
        RequetedBy = txtRequestedBy.Text
        purpose = txtPurpose.Text
        ' Closing first makes Show load the form again, so an open copy picks up new values.
        Construction.Close()
        Construction.Show()
        Construction.BringToFront()
    End Sub
End Class
