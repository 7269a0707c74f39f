' A button that draws and clips itself to a stored rectangle: OnPaint draws a black 2-pixel border
' and a faint dark-blue fill over that rectangle on a transparent background. OnResize keeps the
' control square and rebuilds the clipping Region from the same rectangle, and OnPaint builds that
' Region itself if none exists yet. setRegion replaces the old Region before disposing it.
Imports System.Drawing
Imports System.Drawing.Drawing2D

Public Class TransparentButton
    Inherits Button

    Private mPoints As Rectangle

    Public Sub New(ByVal PointArray As Rectangle)
        mPoints = PointArray
        ' Changing Width from the default size goes through OnResize, which sets Height to match
        ' and builds the Region, so mPoints must be assigned before this line.
        Width = 1000
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        SetStyle(ControlStyles.ResizeRedraw, True)

        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        SetStyle(ControlStyles.UserPaint, True)
        ' Together with SupportsTransparentBackColor and UserPaint, this lets the parent show
        ' through wherever the fill does not cover.
        SetStyle(ControlStyles.Opaque, False)

        BackColor = Color.Transparent
    End Sub

    Protected Overrides Sub OnPaint(ByVal pevent As PaintEventArgs)
        If Region Is Nothing Then
            setRegion()
        End If

        Dim tmpPoints As Rectangle = mPoints

        Using p As New Pen(Color.Black)
            p.Width = 2
            ' The 2-pixel pen is centred on the rectangle's edge, so part of the border falls
            ' outside the Region built from the same rectangle and is clipped.
            pevent.Graphics.DrawRectangle(p, tmpPoints)
        End Using
        ' An alpha of 40 out of 255 gives a fill of roughly 16% opacity.
        Using b As New SolidBrush(Color.FromArgb(40, Color.DarkBlue))
            pevent.Graphics.FillRectangle(b, tmpPoints)
        End Using

    End Sub
    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        ' For example, a 1000 by 23 control gets Height 1000, which raises OnResize again; that
        ' call finds the sides equal and does not resize further.
        Height = Width
        setRegion()
    End Sub

    Private Sub setRegion()
        Dim oldRegion As Region = Region
        ' The new Region is installed before the old one is disposed, so the control never holds a
        ' disposed Region.
        Region = getRegion()
        ' Dispose safely of the old region.
        If Not oldRegion Is Nothing Then
            oldRegion.Dispose()
        End If
    End Sub

#Region "Polygon Path & Region Functions"
    Private Function getRegion() As Region
        Dim tmpRgn As Region = Nothing
        Using gp As GraphicsPath = getPath()
            ' The Region keeps its own shape data, so the path can be disposed as the Using block
            ' ends.
            tmpRgn = New Region(gp)
        End Using
        Return tmpRgn
    End Function

    Private Function getRegion(ByVal gp As GraphicsPath) As Region
        Return New Region(gp)
    End Function

    Private Function getPath() As GraphicsPath
        Dim gp As New GraphicsPath()
        gp.AddRectangle(mPoints)
        gp.CloseFigure()
        Return gp
    End Function

    Private Function getPath(ByVal hexPoints As Rectangle) As GraphicsPath
        Dim gp As New GraphicsPath()
        gp.AddRectangle(hexPoints)
        gp.CloseFigure()
        Return gp
    End Function
#End Region

End Class
