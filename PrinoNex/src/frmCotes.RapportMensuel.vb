' Downloads a monthly surebet report file in the background and shows it in the odds grid only
' after the whole file has arrived, while a timer animates a loading label. AfficheRM selects the
' region button, starts the worker with the month and year, then switches the window into report
' mode and widens it. bgw_DoWork fetches the file over FTP, and bgw_RunWorkerCompleted loads it
' through AfficheDonnees unless cancelBgw was set. The flags blnRM and cancelBgw and the file name
' nomFichierRM are shared across these steps.
Partial Public Class frmCotes
    Inherits System.Windows.Forms.Form

#Region "Affichage du Rapport Mensuel"

    Public Sub AfficheRM(ByVal moisRM As String, ByVal anneeRM As String, ByVal blnFR As Boolean)
        ' Affiche le rapport mensuel

        blnRM = True
        ' The radio button is set before the worker starts because bgw_DoWork reads rbtFR to
        ' choose the "fr/" folder.
        If blnFR Then
            rbtFR.Checked = True
        Else
            rbtINT.Checked = True
        End If

        ' On met les données télécharges dans une thread invisible jusqu'à ce que tout soit téléchargé (plusieurs Mo)
        bgw.RunWorkerAsync(New String() {moisRM, anneeRM})

        ' Both strings must be numeric, and the month must be 1 to 12 for the Date built for
        ' lblRM. A bad value throws here, after the download has already started.
        moisRMsurebets = Convert.ToInt32(moisRM)
        anneeRMsurebets = Convert.ToInt32(anneeRM)

        ' Only tmrRM keeps ticking while the worker runs, so the loading dots are the sole visible
        ' activity.
        tmr.Stop()
        tmrRM.Start()
        lblChargement.Visible = True
        lblFootball.Visible = False
        lblHockey.Visible = False
        lblHandball.Visible = False
        lblBasketball.Visible = False
        dtpDateCotes.Visible = False
        lblTranche.Visible = False
        lbl00h.Visible = False
        lbl01h.Visible = False
        lbl06h.Visible = False
        lbl12h.Visible = False
        lbl18h.Visible = False
        rbtFR.Visible = False
        rbtINT.Visible = False

        lbl00h.Visible = False
        lbl01h.Visible = False
        lbl06h.Visible = False
        lbl12h.Visible = False
        lbl18h.Visible = False

        dgvCotes.Columns("colSportJour").Visible = True
        ' The column width is added to the first title column so that dgvTitles stays aligned with
        ' dgvCotes once the extra column shows.
        Dim tailleModifTitles As Integer = dgvCotes.Columns("colSportJour").Width
        dgvTitles.Columns("col1").Width += tailleModifTitles
        ' blnRM is already True here, so resizeWidth widens the window by the sport/day column.
        resizeWidth()
        lblCotes.Text = "Rapport Mensuel Surebets de tous les sports"
        lblRM.Visible = True
        lblRM.Text = "Mois de " & New Date(anneeRMsurebets, moisRMsurebets, 1).ToString("MMM") & " " & anneeRM

    End Sub

    Private Sub tmrRM_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrRM.Tick
        ' L'utilisateur voit qu'un chargement se déroule toujours
        lblChargement.Text += "."
        ' Each tick appends a dot, and the fifth dot resets the text. The label cycles from one to
        ' four dots and back to none, provided it starts as the bare phrase.
        If lblChargement.Text = "Chargement en cours....." Then
            lblChargement.Text = "Chargement en cours"
        End If
    End Sub

    Private Sub bgw_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles bgw.Disposed
        ' A disposed worker sets the flag, so a later failure posts no message and the completion
        ' handler skips loading.
        cancelBgw = True
    End Sub

    Private Sub bgw_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgw.DoWork
        ' Thread où on télécharge le fichier du Rapport Mensuel
        ' Objectif : n'afficher le contenu qu'une fois la totalité de ce dernier est téléchargé

        Try

            ' A missing network is turned into an exception so it follows the same path as a
            ' failed transfer.
            If My.Computer.Network.IsAvailable = True Then
                Dim moisRM As String = CType(e.Argument, String())(0)
                Dim anneeRM As String = CType(e.Argument, String())(1)

                Dim ftpRM As String = "ftp://" & My.Settings.ServeurFtpC
                ' The slash is appended only when absent, so the "fr/" folder and file name never
                ' join without a separator.
                If Not ftpRM.EndsWith("/") Then ftpRM += "/"
                If rbtFR.Checked Then
                    ftpRM += "fr/"
                End If
                ' The name puts the year before the month, and the same name is reused as the
                ' local file under the user's app-data folder.
                nomFichierRM = "surebet_rm_" & anneeRM & moisRM & ".txt"

                clsDataFiles.GetFTPFile(ftpRM, My.Settings.UserFtpC, My.Settings.PwdFtpC, nomFichierRM, Application.UserAppDataPath & "\" & nomFichierRM)
            Else
                Throw New Exception()
            End If

        Catch ex As Exception
            ' When the flag is already set, e.Result stays Nothing and no message box appears.
            If cancelBgw Then Exit Sub
            e.Result = (" DrataFen ne peut pas télécharger les données." & Environment.NewLine & _
                               "Ce problème peut avoir différentes causes, notamment :" & Environment.NewLine & _
                               " - La connexion Internet a été momentanément perdue." & Environment.NewLine & _
                               " - Vous n'avez pas de connexion Internet." & Environment.NewLine & _
                               "Veuillez y remédier puis réessayer.")
            ' Setting the flag makes bgw_RunWorkerCompleted skip AfficheDonnees for a file that
            ' was not fully downloaded.
            cancelBgw = True
            Exit Sub
        End Try
    End Sub

    Private Sub bgw_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgw.RunWorkerCompleted
        ' The failed download's message is shown here, on the window's thread.
        If e.Result IsNot Nothing Then clsMessageBox.show(e.Result.ToString)
        ' On charge ensuite les données du Rapport Mensuel
        If Not cancelBgw Then
            ' The path matches the download destination built in bgw_DoWork.
            AfficheDonnees(Application.UserAppDataPath & "\" & nomFichierRM, "")
        End If
        ' A failed download stops the dots and hides the loading text too.
        tmrRM.Stop()
        lblChargement.Visible = False
    End Sub

#End Region

#Region "Redimensionner la taille de l'écran"

    ''' <summary>
    ''' The width is computed as stored base widths plus an extra amount. In international mode the
    ''' extra is the sum of three title columns, for example 40 + 50 + 60 = 150. In report mode it
    ''' is replaced by the sport/day column width alone, not added to it.
    ''' </summary>
    Private Sub resizeWidth()
        ' Selon l'affichage ou non de certaines colonnes, on resize la taille de l'écran
        Dim tailleModif As Integer = 0
        With dgvTitles
            If rbtINT.Checked Then
                tailleModif = .Columns("colDNBBooks").Width
                tailleModif += .Columns("colDC").Width
                tailleModif += .Columns("colHA").Width
            End If
            If blnRM Then
                tailleModif = dgvCotes.Columns("colSportJour").Width
            End If
        End With
        Me.Width = formWidth + tailleModif
        dgvTitles.Width = dgvTitlesWidth + tailleModif
        dgvCotes.Width = dgvCotesWidth + tailleModif
        Me.CenterToScreen()
    End Sub

    Private Sub rbt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbtFR.Click, rbtINT.Click
        ' Selon l'affichage ou non de certaines colonnes, on resize la taille de l'écran
        tmrSurebet.Stop()
        ' valeur is True only for the international choice. It drives the title columns, the odds
        ' columns and their separators alike.
        Dim valeur As Boolean = rbtINT.Checked
        Dim tailleModif As Integer = 0
        With dgvTitles
            .Columns("colDNBBooks").Visible = valeur
            .Columns("colDC").Visible = valeur
            .Columns("colHA").Visible = valeur
        End With
        resizeWidth()
        With dgvCotes
            .Columns("colSepHA").Visible = valeur
            .Columns("imgHAm").Visible = valeur
            .Columns("colHAm").Visible = valeur
            .Columns("imgHAp").Visible = valeur
            .Columns("colHAp").Visible = valeur
            .Columns("colSepDNB").Visible = valeur
            .Columns("imgDNBDom").Visible = valeur
            .Columns("colDNBDom").Visible = valeur
            .Columns("imgDNBExt").Visible = valeur
            .Columns("colDNBExt").Visible = valeur
            .Columns("colSepDC").Visible = valeur
            .Columns("imgDC1X").Visible = valeur
            .Columns("colDC1X").Visible = valeur
            .Columns("imgDCX2").Visible = valeur
            .Columns("colDCX2").Visible = valeur

            ' Switching region empties the grid, so the odds must be loaded again before anything
            ' shows.
            .Rows.Clear()

        End With
        lblNbMatchs.Visible = False

    End Sub

#End Region

End Class
