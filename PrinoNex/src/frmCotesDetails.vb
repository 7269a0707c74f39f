''' <summary>
''' Renders the prices for one betting market in dgvCotesDetails, one row per bookmaker, with an up
''' or down arrow from comparing each price with a previous snapshot, then resizes the grid and the
''' window to fit. arrCotesDetail and arrCotesDetailPrec are read at fixed positions shifted by
''' intDI, or from blocks that follow a "HOMEAWAY" or "OVERUNDER" marker. showCotesDetails chooses
''' the block from the market index. It then lays out price/bookmaker pairs through FillAndSort, or
''' walks five-field records itself. Each added row adds its height to a running total, and the
''' grid, lblDNBOwn and the form move by the resulting change. The caller fills the arrays, intDI,
''' the flags and BmkLinks before calling showCotesDetails. A header click re-runs it for that
''' column, and a link click opens the bookmaker's address from htBmkLinks.
''' </summary>
Public Class frmCotesDetails
  ''' <summary>
  ''' Current and previous snapshots with the same flat layout: fixed positions near the start, then
  ''' optional blocks each opened by a "HOMEAWAY" or "OVERUNDER" marker. Prices are followed by
  ''' their bookmaker name. Arrows come from reading the previous array at the same index or at the
  ''' record with the same line value.
  ''' </summary>
  Public arrCotesDetail(), arrCotesDetailPrec() As String
  ''' <summary>
  ''' When True, the double-chance view reads the home/away block, and the over/under records stop
  ''' at its "HOMEAWAY" marker instead of running to the end of the array.
  ''' </summary>
  Public blnCotesHomeAway As Boolean
  ''' <summary>
  ''' Offset added to the fixed indices in showCotesDetails. With blnRM set, it is raised by 2 on
  ''' each call, so it must be lowered again before a re-run, as dgvTitles_CellClick does.
  ''' </summary>
  Public intDI As Integer
  ''' <summary>
  ''' Shows or hides the colDNBBooks, colDC and colHA columns of dgvTitles on each render.
  ''' </summary>
  Public blnINT As Boolean
  ''' <summary>
  ''' Maps a bookmaker name to the address opened on click. A name missing here gets gray link
  ''' colours, and clicks on it are ignored.
  ''' </summary>
  Protected htBmkLinks As Hashtable
  ''' <summary>
  ''' Mode passed to the last showCotesDetails call, kept so that a header click can undo its +2 on
  ''' intDI and re-render in the same mode.
  ''' </summary>
  Dim blnRM As Boolean

  Private Sub lblHour_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHour.TextChanged

  End Sub

  ''' <summary>
  ''' The clicked header's column index is the market to show. Lowering intDI by 2 first cancels the
  ''' 2 that showCotesDetails adds in this mode. With a base of 0, the offset is then 2 on every
  ''' render instead of 2, 4, 6 and so on.
  ''' </summary>
  Private Sub dgvTitles_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgvTitles.ColumnHeaderMouseClick
    If blnRM Then intDI = intDI - 2
    showCotesDetails(e.ColumnIndex, blnRM)
  End Sub

  ''' <summary>
  ''' Must be set before showCotesDetails or AddOwnBlock. Each bookmaker row they add calls
  ''' ContainsKey on htBmkLinks, which would fail on Nothing.
  ''' </summary>
  Public WriteOnly Property BmkLinks() As System.Collections.Hashtable
    Set(ByVal Value As System.Collections.Hashtable)
      htBmkLinks = Value
    End Set
  End Property

  ''' <summary>
  ''' Clears and rebuilds dgvCotesDetails for market idxCotes (0: 1/X/2, 1: home/away or double
  ''' chance, 3: 1X/X2, 5: Asian handicap, 6: over/under). Cases 2 and 4 add nothing. It then sets
  ''' the grid height to the summed row heights and shifts the label and form by the change.
  ''' </summary>
  Public Sub showCotesDetails(ByVal idxCotes As Integer, ByVal blnRM As Boolean)
    Me.blnRM = blnRM
    '---------------------------------------------------------------------------------------------
    'Plages de données pour l'affichage des cotes
    Dim idxDNBBeg As Integer
    Dim idxDNBEnd As Integer
    Dim idxDCRt_1 As Integer = 6
    Dim idxDCRt_2 As Integer = 8
    Dim idxDCRt_3 As Integer = 7
    Dim idxDCRt_4 As Integer = 9
    Dim idxDCBeg As Integer
    Dim idxDCEnd As Integer
    Dim idxHABeg As Integer
    Dim idxHAEnd As Integer
    Dim idxOUBeg As Integer
    Dim idxOUEnd As Integer

    ' The +2 goes to the field, not a local, so it builds up across calls unless the caller lowers
    ' intDI again.
    If Me.blnRM Then Me.intDI = Me.intDI + 2
    'Ajout de Me.intDI pour les matchs d'aujourd'hui
    idxDNBBeg = 4 + Me.intDI
    ' Every fixed position moves with intDI. For example, with intDI = 2, idxDCEnd is 9, idxOUEnd
    ' is 13 and idxHomeAway is 34.
    idxDNBEnd = 5 + Me.intDI
    idxDCBeg = 6 + Me.intDI
    idxDCEnd = 7 + Me.intDI
    idxHABeg = 8 + Me.intDI
    idxHAEnd = 9 + Me.intDI
    idxOUBeg = 10 + Me.intDI
    idxOUEnd = 11 + Me.intDI

    Dim idxDNBRTBeg As Integer = 12 + Me.intDI
    Dim idxDNBRTEnd As Integer = 13 + Me.intDI
    Dim idxDCRTBeg As Integer = 14 + Me.intDI
    Dim idxDCRTEnd As Integer = 15 + Me.intDI
    Dim idxHARTBeg As Integer = 16 + Me.intDI
    Dim idxHARTEnd As Integer = 17 + Me.intDI
    Dim idxOURTBeg As Integer = 18 + Me.intDI
    Dim idxOURTEnd As Integer = 19 + Me.intDI

    Dim idxDNBOwn As Integer = 22 + Me.intDI
    Dim idxDNBOWNRT As Integer = 23 + Me.intDI
    Dim idxDCOwn As Integer = 24 + Me.intDI

    Dim idxDCOWNRT As Integer = 25 + Me.intDI
    Dim idxHAOwn As Integer = 26 + Me.intDI
    Dim idxOUOwn As Integer = 27 + Me.intDI

    ' Starting point for the marker searches, and the base of the Asian handicap records.
    Dim idxHomeAway As Integer = 32 + Me.intDI

    Dim i As Integer
    '---------------------------------------------------------------------------------------------
    'Ajuste des bords DNBBooksMAJ, DNBOWN, DCMAJ, DCOWN, HAMAJ, OUMAJ
    With dgvTitles
      ' Resets every header to the default colours before darkening the chosen one, so the
      ' previous highlight does not stay.
      For i = 0 To dgvTitles.Columns.Count - 1
        .Columns(i).HeaderCell.Style.BackColor = .ColumnHeadersDefaultCellStyle.BackColor
        .Columns(i).HeaderCell.Style.ForeColor = .ColumnHeadersDefaultCellStyle.ForeColor
      Next
      ' idxCotes must be a valid column index of dgvTitles, since the same value selects both this
      ' header and the market case below.
      .Columns(idxCotes).HeaderCell.Style.BackColor = SystemColors.ControlDark
      .Columns("colDNBBooks").Visible = Me.blnINT
      .Columns("colDC").Visible = Me.blnINT
      .Columns("colHA").Visible = Me.blnINT
    End With
    '---------------------------------------------------------------------------------------------
    'initialisation des variables
    Dim intDGVHeight As Integer = 0
    Dim intTmpDGVHeight As Integer = 0
    '---------------------------------------------------------------------------------------------
    'Liste des bookmakers --> besoin de deux couleurs (Test a retirer)
    Dim bmp22x8Light, bmp22x8Grey As New Bitmap(8, 22)
    For x = 0 To 7 'colonnes
      For y = 0 To 21 'lignes
        bmp22x8Light.SetPixel(x, y, Color.LightSteelBlue)
        bmp22x8Grey.SetPixel(x, y, Color.Lavender)
      Next
    Next
    '---------------------------------------------------------------------------------------------
    'Ligne 22x8 transparente pour marquer la séparation entre les marchés
    Dim bmp4x8 As New Bitmap(4, 8) 'colonnes - marges  ou lignes - bord
    For x = 0 To 3
      For y = 0 To 7
        bmp4x8.SetPixel(x, y, SystemColors.ControlLightLight)
      Next
    Next
    '---------------------------------------------------------------------------------------------
    'Ligne 2x8 transparente pour marquer la séparation entre les groupes de bookmakers
    Dim bmp2x8 As New Bitmap(2, 8)
    ' Image for the 2-pixel separator rows added by AddBlankLine.
    For x = 0 To 1
      For y = 0 To 7
        bmp2x8.SetPixel(x, y, SystemColors.ControlLightLight)
      Next
    Next
    '---------------------------------------------------------------------------------------------
    'Message DNB
    lblDNBOwn.Visible = False
    '---------------------------------------------------------------------------------------------
    'Définition position de la DataGridView des détails des cotes
    With dgvCotesDetails
      'Initialisation de l'entête
      intTmpDGVHeight = .ColumnHeadersHeight
      ' The running height starts at the header height. intDGVHeight keeps the old grid height so
      ' the difference can be applied to the window at the end.
      intDGVHeight = .Height
      'entete Bookmakers
      .Rows.Clear()
      ' After the previous render's rows are cleared, row 0 is the 8-pixel spacer and row 1 the
      ' "Bookmakers" title row. The cases write column captions into row 1 by index, and RowCount
      ' = 2 later means no data row was added. Each row passes nine values: text in columns 0, 1,
      ' 3, 5 and 7, images in 2, 4 and 6.
      .Rows.Add(String.Empty, String.Empty, bmp4x8, String.Empty, bmp4x8, String.Empty, bmp4x8, String.Empty, String.Empty)
      .Rows(.RowCount - 1).Height = 8
      .Rows(.RowCount - 1).DefaultCellStyle.BackColor = SystemColors.ControlLightLight
      intTmpDGVHeight = intTmpDGVHeight + 8 'Ajout de la taille restante de la DataGridView aux paris
      '----------------------------------Recherche des bookmakers-------------------------------------
      .Rows.Add("Bookmakers", String.Empty, bmp22x8Light, String.Empty, bmp22x8Light, String.Empty, bmp22x8Light, String.Empty, String.Empty)
      .DefaultCellStyle.BackColor = Color.Lavender
      .Rows(1).DefaultCellStyle.BackColor = Color.LightSteelBlue
      .Columns(0).Width = 209
      ' Moved onto the grid and placed over the first cell of the title row.
      lblBookmakers.Parent = dgvCotesDetails
      lblBookmakers.BackColor = Color.LightSteelBlue
      lblBookmakers.Left = 1
      lblBookmakers.Top = 14
      lblBookmakers.Height = 16
      .Rows(1).Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleCenter 'Ajout 06/02/2009
      .Columns("col6").Visible = False
      .Columns("colImg1").Visible = True
      Select Case idxCotes
        '---------------------------------------------------------------------------------------------
        Case 0
          .Columns(1).Width = 236
          .Rows(1).Cells(3).Value = "1"
          .Rows(1).Cells(3).Style.ForeColor = Color.DarkRed
          .Columns(3).Width = 38
          .Rows(1).Cells(5).Value = "X"
          .Rows(1).Cells(5).Style.ForeColor = Color.DarkRed
          .Columns(5).Width = 38
          .Rows(1).Cells(7).Value = "2"
          .Rows(1).Cells(7).Style.ForeColor = Color.DarkRed
          .Columns(7).Width = 38
          '---------------------------------------------------------------------------------------------
          FillAndSort(idxDCEnd, idxOUEnd, 3, intTmpDGVHeight, bmp22x8Grey, bmp2x8)
          ' FillAndSort read the pairs at idxDCEnd, +2 and +4 into columns 3, 5 and 7; with intDI
          ' = 0, prices sit at 7, 9 and 11 and bookmakers at 8, 10 and 12. RowCount still 2 means
          ' no bookmaker row was copied, so the no-price message is added below three empty rows.
          If .RowCount = 2 Then intTmpDGVHeight = intTmpDGVHeight + AddEmpty(3, bmp22x8Grey, bmp2x8)
          '---------------------------------------------------------------------------------------------
        Case 1 'Double Chance
          'FillMarket Assemblage, Comparaison et Affichage
          .Columns(1).Width = 244
          .Columns(3).Width = 30
          .Rows(1).Cells(5).Value = "1"
          .Rows(1).Cells(5).Style.ForeColor = Color.DarkRed
          .Columns(5).Width = 38
          .Rows(1).Cells(7).Value = "2"
          .Rows(1).Cells(7).Style.ForeColor = Color.DarkRed
          .Columns(7).Width = 38
          '-------------AJOUTER Cyclingenabled 16-09-10 ----------------------
          If blnCotesHomeAway Then
            ' Home/away source: fixed indices 6 and 8 (not shifted by intDI) when intDI > 0,
            ' otherwise the two pairs that follow the "HOMEAWAY" marker.
            If Me.intDI > 0 Then
              FillAndSort(idxDCRt_1, idxDCRt_2, 5, intTmpDGVHeight, bmp22x8Grey, bmp2x8)
            Else
              ' If no marker is found, idxBeg stays 0, so the first two pairs of the array are
              ' read.
              Dim idxBeg As Integer = 0
              Dim idxEnd As Integer
              For i = idxHomeAway To arrCotesDetail.GetUpperBound(0)
                If arrCotesDetail(i).ToUpper = "HOMEAWAY" Then
                  idxBeg = i + 1
                  Exit For
                End If
              Next
              ' idxBeg to idxBeg + 2 gives two pairs, one for column 5 and one for column 7. blnHA
              ' makes FillAndSort compare them with the pairs after the marker in the previous
              ' array.
              idxEnd = idxBeg + 2
              Call FillAndSort(idxBeg, idxEnd, 5, intTmpDGVHeight, bmp22x8Grey, bmp2x8, True)
            End If
          Else
            ' Without the home/away block, the pairs at 14 and 16 plus intDI fill the two columns.
            FillAndSort(idxDCRTBeg, idxHARTBeg, 5, intTmpDGVHeight, bmp22x8Grey, bmp2x8)
          End If
          '-------------FIN AJOUT 16-09-10 ----------------------
          If .RowCount = 2 Then intTmpDGVHeight = intTmpDGVHeight + AddEmpty(2, bmp22x8Grey, bmp2x8)
        ' Cases 2 and 4 add no rows and no message, so only rows 0 and 1 remain.
        Case 2 'N'existe plus depuis le 01-01-2012
        Case 3 '12-1X-X2
          '---------------------------------------------------------------------------------------------
          'FillMarket Assemblage, Comparaison et Affichage
          .Columns(1).Width = 244
          .Columns(3).Width = 30
          .Rows(1).Cells(5).Value = "1X"
          .Rows(1).Cells(5).Style.ForeColor = Color.DarkRed
          .Columns(5).Width = 38
          .Rows(1).Cells(7).Value = "X2"
          .Rows(1).Cells(7).Style.ForeColor = Color.DarkRed
          .Columns(7).Width = 38
          '-------------AJOUTER Cyclingenabled 16-09-12 ----------------------
          FillAndSort(idxDNBOwn, idxDCOwn, 5, intTmpDGVHeight, bmp22x8Grey, bmp2x8)
          ' The pairs at 22 and 24 plus intDI fill the 1X and X2 columns. An empty result gets two
          ' empty rows and the message.
          If .RowCount = 2 Then intTmpDGVHeight = intTmpDGVHeight + AddEmpty(2, bmp22x8Grey, bmp2x8)
          '-------------AJOUTER Cyclingenabled 16-09-11 ----------------------
          '---------------------------------------------------------------------------------------------
        Case 4
        Case 5 'Asian Handicap
          '*************** MODIF CODE 26/11/05 ****************************
          'Mapping de la table des handicaps
          Dim hsMapHD As New Hashtable
          ' Maps a decimal handicap, or a split line written as two values such as "-0.5, -1", to
          ' its quarter-fraction label ("-3/4"). Values not listed are shown as they are.
          ' Hashtable.Add rejects duplicate keys, so each key may appear only once.
          With hsMapHD

            .Add("-12.5", "-12 1/2")
            .Add("-11.5", "-11 1/2")
            .Add("-10.5", "-10 1/2")
            .Add("-9.5", "-9 1/2")
            .Add("-8.5", "-8 1/2")
            .Add("-7.5", "-7 1/2")
            .Add("-6.5", "-6 1/2")
            .Add("-5.5", "-5 1/2")
            .Add("-4.5", "-4 1/2")
            .Add("-3.5", "-3 1/2")
            .Add("-2.5", "-2 1/2")
            .Add("-2, -2.5", "-2 1/4")
            .Add("-2", "-2")
            .Add("-1.5, -2", "-1 3/4")
            .Add("-1.5", "-1 1/2")
            .Add("-1, -1.5", "-1 1/4")
            .Add("-1", "-1")
            .Add("-0.5, -1", "-3/4")
            .Add("-0.5", "-1/2")
            .Add("0, -0.5", "-1/4")
            .Add("0", "0")
            .Add("0, 0.5", "1/4")
            .Add("+0.5", "+1/2")
            .Add("0.5, 1", "3/4")
            .Add("+1", "+1")
            .Add("1, 1.5", "1 1/4")
            .Add("+1.5", "+1 1/2")
            .Add("1.5, 2", "1 3/4")
            .Add("+2", "+2")
            .Add("2, 2.5", "2 1/4")
            .Add("+2.5", "+2 1/2")
            .Add("2.5, 3", "2 3/4")
            '*************** AJOUT CODE 18/12/07 ****************************
            .Add("+3.5", "+3 1/2")
            .Add("+4.5", "+4 1/2")
            .Add("+5.5", "+5 1/2")
            '****************************** FIN *****************************

          End With
          '****************************** FIN *****************************
          'FillMarket Assemblage, Comparaison et Affichage
          .Columns(1).Width = 216
          .Rows(1).Cells(3).Value = "Handicap"
          .Rows(1).Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleLeft
          .Columns(3).Width = 58
          '---------------------------------------------------------------------------------------------
          .Rows(1).Cells(5).Value = "1"
          .Rows(1).Cells(5).Style.ForeColor = Color.DarkRed
          .Columns(5).Width = 38
          .Rows(1).Cells(7).Value = "2"
          .Rows(1).Cells(7).Style.ForeColor = Color.DarkRed
          .Columns(7).Width = 38
          '*************** MODIF CODE 06/04/208 ****************************
          ' FillAndSort... étant une fonction existante à l'origine, la modif déjà effectuées dans le sélecteur va avoir du mal à être reportée ici. Directecment.
          '---------------------------------------------------------------------------------------------
          Dim idxOverUnder As Integer = 0
          For i = idxHomeAway To arrCotesDetail.GetUpperBound(0)
            If arrCotesDetail(i).ToUpper = "OVERUNDER" Then
              idxOverUnder = i + 1
              Exit For
            End If
          Next
          Dim idxOverUnderPrec As Integer = 0
          For i = idxHomeAway To arrCotesDetailPrec.GetUpperBound(0)
            If arrCotesDetailPrec(i) = "OVERUNDER" Then
              idxOverUnderPrec = i + 1
              Exit For
            End If
          Next
          ' Five-field records run from idxHomeAway + 1 up to the marker: handicap, price 1,
          ' bookmaker 1, price 2, bookmaker 2. For example, with idxHomeAway = 32 and the marker
          ' at 43, idxOverUnder is 44 and i takes 33 and 38.
          For i = idxHomeAway + 1 To idxOverUnder - 5 Step 5
            intTmpDGVHeight = intTmpDGVHeight + AddBlankLine(bmp2x8)
            .Rows.Add(String.Empty, String.Empty, bmp22x8Grey, String.Empty, bmp22x8Grey, String.Empty, bmp22x8Grey, String.Empty, String.Empty)
            .Rows(.RowCount - 1).Cells(0).Value = arrCotesDetail(i + 2)
            If Not (htBmkLinks.ContainsKey(arrCotesDetail(i + 2))) Then
              CType(.Rows(.RowCount - 1).Cells(0), DataGridViewLinkCell).ActiveLinkColor = Color.Gray
              CType(.Rows(.RowCount - 1).Cells(0), DataGridViewLinkCell).LinkColor = Color.Gray
              CType(.Rows(.RowCount - 1).Cells(0), DataGridViewLinkCell).VisitedLinkColor = Color.Gray
            End If
            ' Shows the fractional label, or the raw value when the handicap is not in hsMapHD.
            If hsMapHD.ContainsKey(arrCotesDetail(i)) Then
              .Rows(.RowCount - 1).Cells(3).Value = hsMapHD(arrCotesDetail(i)).ToString
            Else
              .Rows(.RowCount - 1).Cells(3).Value = arrCotesDetail(i)
            End If
            .Rows(.RowCount - 1).Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            intTmpDGVHeight = intTmpDGVHeight + .ColumnHeadersHeight
            ' k becomes the previous record with the same handicap. If none matches, k stays 0 and
            ' fields 1 to 4 of the previous array are compared, which gives the plain tile
            ' whenever those bookmakers differ.
            Dim k As Integer = 0
            For l = idxHomeAway + 1 To idxOverUnderPrec - 5 Step 5
              If arrCotesDetail(i) = arrCotesDetailPrec(l) Then
                k = l
                Exit For
              End If
            Next
            'MODIF 16-09-10 Pour Cycling Event
            .Rows(.RowCount - 1).Cells(4).Value = CompareCote(arrCotesDetail(i + 1), arrCotesDetailPrec(k + 1), arrCotesDetail(i + 2), arrCotesDetailPrec(k + 2), bmp22x8Grey)
            'FIN MODIF 16-09-10
            .Rows(.RowCount - 1).Cells(5).Value = afficheCote(arrCotesDetail(i + 1))
            ' When the two sides come from different bookmakers, a second row with the same
            ' handicap is added. Side 2's arrow and price then land on that newer row, because
            ' cells 6 and 7 are written to the last row.
            If arrCotesDetail(i + 2) <> arrCotesDetail(i + 4) Then
              .Rows.Add(String.Empty, String.Empty, bmp22x8Grey, String.Empty, bmp22x8Grey, String.Empty, bmp22x8Grey, String.Empty, String.Empty)
              .Rows(.RowCount - 1).Cells(0).Value = arrCotesDetail(i + 4)
              If Not (htBmkLinks.ContainsKey(arrCotesDetail(i + 4))) Then
                CType(.Rows(.RowCount - 1).Cells(0), DataGridViewLinkCell).ActiveLinkColor = Color.Gray
                CType(.Rows(.RowCount - 1).Cells(0), DataGridViewLinkCell).LinkColor = Color.Gray
                CType(.Rows(.RowCount - 1).Cells(0), DataGridViewLinkCell).VisitedLinkColor = Color.Gray
              End If
              'MODIF 16-09-10 Pour Cycling Event
              If hsMapHD.ContainsKey(arrCotesDetail(i)) Then
                .Rows(.RowCount - 1).Cells(3).Value = hsMapHD(arrCotesDetail(i)).ToString
              Else
                .Rows(.RowCount - 1).Cells(3).Value = arrCotesDetail(i)
              End If
              .Rows(.RowCount - 1).Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleLeft
              intTmpDGVHeight = intTmpDGVHeight + .ColumnHeadersHeight
            End If
            'MODIF 16-09-10 Pour Cycling Event
            .Rows(.RowCount - 1).Cells(6).Value = CompareCote(arrCotesDetail(i + 3), arrCotesDetailPrec(k + 3), arrCotesDetail(i + 4), arrCotesDetailPrec(k + 4), bmp22x8Grey)
            'FIN MODIF 16-09-10
            .Rows(.RowCount - 1).Cells(7).Value = afficheCote(arrCotesDetail(i + 3))
          Next
          ' A single empty row goes before the message for this market.
          If .RowCount = 2 Then intTmpDGVHeight = intTmpDGVHeight + AddEmpty(1, bmp22x8Grey, bmp2x8)
        Case 6  'overunder
          '---------------------------------------------------------------------------------------------
          'FillMarket Assemblage, Comparaison et Affichage
          .Rows(1).Cells(1).Style.ForeColor = Color.DarkRed
          .Columns(1).Width = 236
          .Rows(1).Cells(3).Value = "Total"
          .Rows(1).Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleLeft
          .Columns(3).Width = 38
          '---------------------------------------------------------------------------------------------
          .Rows(1).Cells(5).Value = "Over"
          .Rows(1).Cells(5).Style.ForeColor = Color.DarkRed
          .Columns(5).Width = 38
          .Rows(1).Cells(7).Value = "Under"
          .Rows(1).Cells(7).Style.ForeColor = Color.DarkRed
          .Columns(7).Width = 38

          Dim idxOverUnder As Integer = 0
          For i = idxHomeAway To arrCotesDetail.GetUpperBound(0)
            If arrCotesDetail(i).ToUpper = "OVERUNDER" Then
              idxOverUnder = i + 1
              Exit For
            End If
          Next
          Dim idxOverUnderPrec As Integer = 0
          For i = idxHomeAway To arrCotesDetailPrec.GetUpperBound(0)
            If arrCotesDetailPrec(i) = "OVERUNDER" Then
              idxOverUnderPrec = i + 1
              Exit For
            End If
          Next
          Dim idxMax As Integer = arrCotesDetail.Length
          Dim idxMaxPrec As Integer = arrCotesDetailPrec.Length
          ' When the home/away block follows, its marker ends the over/under records; otherwise
          ' they run to the end of the array, as if a marker followed its last field.
          If Me.blnCotesHomeAway Then
            For i = idxOverUnder To arrCotesDetail.GetUpperBound(0)
              If arrCotesDetail(i).ToUpper = "HOMEAWAY" Then
                idxMax = i
                Exit For
              End If
            Next
            For i = idxOverUnderPrec To arrCotesDetailPrec.GetUpperBound(0)
              If arrCotesDetailPrec(i) = "HOMEAWAY" Then
                idxMaxPrec = i
                Exit For
              End If
            Next
          End If
          ' Records run up to idxMax. For example, with idxOverUnder = 41 and idxMax = 51, i takes
          ' 41 and 46, and the last record ends at index 50.
          For i = idxOverUnder To idxMax - 5 Step 5
            intTmpDGVHeight = intTmpDGVHeight + AddBlankLine(bmp2x8)
            .Rows.Add(String.Empty, String.Empty, bmp22x8Grey, String.Empty, bmp22x8Grey, String.Empty, bmp22x8Grey, String.Empty, String.Empty)
            .Rows(.RowCount - 1).Cells(0).Value = arrCotesDetail(i + 2)
            If Not (htBmkLinks.ContainsKey(arrCotesDetail(i + 2))) Then
              CType(.Rows(.RowCount - 1).Cells(0), DataGridViewLinkCell).ActiveLinkColor = Color.Gray
              CType(.Rows(.RowCount - 1).Cells(0), DataGridViewLinkCell).LinkColor = Color.Gray
              CType(.Rows(.RowCount - 1).Cells(0), DataGridViewLinkCell).VisitedLinkColor = Color.Gray
            End If
            .Rows(.RowCount - 1).Cells(3).Value = arrCotesDetail(i)
            .Rows(.RowCount - 1).Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            intTmpDGVHeight = intTmpDGVHeight + .ColumnHeadersHeight
            'Recherche de la cote underOver la plus proche
            Dim k As Integer = 0
            ' Finds the previous record with the same total. k stays 0 when none matches, as in
            ' the handicap case.
            For l = idxOverUnderPrec To idxMaxPrec - 5 Step 5
              If arrCotesDetail(i) = arrCotesDetailPrec(l) Then
                k = l
                Exit For
              End If
            Next
            .Rows(.RowCount - 1).Cells(4).Value = CompareCote(arrCotesDetail(i + 1), arrCotesDetailPrec(k + 1), arrCotesDetail(i + 2), arrCotesDetailPrec(k + 2), bmp22x8Grey)

            .Rows(.RowCount - 1).Cells(5).Value = afficheCote(arrCotesDetail(i + 1))
            ' The same split as in the handicap case: a second row when the over and under prices
            ' come from different bookmakers.
            If arrCotesDetail(i + 2) <> arrCotesDetail(i + 4) Then
              .Rows.Add(String.Empty, String.Empty, bmp22x8Grey, String.Empty, bmp22x8Grey, String.Empty, bmp22x8Grey, String.Empty, String.Empty)
              .Rows(.RowCount - 1).Cells(0).Value = arrCotesDetail(i + 4)
              If Not (htBmkLinks.ContainsKey(arrCotesDetail(i + 4))) Then
                CType(.Rows(.RowCount - 1).Cells(0), DataGridViewLinkCell).ActiveLinkColor = Color.Gray
                CType(.Rows(.RowCount - 1).Cells(0), DataGridViewLinkCell).LinkColor = Color.Gray
                CType(.Rows(.RowCount - 1).Cells(0), DataGridViewLinkCell).VisitedLinkColor = Color.Gray
              End If
              .Rows(.RowCount - 1).Cells(3).Value = arrCotesDetail(i)
              .Rows(.RowCount - 1).Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleLeft
              intTmpDGVHeight = intTmpDGVHeight + .ColumnHeadersHeight
            End If
            .Rows(.RowCount - 1).Cells(6).Value = CompareCote(arrCotesDetail(i + 3), arrCotesDetailPrec(k + 3), arrCotesDetail(i + 4), arrCotesDetailPrec(k + 4), bmp22x8Grey)

            .Rows(.RowCount - 1).Cells(7).Value = afficheCote(arrCotesDetail(i + 3))
          Next
          '---------------------------------------------------------------------------------------------
          If .RowCount = 2 Then intTmpDGVHeight = intTmpDGVHeight + AddEmpty(1, bmp22x8Grey, bmp2x8)
          '---------------------------------------------------------------------------------------------
      End Select
      '---------------------------------------------------------------------------------------------
      .Height = intTmpDGVHeight
      ' intDGVHeight becomes the change from the old grid height. It is negative when this render
      ' has fewer rows than the last, so the label and form shrink back.
      intDGVHeight = .Height - intDGVHeight
      .ClearSelection()
    End With
    'Changement de taille de la form en fonction de la taille de la DGV
    lblDNBOwn.Top = lblDNBOwn.Top + intDGVHeight
    ' The form grows or shrinks by the same difference as the grid and lblDNBOwn, then is
    ' recentred.
    Me.Height = Me.Height + intDGVHeight
    Me.CenterToScreen()
  End Sub 'showCotesDetails


  ''' <summary>
  ''' Appends nbLine empty price rows, each a blank line plus a data row. Then it adds a blank line,
  ''' the dark red message row and two more blank lines, and returns the height added: nbLine × (2 +
  ''' ColumnHeadersHeight) + 6 + ColumnHeadersHeight. With nbLine = 3 and a 22-pixel header, that is
  ''' 3 × 24 + 6 + 22 = 100.
  ''' </summary>
  Private Function AddEmpty(ByVal nbLine As Integer, ByVal bmp22x8Light As Bitmap, ByVal bmp2x8W As Bitmap) As Integer
    Dim i As Integer
    Dim intTmpDGVHeight As Integer = 0
    For i = 1 To nbLine 'Ajout ligne 22x8 pour coller à l'entête Bookmakers
      intTmpDGVHeight = intTmpDGVHeight + AddBlankLine(bmp2x8W)
      dgvCotesDetails.Rows.Add(String.Empty, String.Empty, bmp22x8Light, String.Empty, bmp22x8Light, String.Empty, bmp22x8Light, String.Empty, String.Empty)
      intTmpDGVHeight = intTmpDGVHeight + dgvCotesDetails.ColumnHeadersHeight
    Next
    intTmpDGVHeight = intTmpDGVHeight + AddBlankLine(bmp2x8W)
    dgvCotesDetails.Rows.Add("- Pas de cotation actuellement disponible pour ce pari -", String.Empty, bmp22x8Light, String.Empty, bmp22x8Light, String.Empty, bmp22x8Light, String.Empty, String.Empty)
    intTmpDGVHeight = intTmpDGVHeight + dgvCotesDetails.ColumnHeadersHeight
    dgvCotesDetails.Rows(dgvCotesDetails.RowCount - 1).Cells(0).Style.ForeColor = Color.DarkRed
    intTmpDGVHeight = intTmpDGVHeight + AddBlankLine(bmp2x8W)
    intTmpDGVHeight = intTmpDGVHeight + AddBlankLine(bmp2x8W) 'rajout pour ne pas "couper" le dessous
    ' Records in Tag how many empty rows preceded the message.
    dgvCotesDetails.Tag = nbLine.ToString
    Return intTmpDGVHeight
  End Function

  ''' <summary>
  ''' Appends a separator row 2 pixels high with a ControlLightLight background. It returns 2, the
  ''' amount callers add to their running height, so that number must match the Height set on the
  ''' row.
  ''' </summary>
  Protected Function AddBlankLine(ByVal bmp2x8W As Bitmap) As Integer
    dgvCotesDetails.Rows.Add(String.Empty, String.Empty, bmp2x8W, String.Empty, bmp2x8W, String.Empty, bmp2x8W, String.Empty, String.Empty)
    dgvCotesDetails.Rows(dgvCotesDetails.RowCount - 1).Height = 2
    dgvCotesDetails.Rows(dgvCotesDetails.RowCount - 1).DefaultCellStyle.BackColor = SystemColors.ControlLightLight
    Return 2
  End Function

  Private Sub frmCotesDetails_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
    ' Releases the form's reference to the caller's table when the form is disposed.
    htBmkLinks = Nothing
  End Sub

  Private Sub frmCotesDetails_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ' Simplifies to the grid's right edge minus the label width, so the label ends where the grid
    ' ends. For example, grid Left 10, Width 500 and label Width 60 give Left 450.
    lblHour.Left = Me.Width - lblHour.Width - (Me.Width - (dgvCotesDetails.Left + dgvCotesDetails.Width))
    dgvCotesDetails.ClearSelection()
    CenterToScreen()
  End Sub

  ''' <summary>
  ''' Clearing on every click keeps no cell highlighted, like the ClearSelection after each render.
  ''' </summary>
  Private Sub dgvCotesDetails_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvCotesDetails.CellClick
    dgvCotesDetails.ClearSelection()
  End Sub

  ''' <summary>
  ''' Pair n in the range (price at i, bookmaker at i + 1) goes to column idxColumn + 2n, with its
  ''' arrow in the column before, in its bookmaker's row. A bookmaker quoting several sides
  ''' therefore gets one row. The rows are sorted by name and copied, each after a 2-pixel blank
  ''' line. totalRowHeight is ByRef and grows by 2 plus ColumnHeadersHeight per copied row.
  ''' </summary>
  Private Sub FillAndSort(ByVal idxBegin As Integer, ByVal idxEnd As Integer, ByVal idxColumn As Integer, ByRef totalRowHeight As Integer, ByVal bmp22x8Light As Bitmap, ByVal bmp2x8W As Bitmap, Optional ByVal blnHA As Boolean = False)
    Dim intSaveIdxColumn As Integer
    ' Never shown. With the default AllowUserToAddRows it keeps a trailing new-row placeholder,
    ' which is why the row just added sits at RowCount - 2 and the copy loop stops before the last
    ' row.
    Dim dgvTemp As New DataGridView
    ' Used as a set of names that already have a row; the values are Nothing.
    Dim htBookmakers As New Hashtable
    Dim idxRowTemp As Integer
    '-------------------------------------------------------------
    intSaveIdxColumn = idxColumn
    idxRowTemp = 0
    Dim i, k As Integer
    With dgvTemp
      .ColumnCount = dgvCotesDetails.ColumnCount
      .Rows.Clear()
      For i = idxBegin To idxEnd Step 2
        'Remplissage de la DGV
        If Not htBookmakers.ContainsKey(arrCotesDetail(i + 1)) Then
          ' First sighting of a bookmaker creates its row with plain tiles in the image columns.
          htBookmakers.Add(arrCotesDetail(i + 1), Nothing)
          .Rows.Add(arrCotesDetail(i + 1), String.Empty, bmp22x8Light, String.Empty, bmp22x8Light, String.Empty, bmp22x8Light, String.Empty)
          idxRowTemp = .RowCount - 2
        Else
          'Cherche palce Bookmakers
          For k = 0 To .RowCount - 1
            ' A repeated bookmaker reuses its existing row, found by the text in cell 0.
            If .Rows(k).Cells(0).Value.ToString = arrCotesDetail(i + 1) Then
              idxRowTemp = k
              Exit For
            End If
          Next
        End If
        'Assigne les cotes dans ligne
        Dim idxTemp As Integer = i
        ' In home/away mode, the previous price for pair n is read at the previous array's marker
        ' + 1 + 2n, because the block may sit at another index there. For example, with the marker
        ' at 40, the second pair is compared with 43 and its bookmaker with 44.
        If blnHA Then
          For k = 0 To arrCotesDetailPrec.GetUpperBound(0)
            If arrCotesDetailPrec(k) = "HOMEAWAY" Then
              idxTemp = k + 1
              Exit For
            End If
          Next
          .Rows(idxRowTemp).Cells(idxColumn - 1).Value = CompareCote(arrCotesDetail(i), arrCotesDetailPrec(idxTemp + idxColumn - intSaveIdxColumn), arrCotesDetail(i + 1), arrCotesDetailPrec(idxTemp + idxColumn - intSaveIdxColumn + 1), bmp22x8Light)
          .Rows(idxRowTemp).Cells(idxColumn).Value = afficheCote(arrCotesDetail(i))
        Else
          ' Otherwise the previous array is read at the same index i.
          .Rows(idxRowTemp).Cells(idxColumn - 1).Value = CompareCote(arrCotesDetail(i), arrCotesDetailPrec(idxTemp), arrCotesDetail(i + 1), arrCotesDetailPrec(idxTemp + 1), bmp22x8Light)
          .Rows(idxRowTemp).Cells(idxColumn).Value = afficheCote(arrCotesDetail(i))

        End If
        ' idxColumn advances per pair, not per row, so each position in the range owns one column
        ' whatever its bookmaker.
        idxColumn = idxColumn + 2
      Next
      'Trier la DGV
      .Sort(dgvTemp.Columns(0), System.ComponentModel.ListSortDirection.Ascending)
    End With
    'Affichage de la DGV Trié
    With Me.dgvCotesDetails
      ' Copying in sorted order puts the bookmakers alphabetically in the visible grid. Rows whose
      ' name is empty are skipped.
      For i = 0 To dgvTemp.RowCount - 2
        If Not String.IsNullOrEmpty(dgvTemp.Rows(i).Cells(0).Value.ToString) Then
          totalRowHeight = totalRowHeight + AddBlankLine(bmp2x8W)
          .Rows.Add(dgvTemp.Rows(i).Cells(0).Value, dgvTemp.Rows(i).Cells(1).Value, dgvTemp.Rows(i).Cells(2).Value, dgvTemp.Rows(i).Cells(3).Value, dgvTemp.Rows(i).Cells(4).Value, dgvTemp.Rows(i).Cells(5).Value, dgvTemp.Rows(i).Cells(6).Value, dgvTemp.Rows(i).Cells(7).Value, String.Empty)
          ' Gray on all three link colours marks a bookmaker without an address; CellContentClick
          ' tests LinkColor.
          If Not (htBmkLinks.ContainsKey(Me.dgvCotesDetails.Rows(.RowCount - 1).Cells(0).Value.ToString)) Then
            CType(.Rows(.RowCount - 1).Cells(0), DataGridViewLinkCell).ActiveLinkColor = Color.Gray
            CType(.Rows(.RowCount - 1).Cells(0), DataGridViewLinkCell).LinkColor = Color.Gray
            CType(.Rows(.RowCount - 1).Cells(0), DataGridViewLinkCell).VisitedLinkColor = Color.Gray
          End If
          totalRowHeight = totalRowHeight + .ColumnHeadersHeight
        End If
      Next
    End With
  End Sub

  ''' <summary>
  ''' Returns the plain tile, with no arrow, when either price is empty, both are equal, the
  ''' bookmaker changed, or either starts with "0"; otherwise an up or down arrow.
  ''' </summary>
  Protected Function CompareCote(ByVal nouvelleCote As String, ByVal ancienneCote As String, ByVal nouveauBmk As String, ByVal ancienBmk As String, ByVal bmp22x8light As Bitmap) As Image

    ' Val reads the leading number of each string. When the strings differ but Val gives the same
    ' number, such as "1.5" and "1.50", no branch assigns myimge and Nothing is returned.
    Dim myimge As Image = Nothing
    If String.IsNullOrEmpty(nouvelleCote) OrElse _
    String.IsNullOrEmpty(ancienneCote) OrElse _
    nouvelleCote = ancienneCote OrElse _
    nouveauBmk <> ancienBmk Then
      myimge = bmp22x8light
    Else
      ' A price starting with "0" is shown blank by afficheCote, so it gets no arrow either.
      If (nouvelleCote.StartsWith("0") OrElse ancienneCote.StartsWith("0")) Then
        myimge = bmp22x8light
      ElseIf Val(nouvelleCote) > Val(ancienneCote) Then
        myimge = My.Resources._23x8up
      ElseIf Val(nouvelleCote) < Val(ancienneCote) Then
        myimge = My.Resources._23x8down
      End If
    End If
    Return myimge
  End Function

  ''' <summary>
  ''' Returns blank for Nothing, for an empty string, or for any value starting with "0" such as "0"
  ''' or "0.95". Any other string is returned unchanged.
  ''' </summary>
  Protected Function afficheCote(ByVal cote As String) As String
    If Not String.IsNullOrEmpty(cote) Then
      If cote.StartsWith("0") Then
        Return String.Empty
      Else
        Return cote
      End If
    Else
      Return String.Empty
    End If
  End Function

  Private Sub dgvCotesDetails_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvCotesDetails.CellContentClick
    ' Rows 0 to 2 are the spacer, the title row and the first blank row. Gray links are the
    ' bookmakers with no entry in htBmkLinks. The stored address opens in the browser.
    If e.ColumnIndex = 0 AndAlso e.RowIndex > 2 AndAlso _
    CType(dgvCotesDetails.CurrentCell, DataGridViewLinkCell).LinkColor <> Color.Gray AndAlso _
    htBmkLinks.ContainsKey(dgvCotesDetails.CurrentCell.Value.ToString) Then
      ' The address is the table value for the clicked name, converted with ToString.
      clsConst.OpenUrl(htBmkLinks(dgvCotesDetails.CurrentCell.Value.ToString).ToString()) 'Lance le lien
    End If
  End Sub

  ''' <summary>
  ''' Runs after the grid paints itself, so the message drawn here covers the cell text beneath it.
  ''' </summary>
  Private Sub dgvCotesDetails_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgvCotesDetails.Paint
    With dgvCotesDetails
      ' AddEmpty leaves the message in the third-last row; a grid with fewer rows has none.
      ' The message is redrawn centred across the full width.
      If .RowCount >= 3 AndAlso .Rows(.RowCount - 3).Cells(0).Value.ToString = "- Pas de cotation actuellement disponible pour ce pari -" Then
        Dim myrect As Rectangle = .GetCellDisplayRectangle(0, .RowCount - 3, True)
        myrect.Width = .Width - 2
        myrect.Height = .RowTemplate.Height
        Using bgBrush As New SolidBrush(SystemColors.ControlLightLight), fgBrush As New SolidBrush(.Rows(.RowCount - 3).Cells(0).Style.ForeColor), sf As New StringFormat
          e.Graphics.FillRectangle(bgBrush, myrect)
          sf.Alignment = StringAlignment.Center
          sf.LineAlignment = StringAlignment.Center
          e.Graphics.DrawString(.Rows(.RowCount - 3).Cells(0).Value.ToString, .RowHeadersDefaultCellStyle.Font, fgBrush, myrect, sf)
        End Using
      End If
    End With
  End Sub

  ''' <summary>
  ''' Paints one cell's value over a rectangle as wide as its column and two template rows plus 2
  ''' pixels high, starting at the cell's top. The text then spans that cell, a 2-pixel separator
  ''' and the next row. The grid's default back colour covers what was drawn there.
  ''' </summary>
  Private Sub MergeCell(ByVal e As System.Windows.Forms.PaintEventArgs, ByVal idxCol As Integer, ByVal idxRow As Integer, ByVal foreColor As Color, ByVal sa As StringAlignment)
    With dgvCotesDetails
      Dim myrect As Rectangle = .GetCellDisplayRectangle(idxCol, idxRow, True)
      myrect.Width = .Columns(idxCol).Width
      myrect.Height = (.RowTemplate.Height * 2) + 2
      Using bgBrush As New SolidBrush(.DefaultCellStyle.BackColor), fgBrush As New SolidBrush(foreColor), sf As New StringFormat
        e.Graphics.FillRectangle(bgBrush, myrect)
        sf.Alignment = sa
        sf.LineAlignment = StringAlignment.Center
        e.Graphics.DrawString(.Rows(idxRow).Cells(idxCol).Value.ToString, .RowHeadersDefaultCellStyle.Font, fgBrush, myrect, sf)
      End Using
    End With
  End Sub

  ''' <summary>
  ''' One block of the "own" windows: a row for the own odds (idxOwn) with its stake split, then one
  ''' row for each best price it is built from, with its bookmaker, sign and stake share. idxBest holds
  ''' the price index of each leg (its bookmaker follows it); parts the stake shares in the same order.
  ''' The grid, lblDNBOwn and the window grow by the rows added.
  ''' </summary>
  Protected Sub AddOwnBlock(ByVal titre As String, ByVal idxOwn As Integer, ByVal parts() As String, ByVal idxBest() As Integer, ByVal signes() As String)
    ' Plain tiles made with Graphics.Clear: Lavender for the image cells and ControlLightLight for
    ' the separator rows.
    Dim bmpTile As New Bitmap(8, 22)
    Using g As Graphics = Graphics.FromImage(bmpTile)
      g.Clear(Color.Lavender)
    End Using
    Dim bmp2x8 As New Bitmap(2, 8)
    Using g As Graphics = Graphics.FromImage(bmp2x8)
      g.Clear(SystemColors.ControlLightLight)
    End Using
    ' h collects the height this block adds, starting with the leading blank line.
    Dim h As Integer = AddBlankLine(bmp2x8)
    With dgvCotesDetails
      ' The own row passes empty bookmaker names, so CompareCote only compares the current and
      ' previous values at idxOwn. The stake shares are joined as, for example, "40 / 60" in
      ' column 5.
      .Rows.Add(titre, String.Empty, CompareCote(arrCotesDetail(idxOwn), arrCotesDetailPrec(idxOwn), String.Empty, String.Empty, bmpTile), afficheCote(arrCotesDetail(idxOwn)), bmpTile, String.Join(" / ", parts), bmpTile, String.Empty, String.Empty)
      .Rows(.RowCount - 1).DefaultCellStyle.BackColor = Color.LightSteelBlue
      CType(.Rows(.RowCount - 1).Cells(0), DataGridViewLinkCell).LinkColor = Color.DarkRed
      h += .ColumnHeadersHeight
      ' parts and signes need at least as many entries as idxBest, and entry i of each describes
      ' the same leg.
      For i As Integer = 0 To idxBest.GetUpperBound(0)
        Dim idx As Integer = idxBest(i)
        h += AddBlankLine(bmp2x8)
        .Rows.Add(arrCotesDetail(idx + 1), signes(i), CompareCote(arrCotesDetail(idx), arrCotesDetailPrec(idx), arrCotesDetail(idx + 1), arrCotesDetailPrec(idx + 1), bmpTile), afficheCote(arrCotesDetail(idx)), bmpTile, parts(i) & " %", bmpTile, String.Empty, String.Empty)
        ' Only LinkColor is grayed here, which is what CellContentClick tests.
        If Not htBmkLinks.ContainsKey(arrCotesDetail(idx + 1)) Then
          CType(.Rows(.RowCount - 1).Cells(0), DataGridViewLinkCell).LinkColor = Color.Gray
        End If
        h += .ColumnHeadersHeight
      Next
      h += AddBlankLine(bmp2x8)
      ' Row 1 captions and column widths switch to this layout, overriding those set by
      ' showCotesDetails.
      .Rows(1).Cells(3).Value = "Cote"
      .Rows(1).Cells(5).Value = "Mise"
      .Columns(1).Width = 170
      .Columns(3).Width = 60
      .Columns(5).Width = 80
      .Columns(7).Width = 40
      ' Unlike showCotesDetails, the grid grows by h instead of being reset. With two legs and a
      ' 22-pixel header, h is 2 + 22 + 2 × 24 + 2 = 74.
      .Height += h
      .ClearSelection()
    End With
    ' lblDNBOwn and the form move by the same h as the grid, then the form is recentred.
    lblDNBOwn.Top += h
    Me.Height += h
    Me.CenterToScreen()
  End Sub

End Class
