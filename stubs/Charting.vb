' Stand-in for System.Windows.Forms.DataVisualization.Charting, whose Mono build throws on
' Chart.BeginInit: only the types and members that MainForm calls. The chart draws each
' series' points as columns, scaled to the largest value, and a legend of the series' names,
' all drawn again whenever the chart is resized.
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.Linq

Namespace Global.System.Windows.Forms.DataVisualization.Charting
    Public Class Chart
        Inherits Control
        Implements Global.System.ComponentModel.ISupportInitialize

        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
        Public ReadOnly Property Legends As New Collection(Of Legend)
        ''' <summary>
        ''' This stub's Collection(Of Series) can be indexed only by position, unlike the real
        ''' SeriesCollection, which can also be indexed by a series name.
        ''' </summary>
        Public ReadOnly Property Series As New Collection(Of Series)
        Public Property SuppressExceptions As Boolean

        Public Sub New()
            ResizeRedraw = True
        End Sub

        Public Sub BeginInit() Implements Global.System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements Global.System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' Unlike the real Chart, this stub draws no axes, labels or gridlines. It draws negative
        ''' values as zero-height columns, where the real chart draws them below a zero line. It
        ''' draws no columns at all when no value is above zero.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim palette() As Color = {Color.SteelBlue, Color.DarkOrange, Color.SeaGreen, Color.Firebrick}
            Dim legendWidth As Integer = If(Legends.Count > 0, 120, 0)
            Dim area As New Rectangle(10, 10, Width - legendWidth - 20, Height - 20)
            Dim columns = Series.SelectMany(Function(s, i) s.Points.Select(Function(p) New With {.Color = palette(i Mod palette.Length), .Value = p.YValues(0)})).ToList()
            Dim largest As Double = If(columns.Count > 0, columns.Max(Function(c) c.Value), 0)
            If largest > 0 Then
                Dim slot As Integer = area.Width \ columns.Count
                For i As Integer = 0 To columns.Count - 1
                    Dim height As Integer = CInt(area.Height * Math.Max(columns(i).Value, 0) / largest)
                    Using brush As New SolidBrush(columns(i).Color)
                        e.Graphics.FillRectangle(brush, area.Left + i * slot + slot \ 4, area.Bottom - height, slot \ 2, height)
                    End Using
                Next
            End If
            If Legends.Count > 0 Then
                For i As Integer = 0 To Series.Count - 1
                    Dim top As Integer = 10 + i * (Font.Height + 4)
                    Using brush As New SolidBrush(palette(i Mod palette.Length))
                        e.Graphics.FillRectangle(brush, area.Right + 10, top + 2, 10, Font.Height - 4)
                    End Using
                    e.Graphics.DrawString(Series(i).Name, Font, Brushes.Black, area.Right + 24, top)
                Next
            End If
        End Sub
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public ReadOnly Property CursorX As New Cursor
        Public ReadOnly Property CursorY As New Cursor
    End Class

    Public Class Cursor
        Public Property IsUserEnabled As Boolean
        Public Property IsUserSelectionEnabled As Boolean
    End Class

    Public Class Legend
        Public Property Name As String
    End Class

    Public Class Series
        Public Property Name As String
        Public Property ChartArea As String
        Public Property Legend As String
        Public ReadOnly Property Points As New Collection(Of DataPoint)
    End Class

    Public Class DataPoint
        Public Sub New(ByVal xValue As Double, ByVal yValue As Double)
            Me.XValue = xValue
            Me.YValues = New Double() {yValue}
        End Sub

        Public ReadOnly Property XValue As Double
        Public ReadOnly Property YValues As Double()
    End Class
End Namespace
