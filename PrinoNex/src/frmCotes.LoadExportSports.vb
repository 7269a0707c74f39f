' Exports the odds grid as semicolon-separated text for an export dialog, and handles form load,
' sport selection, help and closing. The export makes two passes over the grid rows that carry a
' string()() Tag. The first pass builds sorted handicap and over/under lists per match, keyed by
' the first two fields plus the match field. The second pass writes a header line and a data line
' for each match, from the visible grid cells, the Tag fields and those lists. Clicking a sport
' label stops the timer, resets the labels, checks access, then calls GetCotes and restarts the
' timer.
Imports System.Collections.Generic
Imports System.Text
Imports System.Windows.Forms
Imports System.Collections
Imports System.Threading
Imports ELDAVEL.BL.BO

Partial Public Class frmCotes
  Inherits System.Windows.Forms.Form

#Region "Initializations"

#End Region

#Region "Export Excel"

  ''' <summary>
  ''' Builds the export text from dgvCotes and dgvTitles and hands it to frmExportExcel; the shared
  ''' index fields it sets also serve the sort, so idxHA is restored before the second pass.
  ''' </summary>
  Private Sub btnExportExcel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExportExcel.Click
    ' Extra leading columns in a row's array: 0 by default, 6 for basketball, or the offset
    ' derived from idxAve1 in the monthly report.
    Dim optionalColCount As Integer = 0
    Dim htOpened As Hashtable
    Dim htOpened1 As Hashtable
    Dim frm As frmExportExcel
    Dim htColCpteMain2 As Hashtable
    Dim htColCpteSub2 As Hashtable
    Dim htColCpteSub2HA As Hashtable
    Dim idxColBO1, idxColBO2, idxColBOX, idxColDC1X, idxColDCO1X, idxColDCOX2, idxColDCX2, idxColDNBDom, idxColDNBExt, idxColDNBODom, idxColDNBOExt, idxColHAm, idxColHAp, idxColO, idxColU, idxDCown1XDist1, idxDCownX2DistX, idxDCown1XDistX, idxDCownX2Dist2 As Integer
    ' These are the per-match header cells after the two team names. The bookmaker DNB and
    ' double-chance pairs appear only where their columns show (international mode, not the monthly
    ' report), to match the columns written for each row.
    Dim titles As String = "1;X;2;1;;X;;2;;" & If(dgvCotes.Columns("colDNBDom").Visible, "Dom;;Ext;;1X;;X2;;", "") & "Dom;;Distribution;Ext;;Distribution;1X;Distribution 1;Distribution X;X2;Distribution X;Distribution 2;"

    If currentSport = "BASKETBALL" Then
      optionalColCount = 6
      ' Same header as the default except for a leading apostrophe on the first cell.
      titles = "'1;X;2;1;;X;;2;;" & If(dgvCotes.Columns("colDNBDom").Visible, "Dom;;Ext;;1X;;X2;;", "") & "Dom;;Distribution;Ext;;Distribution;1X;Distribution 1;Distribution X;X2;Distribution X;Distribution 2;"

    End If
    ' The monthly report keeps the positions InitIndex gave it (idxAve1 is 4 + the offset), and
    ' each row is read at its own sport's layout, shifted by decal as the sort does.
    If blnRM Then optionalColCount = idxAve1 - 4

    ' Fixed positions in a row's first Tag array, shifted by the offset; for basketball outside
    ' the monthly report, idxBest1 is 7 + 6 = 13.
    idxBest1 = 7 + optionalColCount
    idxBestBmk1 = 8 + optionalColCount
    idxBestX = 9 + optionalColCount
    idxBestBmkX = 10 + optionalColCount
    idxBest2 = 11 + optionalColCount
    idxBestBmk2 = 12 + optionalColCount
    idxSurebet = 13 + optionalColCount
    idxDNB1 = 14 + optionalColCount
    idxDNBBmk1 = 15 + optionalColCount
    idxDNB2 = 16 + optionalColCount
    idxDNBBmk2 = 17 + optionalColCount
    idxDNBown1 = 18 + optionalColCount
    idxDNBown2 = 19 + optionalColCount
    idxDC1X = 22 + optionalColCount
    idxDCBmk1X = 23 + optionalColCount
    idxDCX2 = 24 + optionalColCount
    idxDCBmkX2 = 25 + optionalColCount
    idxDCown1X = 26 + optionalColCount
    idxDCownX2 = 27 + optionalColCount
    idxDCown1XDist1 = 28 + optionalColCount
    idxDCown1XDistX = 29 + optionalColCount
    idxDCownX2DistX = 30 + optionalColCount
    idxDCownX2Dist2 = 31 + optionalColCount
    idxHA = 32 + optionalColCount

    ' Grid column positions, used below as Select Case labels, so each named column gets its own
    ' formatting.
    idxColBO1 = dgvCotes.Columns("colBO1").Index
    idxColBOX = dgvCotes.Columns("colBOX").Index
    idxColBO2 = dgvCotes.Columns("colBO2").Index
    idxColDNBDom = dgvCotes.Columns("colDNBDom").Index
    idxColDNBExt = dgvCotes.Columns("colDNBExt").Index
    idxColDNBODom = dgvCotes.Columns("colDNBODom").Index
    idxColDNBOExt = dgvCotes.Columns("colDNBOExt").Index
    idxColDC1X = dgvCotes.Columns("colDC1X").Index
    idxColDCX2 = dgvCotes.Columns("colDCX2").Index
    idxColDCO1X = dgvCotes.Columns("colDCO1X").Index
    idxColDCOX2 = dgvCotes.Columns("colDCOX2").Index
    idxColHAm = dgvCotes.Columns("colHAm").Index
    idxColHAp = dgvCotes.Columns("colHAp").Index
    idxColO = dgvCotes.Columns("colO").Index
    idxColU = dgvCotes.Columns("colU").Index

    ' Only visible text-box columns wider than 2 pixels are exported, keyed by their index as a
    ' string.
    htColCpteMain2 = New Hashtable
    For Each col As DataGridViewColumn In dgvCotes.Columns
      If col.Visible AndAlso TypeOf col Is DataGridViewTextBoxColumn AndAlso col.Width > 2 Then
        htColCpteMain2.Add(col.Index.ToString, col.Name)
      End If
    Next

    ' Maps handicap lines as stored in a row to the labels used in the HA headers; a quarter line
    ' such as "0, -0.5" becomes "-1/4", and values missing from the table are written as they are.
    htOpened = New Hashtable
    htOpened.Add("-12.5", "-12 1/2")
    htOpened.Add("-11.5", "-11 1/2")
    htOpened.Add("-10.5", "-10 1/2")
    htOpened.Add("-9.5", "-9 1/2")
    htOpened.Add("-8.5", "-8 1/2")
    htOpened.Add("-7.5", "-7 1/2")
    htOpened.Add("-6.5", "-6 1/2")
    htOpened.Add("-5.5", "-5 1/2")
    htOpened.Add("-4.5", "-4 1/2")
    htOpened.Add("-3.5", "-3 1/2")
    htOpened.Add("-2.5", "-2 1/2")
    htOpened.Add("-2, -2.5", "-2 1/4") 'utile ??'
    htOpened.Add("-2", "-2")
    htOpened.Add("-1.5, -2", "-1 3/4") 'utile ??'
    htOpened.Add("-1.5", "-1 1/2")
    htOpened.Add("-1, -1.5", "-1 1/4") 'utile ??
    htOpened.Add("-1", "-1")
    htOpened.Add("-0.5, -1", "-3/4") 'utile ??'
    htOpened.Add("-0.5", "-1/2")
    htOpened.Add("0, -0.5", "-1/4")
    htOpened.Add("0", "0")
    htOpened.Add("0, 0.5", "1/4")
    htOpened.Add("+0.5", "+1/2")
    htOpened.Add("0.5, 1", "3/4")
    htOpened.Add("+1", "+1")
    htOpened.Add("1, 1.5", "1 1/4")
    htOpened.Add("+1.5", "+1 1/2")
    htOpened.Add("1.5, 2", "1 3/4")
    htOpened.Add("+2", "+2")
    htOpened.Add("2, 2.5", "2 1/4")
    htOpened.Add("+2.5", "+2 1/2")
    htOpened.Add("2.5, 3", "2 3/4")
    htOpened.Add("+3.5", "+3 1/2")
    htOpened.Add("+4.5", "+4 1/2")
    htOpened.Add("+5.5", "+5 1/2")

    htColCpteSub2HA = New Hashtable
    htColCpteSub2 = New Hashtable
    htOpened1 = New Hashtable

    ' The scans start one field past idxHA; the shift is undone once the rows are read.
    idxHA += 1

    Dim drm As String() 'vrai match

    For Each drc As DataGridViewRow In dgvCotes.Rows
      If IsArray(drc.Tag) Then
        Dim sortedListHA As New SortedList
        Dim sortedListOU As New SortedList
        Dim idxOU As Integer
        Dim jsonAr As String()()

        jsonAr = TryCast(drc.Tag, String()())
        drm = jsonAr(0)
        Dim spt As String = If(blnRM, drm(0).ToUpper, currentSport)
        ' Monthly rows are shifted to their sport's layout; with idxAve1 = 4, a football row gets
        ' 0 + 6 - 4 = 2 and a basketball row gets 6 + 6 - 4 = 8.
        Dim decal As Integer = If(blnRM, If(spt = "BASKETBALL", 6, 0) + 6 - idxAve1, 0)
        idxOU = 0
        ' Finds the "OVERUNDER" marker that ends the handicap groups; if it is absent, idxOU stays
        ' 0.
        For zz As Integer = idxHA + decal To drm.GetUpperBound(0)
          If drm(zz) = "OVERUNDER" Then
            idxOU = zz
            Exit For
          End If
        Next

        ' Only the international mode reads handicap groups, each five fields long: the line and
        ' four values. The key is prefixed with the position as three digits, so the SortedList
        ' keeps the array order; for example, i = 45 gives "045 HA -1/2 Home;;HA -1/2 Away;;".
        If rbtINT.Checked Then
          'HA
          For i As Integer = idxHA + decal To idxOU - 5 Step 5
            If htOpened.ContainsKey(drm(i)) Then
              ' The third value is preceded by an apostrophe in the output cell.
              sortedListHA.Add(i.ToString("000") & " HA " & htOpened(drm(i)).ToString & " Home;;HA " & htOpened(drm(i)).ToString & " Away;;", drm(i + 1) & ";" & drm(i + 2) & ";'" & drm(i + 3) & ";" & drm(i + 4) & ";")
            Else
              sortedListHA.Add(i.ToString("000") & " HA " & drm(i) & " Home;;HA " & drm(i) & " Away;;", drm(i + 1) & ";" & drm(i + 2) & ";'" & drm(i + 3) & ";" & drm(i + 4) & ";")
            End If
          Next
        End If

        ' Steps past the marker to the first over/under line; by default the loop may run up to
        ' the last full group of five.
        idxOU += 1
        Dim limit As Integer = drm.GetUpperBound(0) - 5

        'OU 
        If spt = "HOCKEY" OrElse spt = "HANDBALL" Then
          ' For hockey and handball, a "HOMEAWAY" marker ends the over/under groups, so limit
          ' stops one group before it.
          For i As Integer = idxOU To drm.GetUpperBound(0) Step 5
            If drm(i) = "HOMEAWAY" Then
              limit = i - 5
              Exit For
            End If
          Next
          ' Stores the fields two and four past the "HOMEAWAY" marker, joined by "|"; the DNB
          ' columns of these sports write them as their bookmakers.
          htOpened1.Add(drm(0) & drm(1) & drm(idxMatch), drm(limit + 7) & "|" & drm(limit + 9))
        End If

        ' One over/under entry per five-field group, keyed and formatted the same way as the
        ' handicap entries.
        For i As Integer = idxOU To limit Step 5
          sortedListOU.Add(i.ToString("000") & " Over " & drm(i) & ";;Under " & drm(i) & ";;", drm(i + 1) & ";" & drm(i + 2) & ";'" & drm(i + 3) & ";" & drm(i + 4) & ";")
        Next

        ' The key is the first two fields of the row and the match (the sport and the day lead a
        ' monthly row). A repeated key would make Add throw, here and in htOpened1.
        htColCpteSub2HA.Add(drm(0) & drm(1) & drm(idxMatch), sortedListHA)
        htColCpteSub2.Add(drm(0) & drm(1) & drm(idxMatch), sortedListOU)
      End If
    Next
    ' idxHA is shared with the sort, so it is set back after the scan.
    idxHA -= 1

    Dim sb As New StringBuilder

    ' Top title row: the monthly report gets one more empty cell for the sport column, and
    ' optional groups follow their dgvTitles columns' visibility.
    sb.Append(dgvTitles.Columns("col1").HeaderText & If(blnRM, ";;;", ";;"))
    sb.Append(dgvTitles.Columns("colAverage").HeaderText & ";;;")
    If dgvTitles.Columns("colAveHA").Visible Then sb.Append(dgvTitles.Columns("colAveHA").HeaderText & ";;")
    sb.Append(dgvTitles.Columns("colBest").HeaderText & ";;;;;;")
    If dgvTitles.Columns("colDNBBooks").Visible Then
      sb.Append(dgvTitles.Columns("colDNBBooks").HeaderText & ";;;;")
      sb.Append(dgvTitles.Columns("colDC").HeaderText & ";;;;")
    End If
    sb.Append(dgvTitles.Columns("colDNBOwn").HeaderText & ";;;;;;")
    sb.Append(dgvTitles.Columns("colDCOwn").HeaderText & ";;;;;;")
    ' Drops the trailing semicolon of the last group.
    sb.Remove(sb.Length - 1, 1)
    sb.AppendLine()

    ' Second pass, in grid order, over the same Tag rows as the first, so every key looked up here
    ' exists.
    For Each drc As DataGridViewRow In dgvCotes.Rows
      If IsArray(drc.Tag) Then
        Dim jsonAr As String()()
        Dim matchList As SortedList
        jsonAr = TryCast(drc.Tag, String()())
        Dim spt As String = If(blnRM, jsonAr(0)(0).ToUpper, currentSport)
        Dim decal As Integer = If(blnRM, If(spt = "BASKETBALL", 6, 0) + 6 - idxAve1, 0)

        ' The country and league lead the per-match header line, after the sport in a monthly
        ' report, as the grid's header rows show them.
        sb.Append(If(blnRM, spt & ";", "") & jsonAr(0)(idxCountry) & ";")
        sb.Append(jsonAr(0)(idxLeague) & ";")
        sb.Append(titles)

        ' Same key as the first pass, so it finds this row's sorted lists.
        Dim key As String = jsonAr(0)(0) & jsonAr(0)(1) & jsonAr(0)(idxMatch)

        ' Substring(4) drops the "000 " position prefix; the HA list is empty outside
        ' international mode.
        For Each sub_key As String In TryCast(htColCpteSub2HA(key), SortedList).Keys
          sb.Append(sub_key.Substring(4))
        Next

        For Each sub_key As String In TryCast(htColCpteSub2(key), SortedList).Keys
          sb.Append(sub_key.Substring(4))
        Next

        sb.AppendLine()

        ' Cells are written in column order, limited to the columns chosen in htColCpteMain2.
        For Each dtc As DataGridViewCell In drc.Cells
          If htColCpteMain2.ContainsKey(dtc.ColumnIndex.ToString) Then
            Select Case dtc.ColumnIndex
              Case idxColBO1
                ' Best odds followed by the bookmaker field from the row's array, shifted by
                ' decal.
                sb.Append(dtc.Value.ToString & ";" & jsonAr(0)(idxBestBmk1 + decal) & ";")
              Case idxColBOX
                sb.Append(dtc.Value.ToString & ";" & jsonAr(0)(idxBestBmkX + decal) & ";")
              Case idxColBO2
                sb.Append(dtc.Value.ToString & ";" & jsonAr(0)(idxBestBmk2 + decal) & ";")
              Case idxColDNBDom
                If spt = "HOCKEY" OrElse spt = "HANDBALL" Then
                  ' Hockey and handball take the first part of the value stored in htOpened1 as
                  ' their bookmaker.
                  sb.Append(dtc.Value.ToString & ";" & Split(htOpened1(key).ToString, "|")(0) & ";")
                Else

                  ' Basketball reads idxBHABmk1 without decal; other sports read the DNB bookmaker
                  ' at the shifted position.
                  sb.Append(dtc.Value.ToString & ";" & jsonAr(0)(If(spt = "BASKETBALL", idxBHABmk1, idxDNBBmk1 + decal)) & ";")
                End If
              Case idxColDNBExt
                If spt = "HOCKEY" OrElse spt = "HANDBALL" Then
                  sb.Append(dtc.Value.ToString & ";" & Split(htOpened1(key).ToString, "|")(1) & ";")
                Else
                  sb.Append(dtc.Value.ToString & ";" & jsonAr(0)(If(spt = "BASKETBALL", idxBHABmk2, idxDNBBmk2 + decal)) & ";")
                End If

              Case idxColDNBODom
                ' Own DNB: the value, then the two bookmakers joined by "-", then the field two
                ' after idxDNBown1.
                sb.Append(dtc.Value.ToString & ";" & jsonAr(0)(idxBestBmk1 + decal) & "-" & jsonAr(0)(idxBestBmkX + decal) & ";" & jsonAr(0)(idxDNBown1 + 2 + decal) & ";")
              Case idxColDNBOExt
                sb.Append(dtc.Value.ToString & ";" & jsonAr(0)(idxBestBmk2 + decal) & "-" & jsonAr(0)(idxBestBmkX + decal) & ";" & jsonAr(0)(idxDNBown2 + 2 + decal) & ";")
              Case idxColDC1X
                sb.Append(dtc.Value.ToString & ";" & jsonAr(0)(idxDCBmk1X + decal) & ";")
              Case idxColDCX2
                sb.Append(dtc.Value.ToString & ";" & jsonAr(0)(idxDCBmkX2 + decal) & ";")
              Case idxColDCO1X
                ' The two distribution fields follow the value, the first preceded by an
                ' apostrophe.
                sb.Append(dtc.Value.ToString & ";'" & jsonAr(0)(idxDCown1XDist1 + decal) & ";" & jsonAr(0)(idxDCown1XDistX + decal) & ";")
              Case idxColDCOX2
                sb.Append(dtc.Value.ToString & ";'" & jsonAr(0)(idxDCownX2DistX + decal) & ";" & jsonAr(0)(idxDCownX2Dist2 + decal) & ";")
              ' Handicap and over/under grid cells write nothing here; their values come from the
              ' sorted lists appended after the cells.
              Case idxColHAm, _
                   idxColHAp, _
                   idxColO, _
                   idxColU
              Case Else
                sb.Append(dtc.Value.ToString & ";")
            End Select
          End If
        Next

        ' Values follow the same key order as the headers, so each pair lines up under its header.
        If rbtINT.Checked Then
          matchList = TryCast(htColCpteSub2HA(key), SortedList)
          For Each sub_key As String In matchList.Keys
            sb.Append(matchList(sub_key).ToString)
          Next
        End If

        matchList = TryCast(htColCpteSub2(key), SortedList)
        For Each sub_key As String In matchList.Keys
          sb.Append(matchList(sub_key).ToString)
        Next

        ' Drops the trailing semicolon and leaves a blank line between matches.
        sb.Remove(sb.Length - 1, 1)
        sb.AppendLine()
        sb.AppendLine()
      End If
    Next

    sb.Remove(sb.Length - 1, 1) 'Remove the last End Of Row Char

    frm = New frmExportExcel
    frm.NomRepertoireDefaut = "cotes"
    ' File name is the sport followed by the chosen day, month and year, each zero-padded.
    frm.NomFichier = String.Format(currentSport & " {0:00}-{1:00}-{2:0000}", dtpDateCotes.Value.Day, dtpDateCotes.Value.Month, dtpDateCotes.Value.Year)
    frm.DonneesExport = sb
    frm.Text = "Enregistrer une Liste de Cotes sur votre ordinateur"
    frm.lblTitre.Text = "Enregistrer une Liste de Cotes sur votre ordinateur"
    ' The dialog blocks until it is closed, and it is disposed afterwards.
    Call frm.ShowDialog()
    frm.Dispose()
    frm = Nothing

  End Sub

