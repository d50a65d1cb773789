' Stand-in for System.Windows.Forms.DataVisualization.Charting, which Mono ships unimplemented
' (its Chart.BeginInit throws NotImplementedException). It keeps what the dashboard sets and
' draws each series' points plainly as bars, with a legend.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' Chart paints each series' points itself as bars scaled to the largest value, with no axes,
    ''' and never reads Palette, unlike the library, whose Bright palette colours a series that has
    ''' no Color set.
    ''' </summary>
    Public Enum ChartColorPalette
        None
        Bright
    End Enum

    Public Class ChartArea
        Public Property Name As String
    End Class

    Public Class Legend
        Public Property Name As String
    End Class

    Public Class DataPoint
        Public Property YValue As Double
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Friend Owner As Control

        Public Function AddY(yValue As Object) As Integer
            Add(New DataPoint With {.YValue = Convert.ToDouble(yValue)})
            If Owner IsNot Nothing Then Owner.Invalidate()
            Return Count - 1
        End Function
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property Color As Color
        Public Property BackImageTransparentColor As Color
        Public Property CustomProperties As String
        Public Property Font As Font
        Public Property MarkerSize As Integer
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Default Public Overloads ReadOnly Property Item(name As String) As Series
            Get
                Return Me.First(Function(s) s.Name = name)
            End Get
        End Property
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
        Public ReadOnly Property Legends As New Collection(Of Legend)
        Public ReadOnly Property Series As New SeriesCollection
        Public Property Palette As ChartColorPalette

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>
        ''' Only series already present here get their points linked, so AddY on a series added
        ''' later doesn't repaint, unlike the library, which redraws on any change.
        ''' </summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each s In Series
                s.Points.Owner = Me
            Next
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim points = Series.SelectMany(Function(s) s.Points.Select(Function(p) p.YValue)).ToList()
            Dim top As Double = If(points.Count = 0, 0, points.Max())
            Dim legendWidth As Integer = 110
            Dim plotHeight As Integer = Height - 10
            Dim slot As Integer = Math.Max(1, (Width - legendWidth) \ Math.Max(1, Series.Count))
            For i = 0 To Series.Count - 1
                Dim s = Series(i)
                Using b As New SolidBrush(s.Color)
                    For Each p In s.Points
                        Dim h As Integer = If(top <= 0, 0, CInt(p.YValue / top * (plotHeight - 10)))
                        e.Graphics.FillRectangle(b, i * slot + 4, plotHeight - h, slot - 8, h)
                    Next
                    e.Graphics.FillRectangle(b, Width - legendWidth, 8 + i * 18, 10, 10)
                End Using
                e.Graphics.DrawString(s.Name, Font, Brushes.Black, Width - legendWidth + 14, 6 + i * 18)
            Next
        End Sub
    End Class

End Namespace
