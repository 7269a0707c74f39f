' Draws a 3D pie chart of winning and losing counts inside a host panel, and makes its slices
' react to the mouse. MakeChart places this control in pnlChart, takes its colors and title text
' from lbl, then builds a new Chart with one area "ca1", one series "sr1", a legend and a title
' before attaching the two mouse handlers. Chart_MouseMove hatches the slice or legend item under
' the cursor, and Chart_MouseDown sets the clicked slice's Exploded property after clearing it on
' every point. pnlChart and lbl must be set before MakeChart runs, since it reads both.
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Drawing

Public Class dordaToPie

    Public pnlChart As Panel
    Public lbl As Label

    ''' <summary>
    ''' nbG, nbR and nbP are counts. typeProno decides whether a third "Global" point is added
    ''' ("DNB") and which title suffix is shown.
    ''' </summary>
    Sub MakeChart(ByVal nbG As Integer, ByVal nbR As Integer, ByVal nbP As Integer, ByVal typeProno As String)

        Me.Parent = pnlChart
        Me.Left = 0
        Me.Top = 0
        Me.Width = 280
        Me.Height = 150
        Me.Visible = True
        ' Every chart background below also copies lbl.BackColor, so the chart blends with the
        ' label's color.
        Me.BackColor = lbl.BackColor

        Dim GraphGains As New Chart

        With GraphGains
            .Parent = Me
            .Left = 0
            .Top = 0
            .Width = 280
            .Height = 150

            'create chart border
            .BorderlineColor = Color.RoyalBlue
            .BorderlineDashStyle = ChartDashStyle.Solid
            .BorderlineWidth = 2

            .BorderSkin.SkinStyle = BorderSkinStyle.Emboss

            'Chart with a custom color palette
            .Palette = ChartColorPalette.None

            ' Palette colors go to the points in order: the first point (Gagnants) is LimeGreen,
            ' the second (Perdants) is IndianRed, and the third, added only for "DNB", is
            ' DarkOrange.
            .PaletteCustomColors = New Color() {Color.LimeGreen, Color.IndianRed, Color.DarkOrange}

            .BorderSkin.PageColor = Me.lbl.BackColor

            'Set chart page and chart background color
            .BackColor = Me.lbl.BackColor

            Dim ChartArea1 As New ChartArea()
            ChartArea1.Name = "ca1"
            ' The area is created by name, and the series, legend and title all refer to it
            ' through "ca1".
            .ChartAreas.Add("ca1")

            .ChartAreas("ca1").Area3DStyle.Enable3D = True
            .ChartAreas("ca1").Area3DStyle.Inclination = 45
            .ChartAreas("ca1").BackColor = Me.lbl.BackColor

            'Create Series - can create with different chart types
            Dim dataSeries1 As New Series()
            dataSeries1.Name = "sr1"
            .Series.Add("sr1")
            .Series("sr1").ChartArea = "ca1"
            .Series("sr1").ChartType = SeriesChartType.Pie  'Different chart types

            'Need to add values into Series and assign to ChartArea
            .Series("sr1").Points.Clear()
            ' The values are scaled to 360, but the pie draws each slice as its share of the sum
            ' of all points. For example, nbG=3 and nbP=1 give 270 and 90. With nbG+nbP = 0 the
            ' divisor is taken as 1, so the values are 0.
            .Series("sr1").Points.AddY(nbG * 360 / Math.Max(1, nbG + nbP))
            .Series("sr1").Points.AddY(nbP * 360 / Math.Max(1, nbG + nbP))
            If typeProno = "DNB" Then
                ' This value uses a divisor that includes nbR. For example, nbG=3, nbR=1 and nbP=1
                ' give 270, 90 and 288, so each slice is drawn as its share of 648.
                .Series("sr1").Points.AddY((nbG + nbR) * 360 / Math.Max(1, nbG + nbR + nbP))
            End If

            .Series("sr1").Points(0).LegendText = "Gagnants"
            ' Math.Round rounds halves to even by default. For example, nbG=1 and nbP=7 give 12.5,
            ' which is labelled "12%".
            .Series("sr1").Points(0).Label = (Math.Round(nbG * 100 / Math.Max(1, nbG + nbP))).ToString + "%"

            .Series("sr1").Points(1).LegendText = "Perdants"
            .Series("sr1").Points(1).Label = (Math.Round(nbP * 100 / Math.Max(1, nbG + nbP))).ToString + "%"

            If typeProno = "DNB" Then
                .Series("sr1").Points(2).LegendText = "Global"
                .Series("sr1").Points(2).Label = (Math.Round((nbG + nbR) * 100 / Math.Max(1, nbG + nbP + nbR))).ToString + "%"
            End If

            Dim Legend As New Legend()
            Legend.Name = "lg1"
            .Legends.Add("lg1")
            .Legends("lg1").BackColor = Me.lbl.BackColor
            .Legends("lg1").DockedToChartArea = "ca1"


            .Legends("lg1").IsDockedInsideChartArea = False

            Dim Title1 As New Title()
            Title1.Name = "tl1"
            .Titles.Add("tl1")

            ' The short code is replaced only after the point checks above have used it. Because
            ' typeProno is ByVal, the caller's string is not changed.
            If typeProno = "DC" Then typeProno = "Double Chance"
            If typeProno = "DNB" Then typeProno = "Gagnat ou Retour sur Mise"

            .Titles("tl1").Text = Me.lbl.Text.Replace("Cat.", "Catégorie") + ": " + typeProno
            .Titles("tl1").ForeColor = Color.RoyalBlue
            .Titles("tl1").Font = New Font(.Titles("tl1").Font, FontStyle.Bold)
            .Titles("tl1").DockedToChartArea = "ca1"
            .Titles("tl1").IsDockedInsideChartArea = False

            'chart is becoming invisible after reset when using in Panel, so we need this line
            .Visible = True
        End With

        RemoveHandler GraphGains.MouseDown, AddressOf Chart_MouseDown
        RemoveHandler GraphGains.MouseMove, AddressOf Chart_MouseMove

        ' The handlers are attached to this call's new chart. Both handlers work only on that
        ' chart's first series.
        AddHandler GraphGains.MouseDown, AddressOf Chart_MouseDown
        AddHandler GraphGains.MouseMove, AddressOf Chart_MouseMove

    End Sub


    Private Sub Chart_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim ch As Chart = TryCast(sender, Chart)
        Dim ht As HitTestResult = ch.HitTest(e.X, e.Y)
        ' HitTest gives -1 when no data point or legend item is under the cursor, for example on
        ' the title or the background. The method then leaves every slice as it was.
        If ht.PointIndex = -1 Then
            Exit Sub
        End If

        ' The clicked point's state is read before the loop below clears every point's
        ' CustomProperties.
        Dim customAttribute As Boolean = ch.Series(0).Points(ht.PointIndex).CustomProperties = "Exploded=true"

        ' Clearing all points first leaves at most one slice exploded.
        For Each dp As DataPoint In ch.Series(0).Points
            dp.CustomProperties = ""
        Next dp

        ' If the clicked point matched the text above, it stays cleared.
        If customAttribute Then
            Exit Sub
        End If

        If ht.ChartElementType = ChartElementType.DataPoint Then
            Dim dp As DataPoint = ch.Series(0).Points(ht.PointIndex)
            dp.CustomProperties = "Exploded = true"
        End If

        ' For a pie, a legend item's hit also carries its point index, so clicking the legend
        ' explodes that slice.
        If ht.ChartElementType = ChartElementType.LegendItem Then
            Dim dp As DataPoint = ch.Series(0).Points(ht.PointIndex)
            dp.CustomProperties = "Exploded = true"
        End If

    End Sub

    Private Sub Chart_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim ch As Chart = TryCast(sender, Chart)
        Dim ht As HitTestResult = ch.HitTest(e.X, e.Y)


        ' Every point is reset on each move, so only the point currently under the cursor keeps
        ' the hatch.
        For Each dp As DataPoint In ch.Series(0).Points
            dp.BackSecondaryColor = Color.Black
            dp.BackHatchStyle = ChartHatchStyle.None
            dp.BorderWidth = 1
        Next dp

        ' Both data points and legend items switch to the hand cursor and highlight the matching
        ' slice.
        If (ht.ChartElementType = ChartElementType.DataPoint) Or (ht.ChartElementType = ChartElementType.LegendItem) Then
            Me.Cursor = Cursors.Hand
            Dim dp As DataPoint = ch.Series(0).Points(ht.PointIndex)
            dp.BackSecondaryColor = Color.White
            dp.BackHatchStyle = ChartHatchStyle.Percent25
            dp.BorderWidth = 1
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub


End Class
