' Stand-in for the chart control of System.Windows.Forms.DataVisualization. Mono's own
' DataVisualization throws NotImplementedException as soon as a series or chart area is added,
' and no package serves that chart for .NET Framework 4.8. This renderer keeps only the members
' the program calls (Chart.Series("name"), Series.Name, Series.Points, Points.AddXY) and paints
' each point plainly as a labelled bar under the chart's Text.
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control

        Private ReadOnly seriesList As New SeriesCollection(Me)

        Public Sub New()
            Me.BackColor = Color.White
            Me.DoubleBuffered = True
        End Sub

        Public ReadOnly Property Series As SeriesCollection
            Get
                Return seriesList
            End Get
        End Property

        ''' <summary>
        ''' Every point of every series is drawn as one bar, whatever the chart type. The library's
        ''' Chart instead draws its series inside chart areas according to each series' ChartType.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim top As Integer = 10
            If Me.Text <> "" Then
                g.DrawString(Me.Text, Me.Font, Brushes.Black, 10, top)
                top += Me.Font.Height + 10
            End If
            Dim points As New List(Of DataPoint)
            For Each s As Series In seriesList
                points.AddRange(s.Points)
            Next
            If points.Count = 0 Then Return
            Dim maximum As Double = 0
            For Each p As DataPoint In points
                maximum = Math.Max(maximum, p.YValues(0))
            Next
            If maximum <= 0 Then maximum = 1
            Dim labelHeight As Integer = 2 * Me.Font.Height + 4
            Dim baseLine As Integer = Me.ClientSize.Height - labelHeight - 10
            Dim slot As Integer = (Me.ClientSize.Width - 20) \ points.Count
            For index As Integer = 0 To points.Count - 1
                Dim p As DataPoint = points(index)
                Dim x As Integer = 10 + index * slot
                ' A negative Y value gets a zero-height bar here, whereas the library's column
                ' chart draws it below the axis.
                Dim height As Integer = CInt((baseLine - top - Me.Font.Height) * Math.Max(p.YValues(0), 0) / maximum)
                g.FillRectangle(Brushes.SteelBlue, x + slot \ 4, baseLine - height, slot \ 2, height)
                g.DrawString(p.YValues(0).ToString("N1"), Me.Font, Brushes.Black, x + slot \ 4, baseLine - height - Me.Font.Height)
                g.DrawString(p.AxisLabel, Me.Font, Brushes.Black, New RectangleF(x, baseLine + 4, slot, labelHeight))
            Next
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Private ReadOnly owner As Chart

        Friend Sub New(ByVal owner As Chart)
            Me.owner = owner
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Series
            Get
                For Each s As Series In Me
                    If s.Name = name Then Return s
                Next
                Throw New ArgumentException("A chart element with the name '" & name & "' could not be found.")
            End Get
        End Property

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Series)
            item.Points.Chart = owner
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class Series
        Public Property Name As String = ""
        Public ReadOnly Property Points As New DataPointCollection()
    End Class

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Friend Chart As Chart

        Public Function AddXY(ByVal xValue As Object, ByVal yValue As Object) As Integer
            Me.Add(New DataPoint With {.AxisLabel = Convert.ToString(xValue), .YValues = {Convert.ToDouble(yValue)}})
            If Chart IsNot Nothing Then Chart.Invalidate()
            Return Me.Count - 1
        End Function
    End Class

    Public Class DataPoint
        Public Property AxisLabel As String = ""
        Public Property YValues As Double()
    End Class

End Namespace
