' Handles the interactive parts of frmCotes: clicks on the dgvCotes grid, two blinking timers, and
' a clickable four-slice clock drawn on the form to pick a time window. A grid click reads the
' String()() array stored in the row's Tag (index 0 current values, index 1 previous values) and
' opens a detail window or a selection dialog. The constructor loads two banners, sets tooltips,
' records baseline widths, runs rbt_Click and loads htBmkLinks for later detail windows. On the
' clock, MouseClick hit-tests the slices painted by the Paint handler, colours the two bounding
' hour labels green through DisplayLabelHour, and sets cboHoraire. Setting cboHoraire stores
' currentHour, which btnTelecharger then passes to GetCotes.
Imports PrinoNex.clsUtils
Imports PrinoNex.clsLog
Imports PrinoNex.clsCotes
Imports PrinoNex.clsConst
Imports System.Drawing.Drawing2D

Partial Public Class frmCotes
    Inherits Form

#Region " Public Fields "
    ''' <summary>
    ''' Positions inside arrInfos(0), the current-values array kept in each row's Tag. Positions 4
    ''' to 9 are claimed by both the AHA/BHA group and the Ave/Best group, so which names apply
    ''' depends on the array layout of the row.
    ''' </summary>
    Public idxTime As Integer = 0
    Public idxMatch As Integer = 1
    Public idxCountry As Integer = 2
    Public idxLeague As Integer = 3
    Public idxAHA1 As Integer = 4
    Public idxAHA2 As Integer = 5
    Public idxBHA1 As Integer = 6
    Public idxBHABmk1 As Integer = 7
    Public idxBHA2 As Integer = 8
    Public idxBHABmk2 As Integer = 9
    Public idxAve1 As Integer = 4
    Public idxAveX As Integer = 5
    Public idxAve2 As Integer = 6
    Public idxBest1 As Integer = 7
    Public idxBestBmk1 As Integer = 8
    Public idxBestX As Integer = 9
    Public idxBestBmkX As Integer = 10
    Public idxBest2 As Integer = 11
    Public idxBestBmk2 As Integer = 12
    Public idxSurebet As Integer = 13
    Public idxDNB1 As Integer = 14
    Public idxDNBBmk1 As Integer = 15
    Public idxDNB2 As Integer = 16
    Public idxDNBBmk2 As Integer = 17
    Public idxDNBown1 As Integer = 18
    Public idxDNBown2 As Integer = 19
    Public idxDC1X As Integer = 22
    Public idxDCBmk1X As Integer = 23
    Public idxDCX2 As Integer = 24
    Public idxDCBmkX2 As Integer = 25
    Public idxDCown1X As Integer = 26
    Public idxDCownX2 As Integer = 27
    Public idxHA As Integer = 32
#End Region

#Region " Private Properties "
    ''' <summary>
    ''' Widths are captured in the constructor right after InitializeComponent. blnRM suppresses the
    ''' clock painting and makes basketball rows add 6 to intDI in the detail windows.
    ''' </summary>
    Private dgvTitlesWidth As Integer = 0
    Private dgvCotesWidth As Integer = 0
    Private formWidth As Integer = 0
    Private blnRM As Boolean = False
    Private cancelBgw As Boolean = False
#End Region

    ''' <summary>
    ''' Three outcomes. Detail window: Lavender row, column at or after imgBO1. Selection dialog:
    ''' Lavender row, colAO1/colAOX/colAO2. Sort or clear: anything else. The first test runs first,
    ''' so the colAO columns reach the second branch only when their index is below imgBO1's.
    ''' </summary>
    Private Sub dgvCotes_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvCotes.CellClick
        ' New Color equals Color.Empty, so the comparisons below match only cells whose own style
        ' never had a back colour set.
        Dim couleur As Color = New Color
        If dgvCotes.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.Lavender And _
