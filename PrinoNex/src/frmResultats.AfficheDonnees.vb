' Loads one pipe-separated results file into the dgvResultats grid and tallies the rows whose
' result code is G, P or DRAW, both overall and for sixteen categories lettered A to P. It then
' writes those counts and percentages into the form's labels and resizes the form around the grid.
' AfficheDonnees does this in one pass. It first adjusts columns and control positions for the
' monthly mode (blnRM) and for a form whose Tag is "2". Next it reads the file line by line,
' adding a row and raising counters for each line that has a result. Only after the loop does it
' fill the labels and move the controls below the grid.
Imports System.IO
Partial Public Class frmResultats
    Inherits System.Windows.Forms.Form

#Region " Les sub routines et fonctions Private "

    ''' <summary>
    ''' strFichierDonnees is the path given to StreamReader. blnRM selects the layout in which each
    ''' line carries two extra leading fields: field 0 is copied into the first cell and field 1 is
    ''' a day number. In that layout the Sport and Jour columns are shown. Any exception raised
    ''' inside the Try ends in one error message rather than reaching the caller.
    ''' </summary>
    Private Sub AfficheDonnees(ByVal strFichierDonnees As String, ByVal blnRM As Boolean) 'Affiche les données dans le datagridview
        Dim oldCursor As System.Windows.Forms.Cursor
        ' Holds the grid height before this call. It is later reused to hold how much the grid
        ' grew, which is the offset applied to every control below the grid.
        Dim intOldHeight As Integer = dgvResultats.Height
        ' Running pixel height of the grid. It starts at the header height and gains one
        ' RowTemplate.Height for each row actually added, so it ends as the height needed to show
        ' every row without scrolling.
        Dim intTotalHeight As Integer = dgvResultats.ColumnHeadersHeight
        oldCursor = System.Windows.Forms.Cursor.Current
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        ' intTG, intTP and intTR count the rows whose result is G, P and DRAW respectively, across
        ' all categories.
        Dim intTG As Integer = 0, intTP As Integer = 0, intTR As Integer = 0 'Les variables pour totaliser les enregistrements
        ' intT counts only G and P rows; DRAW rows are left out. The two headline percentages are
        ' therefore shares of won and lost picks only.
        Dim intT As Integer = 0 'Les variables pour totaliser les globaux et les résultats par catégories.
        ' Per-category won counts, one per letter: intTG1 for category A through intTG16 for
        ' category P. intTP and intTR below use the same numbering for lost and refunded rows.
        Dim intTG1 As Integer = 0, intTG2 As Integer = 0, intTG3 As Integer = 0, intTG4 As Integer = 0, intTG5 As Integer = 0, intTG6 As Integer = 0, intTG7 As Integer = 0, intTG8 As Integer = 0,
           intTG9 As Integer = 0, intTG10 As Integer = 0, intTG11 As Integer = 0, intTG12 As Integer = 0, intTG13 As Integer = 0, intTG14 As Integer = 0, intTG15 As Integer = 0, intTG16 As Integer = 0
        Dim intTP1 As Integer = 0, intTP2 As Integer = 0, intTP3 As Integer = 0, intTP4 As Integer = 0, intTP5 As Integer = 0, intTP6 As Integer = 0, intTP7 As Integer = 0, intTP8 As Integer = 0,
           intTP9 As Integer = 0, intTP10 As Integer = 0, intTP11 As Integer = 0, intTP12 As Integer = 0, intTP13 As Integer = 0, intTP14 As Integer = 0, intTP15 As Integer = 0, intTP16 As Integer = 0
        Dim intTR1 As Integer = 0, intTR2 As Integer = 0, intTR3 As Integer = 0, intTR4 As Integer = 0, intTR5 As Integer = 0, intTR6 As Integer = 0, intTR7 As Integer = 0, intTR8 As Integer = 0,
           intTR9 As Integer = 0, intTR10 As Integer = 0, intTR11 As Integer = 0, intTR12 As Integer = 0, intTR13 As Integer = 0, intTR14 As Integer = 0, intTR15 As Integer = 0, intTR16 As Integer = 0
        ' Per-category totals. Unlike intT, these also count DRAW rows, so intT1 = intTG1 + intTP1
        ' + intTR1, and so on through 16.
        Dim intT1 As Integer = 0, intT2 As Integer = 0, intT3 As Integer = 0, intT4 As Integer = 0, intT5 As Integer = 0, intT6 As Integer = 0, intT7 As Integer = 0, intT8 As Integer = 0, intT9 As Integer = 0, intT10 As Integer = 0,
           intT11 As Integer = 0, intT12 As Integer = 0, intT13 As Integer = 0, intT14 As Integer = 0, intT15 As Integer = 0, intT16 As Integer = 0
        Dim intCC As Integer
        Dim strLigneFichier As String
        Dim strMoisAnnee, strDate As String
        Dim dateJour As Date
        ' i is the field shift added to every field index below: 0 normally and 2 in monthly mode.
        Dim i As Integer = 0
        Dim j As Integer = 0
        Dim k As Integer = 0
        Dim m As Integer = 0
        Dim n As Integer = 0
        Dim o As Integer = 0
        Dim p As Integer = 0
        Dim q As Integer = 0
        Dim r As Integer = 0
        Dim s As Integer = 0
        Dim t As Integer = 0
        If blnRM Then 'ajouter les colonnes Sport et Jour au dataGridView.
            ' Monthly lines start with two extra fields, so every later field index moves right by
            ' two.
            i = 2
            Dim intWidthRM As Integer = 0
            dgvResultats.Columns("colSport").Visible = True
            dgvResultats.Columns("colJour").Visible = True
            ' Combined width of the two newly shown columns. The form and the grid both grow by
            ' this much.
            intWidthRM = dgvResultats.Columns("colSport").Width + dgvResultats.Columns("colJour").Width 'calculer la largeur à rajouter à la forme et la largeur du dgvResultats
            'l---------------------------------------------------------------------------l
            'l ajuster le form pour que le dgvResultats soit encore centré dans le form l
            'l---------------------------------------------------------------------------l
            Me.Width = Me.Width + intWidthRM
            ' The grid grows by the same amount as the form. The buttons then move by the full
            ' added width, so they keep their distance from the right edge, while the remaining
            ' controls move by half so they stay centred.
            dgvResultats.Width = dgvResultats.Width + intWidthRM
            'l ajuster la position des boutons l
            btnStatistiques.Left = btnStatistiques.Left + intWidthRM
            btnHelp.Left = btnHelp.Left + intWidthRM
            btnExportExcel.Left = btnExportExcel.Left + intWidthRM
            btnFermer.Left = btnFermer.Left + intWidthRM
            'l ajuster la position des autre controles l
            tlpTotalMatchs.Left = tlpTotalMatchs.Left + Convert.ToInt16(intWidthRM / 2)
            ' intWidthRM / 2 is a Double, and Convert.ToInt16 rounds it to the nearest integer,
            ' with ties going to the even value. So 180 gives 90, 151 (75.5) gives 76, and 153
            ' (76.5) also gives 76.
            tlpParCategorie.Left = tlpParCategorie.Left + Convert.ToInt16(intWidthRM / 2)
            tlpTitreParCategorie.Left = tlpTitreParCategorie.Left + Convert.ToInt16(intWidthRM / 2)
            tlpToutesCategories1.Left = tlpToutesCategories1.Left + Convert.ToInt16(intWidthRM / 2)
            tlpToutesCategories2.Left = tlpToutesCategories2.Left + Convert.ToInt16(intWidthRM / 2)
            tlpToutesCategories3.Left = tlpToutesCategories3.Left + Convert.ToInt16(intWidthRM / 2)
            lblToutesCategories.Left = lblToutesCategories.Left + Convert.ToInt16(intWidthRM / 2)
            lblParCategorie.Left = lblParCategorie.Left + Convert.ToInt16(intWidthRM / 2)
            lblBleu.Left = lblBleu.Left + Convert.ToInt16(intWidthRM / 2)
            lblLigue.Left = lblLigue.Left + Convert.ToInt16(intWidthRM / 2)
            lblViolet.Left = lblViolet.Left + Convert.ToInt16(intWidthRM / 2)
            lblCoupeInter.Left = lblCoupeInter.Left + Convert.ToInt16(intWidthRM / 2)
            lblVert.Left = lblVert.Left + Convert.ToInt16(intWidthRM / 2)
            lblCoupeNat.Left = lblCoupeNat.Left + Convert.ToInt16(intWidthRM / 2)
            lblMarron.Left = lblMarron.Left + Convert.ToInt16(intWidthRM / 2)
            lblAmicaux.Left = lblAmicaux.Left + Convert.ToInt16(intWidthRM / 2)
            lblRemarque.Left = lblRemarque.Left + Convert.ToInt16(intWidthRM / 2)
            pcbAdv.Left = pcbAdv.Left + Convert.ToInt16(intWidthRM / 2)
            wbAds.Left = wbAds.Left + Convert.ToInt16(intWidthRM / 2)
        End If

        ' k and j always point at fields 0 and 1. They are read only when blnRM is True, because
        ' those fields exist only in monthly lines.
        k = 0 'indice du mois
        j = 1 'indice de lecture du fichier temp, set temporaire.
        ' Field indices of the shown values, each shifted by i. With blnRM False they are m=0,
        ' o=1, p=2, n=3, q=4, r=6 (category letter), t=7 and s=8 (result). With blnRM True each is
        ' 2 higher, so for example s=10. Fields 5 and 9 (plus i) are never read.
        m = 0 + i
        o = 1 + i
        p = 2 + i
        n = 3 + i
        q = 4 + i
        r = 6 + i
        t = 7 + i
        s = 8 + i
        ' When Tag is "2", intCC replaces n as the source of the sixth cell: field 10 normally,
        ' field 12 in monthly mode.
        intCC = 10 + i
        ' Me.Tag must hold a value here. This read sits before the Try, so an exception from it
        ' skips the error message and leaves the wait cursor set.
        If Me.Tag.ToString = "2" Then
            dgvResultats.Columns("colPronostic").HeaderText = "Index"
            dgvResultats.Columns("colCote").ToolTipText = "Meilleure cote"
            ' Tag "2" hides the third summary table. Its width is given to tlpToutesCategories2,
            ' whose second column is collapsed to zero.
            tlpToutesCategories2.Width = tlpToutesCategories2.Width + tlpToutesCategories3.Width
            tlpToutesCategories2.ColumnStyles(1).Width = 0
            tlpToutesCategories3.Visible = False

            ' Columns 3 and 5 of the title table fold into columns 2 and 4, which keeps the
            ' table's total width; for example, widths 60 and 40 become 100 and 0. Convert.ToInt32
            ' rounds the Single width before it is added.
            tlpTitreParCategorie.ColumnStyles(2).Width = tlpTitreParCategorie.ColumnStyles(2).Width + Convert.ToInt32(tlpTitreParCategorie.ColumnStyles(3).Width)
            tlpTitreParCategorie.ColumnStyles(3).Width = 0
            tlpTitreParCategorie.ColumnStyles(4).Width = tlpTitreParCategorie.ColumnStyles(4).Width + Convert.ToInt32(tlpTitreParCategorie.ColumnStyles(5).Width)
            tlpTitreParCategorie.ColumnStyles(5).Width = 0

            ' The same fold is applied to the per-category value table, so its columns stay
            ' aligned under the title table.
            tlpParCategorie.ColumnStyles(2).Width = tlpParCategorie.ColumnStyles(2).Width + Convert.ToInt32(tlpParCategorie.ColumnStyles(3).Width)
            tlpParCategorie.ColumnStyles(3).Width = 0
            tlpParCategorie.ColumnStyles(4).Width = tlpParCategorie.ColumnStyles(4).Width + Convert.ToInt32(tlpParCategorie.ColumnStyles(5).Width)
            tlpParCategorie.ColumnStyles(5).Width = 0


        Else
            ' Any other Tag keeps the standard header and an empty tooltip on colCote, and all
            ' summary tables keep their columns.
            dgvResultats.Columns("colPronostic").HeaderText = "Pronostic"
            dgvResultats.Columns("colCote").ToolTipText = String.Empty
        End If
        Try
            dgvResultats.SuspendLayout()  'suprimer le "SuspendLayout" et tenter d'imprimer un grand fichier... weird n'est-ce pas. 
            ' The file is opened inside the Try. A missing or unreadable file therefore reaches
            ' the error message before any grid row is cleared or added. Using closes the reader
            ' even when a later line throws.
            Dim readerFichier As New StreamReader(strFichierDonnees)
            Using (readerFichier)
                With dgvResultats
                    ' Clearing first means the grid holds only this file's rows. Because the
                    ' counters start at zero on each call, they always match the rows added here.
                    .Rows.Clear()
                    ' The body runs before EndOfStream is first tested, so an empty file still
                    ' makes one pass, with ReadLine returning Nothing. That pass cannot reach
                    ' field s and lands in the Catch.
                    Do 'boucle jusqu'à la fin du fichier temporaire
                        strLigneFichier = readerFichier.ReadLine
                        ' Every line must split into at least 9 + i fields, or 11 + i when Tag is "2".
                        ' A shorter line raises an index error that stops the loop and goes to the
                        ' Catch. The rows already added stay in the grid.
                        Dim strLigneElement() As String = Split(strLigneFichier, "|")
                        ' Only lines with a non-empty result (field 8 + i) become rows.
                        If Not String.IsNullOrEmpty(strLigneElement(s)) Then
                            ' Reset for each row, so that in normal mode the first two cells are
                            ' added empty.
                            strMoisAnnee = String.Empty
                            strDate = String.Empty
                            If blnRM Then 'la date est le mois et le jour
                                strMoisAnnee = strLigneElement(k)
                                ' Field j must be a day number valid for moisRMResultat and
                                ' anneeRMResultat. A non-numeric value, or a day the month lacks
                                ' such as 31 in a 30-day month, throws and ends the load in the
                                ' Catch.
                                dateJour = New Date(anneeRMResultat, moisRMResultat, Convert.ToInt32(strLigneElement(j)))
                                ' The ddd dd format gives the current culture's abbreviated
                                ' weekday name followed by a two-digit day, so day 7 shows as 07.
                                strDate = dateJour.ToString("ddd dd")

                            End If
                            ' The sixth cell comes from field n by default, and Tag "2" switches
                            ' it to intCC.
                            Dim intPosCote As Integer = n
                            ' The markers in field q are rewritten before the row is added. The
                            ' grid then shows 1 or 2 when Tag is "2", and Dom. or Ext. otherwise.
                            ' Text without these exact markers is kept unchanged.
                            If Me.Tag.ToString = "2" Then
                                strLigneElement(q) = strLigneElement(q).Replace("HA Home 0", "1")
                                strLigneElement(q) = strLigneElement(q).Replace("HA Away 0", "2")
                                intPosCote = intCC
                            Else
                                strLigneElement(q) = strLigneElement(q).Replace("HA Home 0", "Dom.")
                                strLigneElement(q) = strLigneElement(q).Replace("HA Away 0", "Ext.")
                            End If
                            'l--------------------------------------------------------------l
                            'l On ajoute les données dans le datagridview qui est cellule par cellule l 
                            'l--------------------------------------------------------------l
                            .Rows.Add(strMoisAnnee, strDate, _
                            strLigneElement(m), strLigneElement(o), strLigneElement(p), strLigneElement(intPosCote), _
                            strLigneElement(q), strLigneElement(t), strLigneElement(s))
                            'l---------------------------------------------------------------l
                            'l Compteurs pour le listing des résultats: Gagnant, perdant et l
                            'l       remboursé, au total et par catégorie.                  l
                            'l---------------------------------------------------------------l

                            If .Rows(.RowCount - 1).Cells("colResultat").Value.ToString = "G" Then
                                ' The result is read back from the colResultat cell of the last
                                ' grid row, which received field s. G turns that cell green and
                                ' counts a win in intTG, intT and the category given by field r.
                                .Rows(.RowCount - 1).Cells("colResultat").Style.ForeColor = Color.Green
                                intTG += 1
                                intT += 1
                                ' A category letter outside A to P matches no Case. The row still
                                ' counts in intTG and intT, but in no category.
                                Select Case strLigneElement(r)
                                    Case "A"
                                        intTG1 += 1
                                        intT1 += 1
                                    Case "B"
                                        intTG2 += 1
                                        intT2 += 1
                                    Case "C"
                                        intTG3 += 1
                                        intT3 += 1
                                    Case "D"
                                        intTG4 += 1
                                        intT4 += 1
                                    Case "E"
                                        intTG5 += 1
                                        intT5 += 1
                                    Case "F"
                                        intTG6 += 1
                                        intT6 += 1
                                    Case "G"
                                        intTG7 += 1
                                        intT7 += 1
                                    Case "H"
                                        intTG8 += 1
                                        intT8 += 1
                                    Case "I"
                                        intTG9 += 1
                                        intT9 += 1
                                    Case "J"
                                        intTG10 += 1
                                        intT10 += 1
                                    Case "K"
                                        intTG11 += 1
                                        intT11 += 1
                                    Case "L"
                                        intTG12 += 1
                                        intT12 += 1
                                    Case "M"
                                        intTG13 += 1
                                        intT13 += 1
                                    Case "N"
                                        intTG14 += 1
                                        intT14 += 1
                                    Case "O"
                                        intTG15 += 1
                                        intT15 += 1
                                    Case "P"
                                        intTG16 += 1
                                        intT16 += 1
                                End Select
                            ' P marks a loss. The cell turns red, and the same three levels of
                            ' counters are raised as for a win.
                            ElseIf .Rows(.RowCount - 1).Cells("colResultat").Value.ToString = "P" Then
                                .Rows(.RowCount - 1).Cells("colResultat").Style.ForeColor = Color.Red
                                intTP += 1
                                intT += 1
                                Select Case strLigneElement(r)
                                    Case "A"
                                        intTP1 += 1
                                        intT1 += 1
                                    Case "B"
                                        intTP2 += 1
                                        intT2 += 1
                                    Case "C"
                                        intTP3 += 1
                                        intT3 += 1
                                    Case "D"
                                        intTP4 += 1
                                        intT4 += 1
                                    Case "E"
                                        intTP5 += 1
                                        intT5 += 1
                                    Case "F"
                                        intTP6 += 1
                                        intT6 += 1
                                    Case "G"
                                        intTP7 += 1
                                        intT7 += 1
                                    Case "H"
                                        intTP8 += 1
                                        intT8 += 1
                                    Case "I"
                                        intTP9 += 1
                                        intT9 += 1
                                    Case "J"
                                        intTP10 += 1
                                        intT10 += 1
                                    Case "K"
                                        intTP11 += 1
                                        intT11 += 1
                                    Case "L"
                                        intTP12 += 1
                                        intT12 += 1
                                    Case "M"
                                        intTP13 += 1
                                        intT13 += 1
                                    Case "N"
                                        intTP14 += 1
                                        intT14 += 1
                                    Case "O"
                                        intTP15 += 1
                                        intT15 += 1
                                    Case "P"
                                        intTP16 += 1
                                        intT16 += 1
                                End Select
                            ' DRAW is the only code that also rewrites the cell text. Any other
                            ' non-empty result code still adds a row, which counts in RowCount but
                            ' in none of these tallies.
                            ElseIf .Rows(.RowCount - 1).Cells("colResultat").Value.ToString = "DRAW" Then
                                .Rows(.RowCount - 1).Cells("colResultat").Value = "Remboursé" 'mettre les "DRAW" sous l'appelation "Remboursé"
                                ' intT is not raised here, but the category total below is. For
                                ' example, 6 G, 3 P and 1 DRAW, all in category A, give intT = 9
                                ' but intT1 = 10.
                                intTR += 1
                                Select Case strLigneElement(r)
                                    Case "A"
                                        intTR1 += 1
                                        intT1 += 1
                                    Case "B"
                                        intTR2 += 1
                                        intT2 += 1
                                    Case "C"
                                        intTR3 += 1
                                        intT3 += 1
                                    Case "D"
                                        intTR4 += 1
                                        intT4 += 1
                                    Case "E"
                                        intTR5 += 1
                                        intT5 += 1
                                    Case "F"
                                        intTR6 += 1
                                        intT6 += 1
                                    Case "G"
                                        intTR7 += 1
                                        intT7 += 1
                                    Case "H"
                                        intTR8 += 1
                                        intT8 += 1
                                    Case "I"
                                        intTR9 += 1
                                        intT9 += 1
                                    Case "J"
                                        intTR10 += 1
                                        intT10 += 1
                                    Case "K"
                                        intTR11 += 1
                                        intT11 += 1
                                    Case "L"
                                        intTR12 += 1
                                        intT12 += 1
                                    Case "M"
                                        intTR13 += 1
                                        intT13 += 1
                                    Case "N"
                                        intTR14 += 1
                                        intT14 += 1
                                    Case "O"
                                        intTR15 += 1
                                        intT15 += 1
                                    Case "P"
                                        intTR16 += 1
                                        intT16 += 1
                                End Select
                            End If
                            ' Set on each row after Add, so the colMatch cell is left-aligned
                            ' whatever the column default is.
                            .Rows(.RowCount - 1).Cells("colMatch").Style.Alignment = DataGridViewContentAlignment.MiddleLeft
                            ' Only rows actually added grow the height; lines skipped for an empty
                            ' result add nothing.
                            intTotalHeight = intTotalHeight + .RowTemplate.Height
                        End If
                    Loop While Not readerFichier.EndOfStream
                End With
            End Using
            'changer le cursor.
            System.Windows.Forms.Cursor.Current = oldCursor

            '-l-------------------------------------------------------------l-
            '-l Affichage des résultats en entête par catégorie.           l-
            '-l-------------------------------------------------------------l-
            lblTotalMatchs.Text = lblTotalMatchs.Text & " " & intT.ToString
            ' The match count above is appended to the label's existing caption, so each call adds
            ' another number. VB's / on integers yields a Double, so nothing is truncated. With
            ' the example of 6 G and 3 P, these labels show about 66.67 and 33.33 percent in the
            ' current culture's format. When intT is 0, the labels keep their previous text.
            If intT > 0 Then lblTotalPourcentGagnant.Text = String.Format("{0:p}", intTG / intT)
            If intT > 0 Then lblTotalPourcentPerdant.Text = String.Format("{0:p}", intTP / intT)
            If blnRM Then
                ' In monthly mode the caption names the month using the first day of the chosen
                ' month and year, with MMM giving the abbreviated month name. Like the label
                ' above, it is appended to the current text.
                lblToutesCategories.Text = lblToutesCategories.Text & " de tous les sports du mois de " & New Date(anneeRMResultat, moisRMResultat, 1).ToString("MMM") & " " & anneeRMResultat
            Else
                lblToutesCategories.Text = lblToutesCategories.Text & " du " & currentDate
            End If
            '-l----------------------------------------------------------------------------------l-
            '-l Les résultats pour toutes les catégories mis ensemble, Tous les sports confondus. l-
            '-l----------------------------------------------------------------------------------l-
            lblValeurNbPronostics.Text = dgvResultats.RowCount.ToString
            ' These four figures cover every added row, so the percentages below divide by
            ' RowCount rather than intT. With 6 G, 3 P and 1 DRAW they give 60, 10 and 30 percent.
            lblValeurGagnantToutesCategories.Text = intTG.ToString
            lblValeurRembourseToutesCategories.Text = intTR.ToString
            lblValeurPerdantToutesCategories.Text = intTP.ToString
            If dgvResultats.RowCount > 0 Then lblPourcentGagnantToutesCategories.Text = String.Format("{0:p}", intTG / dgvResultats.RowCount)
            If dgvResultats.RowCount > 0 Then lblPourcentRembourseToutesCategories.Text = String.Format("{0:p}", intTR / dgvResultats.RowCount)
            If dgvResultats.RowCount > 0 Then lblPourcentPerdantToutesCategories.Text = String.Format("{0:p}", intTP / dgvResultats.RowCount)
            ' The global rate counts refunds as favourable: (6 + 1) / 10 gives 70 percent in the
            ' same example. Each of these lines tests RowCount > 0, so an empty grid leaves the
            ' labels' previous text.
            If dgvResultats.RowCount > 0 Then lblPourcentGlobalToutesCategories.Text = String.Format("{0:p}", (intTG + intTR) / dgvResultats.RowCount)
            '-l---------------------------------------------------------------------------------------l-
            '-l Les résultats totaux par catégories. Tous les sports confondus mis par catégories exp: l-
            '-l Par mois = Catégorie Bleue, Par Ligue = Catégorie Mauve etc...                         l-
            '-l---------------------------------------------------------------------------------------l-
            If blnRM Then
                ' Same caption rule as for lblToutesCategories, again appended to whatever the
                ' label already shows.
                lblParCategorie.Text = lblParCategorie.Text & " de tous les sports du mois de " & New Date(anneeRMResultat, moisRMResultat, 1).ToString("MMM") & " " & anneeRMResultat
            Else
                lblParCategorie.Text = lblParCategorie.Text & " du " & currentDate
            End If
            'l------------------------------------------------------------l
            'l        Le nombre total de pronostic par catégorie        l
            'l------------------------------------------------------------l
            lblNbCategorie1.Text = intT1.ToString
            ' Category totals include refunded picks. Labels for categories 1 to 8 use the
            ' Categorie names and 9 to 16 use the Cat names, so each new category needs both
            ' counters and a label.
            lblNbCategorie2.Text = intT2.ToString
            lblNbCategorie3.Text = intT3.ToString
            lblNbCategorie4.Text = intT4.ToString
            lblNbCategorie5.Text = intT5.ToString
            lblNbCategorie6.Text = intT6.ToString
            lblNbCategorie7.Text = intT7.ToString
            lblNbCategorie8.Text = intT8.ToString
            lblNbCat9.Text = intT9.ToString
            lblNbCat10.Text = intT10.ToString
            lblNbCat11.Text = intT11.ToString
            lblNbCat12.Text = intT12.ToString
            lblNbCat13.Text = intT13.ToString
            lblNbCat14.Text = intT14.ToString
            lblNbCat15.Text = intT15.ToString
            lblNbCat16.Text = intT16.ToString
            'l------------------------------------------------------------l
            'l        Le nombre total de Gagnants par catégorie         l
            'l------------------------------------------------------------l
            lblGCategorie1.Text = intTG1.ToString
            ' A letter that never appears in the file leaves its label at 0, because every counter
            ' starts at zero.
            lblGCategorie2.Text = intTG2.ToString
            lblGCategorie3.Text = intTG3.ToString
            lblGCategorie4.Text = intTG4.ToString
            lblGCategorie5.Text = intTG5.ToString
            lblGCategorie6.Text = intTG6.ToString
            lblGCategorie7.Text = intTG7.ToString
            lblGCategorie8.Text = intTG8.ToString
            lblGCat9.Text = intTG9.ToString
            lblGCat10.Text = intTG10.ToString
            lblGCat11.Text = intTG11.ToString
            lblGCat12.Text = intTG12.ToString
            lblGCat13.Text = intTG13.ToString
            lblGCat14.Text = intTG14.ToString
            lblGCat15.Text = intTG15.ToString
            lblGCat16.Text = intTG16.ToString
            'l----------------------------------------------------------------l
            'l        Le nombre total de Remboursés par catégories.           l
            'l----------------------------------------------------------------l
            lblRCategorie1.Text = intTR1.ToString
            lblRCategorie2.Text = intTR2.ToString
            lblRCategorie3.Text = intTR3.ToString
            lblRCategorie4.Text = intTR4.ToString
            lblRCategorie5.Text = intTR5.ToString
            lblRCategorie6.Text = intTR6.ToString
            lblRCategorie7.Text = intTR7.ToString
            lblRCategorie8.Text = intTR8.ToString
            lblRCat9.Text = intTR9.ToString
            lblRCat10.Text = intTR10.ToString
            lblRCat11.Text = intTR11.ToString
            lblRCat12.Text = intTR12.ToString
            lblRCat13.Text = intTR13.ToString
            lblRCat14.Text = intTR14.ToString
            lblRCat15.Text = intTR15.ToString
            lblRCat16.Text = intTR16.ToString
            'l----------------------------------------------------------------l 
            'l        Le nombre total de Perdants par catégories.             l
            'l---------------------------------------------------------------l
            lblPCategorie1.Text = intTP1.ToString
            ' Lost counts per category. Together with the won and refunded counts above, they sum
            ' to the category totals.
            lblPCategorie2.Text = intTP2.ToString
            lblPCategorie3.Text = intTP3.ToString
            lblPCategorie4.Text = intTP4.ToString
            lblPCategorie5.Text = intTP5.ToString
            lblPCategorie6.Text = intTP6.ToString
            lblPCategorie7.Text = intTP7.ToString
            lblPCategorie8.Text = intTP8.ToString
            lblPCat9.Text = intTP9.ToString
            lblPCat10.Text = intTP10.ToString
            lblPCat11.Text = intTP11.ToString
            lblPCat12.Text = intTP12.ToString
            lblPCat13.Text = intTP13.ToString
            lblPCat14.Text = intTP14.ToString
            lblPCat15.Text = intTP15.ToString
            lblPCat16.Text = intTP16.ToString
            'l-----------------------------------------------------------------------l
            'l     Le pourcentage de Gagnant par catégories : (G + R) / N.           l
            'l     où G = gagnant, R = remboursés et N = nombre.                     l
            'l-----------------------------------------------------------------------l
            If intT1 > 0 Then lblPourcentCategorie1.Text = String.Format("{0:p}", (intTG1 + intTR1) / intT1)
            ' Example: 3 G, 1 R and 2 P give intT2 = 6 and 4 / 6, about 66.67 percent. A category
            ' with a zero total is skipped, which avoids dividing by zero, and its label keeps its
            ' previous text.
            If intT2 > 0 Then lblPourcentCategorie2.Text = String.Format("{0:p}", (intTG2 + intTR2) / intT2)
            If intT3 > 0 Then lblPourcentCategorie3.Text = String.Format("{0:p}", (intTG3 + intTR3) / intT3)
            If intT4 > 0 Then lblPourcentCategorie4.Text = String.Format("{0:p}", (intTG4 + intTR4) / intT4)
            If intT5 > 0 Then lblPourcentCategorie5.Text = String.Format("{0:p}", (intTG5 + intTR5) / intT5)
            If intT6 > 0 Then lblPourcentCategorie6.Text = String.Format("{0:p}", (intTG6 + intTR6) / intT6)
            If intT7 > 0 Then lblPourcentCategorie7.Text = String.Format("{0:p}", (intTG7 + intTR7) / intT7)
            If intT8 > 0 Then lblPourcentCategorie8.Text = String.Format("{0:p}", (intTG8 + intTR8) / intT8)
            If intT9 > 0 Then lblPourcentCat9.Text = String.Format("{0:p}", (intTG9 + intTR9) / intT9)
            If intT10 > 0 Then lblPourcentCat10.Text = String.Format("{0:p}", (intTG10 + intTR10) / intT10)
            If intT11 > 0 Then lblPourcentCat11.Text = String.Format("{0:p}", (intTG11 + intTR11) / intT11)
            If intT12 > 0 Then lblPourcentCat12.Text = String.Format("{0:p}", (intTG12 + intTR12) / intT12)
            If intT13 > 0 Then lblPourcentCat13.Text = String.Format("{0:p}", (intTG13 + intTR13) / intT13)
            If intT14 > 0 Then lblPourcentCat14.Text = String.Format("{0:p}", (intTG14 + intTR14) / intT14)
            If intT15 > 0 Then lblPourcentCat15.Text = String.Format("{0:p}", (intTG15 + intTR15) / intT15)
            If intT16 > 0 Then lblPourcentCat16.Text = String.Format("{0:p}", (intTG16 + intTR16) / intT16)
            '-l-----------------------------------------------------------------------l-
            '-l    Maintenant que nous connaissons la largeur du datagridview on.     l-
            '-l  - calcul le nombre de lignes maximums à ajuster sur le formulaire    l-
            '-l  - s'assurer que le nombre de ligne de résultats est plus grand que   l-
            '-l    le nodbre de ligne dans le datagridview. On affiche l'ensemble de  l-   
            '-l    de la liste de résultats si la longueur du datagridview peut être  l-
            '-l    affiché entièrement sur le form.                                   l-
            '-l------------------------------------------------------------------------l-

            Dim intPWHI As Integer
            Dim intFE As Integer
            Dim intBesoinSpaceToutesCategories1 As Integer
            ' intFE is the frame height taken by the title bar and borders: the form's outer
            ' height minus its client height.
            intFE = Me.Height - Me.ClientSize.Height
            ' A fixed 24-pixel allowance, added to the space kept for the controls stacked below
            ' the grid.
            intBesoinSpaceToutesCategories1 = 24
            ' intPWHI is the grid height that still fits on the primary screen. It is the
            ' working-area height minus the frame, the grid's top offset, the heights of every
            ' control stacked below, four 27-pixel gaps and the 24-pixel allowance. Example: with
            ' a 1040-pixel working area and 700 pixels taken by the rest, any grid taller than 340
            ' pixels makes the form screen-high instead.
            intPWHI = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height - (intFE + dgvResultats.Top + 27 + tlpTotalMatchs.Height + 27 + lblToutesCategories.Height + tlpToutesCategories1.Height + 27 + lblParCategorie.Height + tlpTitreParCategorie.Height + tlpParCategorie.Height + 27 + wbAds.Height + 27 + intBesoinSpaceToutesCategories1)
            ' Resizing happens only when at least one row was added; with an empty grid, nothing
            ' is resized or moved.
            If intTotalHeight > dgvResultats.ColumnHeadersHeight Then
                ' Heights above 32767 are clamped to 32767 minus the heights and gaps of the
                ' controls below, so the grid plus those controls stays within the Int16 range.
                If intTotalHeight > 32767 Then
                    intTotalHeight = 32767 - (tlpTotalMatchs.Height + 27 + lblToutesCategories.Height + tlpToutesCategories1.Height + 27 + lblParCategorie.Height + tlpTitreParCategorie.Height + tlpParCategorie.Height + 27 + wbAds.Height + 27)
                End If
                ' The grid gets two pixels more than the computed height. For example, a 25-pixel
                ' header plus 10 rows of 22 gives 245, so the grid becomes 247.
                dgvResultats.Height = intTotalHeight + 2
                ' From here on, intOldHeight holds the growth: 247 minus an old height of 150
                ' gives 97 pixels. A negative result moves the controls below upward instead.
                intOldHeight = dgvResultats.Height - intOldHeight
                If intTotalHeight > intPWHI Then 'il n'y a pas la place sur l'écran de la largeur du dgvResultats chercher le maximum d'espace pour le form.
                    ' The grid is too tall for the screen, so the form's height is set from the
                    ' working-area height minus intFE instead of growing by the full amount.
                    Me.Height = Screen.PrimaryScreen.WorkingArea.Height - intFE
                Else
                    ' The grid fits, so the form grows by exactly the grid's growth and the space
                    ' below the grid is unchanged.
                    Me.Height = Me.Height + intOldHeight
                End If
                ' Every control below the grid moves by the same growth in both branches, so its
                ' position relative to the grid stays fixed even when the form height was capped.
                lblAutoscroll.Top = lblAutoscroll.Top + intOldHeight
                wbAds.Top = wbAds.Top + intOldHeight
                pcbAdv.Top = pcbAdv.Top + intOldHeight
                lblRemarque.Top = lblRemarque.Top + intOldHeight
                tlpParCategorie.Top = tlpParCategorie.Top + intOldHeight
                tlpTitreParCategorie.Top = tlpTitreParCategorie.Top + intOldHeight
                lblParCategorie.Top = lblParCategorie.Top + intOldHeight
                tlpToutesCategories1.Top = tlpToutesCategories1.Top + intOldHeight
                tlpToutesCategories2.Top = tlpToutesCategories2.Top + intOldHeight
                tlpToutesCategories3.Top = tlpToutesCategories3.Top + intOldHeight
                lblToutesCategories.Top = lblToutesCategories.Top + intOldHeight
                tlpTotalMatchs.Top = tlpTotalMatchs.Top + intOldHeight
                lblAmicaux.Top = lblAmicaux.Top + intOldHeight
                lblMarron.Top = lblMarron.Top + intOldHeight
                lblCoupeNat.Top = lblCoupeNat.Top + intOldHeight
                lblVert.Top = lblVert.Top + intOldHeight
                lblCoupeInter.Top = lblCoupeInter.Top + intOldHeight
                lblViolet.Top = lblViolet.Top + intOldHeight
                lblLigue.Top = lblLigue.Top + intOldHeight
                lblBleu.Top = lblBleu.Top + intOldHeight
            End If
            ' pnl follows the final client height less 87 pixels. This runs whether or not the
            ' grid was resized.
            pnl.Height = Me.ClientSize.Height - 87
        Catch ex As Exception
            ' The cursor is restored here because an error skips the normal restore after the
            ' reading loop. Rows added before the failure stay in the grid, and any labels or
            ' positions already changed keep their new values.
            System.Windows.Forms.Cursor.Current = oldCursor
            MessageBox.Show("Problème d'affichage des résultats.", Me.Text, _
            MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs on success and on failure, so the layout resumes and no cell starts out
            ' selected.
            dgvResultats.ResumeLayout()
            dgvResultats.ClearSelection()
        End Try
    End Sub

#End Region

End Class
