' Fills the dgvCotes grid with one row per odds record from slCotes, where each record is a
' pipe-delimited string. Each record is compared with the record of the same key in htCotesPrec,
' and the result goes into the image cell beside each odds value. A header block is inserted
' whenever country or league changes. InitIndex, and the alternative InitFR, set the shared idx*
' fields that say which split field holds which odds. RemplitGrid reads those fields throughout,
' so one of them must run before any record is read, and InitIndex runs again for each new group
' in RM mode.
Imports Microsoft.Win32


Partial Public Class frmCotes
    Inherits Form

    ''' <summary>
    ''' Returns d, the summed pixel height of every row it adds. di is the offset passed to
    ''' InitIndex. blnHomeAway picks the source of the DNB columns. slCotes values are the records,
    ''' and htCotesPrec maps field 1 of a record to its earlier pipe-delimited string.
    ''' </summary>
    Private Function RemplitGrid(ByVal di As Integer, ByVal blnHomeAway As Boolean, ByVal slCotes As SortedList, ByVal htCotesPrec As Hashtable) As Integer
        Dim d As Integer = 0
        ' Must run before the loop, because every tCote lookup below goes through the idx* fields
        ' it sets.
        InitIndex(di)

        ' In RM mode records carry two extra leading fields, so the time, match, country and
        ' league positions move by 2. The idxTime = 0 test keeps a repeat call from adding the 2
        ' again while idxTime is already nonzero.
        If blnRM AndAlso idxTime = 0 Then
            idxTime += 2
            idxMatch += 2
            idxCountry += 2
            idxLeague += 2
        End If

        ' 8x22 solid strips in two colours; the header rows use the LightSteelBlue one, and
        ' CompareCote receives the Lavender one as its last argument.
        Dim BmpOrange As New Bitmap(8, 22)
        Dim BmpWhite As New Bitmap(8, 22)
        For i = 0 To 7
            For ii = 0 To 21
                BmpOrange.SetPixel(i, ii, Color.LightSteelBlue)
                BmpWhite.SetPixel(i, ii, Color.Lavender)
            Next
        Next

        ' BmpDouble (4x8) fills the image cells of the 4-pixel row above each group, and BmpSimple
        ' (2x8) fills those of the 2-pixel separator rows.
        Dim BmpDouble As New Bitmap(4, 8)
        For i = 0 To 3
            For ii = 0 To 7
                BmpDouble.SetPixel(i, ii, SystemColors.ControlLightLight)
            Next
        Next

        Dim BmpSimple As New Bitmap(2, 8)
        For i = 0 To 1
            For ii = 0 To 7
                BmpSimple.SetPixel(i, ii, SystemColors.ControlLightLight)
            Next
        Next

        With dgvCotes
            ' Column positions are looked up by name, so the cell arrays follow whatever order the
            ' grid's columns have. Every index must be at most 55, because objArr and objCotes
            ' have 56 slots.
            Dim colSportJour As Integer = .Columns("colSportJour").Index
            Dim colHeure As Integer = .Columns("colHeure").Index
            Dim colMatch As Integer = .Columns("colMatch").Index
            Dim imgAO1 As Integer = .Columns("imgAO1").Index
            Dim colAO1 As Integer = .Columns("colAO1").Index
            Dim imgAOX As Integer = .Columns("imgAOX").Index
            Dim colAOX As Integer = .Columns("colAOX").Index
            Dim imgAO2 As Integer = .Columns("imgAO2").Index
            Dim colAO2 As Integer = .Columns("colAO2").Index
            Dim colSepBO As Integer = .Columns("colSepBO").Index
            Dim imgBO1 As Integer = .Columns("imgBO1").Index
            Dim colBO1 As Integer = .Columns("colBO1").Index
            Dim imgBOX As Integer = .Columns("imgBOX").Index
            Dim colBOX As Integer = .Columns("colBOX").Index
            Dim imgBO2 As Integer = .Columns("imgBO2").Index
            Dim colBO2 As Integer = .Columns("colBO2").Index
            Dim colSepAHA As Integer = .Columns("colSepAHA").Index
            Dim imgAHA1 As Integer = .Columns("imgAHA1").Index
            Dim colAHA1 As Integer = .Columns("colAHA1").Index
            Dim imgAHA2 As Integer = .Columns("imgAHA2").Index
            Dim colAHA2 As Integer = .Columns("colAHA2").Index
            Dim colSepOU As Integer = .Columns("colSepOU").Index
            Dim imgO As Integer = .Columns("imgO").Index
            Dim colO As Integer = .Columns("colO").Index
            Dim imgU As Integer = .Columns("imgU").Index
            Dim colU As Integer = .Columns("colU").Index
            Dim colSepHA As Integer = .Columns("colSepHA").Index
            Dim imgHAm As Integer = .Columns("imgHAm").Index
            Dim colHAm As Integer = .Columns("colHAm").Index
            Dim imgHAp As Integer = .Columns("imgHAp").Index
            Dim colHAp As Integer = .Columns("colHAp").Index
            Dim colSepDNB As Integer = .Columns("colSepDNB").Index
            Dim imgDNBDom As Integer = .Columns("imgDNBDom").Index
            Dim colDNBDom As Integer = .Columns("colDNBDom").Index
            Dim imgDNBExt As Integer = .Columns("imgDNBExt").Index
            Dim colDNBExt As Integer = .Columns("colDNBExt").Index
            Dim colSepDC As Integer = .Columns("colSepDC").Index
            Dim imgDC1X As Integer = .Columns("imgDC1X").Index
            Dim colDC1X As Integer = .Columns("colDC1X").Index
            Dim imgDCX2 As Integer = .Columns("imgDCX2").Index
            Dim colDCX2 As Integer = .Columns("colDCX2").Index
            Dim colSepDNBO As Integer = .Columns("colSepDNBO").Index
            Dim imgDNBODom As Integer = .Columns("imgDNBODom").Index
            Dim colDNBODom As Integer = .Columns("colDNBODom").Index
            Dim imgDNBOExt As Integer = .Columns("imgDNBOExt").Index
            Dim colDNBOExt As Integer = .Columns("colDNBOExt").Index
            Dim colSepDCO As Integer = .Columns("colSepDCO").Index
            Dim imgDCO1X As Integer = .Columns("imgDCO1X").Index
            Dim colDCO1X As Integer = .Columns("colDCO1X").Index
            Dim imgDCOX2 As Integer = .Columns("imgDCOX2").Index
            Dim colDCOX2 As Integer = .Columns("colDCOX2").Index

            ' Template for the thin separator row: only the image cells hold a bitmap and every
            ' other cell is left Nothing.
            Dim objArr(55) As Object

            objArr(imgAO1) = BmpSimple
            objArr(imgAOX) = BmpSimple
            objArr(imgAO2) = BmpSimple
            objArr(imgBO1) = BmpSimple
            objArr(imgBOX) = BmpSimple
            objArr(imgBO2) = BmpSimple
            objArr(imgAHA1) = BmpSimple
            objArr(imgAHA2) = BmpSimple

            objArr(imgO) = BmpSimple
            objArr(imgU) = BmpSimple
            objArr(imgHAm) = BmpSimple
            objArr(imgHAp) = BmpSimple
            objArr(imgDNBDom) = BmpSimple
            objArr(imgDNBExt) = BmpSimple
            objArr(imgDC1X) = BmpSimple
            objArr(imgDCX2) = BmpSimple


            objArr(imgDNBODom) = BmpSimple
            objArr(imgDNBOExt) = BmpSimple
            objArr(imgDCO1X) = BmpSimple
            objArr(imgDCOX2) = BmpSimple


            ' Sentinels, so the first record opens a group unless its country and league both
            ' equal "(NULL)".
            Dim strPaysPrec As String = "(NULL)"
            Dim strLigPrec As String = "(NULL)"

            ' Used as is outside RM mode; in RM mode it is replaced by field 0 of each group's
            ' first record.
            Dim strSpt As String = currentSport

            .SuspendLayout()
            .Rows.Clear()

            ' Recreated on every call, so it only holds row indexes of surebet rows from this
            ' fill.
            tSurebet = New ArrayList
            ' Goes in SortedList key order. A header is emitted each time country or league
            ' differs from the previous record, so records of one league that are not adjacent
            ' produce repeated headers.
            For ii As Integer = 0 To slCotes.Count - 1

                Dim objCotes(55) As Object
                ' One dot per record as a visible progress count; Refresh repaints the label
                ' during the loop.
                lblChargement.Text += "."
                lblChargement.Refresh()

                ' The replacements undo "&AMP;" and doubled quotes, and expand the BNLF marker
                ' before splitting, so the separator positions are unchanged.
                Dim strCote As String = slCotes.GetByIndex(ii).ToString
                strCote = strCote.Replace("&AMP;", "&")
                strCote = strCote.Replace("''", "'")
                strCote = strCote.Replace("BNLF", "Cote estimée, consultez votre bookmaker")

                Dim tCote() As String = Split(strCote, "|")

                Dim tCotePrec() As String

                ' Field 1 is the key into the previous records.
                If htCotesPrec.Contains(tCote(1)) Then
                    Dim strCotePrec As String = htCotesPrec(tCote(1)).ToString
                    tCotePrec = Split(strCotePrec, "|")
                Else
                    ' With no earlier record, an array of tCote.Length + 1 Nothing entries keeps
                    ' the tCotePrec lookups below in range for any index valid in tCote. Comparing
                    ' Nothing with a string acts as an empty string, so every marker search over
                    ' it finds nothing.
                    ReDim tCotePrec(tCote.Length)
                    Array.Clear(tCotePrec, 0, tCote.Length)
                End If
                ' A group change adds three rows: a 4-pixel row of BmpDouble image cells, a header
                ' row of column labels, and a 2-pixel separator. With 22-pixel rows, one group of
                ' two records adds 4 + 22 + 2 + 2 × (22 + 2) = 76 to d.
                If tCote(idxCountry) <> strPaysPrec OrElse tCote(idxLeague) <> strLigPrec Then
                    objCotes(imgAO1) = BmpDouble
                    objCotes(imgAOX) = BmpDouble
                    objCotes(imgAO2) = BmpDouble
                    objCotes(imgBO1) = BmpDouble
                    objCotes(imgBOX) = BmpDouble
                    objCotes(imgBO2) = BmpDouble
                    objCotes(imgAHA1) = BmpDouble
                    objCotes(imgAHA2) = BmpDouble

                    objCotes(imgO) = BmpDouble
                    objCotes(imgU) = BmpDouble
                    objCotes(imgHAm) = BmpDouble
                    objCotes(imgHAp) = BmpDouble
                    objCotes(imgDNBDom) = BmpDouble
                    objCotes(imgDNBExt) = BmpDouble
                    objCotes(imgDC1X) = BmpDouble
                    objCotes(imgDCX2) = BmpDouble


                    objCotes(imgDNBODom) = BmpDouble
                    objCotes(imgDNBOExt) = BmpDouble
                    objCotes(imgDCO1X) = BmpDouble
                    objCotes(imgDCOX2) = BmpDouble


                    ' Added while objCotes still holds only the BmpDouble cells; the same array is
                    ' then refilled for the header row.
                    .Rows.Add(objCotes)
                    .Rows(.RowCount - 1).Height = 4
                    d += 4

                    ' Remembered so the next record only opens a new group when country or league
                    ' changes.
                    strPaysPrec = tCote(idxCountry)
                    strLigPrec = tCote(idxLeague)

                    objCotes(colSportJour) = String.Empty
                    ' In RM mode each group names its own sport. Basketball records use di = 6,
                    ' other sports use di = 0, and InitIndex is rerun. The new offsets and
                    ' blnHomeAway carry over to every later record until the next group changes
                    ' them.
                    If blnRM Then
                        strSpt = tCote(0).ToUpper
                        objCotes(colSportJour) = strSpt
                        If strSpt = "BASKETBALL" Then
                            di = 6
                        Else
                            di = 0
                        End If

                        InitIndex(di)

                        ' In RM mode every sport except FOOTBALL uses the home/away branch for the
                        ' DNB columns.
                        blnHomeAway = True
                        If strSpt = "FOOTBALL" Then
                            blnHomeAway = False
                        End If
                    End If
                    ' Slots 1 and 2 are fixed positions for country and league in the header row,
                    ' not looked-up column indexes.
                    objCotes(1) = strPaysPrec
                    objCotes(2) = strLigPrec


                    objCotes(imgAO1) = BmpOrange
                    objCotes(colAO1) = "1"
                    objCotes(imgAOX) = BmpOrange
                    objCotes(colAOX) = "X"
                    objCotes(imgAO2) = BmpOrange
                    objCotes(colAO2) = "2"
                    objCotes(colSepBO) = String.Empty

                    objCotes(imgBO1) = BmpOrange
                    objCotes(colBO1) = "1"
                    objCotes(imgBOX) = BmpOrange
                    objCotes(colBOX) = "X"
                    objCotes(imgBO2) = BmpOrange
                    objCotes(colBO2) = "2"
                    objCotes(colSepAHA) = String.Empty

                    objCotes(imgAHA1) = BmpOrange
                    objCotes(colAHA1) = "H"
                    objCotes(imgAHA2) = BmpOrange
                    objCotes(colAHA2) = "A"
                    objCotes(colSepOU) = String.Empty

                    objCotes(imgO) = BmpOrange
                    objCotes(imgU) = BmpOrange
                    ' Only football shows the fixed 2.5 goal line in the header; other sports
                    ' leave it blank because their line is read from each record.
                    If strSpt = "FOOTBALL" Then
                        objCotes(colO) = "2.5"
                        objCotes(colU) = "2.5"
                    Else
                        objCotes(colO) = String.Empty
                        objCotes(colU) = String.Empty
                    End If

                    objCotes(colSepHA) = String.Empty

                    objCotes(imgHAm) = BmpOrange
                    objCotes(colHAm) = "1"
                    objCotes(imgHAp) = BmpOrange
                    objCotes(colHAp) = "2"
                    objCotes(colSepDNB) = String.Empty
                    objCotes(imgDNBDom) = BmpOrange
                    objCotes(colDNBDom) = "Dom"
                    objCotes(imgDNBExt) = BmpOrange
                    objCotes(colDNBExt) = "Ext"
                    objCotes(colSepDC) = String.Empty
                    objCotes(imgDC1X) = BmpOrange
                    objCotes(colDC1X) = "1X"
                    objCotes(imgDCX2) = BmpOrange
                    objCotes(colDCX2) = "X2"

                    objCotes(colSepDNBO) = String.Empty
                    objCotes(imgDNBODom) = BmpOrange
                    objCotes(colDNBODom) = "Dom"
                    objCotes(imgDNBOExt) = BmpOrange
                    objCotes(colDNBOExt) = "Ext"
                    objCotes(colSepDCO) = String.Empty
                    objCotes(imgDCO1X) = BmpOrange
                    objCotes(colDCO1X) = "1X"
                    objCotes(imgDCOX2) = BmpOrange
                    objCotes(colDCOX2) = "X2"


                    .Rows.Add(objCotes)
                    d += .Rows(.RowCount - 1).Height
                    ' The header row is LightSteelBlue with dark red text, and the separator
                    ' columns are reset to ControlLightLight so the bands between markets stay
                    ' visible.
                    .Rows(.RowCount - 1).DefaultCellStyle.BackColor = Color.LightSteelBlue
                    .Rows(.RowCount - 1).DefaultCellStyle.ForeColor = Color.DarkRed
                    .Rows(.RowCount - 1).Cells(colSepBO).Style.BackColor = SystemColors.ControlLightLight
                    .Rows(.RowCount - 1).Cells(colSepAHA).Style.BackColor = SystemColors.ControlLightLight
                    .Rows(.RowCount - 1).Cells(colSepOU).Style.BackColor = SystemColors.ControlLightLight
                    .Rows(.RowCount - 1).Cells(colSepHA).Style.BackColor = SystemColors.ControlLightLight
                    .Rows(.RowCount - 1).Cells(colSepDNB).Style.BackColor = SystemColors.ControlLightLight
                    .Rows(.RowCount - 1).Cells(colSepDC).Style.BackColor = SystemColors.ControlLightLight
                    .Rows(.RowCount - 1).Cells(colSepDNBO).Style.BackColor = SystemColors.ControlLightLight
                    .Rows(.RowCount - 1).Cells(colSepDCO).Style.BackColor = SystemColors.ControlLightLight


                    ' Thin separator under the header, counted as 2 in d.
                    .Rows.Add(objArr)
                    .Rows(.RowCount - 1).Height = 2
                    .Rows(.RowCount - 1).DefaultCellStyle.BackColor = SystemColors.ControlLightLight
                    d += 2
                End If

                ' For data rows the first column is empty. In RM mode it shows the weekday and day
                ' built from anneeRMsurebets, moisRMsurebets and field 1 as day of month, so a
                ' non-numeric field 1 or a day outside the month throws.
                objCotes(colSportJour) = String.Empty
                If blnRM Then
                    objCotes(colSportJour) = New Date(anneeRMsurebets, moisRMsurebets, Convert.ToInt32(tCote(1))).ToString("ddd dd")
                End If
                objCotes(colHeure) = tCote(idxTime)
                objCotes(colMatch) = tCote(idxMatch)

                ' Average odds pass empty strings as the two bookmaker arguments, while the
                ' best-odds columns below pass the current and previous bookmaker fields. The
                ' CompareCote result fills the image cell and afficheCote gives the displayed
                ' text.
                objCotes(imgAO1) = CompareCote(tCote(idxAve1), tCotePrec(idxAve1), String.Empty, String.Empty, BmpWhite)
                objCotes(colAO1) = afficheCote(tCote(idxAve1))

                objCotes(imgAOX) = CompareCote(tCote(idxAveX), tCotePrec(idxAveX), String.Empty, String.Empty, BmpWhite)
                objCotes(colAOX) = afficheCote(tCote(idxAveX))

                objCotes(imgAO2) = CompareCote(tCote(idxAve2), tCotePrec(idxAve2), String.Empty, String.Empty, BmpWhite)
                objCotes(colAO2) = afficheCote(tCote(idxAve2))


                objCotes(colSepBO) = String.Empty

                objCotes(imgBO1) = CompareCote(tCote(idxBest1), tCotePrec(idxBest1), tCote(idxBestBmk1), tCotePrec(idxBestBmk1), BmpWhite)
                objCotes(colBO1) = afficheCote(tCote(idxBest1))


                objCotes(imgBOX) = CompareCote(tCote(idxBestX), tCotePrec(idxBestX), tCote(idxBestBmkX), tCotePrec(idxBestBmkX), BmpWhite)
                objCotes(colBOX) = afficheCote(tCote(idxBestX))

                objCotes(imgBO2) = CompareCote(tCote(idxBest2), tCotePrec(idxBest2), tCote(idxBestBmk2), tCotePrec(idxBestBmk2), BmpWhite)
                objCotes(colBO2) = afficheCote(tCote(idxBest2))

                objCotes(colSepAHA) = String.Empty

                objCotes(imgAHA1) = CompareCote(tCote(idxAHA1), tCotePrec(idxAHA1), String.Empty, String.Empty, BmpWhite)
                objCotes(colAHA1) = afficheCote(tCote(idxAHA1))

                objCotes(imgAHA2) = CompareCote(tCote(idxAHA2), tCotePrec(idxAHA2), String.Empty, String.Empty, BmpWhite)
                objCotes(colAHA2) = afficheCote(tCote(idxAHA2))
                objCotes(colSepOU) = String.Empty

                ' Blank defaults, so a record where no over/under block is found shows empty
                ' cells.
                objCotes(imgO) = BmpWhite
                objCotes(colO) = String.Empty
                objCotes(imgU) = BmpWhite
                objCotes(colU) = String.Empty

                ' Finds the "OVERUNDER" marker at or after idxHA. If it is absent, idxPosOU stays
                ' 0 and the searches below start from field 0.
                Dim idxPosOU As Integer = 0
                For iMISE As Integer = idxHA To tCote.GetUpperBound(0)
                    If tCote(iMISE).ToUpper = "OVERUNDER" Then
                        idxPosOU = iMISE
                        Exit For
                    End If
                Next

                ' Football reads the 2.5 line. For that value the fields at +1 to +4 are over
                ' odds, its companion field, under odds, its companion field. The previous
                ' record's "2.5" is searched from field 0. If it has none, idxPosOU_Prec stays 0,
                ' so fields 1 to 4 of the previous record are compared.
                If strSpt = "FOOTBALL" Then
                    For iMise As Integer = idxPosOU To tCote.GetUpperBound(0)
                        If tCote(iMise) = "2.5" Then
                            Dim idxPosOU_Prec As Integer = 0
                            For iMisePrec As Integer = 0 To tCotePrec.GetUpperBound(0)
                                If tCotePrec(iMisePrec) = "2.5" Then
                                    idxPosOU_Prec = iMisePrec
                                    Exit For
                                End If
                            Next

                            objCotes(imgO) = CompareCote(tCote(iMise + 1), tCotePrec(idxPosOU_Prec + 1), tCote(iMise + 2), tCotePrec(idxPosOU_Prec + 2), BmpWhite)
                            objCotes(colO) = afficheCote(tCote(iMise + 1))

                            objCotes(imgU) = CompareCote(tCote(iMise + 3), tCotePrec(idxPosOU_Prec + 3), tCote(iMise + 4), tCotePrec(idxPosOU_Prec + 4), BmpWhite)
                            objCotes(colU) = afficheCote(tCote(iMise + 3))

                            Exit For
                        End If
                    Next
                Else
                    ' Other sports take the field right after the marker as the line value. If
                    ' that field is already "HOMEAWAY", the over/under block is empty and the
                    ' cells stay blank. Example: marker at 40 and value at 41 make idxPosOU 41, so
                    ' over comes from 42/43 and under from 44/45.
                    If tCote.GetUpperBound(0) > idxPosOU + 3 Then
                        If tCote(idxPosOU + 1) <> "HOMEAWAY" Then
                            Dim idxPosOU_Prec As Integer = 0
                            For iMisePrec As Integer = 0 To tCotePrec.GetUpperBound(0)
                                ' The previous record is matched by the same line value, so a
                                ' moved line compares against position 0 instead.
                                If tCotePrec(iMisePrec) = tCote(idxPosOU + 1) Then
                                    idxPosOU_Prec = iMisePrec
                                    Exit For
                                End If
                            Next


                            idxPosOU += 1
                            objCotes(imgO) = CompareCote(tCote(idxPosOU + 1), tCotePrec(idxPosOU_Prec + 1), tCote(idxPosOU + 2), tCotePrec(idxPosOU_Prec + 2), BmpWhite)
                            objCotes(colO) = afficheCote(tCote(idxPosOU + 1))

                            objCotes(imgU) = CompareCote(tCote(idxPosOU + 3), tCotePrec(idxPosOU_Prec + 3), tCote(idxPosOU + 4), tCotePrec(idxPosOU_Prec + 4), BmpWhite)
                            objCotes(colU) = afficheCote(tCote(idxPosOU + 3))
                        End If
                    End If
                End If

                objCotes(colSepHA) = String.Empty

                ' Blank defaults for the handicap cells, filled only when the handicap block is
                ' found.
                objCotes(imgHAm) = BmpWhite
                objCotes(colHAm) = String.Empty
                objCotes(imgHAp) = BmpWhite
                objCotes(colHAp) = String.Empty


                ' Football reads the -0.5 handicap with the same +1 to +4 layout as the over/under
                ' block, searching the previous record for its own "-0.5".
                If strSpt = "FOOTBALL" Then
                    For iMISE As Integer = idxHA To tCote.GetUpperBound(0)
                        If tCote(iMISE) = "-0.5" Then
                            Dim idxPosOU_Prec As Integer = 0
                            For iMisePrec As Integer = 0 To tCotePrec.GetUpperBound(0)
                                If tCotePrec(iMisePrec) = "-0.5" Then
                                    idxPosOU_Prec = iMisePrec
                                    Exit For
                                End If
                            Next

                            objCotes(imgHAm) = CompareCote(tCote(iMISE + 1), tCotePrec(idxPosOU_Prec + 1), tCote(iMISE + 2), tCotePrec(idxPosOU_Prec + 2), BmpWhite)
                            objCotes(colHAm) = afficheCote(tCote(iMISE + 1))

                            objCotes(imgHAp) = CompareCote(tCote(iMISE + 3), tCotePrec(idxPosOU_Prec + 3), tCote(iMISE + 4), tCotePrec(idxPosOU_Prec + 4), BmpWhite)
                            objCotes(colHAp) = afficheCote(tCote(iMISE + 3))

                            Exit For
                        End If
                    Next
                Else
                    ' For other sports the field after idxHA is the handicap value, unless it is
                    ' the "OVERUNDER" marker, which means there is no handicap block. The previous
                    ' record is searched from idxHA for the same value.
                    Dim idxPosHA As Integer = idxHA + 1
                    If tCote(idxPosHA) <> "OVERUNDER" Then
                        Dim idxPosHA_Prec As Integer = 0
                        For iMisePrec As Integer = idxHA To tCotePrec.GetUpperBound(0)
                            If tCotePrec(iMisePrec) = tCote(idxPosHA) Then
                                idxPosHA_Prec = iMisePrec
                                Exit For
                            End If
                        Next
                        objCotes(imgHAm) = CompareCote(tCote(idxPosHA + 1), tCotePrec(idxPosHA_Prec + 1), tCote(idxPosHA + 2), tCotePrec(idxPosHA_Prec + 2), BmpWhite)
                        objCotes(colHAm) = afficheCote(tCote(idxPosHA + 1))

                        objCotes(imgHAp) = CompareCote(tCote(idxPosHA + 3), tCotePrec(idxPosHA_Prec + 3), tCote(idxPosHA + 4), tCotePrec(idxPosHA_Prec + 4), BmpWhite)
                        objCotes(colHAp) = afficheCote(tCote(idxPosHA + 3))
                    End If
                End If

                objCotes(colSepDNB) = String.Empty
                ' With blnHomeAway set, the DNB cells start empty with no image. Basketball reads
                ' the fixed idxBHA fields. Other sports search for a "HOMEAWAY" marker and fill
                ' only when the previous array's upper bound exceeds iMISE + 2; otherwise the
                ' search goes on to any later marker.
                If blnHomeAway Then
                    objCotes(imgDNBDom) = Nothing
                    objCotes(colDNBDom) = String.Empty
                    objCotes(imgDNBExt) = Nothing
                    objCotes(colDNBExt) = String.Empty
                    If strSpt = "BASKETBALL" Then
                        objCotes(imgDNBDom) = CompareCote(tCote(idxBHA1), tCotePrec(idxBHA1), tCote(idxBHABmk1), tCotePrec(idxBHABmk1), BmpWhite)
                        objCotes(colDNBDom) = afficheCote(tCote(idxBHA1))
                        objCotes(imgDNBExt) = CompareCote(tCote(idxBHA2), tCotePrec(idxBHA2), tCote(idxBHABmk2), tCotePrec(idxBHABmk2), BmpWhite)
                        objCotes(colDNBExt) = afficheCote(tCote(idxBHA2))
                    Else
                        For iMISE As Integer = idxHA To tCote.GetUpperBound(0)
                            If tCote(iMISE).ToUpper = "HOMEAWAY" Then
                                Dim idxPosHA_Prec As Integer = 0
                                For iMisePrec As Integer = idxHA To tCotePrec.GetUpperBound(0)
                                    If tCotePrec(iMisePrec) = "HOMEAWAY" Then
                                        idxPosHA_Prec = iMisePrec
                                        Exit For
                                    End If
                                Next
                                If tCotePrec.GetUpperBound(0) > iMISE + 2 Then
                                    objCotes(imgDNBDom) = CompareCote(tCote(iMISE + 1), tCotePrec(idxPosHA_Prec + 1), tCote(iMISE + 2), tCotePrec(idxPosHA_Prec + 2), BmpWhite)
                                    objCotes(colDNBDom) = afficheCote(tCote(iMISE + 1))
                                    objCotes(imgDNBExt) = CompareCote(tCote(iMISE + 3), tCotePrec(idxPosHA_Prec + 3), tCote(iMISE + 4), tCotePrec(idxPosHA_Prec + 4), BmpWhite)
                                    objCotes(colDNBExt) = afficheCote(tCote(iMISE + 3))
                                    Exit For
                                End If
                            End If
                        Next
                    End If
                Else
                    ' Without the home/away mode the DNB columns come from the fixed idxDNB fields
                    ' set by InitIndex.
                    objCotes(imgDNBDom) = CompareCote(tCote(idxDNB1), tCotePrec(idxDNB1), tCote(idxDNBBmk1), tCotePrec(idxDNBBmk1), BmpWhite)
                    objCotes(colDNBDom) = afficheCote(tCote(idxDNB1))
                    objCotes(imgDNBExt) = CompareCote(tCote(idxDNB2), tCotePrec(idxDNB2), tCote(idxDNBBmk2), tCotePrec(idxDNBBmk2), BmpWhite)
                    objCotes(colDNBExt) = afficheCote(tCote(idxDNB2))
                End If

                objCotes(colSepDC) = String.Empty
                objCotes(imgDC1X) = CompareCote(tCote(idxDC1X), tCotePrec(idxDC1X), tCote(idxDCBmk1X), tCotePrec(idxDCBmk1X), BmpWhite)
                objCotes(colDC1X) = afficheCote(tCote(idxDC1X))
                objCotes(imgDCX2) = CompareCote(tCote(idxDCX2), tCotePrec(idxDCX2), tCote(idxDCBmkX2), tCotePrec(idxDCBmkX2), BmpWhite)
                objCotes(colDCX2) = afficheCote(tCote(idxDCX2))

                objCotes(colSepDNBO) = String.Empty
                ' The own DNB and DC columns pass two best-bookmaker fields joined with "-"
                ' (outcome 1 or 2 with X) for both current and previous records. CompareCote
                ' therefore sees a change when either bookmaker differs.
                objCotes(imgDNBODom) = CompareCote(tCote(idxDNBown1), tCotePrec(idxDNBown1), tCote(idxBestBmk1) & "-" & tCote(idxBestBmkX), tCotePrec(idxBestBmk1) & "-" & tCotePrec(idxBestBmkX), BmpWhite)
                objCotes(colDNBODom) = afficheCote(tCote(idxDNBown1))
                objCotes(imgDNBOExt) = CompareCote(tCote(idxDNBown2), tCotePrec(idxDNBown2), tCote(idxBestBmk2) & "-" & tCote(idxBestBmkX), tCotePrec(idxBestBmk2) & "-" & tCotePrec(idxBestBmkX), BmpWhite)
                objCotes(colDNBOExt) = afficheCote(tCote(idxDNBown2))

                objCotes(colSepDCO) = String.Empty
                objCotes(imgDCO1X) = CompareCote(tCote(idxDCown1X), tCotePrec(idxDCown1X), tCote(idxBestBmk1) & "-" & tCote(idxBestBmkX), tCotePrec(idxBestBmk1) & "-" & tCotePrec(idxBestBmkX), BmpWhite)
                objCotes(colDCO1X) = afficheCote(tCote(idxDCown1X))
                objCotes(imgDCOX2) = CompareCote(tCote(idxDCownX2), tCotePrec(idxDCownX2), tCote(idxBestBmk2) & "-" & tCote(idxBestBmkX), tCotePrec(idxBestBmk2) & "-" & tCotePrec(idxBestBmkX), BmpWhite)
                objCotes(colDCOX2) = afficheCote(tCote(idxDCownX2))

                .Rows.Add(objCotes)
                d += .Rows(.RowCount - 1).Height

                ' The row keeps both the current and previous field arrays, so code reading the
                ' row's Tag later can reach every field, not just the displayed ones.
                .Rows(.RowCount - 1).Tag = New String()() {tCote, tCotePrec} 'référence
                ' The data row's whole colour and the separator band colours are set per row after
                ' Add, since the cell arrays carry values only.
                .Rows(.RowCount - 1).DefaultCellStyle.BackColor = Color.Lavender
                .Rows(.RowCount - 1).Cells(0).Style.ForeColor = SystemColors.ControlText
                .Rows(.RowCount - 1).Cells(colSepBO).Style.BackColor = SystemColors.ControlLightLight
                .Rows(.RowCount - 1).Cells(colSepAHA).Style.BackColor = SystemColors.ControlLightLight
                .Rows(.RowCount - 1).Cells(colSepOU).Style.BackColor = SystemColors.ControlLightLight
                .Rows(.RowCount - 1).Cells(colSepHA).Style.BackColor = SystemColors.ControlLightLight
                .Rows(.RowCount - 1).Cells(colSepDNB).Style.BackColor = SystemColors.ControlLightLight
                .Rows(.RowCount - 1).Cells(colSepDC).Style.BackColor = SystemColors.ControlLightLight
                .Rows(.RowCount - 1).Cells(colSepDNBO).Style.BackColor = SystemColors.ControlLightLight
                .Rows(.RowCount - 1).Cells(colSepDCO).Style.BackColor = SystemColors.ControlLightLight


                ' "OUI" in the surebet field, in any case, turns the three best-odds cells red and
                ' records the row index in tSurebet.
                If tCote(idxSurebet).ToUpper = "OUI" Then
                    .Rows(.RowCount - 1).Cells(colBO1).Style.ForeColor = Color.Red
                    .Rows(.RowCount - 1).Cells(colBO1).ToolTipText = "Surebet"

                    .Rows(.RowCount - 1).Cells(colBOX).Style.ForeColor = Color.Red
                    .Rows(.RowCount - 1).Cells(colBOX).ToolTipText = "Surebet"

                    .Rows(.RowCount - 1).Cells(colBO2).Style.ForeColor = Color.Red
                    .Rows(.RowCount - 1).Cells(colBO2).ToolTipText = "Surebet"

                    tSurebet.Add(.RowCount - 1)
                End If

                ' The average columns reuse the tooltip of dgvTitles' colAverage column, so
                ' changing that tooltip changes these too.
                .Rows(.RowCount - 1).Cells(colAO1).ToolTipText = dgvTitles.Columns("colAverage").ToolTipText
                .Rows(.RowCount - 1).Cells(colAOX).ToolTipText = dgvTitles.Columns("colAverage").ToolTipText
                .Rows(.RowCount - 1).Cells(colAO2).ToolTipText = dgvTitles.Columns("colAverage").ToolTipText

                .Rows(.RowCount - 1).Cells(colBO1).ToolTipText = "meilleures cotes"
                .Rows(.RowCount - 1).Cells(colBOX).ToolTipText = "meilleures cotes"
                .Rows(.RowCount - 1).Cells(colBO2).ToolTipText = "meilleures cotes"

                .Rows(.RowCount - 1).Cells(colO).ToolTipText = "buts"
                .Rows(.RowCount - 1).Cells(colU).ToolTipText = "buts"

                .Rows(.RowCount - 1).Cells(colDNBODom).ToolTipText = "2 chances dont une avec retour sur mise. Cliquez sur la cote pour voir la répartition des mises selon toutes les positions possibles"
                .Rows(.RowCount - 1).Cells(colDNBOExt).ToolTipText = "2 chances dont une avec retour sur mise. Cliquez sur la cote pour voir la répartition des mises selon toutes les positions possibles"
                .Rows(.RowCount - 1).Cells(colDCO1X).ToolTipText = "Double Chance. Cliquez sur la cote pour voir la répartition des mises selon toutes les positions possibles"
                .Rows(.RowCount - 1).Cells(colDCOX2).ToolTipText = "Double Chance. Cliquez sur la cote pour voir la répartition des mises selon toutes les positions possibles"

                ' Each data row is followed by a 2-pixel separator, counted as 2 in d.
                .Rows.Add(objArr)
                .Rows(.RowCount - 1).Height = 2
                .Rows(.RowCount - 1).DefaultCellStyle.BackColor = SystemColors.ControlLightLight
                d += 2
            Next
            ' Pairs with SuspendLayout above so the grid lays out once after all rows are added.
            ' ClearSelection leaves no row selected.
            .ResumeLayout()
            .ClearSelection()
        End With

        Return d

    End Function

    ''' <summary>
    ''' Sets each odds position within a split record. i is 2 in RM mode for the two extra leading
    ''' fields. di shifts only the main block, not the AHA and BHA fields. With di = 6 the main
    ''' block starts at 10, so fields 4 to 9 hold the six AHA and BHA values. Example: RM basketball
    ''' has i = 2 and di = 6, giving idxAve1 = 12, idxSurebet = 21 and idxHA = 40. Non-RM with di =
    ''' 0 gives idxAve1 = 4 and idxHA = 32. Base offsets 20 to 21 and 28 to 31 are not mapped to any
    ''' field.
    ''' </summary>
    Private Sub InitIndex(ByVal di As Integer)

        Dim i As Integer = 0

        If blnRM Then
            i += 2
        End If

        idxAHA1 = 4 + i
        idxAHA2 = 5 + i

        idxBHA1 = 6 + i
        idxBHABmk1 = 7 + i
        idxBHA2 = 8 + i
        idxBHABmk2 = 9 + i

        idxAve1 = 4 + di + i
        idxAveX = 5 + di + i
        idxAve2 = 6 + di + i
        idxBest1 = 7 + di + i
        idxBestBmk1 = 8 + di + i
        idxBestX = 9 + di + i
        idxBestBmkX = 10 + di + i
        idxBest2 = 11 + di + i
        idxBestBmk2 = 12 + di + i
        idxSurebet = 13 + di + i
        idxDNB1 = 14 + di + i
        idxDNBBmk1 = 15 + di + i
        idxDNB2 = 16 + di + i
        idxDNBBmk2 = 17 + di + i
        idxDNBown1 = 18 + di + i
        idxDNBown2 = 19 + di + i
        idxDC1X = 22 + di + i
        idxDCBmk1X = 23 + di + i
        idxDCX2 = 24 + di + i
        idxDCBmkX2 = 25 + di + i
        idxDCown1X = 26 + di + i
        idxDCownX2 = 27 + di + i

        ' idxHA is where the marker searches for "OVERUNDER", "-0.5" and "HOMEAWAY" begin.
        idxHA = 32 + di + i

    End Sub

    ''' <summary>
    ''' Alternative layout with no di shift: positions shift by 2 in RM mode, and every market this
    ''' layout lacks is set to 0, so lookups through those fields read field 0 of the record.
    ''' </summary>
    Private Sub InitFR()

        Dim i As Integer = 0

        If blnRM Then
            i += 2
        End If

        idxAHA1 = 0
        idxAHA2 = 0
        idxBHA1 = 0
        idxBHABmk1 = 0
        idxBHA2 = 0
        idxBHABmk2 = 0

        idxAve1 = 4 + i
        idxAveX = 5 + i
        idxAve2 = 6 + i
        idxBest1 = 7 + i
        idxBestBmk1 = 8 + i
        idxBestX = 9 + i
        idxBestBmkX = 10 + i
        idxBest2 = 11 + i
        idxBestBmk2 = 12 + i
        idxSurebet = 0
        idxDNB1 = 0
        idxDNBBmk1 = 0
        idxDNB2 = 0
        idxDNBBmk2 = 0
        idxDNBown1 = 13 + i
        idxDNBown2 = 14 + i
        idxDC1X = 0
        idxDCBmk1X = 0
        idxDCX2 = 0
        idxDCBmkX2 = 0
        idxDCown1X = 15 + i
        idxDCownX2 = 16 + i

        ' Unlike the other positions here, idxHA stays 17 whether or not blnRM is set.
        idxHA = 17

    End Sub


End Class