dgvCotes.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = couleur And _
e.ColumnIndex >= dgvCotes.Columns("imgBO1").Index Then
            ' DNB-own and DC-own columns get dedicated forms. Every other column goes to
            ' frmCotesDetails with a mode number.
            Select Case dgvCotes.Columns(e.ColumnIndex).Name
            Case "colDNBODom", "colDNBOExt", "imgDNBODom", "imgDNBOExt" ' 2 Chances dont une avec retour mise
                Dim frm As New frmCotesDetailsDNBOwn
                ' arrInfos(0)(0) holds the sport name, compared upper-cased with BASKETBALL.
                Dim arrInfos As String()() = TryCast(dgvCotes.Rows(e.RowIndex).Tag, String()())
                frm.BmkLinks = htBmkLinks
                frm.curUser = curUser
                frm.arrCotesDetail = arrInfos(0)
                frm.arrCotesDetailPrec = arrInfos(1)
                ' dgvTitles.Tag supplies intDI. In blnRM mode a basketball row adds 6, so a Tag of
                ' 2 becomes 8.
                frm.intDI = Convert.ToInt32(dgvTitles.Tag)
                If blnRM And arrInfos(0)(0).ToUpper = "BASKETBALL" Then frm.intDI += 6
                ' The hour label joins the first dgvTitles header with the row's cell 1 text. The
                ' match label takes cell 2.
                frm.lblHour.Text = "    " & dgvTitles.Columns(0).HeaderText & " - " & dgvCotes.Rows(e.RowIndex).Cells(1).Value.ToString()
                frm.lblMatch.Text = dgvCotes.Rows(e.RowIndex).Cells(2).Value.ToString() & "    "
                ' Details are filled before Show. Clearing frm only drops the local reference, and
                ' the modeless window stays open.
                frm.showCotesDetails(blnRM)
                frm.Show()
                frm = Nothing
            Case "colDCO1X", "colDCOX2", "imgDCO1X", "imgDCOX2" ' Double Chance
                Dim frm As New frmCotesDetailsDCOwn
                Dim arrInfos As String()() = TryCast(dgvCotes.Rows(e.RowIndex).Tag, String()())
                frm.BmkLinks = htBmkLinks
                frm.curUser = curUser
                frm.arrCotesDetail = arrInfos(0)
                frm.arrCotesDetailPrec = arrInfos(1)
                frm.intDI = Convert.ToInt32(dgvTitles.Tag)
                If blnRM And arrInfos(0)(0).ToUpper = "BASKETBALL" Then frm.intDI += 6
                frm.lblHour.Text = "    " & dgvTitles.Columns(0).HeaderText & " - " & dgvCotes.Rows(e.RowIndex).Cells(1).Value.ToString()
                frm.lblMatch.Text = dgvCotes.Rows(e.RowIndex).Cells(2).Value.ToString() & "    "
                frm.showCotesDetails(blnRM)
                frm.Show()
                frm = Nothing
            Case Else   'Cotes classiques et autres
                Dim frm As New frmCotesDetails
                Dim arrInfos As String()() = TryCast(dgvCotes.Rows(e.RowIndex).Tag, String()())
                frm.BmkLinks = htBmkLinks
                ' Unlike the two forms above, this one gets rbtINT's state and dgvCotes.Tag as a
                ' Boolean, and no curUser.
                frm.blnINT = rbtINT.Checked
                frm.arrCotesDetail = arrInfos(0)
                frm.arrCotesDetailPrec = arrInfos(1)
                frm.blnCotesHomeAway = Convert.ToBoolean(dgvCotes.Tag)
                frm.intDI = Convert.ToInt32(dgvTitles.Tag)
                If blnRM And arrInfos(0)(0).ToUpper = "BASKETBALL" Then frm.intDI += 6
                ' The column group picks the mode: 0 for BO, 1 for DNB, 3 for DC, 5 for HA, 6 for
                ' O/U. A column matching none of these opens the window without calling
                ' showCotesDetails.
                Select Case dgvCotes.Columns(e.ColumnIndex).Name
                Case "colBO1", "colBOX", "colBO2", "imgBO1", "imgBOX", "imgBO2" ' Cote Brute
                    frm.showCotesDetails(0, blnRM)
                Case "colDNBDom", "colDNBExt", "imgDNBDom", "imgDNBExt" ' Moins de match nul
                    frm.showCotesDetails(1, blnRM)
                Case "colDC1X", "colDCX2", "imgDC1X", "imgDCX2" ' Double Chance classiques (avec marge)
                    frm.showCotesDetails(3, blnRM)
                Case "colHAm", "colHAp", "imgHAm", "imgHAp"
                    frm.showCotesDetails(5, blnRM)
                Case "colO", "colU", "imgO", "imgU"
                    frm.showCotesDetails(6, blnRM)
                End Select
                frm.lblHour.Text = "    " & dgvTitles.Columns(0).HeaderText & " - " & dgvCotes.Rows(e.RowIndex).Cells(1).Value.ToString()
                frm.lblMatch.Text = dgvCotes.Rows(e.RowIndex).Cells(2).Value.ToString() & "    "
                frm.Show()
                frm = Nothing
            End Select
        ElseIf dgvCotes.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.Lavender And _
