' Stand-in for the report viewer control (a renderer, which no package registry here serves):
' it renders no .rdlc layout, it shows the report's name and the parameters the code gave it.
Namespace Microsoft.Reporting.WinForms

    Public Enum DisplayMode
        Normal
        PrintLayout
    End Enum

    Public Class ReportParameter
        Public Property Name As String
        Public ReadOnly Property Values As New List(Of String)
    End Class

    Public Class LocalReport
        Public Property ReportEmbeddedResource As String
        Friend ReadOnly Parameters As New List(Of ReportParameter)

        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            For Each parameter As ReportParameter In parameters
                Me.Parameters.RemoveAll(Function(p) p.Name = parameter.Name)
                Me.Parameters.Add(parameter)
            Next
        End Sub
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly page As New Label With {.Dock = DockStyle.Fill, .BackColor = Color.White, .Padding = New Padding(20)}

        Public ReadOnly Property LocalReport As New LocalReport

        Public Sub New()
            Controls.Add(page)
        End Sub

        ''' <summary>
        ''' This body is empty, while the real viewer switches between normal view and print layout.
        ''' </summary>
        Public Sub SetDisplayMode(mode As DisplayMode)
        End Sub

        Public Sub RefreshReport()
            Dim lines As New List(Of String) From {LocalReport.ReportEmbeddedResource, ""}
            For Each parameter As ReportParameter In LocalReport.Parameters
                lines.Add(parameter.Name & ": " & String.Join(", ", parameter.Values))
            Next
            Text = String.Join(Environment.NewLine, lines)
            page.Text = Text
        End Sub
    End Class

End Namespace
