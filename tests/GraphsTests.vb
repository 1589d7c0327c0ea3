Imports System.Drawing
Imports System.Linq
Imports Xunit

Public Class GraphsTests
    <Fact>
    Public Sub ChartDrawsItsPointsAsColumnsRisingOneTwoThree()
        Using form As New MainForm()
            form.Show()
            form.tabmain.SelectedTab = form.TabPgraphs
            Dim chart = form.PChart1
            Using bitmap As New Bitmap(chart.Width, chart.Height)
                chart.DrawToBitmap(bitmap, New Rectangle(Point.Empty, chart.Size))
                ' The corner pixel serves as the background colour because the stub's plot area
                ' starts 10 pixels in from the left and top edges, so no column covers it.
                Dim background = bitmap.GetPixel(0, 0)
                Dim pixels = (From x In Enumerable.Range(0, bitmap.Width) From y In Enumerable.Range(0, bitmap.Height) Select x, y, color = bitmap.GetPixel(x, y)).ToList()
                ' The columns: the colour that covers the most pixels, after the background; they stand on the lowest row that it reaches.
                Dim column = pixels.Where(Function(p) p.color <> background).GroupBy(Function(p) p.color).OrderByDescending(Function(g) g.Count()).First().Key
                Dim baseline = pixels.Where(Function(p) p.color = column).Max(Function(p) p.y)
                Dim heights As New List(Of Integer)
                Dim previous = False
                ' This scans the baseline row from left to right and counts a column only where a
                ' run of the column colour begins, so each column is measured once at its left
                ' edge.
                For x = 0 To bitmap.Width - 1
                    Dim standing = bitmap.GetPixel(x, baseline) = column
                    If standing AndAlso Not previous Then
                        Dim top = baseline
                        ' This walks upward from the baseline while the pixel above keeps the
                        ' column colour; the height includes the baseline pixel itself.
                        While top > 0 AndAlso bitmap.GetPixel(x, top - 1) = column
                            top -= 1
                        End While
                        heights.Add(baseline - top + 1)
                    End If
                    previous = standing
                Next
                Assert.Equal(3, heights.Count)
                ' The columns must be taller than 10 pixels so that the ±2 pixel tolerance below
                ' is small beside them. For example, a first column of 20 pixels requires a second
                ' of 38–42 and a third of 58–62.
                Assert.True(heights(0) > 10, "column too low: " & heights(0))
                Assert.InRange(heights(1), 2 * heights(0) - 2, 2 * heights(0) + 2)
                Assert.InRange(heights(2), 3 * heights(0) - 2, 3 * heights(0) + 2)
            End Using
        End Using
    End Sub
End Class
