' Loads the first row of the barangay setup table through the shared connection dataCnn and passes
' its province, municipality and barangay name to ReportViewer1's local report as parameters. The
' report is then shown in print layout. On any error, a message box is shown, the reader and
' connection are closed, and the report is not rendered.
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient

Public Class frmSummon


    Private Sub frmSummon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            If dataCnn.State <> ConnectionState.Open Then
                dataCnn.Open()
            End If

            ' LIMIT 1 reads at most one row, and with no ORDER BY, which row comes back when
            ' several exist is not fixed.
            QUERY = "SELECT Entry, BarangayName, Province, BarangayContact, MUNICIPALITY FROM barangaydatabase.barangaysettup limit 1"
            dataCMD = New MySqlCommand(QUERY, dataCnn)
            DR = dataCMD.ExecuteReader

            ' When the table is empty, no parameters are set, but the report is still refreshed
            ' below.
            If DR.Read Then
              

                '-----------------Sending PARAMETERS-----------------

                Dim SendProvince As New ReportParameter
                'sending province for report parameter
                SendProvince.Name = "Province"
                SendProvince.Values.Add(DR.GetString("Province"))
                ' Each SetParameters call sets one parameter, and these names must match
                ' parameters defined in the report.
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {SendProvince})



                '-----------------Sending Municipality/City-----------------
                Dim SendMunicipality As New ReportParameter
                'sending municipality for report parameter
                SendMunicipality.Name = "MUNICIPALITY"
                SendMunicipality.Values.Add(DR.GetString("MUNICIPALITY"))
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {SendMunicipality})

                '-----------------Sending Barangay name-----------------
                Dim SendBrgy As New ReportParameter
                'sending barangay name for report parameter
                SendBrgy.Name = "BarangayName"
                SendBrgy.Values.Add(DR.GetString("BarangayName"))
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {SendBrgy})

            End If
            DR.Close()

            '-----------------Sending PARAMETERS END-----------------
            dataCnn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbCrLf & " Error HouseHold Checker!")
            ' The error may come before ExecuteReader returns, so DR is checked for Nothing before
            ' closing it.
            If DR IsNot Nothing AndAlso Not DR.IsClosed Then
                DR.Close()
            End If
            dataCnn.Close()
            ' Leaving here skips RefreshReport, so after an error the viewer shows no
            ' report.
            Exit Sub

        End Try

        ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()

    End Sub
End Class
