' Shows the matches and scores of one day for a chosen sport, or a monthly report, in a grid on a
' window that resizes itself to fit the rows. Clicking a sport label sets the grid columns for
' that sport and fetches a dated text file over FTP into the user's application data folder. Its
' pipe-separated lines are parsed into rows, then the local copy is deleted. AfficheRM takes the
' monthly path instead: it adds a day column, downloads on a BackgroundWorker, and the completion
' handler parses the file with every field shifted by one. The shared cancelBgw flag stops that
' display once the form closes or the download fails.
Imports System.Text
Imports System.ComponentModel
Imports System.IO
Imports System.Threading
Public Class frmMatchesEtScores
    ''' <summary>
    ''' Must be assigned before a daily download succeeds, because GetMatchesEtScores calls mktTrace
    ''' on it.
    ''' </summary>
    Public curUser As clsUser
    ''' <summary>
    ''' Day used for daily downloads; it is copied from the date picker on load and whenever the
    ''' picker changes.
    ''' </summary>
    Dim currentDateValue As Date
    ''' <summary>
    ''' Set from the clicked label's Text or from a label's Tag in upper case. AfficheDonnees and
    ''' FormatGridMatchesScores compare it case-sensitively with upper-case names, so any other
    ''' value gets the football layout.
    ''' </summary>
    Dim currentSport As String
    Private tt As ToolTip
    ''' <summary>
    ''' Written by the worker thread and read by the completion handler to locate the downloaded
    ''' report.
    ''' </summary>
    Dim nomFichierRM As String
    ''' <summary>
    ''' Report year and month, combined with each line's day field to build the day column.
    ''' </summary>
    Dim anneeRMms As Integer
    Dim moisRMms As Integer
    ''' <summary>
    ''' Set by disposal, by form closing or by a failed report download, and never cleared. While it
    ''' is true, the completion handler displays nothing.
    ''' </summary>
    Dim cancelBgw As Boolean = False

    ''' <summary>
    ''' Handles both CloseUp and ValueChanged, so one pick may run it twice. It only clears the grid
    ''' and resets the labels to their blinking state, so the user must click a sport again to
    ''' download.
    ''' </summary>
    Private Sub dtpDateMatches_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpDateMatches.CloseUp, dtpDateMatches.ValueChanged
        Me.currentDateValue = Me.dtpDateMatches.Value
        Me.dgvMatchesEtScores.Rows.Clear()
        Me.lblNbMatchs.Visible = False
        Me.tmr.Stop()
        Me.InitLabels()
        Me.tmr.Start()
    End Sub

    ''' <summary>
    ''' Runs synchronously on the window's thread. It lists the remote files that match the sport
    ''' and date, downloads the last one listed, displays it and then deletes the local copy. Every
    ''' failure ends with an empty grid and a message.
    ''' </summary>
    Private Sub GetMatchesEtScores(ByVal sportMatchsEtScores As String, _
                          ByVal dateMatchsEtScores As DateTime)
        Dim strFichierToDownload, strFichiersDistants, strFichierLocal As String
        Dim UserMatchesScores, PwdMatchesScores As String
        Dim FichierDispo As Boolean
        Dim strDateMatchsEtScores As String
        Dim strDossier As String 'nom du dossier où se trouve le fichier à tel
        Dim listeFichiers() As String

        Me.lblNbMatchs.Visible = False
        Me.lblChargement.Text = "Chargement en cours"
        Me.lblChargement.Visible = True
        Me.lblChargement.Refresh()
        ' Builds yyyyMMdd with zero padding, so month 3 and day 5 give the four-digit year
        ' followed by 0305.
        strDateMatchsEtScores = dateMatchsEtScores.Year.ToString("0000") & _
                        dateMatchsEtScores.Month.ToString("00") & _
                        dateMatchsEtScores.Day.ToString("00")

        strDossier = String.Empty
        If Not strDossier.EndsWith("/") Then strDossier &= "/"


        ' FTP credentials come from application settings and are shared with the monthly download.
        UserMatchesScores = My.Settings.UserFtpC
        PwdMatchesScores = My.Settings.PwdFtpC
        FichierDispo = False

        Cursor.Current = Cursors.WaitCursor
        strFichierToDownload = String.Empty
        strFichierLocal = String.Empty

        'fichiers match
        Select Case sportMatchsEtScores.ToUpper
            ' Maps the upper-cased sport to a file prefix. For HOCKEY the name becomes
            ' Hockey_matchescores_ followed by the date string and .txt. An unmatched sport leaves
            ' the prefix empty.
            Case "FOOTBALL" : strFichierToDownload = "Football"
            Case "HOCKEY" : strFichierToDownload = "Hockey"
            Case "BASKETBALL" : strFichierToDownload = "Basketball"
            Case "HANDBALL" : strFichierToDownload = "Handball"
        End Select


        'fichiers match
        strFichierToDownload &= "_matchescores_" & strDateMatchsEtScores & ".txt"

        'strFichiersDistants = Chemin du serveur
        strFichiersDistants = "ftp://" & My.Settings.ServeurFtpC
        If Not strFichiersDistants.EndsWith("/") Then strFichiersDistants &= "/"

        'strFichierLocal = C:\Users\...\Application Data\Prinonex.com
        strFichierLocal = Application.UserAppDataPath & "\"

        ' Without a network the connection message is shown and FichierDispo stays False, so the
        ' grid is only cleared.
        If My.Computer.Network.IsAvailable Then

            Try

                ' The file name is passed as a filter, and the last entry of the returned list is
                ' taken as the file to fetch. An empty last entry is treated as no matches and
                ' returns early, when no local file has been created yet.
                listeFichiers = clsDataFiles.GetFTPFilesList(strFichiersDistants, UserMatchesScores, PwdMatchesScores, strFichierToDownload)
                If String.IsNullOrEmpty(listeFichiers(listeFichiers.Length - 1)) Then
                    Cursor.Current = Cursors.Default
                    Me.dgvMatchesEtScores.Rows.Clear()
                    Me.lblChargement.Visible = False
                    MessageBox.Show("Pas de matches disponibles à la date et pour le sport demandés.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return
                Else
                    ' The local copy keeps the listed remote name inside the application data
                    ' folder.
                    strFichierLocal &= listeFichiers(listeFichiers.Length - 1)
                    clsDataFiles.GetFTPFile(strFichiersDistants, UserMatchesScores, PwdMatchesScores, _
                                            listeFichiers(listeFichiers.Length - 1), strFichierLocal)
                    FichierDispo = True
                End If
                Cursor.Current = Cursors.Default
            Catch exp As Exception
                Cursor.Current = Cursors.Default
                Me.lblChargement.Visible = False
                Call clsMessageBox.showMessage(clsMessageBox.msgDownloadProblem, "")
            End Try
        Else
            Cursor.Current = Cursors.Default
            Me.lblChargement.Visible = False
            Call clsMessageBox.showMessage(clsMessageBox.msgConnectionProblem, "")
        End If


        Cursor.Current = Cursors.WaitCursor
        If FichierDispo Then
            ' Usage is traced only after a successful download.
            Me.curUser.mktTrace("MATCHES-SCORES", Me.currentSport)

            Call AfficheDonnees(strFichierLocal)

        Else
            Me.dgvMatchesEtScores.Rows.Clear()
        End If
        Me.lblChargement.Visible = False
        ' Runs whether display succeeded or not, so the downloaded file never outlives this call.
        If File.Exists(strFichierLocal) Then File.Delete(strFichierLocal)
    End Sub

    ''' <summary>
    ''' Parses pipe-separated lines into grid rows. Field 0 holds the first grid value, field 1 a
    ''' count, field 2 holds "home - away", and the score fields follow. In report mode blnRM adds a
    ''' leading day-of-month field, so every position shifts by one. Afterwards it resizes the grid
    ''' and the window to the rows.
    ''' </summary>
    Private Sub AfficheDonnees(ByVal strFichierDonnees As String, Optional ByVal blnRM As Boolean = False)
        Dim intNewHeight, intStep, intMaxH, intTaillebarres As Integer
        Dim posData, posNbMatchs, posEqup1, posScMT, posScP2, posScp3, posScOt, posScFinal As Integer
        Dim posInitial As Integer
        Dim posSupl As Integer
        Dim line As String
        Dim data() As String
        Dim matchs() As String


        ' Holds the grid's old height, and later becomes the change in height applied to the
        ' window.
        intMaxH = Me.dgvMatchesEtScores.Height
        ' Starts at the header height and grows by one template row height per line read.
        intNewHeight = Me.dgvMatchesEtScores.ColumnHeadersHeight
        posSupl = 0
        If blnRM Then posSupl = 1
        posInitial = 0
        posData = 0 + posSupl
        posNbMatchs = 1 + posSupl

        posEqup1 = 2 + posSupl
        posScMT = 3 + posSupl
        posScP2 = 4 + posSupl
        posScp3 = 5 + posSupl
        posScFinal = 6 + posSupl
        posScOt = 7 + posSupl
        Me.dgvMatchesEtScores.Rows.Clear()
        Try
            Using reader As StreamReader = New StreamReader(strFichierDonnees)


                With Me.dgvMatchesEtScores
                    .Visible = False
                    .SuspendLayout()
                    .Rows.Clear()

                    ' Do...Loop Until reads at least one line. With an empty file the first
                    ' ReadLine returns Nothing, the Replace call throws, and the catch shows the
                    ' display message.
                    Do
                        line = reader.ReadLine
                        ' Undoes the escaped ampersand and the doubled single quote found in team
                        ' names.
                        line = line.Replace("&AMP;", "&")
                        line = line.Replace("''", "'")
                        data = Split(line, "|")
                        ' A team field without " - " leaves one element, so matchs(1) throws and
                        ' stops the load. The rows already added stay in the grid.
                        matchs = Split(data(posEqup1), " - ")
                        Dim strJour As String = String.Empty
                        If blnRM Then
                            ' The day field plus the report month and year gives, for example, day
                            ' 5 shown as the short weekday name followed by 05, in the current
                            ' culture.
                            Dim jourRM As New Date(anneeRMms, moisRMms, Convert.ToInt32(data(posInitial)))
                            strJour = jourRM.ToString("ddd dd")
                        End If
                        ' Hockey fills all ten cells: MT, P2 and P3 from fields 3 to 5, the final
                        ' from field 6 and overtime from field 7 (one higher in report mode).
                        If Me.currentSport = "HOCKEY" Then
                            .Rows.Add(strJour, _
                                     data(posData), _
                                     data(posNbMatchs), _
                                     matchs(0), _
                                     matchs(1), _
                                     data(posScMT), _
                                     data(posScP2), _
                                     data(posScp3), _
                                     data(posScFinal), _
                                     data(posScOt))
                        ElseIf Me.currentSport = "BASKETBALL" Then
                            ' Basketball takes its final from field 5 and overtime from the last
                            ' field of each line, leaving P3 empty. On a daily line with 8 fields,
                            ' the final is data(5) and overtime is data(7).
                            posScFinal = posScp3
                            posScOt = data.GetUpperBound(0)
                            .Rows.Add(strJour, _
                                     data(posData), _
                                     data(posNbMatchs), _
                                     matchs(0), _
                                     matchs(1), _
                                     data(posScMT), _
                                     data(posScP2), _
                                     String.Empty, _
                                     data(posScFinal), _
                                     data(posScOt))
                        ElseIf Me.currentSport = "HANDBALL" And ((Not blnRM And data.GetUpperBound(0) = 6) OrElse (blnRM And data.GetUpperBound(0) = 7)) Then
                            posScFinal = posScp3
                            .Rows.Add(strJour, _
                                     data(posData), _
                                     data(posNbMatchs), _
                                     matchs(0), _
                                     matchs(1), _
                                     data(posScMT), _
                                     data(posScP2), _
                                     String.Empty, _
                                     data(posScFinal))
                        Else
                            ' Football and short handball lines have only a half-time score and a
                            ' final, which comes from field 4.
                            posScFinal = posScP2
                            .Rows.Add(strJour, _
                                     data(posData), _
                                     data(posNbMatchs), _
                                     matchs(0), _
                                     matchs(1), _
                                     data(posScMT), _
                                     String.Empty, _
                                     String.Empty, _
                                     data(posScFinal))
                        End If

                        ' The height is summed per row so the window can be sized to the whole
                        ' list below.
                        intNewHeight += .RowTemplate.Height 'Check the height of datagrid
                    Loop Until reader.EndOfStream()
                    .Visible = True
                    Me.Refresh()
                End With
            End Using
            ' Height of the title bar and borders, that is the window height minus its client
            ' area.
            intTaillebarres = Me.Height - Me.ClientSize.Height
            ' Tallest grid that fits in the primary screen's working area. It leaves room for the
            ' grid top, the banner and fixed margins of 30, 30 and 24 pixels.
            intStep = Screen.PrimaryScreen.WorkingArea.Height - (intTaillebarres + Me.dgvMatchesEtScores.Top + 30 + Me.wbAds.Height + 30 + 24)
            ' When the rows need more than that, the grid is capped, the window fills the working
            ' area height and the banner is moved to the bottom.
            If intNewHeight > intStep Then
                Me.dgvMatchesEtScores.Height = intStep
                Me.Height = Screen.PrimaryScreen.WorkingArea.Height - intTaillebarres
                Me.wbAds.Top = Me.ClientSize.Height - 30 - Me.wbAds.Height

            ElseIf intNewHeight > Me.dgvMatchesEtScores.ColumnHeadersHeight Then
                Me.dgvMatchesEtScores.Height = intNewHeight + 2
                intMaxH = Me.dgvMatchesEtScores.Height - intMaxH
                Me.Height = Me.Height + intMaxH
                Me.wbAds.Top += intMaxH
            End If
            Me.pcbAdv.Top = Me.wbAds.Top
            ' Centres the close button vertically on the banner.
            Me.btnFermer.Top = Me.wbAds.Top + Convert.ToInt32((Me.wbAds.Height - Me.btnFermer.Height) / 2)
            Me.lblNbMatchs.Text = Me.dgvMatchesEtScores.RowCount.ToString & " matchs"
            Me.lblNbMatchs.Left = Me.Width - Me.lblNbMatchs.Width - 30
            Me.lblNbMatchs.Visible = True
        Catch Ex As Exception
            MessageBox.Show("Problème d'affichage des données du fichier des matchs.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Stop)
        Finally
            Me.dgvMatchesEtScores.Visible = True
            Me.dgvMatchesEtScores.ResumeLayout()
        End Try


    End Sub

    ''' <summary>
    ''' Builds semicolon-separated text from the visible columns only, with a header line first, and
    ''' hands it to the export dialog. Score cells get a leading apostrophe, which spreadsheets read
    ''' as a text marker, so a score such as 2-1 is not converted.
    ''' </summary>
    Private Sub btnExportExcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportExcel.Click
        Dim formExportExcel As frmExportExcel
        Dim sb As Text.StringBuilder = New Text.StringBuilder
        Dim headerCol As Windows.Forms.DataGridViewColumn
        Dim headerrow As Windows.Forms.DataGridViewRow
        Dim headercell As Windows.Forms.DataGridViewCell
        Dim idxScM, idxScF, idxScP2, idxScP3 As Integer

        For Each headerCol In Me.dgvMatchesEtScores.Columns
            If headerCol.Visible Then
                sb.Append(headerCol.HeaderText & ";")
            End If
        Next
        ' Drops the trailing semicolon of the header line before the line break.
        sb.Remove(sb.Length - 1, 1)
        sb.Append(vbNewLine)
        idxScM = Me.dgvMatchesEtScores.Columns("colScMT").Index
        idxScF = Me.dgvMatchesEtScores.Columns("colScFinal").Index
        idxScP2 = Me.dgvMatchesEtScores.Columns("colScP2").Index
        idxScP3 = Me.dgvMatchesEtScores.Columns("colScP3").Index
        For Each headerrow In Me.dgvMatchesEtScores.Rows
            For Each headercell In headerrow.Cells
                If Me.dgvMatchesEtScores.Columns(headercell.ColumnIndex).Visible Then
                    ' Column indexes were looked up by name above so that score cells can be
                    ' recognised here by index.
                    If headercell.ColumnIndex = idxScM OrElse headercell.ColumnIndex = idxScP2 OrElse headercell.ColumnIndex = idxScP3 OrElse headercell.ColumnIndex = idxScF Then
                        sb.Append("'")
                        sb.Append(headercell.Value.ToString & ";")
                    Else
                        sb.Append(headercell.Value.ToString & ";")
                    End If
                End If
            Next
            sb.Remove(sb.Length - 1, 1)
            sb.Append(vbNewLine)
        Next

        sb.Remove(sb.Length - 1, 1)
        formExportExcel = New frmExportExcel
        formExportExcel.NomRepertoireDefaut = "matches"
        ' The default file name uses the picker's date, for example HOCKEY 05-03- followed by the
        ' year for day 5 of month 3.
        formExportExcel.NomFichier = String.Format(Me.currentSport & " {0:00}-{1:00}-{2:0000}", Me.dtpDateMatches.Value.Day, Me.dtpDateMatches.Value.Month, Me.dtpDateMatches.Value.Year)
        formExportExcel.DonneesExport = sb
        formExportExcel.ShowDialog()
        ' The dialog is modal, so it is disposed only after the user closes it.
        formExportExcel.Dispose()
        formExportExcel = Nothing
    End Sub

    ''' <summary>
    ''' Saves the banner's id so that the constructor can pass it to clsBanniere the next time the
    ''' window opens.
    ''' </summary>
    Private Sub frmMatchesEtScores_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim strBanniereId As String

        strBanniereId = clsBanniere.GetBanniereId(Me.wbAds)
        If Not String.IsNullOrEmpty(strBanniereId) Then
            My.Settings.LastIdBanniereMatchsEtScores = strBanniereId
        End If
        Me.tt = Nothing
        ' Disposing raises bgw.Disposed, which sets cancelBgw (Mono raises none, so it is set here
        ' too). A download still running then shows no error and its completion displays nothing.
        Me.bgw.Dispose()
        Me.cancelBgw = True
    End Sub


    ''' <summary>
    ''' Setting the picker to today raises its ValueChanged handler when the value changes. Nothing
    ''' downloads until a sport label is clicked, and the timer makes the labels blink meanwhile.
    ''' </summary>
    Private Sub frmMatchesEtScores_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.dtpDateMatches.Value = Today
        Me.currentDateValue = Me.dtpDateMatches.Value
        Call InitToolTipLabels()
        Me.tmr.Start()
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ' The help topic is stored in the button's Tag.
        Call clsConst.showHelp(Me, Me.btnHelp.Tag.ToString)
    End Sub

    ''' <summary>
    ''' Hides the banner controls, loads a banner starting from the last saved id and places the
    ''' picture over the banner. The tooltip object is created here because Load and the label
    ''' clicks rely on it.
    ''' </summary>
    Public Sub New()

        ' Appel requis par la conception de windows form.
        Me.InitializeComponent()

        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().
        Me.pcbAdv.Visible = False
        Me.wbAds.Visible = False
        Me.wbAds.DocumentText = String.Empty

        With New clsBanniere(My.Settings.LastIdBanniereMatchsEtScores)
            .LoadBanniere(Me.wbAds, Me.pcbAdv)
        End With

        Me.pcbAdv.Top = Me.wbAds.Top
        Me.pcbAdv.Left = Me.wbAds.Left

        ' ToolTip
        Me.tt = New ToolTip()
        Me.tt.SetToolTip(Me.btnExportExcel, "Cliquez pour sauvegarder la liste sur votre ordinateur.")

    End Sub

    Private Sub btnFermer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFermer.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every label gets the download hint again, and lbl_Click then clears it on the clicked label.
    ''' </summary>
    Private Sub InitToolTipLabels()
        Me.tt.SetToolTip(Me.lblFootball, "Cliquez ici pour télécharger.")
        Me.tt.SetToolTip(Me.lblHockey, "Cliquez ici pour télécharger.")
        Me.tt.SetToolTip(Me.lblHandball, "Cliquez ici pour télécharger.")
        Me.tt.SetToolTip(Me.lblBasketball, "Cliquez ici pour télécharger.")
    End Sub

    ''' <summary>
    ''' Puts all four labels back in the unselected state: blue with the download icon, which
    ''' tmr_Tick blinks.
    ''' </summary>
    Private Sub InitLabels()
        Me.lblHockey.Image = My.Resources.telechargement20x20
        Me.lblBasketball.Image = My.Resources.telechargement20x20
        Me.lblHandball.Image = My.Resources.telechargement20x20
        Me.lblFootball.Image = My.Resources.telechargement20x20
        Me.lblHockey.BackColor = Color.RoyalBlue
        Me.lblBasketball.BackColor = Color.RoyalBlue
        Me.lblHandball.BackColor = Color.RoyalBlue
        Me.lblFootball.BackColor = Color.RoyalBlue
        Me.lblHockey.Refresh()
        Me.lblBasketball.Refresh()
        Me.lblHandball.Refresh()
        Me.lblFootball.Refresh()
    End Sub
    ''' <summary>
    ''' Order matters here. The blink timer stops and the labels reset, so the clicked label is blue
    ''' and ChangeCouleurFond always turns it gray. The refresh and 250 ms pause let that show
    ''' before the synchronous download blocks the window's thread. The columns are then set for the
    ''' sport before the rows arrive.
    ''' </summary>
    Private Sub lbl_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles lblFootball.Click, lblBasketball.Click, lblHockey.Click, lblHandball.Click
        Me.tmr.Stop()
        Me.InitLabels()
        Me.InitToolTipLabels()
        Me.ChangeCouleurFond(TryCast(sender, Label))
        TryCast(sender, Label).Refresh()
        Thread.Sleep(250)
        Me.tt.SetToolTip(TryCast(sender, Label), String.Empty)
        Me.currentSport = TryCast(sender, Label).Text
        Me.FormatGridMatchesScores()
        Call GetMatchesEtScores(Me.currentSport, Me.currentDateValue)
        Me.tmr.Start()
    End Sub

    ''' <summary>
    ''' Toggles between the selected gray, sunken look and the unselected blue, flat look.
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

    ''' <summary>
    ''' Caps the loading dots at four: appending a fifth resets the text to no dots.
    ''' </summary>
    Private Sub lblChargement_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblChargement.TextChanged
        If Me.lblChargement.Text = "Chargement en cours....." Then Me.lblChargement.Text = "Chargement en cours"
    End Sub


    ''' <summary>
    ''' Blinks the download icon by toggling it on each blue label. The gray, selected label keeps
    ''' its current image.
    ''' </summary>
    Private Sub tmr_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmr.Tick
        If Me.lblFootball.BackColor = Color.RoyalBlue Then
            If Not Me.lblFootball.Image Is Nothing Then
                Me.lblFootball.Image = Nothing
            Else
                Me.lblFootball.Image = My.Resources.telechargement20x20
            End If
        End If
        If Me.lblHockey.BackColor = Color.RoyalBlue Then
            If Not Me.lblHockey.Image Is Nothing Then
                Me.lblHockey.Image = Nothing
            Else
                Me.lblHockey.Image = My.Resources.telechargement20x20
            End If
        End If
        If Me.lblBasketball.BackColor = Color.RoyalBlue Then
            If Not Me.lblBasketball.Image Is Nothing Then
                Me.lblBasketball.Image = Nothing
            Else
                Me.lblBasketball.Image = My.Resources.telechargement20x20
            End If
        End If
        If Me.lblHandball.BackColor = Color.RoyalBlue Then
            If Not Me.lblHandball.Image Is Nothing Then
                Me.lblHandball.Image = Nothing
            Else
                Me.lblHandball.Image = My.Resources.telechargement20x20
            End If
        End If
    End Sub


    ''' <summary>
    ''' Shows only the score columns the sport's layout in AfficheDonnees fills, and the day column
    ''' only in report mode. It then widens the grid, the logo, the window and the button positions
    ''' by the width of the extra columns.
    ''' </summary>
    Private Sub FormatGridMatchesScores(Optional ByVal blnRM As Boolean = False)
        Dim intGain As Integer = 0

        Me.dgvMatchesEtScores.Rows.Clear()
        Me.lblNbMatchs.Visible = False
        Me.dgvMatchesEtScores.Columns("colJour").Visible = blnRM
        ' P2 is shown for hockey, basketball and handball, P3 only for hockey, and overtime for
        ' hockey and basketball, matching the cells that AfficheDonnees fills.
        Me.dgvMatchesEtScores.Columns("colScP2").Visible = Me.currentSport = "HOCKEY" Or Me.currentSport = "BASKETBALL" Or Me.currentSport = "HANDBALL"
        Me.dgvMatchesEtScores.Columns("colScP3").Visible = Me.currentSport = "HOCKEY"
        Me.dgvMatchesEtScores.Columns("colScOT").Visible = Me.currentSport = "HOCKEY" Or Me.currentSport = "BASKETBALL"




        If Me.currentSport = "HOCKEY" Then
            Me.dgvMatchesEtScores.Columns("colScMT").HeaderText = "Sc. P1"
            Me.dgvMatchesEtScores.Columns("colScMT").ToolTipText = "Score 1ére période"
            intGain = Me.dgvMatchesEtScores.Columns("colScP2").Width _
                      + Me.dgvMatchesEtScores.Columns("colScP3").Width _
                      + Me.dgvMatchesEtScores.Columns("colScOT").Width
            Me.pcbLogiciel.Image = My.Resources.img_match_Ho
        ElseIf Me.currentSport = "HANDBALL" Then
            Me.dgvMatchesEtScores.Columns("colScMT").HeaderText = "Sc.  P1"
            Me.dgvMatchesEtScores.Columns("colScMT").ToolTipText = "Score 1ére période"
            intGain = Me.dgvMatchesEtScores.Columns("colScP2").Width
            Me.pcbLogiciel.Image = My.Resources.img_match_F
        ElseIf Me.currentSport = "BASKETBALL" Then
            Me.dgvMatchesEtScores.Columns("colScMT").HeaderText = "Sc. P1"
            Me.dgvMatchesEtScores.Columns("colScMT").ToolTipText = "Score 1ére période"
            intGain = Me.dgvMatchesEtScores.Columns("colScP2").Width + Me.dgvMatchesEtScores.Columns("colScOT").Width
            Me.pcbLogiciel.Image = My.Resources.img_match_B
        Else
            Me.dgvMatchesEtScores.Columns("colScMT").HeaderText = "Sc. MT"
            Me.dgvMatchesEtScores.Columns("colScMT").ToolTipText = "Score Mi-temps"
            Me.pcbLogiciel.Image = My.Resources.img_match_F
        End If

        If blnRM Then
            intGain += Me.dgvMatchesEtScores.Columns("colJour").Width
        End If
        ' With extra columns 50 pixels wide each, hockey gains 150: the grid becomes 751 and the
        ' window 811.
        Me.dgvMatchesEtScores.Width = 601 + intGain
        Me.pcbLogiciel.Width = 581 + intGain
        Me.Width = 661 + intGain
        ' The banner is shifted right by half the gain. Convert.ToInt32 rounds halves to even, so
        ' a gain of 75 gives 37.5, rounded to 38.
        Me.pcbAdv.Left = 46 + Convert.ToInt32(intGain / 2)
        Me.wbAds.Left = 46 + Convert.ToInt32(intGain / 2)
        Me.btnHelp.Left = 532 + intGain
        Me.btnFermer.Left = 532 + intGain
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Public entry for the monthly report. The sport code maps to a label's Tag, and the worker
    ''' receives the code, month, year and a language flag. The worker builds the file name as code,
    ''' _ms_rm_, year and month using the strings exactly as passed, so any zero padding must come
    ''' from the caller.
    ''' </summary>
    Public Sub AfficheRM(ByVal sportRM As String, ByVal moisRM As String, ByVal anneeRM As String, ByVal str As String)
        Select Case sportRM
            Case "F" : Me.currentSport = Me.lblFootball.Tag.ToString.ToUpper
            Case "HO" : Me.currentSport = Me.lblHockey.Tag.ToString.ToUpper
            Case "HA" : Me.currentSport = Me.lblHandball.Tag.ToString.ToUpper
            Case "B" : Me.currentSport = Me.lblBasketball.Tag.ToString.ToUpper
        End Select
        Call FormatGridMatchesScores(True)
        ' RunWorkerAsync throws if the worker is already busy. The month and year fields are
        ' assigned after the start, but only the completion handler reads them, and it runs on
        ' this thread after this method returns.
        Me.bgw.RunWorkerAsync(New String() {sportRM, moisRM, anneeRM, str})
        Me.moisRMms = Convert.ToInt32(moisRM)
        Me.anneeRMms = Convert.ToInt32(anneeRM)
        ' Swaps the label blink timer for the loading-dots timer and hides the daily controls,
        ' which do not apply to a report.
        Me.tmr.Stop()
        Me.tmrRM.Start()
        Me.lblChargement.Visible = True
        Me.lblFootball.Visible = False
        Me.lblHockey.Visible = False
        Me.lblHandball.Visible = False
        Me.lblBasketball.Visible = False
        Me.dtpDateMatches.Visible = False
        Me.lblMatches.Text = "Rapport Mensuel Matches de " & Me.currentSport
        ' Short month name in the current culture, followed by the year as passed.
        Me.lblRM.Text = "Mois de " & New Date(Me.anneeRMms, Me.moisRMms, 1).ToString("MMM") & " " & anneeRM
        Me.lblRM.Visible = True
    End Sub

    Private Sub bgw_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles bgw.Disposed
        Me.cancelBgw = True
    End Sub

    ''' <summary>
    ''' Runs off the window's thread, so it touches no control. It only records the file name and,
    ''' on failure, a message in e.Result. The FR flag adds a fr/ subfolder, and a missing network
    ''' is thrown into the same catch.
    ''' </summary>
    Private Sub bgw_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgw.DoWork
        Dim strFichiersDistants As String
        Dim args() As String
        Try
            If My.Computer.Network.IsAvailable Then
                args = DirectCast(e.Argument, String())

                'strFichiersDistants = Chemin du serveur
                strFichiersDistants = "ftp://" & My.Settings.ServeurFtpC
                If Not strFichiersDistants.EndsWith("/") Then strFichiersDistants &= "/"
                If args(3) = "FR" Then
                    strFichiersDistants &= "fr/"
                End If
                Me.nomFichierRM = args(0) & "_ms_rm_" & args(2) & args(1) & ".txt"
                clsDataFiles.GetFTPFile(strFichiersDistants, My.Settings.UserFtpC, My.Settings.PwdFtpC, _
                                        Me.nomFichierRM, Application.UserAppDataPath & "\" & Me.nomFichierRM)
            Else
                Throw New Exception
            End If
        Catch exp As Exception
            ' Once the form has closed, no message is produced.
            If Me.cancelBgw Then Exit Sub
            e.Result = (" DrataFen ne peut pas télécharger les données." _
                                         & Environment.NewLine _
                                         & "Ce problème peut avoir différentes causes, notamment :" _
                                         & Environment.NewLine _
                                         & " - La connexion Internet a été momentanément perdue." _
                                         & Environment.NewLine _
                                         & " - Vous n'avez pas de connexion Internet." _
                                         & Environment.NewLine _
                                         & "Veuillez y remédier puis réessayer.")
            ' Marks the failure so that the completion handler shows the message but skips parsing
            ' a file that was not downloaded.
            Me.cancelBgw = True
        End Try

    End Sub

    Private Sub bgw_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgw.RunWorkerCompleted
        ' The failed download's message is shown here, on the window's thread.
        If e.Result IsNot Nothing Then clsMessageBox.show(e.Result.ToString)
        ' Stops the dots, whether the download succeeded or failed.
        Me.tmrRM.Stop()
        If Not Me.cancelBgw Then Me.AfficheDonnees(Application.UserAppDataPath & "\" & Me.nomFichierRM, True)
        Me.lblChargement.Visible = False
    End Sub
    ''' <summary>
    ''' Appends one dot per tick. Together with the TextChanged handler, the text cycles from no
    ''' dots up to four before returning to none.
    ''' </summary>
    Private Sub tmrRM_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrRM.Tick
        Me.lblChargement.Text &= "."
        If Me.lblChargement.Text = "Chargement en cours....." Then Me.lblChargement.Text = "Chargement en cours"
    End Sub
End Class
