' Stand-in for the framework's charting assembly (System.Windows.Forms.DataVisualization), for Mono only:
' Mono's own one throws NotImplementedException. It holds only the types and members that
' dordaTo/src/dordaToPie.vb uses. The chart draws its first series as a flat pie (3D settings
' are kept, not drawn), the titles above the chart area and the legend on its right. HitTest uses
' the geometry of the last paint.

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control

        Private Const ExplodeRatio As Single = 0.1F     ' An exploded slice moves out by this part of the radius.
        Private Const LabelRatio As Single = 0.6F       ' Slice labels sit at this part of the radius.
        Private Const EmbossCorner As Single = 8.0F
        Private Const Gap As Single = 4.0F

        ' What the last paint drew, for HitTest.
        Private Class Slice
            Public PointIndex As Integer
            Public Center As PointF
            Public Radius As Single
            Public StartAngle As Single
            Public SweepAngle As Single
        End Class
        Private ReadOnly paintedSlices As New List(Of Slice)
        Private ReadOnly paintedLegendItems As New List(Of RectangleF)

        Private ReadOnly textFont As New Font("Microsoft Sans Serif", 8.0F)

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = Color.White
            Series = New SeriesCollection(Me)
        End Sub

        Public ReadOnly Property ChartAreas As New ChartAreaCollection()
        Public ReadOnly Property Series As SeriesCollection
        Public ReadOnly Property Legends As New LegendCollection()
        Public ReadOnly Property Titles As New TitleCollection()

        Public Property BorderlineColor As Color = Color.White
        Public Property BorderlineDashStyle As ChartDashStyle = ChartDashStyle.NotSet
        Public Property BorderlineWidth As Integer = 1
        Public ReadOnly Property BorderSkin As New BorderSkin()

        ''' <summary>
        ''' Palette is stored but never read: slice and legend colours come only from
        ''' PaletteCustomColors, cycled by point index, and every point is gray when that array is
        ''' empty, whereas the library's Chart colours the points from the selected Palette.
        ''' </summary>
        Public Property Palette As ChartColorPalette = ChartColorPalette.None
        ''' <summary>Slice colours, used in point order.</summary>
        Public Property PaletteCustomColors As Color() = New Color() {}

        ''' <summary>The slice or the legend entry at (x, y), as the last paint drew them.</summary>
        Public Function HitTest(ByVal x As Integer, ByVal y As Integer) As HitTestResult
            Dim result As New HitTestResult()
            For Each s As Slice In paintedSlices
                Dim dx As Double = x - s.Center.X
                Dim dy As Double = y - s.Center.Y
                If dx * dx + dy * dy > s.Radius * s.Radius Then Continue For
                Dim angle As Double = (Math.Atan2(dy, dx) * 180.0 / Math.PI - s.StartAngle) Mod 360.0
                If angle < 0 Then angle += 360.0
                If angle <= s.SweepAngle Then
                    result.ChartElementType = ChartElementType.DataPoint
                    result.PointIndex = s.PointIndex
                    Return result
                End If
            Next
            For i As Integer = 0 To paintedLegendItems.Count - 1
                If paintedLegendItems(i).Contains(x, y) Then
                    result.ChartElementType = ChartElementType.LegendItem
                    result.PointIndex = i
                    Return result
                End If
            Next
            Return result
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            paintedSlices.Clear()
            paintedLegendItems.Clear()

            Dim area As RectangleF = PaintFrame(g)

            For Each t As Title In Titles
                If String.IsNullOrEmpty(t.Text) Then Continue For
                Dim height As Single = g.MeasureString(t.Text, t.Font, CInt(area.Width)).Height
                Using brush As New SolidBrush(t.ForeColor), format As New StringFormat()
                    format.Alignment = StringAlignment.Center
                    g.DrawString(t.Text, t.Font, brush, New RectangleF(area.X, area.Y, area.Width, height), format)
                End Using
                area.Y += height + Gap
                area.Height -= height + Gap
            Next

            If Me.Series.Count = 0 Then Return
            Dim points As DataPointCollection = Me.Series(0).Points

            If Legends.Count > 0 AndAlso points.Count > 0 Then
                Dim width As Single = 0
                For Each point As DataPoint In points
                    width = Math.Max(width, g.MeasureString(point.LegendText, textFont).Width)
                Next
                Dim rowHeight As Single = textFont.GetHeight(g) + 2
                Dim markerWidth As Single = rowHeight * 1.5F
                width += markerWidth + 3 * Gap
                Dim legendArea As New RectangleF(area.Right - width, area.Y, width, points.Count * rowHeight + 2 * Gap)
                If Legends(0).BackColor <> Color.Empty Then
                    Using brush As New SolidBrush(Legends(0).BackColor)
                        g.FillRectangle(brush, legendArea)
                    End Using
                End If
                For i As Integer = 0 To points.Count - 1
                    Dim row As New RectangleF(legendArea.X, legendArea.Y + Gap + i * rowHeight, width, rowHeight)
                    Using brush As Brush = SliceBrush(points(i), i)
                        g.FillRectangle(brush, row.X + Gap, row.Y + 2, markerWidth, rowHeight - 4)
                    End Using
                    g.DrawString(points(i).LegendText, textFont, Brushes.Black, row.X + markerWidth + 2 * Gap, row.Y + 1)
                    paintedLegendItems.Add(row)
                Next
                area.Width -= width + Gap
            End If

            If ChartAreas.Count > 0 AndAlso ChartAreas(0).BackColor <> Color.Empty Then
                Using brush As New SolidBrush(ChartAreas(0).BackColor)
                    g.FillRectangle(brush, area)
                End Using
            End If
            PaintPie(g, points, area)
        End Sub

        ''' <summary>Paints the background, the border skin and the border line; returns the area inside.</summary>
        Private Function PaintFrame(ByVal g As Graphics) As RectangleF
            Dim frame As New RectangleF(0, 0, Width - 1, Height - 1)
            Dim pen As Pen = Nothing
            If BorderlineDashStyle <> ChartDashStyle.NotSet AndAlso BorderlineWidth > 0 Then
                pen = New Pen(BorderlineColor, BorderlineWidth)
            End If
            Try
                If BorderSkin.SkinStyle = BorderSkinStyle.Emboss Then
                    g.Clear(BorderSkin.PageColor)
                    frame = New RectangleF(2, 2, Width - 7, Height - 7)
                    Using shadow As GraphicsPath = RoundedRectangle(New RectangleF(frame.X + 3, frame.Y + 3, frame.Width, frame.Height)),
                          shadowBrush As New SolidBrush(Color.FromArgb(64, Color.Black))
                        g.FillPath(shadowBrush, shadow)
                    End Using
                    Using path As GraphicsPath = RoundedRectangle(frame), brush As New SolidBrush(BackColor)
                        g.FillPath(brush, path)
                        If pen IsNot Nothing Then g.DrawPath(pen, path)
                    End Using
                    frame.Inflate(-EmbossCorner, -EmbossCorner)
                Else
                    g.Clear(BackColor)
                    If pen IsNot Nothing Then
                        frame.Inflate(-BorderlineWidth / 2.0F, -BorderlineWidth / 2.0F)
                        g.DrawRectangle(pen, frame.X, frame.Y, frame.Width, frame.Height)
                    End If
                    frame.Inflate(-Gap - BorderlineWidth, -Gap - BorderlineWidth)
                End If
            Finally
                If pen IsNot Nothing Then pen.Dispose()
            End Try
            Return frame
        End Function

        Private Shared Function RoundedRectangle(ByVal r As RectangleF) As GraphicsPath
            Dim d As Single = 2 * EmbossCorner
            Dim path As New GraphicsPath()
            path.AddArc(r.X, r.Y, d, d, 180, 90)
            path.AddArc(r.Right - d, r.Y, d, d, 270, 90)
            path.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
            path.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
            path.CloseFigure()
            Return path
        End Function

        ''' <summary>One slice per positive value, clockwise from 3 o'clock, each the value's share of the sum.</summary>
        Private Sub PaintPie(ByVal g As Graphics, ByVal points As DataPointCollection, ByVal area As RectangleF)
            Dim total As Double = 0
            Dim anyExploded As Boolean = False
            For Each point As DataPoint In points
                If IsDrawn(point) Then total += point.YValue
                anyExploded = anyExploded OrElse point.IsExploded
            Next
            If total <= 0 Then Return

            Dim radius As Single = (Math.Min(area.Width, area.Height) - 2 * Gap) / 2
            If anyExploded Then radius /= 1 + ExplodeRatio
            If radius <= 0 Then Return
            Dim center As New PointF(area.X + area.Width / 2, area.Y + area.Height / 2)

            Dim angle As Single = 0
            For i As Integer = 0 To points.Count - 1
                If Not IsDrawn(points(i)) Then Continue For
                Dim s As New Slice()
                s.PointIndex = i
                s.Radius = radius
                s.StartAngle = angle
                s.SweepAngle = CSng(360.0 * points(i).YValue / total)
                s.Center = center
                If points(i).IsExploded Then s.Center = PointAt(center, radius * ExplodeRatio, angle + s.SweepAngle / 2)
                Using brush As Brush = SliceBrush(points(i), i)
                    g.FillPie(brush, s.Center.X - radius, s.Center.Y - radius, 2 * radius, 2 * radius, s.StartAngle, s.SweepAngle)
                End Using
                paintedSlices.Add(s)
                angle += s.SweepAngle
            Next

            Using format As New StringFormat()
                format.Alignment = StringAlignment.Center
                format.LineAlignment = StringAlignment.Center
                For Each s As Slice In paintedSlices
                    Dim text As String = points(s.PointIndex).Label
                    If String.IsNullOrEmpty(text) Then Continue For
                    Dim at As PointF = PointAt(s.Center, radius * LabelRatio, s.StartAngle + s.SweepAngle / 2)
                    g.DrawString(text, textFont, Brushes.Black, at, format)
                Next
            End Using
        End Sub

        Private Shared Function IsDrawn(ByVal point As DataPoint) As Boolean
            Return point.YValue > 0 AndAlso Not Double.IsInfinity(point.YValue)
        End Function

        Private Shared Function PointAt(ByVal center As PointF, ByVal distance As Single, ByVal degrees As Single) As PointF
            Dim radians As Double = degrees * Math.PI / 180.0
            Return New PointF(CSng(center.X + distance * Math.Cos(radians)), CSng(center.Y + distance * Math.Sin(radians)))
        End Function

        ''' <summary>The point's palette colour, hatched with BackSecondaryColor when BackHatchStyle is set.</summary>
        Private Function SliceBrush(ByVal point As DataPoint, ByVal index As Integer) As Brush
            ' Gray is this stub's own fallback when no custom colours are set; the library's Chart
            ' takes the colour from its palette instead.
            Dim color As Color = Color.Gray
            If PaletteCustomColors IsNot Nothing AndAlso PaletteCustomColors.Length > 0 Then
                color = PaletteCustomColors(index Mod PaletteCustomColors.Length)
            End If
            If point.BackHatchStyle = ChartHatchStyle.Percent25 Then
                Return New HatchBrush(HatchStyle.Percent25, point.BackSecondaryColor, color)
            End If
            Return New SolidBrush(color)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then textFont.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
