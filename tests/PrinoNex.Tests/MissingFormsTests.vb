''' <summary>
''' Exercises three windows through their controls: the predictions export dialog, the calculator
''' menu and the own-odds detail windows for draw-no-bet and double chance. The export test queues a
''' ModalDriver step before clicking the export button, so the modal frmExportExcel is filled in,
''' saved and closed from the driver's timer while the click blocks. The values the step captures
''' are asserted only after the Using block ends. The other two tests build their forms with public
''' fields set, then inspect grids, images and container controls after Show or a click.
''' </summary>
Public Class MissingFormsTests
    Inherits ProgramTest

    <Fact>
    Public Sub Export_WritesTheCallersRowsAsCsv()
        ' A fixed temp folder is deleted first, so the CSV read at the end can only come from this
        ' run.
        Dim dossier As String = Path.Combine(Path.GetTempPath(), "prinonex-export")
        If Directory.Exists(dossier) Then Directory.Delete(dossier, True)
        ' These are filled inside the driver step, because the dialog has already closed by the
        ' time the asserts run.
        Dim message As String = Nothing, nom As String = Nothing, proposé As String = Nothing
        Dim user As New clsUser
        user.initTrace()
        Using frm As New frmPronostics With {.curUser = user}, drv As New ModalDriver
            ' The step is queued before the click that opens the dialog. It reads the proposed
            ' name and folder before overwriting the folder, then cancels last so the dialog
            ' closes and the export click can return.
            drv.OnForm(Of frmExportExcel)(Sub(f)
                                              nom = f.txtNomFichier.Text
                                              proposé = f.txtDossier.Text
                                              f.txtDossier.Text = dossier
                                              f.btnEnregistrer.PerformClick()
                                              message = f.lblMessage.Text
                                              f.btnAnnuler.PerformClick()
                                          End Sub)
            frm.Show()
            ' The picked day sets the proposed file name, in dd-MM-yyyy form after a space, with
            ' nothing before the space in this form.
            frm.dtpDatePronostics.Value = New Date(2026, 12, 5)
            ' The nine cells are added straight to the grid, so the export writes exactly this one
            ' row.
            frm.dgvPronostics.Rows.Add("FOOTBALL", "5", "20:45", "Ligue 1", "Paris SG - Lyon", "1.55", "Domicile", "BET365", "A")
            frm.btnExportExcel.PerformClick()
        End Using
        Assert.Equal(" 05-12-2026", nom)
        Assert.EndsWith("pronostics", proposé)
        Dim fichier As String = Path.Combine(dossier, " 05-12-2026.csv")
        Assert.Equal("Fichier enregistré : " & fichier, message)
        ' Splitting on CrLf gives exactly two pieces: the header, then the one data row, which
        ' ends in a CR with no CrLf after it.
        Dim lignes() As String = File.ReadAllText(fichier, Text.Encoding.UTF8).Split({vbCrLf}, StringSplitOptions.None)
        Assert.Equal(2, lignes.Length)
        ' Each value is written with a leading apostrophe, and the values are separated by
        ' semicolons.
        Assert.Equal("'FOOTBALL;'5;'20:45;'Ligue 1;'Paris SG - Lyon;'1.55;'Domicile;'BET365;'A" & vbCr, lignes(1))
        ' The file starts with the UTF-8 byte order mark EF BB BF.
        Assert.Equal({&HEF, &HBB, &HBF}, File.ReadAllBytes(fichier).Take(3).Select(Function(b) CInt(b)).ToArray())
    End Sub

    <Fact>
    Public Sub CalculatorMenu_PutsTheChosenCalculatorIntoTheContainer()
        ' With an install date of today, the menu shows no shop link, as checked below.
        PrinoNex.My.MySettings.Default.DateInstall = Date.Today
        Dim user As New clsUser
        user.initTrace()
        Using container As New frmContainer With {.curUser = user}
            container.Show()
            Dim menu As New frmMenuCalculateur With {.curUser = user, .frmParent = container}
            menu.Show()
            Assert.False(menu.lklBoutique.Visible)
            Assert.NotNull(menu.pcbCalc7.Image)
            ' The click puts exactly one ucMiniRisque into the container, with its Tag set to this
            ' string, and disposes the menu.
            menu.btnCalc7.PerformClick()
            Dim uc As ucMiniRisque = container.Controls.OfType(Of ucMiniRisque).Single()
            Assert.Equal("Optimisationmise1Gagnant1rembo|optimisation_mise", uc.Tag)
            Assert.True(menu.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub OwnDetails_ShowTheOwnOddsTheirSplitAndTheBestOddsBehindThem()
        ' The asserts show how the fields of this line meet in the grid: 2.25 BETCLIC on 1, 3.50
        ' UNIBET on X and 3.60 WINAMAX on 2, beside the own odds 1.61 and 2.56 and their splits
        ' 61/39 and 49/51.
        Dim ligne As String = "20:45|Marseille - Lyon|France|Ligue 1|2.10|3.30|3.40|2.25|BETCLIC|3.50|UNIBET|3.60|WINAMAX|NON|1.60|BET365|2.45|PINNACLE|1.61|2.56|61/39|49/51|1.28|BWIN|1.70|BET365|1.34|1.75|61|39|51|49|HANDICAP|-0.5|2.24|PINNACLE|1.72|PINNACLE|"
        ' The previous line differs only in the own home odds, 1.58 against 1.61, so that row has
        ' a change to show in cell 2.
        Dim prec As String = ligne.Replace("|1.61|2.56|", "|1.58|2.56|")
        ' Only BETCLIC has a link in this table.
        Dim links As New Hashtable From {{"BETCLIC", "http://bookmaker.example/BETCLIC"}}
        Using dnb As New frmCotesDetailsDNBOwn With {.BmkLinks = links, .arrCotesDetail = ligne.Split("|"c), .arrCotesDetailPrec = prec.Split("|"c)}
            dnb.showCotesDetails(False)
            dnb.Show()
            ' Rows two pixels high or less are left out, and each kept row is reduced to cells 0,
            ' 1, 3 and 5.
            Dim rows = dnb.dgvCotesDetails.Rows.Cast(Of DataGridViewRow).Where(Function(r) r.Height > 2).Select(Function(r) r.Cells(0).Value & "|" & r.Cells(1).Value & "|" & r.Cells(3).Value & "|" & r.Cells(5).Value).ToList()
            ' The own home split of 61 / 39 is carried onto the rows behind it: BETCLIC on 1 at 61
            ' % and UNIBET on X at 39 %.
            Assert.Contains("Domicile, X remboursé||1.61|61 / 39", rows)
            Assert.Contains("BETCLIC|1|2.25|61 %", rows)
            Assert.Contains("UNIBET|X|3.50|39 %", rows)
            Assert.Contains("Extérieur, X remboursé||2.56|49 / 51", rows)
            Assert.Contains("WINAMAX|2|3.60|49 %", rows)
            Assert.True(dnb.lblDNBOwn.Visible)
            Dim own = dnb.dgvCotesDetails.Rows.Cast(Of DataGridViewRow).First(Function(r) "Domicile, X remboursé".Equals(r.Cells(0).Value))
            Assert.Same(PrinoNex.My.Resources.Resources._23x8up.GetType, own.Cells(2).Value.GetType)
        End Using
        ' Here the previous line is the same as the current one, so no odds have changed.
        Using dc As New frmCotesDetailsDCOwn With {.BmkLinks = links, .arrCotesDetail = ligne.Split("|"c), .arrCotesDetailPrec = ligne.Split("|"c)}
            dc.showCotesDetails(False)
            Dim rows = dc.dgvCotesDetails.Rows.Cast(Of DataGridViewRow).Where(Function(r) r.Height > 2).Select(Function(r) r.Cells(0).Value & "|" & r.Cells(1).Value & "|" & r.Cells(3).Value & "|" & r.Cells(5).Value).ToList()
            Assert.Contains("Double chance 1X||1.34|61 / 39", rows)
            ' In this window the same UNIBET X row carries 51 %, taken from the X2 split, where
            ' the draw-no-bet window gave it 39 %.
            Assert.Contains("Double chance X2||1.75|51 / 49", rows)
            Assert.Contains("UNIBET|X|3.50|51 %", rows)
        End Using
    End Sub

End Class
