' Downloads an odds text file for a sport and date from the FTP server set in the settings, then
' shows it in the form's grids. The sport and the FR/INT radio buttons give one or two name
' patterns. For each pattern the code lists the matching server files and picks one by its server
' timestamp. When an hour is given, it also filters by the two-digit hour in the file name,
' falling back to earlier six-hour cycles and then to files from one or two days before. The
' chosen files are copied under the user's application data folder, merged for international
' basketball, and passed to AfficheDonnees, while missing odds or transfer problems are reported
' by message box.
Option Strict On

Partial Public Class frmCotes
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' heureCotes is a two-digit hour string such as "18". When it is empty, or when lbl01h is
    ''' hidden, no hour filtering is done and the newest listed file is taken. Results reach the
    ''' grids only through AfficheDonnees, and each of the three early exits hides lblChargement
    ''' before its message.
    ''' </summary>
    Private Sub GetCotes(ByVal sportCotes As String, ByVal dateCotes As Date, Optional ByVal heureCotes As String = "")
        lblChargement.Text = "Chargement en cours"
        lblChargement.Visible = True
        ' Refresh paints the label now, because the FTP work below runs on the UI thread before
        ' the form gets a chance to repaint.
        lblChargement.Refresh()

        ' bOK becomes True once a pattern is handled without an exception. After that, later
        ' patterns skip the network availability check, and its value after the last pattern
        ' decides whether anything is displayed.
        Dim bOK As Boolean
        Dim sPathLocal As String
        Dim sFiles() As String
        ' Counts basketball patterns for which no file could be chosen; when it equals the number
        ' of patterns, the method reports that no odds exist.
        Dim confirm1 As Integer
        ' Each slot starts as the bare local folder path and gets a file name appended only when a
        ' server file is chosen. A slot still equal to sPathLocal therefore means nothing was
        ' found for that pattern. Slot 1 is used only by the second basketball pattern.
        Dim sFilesLocal() As String
        Dim sPathFTP As String
        Dim sDateCotes As String
        Dim sFTPPassword As String
        Dim sFTPUser As String
        Dim i, j As Integer
        Dim sList() As String
        Dim hei As Integer
        Dim sortedListHour As SortedList
        Dim he As Integer
        Dim d1H As Date
        Dim d2 As Date
        Dim sHeure As String
        Dim heiFin As Integer
        Dim d1 As Date
        Dim sortedListDate As SortedList
        Dim v As String
        Dim slBasketballSelect As SortedList
        Dim sp() As String

        ' Snaps the requested hour to the schedule. Items are scanned from the last one down, and
        ' the first whose two leading characters are not greater than heureCotes wins (a string
        ' comparison of two-digit hours). Example: with items starting "00", "06", "12", "18" and
        ' heureCotes "14", "12" is chosen and selected. If no item matches, heureCotes stays as
        ' passed.
        If Not String.IsNullOrEmpty(heureCotes) Then
            For j = cboHoraire.Items.Count - 1 To 0 Step -1
                If heureCotes >= cboHoraire.Items(j).ToString.Substring(0, 2) Then
                    heureCotes = cboHoraire.Items(j).ToString.Substring(0, 2)
                    currentHour = heureCotes
                    cboHoraire.SelectedItem = cboHoraire.Items(j)
                    Exit For
                End If
            Next
        End If
        ' With lbl01h hidden, hour filtering is switched off entirely and the newest file for the
        ' date is used.
        If Not lbl01h.Visible Then
            heureCotes = String.Empty
        End If

        lblNbMatchs.Text = String.Empty

        dgvTitles.Columns(0).HeaderText = dateCotes.ToString("dd/MM/yyyy")
        dgvTitles.Columns(0).HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft

        currentDateValue = dateCotes
        currentSport = sportCotes

        ' Builds the eight-digit year, month, day key used in the server file names, with month
        ' and day zero-padded.
        sDateCotes = dateCotes.Year.ToString("0000") & dateCotes.Month.ToString("00") & dateCotes.Day.ToString("00")
        ' sFiles holds name prefixes. Only the international basketball case resizes it to two
        ' entries, so the loop below runs once for every other choice. For "ALL" the prefix stays
        ' empty and the pattern starts directly with "_Odds_".
        sFiles = New String() {String.Empty}
        sFilesLocal = New String() {String.Empty, String.Empty}
        ' In FR mode "fr_" is appended both to this path and to the slot inside the loop, so the
        ' "nothing found" comparison against sPathLocal keeps working.
        sPathLocal = Application.UserAppDataPath & "\"
        Select Case sportCotes.ToUpper
            Case "FOOTBALL"
                If rbtFR.Checked Then
                    sFiles(0) = "Football"
                Else
                    sFiles(0) = "soccer"
                End If

            Case "HOCKEY"
                If rbtFR.Checked Then
                    sFiles(0) = "Hockey"
                Else
                    sFiles(0) = "hockey"
                End If

            Case "BASKETBALL"
                If rbtFR.Checked Then
                    sFiles(0) = "Basketball"
                Else
                    ' ReDim without Preserve gives two fresh entries, and both prefixes are set
                    ' right after.
                    ReDim sFiles(1)
                    sFiles(0) = "Basketball"
                    sFiles(1) = "NBA"
                End If

            Case "HANDBALL"
                If rbtFR.Checked Then
                    sFiles(0) = "Handball"
                Else
                    sFiles(0) = "handball"
                End If

            Case "ALL"
        End Select

        ' sPathFTP is rebuilt from the server setting at the start of each pass, so this starting
        ' value is replaced before use.
        sPathFTP = String.Empty
        If Not sPathFTP.EndsWith("/") Then sPathFTP &= "/"
        sFTPUser = My.Settings.UserFtpC
        sFTPPassword = My.Settings.PwdFtpC

        bOK = False
        confirm1 = 0
        Cursor.Current = Cursors.WaitCursor
        ' Each pass turns a prefix into a wildcard pattern, lists the matching server files,
        ' chooses one, and downloads it into the matching sFilesLocal slot.
        For i = 0 To sFiles.GetUpperBound(0)
            ' Example: the prefix "hockey" becomes "hockey_Odds_" followed by the date key and
            ' "*.txt".
            sFiles(i) &= "_Odds_" & sDateCotes & "*.txt"

            ' Reset on each pass, because an earlier pass may have appended a chosen file name to
            ' sPathFTP.
            sPathFTP = "ftp://" & My.Settings.ServeurFtpC
            If Not sPathFTP.EndsWith("/") Then sPathFTP &= "/"

            sFilesLocal(i) = sPathLocal

            If rbtFR.Checked Then
                sPathFTP &= "fr/"
                sPathLocal &= "fr_"
                sFilesLocal(i) &= "fr_"
            End If
            ' OrElse short-circuits, so after a successful pass the network is not checked again.
            If bOK OrElse My.Computer.Network.IsAvailable Then
                Try
                    ' The selection loops below read only entries from index 1 up; index 0 is not
                    ' examined. An empty last entry is taken to mean no file matched.
                    sList = clsDataFiles.GetFTPFilesList(sPathFTP, sFTPUser, sFTPPassword, sFiles(i))

                    ' Basketball is left out of this exit, so an empty listing for one of its
                    ' patterns is handled by the confirm1 counting further down instead of ending
                    ' the method.
                    If String.IsNullOrEmpty(sList(sList.Length - 1)) AndAlso sportCotes.ToUpper <> "BASKETBALL" Then
                        dgvCotes.Rows.Clear()
                        Cursor.Current = Cursors.Default
                        lblChargement.Visible = False
                        MessageBox.Show("Pas de cotes disponibles à la date et pour le sport demandés.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    End If

                    ' Hour-based choice, in this order: the newest file whose name hour lies in
                    ' the six-hour window starting at heureCotes. If that file is not dated
                    ' dateCotes, earlier windows are tried, then files from one and two days
                    ' before. With no file in the window, the newest file overall is taken for
                    ' current or past dates.
                    If Not String.IsNullOrEmpty(heureCotes) Then
                        'si date cotes = date du jour, ne pas chercher les cotes a partir d une heure future
                        If dateCotes = Now.Date And Integer.Parse(heureCotes) > Now.Hour Then
                        Else
                            ' Reached only when dateCotes is not today or the hour is not yet in
                            ' the future; otherwise nothing is chosen and the no-odds check below
                            ' fires. hei is the exclusive end hour. Example: "18" gives (18+6) Mod
                            ' 24 = 0, turned into 24 so that "24" still admits "18" to "23"; "06"
                            ' gives 12.
                            hei = (Integer.Parse(heureCotes) + 6) Mod 24
                            'Un cycle = plage horaire de 6 heures !

                            If hei = 0 Then hei = 24

                            ' The keys are the server timestamps, so the SortedList orders
                            ' candidates by time and its last index is the newest. A duplicate
                            ' timestamp makes Add throw, which ends this pass in the Catch below.
                            sortedListHour = New SortedList
                            For he = 1 To sList.GetUpperBound(0)
                                ' For a name ending in ".txt", the two characters eight from the
                                ' end are the first two of the four characters before the
                                ' extension, and they are read as the hour. Both bounds compare
                                ' two-digit strings, giving the window from heureCotes up to but
                                ' not including hei.
                                If sList(he).Substring(sList(he).Length - 8, 2) >= heureCotes AndAlso sList(he).Substring(sList(he).Length - 8, 2) < hei.ToString("00") Then
                                    d1H = clsDataFiles.GetFTPFileDateTime(sPathFTP, sFTPUser, sFTPPassword, sList(he))
                                    sortedListHour.Add(d1H, sList(he))
                                End If
                            Next

                            If sortedListHour.Count > 0 Then
                                ' d2 is the calendar date of the newest file in the window.
                                d2 = Date.Parse(sortedListHour.GetKey(sortedListHour.Count - 1).ToString).Date
                                ' The two halves of the OrElse test the same date condition, one
                                ' for each radio button. The fallback therefore applies in both
                                ' modes when the newest file is not from the requested, non-future
                                ' day.
                                If ((dateCotes <= Now.Date And d2 <> dateCotes) AndAlso rbtINT.Checked) OrElse ((dateCotes <= Now.Date And d2 <> dateCotes) AndAlso rbtFR.Checked) Then
                                    'Recherche sur les cycles precedents (plages de 6 heures)
                                    sHeure = heureCotes
                                    heiFin = hei
                                    ' Steps back one six-hour window per pass. Example: heureCotes
                                    ' "12" with hei 18 tries "06" to "12", then "00" to "06", and
                                    ' reaching "00" ends the loop whether or not a file was found.
                                    ' With heureCotes "00" the bounds are not shifted.
                                    Do
                                        sortedListHour = New SortedList

                                        If heureCotes <> "00" Then
                                            sHeure = (Integer.Parse(sHeure) - 6).ToString("00")
                                            heiFin -= 6
                                        End If

                                        For he = 1 To sList.GetUpperBound(0)
                                            If sList(he).Substring(sList(he).Length - 8, 2) >= sHeure AndAlso sList(he).Substring(sList(he).Length - 8, 2) < heiFin.ToString("00") Then
                                                d1H = clsDataFiles.GetFTPFileDateTime(sPathFTP, sFTPUser, sFTPPassword, sList(he))
                                                sortedListHour.Add(d1H, sList(he))
                                            End If
                                        Next

                                        If sortedListHour.Count > 0 Then
                                            d2 = Date.Parse(sortedListHour.GetKey(sortedListHour.Count - 1).ToString).Date
                                            ' For today's odds, a file stamped on another day is
                                            ' skipped. Continue Do re-tests the loop condition and
                                            ' moves to the previous window.
                                            If dateCotes = Now.Date And d2 <> dateCotes Then
                                                Continue Do
                                            End If
                                            sPathFTP &= sortedListHour.GetByIndex(sortedListHour.Count - 1).ToString
                                            sFilesLocal(i) &= sortedListHour.GetByIndex(sortedListHour.Count - 1).ToString
                                            ' Setting "00" ends the loop once a file has been
                                            ' taken.
                                            sHeure = "00"
                                        End If
                                    Loop While sHeure <> "00"

                                    'Recherche dans le passe 1 ou 2 jours
                                    If sFilesLocal(i) = sPathLocal Then
                                        'Recherche de la veille (1 jour avant)
                                        d2 = dateCotes.AddDays(-1)
                                        ' Previous-day fallback in the original window: takes the
                                        ' first listed file whose timestamp day of month equals
                                        ' that of dateCotes minus one. Only the day number is
                                        ' compared, not the month or year.
                                        sortedListHour = New SortedList
                                        For he = 1 To sList.GetUpperBound(0)
                                            If sList(he).Substring(sList(he).Length - 8, 2) >= heureCotes AndAlso sList(he).Substring(sList(he).Length - 8, 2) < hei.ToString("00") Then
                                                d1 = clsDataFiles.GetFTPFileDateTime(sPathFTP, sFTPUser, sFTPPassword, sList(he))
                                                If d1.Day = d2.Day Then
                                                    sortedListHour.Add(d1, sList(he))
                                                    Exit For
                                                End If
                                            End If
                                        Next
                                        If sortedListHour.Count > 0 Then
                                            sPathFTP &= sortedListHour.GetByIndex(sortedListHour.Count - 1).ToString
                                            sFilesLocal(i) &= sortedListHour.GetByIndex(sortedListHour.Count - 1).ToString
                                        Else
                                            ' With no match in the original window, walks back
                                            ' through earlier windows with the same previous-day
                                            ' filter, stepping as in the loop above.
                                            sHeure = heureCotes
                                            heiFin = hei
                                            Do
                                                sortedListHour = New SortedList

                                                If heureCotes <> "00" Then
                                                    sHeure = (Integer.Parse(sHeure) - 6).ToString("00")
                                                    heiFin -= 6
                                                End If

                                                For he = 1 To sList.GetUpperBound(0)
                                                    If sList(he).Substring(sList(he).Length - 8, 2) >= sHeure AndAlso sList(he).Substring(sList(he).Length - 8, 2) < heiFin.ToString("00") Then
                                                        d1H = clsDataFiles.GetFTPFileDateTime(sPathFTP, sFTPUser, sFTPPassword, sList(he))
                                                        If d1H.Day = d2.Day Then
                                                            sortedListHour.Add(d1H, sList(he))
                                                            Exit For
                                                        End If
                                                    End If
                                                Next

                                                If sortedListHour.Count > 0 Then
                                                    sPathFTP &= sortedListHour.GetByIndex(sortedListHour.Count - 1).ToString
                                                    sFilesLocal(i) &= sortedListHour.GetByIndex(sortedListHour.Count - 1).ToString
                                                    sHeure = "00"
                                                End If
                                            Loop While sHeure <> "00"
                                        End If
                                    End If
                                    'Recherche de l'avant veille (2 jours avant)
                                    If sFilesLocal(i) = sPathLocal Then
                                        ' The same search for two days before dateCotes, run only
                                        ' if the previous-day search left the slot empty.
                                        d2 = dateCotes.AddDays(-2)
                                        sortedListHour = New SortedList
                                        For he = 1 To sList.GetUpperBound(0)
                                            If sList(he).Substring(sList(he).Length - 8, 2) >= heureCotes AndAlso sList(he).Substring(sList(he).Length - 8, 2) < hei.ToString("00") Then
                                                d1 = clsDataFiles.GetFTPFileDateTime(sPathFTP, sFTPUser, sFTPPassword, sList(he))
                                                If d1.Day = d2.Day Then
                                                    sortedListHour.Add(d1, sList(he))
                                                    Exit For
                                                End If
                                            End If
                                        Next
                                        If sortedListHour.Count > 0 Then
                                            sPathFTP &= sortedListHour.GetByIndex(sortedListHour.Count - 1).ToString
                                            sFilesLocal(i) &= sortedListHour.GetByIndex(sortedListHour.Count - 1).ToString
                                        Else
                                            sHeure = heureCotes
                                            heiFin = hei
                                            Do
                                                sortedListHour = New SortedList

                                                If heureCotes <> "00" Then
                                                    sHeure = (Integer.Parse(sHeure) - 6).ToString("00")
                                                    heiFin -= 6
                                                End If

                                                For he = 1 To sList.GetUpperBound(0)
                                                    If sList(he).Substring(sList(he).Length - 8, 2) >= sHeure AndAlso sList(he).Substring(sList(he).Length - 8, 2) < heiFin.ToString("00") Then
                                                        d1H = clsDataFiles.GetFTPFileDateTime(sPathFTP, sFTPUser, sFTPPassword, sList(he))
                                                        If d1H.Day = d2.Day Then
                                                            sortedListHour.Add(d1H, sList(he))
                                                            Exit For
                                                        End If
                                                    End If
                                                Next

                                                If sortedListHour.Count > 0 Then
                                                    sPathFTP &= sortedListHour.GetByIndex(sortedListHour.Count - 1).ToString
                                                    sFilesLocal(i) &= sortedListHour.GetByIndex(sortedListHour.Count - 1).ToString
                                                    sHeure = "00"
                                                End If
                                            Loop While sHeure <> "00"
                                        End If
                                    End If
                                Else
                                    ' The newest file in the window is from the requested day, or
                                    ' that day is in the future, so it is used directly.
                                    sPathFTP &= sortedListHour.GetByIndex(sortedListHour.Count - 1).ToString
                                    sFilesLocal(i) &= sortedListHour.GetByIndex(sortedListHour.Count - 1).ToString
                                End If
                            Else
                                ' No file in the hour window: for today or a past date, fall back
                                ' to the newest file of the whole listing. For a future date
                                ' nothing is chosen here.
                                If dateCotes <= Now.Date Then
                                    'On part du fichier le plus recent
                                    sortedListDate = New SortedList
                                    ' The loop direction does not matter, since the SortedList
                                    ' orders its entries by timestamp.
                                    For he = sList.GetUpperBound(0) To 1 Step -1
                                        sortedListDate.Add(clsDataFiles.GetFTPFileDateTime(sPathFTP, sFTPUser, sFTPPassword, sList(he)), sList(he))
                                    Next
                                    If sortedListDate.Count > 0 Then
                                        ' Looking the value up by the last key gives the same
                                        ' entry as GetByIndex on the last index, that is, the
                                        ' newest file.
                                        sPathFTP &= sortedListDate(sortedListDate.GetKey(sortedListDate.Count - 1)).ToString
                                        sFilesLocal(i) &= sortedListDate(sortedListDate.GetKey(sortedListDate.Count - 1)).ToString
                                    End If
                                End If
                            End If

                            ' Last resort while the slot is still empty: walks back through
                            ' earlier windows looking for a file from two days before dateCotes.
                            ' The keys here are timestamp text, but Exit For keeps at most one
                            ' entry per pass, so their order plays no part.
                            If sFilesLocal(i) = sPathLocal Then
                                'Recherche de l'avant veille (2 jours avant)
                                d2 = dateCotes.AddDays(-2)
                                sortedListHour = New SortedList
                                v = heureCotes
                                heiFin = hei
                                Do
                                    sortedListHour = New SortedList
                                    If heureCotes <> "00" Then
                                        v = (Integer.Parse(v) - 6).ToString("00")
                                        heiFin -= 6
                                    End If
                                    For he = 1 To sList.GetUpperBound(0)
                                        If sList(he).Substring(sList(he).Length - 8, 2) >= v AndAlso sList(he).Substring(sList(he).Length - 8, 2) < heiFin.ToString("00") Then
                                            d1 = clsDataFiles.GetFTPFileDateTime(sPathFTP, sFTPUser, sFTPPassword, sList(he))
                                            If d1.Day = d2.Day Then
                                                sortedListHour.Add(d1.ToString, sList(he))
                                                Exit For
                                            End If
                                        End If
                                    Next
                                    If sortedListHour.Count > 0 Then
                                        sPathFTP &= sortedListHour.GetByIndex(sortedListHour.Count - 1).ToString
                                        sFilesLocal(i) &= sortedListHour.GetByIndex(sortedListHour.Count - 1).ToString
                                        v = "00"
                                    End If
                                Loop While v <> "00"
                            End If
                        End If
                        ' Nothing was chosen for this pattern. Basketball counts the miss so its
                        ' other pattern can still succeed; other sports stop here.
                        If sFilesLocal(i) = sPathLocal Then
                            If sportCotes.ToUpper = "BASKETBALL" Then
                                confirm1 += 1
                            Else
                                dgvCotes.Rows.Clear()
                                Cursor.Current = Cursors.Default
                                lblChargement.Visible = False
                                MessageBox.Show("Pas de cotes disponibles à l'heure, la date et pour le sport demandés.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                                Exit Sub
                            End If
                        End If
                    Else
                        ' Without an hour, the newest listed file by server timestamp is taken,
                        ' for any sport.
                        slBasketballSelect = New SortedList
                        For he = sList.GetUpperBound(0) To 1 Step -1
                            slBasketballSelect.Add(clsDataFiles.GetFTPFileDateTime(sPathFTP, sFTPUser, sFTPPassword, sList(he)), sList(he))
                        Next
                        If slBasketballSelect.Count > 0 Then
                            sPathFTP &= slBasketballSelect(slBasketballSelect.GetKey(slBasketballSelect.Count - 1)).ToString
                            sFilesLocal(i) &= slBasketballSelect(slBasketballSelect.GetKey(slBasketballSelect.Count - 1)).ToString
                        ElseIf sportCotes.ToUpper = "BASKETBALL" Then
                            confirm1 += 1
                        End If
                    End If
                    ' For basketball the method gives up only when every pattern came up empty:
                    ' one pattern in FR mode, two in INT mode.
                    If sportCotes.ToUpper = "BASKETBALL" AndAlso confirm1 = sFiles.Length Then
                        dgvCotes.Rows.Clear()
                        Cursor.Current = Cursors.Default
                        lblChargement.Visible = False
                        MessageBox.Show("Pas de cotes disponibles à la date et pour le sport demandés.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    End If

                    If sFilesLocal(i) <> sPathLocal Then
                        sp = sPathFTP.Split("/"c)

                        If rbtFR.Checked Then
                            clsDataFiles.GetFTPFile("ftp://" & sp(2) & "/" & sp(3) & "/", sFTPUser, sFTPPassword, sp(sp.GetUpperBound(0)), sFilesLocal(i))
                        Else
                            clsDataFiles.GetFTPFile("ftp://" & sp(2) & "/", sFTPUser, sFTPPassword, sp(sp.GetUpperBound(0)), sFilesLocal(i))
                        End If
                    End If

                    ' Marks this pass as successful. A later failing pass sets it back to False,
                    ' so only the last pass's outcome drives the display below.
                    bOK = True

                Catch ex As Exception
                    ' Any error while listing, reading timestamps, sorting or downloading ends
                    ' this pass only; the loop goes on with the next pattern.
                    lblChargement.Visible = False
                    bOK = False
                    Cursor.Current = Cursors.Default
                    clsMessageBox.showMessage(clsMessageBox.msgDownloadProblem, "")

                End Try
            Else
                lblChargement.Visible = False
                bOK = False
                Cursor.Current = Cursors.Default
                clsMessageBox.showMessage(clsMessageBox.msgConnectionProblem)
            End If

        Next i
        Cursor.Current = Cursors.Default
        ' bOK reflects the last pattern processed.
        If bOK Then
            'FOR TRACE CLIENT
            curUser.mktTrace("COTES", currentSport, If(rbtFR.Checked, "FR", "INT"))

            ' If no "Basketball" file was found, slot 0 still holds the bare folder, so the NBA
            ' file takes its place. Both slots are then passed to MergeBasketballFiles, and slot 0
            ' is the file that gets displayed.
            If sportCotes.ToUpper = "BASKETBALL" And rbtINT.Checked Then
                If sFilesLocal(0) = Application.UserAppDataPath & "\" Then
                    sFilesLocal(0) = sFilesLocal(1)
                End If
                clsDataFiles.MergeBasketballFiles(sFilesLocal(1), sFilesLocal(0))
            End If

            ' sFiles(0) now holds the full wildcard pattern, with "fr_" put in front in FR mode to
            ' match the local naming.
            Me.AfficheDonnees(sFilesLocal(0), If(rbtFR.Checked, "fr_" & sFiles(0), sFiles(0)))

        Else
            ' On failure only dgvTitles is cleared; dgvCotes keeps its earlier rows.
            dgvTitles.Rows.Clear()
        End If
        lblChargement.Visible = False
    End Sub


End Class
