' Shows betting forecasts in a grid. They come from pipe-delimited text files that are downloaded
' over FTP into the user's application data folder. The grid holds one sport for one day, or a
' monthly report covering all sports. Clicking a sport label checks access and calls
' GetPronostics, which builds the remote file name, downloads the file and passes the local path
' to AfficheDonnees. AfficheRM instead starts the background worker, and its completion handler
' calls AfficheDonnees in report mode. The grid's Tag keeps the loaded file path for the results
' window, and a timer blinks the download icon on sport labels that are not selected.
Imports System.IO
Imports System.ComponentModel
Imports System.Text

Public Class frmPronostics

    ''' <summary>
    ''' Set by the opening form; lbl_Click, GetPronostics and the child windows call into it, so it
    ''' must be assigned before the user clicks a sport label.
    ''' </summary>
    Public curUser As clsUser
    ''' <summary>
    ''' Day whose forecasts are requested; lbl_Click compares it to today to let non-subscribers
    ''' open past days.
    ''' </summary>
    Private currentDateValue As DateTime
    Private currentSport As String
    Private currentHour As String
    Private tt As ToolTip
    ''' <summary>
    ''' Name of the monthly report file. bgw_DoWork sets it on the worker thread and
    ''' bgw_RunWorkerCompleted reads it to build the local path.
    ''' </summary>
    Private nomFichierRM As String
    ''' <summary>
    ''' Stays zero until AfficheRM runs, so btnResultats_Click and dgvPronostics_CellClick test it
    ''' against zero to tell daily mode from monthly report mode.
    ''' </summary>
    Private anneeRMprono As Integer
    Private moisRMprono As Integer
    Private typeRMProno As String
    ''' <summary>
    ''' Once true, a finished or failed background download is neither reported nor displayed; it is
    ''' set on failure and when the form closes.
    ''' </summary>
    Private cancelBgw As Boolean = False
    ''' <summary>
    ''' Bookmaker name to link table from clsConst.getBmkLinks; names missing from it get gray links
    ''' that dgvPronostics_CellClick does not follow.
    ''' </summary>
    Private htBmkLinks As Hashtable

    ''' <summary>
    ''' Any date change empties the grid and disables results, then restarts the blinking so the
    ''' user must click a sport again.
    ''' </summary>
    Private Sub dtpDatePronostics_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDatePronostics.CloseUp, dtpDatePronostics.ValueChanged
        currentDateValue = dtpDatePronostics.Value
        dgvPronostics.Rows.Clear()
        btnResultats.Enabled = False
        lblNbPronostics.Visible = False
        tmr.Stop()
        InitLabels()
        tmr.Start()

    End Sub

    ''' <summary>
    ''' Downloads the forecast file for one sport, day and forecast type, then displays it; on any
    ''' failure the grid is left empty.
    ''' </summary>
    Private Sub GetPronostics(ByVal sportCotes As String, ByVal dateCotes As DateTime, ByVal typePronostic As String)

        Dim fichierCotesFTP As String
        Dim pathCotesFTP As String
        Dim fichierCotesLocal As String
        Dim dateString As String
        Dim ok As Boolean
        Dim listeCotes() As String

        Dim pronoFtp As String
        Dim pwdFtp As String

        btnResultats.Enabled = False
        lblNbPronostics.Visible = False

        lblChargement.Text = "Chargement en cours"
        lblChargement.Visible = True
        lblChargement.Refresh()


        currentDateValue = dateCotes
        currentSport = sportCotes

        ' Construction du nom au format yyyymmdd du fichier des cotes
        dateString = dateCotes.Year.ToString("0000") + dateCotes.Month.ToString("00") + dateCotes.Day.ToString("00")

        ' construction du nom du fichier des cotes
        fichierCotesFTP = String.Empty
        fichierCotesLocal = String.Empty

        ' Only these four sport names produce a prefix; any other text leaves it empty and the
        ' file name starts with "_pronos".
        Select Case sportCotes.ToUpper
            Case "FOOTBALL"
                fichierCotesFTP = "Football"
            Case "HOCKEY"
                fichierCotesFTP = "Hockey"
            Case "BASKETBALL"
                fichierCotesFTP = "Basketball"
            Case "HANDBALL"
                fichierCotesFTP = "Handball"
        End Select

        pathCotesFTP = String.Empty
        If Not pathCotesFTP.EndsWith("/") Then pathCotesFTP = pathCotesFTP & "/"
        pronoFtp = My.Settings.UserFtpC
        pwdFtp = My.Settings.PwdFtpC
        ok = False

        Cursor.Current = Cursors.WaitCursor
        ' Example: Hockey with type "DC" gives "Hockey_pronosDC_" followed by the eight date
        ' digits and ".txt"; the international default type is empty, giving "Hockey_pronos_".
        fichierCotesFTP = fichierCotesFTP & "_pronos" & typePronostic & "_" & dateString & ".txt"

        pathCotesFTP = "ftp://" + My.Settings.ServeurFtpC
        If Not pathCotesFTP.EndsWith("/") Then pathCotesFTP = pathCotesFTP & "/"

        fichierCotesLocal = Application.UserAppDataPath & "\"

        ' The French set lives in an "fr/" folder on the server, and its local copy gets an "fr_"
        ' prefix so it does not overwrite the international file with the same name.
        If rbtFR.Checked Then
            pathCotesFTP = String.Concat(pathCotesFTP, "fr/")
            fichierCotesLocal = String.Concat(fichierCotesLocal, "fr_")
        End If

        If My.Computer.Network.IsAvailable Then
            Try
                ' The requested name is passed as a filter, and the last entry of the returned
                ' list is what gets downloaded; an empty last entry counts as no file for that day
                ' and sport.
                listeCotes = clsDataFiles.GetFTPFilesList(pathCotesFTP, pronoFtp, pwdFtp, fichierCotesFTP)
                If String.IsNullOrEmpty(listeCotes(listeCotes.Length - 1)) Then
                    dgvPronostics.Rows.Clear()
                    Cursor.Current = Cursors.Default
                    lblChargement.Visible = False
                    MessageBox.Show("Pas de pronostics disponibles à la date et pour le sport demandés.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub
                Else
                    fichierCotesLocal = fichierCotesLocal & listeCotes(listeCotes.Length - 1)
                    ' The local name is the prefix plus the name the server returned, so
                    ' AfficheDonnees opens exactly the file just written.
                    clsDataFiles.GetFTPFile(pathCotesFTP, pronoFtp, pwdFtp, listeCotes(listeCotes.Length - 1), fichierCotesLocal)
                    ok = True
                    Cursor.Current = Cursors.Default
                End If
            Catch ex As Exception
                lblChargement.Visible = False
                ok = False
                Cursor.Current = Cursors.Default
                clsMessageBox.showMessage(clsMessageBox.msgDownloadProblem, "")
            End Try
        Else
            lblChargement.Visible = False
            ok = False
            Cursor.Current = Cursors.Default
            clsMessageBox.showMessage(clsMessageBox.msgConnectionProblem, "")
        End If


        Cursor.Current = Cursors.Default
        ' ok is set only after a successful download, so every other path (no network, exception,
        ' no file) ends up here with an empty grid.
        If ok Then
            curUser.mktTrace("PRONOS", currentSport, If(rbtFR.Checked, "FR", "INT"))
            AfficheDonnees(fichierCotesLocal)
        Else
            dgvPronostics.Rows.Clear()
        End If

        lblChargement.Visible = False
    End Sub

    ''' <summary>
    ''' Reads the file line by line into the grid and resizes the form to fit. blnRM selects the
    ''' monthly report layout, where every field sits two positions further right because each line
    ''' starts with sport and day.
    ''' </summary>
    Private Sub AfficheDonnees(ByVal strFichierDonnees As String, Optional ByVal blnRM As Boolean = False)

        Dim hAdj As Integer

        hAdj = dgvPronostics.ColumnHeadersHeight

        Dim adjColNumber As Integer = 0
        If blnRM Then
            adjColNumber = 2
        End If

        Dim cptSportRM As Integer = 0
        Dim cptJourRM As Integer = 1

        ' Field positions within a pipe-split line. Example in report mode: time is field 2, match
        ' 4, forecast 6, bookmaker 7, odds 12 and quotas 13 to 17; fields 7 and 9 of the daily
        ' layout are never read.
        Dim cptHeure As Integer = 0 + adjColNumber
        Dim cptLigue As Integer = 1 + adjColNumber
        Dim cptMatch As Integer = 2 + adjColNumber
        Dim cptDom As Integer = 3 + adjColNumber
        Dim cptPronostic As Integer = 4 + adjColNumber
        Dim cptBookmaker As Integer = 5 + adjColNumber
        Dim cptCategorie As Integer = 6 + adjColNumber
        Dim cptAutre As Integer = 8 + adjColNumber
        Dim cptCote As Integer = 10 + adjColNumber
        Dim cptQuota1 As Integer = 11 + adjColNumber
        Dim cptQuota2 As Integer = 12 + adjColNumber
        Dim cptQuota3 As Integer = 13 + adjColNumber

        Dim cptQuota4 As Integer = 14 + adjColNumber
        Dim cptQuota5 As Integer = 15 + adjColNumber

        Dim sportRM As String = String.Empty
        Dim jourRM As String = String.Empty

        If blnRM Then
            InitCols(If(typeRMProno = "DNB", 0, 1))
        Else
            InitCols(cboTypePronostic.SelectedIndex)
        End If

        Cursor.Current = Cursors.WaitCursor

        Dim lstQuotas As String
        Try
            dgvPronostics.SuspendLayout()
            Using objReader As System.IO.StreamReader = New System.IO.StreamReader(strFichierDonnees)
                With dgvPronostics
                    .Visible = False
                    ' The path is kept on the grid so btnResultats_Click can pass the same file to
                    ' the results window.
                    .Tag = strFichierDonnees
                    .Rows.Clear()

                    ' The body runs before EndOfStream is tested, so an empty file gives a Nothing
                    ' line whose Replace throws and lands in the Catch.
                    Do
                        Dim strFileLine As String = objReader.ReadLine
                        ' The marker is replaced across the whole line before splitting, so it is
                        ' expanded in whichever field it appears.
                        strFileLine = strFileLine.Replace("BNLF", "Cote estimée, consultez votre bookmaker")
                        Dim listeProno() As String = Split(strFileLine, "|")

                        sportRM = String.Empty
                        jourRM = String.Empty

                        If blnRM Then
                            sportRM = listeProno(cptSportRM)
                            ' The report line carries only the day number; month and year come
                            ' from AfficheRM, and a day that does not exist in that month throws
                            ' into the Catch.
                            Dim dateRM As Date = New Date(anneeRMprono, moisRMprono, Convert.ToInt32(listeProno(cptJourRM)))
                            jourRM = dateRM.ToString("ddd dd")
                        End If
                        ' In the French set every bookmaker is shown as a compound bet, and
                        ' international lines marked "Own Calc" are renamed the same way, so later
                        ' checks mostly see "Pari Composé".
                        If rbtFR.Checked OrElse listeProno(cptBookmaker) = "Own Calc" Then
                            listeProno(cptBookmaker) = "Pari Composé"
                        End If

                        ' Index 2 is the Index forecast type, where a zero handicap is shown as
                        ' the sign 1 or 2; the other types show home or away wording.
                        If cboTypePronostic.SelectedIndex = 2 Then
                            listeProno(cptPronostic) = listeProno(cptPronostic).Replace("HA Home 0", "1")
                            listeProno(cptPronostic) = listeProno(cptPronostic).Replace("HA Away 0", "2")
                        Else
                            listeProno(cptPronostic) = listeProno(cptPronostic).Replace("HA Home 0", "Dom.")
                            listeProno(cptPronostic) = listeProno(cptPronostic).Replace("HA Away 0", "Ext.")
                        End If

                        ' Nine values fill the columns in order; sport and day are empty strings
                        ' in daily mode. For Index forecasts the odds field takes the place of the
                        ' home field.
                        .Rows.Add(sportRM, jourRM, listeProno(cptHeure), listeProno(cptLigue), listeProno(cptMatch), If(cboTypePronostic.SelectedIndex = 2, listeProno(cptCote), listeProno(cptDom)), listeProno(cptPronostic), listeProno(cptBookmaker), listeProno(cptCategorie))
                        .Rows(.RowCount - 1).Cells("colMatch").Style.Alignment = DataGridViewContentAlignment.MiddleLeft

                        ' Bookmakers with no entry in htBmkLinks are grayed out;
                        ' dgvPronostics_CellClick uses that gray color to decide whether a link
                        ' exists.
                        If .Rows(.RowCount - 1).Cells("colBookmaker").Value.ToString <> "Own Calc" AndAlso _
                            .Rows(.RowCount - 1).Cells("colBookmaker").Value.ToString <> "Pari Composé" AndAlso _
                            Not htBmkLinks.ContainsKey(.Rows(.RowCount - 1).Cells("colBookmaker").Value.ToString) Then
                            DirectCast(.Rows(.RowCount - 1).Cells("colBookmaker"), DataGridViewLinkCell).ActiveLinkColor = Color.Gray
                            DirectCast(.Rows(.RowCount - 1).Cells("colBookmaker"), DataGridViewLinkCell).LinkColor = Color.Gray
                            DirectCast(.Rows(.RowCount - 1).Cells("colBookmaker"), DataGridViewLinkCell).VisitedLinkColor = Color.Gray
                        End If

                        ' Gestion des quotas pour le double chance
                        lstQuotas = listeProno(cptCote) + "|" + listeProno(cptQuota1) + "|"

                        lstQuotas += listeProno(cptQuota2) + "|" + listeProno(cptQuota3) + "|"

                        lstQuotas += listeProno(cptQuota4) + "|" + listeProno(cptQuota5)

                        .Rows(.RowCount - 1).Tag = lstQuotas

                        ' hAdj builds up the header height plus one template row per line.
                        ' Example: header 25 and rows 22 high over 10 lines give 245.
                        hAdj = hAdj + .RowTemplate.Height

                    Loop Until objReader.EndOfStream

                    .Visible = True
                    Me.Refresh()
                End With
            End Using

            Cursor.Current = Cursors.Default

            ' chromeX is the title bar and border height, the part of the form height that is not
            ' client area.
            Dim chromeX As Integer = Me.Height - Me.ClientSize.Height
            Dim availableHeight As Integer = Screen.PrimaryScreen.WorkingArea.Height - (chromeX + dgvPronostics.Top + pnlFooter.Height)

            ' When the rows do not fit, the form takes the whole working area height. Otherwise it
            ' grows by hAdj minus the grid height: a 200-high grid with hAdj 245 adds 45, and a
            ' smaller hAdj shrinks the form.
            If hAdj > availableHeight Then 'Not enough space, try to give more
                Me.Height = Screen.PrimaryScreen.WorkingArea.Height - chromeX
            ElseIf hAdj > dgvPronostics.ColumnHeadersHeight Then ' Enough space, resize to fit data
                Dim yAdd As Integer = 0
                yAdd = hAdj - dgvPronostics.Height
                Me.Height += yAdd
            End If

            ' The results button needs at least one row, because btnResultats_Click reads the grid
            ' Tag set above.
            btnResultats.Enabled = dgvPronostics.RowCount > 0
            lblNbPronostics.Text = dgvPronostics.RowCount.ToString + " pronostics"
            lblNbPronostics.Visible = True

        Catch Excpt As Exception
            lblChargement.Visible = False
            Cursor.Current = Cursors.Default
            MessageBox.Show("Problème d'affichage des données du fichier des pronostics.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dgvPronostics.Visible = True
            dgvPronostics.ResumeLayout()
            dgvPronostics.ClearSelection()
        End Try

    End Sub

    ''' <summary>
    ''' Builds semicolon-separated text with one header line and one line per row, then lets
    ''' frmExportExcel save it.
    ''' </summary>
    Private Sub btnExportExcel_Click(sender As System.Object, e As System.EventArgs) Handles btnExportExcel.Click
        Dim fEnregExcel As frmExportExcel
        Dim str As New StringBuilder

        For Each col As DataGridViewColumn In dgvPronostics.Columns
            str.Append(col.HeaderText & ";")
        Next

        str.Remove(str.Length - 1, 1)
        str.Append(vbCrLf)

        For Each row As DataGridViewRow In dgvPronostics.Rows
            For Each Cell As DataGridViewCell In row.Cells
                ' Each cell value is prefixed with an apostrophe so a spreadsheet keeps it as text
                ' instead of converting numbers or dates.
                str.Append("'")
                str.Append(Cell.Value.ToString & ";")
            Next
            str.Remove(str.Length - 1, 1)
            str.Append(vbCrLf)
        Next
        str.Remove(str.Length - 1, 1)

        fEnregExcel = New frmExportExcel

        fEnregExcel.NomRepertoireDefaut = "pronostics"
        ' Default file name is the sport followed by the picked date as day-month-year, for
        ' example "Football 07-03-" and the four-digit year.
        fEnregExcel.NomFichier = String.Format(currentSport & " {0:00}-{1:00}-{2:0000}",
                                               dtpDatePronostics.Value.Day,
                                               dtpDatePronostics.Value.Month,
                                               dtpDatePronostics.Value.Year)
        fEnregExcel.DonneesExport = str
        fEnregExcel.Text = "Enregistrer une Liste de Pronostics sur votre ordinateur"
        fEnregExcel.lblTitre.Text = "Enregistrer une Liste de Pronostics sur votre ordinateur"
        fEnregExcel.ShowDialog()
        fEnregExcel.Dispose()

        fEnregExcel = Nothing
    End Sub

    Private Sub frmPronostics_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        dtpDatePronostics.Value = Today
        currentDateValue = dtpDatePronostics.Value
        ' Index 0 is the win-or-refund forecast type, the default one.
        cboTypePronostic.SelectedIndex = 0

        InitToolTipLabels()

        tmr.Start()
    End Sub

    Private Sub btnHelp_Click(sender As System.Object, e As System.EventArgs) Handles btnHelp.Click
        clsConst.showHelp(Me, btnHelp.Tag.ToString)
    End Sub

#Disable Warning BC40000 ' Type ou membre est obsolète.
    ''' <summary>
    ''' Restores the download hint on every sport label; lbl_Click then clears it on the label just
    ''' clicked.
    ''' </summary>
    Private Sub InitToolTipLabels()
        tt.SetToolTip(lblFootball, "Cliquez ici pour télécharger.")
        tt.SetToolTip(lblHockey, "Cliquez ici pour télécharger.")
        tt.SetToolTip(lblHandball, "Cliquez ici pour télécharger.")
        tt.SetToolTip(lblBasketball, "Cliquez ici pour télécharger.")
    End Sub

    ''' <summary>
    ''' Puts all four labels back to blue with the icon. tmr_Tick blinks only blue labels, so this
    ''' restarts the blinking on all of them.
    ''' </summary>
    Private Sub InitLabels()
        lblHockey.Image = My.Resources.telechargement20x20
        lblBasketball.Image = My.Resources.telechargement20x20
        lblHandball.Image = My.Resources.telechargement20x20
        lblFootball.Image = My.Resources.telechargement20x20

        lblHockey.BackColor = Color.RoyalBlue
        lblBasketball.BackColor = Color.RoyalBlue
        lblHandball.BackColor = Color.RoyalBlue
        lblFootball.BackColor = Color.RoyalBlue

        lblHockey.Refresh()
        lblBasketball.Refresh()
        lblHandball.Refresh()
        lblFootball.Refresh()
    End Sub
#Enable Warning BC40000 ' Type ou membre est obsolète.

    ''' <summary>
    ''' All four sport labels share this handler, and the label text is used as the sport name.
    ''' </summary>
    Private Sub lbl_Click(sender As Object, e As System.EventArgs) Handles lblFootball.Click, lblHockey.Click, lblBasketball.Click, lblHandball.Click
        Dim frmCheckInt As frmCheck
        Dim typeProno As String

        ' The timer is stopped during the download so it cannot toggle label images in the
        ' meantime; it is restarted at the end on every path.
        tmr.Stop()
        InitLabels()
        InitToolTipLabels()
        ' After InitLabels every label is blue, so this turns the clicked one gray and stops its
        ' blinking.
        ChangeCouleurFond(TryCast(sender, Label))
        TryCast(sender, Label).Refresh()

        ' The pause lets the pressed look show before the blocking download begins.
        System.Threading.Thread.Sleep(250)
        tt.SetToolTip(TryCast(sender, Label), String.Empty)

        currentSport = TryCast(sender, Label).Text
        dgvPronostics.Rows.Clear()
        btnResultats.Enabled = False
        lblNbPronostics.Visible = False

        ' Access is granted if either product is subscribed or the chosen day is before today;
        ' example: a non-subscriber picking yesterday gets through.
        Dim check As Boolean = curUser.isProductSubscribed("CPR", True, "") OrElse _
            curUser.isProductSubscribed("CPA", True, "") OrElse _
            currentDateValue < DateTime.Now.Date


        If check Then

            check = True

            ' The international set needs a location attestation. The dialog is skipped only when
            ' the attestation is both given and saved in settings, and any answer other than OK
            ' cancels the download.
            If rbtINT.Checked Then
                If Not (My.Settings.InternationalLocationAttestation AndAlso My.Settings.SaveInternationalLocationAttestation) Then
                    frmCheckInt = New frmCheck
                    frmCheckInt.curUser = curUser
                    frmCheckInt.showPanel(False)

                    check = (frmCheckInt.ShowDialog(Me) = DialogResult.OK)
                    frmCheckInt.Dispose()
                End If
            End If

            If check Then
                typeProno = String.Empty
                ' Index 0 and 2 both download the win-or-refund file: "DNB" for the French set and
                ' an empty type for international. Index 1 downloads "DC".
                Select Case cboTypePronostic.SelectedIndex
                    Case 0, 2
                        typeProno = If(rbtINT.Checked, String.Empty, "DNB")
                    Case 1
                        typeProno = "DC"
                End Select
                GetPronostics(currentSport, currentDateValue, typeProno)
            End If

        Else
            'Message blocage acces pronostic - ajout affiliation si necessaire
            If MessageBox.Show("Désolé votre demande ne peut aboutir car vous n’avez pas encore acquis le droit d’accès (ou vous avez omis de renouveler à temps votre abonnement) au service quotidien « Pronostics »." & Environment.NewLine & _
                               "Vous pouvez consulter uniquement les Pronostics et Archives du passé." & Environment.NewLine & _
                               "Souhaitez-vous vous inscrire maintenant pour acquérir le droit de recevoir, ocnsulter et lélécharger au quotidien tous les Pronostics disponibles la veille pour le jour suivant, 365 jours par an, disponibles pour tous les sports (Football, Hockey, Basketball, Handball)  ?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                MessageBox.Show("Vous allez être dirigé sur le site www.PrinoNex.com afin de vous inscrire et acquérir le droit d’accès au service Pronostics.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                curUser.gotoShop("")
            End If

        End If

        tmr.Start()
    End Sub

    ''' <summary>
    ''' Toggles between the blue flat look and the gray pressed look; any color other than RoyalBlue
    ''' is treated as pressed and goes back to blue.
    ''' </summary>
    Private Sub ChangeCouleurFond(ByVal lbl As Label)
        With lbl
            If .BackColor = Color.RoyalBlue Then
                .BorderStyle = BorderStyle.Fixed3D
                .BackColor = Color.Gray
            Else
                .BorderStyle = BorderStyle.FixedSingle
                .BackColor = Color.RoyalBlue
            End If
        End With
    End Sub

    Private Sub frmPronostics_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim idPub As String
        ' The current banner id is saved so the next opening of the form passes it to clsBanniere.
        idPub = clsBanniere.GetBanniereId(wbAds)

        If Not String.IsNullOrEmpty(idPub) Then
            My.Settings.LastIdBannierePronostics = idPub
        End If

        tt = Nothing
        ' Mono raises no bgw.Disposed, so cancelBgw is set here too.
        bgw.Dispose()
        cancelBgw = True
        htBmkLinks = Nothing
    End Sub

    ''' <summary>
    ''' Loads the banner before anything else is shown, and builds the tooltip object that
    ''' InitToolTipLabels needs when Load runs.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        pcbAdv.Visible = False
        wbAds.Visible = False
        wbAds.DocumentText = String.Empty
        Dim banniere As clsBanniere
        banniere = New clsBanniere(My.Settings.LastIdBannierePronostics)
        banniere.LoadBanniere(wbAds, pcbAdv)
        ' The picture box takes the web banner's position, so whichever of the two LoadBanniere
        ' shows appears in the same place.
        pcbAdv.Top = wbAds.Top
        pcbAdv.Left = wbAds.Left

        ' Add any initialization after the InitializeComponent() call.        
        tt = New ToolTip
        tt.SetToolTip(btnExportExcel, "Cliquez pour sauvegarder la liste sur votre ordinateur.")
        tt.SetToolTip(btnStatistiques, "Statistiques Générales")

        ' The French set is the default; GetPronostics, AfficheDonnees and bgw_DoWork all read
        ' this radio button.
        rbtFR.Checked = True
        htBmkLinks = clsConst.getBmkLinks
    End Sub

    Private Sub btnFermer_Click(sender As System.Object, e As System.EventArgs) Handles btnFermer.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Keeps the loading text from growing past four dots: as soon as a fifth dot is added it goes
    ''' back to the base text.
    ''' </summary>
    Private Sub lblChargement_TextChanged(sender As Object, e As System.EventArgs) Handles lblChargement.TextChanged
        If lblChargement.Text = "Chargement en cours....." Then
            lblChargement.Text = "Chargement en cours"
        End If
    End Sub

    ''' <summary>
    ''' Opens the results window for the loaded file. In daily mode it passes the type, sport and
    ''' date; in report mode it passes only the month and year given to the constructor.
    ''' </summary>
    Private Sub btnResultats_Click(sender As System.Object, e As System.EventArgs) Handles btnResultats.Click
        Dim fResultats As frmResultats
        fResultats = New frmResultats(moisRMprono, anneeRMprono)
        fResultats.curUser = curUser

        ' A zero year means AfficheRM never ran, so this is the daily view.
        If anneeRMprono = 0 Then
            fResultats.Tag = cboTypePronostic.SelectedIndex
            fResultats.currentSport = currentSport
            fResultats.currentDate = currentDateValue
            fResultats.lblTypePronostic.Text = "Pronostic " + cboTypePronostic.SelectedItem.ToString
            fResultats.lblResultats.Text = fResultats.lblResultats.Text & " de " & currentSport.ToLower & " du " & currentDateValue
        Else
            fResultats.Tag = String.Empty
            fResultats.lblResultats.Text = fResultats.lblResultats.Text & " de tous les sports"
            fResultats.lblTypePronostic.Text = "Pronostic " & typeRMProno & _
                                               " du mois de " & (New Date(anneeRMprono, moisRMprono, 1)).ToString("MMM") & _
                                               " " & anneeRMprono
        End If

        ' The Tag was set by AfficheDonnees; the button is only enabled once that has loaded at
        ' least one row.
        fResultats.fichierDonnees = dgvPronostics.Tag.ToString
        fResultats.Show()
        fResultats = Nothing
    End Sub

    ''' <summary>
    ''' Each tick toggles the icon on every label that is still blue, so unselected labels blink and
    ''' the gray selected label stays still.
    ''' </summary>
    Private Sub tmr_Tick(sender As System.Object, e As System.EventArgs) Handles tmr.Tick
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
    ''' Clicks on the bookmaker column either open the compound bet details or follow the
    ''' bookmaker's link; header clicks (row index -1) are ignored.
    ''' </summary>
    Private Sub dgvPronostics_CellClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvPronostics.CellClick
        If e.RowIndex > -1 Then
            If e.ColumnIndex = dgvPronostics.Columns.Item("colBookmaker").Index Then

                If dgvPronostics.Rows.Item(e.RowIndex).Cells("colBookmaker").Value.ToString = "Own Calc" OrElse _
                    dgvPronostics.Rows.Item(e.RowIndex).Cells("colBookmaker").Value.ToString = "Pari Composé" Then

                    Dim fPronosDetails As frmPronosDetails
                    fPronosDetails = New frmPronosDetails
                    fPronosDetails.BmkLinks = htBmkLinks

                    ' In daily mode the details title follows the combo index; in report mode it
                    ' is the translated report type set by AfficheRM.
                    If anneeRMprono = 0 Then
                        Select Case cboTypePronostic.SelectedIndex
                            Case 0
                                fPronosDetails.Tag = "Gagnant ou Retour sur Mise"
                            Case 1
                                fPronosDetails.Tag = "Double Chance"
                            Case 2
                                fPronosDetails.Tag = "Index"
                        End Select
                    Else
                        fPronosDetails.Tag = typeRMProno
                    End If

                    ' The whole row is handed over so the details window can reach the quotas
                    ' stored in its Tag.
                    fPronosDetails.row = dgvPronostics.Rows.Item(e.RowIndex)
                    fPronosDetails.prono = dgvPronostics.Rows.Item(e.RowIndex).Cells("colPronostic").Value.ToString
                    fPronosDetails.coteFavori = dgvPronostics.Rows.Item(e.RowIndex).Cells("colCote").Value.ToString
                    fPronosDetails.showPronosDetails()
                    ' In report mode the date comes from the last two characters of the day cell
                    ' written by AfficheDonnees: a cell ending in "07" gives day 7 of the report
                    ' month.
                    fPronosDetails.lblHour.Text = "    " + If(anneeRMprono = 0, dtpDatePronostics.Value, New Date(anneeRMprono, moisRMprono, CInt(Strings.Right(dgvPronostics.Rows.Item(e.RowIndex).Cells("colJour").Value.ToString, 2)))).ToString("d") + " - " + dgvPronostics.Rows.Item(e.RowIndex).Cells("colHeure").Value.ToString
                    fPronosDetails.lblMatch.Text = dgvPronostics.Rows.Item(e.RowIndex).Cells("colMatch").Value.ToString + "    "
                    fPronosDetails.Show()
                    fPronosDetails = Nothing
                Else
                    ' Only bookmakers found in htBmkLinks keep a non-gray link color, so the table
                    ' lookup is limited to known names.
                    If CType(dgvPronostics.CurrentCell, DataGridViewLinkCell).LinkColor <> Color.Gray Then
                        clsConst.OpenUrl(htBmkLinks.Item(dgvPronostics.CurrentCell.Value.ToString).ToString)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Changing the forecast type drops the shown rows and restarts the blinking, the same reset as
    ''' a date change.
    ''' </summary>
    Private Sub cboTypePronostic_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboTypePronostic.SelectedIndexChanged
        dgvPronostics.Rows.Clear()
        btnResultats.Enabled = False
        lblNbPronostics.Visible = False
        tmr.Stop()
        InitLabels()
        tmr.Start()
    End Sub

    Private Sub btnStatistiques_Click(sender As System.Object, e As System.EventArgs) Handles btnStatistiques.Click
        Dim fstats As frmStatistiques
        fstats = New frmStatistiques
        fstats.curUser = curUser
        fstats.Show()
        fstats = Nothing
    End Sub

    ''' <summary>
    ''' Public entry point for the monthly report for one forecast type, month and year across all
    ''' sports. It starts the background download, switches the form to report layout and shows the
    ''' month.
    ''' </summary>
    Public Sub AfficheRM(ByVal pronoRM As String, ByVal moisRM As String, ByVal anneeRM As String, ByVal blnFR As Boolean)
        Dim margin As Integer

        If blnFR Then
            rbtFR.Checked = True
        Else
            rbtINT.Checked = True
        End If

        ' The download starts before the month and year fields are parsed; bgw_DoWork gets its
        ' values only from the argument array.
        bgw.RunWorkerAsync(New String() {pronoRM, moisRM, anneeRM})

        moisRMprono = Convert.ToInt32(moisRM)
        anneeRMprono = Convert.ToInt32(anneeRM)

        ' The short codes are turned into display text; typeRMProno then holds that text for the
        ' details and results windows.
        If pronoRM = "DC" Then pronoRM = "Double Chance"
        If pronoRM = "DNB" Then pronoRM = "Gagnat ou Retour sur Mise"
        typeRMProno = pronoRM

        ' The sport-label blink timer stops and the loading-dots timer starts; the sport labels,
        ' type combo and date picker are hidden because the report covers all sports.
        tmr.Stop()
        tmrRM.Start()
        rbtINT.Visible = False
        rbtFR.Visible = False
        cboTypePronostic.Visible = False
        lblChargement.Visible = True
        lblFootball.Visible = False
        lblHockey.Visible = False
        lblHandball.Visible = False
        lblBasketball.Visible = False
        dtpDatePronostics.Visible = False

        margin = 0
        dgvPronostics.Columns.Item("colSport").Visible = True
        dgvPronostics.Columns.Item("colJour").Visible = True
        ' The form and grid are widened by the combined width of the two report columns added in
        ' front.
        margin = dgvPronostics.Columns.Item("colSport").Width + dgvPronostics.Columns.Item("colJour").Width

        Me.Width = 794 + margin
        dgvPronostics.Width = 735 + margin

        lblPronostics.Text = "Rapport Mensuel Pronostics " & pronoRM & " de tous les sports"
        lblRM.Visible = True
        lblRM.Text = "Mois de " & (New Date(anneeRMprono, moisRMprono, 1)).ToString("MMM") & " " & anneeRM
    End Sub

    Private Sub bgw_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles bgw.Disposed
        cancelBgw = True
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and downloads the report file into the application data folder.
    ''' Errors are returned as a message in e.Result instead of being shown here.
    ''' </summary>
    Private Sub bgw_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgw.DoWork

        Try
            If My.Computer.Network.IsAvailable Then
                Dim arg() As String
                Dim pathCotesFTP As String

                arg = e.Argument

                pathCotesFTP = "ftp://" + My.Settings.ServeurFtpC
                If Not pathCotesFTP.EndsWith("/") Then pathCotesFTP = String.Concat(pathCotesFTP, "/")
                If rbtFR.Checked Then pathCotesFTP = String.Concat(pathCotesFTP, "fr/")

                ' Example: report type "DC" for month "03" gives "DC_prono_rm_" plus the year
                ' string, then "03", then ".txt"; the month text is used exactly as given, so "3"
                ' and "03" name different files.
                nomFichierRM = arg(0) & "_prono_rm_" & arg(2) & arg(1) & ".txt"

                clsDataFiles.GetFTPFile(pathCotesFTP, My.Settings.UserFtpC, My.Settings.PwdFtpC, nomFichierRM, Application.UserAppDataPath & "\" & nomFichierRM)
            Else
                ' No network is thrown on purpose so it follows the same message path as a failed
                ' download.
                Throw New Exception
            End If
        Catch ex As Exception
            ' After the form closes no message is produced, so nothing is shown for a cancelled
            ' download.
            If cancelBgw Then Exit Sub
            e.Result = (" DrataFen ne peut pas télécharger les données." & Environment.NewLine & _
                               "Ce problème peut avoir différentes causes, notamment :" & Environment.NewLine & _
                               " - La connexion Internet a été momentanément perdue." & Environment.NewLine & _
                               " - Vous n'avez pas de connexion Internet." & Environment.NewLine & _
                               "Veuillez y remédier puis réessayer.")
            ' Marking the worker cancelled stops the completion handler from trying to display a
            ' file that was not downloaded.
            cancelBgw = True
        End Try

    End Sub

    ''' <summary>
    ''' Adds one dot per tick; the text cycles from the base text up to four dots.
    ''' </summary>
    Private Sub tmrRM_Tick(sender As System.Object, e As System.EventArgs) Handles tmrRM.Tick
        lblChargement.Text += "."

        If lblChargement.Text = "Chargement en cours....." Then
            lblChargement.Text = "Chargement en cours"
        End If
    End Sub

    Private Sub bgw_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgw.RunWorkerCompleted
        ' The failed download's message is shown here, on the window's thread.
        If e.Result IsNot Nothing Then clsMessageBox.show(e.Result.ToString)
        ' Report lines carry sport and day first, so AfficheDonnees is called in report mode.
        If Not cancelBgw Then AfficheDonnees(Application.UserAppDataPath & "\" & nomFichierRM, True)
        tmrRM.Stop()
        lblChargement.Visible = False
    End Sub

    ''' <summary>
    ''' Opens the odds window for the same user and leaves it running on its own.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Dim fCotes As frmCotes
        fCotes = New frmCotes()
        fCotes.curUser = curUser
        fCotes.Show()
        fCotes = Nothing
    End Sub

    ''' <summary>
    ''' Adjusts the grid for a forecast type index. Types 0 and 1 show the forecast column with the
    ''' normal match width; type 2 relabels it Index, widens the match column and hides the
    ''' bookmaker column and lblReussite.
    ''' </summary>
    Private Sub InitCols(ByVal typeProno As Integer)

        Select Case typeProno
            Case 0, 1 'gagnant ou dc
                dgvPronostics.Columns("colPronostic").HeaderText = "Pronostic"
                dgvPronostics.Columns("colMatch").Width = 256
                lblClick.Text = "Cliquez sur Pari Composé pour connaitre les cotes, les bookmakers et la distribution de mises."
            Case 2
                dgvPronostics.Columns("colPronostic").HeaderText = "Index"
                ' The match column is widened only while it is at the normal 256. Example: with a
                ' 100-wide bookmaker column it becomes 356, and a second Index load finds 356 and
                ' leaves it unchanged.
                If dgvPronostics.Columns("colMatch").Width = 256 Then dgvPronostics.Columns("colMatch").Width += dgvPronostics.Columns("colBookmaker").Width
                lblClick.Text = "INDEX : Signe de base à associer au signe X pour composer des paris à risque modéré"
        End Select

        dgvPronostics.Columns("colBookmaker").Visible = typeProno <> 2
        lblReussite.Visible = typeProno <> 2

    End Sub

End Class
