' Fills the local report's parameters when the form loads, then shows the report in print layout.
' RequestedBy and Purpose come from the RequetedBy and purpose strings in the Database module, so
' a caller sets those before showing the form. Day, Month and Year come from one query on the
' shared dataCnn connection, read through the shared DR reader. The connection is opened only if
' it is closed, and it is closed again on both the success and the error paths.
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient

Public Class Construction

    Private Sub Construction_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim rptParam1 As New ReportParameter()
        rptParam1.Name = "RequestedBy"
        ' Both strings default to empty, so if no value is set beforehand the report shows blank
        ' fields.
        rptParam1.Values.Add(RequetedBy)

        ReportViewer1.LocalReport.SetParameters(New ReportParameter() {rptParam1})


        Dim rptParam2 As New ReportParameter()
        rptParam2.Name = "Purpose"
        rptParam2.Values.Add(purpose)

        ReportViewer1.LocalReport.SetParameters(New ReportParameter() {rptParam2})

        Try
            If dataCnn.State = ConnectionState.Open Then
            Else
                dataCnn.Open()

            End If

            ' The date comes from the database server's clock, not this PC, whether or not any table
            ' holds rows. '%e' gives the day with no leading zero, for example 5 rather than 05.
            QUERY = "Select now()," & _
                    "concat(curdate(),' ',Curtime()) as  DDT, " & _
           "Curdate() as DD," & _
           "Curtime() as DDTT , " & _
       " DATE_FORMAT(Curdate(), '%e') as Day, " & _
       " DATE_FORMAT(Curdate(), '%M') as Month, " & _
       " DATE_FORMAT(Curdate(), '%Y') as YEAR, " & _
       " DATE_FORMAT(Curdate(), '%W') as SYSDate, " & _
       "  DATE_FORMAT(Curdate(), '%M %e, %Y') as SYSDate1, " & _
        " TIME_FORMAT(curtime(),'%H:%i:%s') as TTTIMEE;"

            dataCMD = New MySqlCommand(QUERY, dataCnn)
            DR = dataCMD.ExecuteReader


            ' A SELECT with no FROM gives a single row. %M yields the full month name and %Y the
            ' four-digit year.
            If DR.Read Then

                Dim rptParam3 As New ReportParameter()
                rptParam3.Name = "Day"
                rptParam3.Values.Add(DR.GetString("Day"))
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {rptParam3})

                Dim rptParam4 As New ReportParameter()
                rptParam4.Name = "Month"
                rptParam4.Values.Add(DR.GetString("Month"))
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {rptParam4})

                Dim rptParam5 As New ReportParameter()
                rptParam5.Name = "Year"
                rptParam5.Values.Add(DR.GetString("Year"))
                ReportViewer1.LocalReport.SetParameters(New ReportParameter() {rptParam5})
            End If
            DR.Close()
            dataCnn.Close()

        Catch ex As Exception
            MsgBox("ssasasa " & ex.Message)
            ' DR is a shared module field. If the failure came before ExecuteReader, it may be
            ' Nothing or an earlier reader that is already closed.
            If DR IsNot Nothing AndAlso Not DR.IsClosed Then
                DR.Close()
            End If
            dataCnn.Close()
        End Try

        ' This also runs after an error, so the report still shows, without the date parameters if
        ' the query failed.
        ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub
End Class
