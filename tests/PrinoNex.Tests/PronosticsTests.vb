''' <summary>
''' Predictions (frmPronostics), their details (frmPronosDetails), results (frmResultats) and the
''' monthly predictions report, on the files the FTP stand-in serves (stubs/ftp).
''' </summary>
Public Class PronosticsTests
    Inherits ProgramTest

    ''' <summary>
    ''' Sets the current cell, then calls the protected OnCellClick through reflection, so the
    ''' form's CellClick handler runs as if the cell had been clicked.
    ''' </summary>
    Private Shared Sub ClicCellule(ByVal dgv As DataGridView, ByVal col As String, ByVal row As Integer)
        dgv.CurrentCell = dgv.Rows(row).Cells(col)
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dgv, {New DataGridViewCellEventArgs(dgv.Columns(col).Index, row)})
    End Sub

    ''' <summary>
    ''' Only visible cells are joined, so hidden columns are left out of the asserted strings.
    ''' </summary>
    Private Shared Function Ligne(ByVal r As DataGridViewRow) As String
        Return String.Join("|", r.Cells.Cast(Of DataGridViewCell).Where(Function(c) c.Visible).Select(Function(c) c.Value))
    End Function

    ''' <summary>
    ''' Queues a frmCheck step that attests and chooses whether the attestation is saved. It must be
    ''' queued before the action that shows frmCheck, and it returns the driver so more steps can
    ''' follow.
    ''' </summary>
    Private Shared Function Attester(ByVal drv As ModalDriver, ByVal enregistrer As Boolean) As ModalDriver
        Return drv.OnForm(Of frmCheck)(Sub(f)
                                           f.chkAttest.Checked = True
                                           f.chkSaveAttest.Checked = enregistrer
                                           ModalDriver.Click(f.lblContinue)
                                       End Sub)
    End Function

    ''' <summary>
    ''' Both attestation settings are reset, so the first International choice always shows
    ''' frmCheck. The caller owns the shown form and disposes it through Using.
    ''' </summary>
    Private Shared Function Pronostics() As frmPronostics
        PrinoNex.My.MySettings.Default.InternationalLocationAttestation = False
        PrinoNex.My.MySettings.Default.SaveInternationalLocationAttestation = False
        Dim user As New clsUser
        user.initTrace()
        Dim frm As New frmPronostics With {.curUser = user}
        frm.Show()
        Return frm
    End Function

    <Fact>
    Public Sub PickedDay_ShowsItsPredictions_AndADayWithoutFileSaysSo()
        Using drv As New ModalDriver, frm As frmPronostics = Pronostics()
            ' Only the day without a file consumes this message-box step: Seen still holds a
            ' single entry after the second day, so the first day showed no message box.
            drv.OnMessageBox()
            frm.dtpDatePronostics.Value = New Date(2026, 12, 5)
            ModalDriver.Click(frm.lblFootball)
            Assert.Equal(7, frm.dgvPronostics.RowCount)
            Assert.Equal("15:00|Ligue 2|Rodez - Bastia|1.52|Dom.|Pari Composé|C", Ligne(frm.dgvPronostics.Rows(0)))
            ' The results button is enabled after a day loads and disabled again when the day has
            ' no file.
            Assert.True(frm.btnResultats.Enabled)

            frm.dtpDatePronostics.Value = New Date(2026, 11, 20)
            ModalDriver.Click(frm.lblFootball)
            Assert.Equal({"MessageBoxForm"}, drv.Seen)
            Assert.Equal(0, frm.dgvPronostics.RowCount)
            Assert.False(frm.btnResultats.Enabled)

            ' 8 December: an empty file. The error is shown and the grid shows again, empty.
            frm.dtpDatePronostics.Value = New Date(2026, 12, 8)
            ' A second step is queued for the error that the empty file raises.
            drv.OnMessageBox()
            ModalDriver.Click(frm.lblFootball)
            Assert.Equal({"MessageBoxForm", "MessageBoxForm"}, drv.Seen)
            Assert.True(frm.dgvPronostics.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub FileName_FollowsMarketTypeAndSport_AndASavedAttestationSkipsTheCheck()
        ' The Finally block restores the attestation settings, because a saved attestation would
        ' stop frmCheck from appearing in later tests that share the settings object.
        Try
            Using drv As New ModalDriver, frm As frmPronostics = Pronostics()
                frm.dtpDatePronostics.Value = New Date(2026, 12, 3)
                ' Index 1 makes the file name pronosDC. With the national choice left on, the name
                ' also gets an fr_ prefix. The grid's Tag holds the path that was loaded.
                frm.cboTypePronostic.SelectedIndex = 1
                ModalDriver.Click(frm.lblHockey)
                Assert.EndsWith("\fr_Hockey_pronosDC_20261203.txt", frm.dgvPronostics.Tag.ToString)
                Assert.Equal("13:30|Ligue Magnus|Gap - Rouen|1.22|1X|Pari Composé|C", Ligne(frm.dgvPronostics.Rows(0)))

                ' This step is queued before switching to International, so the first
                ' International load is attested and saved.
                Attester(drv, True)
                frm.rbtINT.Checked = True
                ' Index 2 gives the plain pronos file name and renames the prediction column to
                ' Index.
                frm.cboTypePronostic.SelectedIndex = 2
                ModalDriver.Click(frm.lblBasketball)
                Assert.EndsWith("\Basketball_pronos_20261203.txt", frm.dgvPronostics.Tag.ToString)
                Assert.Equal("Index", frm.dgvPronostics.Columns("colPronostic").HeaderText)
                Assert.Equal("16:15|NBA|Bucks - Knicks|2.05|1|C", Ligne(frm.dgvPronostics.Rows(0)))

                frm.cboTypePronostic.SelectedIndex = 1
                ModalDriver.Click(frm.lblHandball)
                Assert.EndsWith("\Handball_pronosDC_20261203.txt", frm.dgvPronostics.Tag.ToString)
                Assert.Equal(4, frm.dgvPronostics.RowCount)
                ' Only one frmCheck appeared: the saved attestation let the handball load go
                ' through without asking.
                Assert.Equal({"frmCheck"}, drv.Seen)
            End Using
        Finally
            PrinoNex.My.MySettings.Default.InternationalLocationAttestation = False
            PrinoNex.My.MySettings.Default.SaveInternationalLocationAttestation = False
        End Try
    End Sub

    <Fact>
    Public Sub Bookmakers_AComposedBetOpensItsDetails_AnotherOpensItsLink()
        ' The link a click opens is expected in the file named by BROWSER_LOG. Any earlier file is
        ' deleted, so the file appearing marks this click.
        Dim log As String = Path.Combine(Path.GetTempPath(), "prinonex-browser-pronostics.log")
        File.Delete(log)
        Environment.SetEnvironmentVariable("BROWSER_LOG", log)
        Using drv As New ModalDriver, frm As frmPronostics = Pronostics()
            ' The attestation is not saved here.
            Attester(drv, False)
            frm.rbtINT.Checked = True
            frm.dtpDatePronostics.Value = New Date(2026, 12, 5)
            ModalDriver.Click(frm.lblFootball)

            ' Row 1 holds a composed bet, so clicking its bookmaker opens the details window
            ' instead of a link. That window is already open when the click returns.
            ClicCellule(frm.dgvPronostics, "colBookmaker", 1)
            Dim details As frmPronosDetails = Application.OpenForms.OfType(Of frmPronosDetails).Single()
            Assert.Equal("Gagnant ou Retour sur Mise Ext.", details.dgvTitles.Columns(0).HeaderText)
            Assert.Equal("    05/12/2026 - 16:15", details.lblHour.Text)
            Dim rows = details.dgvPronosDetails.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))).ToList()
            Assert.Contains("BETCLIC|2|2.30|58 %|1.37", rows)
            Assert.Contains("BETCLIC|X|3.19|42 %|1.37", rows)

            ' Row 0 names a single bookmaker, so the click opens its link. The file may appear
            ' later, so the message loop is pumped until it does.
            ClicCellule(frm.dgvPronostics, "colBookmaker", 0)
            Assert.True(ModalDriver.PumpUntil(Function() File.Exists(log)))
            Assert.Equal("http://bookmaker.example/UNIBET", File.ReadAllText(log).Trim())
        End Using
    End Sub

    <Fact>
    Public Sub Archives_ShowTheSettledResultsOfTheShownDay()
        Using drv As New ModalDriver, frm As frmPronostics = Pronostics()
            frm.dtpDatePronostics.Value = New Date(2026, 12, 7)
            ModalDriver.Click(frm.lblFootball)
            frm.btnResultats.PerformClick()
            Dim res As frmResultats = Application.OpenForms.OfType(Of frmResultats).Single()
            Assert.Equal(4, res.dgvResultats.RowCount)
            ' Four settled lines: 1 won, 1 refunded and 2 lost. The global rate counts won plus
            ' refunded, so (1 + 1) / 4 = 50 %.
            Assert.Equal({"4", "1", "1", "2"}, {res.lblValeurNbPronostics.Text, res.lblValeurGagnantToutesCategories.Text, res.lblValeurRembourseToutesCategories.Text, res.lblValeurPerdantToutesCategories.Text})
            Assert.Equal(String.Format("{0:p}", 0.5), res.lblPourcentGlobalToutesCategories.Text)
            Assert.Equal({"2", "1", "0", "1"}, {res.lblNbCategorie4.Text, res.lblGCategorie4.Text, res.lblRCategorie4.Text, res.lblPCategorie4.Text})
        End Using
    End Sub

    <Fact>
    Public Sub Results_CountSettledLinesByCategory_InEachLayout()
        Dim jour As String = Path.GetTempFileName(), mois As String = Path.GetTempFileName()
        ' The fields at index 6, 8 and 10 hold the category, the result and the second odds shown
        ' in layout 2. The last line has neither score nor result.
        File.WriteAllText(jour, String.Join(vbCrLf, {
            "20:45|L1|A - B|1.55|HA Home 0|OC|A|2-1|G||1.62|BET365",
            "18:00|L2|C - D|1.70|HA Away 0|B3|A|1-1|DRAW||1.80|BET365",
            "19:00|L2|E - F|1.40|HA Home 0|BW|B|0-1|P||1.90|BWIN",
            "20:00|CF|G - H|1.30|HA Home 0|BW|P|3-0|G||1.70|BWIN",
            "21:00|CF|I - J|1.20|HA Away 0|BW|Z|0-2|G||1.50|BWIN",
            "22:00|L1|K - L|1.35|HA Home 0|BW|A|||1.75|BWIN"}))
        File.WriteAllText(mois, "Football|3|20:45|L1|A - B|1.55|HA Home 0|OC|A|2-1|G||1.62|BET365" & vbCrLf &
                                "Hockey|30|22:00|NHL|K - L|1.35|HA Home 0|BW|B|||1.75|BWIN")
        Using res As New frmResultats(0, 0) With {.fichierDonnees = jour, .Tag = "0"}
            res.Show()
            ' Five rows: the last line has no result and is not counted, and the line with DRAW is
            ' shown as Remboursé.
            Assert.Equal(5, res.dgvResultats.RowCount)
            Assert.Equal("Remboursé", res.dgvResultats.Rows(1).Cells("colResultat").Value)
            Assert.Equal({"5", "3", "1", "1"}, {res.lblValeurNbPronostics.Text, res.lblValeurGagnantToutesCategories.Text, res.lblValeurRembourseToutesCategories.Text, res.lblValeurPerdantToutesCategories.Text})
            ' Taking 5 lines with 3 won, 1 refunded and 1 lost gives 60 %, 20 % and 20 %, and a
            ' global rate of (3 + 1) / 5 = 80 %.
            Assert.Equal({0.6, 0.2, 0.2, 0.8}.Select(Function(x) String.Format("{0:p}", x)), {res.lblPourcentGagnantToutesCategories.Text, res.lblPourcentRembourseToutesCategories.Text, res.lblPourcentPerdantToutesCategories.Text, res.lblPourcentGlobalToutesCategories.Text})
            Assert.EndsWith(" 4", res.lblTotalMatchs.Text)
            Assert.Equal(String.Format("{0:p}", 0.75), res.lblTotalPourcentGagnant.Text)
            ' Category A counts 2 lines, won and DRAW, so 1 won, 1 refunded, 0 lost and (1 + 1) /
            ' 2 = 100 %.
            Assert.Equal({"2", "1", "1", "0", String.Format("{0:p}", 1)}, {res.lblNbCategorie1.Text, res.lblGCategorie1.Text, res.lblRCategorie1.Text, res.lblPCategorie1.Text, res.lblPourcentCategorie1.Text})
            Assert.Equal({"1", "0", "1", String.Format("{0:p}", 0)}, {res.lblNbCategorie2.Text, res.lblGCategorie2.Text, res.lblPCategorie2.Text, res.lblPourcentCategorie2.Text})
            Assert.Equal({"1", "1"}, {res.lblNbCat16.Text, res.lblGCat16.Text})
        End Using
        ' Tag 2 is another layout: the odds column shows the field at index 10 instead of index 3,
        ' the third all-categories table is hidden and two columns of the per-category table
        ' collapse to zero width.
        Using res As New frmResultats(0, 0) With {.fichierDonnees = jour, .Tag = "2"}
            res.Show()
            Assert.Equal("1.62", res.dgvResultats.Rows(0).Cells("colCote").Value)
            Assert.False(res.tlpToutesCategories3.Visible)
            Assert.Equal({0.0F, 0.0F}, {res.tlpParCategorie.ColumnStyles(3).Width, res.tlpParCategorie.ColumnStyles(5).Width})
        End Using
        ' With an empty Tag and a month and year given, each line begins with sport and day. The
        ' unsettled Hockey line leaves one row, and its day number combined with the constructor's
        ' month and year is shown as ddd dd.
        Using res As New frmResultats(11, 2026) With {.fichierDonnees = mois, .Tag = String.Empty}
            res.Show()
            Assert.Equal(1, res.dgvResultats.RowCount)
            Assert.Equal("Football|" & New Date(2026, 11, 3).ToString("ddd dd"), res.dgvResultats.Rows(0).Cells("colSport").Value & "|" & res.dgvResultats.Rows(0).Cells("colJour").Value)
            Assert.Equal({"1", String.Format("{0:p}", 1), "0"}, {res.lblValeurNbPronostics.Text, res.lblPourcentGagnantToutesCategories.Text, res.lblNbCategorie2.Text})
        End Using
    End Sub

    <Fact>
    Public Sub ResultsExport_WritesTheResultsGrid()
        Dim dossier As String = Path.Combine(Path.GetTempPath(), "prinonex-export-resultats")
        If Directory.Exists(dossier) Then Directory.Delete(dossier, True)
        Dim fichier As String = Path.GetTempFileName()
        File.WriteAllText(fichier, "20:45|L1|A - B|1.55|HA Home 0|OC|A|2-1|G||1.62|BET365")
        ' The file name is built from currentSport and currentDate, which becomes Football
        ' followed by the day in dd-MM-yyyy form.
        Using drv As New ModalDriver, res As New frmResultats(0, 0) With {.fichierDonnees = fichier, .Tag = "0", .currentSport = "Football", .currentDate = New Date(2026, 12, 5)}
            drv.OnForm(Of frmExportExcel)(Sub(f)
                                              f.txtDossier.Text = dossier
                                              f.btnEnregistrer.PerformClick()
                                              f.btnAnnuler.PerformClick()
                                          End Sub)
            res.Show()
            res.btnExportExcel.PerformClick()
        End Using
        Dim lignes() As String = File.ReadAllText(Path.Combine(dossier, "Football 05-12-2026.csv"), Text.Encoding.UTF8).Split({vbCrLf}, StringSplitOptions.None)
        ' The header is followed by one row of apostrophe-prefixed values: Jour is empty in this
        ' layout, and the prediction HA Home 0 is written as Dom.
        Assert.Equal({"Sport;Jour;Heure;Ligue;Match;Cote;Pronostic;Score;Résultat", "';';'20:45;'L1;'A - B;'1.55;'Dom.;'2-1;'G"}, lignes)
    End Sub

    <Fact>
    Public Sub MonthlyReport_ShowsTheMonthWithSportAndDay_ItsDetailsAndArchives()
        Using drv As New ModalDriver
            Dim user As New clsUser
            user.initTrace()
            Dim frm As New frmPronostics With {.curUser = user}
            ' AfficheRM runs before Show. The month loads in the background, so the message loop
            ' is pumped until rows arrive.
            frm.AfficheRM("DNB", "11", "2026", True)
            frm.Show()
            Assert.True(ModalDriver.PumpUntil(Function() frm.dgvPronostics.RowCount > 0))
            Assert.Equal(61, frm.dgvPronostics.RowCount)
            Assert.Equal("Basketball|" & New Date(2026, 11, 2).ToString("ddd dd") & "|15:00|Pro B|Vichy - Orléans|2.08|Ext.|Pari Composé|I", Ligne(frm.dgvPronostics.Rows(0)))

            ClicCellule(frm.dgvPronostics, "colBookmaker", 0)
            Assert.Equal("    02/11/2026 - 15:00", Application.OpenForms.OfType(Of frmPronosDetails).Single().lblHour.Text)

            frm.btnResultats.PerformClick()
            Dim res As frmResultats = Application.OpenForms.OfType(Of frmResultats).Single()
            ' The results window counts 59 settled predictions here, against 61 rows in the
            ' report.
            Assert.Equal({"59", "28", "4", "27"}, {res.lblValeurNbPronostics.Text, res.lblValeurGagnantToutesCategories.Text, res.lblValeurRembourseToutesCategories.Text, res.lblValeurPerdantToutesCategories.Text})

            ' A month without a report says so and leaves no loading text.
            Dim vide As New frmPronostics With {.curUser = user}
            ' A month without a report shows frmMessageBox, which this step closes.
            drv.OnForm(Of frmMessageBox)(Sub(f) f.Close())
            vide.AfficheRM("DNB", "10", "2026", True)
            vide.Show()
            ' The test waits until both the background worker has finished and the message box has
            ' been seen. One more DoEvents then lets the pending completion work run before the
            ' timer and the loading label are checked.
            Assert.True(ModalDriver.PumpUntil(Function() Not vide.bgw.IsBusy AndAlso drv.Seen.Count > 0))
            Application.DoEvents()
            Assert.False(vide.tmrRM.Enabled OrElse vide.lblChargement.Visible)
        End Using
    End Sub

End Class
