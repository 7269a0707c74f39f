''' <summary>
''' Drives the odds window frmCotes through the events a user would cause, then checks the grid, its
''' files and the windows it opens. The shared constructor swaps in a resource manager that returns
''' one object per image name, so Sens can tell arrows apart by reference. Ouvre deletes earlier
''' odds downloads and ms.xml, then shows the window on a fixed day. Each test picks a time slot
''' with Tranche and loads a sport through its label's protected OnClick, then reads the rows that
''' carry a Tag through Ligne and Matchs. Modal windows are answered by ModalDriver handlers
''' registered before the action that opens them.
''' </summary>
Public Class CotesTests
    Inherits ProgramTest

    ''' <summary>
    ''' The arrows are blank placeholder images, alike but for their names: the program's resources are
    ''' read through a manager that hands out one image per name, so a shown arrow is known by its name.
    ''' </summary>
    Private Class OneImagePerName
        Inherits Resources.ResourceManager
        ''' <summary>
        ''' Keyed by resource name and filled on the first request, so each later request for that
        ''' name returns the very object handed out first.
        ''' </summary>
        Private ReadOnly images As New Dictionary(Of String, Object)
        Public Sub New()
            ' Reads the resources named "PrinoNex.Resources" from the assembly that holds
            ' frmCotes, so each name maps to the program's own image.
            MyBase.New("PrinoNex.Resources", GetType(frmCotes).Assembly)
        End Sub
        Public Overrides Function GetObject(ByVal name As String, ByVal culture As Globalization.CultureInfo) As Object
            ' ResourceManager.GetObject builds a new object on each call for image resources.
            ' Without this cache, two reads of one arrow would never be the same reference, and
            ' Sens would answer "-" for every tile.
            If Not images.ContainsKey(name) Then images(name) = MyBase.GetObject(name, culture)
            Return images(name)
        End Function
    End Class

    Shared Sub New()
        ' Runs once, before the first test of this class. It writes the private shared field
        ' resourceMan of the generated resources class, whose ResourceManager property creates its
        ' own manager only while that field is Nothing. The replacement then stays for the rest of
        ' the process, whatever test class runs next.
        GetType(PrinoNex.My.Resources.Resources).GetField("resourceMan", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, New OneImagePerName)
    End Sub

    ' The odds window as the sports-news menu opens it, on the shipped day, with no earlier download.
    Private Shared Function Ouvre() As frmCotes
        ' Deletes every downloaded odds file and any file ending in "ms.xml". Arrows then have no
        ' earlier file to compare against, and the selection tests start from an empty list.
        For Each f As String In Directory.GetFiles(Application.UserAppDataPath).Where(Function(n) n.Contains("_Odds_") OrElse n.EndsWith("ms.xml"))
            File.Delete(f)
        Next
        ' Ouvre resets this date, so AfterTheTrial has to move the install date only after calling
        ' it.
        PrinoNex.My.MySettings.Default.DateInstall = Date.Today
        Dim user As New clsUser
        user.initTrace()
        Dim frm As New frmCotes With {.curUser = user}
        frm.Show()
        frm.dtpDateCotes.Value = New Date(2026, 12, 5) ' Mono raises only ValueChanged
        Return frm
    End Function

    ' Clicks, picks and closings the user makes that have no public method.
    Private Shared Sub Raise(ByVal ctl As Object, ByVal name As String, ByVal e As EventArgs)
        ' Finds the protected On... method by name on the object's runtime type, inherited ones
        ' included, and invokes it. This raises the event and runs its handlers at once, with no
        ' message loop. A wrong name makes GetMethod return Nothing, and Invoke then throws.
        ctl.GetType().GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ctl, {e})
    End Sub

    Private Shared Sub Tranche(ByVal frm As frmCotes, ByVal x As Integer, ByVal y As Integer)
        ' Only a left click's position reaches the form, so the slot chosen follows the form's
        ' layout at that point.
        Raise(frm, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
    End Sub

    Private Shared Function Ligne(ByVal frm As frmCotes, ByVal match As String) As DataGridViewRow
        ' Rows without a Tag, such as the sport title rows in the monthly report, are never
        ' matched. Single fails if the match is missing or sits on two tagged rows.
        Return frm.dgvCotes.Rows.Cast(Of DataGridViewRow).Single(Function(r) match.Equals(r.Cells("colMatch").Value) AndAlso r.Tag IsNot Nothing)
    End Function

    Private Shared Function Matchs(ByVal frm As frmCotes) As String()
        ' Yields "hour match" for each tagged row in grid order, so the sort assertions compare
        ' exactly that order.
        Return frm.dgvCotes.Rows.Cast(Of DataGridViewRow).Where(Function(r) r.Tag IsNot Nothing).Select(Function(r) CStr(r.Cells("colHeure").Value & " " & r.Cells("colMatch").Value)).ToArray()
    End Function

    Private Shared Sub Clic(ByVal frm As frmCotes, ByVal row As Integer, ByVal colonne As String)
        ' Only the column index and the row reach the grid. In these tests a click on row 1 sorts
        ' by that column, while a click on a match row opens the detail window of that market.
        Raise(frm.dgvCotes, "OnCellClick", New DataGridViewCellEventArgs(frm.dgvCotes.Columns(colonne).Index, row))
    End Sub

    ' Saves the grid through the export window into an empty folder and reads the file back.
    Private Shared Function Exporte(ByVal frm As frmCotes, ByVal drv As ModalDriver) As String()
        Dim dossier As String = Path.Combine(Path.GetTempPath(), "prinonex-rm")
        ' Deleted first so that Single below finds only the file this export writes.
        If Directory.Exists(dossier) Then Directory.Delete(dossier, True)
        ' Registered before the button click that opens the export window. The handler fills in
        ' the folder, saves, then closes the window with Annuler.
        drv.OnForm(Of frmExportExcel)(Sub(f)
                                          f.txtDossier.Text = dossier
                                          f.btnEnregistrer.PerformClick()
                                          f.btnAnnuler.PerformClick()
                                      End Sub)
        frm.btnExportExcel.PerformClick()
        ' Single throws if the export wrote no file or more than one.
        Return File.ReadAllLines(Directory.GetFiles(dossier).Single())
    End Function

    ' "U" or "D" for the up and down arrows, "-" for any other tile.
    Private Shared Function Sens(ByVal img As Object) As String
        ' Is compares references, which works only because OneImagePerName returns the cached
        ' object for each name.
        If img Is PrinoNex.My.Resources.Resources._23x8up Then Return "U"
        If img Is PrinoNex.My.Resources.Resources._23x8down Then Return "D"
        Return "-"
    End Function

    <Fact>
    Public Sub FrenchFootball_TakesTheSlotsFileThenShowsArrowsAgainstItAndBlinksTheSurebet()
        Using frm As frmCotes = Ouvre(), drv As New ModalDriver
            ' This slot's file gives every match its first odds. With no older file in the folder,
            ' no cell has an arrow yet.
            Tranche(frm, 588, 127) ' 06-12
            Raise(frm.lblFootball, "OnClick", EventArgs.Empty)
            Assert.Equal("05/12/2026", frm.dgvTitles.Columns(0).HeaderText)
            Assert.Equal({"17:00 Lens - Lille", "19:00 Paris SG - Brest", "21:00 Marseille - Lyon", "21:30 Caen - Metz"}, Matchs(frm))
            Assert.Equal("9.50", Ligne(frm, "Paris SG - Brest").Cells("colBO2").Value)
            Assert.Equal("-", Sens(Ligne(frm, "Paris SG - Brest").Cells("imgBO2").Value))

            Tranche(frm, 646, 139) ' 18-24: nothing in it, so the day's newest file
            Raise(frm.lblFootball, "OnClick", EventArgs.Empty)
            ' Both downloads stay in the folder: the first slot's file and the newest one. The
            ' arrows below compare the newer odds against the earlier file.
            Assert.Equal({"fr_Football_Odds_20261205_0815.txt", "fr_Football_Odds_20261205_1415.txt"}, Directory.GetFiles(Application.UserAppDataPath, "*_Odds_*").Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f).ToArray())
            Dim psg As DataGridViewRow = Ligne(frm, "Paris SG - Brest")
            Assert.Equal("10.00", psg.Cells("colBO2").Value)
            ' BO2 rose from 9.50 to 10.00, hence the up arrow. The 1 odds of the same match did
            ' not move and show "-".
            Assert.Equal("U", Sens(psg.Cells("imgBO2").Value))
            Assert.Equal("D", Sens(Ligne(frm, "Marseille - Lyon").Cells("imgBOX").Value))
            Assert.Equal("-", Sens(psg.Cells("imgBO1").Value))
            Dim surebet As DataGridViewCell = Ligne(frm, "Caen - Metz").Cells("colBO1")
            ' A surebet cell turns red at once and a plain one does not. PumpUntil then pumps the
            ' message loop for up to 3000 ms until the cell has turned Lavender, which is the
            ' blink.
            Assert.Equal(Color.Red, surebet.Style.ForeColor)
            Assert.NotEqual(Color.Red, psg.Cells("colBO1").Style.ForeColor)
            Assert.True(ModalDriver.PumpUntil(Function() surebet.Style.ForeColor = Color.Lavender, 3000))
        End Using
    End Sub

    <Fact>
    Public Sub InternationalBasketball_AsksForTheTerritoryMergesNbaAndExportsTheHomeAwayBookmakers()
        ' With no attestation stored, asking for international odds brings up frmCheck. The
        ' handler ticks the box and continues through the label's OnClick.
        PrinoNex.My.MySettings.Default.InternationalLocationAttestation = False
        Dim dossier As String = Path.Combine(Path.GetTempPath(), "prinonex-cotes")
        Using frm As frmCotes = Ouvre(), drv As New ModalDriver
            frm.rbtINT.PerformClick()
            Tranche(frm, 646, 139)
            drv.OnForm(Of frmCheck)(Sub(f)
                                        f.chkAttest.Checked = True
                                        Raise(f.lblContinue, "OnClick", EventArgs.Empty)
                                    End Sub)
            Raise(frm.lblBasketball, "OnClick", EventArgs.Empty)
            ' Seen holds one frmCheck and nothing else, so the check was asked once and no other
            ' modal window opened.
            Assert.Equal({"frmCheck"}, drv.Seen)
            ' The NBA matches after midnight and the European evening ones come in one list,
            ' ordered by hour.
            Assert.Equal({"01:30 Lakers - Celtics", "02:00 Knicks - Heat", "19:00 Fenerbahce - Panathinaikos", "20:45 Real Madrid - Olympiacos"}, Matchs(frm))
            Assert.Equal("2.48", Ligne(frm, "Knicks - Heat").Cells("colDNBExt").Value)

            drv.OnForm(Of frmExportExcel)(Sub(f)
                                              f.txtDossier.Text = dossier
                                              f.btnEnregistrer.PerformClick()
                                              f.btnAnnuler.PerformClick()
                                          End Sub)
            frm.btnExportExcel.PerformClick()
            Dim lignes() As String = File.ReadAllLines(Path.Combine(dossier, "BASKETBALL 05-12-2026.csv"))
            ' The titles repeat the plain 1, X, 2 and then list each best-odds market with an
            ' empty column after it for its bookmaker.
            Assert.StartsWith("USA;NBA;'1;X;2;1;;X;;2;;Dom;;Ext;;1X;;X2;;Dom;;", lignes(1))
            ' After the time and match come three plain odds, then odds and bookmaker pairs in the
            ' order of the titles.
            Assert.StartsWith("02:00;Knicks - Heat;1.50;14.25;2.40;1.60;PINNACLE;15.00;BWIN;2.55;BET365;1.55;PINNACLE;2.48;BET365;", lignes(5))

            ' The export leaves the handicap position as the sort reads it.
            Clic(frm, 1, "colHAm")
            ' All four matches are still there after this click.
            Assert.Equal(4, Matchs(frm).Length)
        End Using
    End Sub

    <Fact>
    Public Sub Grid_SortsByTheClickedTitleAndOpensTheDetailWindowOfTheClickedMarket()
        Using frm As frmCotes = Ouvre(), drv As New ModalDriver
            Tranche(frm, 646, 139)
            Raise(frm.lblFootball, "OnClick", EventArgs.Empty)
            ' Paris SG, whose BO2 is 10.00 in this slot, comes first.
            Clic(frm, 1, "colBO2")
            Assert.Equal({"19:00 Paris SG - Brest", "21:30 Caen - Metz", "21:00 Marseille - Lyon", "17:00 Lens - Lille"}, Matchs(frm))

            Clic(frm, Ligne(frm, "Marseille - Lyon").Index, "colBO1")
            Dim det As frmCotesDetails = Application.OpenForms.OfType(Of frmCotesDetails).Single()
            ' Lists the bookmaker and cells 3, 5 and 7 of each details row taller than 8 pixels,
            ' leaving out the first such row.
            Dim lignes = Function() det.dgvCotesDetails.Rows.Cast(Of DataGridViewRow).Where(Function(r) r.Height > 8).Skip(1).Select(Function(r) CStr(r.Cells(0).Value & "|" & r.Cells(3).Value & "|" & r.Cells(5).Value & "|" & r.Cells(7).Value)).ToArray()
            Assert.Equal({"BETCLIC|2.30||", "UNIBET||3.40|", "WINAMAX|||3.60"}, lignes())
            ' A click on column 6 of the details' title grid changes the rows listed: the new ones
            ' carry a value in cell 3 and odds in cell 5 or 7.
            Raise(det.dgvTitles, "OnColumnHeaderMouseClick", New DataGridViewCellMouseEventArgs(6, -1, 5, 5, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)))
            Assert.Equal({"UNIBET|2.5|1.95|", "BETCLIC|2.5||1.88", "UNIBET|3.5|3.10|", "BWIN|3.5||1.38"}, lignes())

            Clic(frm, Ligne(frm, "Marseille - Lyon").Index, "colDNBODom")
            Clic(frm, Ligne(frm, "Lens - Lille").Index, "colDCOX2")
            ' The DNB and DC clicks each open their own window, with the clicked match at index 1
            ' of arrCotesDetail. Single fails if either window was not opened or was opened twice.
            Assert.Equal("Marseille - Lyon", Application.OpenForms.OfType(Of frmCotesDetailsDNBOwn).Single().arrCotesDetail(1))
            Assert.Equal("Lens - Lille", Application.OpenForms.OfType(Of frmCotesDetailsDCOwn).Single().arrCotesDetail(1))
        End Using
    End Sub

    <Fact>
    Public Sub Selection_IsKeptInMsXmlOnceAndPreviewedForPrinting()
        ' Written inside the handlers and read once the click that opens the windows has returned.
        Dim pages As Integer = 0, imprimante As Boolean = False
        Using frm As frmCotes = Ouvre(), drv As New ModalDriver
            Tranche(frm, 646, 139)
            Raise(frm.lblFootball, "OnClick", EventArgs.Empty)
            ' The handlers follow the order in which the windows come up. The selection window
            ' asks to print, the preview renders and prints, then a second handler closes the
            ' selection window.
            drv.OnForm(Of frmMesSelections)(Sub(f) f.btnImprimer.PerformClick()) _
               .OnForm(Of PrintPreviewDialog)(Sub(f)
                                                  Dim apercu As New Drawing.Printing.PreviewPrintController
                                                  ' A PreviewPrintController renders the pages into
                                                  ' memory, so the page count is known without a
                                                  ' printer.
                                                  f.Document.PrintController = apercu
                                                  f.Document.Print()
                                                  pages = apercu.GetPreviewPageInfo().Length
                                                  ' Its Print button prints on the printer (cancelled here).
                                                  AddHandler f.Document.BeginPrint, Sub(s, e)
                                                                                        ' True only if the toolbar button printed through a
                                                                                        ' controller that is not a preview. Cancelling in
                                                                                        ' BeginPrint stops the job before anything prints.
                                                                                        imprimante = Not f.Document.PrintController.IsPreview
                                                                                        e.Cancel = True
                                                                                    End Sub
                                                  Dim barre As ToolBar = f.Controls.OfType(Of ToolBar).Single()
                                                  Raise(barre, "OnButtonClick", New ToolBarButtonClickEventArgs(barre.Buttons(0)))
                                                  f.Close()
                                              End Sub) _
               .OnForm(Of frmMesSelections)(Sub(f) f.btnFermer.PerformClick())
            ' One click on a match's odds opens the selection window, and every handler above runs
            ' inside this call.
            Clic(frm, Ligne(frm, "Lens - Lille").Index, "colAO1")
            Assert.Equal(1, pages)
            Assert.True(imprimante)
            ' The selection is saved with its day, league, match, odds type, value and best
            ' bookmaker.
            Dim ms As String = File.ReadAllText(Path.Combine(Application.UserAppDataPath, "ms.xml"))
            Assert.Contains("<DateMatch>05/12/2026</DateMatch>", ms)
            Assert.Contains("<Ligue>Ligue 1</Ligue>", ms)
            Assert.Contains("<Match>Lens - Lille</Match>", ms)
            Assert.Contains("<typeCoteS>cote1</typeCoteS>", ms)
            Assert.Contains("<valeurCote>2.21</valeurCote>", ms)
            Assert.Contains("<bestBmk>WINAMAX</bestBmk>", ms)

            Dim onglets As Integer = 0
            drv.OnForm(Of frmMesSelections)(Sub(f)
                                                onglets = f.tbcCotesSelections.TabCount
                                                f.btnSupprimer.PerformClick()
                                                f.btnFermer.PerformClick()
                                            End Sub)
            Clic(frm, Ligne(frm, "Lens - Lille").Index, "colAO1")
            ' The same odds clicked again still give one tab, so the selection is stored only
            ' once. Deleting it leaves no CoteSelection element in ms.xml.
            Assert.Equal(1, onglets)
            Assert.DoesNotContain("<CoteSelection>", File.ReadAllText(Path.Combine(Application.UserAppDataPath, "ms.xml")))
        End Using
    End Sub

    <Fact>
    Public Sub Selections_ShowAHyphenatedTeamWhole_AndAreRenumberedAfterADeletion()
        ' Starts without ms.xml so the two selections saved below are the only ones.
        File.Delete(Path.Combine(Application.UserAppDataPath, "ms.xml"))
        For Each match As String In {"Paris Saint-Germain - Brest", "Caen - Metz"}
            ' Showing and then closing a window given a new selection saves it to ms.xml. The
            ' second pass adds to the first.
            Using frm As New frmMesSelections With {.nouvelleSelection = New CoteSelection("05/12/2026", "19:00", "Ligue 1", match, typeCote.cote1, "1.45", "1.50", "WINAMAX")}
                frm.Show()
                frm.Close()
            End Using
        Next
        Using frm As New frmMesSelections
            frm.Show()
            ' The label texts of the first tab are joined by "|". The hyphenated team is one
            ' label, and the " - " between teams is another.
            Assert.Contains("|Paris Saint-Germain|-|Brest|", String.Join("|", frm.tbcCotesSelections.TabPages(0).Controls.OfType(Of Label).Select(Function(l) l.Text)))
            frm.tbcCotesSelections.SelectedIndex = 0
            frm.btnSupprimer.PerformClick()
            ' After the first tab is deleted, the remaining one is renamed "1".
            Assert.Equal("1", frm.tbcCotesSelections.TabPages(0).Text)
        End Using
        File.Delete(Path.Combine(Application.UserAppDataPath, "ms.xml"))
    End Sub

    <Fact>
    Public Sub AfterTheTrial_PastOddsLoadAndTodaysAreRefused()
        Using frm As frmCotes = Ouvre(), drv As New ModalDriver
            ' Set after Ouvre, which resets it to today. Thirty-one days back makes the program
            ' refuse today's odds below.
            PrinoNex.My.MySettings.Default.DateInstall = Date.Today.AddDays(-31)
            drv.OnMessageBox() ' the one refusal
            Tranche(frm, 646, 139)
            Raise(frm.lblFootball, "OnClick", EventArgs.Empty)
            Assert.Equal("05/12/2026", frm.dgvTitles.Columns(0).HeaderText)
            ' The past day still loads in full.
            Assert.Equal(4, Matchs(frm).Length)

            frm.dtpDateCotes.Value = Date.Today
            Raise(frm.lblFootball, "OnClick", EventArgs.Empty)
            Assert.Equal({"MessageBoxForm"}, drv.Seen)
            ' After the refusal the header is blank and no match rows remain, not even those of
            ' the past day.
            Assert.Equal("", frm.dgvTitles.Columns(0).HeaderText)
            Assert.Empty(Matchs(frm))
        End Using
        ' Put back for the tests that follow, since the settings are shared.
        PrinoNex.My.MySettings.Default.DateInstall = Date.Today
    End Sub

    <Fact>
    Public Sub MonthlyReport_ExportsEachShownSurebetOnce_AFailedMonthLeavesNoLoadingText()
        Dim user As New clsUser
        user.initTrace()
        Using frm As New frmCotes With {.curUser = user}, drv As New ModalDriver
            ' Called before Show. The report then loads in the background, so the grid fills only
            ' while PumpUntil pumps messages.
            frm.AfficheRM("11", "2026", True)
            frm.Show()
            Assert.True(ModalDriver.PumpUntil(Function() frm.dgvCotes.RowCount > 0))
            Dim lignes() As String = Exporte(frm, drv)
            ' Each surebet row gives one line with " - " in its match name, four in all.
            Assert.Equal(4, lignes.Count(Function(l) l.Contains(" - ")))
            Assert.StartsWith("FOOTBALL;France;Ligue 1;1;X;2;", lignes(1))
            Assert.StartsWith("sam. 07;21:00;Rennes - Nice;2.44;3.52;3.20;2.60;BETCLIC;3.70;WINAMAX;3.40;UNIBET;1.90;BETCLIC-WINAMAX;73/27;", lignes.Single(Function(l) l.Contains("Rennes")))
            Assert.StartsWith("BASKETBALL;France;Pro A;1;X;2;", lignes(10))
            Assert.StartsWith("sam. 14;20:00;Monaco - ASVEL;1.74;16.15;2.54;1.85;BETCLIC;17.00;UNIBET;2.70;WINAMAX;1.74;BETCLIC-UNIBET;94/6;", lignes(11))
        End Using
        Using frm As New frmCotes With {.curUser = user}, drv As New ModalDriver
            ' Month "10" fails to load, and this handler closes the frmMessageBox that reports it.
            drv.OnForm(Of frmMessageBox)(Sub(f) f.Close())
            frm.AfficheRM("10", "2026", True)
            frm.Show()
            ' Waits for the worker to finish and the message to appear. DoEvents then runs the
            ' pending window messages before the timer and label are checked.
            Assert.True(ModalDriver.PumpUntil(Function() Not frm.bgw.IsBusy AndAlso drv.Seen.Count > 0))
            Application.DoEvents()
            Assert.False(frm.tmrRM.Enabled OrElse frm.lblChargement.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub MonthlyReport_ShowsBothSportsAndSortsEachRowByItsOwnLayout()
        Dim user As New clsUser
        user.initTrace()
        Using frm As New frmCotes With {.curUser = user}, drv As New ModalDriver
            frm.AfficheRM("11", "2026", False)
            frm.Show()
            Assert.True(ModalDriver.PumpUntil(Function() frm.dgvCotes.RowCount > 0))
            Assert.Equal("4 surebets ", frm.lblNbMatchs.Text)
            Assert.Equal({"20:00 Arsenal - Chelsea", "21:00 Real Madrid - Getafe", "20:45 Real Madrid - Olympiacos", "02:00 Knicks - Heat"}, Matchs(frm))
            ' Match rows carry their weekday in colSportJour, while rows 1 and 11 are title rows
            ' that carry the sport.
            Assert.Equal({"dim. 08", "FOOTBALL", "BASKETBALL"}, {Ligne(frm, "Arsenal - Chelsea").Cells("colSportJour").Value, frm.dgvCotes.Rows(1).Cells("colSportJour").Value, frm.dgvCotes.Rows(11).Cells("colSportJour").Value})
            Assert.Equal("1.93", Ligne(frm, "Arsenal - Chelsea").Cells("colDNBDom").Value)
            ' The export's titles follow the report's columns, without the bookmakers' DNB and DC.
            Dim lignes() As String = Exporte(frm, drv)
            Assert.StartsWith("FOOTBALL;England;Premier League;1;X;2;1;;X;;2;;Dom;;Distribution;", lignes(1))
            Assert.StartsWith("dim. 08;20:00;Arsenal - Chelsea;2.54;3.61;3.01;2.70;BET365;3.80;PINNACLE;3.20;BWIN;1.99;", lignes(2))

            Clic(frm, 1, "colAO1")
            Assert.Equal({"20:00 Arsenal - Chelsea", "02:00 Knicks - Heat", "20:45 Real Madrid - Olympiacos", "21:00 Real Madrid - Getafe"}, Matchs(frm))
            Clic(frm, 1, "colMatch")
            ' The match names now come out in descending text order across both sports.
            Assert.Equal({"20:45 Real Madrid - Olympiacos", "21:00 Real Madrid - Getafe", "02:00 Knicks - Heat", "20:00 Arsenal - Chelsea"}, Matchs(frm))
        End Using
    End Sub

End Class
