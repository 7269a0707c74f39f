''' <summary>
''' The statistics window over the shipped week 2026-12-01 … 2026-12-07 (stubs/ftp, daily predictions
''' files). Expected figures are counted by hand from those files: settled lines only.
''' </summary>
Public Class StatistiquesTests
    Inherits ProgramTest

    Private Shared Sub Souris(ByVal ctl As Control, ByVal evenement As String, Optional ByVal x As Integer = 5, Optional ByVal y As Integer = 5)
        GetType(Control).GetMethod(evenement, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ctl, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    ''' <summary>Clicks a sport label over the period and waits for the figures.</summary>
    Private Shared Sub Charge(ByVal frm As frmStatistiques, ByVal sport As Label, ByVal debut As Date, ByVal fin As Date)
        frm.dtpDebut.Value = debut
        frm.dtpFin.Value = fin
        ModalDriver.Click(sport)
        Assert.True(ModalDriver.PumpUntil(Function() Not frm.lblChargement.Visible))
    End Sub

    Private Shared Function Ligne(ByVal frm As frmStatistiques, ByVal rang As Integer) As String
        Return String.Join("|", Enumerable.Range(1, 5).Select(Function(c) frm.tlpParCategorie.GetControlFromPosition(c, rang).Text))
    End Function

    Private Shared Function P(ByVal x As Double) As String
        Return String.Format("{0:p}", x)
    End Function

    <Fact>
    Public Sub Sport_CountsTheSettledLinesOfThePeriodPerCategory()
        Dim user As New clsUser
        user.initTrace()
        Using frm As New frmStatistiques With {.curUser = user}
            frm.Show()
            ' France, DNB, FOOTBALL: 38 settled lines, 17 G, 11 DRAW, 10 P.
            Charge(frm, frm.lblFootball, New Date(2026, 12, 1), New Date(2026, 12, 7))
            Assert.Equal({"38", "17", "11", "10"}, {frm.lblValeurNbPronostics.Text, frm.lblValeurGagnantToutesCategories.Text, frm.lblValeurRembourseToutesCategories.Text, frm.lblValeurPerdantToutesCategories.Text})
            Assert.Equal({P(17 / 38), P(11 / 38), P(10 / 38), P(28 / 38)}, {frm.lblPourcentGagnantToutesCategories.Text, frm.lblPourcentRembourseToutesCategories.Text, frm.lblPourcentPerdantToutesCategories.Text, frm.lblPourcentGlobalToutesCategories.Text})
            Assert.EndsWith(P(17 / 27), frm.lblGagnantHorsDraw.Text)
            Assert.Equal("7|5|1|1|" & P(6 / 7), Ligne(frm, 0))
            Assert.Equal("8|2|3|3|" & P(5 / 8), Ligne(frm, 2))
            Assert.Equal("0|0|0|0|", Ligne(frm, 6))
            Assert.True(frm.tlpToutesCategories3.Visible)

            ' Double chance, TOUS, a day without a file at each end: the figures are replaced and
            ' the R and Global columns collapse.
            frm.rbtDC.Checked = True
            Charge(frm, frm.lblAll, New Date(2026, 11, 30), New Date(2026, 12, 8))
            Assert.Equal({"145", "99", "0", "46"}, {frm.lblValeurNbPronostics.Text, frm.lblValeurGagnantToutesCategories.Text, frm.lblValeurRembourseToutesCategories.Text, frm.lblValeurPerdantToutesCategories.Text})
            Assert.Equal("17|11|0|6|" & P(11 / 17), Ligne(frm, 0))
            Assert.Equal("3|2|0|1|" & P(2 / 3), Ligne(frm, 6))
            Assert.EndsWith(P(99 / 145), frm.lblGagnantHorsDraw.Text)
            Assert.False(frm.tlpToutesCategories3.Visible)
            Assert.Equal({218.0F, 0, 218.0F, 0}, {2, 3, 4, 5}.Select(Function(c) frm.tlpParCategorie.ColumnStyles(c).Width))

            ' International (attestation saved), winner: the file has no type in its name; DNB
            ' gives the columns back.
            PrinoNex.My.MySettings.Default.InternationalLocationAttestation = True
            PrinoNex.My.MySettings.Default.SaveInternationalLocationAttestation = True
            Try
                frm.rbtINT.Checked = True
                frm.rbtDNB.Checked = True
                Charge(frm, frm.lblFootball, New Date(2026, 12, 1), New Date(2026, 12, 7))
            Finally
                PrinoNex.My.MySettings.Default.InternationalLocationAttestation = False
                PrinoNex.My.MySettings.Default.SaveInternationalLocationAttestation = False
            End Try
            Assert.Equal({"39", "16", "8", "15"}, {frm.lblValeurNbPronostics.Text, frm.lblValeurGagnantToutesCategories.Text, frm.lblValeurRembourseToutesCategories.Text, frm.lblValeurPerdantToutesCategories.Text})
            Assert.True(frm.tlpToutesCategories3.Visible)
            Assert.Equal({109.0F, 109.0F, 109.0F, 109.0F}, {2, 3, 4, 5}.Select(Function(c) frm.tlpParCategorie.ColumnStyles(c).Width))
        End Using
    End Sub

    <Fact>
    Public Sub Category_ShowsItsPieAndAClickedSliceExplodesThenCollapses()
        Dim user As New clsUser
        user.initTrace()
        Using frm As New frmStatistiques With {.curUser = user}
            frm.Show()
            Charge(frm, frm.lblFootball, New Date(2026, 12, 1), New Date(2026, 12, 7))
            ' The chart icon follows the mouse over the category names.
            Souris(frm.lblNomCat2, "OnMouseMove")
            Souris(frm.lblNomCat1, "OnMouseMove")
            Assert.Equal({True, False}, {frm.lblNomCat1.Image IsNot Nothing, frm.lblNomCat2.Image IsNot Nothing})
            ' Category G has no settled match: no pie.
            Souris(frm.lblNomCat7, "OnMouseClick")
            Assert.False(frm.pnlChart.Visible)

            ' Category A: 5 G, 1 R, 1 P.
            Souris(frm.lblNomCat1, "OnMouseClick")
            Assert.True(frm.pnlChart.Visible)
            Assert.False(frm.lblMsg1.Visible)
            Dim ch As Object = frm.pnlChart.Controls.OfType(Of dordaTo.dordaToPie).Single().Controls(0)
            Dim points As Object = ch.Series(0).Points
            Assert.Equal({"Gagnants 83%", "Perdants 17%", "Global 86%"}, Enumerable.Range(0, CInt(points.Count)).Select(Function(i) points(i).LegendText & " " & points(i).Label))

            ' A click on slice 0 (as the last paint drew it) explodes it, a second one collapses it.
            Dim clicSurG = Sub()
                               CType(ch, Control).Refresh()
                               Dim pt As Point = Enumerable.Range(0, 280 * 150).Select(Function(i) New Point(i Mod 280, i \ 280)) _
                                   .First(Function(q) ch.HitTest(q.X, q.Y).ChartElementType.ToString = "DataPoint" AndAlso ch.HitTest(q.X, q.Y).PointIndex = 0)
                               Souris(CType(ch, Control), "OnMouseDown", pt.X, pt.Y)
                           End Sub
            clicSurG()
            Assert.Equal("Exploded=true", points(0).CustomProperties)
            clicSurG()
            Assert.Equal("", points(0).CustomProperties)

            ' 6 December, category A: one refund, no winner and no loser.
            Charge(frm, frm.lblFootball, New Date(2026, 12, 6), New Date(2026, 12, 6))
            Souris(frm.lblNomCat1, "OnMouseClick")
            ch = frm.pnlChart.Controls.OfType(Of dordaTo.dordaToPie).Single().Controls(0)
            points = ch.Series(0).Points
            Assert.Equal({"Gagnants 0%", "Perdants 0%", "Global 100%"}, Enumerable.Range(0, CInt(points.Count)).Select(Function(i) points(i).LegendText & " " & points(i).Label))

            ' Double chance has no Global slice. Category A: 4 G, 3 P.
            frm.rbtDC.Checked = True
            Charge(frm, frm.lblFootball, New Date(2026, 12, 1), New Date(2026, 12, 7))
            Souris(frm.lblNomCat1, "OnMouseClick")
            ch = frm.pnlChart.Controls.OfType(Of dordaTo.dordaToPie).Single().Controls(0)
            points = ch.Series(0).Points
            Assert.Equal({"Gagnants 57%", "Perdants 43%"}, Enumerable.Range(0, CInt(points.Count)).Select(Function(i) points(i).LegendText & " " & points(i).Label))

            frm.btnFermerChart.PerformClick()
            Assert.False(frm.pnlChart.Visible)
            Assert.Empty(frm.pnlChart.Controls.OfType(Of dordaTo.dordaToPie))
        End Using
    End Sub

End Class