#End Region

#Region "form load"

  ''' <summary>
  ''' Fills the hour slots, selects the one for the current time, sets the date, then starts the
  ''' timer.
  ''' </summary>
  Private Sub frmCotes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Dim i As Integer

    ' Adds four slots: "00 h", "06 h", "12 h" and "18 h".
    For i = 0 To 23 Step 6
      Call cboHoraire.Items.Add(i.ToString("00 h"))
    Next

    'retrouve l'heure de la combo
    currentHour = TimeOfDay.Hour.ToString("00")
    ' Walks from the latest slot backwards; both sides are zero-padded two-digit strings, so the
    ' string comparison follows the numbers. At hour 14, "14" is below "18" but not below "12", so
    ' slot 2 is chosen, shown by the 12 h and 18 h labels.
    For i = cboHoraire.Items.Count - 1 To 0 Step -1
      If currentHour >= cboHoraire.Items(i).ToString.Substring(0, 2) Then
        currentHour = cboHoraire.Items(i).ToString.Substring(0, 2)
        cboHoraire.SelectedItem = cboHoraire.Items(i)
        Select Case cboHoraire.SelectedIndex
          Case 0
            DisplayLabelHour(lbl01h, True)
            DisplayLabelHour(lbl06h, True)
          Case 1
            DisplayLabelHour(lbl06h, True)
            DisplayLabelHour(lbl12h, True)
          Case 2
            DisplayLabelHour(lbl12h, True)
            DisplayLabelHour(lbl18h, True)
          Case 3
            DisplayLabelHour(lbl18h, True)
            DisplayLabelHour(lbl00h, True)
        End Select
        Exit For
      End If
    Next

    ' The date is set before the handler is added, so this value loads nothing.
    dtpDateCotes.Value = Today
    currentDateValue = dtpDateCotes.Value
    ' Mono raises no CloseUp, only ValueChanged: a pick is taken on either. The handler is added
    ' here, after the designer's value and this one, which are no pick.
    AddHandler dtpDateCotes.ValueChanged, AddressOf dtpDateCotes_CloseUp

    lblNbMatchs.Text = String.Empty

    InitToolTipLabels()
    ' The timer starts last, after the combo and date are ready.
    Call tmr.Start()
  End Sub

