' Stand-in for the chart control: Mono's DataVisualization Chart is not implemented. This one keeps
' the members the main window uses and draws each series' points as labelled bars.
Imports System.Collections.ObjectModel

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control
        Implements Global.System.ComponentModel.ISupportInitialize

        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
        Public ReadOnly Property Series As New SeriesCollection
        Public ReadOnly Property Titles As New Collection(Of String)

        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements Global.System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements Global.System.ComponentModel.ISupportInitialize.EndInit
            Invalidate()
        End Sub

        ''' <summary>
        ''' Draws all series as one bar row on a shared scale, ignoring chart areas, titles, axis
        ''' and label settings that the library chart renders.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim points As New List(Of DataPoint)
            For Each s As Series In Series
                points.AddRange(s.Points)
            Next
            If points.Count = 0 Then Return
            Dim top As Double = Math.Max(1.0, points.Max(Function(p) p.YValue))
            Dim slot As Single = CSng(Width) / points.Count
            Dim plotHeight As Single = Height - 60
            For i As Integer = 0 To points.Count - 1
                Dim p As DataPoint = points(i)
                Dim barHeight As Single = CSng(p.YValue / top * plotHeight)
                Dim bar As New RectangleF(i * slot + slot * 0.2F, 20 + plotHeight - barHeight, slot * 0.6F, barHeight)
                Using brush As New SolidBrush(p.Color)
                    e.Graphics.FillRectangle(brush, bar)
                End Using
                e.Graphics.DrawString(p.Label, Font, Brushes.Black, bar.X, bar.Y - 16)
                e.Graphics.DrawString(p.AxisLabel, Font, Brushes.Black, i * slot, Height - 36)
            Next
        End Sub
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public ReadOnly Property AxisX As New Axis
    End Class

    Public Class Axis
        Public Property Interval As Double
        Public ReadOnly Property LabelStyle As New LabelStyle
    End Class

    Public Class LabelStyle
        Public Property Angle As Integer
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Public Overloads Function Add(name As String) As Series
            Dim s As New Series With {.Name = name}
            Add(s)
            Return s
        End Function

        Default Public Overloads ReadOnly Property Item(name As String) As Series
            Get
                Return Me.First(Function(s) s.Name = name)
            End Get
        End Property
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property BorderWidth As Integer
        Public Property Font As Font
        Public Property IsValueShownAsLabel As Boolean
        Public Property LabelAngle As Integer
        Public Property LabelBackColor As Color
        Public Property LabelBorderColor As Color
        Public Property LabelForeColor As Color
        Public Property MarkerBorderColor As Color
        Public Property MarkerBorderWidth As Integer
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Public Function AddXY(xValue As Object, yValue As Double) As Integer
            ' Label is always set here, so values are drawn even with IsValueShownAsLabel off,
            ' unlike the library, which shows them only when it is on.
            Add(New DataPoint With {.AxisLabel = Convert.ToString(xValue), .YValue = yValue, .Label = yValue.ToString()})
            Return Count - 1
        End Function
    End Class

    Public Class DataPoint
        Public Property AxisLabel As String
        Public Property YValue As Double
        Public Property Label As String
        ''' <summary>
        ''' Fixed colour; the library takes it from the palette.
        ''' </summary>
        Public Property Color As Color = Color.SteelBlue
    End Class

End Namespace
