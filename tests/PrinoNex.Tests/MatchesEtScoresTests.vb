''' <summary>
''' Matches and scores (frmMatchesEtScores) on the files the FTP stand-in serves from stubs/ftp:
''' the daily files of 2026-12-01 … 2026-12-07 and the monthly reports of November 2026.
''' </summary>
Public Class MatchesEtScoresTests
    Inherits ProgramTest

    ''' <summary>
    ''' Without a day, the form is returned unshown, for the monthly tests that call AfficheRM
    ''' before Show. With a day, it is shown and the picker set. Date is a value type, so Nothing
    ''' here means its default value, and passing that value acts like passing none.
    ''' </summary>
    Private Shared Function Ouvre(Optional ByVal jour As Date = Nothing) As frmMatchesEtScores
        Dim user As New clsUser
        user.initTrace()
        Dim frm As New frmMatchesEtScores With {.curUser = user}
        If jour = Nothing Then Return frm
        frm.Show()
        frm.dtpDateMatches.Value = jour
        Return frm
    End Function

    ''' <summary>Clicks a sport label as a user does.</summary>
    Private Shared Sub Clique(ByVal lbl As Label)
        ' Looking OnClick up on Control finds it whatever the label's type, and Invoke still runs
        ' any override.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(lbl, {EventArgs.Empty})
    End Sub

    Private Shared Function Ligne(ByVal frm As frmMatchesEtScores, ByVal i As Integer) As String
        ' Joins the values of the visible columns with "|", so an empty cell gives an empty field,
        ' like the missing OT at the end of a hockey line.
        Return String.Join("|", frm.dgvMatchesEtScores.Rows(i).Cells.Cast(Of DataGridViewCell).Where(Function(c) c.OwningColumn.Visible).Select(Function(c) c.Value))
    End Function

    <Fact>
    Public Sub FromTheMenu_ThePickedDayShowsItsFootballMatches()
        Dim user As New clsUser
        user.initTrace()
        Using menu As New frmMenuActualitesSports With {.curUser = user}
            menu.Show()
            ' Leaving Using closes the menu, but the window its button opened stays in OpenForms.
            ' Single needs exactly one such window.
            menu.btnMatchesEtScores.PerformClick()
        End Using
        Using frm As frmMatchesEtScores = Application.OpenForms.OfType(Of frmMatchesEtScores).Single(), drv As New ModalDriver
            drv.OnMessageBox() ' closes "Pas de matches" should the picked day be lost
            frm.dtpDateMatches.Value = New Date(2026, 12, 5)
            Clique(frm.lblFootball)
            Assert.Equal(3, frm.dgvMatchesEtScores.RowCount)
            Assert.Equal("13:30|Premier League|Brighton & Hove Albion|Tottenham|1-0|2-2", Ligne(frm, 0))
            Assert.Equal("21:00|Ligue 1|Olympique de Marseille|Stade Rennais|2-0|3-1", Ligne(frm, 2))
            Assert.Equal("3 matchs", frm.lblNbMatchs.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SportColumns_HockeyPeriodsAndOT_BasketballOTLast_HandballTwoLayouts()
        Using frm = Ouvre(New Date(2026, 12, 5)), drv As New ModalDriver
            drv.OnMessageBox()
            Clique(frm.lblHockey)
            ' Three periods, then the final score, then OT. The second match has no OT and ends in
            ' an empty field.
            Assert.Equal("01:00|NHL|Toronto Maple Leafs|Ottawa Senators|2-1|1-1|0-1|3-3|4-3", Ligne(frm, 0))
            Assert.Equal("04:00|NHL|Vegas Golden Knights|Los Angeles Kings|1-0|1-2|2-0|4-2|", Ligne(frm, 1))
            Clique(frm.lblBasketball)
            ' OT is the last column; the second match, with no OT, ends empty.
            Assert.Equal("03:00|NBA|Miami Heat|Chicago Bulls|30-22|52-49|99-99|108-105", Ligne(frm, 0))
            Assert.Equal("04:00|NBA|Denver Nuggets|Phoenix Suns|33-27|61-55|118-109|", Ligne(frm, 1))
            Clique(frm.lblHandball)
            ' The Bundesliga row fills only the first of the two middle columns, the Starligue row
            ' fills both.
            Assert.Equal("18:00|Bundesliga|Flensburg|Magdebourg|13-14||28-30", Ligne(frm, 0))
            Assert.Equal("20:00|Starligue|Paris SG|Toulouse|18-13|17-15|35-28", Ligne(frm, 1))
        End Using
    End Sub

    <Fact>
    Public Sub DayWithoutFileOrWithAnEmptyOne_SaysSoAndLeavesTheGridEmpty()
        Using frm = Ouvre(New Date(2026, 11, 20)), drv As New ModalDriver
            drv.OnMessageBox()
            Clique(frm.lblFootball)
            Assert.Equal({"MessageBoxForm"}, drv.Seen)
            Assert.Equal(0, frm.dgvMatchesEtScores.RowCount)
            ' The loading text is hidden again after the refusal.
            Assert.False(frm.lblChargement.Visible)

            ' 7 December: an empty file. The error is shown and the grid shows again, empty.
            frm.dtpDateMatches.Value = New Date(2026, 12, 7)
            drv.OnMessageBox()
            Clique(frm.lblFootball)
            Assert.Equal({"MessageBoxForm", "MessageBoxForm"}, drv.Seen)
            Assert.True(frm.dgvMatchesEtScores.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub MonthlyReport_ShowsEachMatchWithItsDay()
        Using frm = Ouvre()
            ' Takes the sport code, month, year and region, and is called before Show. The worker
            ' then fills the grid.
            frm.AfficheRM("F", "11", "2026", "FR")
            frm.Show()
            Assert.True(ModalDriver.PumpUntil(Function() Not frm.bgw.IsBusy))
            Assert.Equal("Mois de nov. 2026", frm.lblRM.Text)
            Assert.Equal(5, frm.dgvMatchesEtScores.RowCount)
            ' Each report row starts with its weekday.
            Assert.Equal("dim. 01|21:00|Ligue 1|Paris SG|Olympique Lyonnais|2-0|3-1", Ligne(frm, 0))
            Assert.Equal("dim. 29|15:00|Ligue 1|RC Strasbourg|Stade Brestois|0-1|2-2", Ligne(frm, 4))
            Assert.False(frm.tmrRM.Enabled OrElse frm.lblChargement.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Export_WritesTheShownMatchesAsCsv()
        Dim dossier As String = Path.Combine(Path.GetTempPath(), "prinonex-matches")
        If Directory.Exists(dossier) Then Directory.Delete(dossier, True)
        Dim nom As String = Nothing
        Using frm = Ouvre(), drv As New ModalDriver
            frm.AfficheRM("HO", "11", "2026", "INT")
            frm.Show()
            Assert.True(ModalDriver.PumpUntil(Function() Not frm.bgw.IsBusy))
            drv.OnForm(Of frmExportExcel)(Sub(f)
                                              ' Read before the folder is changed. The proposed
                                              ' name is the sport and today's date, not the
                                              ' report's month.
                                              nom = f.txtNomFichier.Text
                                              f.txtDossier.Text = dossier
                                              f.btnEnregistrer.PerformClick()
                                              f.btnAnnuler.PerformClick()
                                          End Sub)
            frm.btnExportExcel.PerformClick()
        End Using
        Assert.Equal("HOCKEY " & Date.Today.ToString("dd-MM-yyyy"), nom)
        ' Split on CRLF with nothing dropped, so each line keeps its index.
        Dim lignes() As String = File.ReadAllText(Path.Combine(dossier, nom & ".csv")).Split({vbCrLf}, StringSplitOptions.None)
        Assert.Equal("Jour;Heure;Ligue;Equipe 1;Equipe 2;Sc. P1;Sc. P2;Sc. P3;Sc. Final;Sc. OT", lignes(0))
        ' Period and final scores are written with a leading apostrophe, and the OT score without
        ' one.
        Assert.Equal("mar. 03;01:00;NHL;Montreal Canadiens;Toronto Maple Leafs;'1-1;'0-0;'1-1;'2-2;3-2", lignes(1))
        Assert.Equal("sam. 21;01:00;NHL;New York Rangers;Boston Bruins;'0-1;'1-0;'0-2;'1-3;", lignes(3))
    End Sub

    <Fact>
    Public Sub MonthlyReport_FailedDownloadStopsTheLoadingText()
        Using frm = Ouvre(), drv As New ModalDriver
            drv.OnForm(Of frmMessageBox)(Sub(f) f.Close())
            frm.AfficheRM("F", "10", "2026", "FR")
            frm.Show()
            Assert.True(ModalDriver.PumpUntil(Function() Not frm.bgw.IsBusy))
            Assert.Equal({"frmMessageBox"}, drv.Seen)
            Assert.Equal(0, frm.dgvMatchesEtScores.RowCount)
            ' After the failed download there are no rows, and both the timer and the loading text
            ' are off.
            Assert.False(frm.tmrRM.Enabled OrElse frm.lblChargement.Visible)
        End Using
    End Sub

End Class