#End Region

#Region "Help"
  ''' <summary>
  ''' The button's Tag selects the help topic.
  ''' </summary>
  Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
    Call clsConst.showHelp(Me, btnHelp.Tag.ToString())
  End Sub

#End Region

#Region "get sport"

  Private Sub InitToolTipLabels()
    Call tt.SetToolTip(lblFootball, "Cliquez ici pour télécharger la liste.")
    Call tt.SetToolTip(lblHockey, "Cliquez ici pour télécharger la liste.")
    Call tt.SetToolTip(lblHandball, "Cliquez ici pour télécharger la liste.")
    Call tt.SetToolTip(lblBasketball, "Cliquez ici pour télécharger la liste.")
  End Sub

  ''' <summary>
  ''' Puts all four sport labels back to the download icon and RoyalBlue; Refresh repaints them at
  ''' once, since the click handler goes on with blocking work.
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

  ''' <summary>
  ''' Runs with the timer stopped, so the timer cannot act while the grid is cleared and reloaded.
  ''' </summary>
  Private Sub lbl_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblFootball.Click, lblHockey.Click, lblBasketball.Click, lblHandball.Click
    tmr.Stop()

    InitLabels()
    InitToolTipLabels()

    ' After InitLabels the clicked label is RoyalBlue, so the toggle turns it gray with a 3D
    ' border.
    ChangeCouleurFond(TryCast(sender, Label))
    TryCast(sender, Label).Refresh()

    ' Blocks the UI thread for 250 ms.
    Thread.Sleep(250)
    tt.SetToolTip(TryCast(sender, Label), String.Empty)
    ' The sport name is the label text with spaces removed.
    currentSport = TryCast(sender, Label).Text.Replace(" ", "")

    dgvTitles.Columns(0).HeaderText = String.Empty
    lblNbMatchs.Text = String.Empty
    tmrSurebet.Stop()
    dgvCotes.Rows.Clear()

    ' Loading goes ahead with either subscription, or for a past date without one; otherwise the
    ' user is offered the shop.
    If Not (curUser.isProductSubscribed("CPR", True, "") OrElse curUser.isProductSubscribed("CPA", True, "") OrElse currentDateValue < Date.Now.Date _
            ) Then
      Const m1 As String = "Désolé votre demande ne peut aboutir car vous n’avez pas encore acquis le droit d’accès (ou vous avez omis de renouveler à temps votre abonement) au service quotidien « Cotes du Jour »."
      Const m2 As String = "Vous pouvez consulter uniquement les Cotes du passé."
      Const m3 As String = "Souhaitez-vous vous inscrire maintenant pour acquérir le droit de recevoir, consulter et télécharger au quotidien et plusieurs fois par jour les Cotes du Marché disponibles ainsi que leur évolution journalière, pour le Football, le Hockey, le Basketball, le Handball ?"
      If MessageBox.Show(m1 & Environment.NewLine & m2 & Environment.NewLine & m3, Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
        MessageBox.Show("Vous allez être dirigé sur le site www.abonnement-cotes.example afin de vous inscrire et acquérir le droit d’accès au service Cotes du Jour.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        curUser.gotoShop("")
      End If
    Else
      Dim canExportCurrentSport As Boolean = True
      ' In international mode, the attestation form must return OK unless both settings are
      ' already set.
      If rbtINT.Checked AndAlso (Not My.Settings.InternationalLocationAttestation OrElse Not My.Settings.SaveInternationalLocationAttestation) Then
        Dim frm As New frmCheck
        frm.curUser = curUser
        frm.showPanel(False)
        canExportCurrentSport = (frm.ShowDialog(Me) = DialogResult.OK)
        frm.Dispose()

      End If

      If canExportCurrentSport Then
        GetCotes(currentSport, dtpDateCotes.Value, currentHour)
      End If

    End If

    tmr.Start()
  End Sub

  ''' <summary>
  ''' Toggles a label between RoyalBlue with a single border and gray with a 3D border.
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
#End Region

#Region "Form Closed"

  ''' <summary>
  ''' Saves the non-empty banner ids for the next opening, then releases the tooltip, timer and
  ''' worker.
  ''' </summary>
  Private Sub frmCotes_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    Dim idBan As String
    idBan = clsBanniere.GetBanniereId(wbAds1)
    If Not String.IsNullOrEmpty(idBan) Then My.Settings.LastIdBanniereCotes1 = idBan
    idBan = clsBanniere.GetBanniereId(wbAds2)
    If Not String.IsNullOrEmpty(idBan) Then My.Settings.LastIdBanniereCotes2 = idBan

    tt = Nothing
    tSurebet = Nothing
    ' As in the other report windows; Mono raises no bgw.Disposed, so cancelBgw is set here too.
    bgw.Dispose()
    cancelBgw = True
    htBmkLinks = Nothing
  End Sub

#End Region

End Class
