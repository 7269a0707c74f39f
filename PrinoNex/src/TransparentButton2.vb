' A button shaped by a caller-supplied GraphicsPath and outline colour. OnPaint turns on
' antialiasing, fills the path with a translucent dark blue, then draws a 3-pixel outline on top.
' The control's Region is rebuilt from a copy of the path whenever it is resized, or on the first
' paint if it has none, and the old Region is disposed after the new one is set. ContainsPoint
' tests a point against the same path, and regionBackColor exposes the fill colour.
Imports System.Drawing
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Public Class TransparentButton2
    Inherits Button

    Private mPoints As GraphicsPath
    Private mCol As Color
    Private mregionBackColor As Color

    Public Sub New(ByVal PointArray As Drawing2D.GraphicsPath, ByVal col As Color)
        ' The path is kept by reference, so painting, hit tests and the Region all follow any
        ' later changes the caller makes to that object.
        mPoints = PointArray
        mCol = col
        Width = 1000
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        SetStyle(ControlStyles.ResizeRedraw, True)

        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.Opaque, False)

        BackColor = Color.Transparent
        mregionBackColor = Color.FromArgb(40, Color.DarkBlue)
    End Sub

    Public Function ContainsPoint(ByVal x As Single, ByVal y As Single) As Boolean
        ' The test uses the path's own coordinates, which OnPaint treats as client coordinates,
        ' and counts the filled interior as inside.
        Return mPoints.IsVisible(x, y)
    End Function

    Public ReadOnly Property regionBackColor() As Color
        Get
            Return mregionBackColor
        End Get
    End Property

    Protected Overrides Sub OnPaint(ByVal pevent As PaintEventArgs)
        If Region Is Nothing Then
            setRegion()
        End If

        pevent.Graphics.SmoothingMode = SmoothingMode.AntiAlias

        Using p As New Pen(mCol)
            p.Width = 3
            ' A fresh Region is built from the path on every paint and disposed straight after the
            ' fill.
            Using b As New SolidBrush(mregionBackColor), r As New Region(mPoints)
                pevent.Graphics.FillRegion(b, r)
            End Using
            ' The outline is drawn after the fill so the translucent colour does not tint it.
            pevent.Graphics.DrawPath(p, mPoints)
        End Using
    End Sub
    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        ' Setting Height to Width raises OnResize again, but that nested call finds the sides
        ' equal, so the recursion stops after one level.
        Height = Width
        setRegion()
    End Sub

    Private Sub setRegion()
        Dim oldRegion As Region = Region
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
            tmpRgn = New Region(gp)
        End Using
        Return tmpRgn
    End Function

    Private Function getRegion(ByVal gp As GraphicsPath) As Region
        Return New Region(gp)
    End Function

    Private Function getPath() As GraphicsPath
        Dim gp As New GraphicsPath()
        ' The figures are copied into a new path, so disposing it in getRegion leaves mPoints
        ' intact.
        gp.AddPath(mPoints, True)
        gp.CloseFigure()
        Return gp
    End Function

    Private Function getPath(ByVal hexPoints As Rectangle) As GraphicsPath
        ' Unlike the parameterless overload, this builds the path from the given rectangle instead
        ' of mPoints.
        Dim gp As New GraphicsPath()
        gp.AddRectangle(hexPoints)
        gp.CloseFigure()
        Return gp
    End Function
#End Region

End Class