dgvCotes.Rows(e.RowIndex).Cells(e.ColumnIndex).Style.BackColor = couleur And _
(e.ColumnIndex = dgvCotes.Columns("colAO1").Index OrElse e.ColumnIndex = dgvCotes.Columns("colAOX").Index OrElse _
e.ColumnIndex = dgvCotes.Columns("colAO2").Index) Then
            ' The ElseIf condition admits only the three colAO columns, so the Select below always
            ' sets cote, blTempId and sTypePari.
            Dim frmSel As New frmMesSelections
            Dim sTypePari As String = String.Empty
            Dim cote As typeCote
            Dim blTempId As String = String.Empty
            Dim arrInfos As String()() = TryCast(dgvCotes.Rows(e.RowIndex).Tag, String()())
            Select Case e.ColumnIndex
                Case dgvCotes.Columns("colAO1").Index
                    cote = typeCote.cote1
                    blTempId = arrInfos(0)(idxBestBmk1)
                    sTypePari = arrInfos(0)(idxBest1)
                Case dgvCotes.Columns("colAOX").Index
                    cote = typeCote.coteX
                    blTempId = arrInfos(0)(idxBestBmkX)
                    sTypePari = arrInfos(0)(idxBestX)
                Case dgvCotes.Columns("colAO2").Index
                    cote = typeCote.cote2
                    blTempId = arrInfos(0)(idxBestBmk2)
                    sTypePari = arrInfos(0)(idxBest2)
            End Select
            ' Walks upward to the nearest LightSteelBlue row, whose cell 2 text becomes the third
            ' CoteSelection argument. A click on row 5 with such a row at 3 gives i = 3. If none
            ' is found, i stays 0.
            Dim i As Integer = 0
            For x As Integer = e.RowIndex - 1 To 0 Step -1
                If dgvCotes.Rows(x).DefaultCellStyle.BackColor = Color.LightSteelBlue Then
                    i = x
                    Exit For
                End If
            Next
            ' Arguments in order: title header, clicked row's cell 1, group row's cell 2, clicked
            ' row's cell 2, cote, clicked cell text, sTypePari, blTempId.
            frmSel.nouvelleSelection = New CoteSelection(dgvTitles.Columns(0).HeaderText, dgvCotes.Rows(e.RowIndex).Cells(1).Value.ToString(), dgvCotes.Rows(i).Cells(2).Value.ToString(), dgvCotes.Rows(e.RowIndex).Cells(2).Value.ToString(), cote, dgvCotes.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.ToString(), sTypePari, blTempId)
            ' ShowDialog blocks until the dialog closes. A form shown modally is not disposed on
            ' close, hence the explicit Dispose.
            frmSel.ShowDialog(Me)
            frmSel.Dispose()
            frmSel = Nothing
        Else
            ' Clicking a LightSteelBlue row sorts by that column's name through TriDonnees. Any
            ' other unmatched click just clears the selection.
            If dgvCotes.Rows(e.RowIndex).DefaultCellStyle.BackColor = Color.LightSteelBlue Then
                TriDonnees(dgvCotes.Columns(e.ColumnIndex).Name)
            Else
                dgvCotes.ClearSelection()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns bmp22x8light when either value is empty, the values are equal, the bookmaker
    ''' changed, or either value starts with "0". Otherwise Val decides: new "2.10" against old
    ''' "1.95" from the same bookmaker gives the up arrow. Strings that differ but parse equal, like
    ''' "1.5" and "1.50", return Nothing.
    ''' </summary>
    Private Function CompareCote(ByVal nouvelleCote As String, ByVal ancienneCote As String, ByVal nouveauBmk As String, ByVal ancienBmk As String, ByVal bmp22x8light As Bitmap) As Image
        Dim rc As Image = Nothing
        If Not String.IsNullOrEmpty(nouvelleCote) AndAlso Not String.IsNullOrEmpty(ancienneCote) AndAlso _
