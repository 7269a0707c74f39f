Imports System.IO

Partial Public Class frmCotes
    Inherits System.Windows.Forms.Form

    Private currentSport, _
            currentHour As String

#Region "Méthodes"
    Private Sub AfficheDonnees(ByVal strFichierDonnees As String, ByVal strNomFichiers As String)
        ' PURPOSE: Formatter les données d'un fichier des cotes et
        '   les présenter dans la datagridview dgvCotes.
        '
        ' PARAMETRES:
        '   - strFichierDonnees: Nom du fichier de données 
        '       (exemple: C:\SportsInsight.com\Cotes_pinnacle.dat)
        '   - strNomFichiers:    Nom des fichiers anciens de données
        '       (exemple: Cotes_pinnacle*.dat)

        Dim blnIsTennis As Boolean
        Dim intColonneEcartHD As Integer
        Dim hTableDatas As Hashtable
        Dim hTableCP As Hashtable
        Dim sLCotes As SortedList
        Dim intRowHeight As Integer
        Dim intColumnsWidth As Integer
        Dim intVisibleHeight As Integer

        ' Début du traitement
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        intColonneEcartHD = 0
        ' dgvTitles.Tag holds the ordering column. It stays 0 unless the sport is basketball and
        ' blnRM is off.
        dgvTitles.Tag = 0
        If Not blnRM Then
            ' Déterminer la colonne servant à l'ordre des matchs et pour 
            '   identifier une nouvelle date
            If currentSport = "BASKETBALL" Then
                ' Au basket
                intColonneEcartHD = 6
                dgvTitles.Tag = intColonneEcartHD
            End If
            resizeWidth()
        End If

        ' Effacer toutes les lignes de la datagrid
        dgvCotes.Rows.Clear()
        ' Repaints the emptied grid before the long, blocking file reads.
        Me.Refresh()

        Try
            ' Désactiver l'affichage du datagrid jusqu'à ce que l'affichage du 
            '  grid soit complété
            dgvCotes.SuspendLayout()
            With dgvCotes
                For Each column As DataGridViewColumn In .Columns
                    ' Column tags are reset before every fill.
                    column.Tag = String.Empty
                Next
            End With

            ' Matchs de soccer (1x2)?
            ' Déterminer s'il s'agit d'un match de tennis (Head2Head)?
            blnIsTennis = (currentSport <> "FOOTBALL")
            ' Une fois déterminé s'il s'agit d'un match de tennis ou non,
            '   mettre l'info dans le datagridview
            dgvCotes.Tag = blnIsTennis

            ' Data source
            hTableDatas = New Hashtable
            hTableCP = New Hashtable

            ' Today or a past date merges the latest file of each six-hour slot older than
            ' currentHour. A future date only loads the most recently written older file.
            If dtpDateCotes.Value.Date <= Date.Now.Date Then
                ' Pour toutes les autres dates récupérer les données 
                '   présentement affichées
                Dim dirSurvey As New DirectoryInfo(Application.UserAppDataPath)
                ' Récupérer tous les fichiers CotesPince*.dat
                '   (somme * peut être vide et une parie du nom de fichier)
                ' Ne doit pas ramener le fichier courant (CotesPince.dat)
                ' Ne doit pas ramener les fichiers ajoutés durant la journée,
                '   après le téléchargement de la journée 0 =< CurrentHour
                Dim filesName() As System.IO.FileInfo = If(strNomFichiers = "", New System.IO.FileInfo() {}, dirSurvey.GetFiles(strNomFichiers))
                Dim ltriFiles As SortedList
                If filesName.Length > 0 Then
                    ltriFiles = New SortedList
                    For intFile As Integer = 0 To filesName.Length - 1
                        If filesName(intFile).FullName <> Path.GetFullPath(strFichierDonnees) Then
                            ' The two characters starting eight from the end of the file name are
                            ' read as the snapshot hour and compared as text. This works only
                            ' because both sides are two-digit, zero-padded hours. A name shorter
                            ' than eight characters throws and ends in the Catch below.
                            If filesName(intFile).Name.Substring(filesName(intFile).Name.Length - 8, 2) < currentHour Then
                                ltriFiles.Add(filesName(intFile).Name, filesName(intFile).LastWriteTime)
                            End If
                        End If
                    Next

                    If ltriFiles.Count > 0 Then
                        ' Trouver le fichier le plus jeune du groupe par tranche d'heure
                        Dim ltriFinal As New SortedList
                        Dim sHours() As String = New String() {"00", "06", "12", "18", "24"}

                        ' The loop stops at 3 because sHours(intSH + 1) must exist. "24" is only
                        ' the upper bound of the last slot.
                        For intSH As Integer = 0 To 3
                            Dim ltriTemp As New SortedList
                            'Trouver tous les fichiers des tranches
                            For intFile As Integer = 0 To ltriFiles.Count - 1
                                Dim strKey As String
                                strKey = ltriFiles.GetKey(intFile).ToString
                                ' Each slot covers hours from its start up to, but not including,
                                ' the next one: 00-05, 06-11, 12-17 and 18-23. An hour of 24 or
                                ' above falls in no slot and is ignored.
                                If (strKey.Substring(strKey.Length - 8, 2) >= sHours(intSH)) AndAlso (strKey.Substring(strKey.Length - 8, 2) < sHours(intSH + 1)) Then
                                    ' Here the write time is the key, so the last entry is the
                                    ' most recent file of the slot. Two files in one slot with the
                                    ' same write time make Add throw.
                                    ltriTemp.Add(ltriFiles(ltriFiles.GetKey(intFile)), ltriFiles.GetKey(intFile))
                                End If
                            Next

                            If ltriTemp.Count > 0 Then
                                ' ltriFinal is keyed by file name and the value is unused. Files
                                ' are therefore read in name order, and a later file replaces an
                                ' earlier one's line for the same id.
                                ltriFinal.Add(ltriTemp(ltriTemp.GetKey(ltriTemp.Count - 1)), Nothing)
                            End If
                        Next

                        If ltriFinal.Count > 0 Then
                            For I As Integer = 0 To ltriFinal.Count - 1
                                Using sreFile As New System.IO.StreamReader(Application.UserAppDataPath & "\" & ltriFinal.GetKey(I).ToString)
                                    Dim s As String = String.Empty
                                    Dim index As Integer = 0
                                    Dim index1 As Integer = 0

                                    ' The body runs once even on an empty file. ReadLine then
                                    ' returns Nothing, which the IsNullOrEmpty test skips.
                                    Do
                                        ' Ne print...
                                        lblChargement.Text &= "."
                                        ' Forces a repaint after each line so the dots show while
                                        ' the UI thread is busy.
                                        lblChargement.Refresh()
                                        s = sreFile.ReadLine
                                        If Not String.IsNullOrEmpty(s) Then
                                            index = s.IndexOf("|")
                                            index1 = s.IndexOf("|", index + 1)
                                            ' The id is the text between the first and second "|".
                                            ' For example, "x|123|..." gives "123". A line without
                                            ' a second "|" throws.
                                            Dim id As String = s.Substring(index + 1, index1 - index - 1)
                                            ' The same id may appear in several snapshots, so the
                                            ' last file read wins instead of Add failing.
                                            If Not hTableCP.ContainsKey(id) Then
                                                hTableCP.Add(id, s)
                                            Else
                                                hTableCP(id) = s
                                            End If
                                            If Not hTableDatas.ContainsKey(id) Then
                                                hTableDatas.Add(id, s)
                                            Else
                                                hTableDatas(id) = s
                                            End If

                                        End If
                                    Loop Until sreFile.EndOfStream
                                End Using
                            Next
                        End If
                    End If
                End If
            Else
                ' Pour toutes les autres dates récupérer les données 
                '   présentement affichées
                Dim dirSurvey As New DirectoryInfo(Application.UserAppDataPath)
                ' Récupérer tous les fichiers Cotes*.dat
                '   (somme * peut être vide et une parie du nom de fichier)
                ' Ne doit pas ramener le fichier courant (CotesPince.dat)
                Dim filesName() As System.IO.FileInfo = dirSurvey.GetFiles(strNomFichiers)
                Dim ltriFiles As New SortedList
                If filesName.Length > 0 Then
                    For intFile As Integer = 0 To filesName.Length - 1
                        If filesName(intFile).FullName <> Path.GetFullPath(strFichierDonnees) Then
                            ' Keyed by write time, so the last entry at 168 is the newest file.
                            ' Two files with an identical write time make Add throw.
                            ltriFiles.Add(filesName(intFile).LastWriteTime, filesName(intFile).Name)
                        End If
                    Next

                    If ltriFiles.Count > 0 Then
                        Using sreFile As New System.IO.StreamReader(Application.UserAppDataPath & "\" & ltriFiles.GetByIndex(ltriFiles.Count - 1).ToString)
                            Dim s As String = String.Empty
                            Dim index As Integer = 0
                            Dim index1 As Integer = 0

                            Do
                                ' Ne print...
                                lblChargement.Text &= "."
                                lblChargement.Refresh()
                                s = sreFile.ReadLine
                                If Not String.IsNullOrEmpty(s) Then
                                    index = s.IndexOf("|")
                                    index1 = s.IndexOf("|", index + 1)
                                    Dim id As String = s.Substring(index + 1, index1 - index - 1)
                                    ' Unlike the other branch, a duplicate id within this file
                                    ' throws.
                                    hTableCP.Add(id, s)
                                End If
                            Loop Until sreFile.EndOfStream
                        End Using
                    End If
                End If
            End If

            ' Récupérer les données du fichier, instance de objFileInfo
            ' Ajouter les données à la hashtable
            sLCotes = New SortedList
            If blnRM Then
                ' Récupérer les données du fichier, instance de objFileInfo
                Using sreFile As New System.IO.StreamReader(strFichierDonnees)
                    Dim s As String = String.Empty
                    Do
                        ' Ne print...
                        lblChargement.Text &= "."
                        lblChargement.Refresh()
                        ' Using the running count as the key keeps the lines in file order,
                        ' including empty lines.
                        sLCotes.Add(sLCotes.Count, sreFile.ReadLine)
                    Loop Until sreFile.EndOfStream
                End Using
            Else
                Using sreFile As New System.IO.StreamReader(strFichierDonnees)
                    Dim s As String = String.Empty
                    Dim index As Integer = 0
                    Dim index1 As Integer = 0
                    Do
                        ' Ne print...
                        lblChargement.Text &= "."
                        lblChargement.Refresh()
                        s = sreFile.ReadLine
                        If Not String.IsNullOrEmpty(s) Then
                            index = s.IndexOf("|")
                            index1 = s.IndexOf("|", index + 1)
                            Dim id As String = s.Substring(index + 1, index1 - index - 1)
                            ' Lines from the current file replace any older snapshot line with the
                            ' same id.
                            If Not hTableDatas.ContainsKey(id) Then
                                hTableDatas.Add(id, s)
                            Else
                                hTableDatas(id) = s
                            End If

                        End If
                    Loop Until sreFile.EndOfStream
                End Using

                For Each key As String In hTableDatas.Keys
                    Dim value As String = String.Empty
                    Dim index As Integer = 0
                    value = hTableDatas(key).ToString
                    index = (value.IndexOf("|"))
                    index = (value.IndexOf("|", index + 1))
                    ' The key is everything before the second "|", for example "x|123". The grid
                    ' is therefore sorted by the first field, then by id. Keys stay unique because
                    ' the ids are unique.
                    sLCotes.Add(value.Substring(0, index), value)
                Next
            End If


            lblNbMatchs.Text = sLCotes.Count.ToString & If(blnRM, " surebets ", " matchs ")
            ' Right-aligns the count label with the right edge of col1.
            lblNbMatchs.Left = dgvTitles.Left + dgvTitles.Columns("col1").Width - lblNbMatchs.Width
            lblNbMatchs.Visible = True

            intVisibleHeight = dgvCotes.ColumnHeadersHeight

            ' The header height plus the height returned for the filled rows gives the grid height
            ' used for sizing below.
            intVisibleHeight += RemplitGrid(intColonneEcartHD, blnIsTennis, sLCotes, hTableCP)

            'Replace the mouse cursor back to the default.  
            System.Windows.Forms.Cursor.Current = Cursors.Default

            ' Sauver les donnees (liste) en vue des comparatifs
            Dim hTableCotes As New Hashtable
            hTableCotes.Add("C", sLCotes)
            hTableCotes.Add("CP", hTableCP)
            ' Later comparisons read the displayed list under "C" and the previous snapshot lines
            ' under "CP".
            Me.Tag = hTableCotes

            ' Démarrer le timer pour vérifier les mises à jour de surebets
            tmrSurebet.Start()

            ' The window height minus its client height is the size of the title bar and borders.
            Dim topTitleBar As Integer = MyBase.Height - ClientSize.Height
            ' This is the screen height left for the grid. For example, a 1040 working area with a
            ' 30 title bar, grid top 80 and footer 40 leaves 890.
            Dim intLpWorkingArea As Integer = Screen.PrimaryScreen.WorkingArea.Height - (topTitleBar + dgvCotes.Top + pnlFooter.Height)
            If intVisibleHeight > intLpWorkingArea Then
                ' La hauteur du datagrid à l'écran est plus grande que la hauteur 
                '   de la portion visible de l'écran
                '  
                ' Se préparer à enlever une passe d'affichage (frmCotes Resize) 
                '   en réduisant la hauteur de la frmCotes.
                '   ou lancer une passe supplémentaire d'affichage (frmCotes.Resize)
                '   en insérant la valeur visible
                MyBase.Height = Screen.PrimaryScreen.WorkingArea.Height - topTitleBar
            ElseIf intVisibleHeight > dgvCotes.ColumnHeadersHeight Then
                ' La hauteur du datagrid à l'écran est plus grande que seulement la 
                '  ligne des titres
                '  
                ' Augmenter la hauteur du datagrid à l'écran
                Dim diffHeight As Integer = 0
                ' diffHeight can be negative, in which case the form shrinks to fit the rows.
                diffHeight = intVisibleHeight - dgvCotes.Height
                MyBase.Height = MyBase.Height + diffHeight
            End If
        Catch ex As Exception
            ' Ne print...
            lblChargement.Visible = False
            ' Fin d'utilisation du pointeur de chargement
            System.Windows.Forms.Cursor.Current = Cursors.Default
            MessageBox.Show("Problème d'affichage des données du fichier des cotes.", _
                            Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            dgvCotes.ResumeLayout()
            ' Annuler toute sélection précédente (la funky box bleue)
            dgvCotes.ClearSelection()
        End Try
    End Sub
#End Region

#Region "Contrôles"
#End Region
End Class