(nouvelleCote <> ancienneCote) AndAlso (nouveauBmk = ancienBmk) Then
            If nouvelleCote.StartsWith("0") OrElse ancienneCote.StartsWith("0") Then
                rc = bmp22x8light
            ElseIf Val(nouvelleCote) > Val(ancienneCote) Then
                rc = My.Resources._23x8up
            ElseIf Val(nouvelleCote) < Val(ancienneCote) Then
                rc = My.Resources._23x8down
            End If
        Else
            rc = bmp22x8light
        End If
        Return rc
    End Function

    ''' <summary>
    ''' Same leading-zero rule as CompareCote: "0.00" and empty input give an empty string, and
    ''' "1.85" is returned unchanged.
    ''' </summary>
    Private Function afficheCote(ByVal cote As String) As String
        If Not String.IsNullOrEmpty(cote) Then
            Return If(cote.StartsWith("0"), String.Empty, cote)
        End If
        Return String.Empty
    End Function

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Turns on scrolling when the primary screen's working area is narrower than the designed
        ' form.
        If Screen.PrimaryScreen.WorkingArea.Width < Me.Width Then
            Me.AutoScroll = True
        End If
        ' Both banner slots start hidden and blank, so only what LoadBanniere sets afterwards
        ' shows.
        pcbAdv1.Visible = False : pcbAdv2.Visible = False
        wbAds1.Visible = False : wbAds2.Visible = False
        wbAds1.DocumentText = String.Empty : wbAds2.DocumentText = String.Empty

        Dim ban1 As New clsBanniere(My.Settings.LastIdBanniereCotes1)
        ban1.LoadBanniere(wbAds1, pcbAdv1)
        Dim ban2 As New clsBanniere(My.Settings.LastIdBanniereCotes2)
        ban2.LoadBanniere(wbAds2, pcbAdv2)
        ' ban1 loads again when wbAds1 is visible and both browsers hold identical DocumentText.
        If wbAds1.Visible And wbAds1.DocumentText = wbAds2.DocumentText Then
            ban1.LoadBanniere(wbAds1, pcbAdv1)
        End If
        ' Each picture box is stacked exactly over its browser so either can occupy the banner
        ' slot.
        pcbAdv1.Top = wbAds1.Top : pcbAdv2.Top = wbAds2.Top
        pcbAdv1.Left = wbAds1.Left : pcbAdv2.Left = wbAds2.Left

        tt = New ToolTip()
        tt.SetToolTip(btnExportExcel, "Cliquez pour sauvegarder la liste sur votre ordinateur.")
        tt.SetToolTip(lblDNBOwn, "2 chances dont une avec retour mise")
        tt.SetToolTip(lblDCOwn, "Double Chance")

        dgvTitlesWidth = dgvTitles.Width
        dgvCotesWidth = dgvCotes.Width
        formWidth = Me.Width
        rbtFR.Checked = True
        ' rbt_Click is called directly with Nothing for both arguments, so it must not depend on
        ' sender or e.
        rbt_Click(Nothing, Nothing)
        ' Loaded after the grid setup. Every detail window opened from CellClick receives this
        ' table as BmkLinks.
        htBmkLinks = getBmkLinks()
    End Sub

    Private Sub btnFermer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFermer.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Handles both TextChanged and SelectedIndexChanged. Only the first two characters are kept,
    ''' and the early Return skips reassigning an unchanged hour.
    ''' </summary>
    Private Sub cboHoraire_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboHoraire.TextChanged, cboHoraire.SelectedIndexChanged
        If Not String.IsNullOrEmpty(cboHoraire.Text) Then
            If currentHour = cboHoraire.Text.Substring(0, 2) Then Return
            currentHour = cboHoraire.Text.Substring(0, 2)
        End If
    End Sub

    Private Sub lblChargement_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblChargement.TextChanged
        ' Once the text reaches five trailing dots it resets to none. The reassignment raises
        ' TextChanged again, but the new text no longer matches, so there is no loop.
        If lblChargement.Text = "Chargement en cours....." Then
            lblChargement.Text = "Chargement en cours"
        End If
    End Sub

    Private Sub btnTelecharger_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTelecharger.Click
        ' Both timers stop before reloading. Refresh repaints the button's new image immediately,
        ' before GetCotes runs.
        tmr.Stop()
        btnTelecharger.BackgroundImage = My.Resources.telechargement32x32
        btnTelecharger.Refresh()
        tmrSurebet.Stop()
        GetCotes(currentSport, currentDateValue, currentHour)
    End Sub

    ''' <summary>
    ''' Each sport label with a RoyalBlue back colour alternates between the download image and no
    ''' image on every tick. Labels in other colours are left untouched.
    ''' </summary>
    Private Sub tmr_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmr.Tick
        If lblFootball.BackColor = Color.RoyalBlue Then
            If Not lblFootball.Image Is Nothing Then
                lblFootball.Image = Nothing
            Else
                lblFootball.Image = My.Resources.telechargement20x20
            End If
        End If
        If lblHockey.BackColor = Color.RoyalBlue Then
            If Not lblHockey.Image Is Nothing Then
                lblHockey.Image = Nothing
            Else
                lblHockey.Image = My.Resources.telechargement20x20
            End If
        End If
        If lblBasketball.BackColor = Color.RoyalBlue Then
            If Not lblBasketball.Image Is Nothing Then
                lblBasketball.Image = Nothing
            Else
                lblBasketball.Image = My.Resources.telechargement20x20
            End If
        End If
        If lblHandball.BackColor = Color.RoyalBlue Then
            If Not lblHandball.Image Is Nothing Then
                lblHandball.Image = Nothing
            Else
                lblHandball.Image = My.Resources.telechargement20x20
            End If
        End If
    End Sub

    ''' <summary>
    ''' tSurebet holds row indexes converted with Convert.ToInt32. In each listed row, the three BO
    ''' cells swap fore colour between Red and Lavender. A cell in any other colour stays as it is,
    ''' so only cells already Red or Lavender blink.
    ''' </summary>
    Private Sub tmrSurebet_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrSurebet.Tick
        Dim idxColBO1 As Integer = dgvCotes.Columns("colBO1").Index
        Dim idxColBOX As Integer = dgvCotes.Columns("colBOX").Index
        Dim idxColBO2 As Integer = dgvCotes.Columns("colBO2").Index
        For x As Integer = 0 To tSurebet.Count - 1
            Dim idx As Integer = Convert.ToInt32(tSurebet(x))
            Dim cellSb As DataGridViewCell = dgvCotes.Rows(idx).Cells(idxColBO1)
            If cellSb.Style.ForeColor = Color.Red Then
                cellSb.Style.ForeColor = Color.Lavender
            ElseIf cellSb.Style.ForeColor = Color.Lavender Then
                cellSb.Style.ForeColor = Color.Red
            End If
            cellSb = Nothing
            cellSb = dgvCotes.Rows(idx).Cells(idxColBOX)
            If cellSb.Style.ForeColor = Color.Red Then
                cellSb.Style.ForeColor = Color.Lavender
            ElseIf cellSb.Style.ForeColor = Color.Lavender Then
                cellSb.Style.ForeColor = Color.Red
            End If
            cellSb = Nothing
            cellSb = dgvCotes.Rows(idx).Cells(idxColBO2)
            If cellSb.Style.ForeColor = Color.Red Then
                cellSb.Style.ForeColor = Color.Lavender
            ElseIf cellSb.Style.ForeColor = Color.Lavender Then
                cellSb.Style.ForeColor = Color.Red
            End If
            cellSb = Nothing
        Next
    End Sub

    Private Sub frmCotes_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Nothing is drawn in blnRM mode or for a future date. MouseClick applies the same date
        ' test.
        If blnRM Then Return
        If dtpDateCotes.Value.Date <= Date.Now.Date Then
            ' Angles run clockwise from the x-axis, so the slices 180–210, 210–270, 270–330 and
            ' 330–360 fill the upper half of the 100x50 ellipse at xRect, yRect.
            Dim bounds As New Rectangle(xRect, yRect, 100, 50)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.FillPie(Brushes.RoyalBlue, bounds, 180, 30)
            g.FillPie(Brushes.PaleTurquoise, bounds, 210, 60)
            g.FillPie(Brushes.Gold, bounds, 270, 60)
            g.FillPie(Brushes.Purple, bounds, 330, 30)
            ' A slice turns green when both labels bounding it are green. The first matching pair
            ' wins.
            If lbl01h.ForeColor = Color.Green AndAlso lbl06h.ForeColor = Color.Green Then
                g.FillPie(Brushes.Green, bounds, 180, 30)
            ElseIf lbl06h.ForeColor = Color.Green AndAlso lbl12h.ForeColor = Color.Green Then
                g.FillPie(Brushes.Green, bounds, 210, 60)
            ElseIf lbl12h.ForeColor = Color.Green AndAlso lbl18h.ForeColor = Color.Green Then
                g.FillPie(Brushes.Green, bounds, 270, 60)
            ElseIf lbl18h.ForeColor = Color.Green AndAlso lbl00h.ForeColor = Color.Green Then
                g.FillPie(Brushes.Green, bounds, 330, 30)
            End If
            g = Nothing
        End If
    End Sub

    Private Sub frmCotes_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseClick
        ' Each slice selects its two bounding labels, deselects the other three, repaints at once,
        ' then sets cboHoraire to 0–3. That index change raises SelectedIndexChanged, which
        ' updates currentHour.
        If dtpDateCotes.Value.Date <= Date.Now.Date Then
            If PieSliceContainsPoint(e.Location, xRect, yRect, 100, 50, 180, 30) Then 'Si je suis dans l'horloge et dans 00-06
                DisplayLabelHour(lbl01h)
                DisplayLabelHour(lbl06h)
                DisplayLabelHour(lbl12h, False)
                DisplayLabelHour(lbl18h, False)
                DisplayLabelHour(lbl00h, False)
                ' Paint is called directly with a Graphics from CreateGraphics so the green slice
                ' appears without waiting for a repaint.
                frmCotes_Paint(Nothing, New PaintEventArgs(Me.CreateGraphics, New Rectangle(xRect, yRect, 100, 50)))
                cboHoraire.SelectedIndex = 0
            ElseIf PieSliceContainsPoint(e.Location, xRect, yRect, 100, 50, 210, 60) Then 'Si je suis dans l'horloge et dans 06-12
                DisplayLabelHour(lbl06h)
                DisplayLabelHour(lbl12h)
                DisplayLabelHour(lbl18h, False)
                DisplayLabelHour(lbl00h, False)
                DisplayLabelHour(lbl01h, False)
                frmCotes_Paint(Nothing, New PaintEventArgs(Me.CreateGraphics, New Rectangle(xRect, yRect, 100, 50)))
                cboHoraire.SelectedIndex = 1
            ElseIf PieSliceContainsPoint(e.Location, xRect, yRect, 100, 50, 270, 60) Then 'Si je suis dans l'horloge et dans 12-18
                DisplayLabelHour(lbl12h)
                DisplayLabelHour(lbl18h)
                DisplayLabelHour(lbl00h, False)
                DisplayLabelHour(lbl01h, False)
                DisplayLabelHour(lbl06h, False)
                frmCotes_Paint(Nothing, New PaintEventArgs(Me.CreateGraphics, New Rectangle(xRect, yRect, 100, 50)))
                cboHoraire.SelectedIndex = 2
            ElseIf PieSliceContainsPoint(e.Location, xRect, yRect, 100, 50, 330, 30) Then 'Si je suis dans l'horloge et dans 18-00
                DisplayLabelHour(lbl18h)
                DisplayLabelHour(lbl00h)
                DisplayLabelHour(lbl01h, False)
                DisplayLabelHour(lbl06h, False)
                DisplayLabelHour(lbl12h, False)
                frmCotes_Paint(Nothing, New PaintEventArgs(Me.CreateGraphics, New Rectangle(xRect, yRect, 100, 50)))
                cboHoraire.SelectedIndex = 3
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works in polar form around the ellipse centre: the angle must fall within the slice, and the
    ''' distance must be under the ellipse radius at that angle. Both angle bounds are inclusive. A
    ''' point at exactly 270° therefore matches the 210–270 slice, because MouseClick tests it
    ''' first.
    ''' </summary>
    Private Function PieSliceContainsPoint(ByVal point As PointF, ByVal xBoundingRectangle As Integer, ByVal yBoundingRectangle As Integer, ByVal widthBoundingRectangle As Integer, ByVal heightBoundingRectangle As Integer, ByVal startAngle As Integer, ByVal sweepAngle As Integer) As Boolean
        ' Compute the rectangle's center and radii.
        Dim cx As Double = widthBoundingRectangle / 2.0
        Dim rx As Double = cx
        Dim cy As Double = heightBoundingRectangle / 2.0
        Dim ry As Double = cy

        ' Translate to center the bounding rect at the origin.
        Dim X As Double = point.X - xBoundingRectangle - cx
        ' VB names are case-insensitive, so the x and y used below are these same X and Y
        ' variables.
        Dim Y As Double = point.Y - yBoundingRectangle - cy

        ' Compute the arc's angle.
        Dim theta As Double = Math.Atan2(y, x)
        ' Atan2 returns -π..π. Adding 2π maps it to 0..2π. With screen Y pointing down, the angle
        ' grows clockwise, matching FillPie.
        If theta < 0 Then theta += 2 * Math.PI

        ' Return False if the angle is not in the arc.
        Dim xTheta As Double = theta * 180 / Math.PI
        If xTheta < startAngle OrElse xTheta > startAngle + sweepAngle Then
            Return False
        End If

        ' See if the point is inside the ellipse.
        Dim dist As Double = Math.Sqrt(y * y + x * x)
        Dim ax As Double = rx * rx
        Dim ay As Double = ry * ry
        Dim ct As Double = Math.Cos(theta)
        Dim st As Double = Math.Sin(theta)
        ' Ellipse radius at angle θ is rx·ry/√(ry²cos²θ + rx²sin²θ). For a 100x50 box and a point
        ' 20 px straight above the centre, θ = 270° gives radius 25 > 20, so the point is inside.
        Dim radius As Double = ry * rx / Math.Sqrt(ay * ct * ct + ax * st * st)
        Return radius > dist
    End Function

    ''' <summary>
    ''' The green colour set here is what Paint tests, so label colour doubles as the clock's
    ''' selection state.
    ''' </summary>
    Private Sub DisplayLabelHour(ByVal lbl As Label, Optional ByVal blnSelected As Boolean = True)
        If blnSelected Then
            lbl.ForeColor = Color.Green
            lbl.Font = New Font(lbl.Font, FontStyle.Bold)
        Else
            lbl.ForeColor = Color.Black
            lbl.Font = New Font(lbl.Font, FontStyle.Regular)
        End If
    End Sub

End Class
