' Sorts the odds grid's match rows by the clicked column and redraws the grid. TriDonnees maps the
' column name to a field position in the pipe-delimited match strings kept under "C" in the form's
' Tag hashtable. It then builds a new SortedList whose keys carry both the sort value and the
' direction, and passes it with the "CP" comments to RemplitGrid. Each column's Tag holds "ASC" or
' "DSC" and flips on every call, so repeated clicks alternate the order. Handicap and over/under
' columns find their value by searching the fields rather than reading a fixed position.
Partial Public Class frmCotes
    Inherits Form

#Region "Trier"

    ''' <summary>
    ''' The image and text columns of the same market sort identically. An unlisted name leaves
    ''' orderIndex at 0, and the method returns without sorting. The column's Tag must not be
    ''' Nothing, since it is read with ToString.
    ''' </summary>
    Private Sub TriDonnees(ByVal nomColonne As String)
        ' Me.Tag must hold a Hashtable with "C", the match strings whose first field is the sport,
        ' and "CP", the comments that are passed through untouched.
        Dim matchsBySport As System.Collections.Hashtable = TryCast(Me.Tag, System.Collections.Hashtable)
        Dim lstMatchs As System.Collections.SortedList = TryCast(matchsBySport.Item("C"), System.Collections.SortedList)
        Dim lstCommentaires As System.Collections.Hashtable = TryCast(matchsBySport.Item("CP"), System.Collections.Hashtable)
        Dim lst As New System.Collections.SortedList
        Dim val As Double
        Dim orderIndex As Integer = 0
        Dim haValue As String = String.Empty
        Dim offset As Integer = 0
        Dim numerique As Boolean = True
        Select Case nomColonne

            Case "colHeure"
                numerique = False
                orderIndex = 2
            Case "colMatch"
                numerique = False
                orderIndex = 3
            Case "imgAO1", "colAO1"
                orderIndex = idxAve1
            Case "imgAOX", "colAOX"
                orderIndex = idxAveX
            Case "imgAO2", "colAO2"
                orderIndex = idxAve2
            Case "imgAHA1", "colAHA1"
                orderIndex = idxAHA1
            Case "imgAHA2", "colAHA2"
                orderIndex = idxAHA2
            Case "imgBO1", "colBO1"
                orderIndex = idxBest1
            Case "imgBOX", "colBOX"
                orderIndex = idxBestX
            Case "imgBO2", "colBO2"
                orderIndex = idxBest2
            Case "imgDNBDom", "colDNBDom"
                orderIndex = idxDNB1
            Case "imgDNBExt", "colDNBExt"
                orderIndex = idxDNB2
            Case "imgDNBODom", "colDNBODom"
                orderIndex = idxDNBown1
            Case "imgDNBOExt", "colDNBOExt"
                orderIndex = idxDNBown2
            Case "imgDC1X", "colDC1X"
                orderIndex = idxDC1X
            Case "imgDCX2", "colDCX2"
                orderIndex = idxDCX2
            Case "imgDCO1X", "colDCO1X"
                orderIndex = idxDCown1X
            Case "imgDCOX2", "colDCOX2"
                orderIndex = idxDCownX2
            Case "imgHAm", "colHAm"
                orderIndex = idxHA
                haValue = "-0.5"
                offset = 1
            Case "imgHAp", "colHAp"
                orderIndex = idxHA
                haValue = "-0.5"
                offset = 3
            Case "imgO", "colO"
                orderIndex = idxHA
                haValue = "2.5"
                offset = 1
            Case "imgU", "colU"
                orderIndex = idxHA
                haValue = "2.5"
                offset = 3
        End Select
        If orderIndex = 0 Then
            Exit Sub
        End If
        Dim idx As Integer = 0
        If numerique Then
            Dim sens As Integer = 1
            ' Coming from "DSC", the sort is ascending with sens 1. Any other Tag value sorts
            ' descending by negating every key, so a column whose Tag starts as something other
            ' than "DSC" sorts descending on its first click.
            If dgvCotes.Columns(nomColonne).Tag.ToString = "DSC" Then
                dgvCotes.Columns(nomColonne).Tag = "ASC"
            Else
                dgvCotes.Columns(nomColonne).Tag = "DSC"
                sens = -1
            End If
            If orderIndex < idxHA Then
                For Each match As String In lstMatchs.Values
                    Dim parts As String() = match.Split("|"c)
                    ' In the monthly report each row keeps its own sport's layout: basketball
                    ' fields sit 6 further on than the others (idxAve1 is 6 + the current di).
                    Dim decal As Integer = If(blnRM AndAlso Not nomColonne.Contains("AHA"), If(parts(0).ToUpper = "BASKETBALL", 6, 0) + 6 - idxAve1, 0)

                    val = 0
                    ' Prices are stored with a dot, so under a comma-decimal culture the dot is
                    ' swapped before Double.Parse reads them.
                    If My.Application.Culture.NumberFormat.NumberDecimalSeparator = "," Then
                        val = Double.Parse(parts(orderIndex + decal).Replace(".", ","))
                    Else
                        val = Double.Parse(parts(orderIndex + decal))
                    End If


                    ' SortedList.Add throws on a duplicate key, so the row index adds a small
                    ' fraction that keeps equal prices distinct and in their original order. For
                    ' example, price 1.85 at row 3 gives 1.85003, or -1.85003 when descending.
                    lst.Add((val + idx / 100000) * sens, match)
                    idx += 1
                Next
            Else
                For Each match As String In lstMatchs.Values
                    Dim parts As String() = match.Split("|"c)
                    ' The same monthly-report shift is applied here to the start of the handicap
                    ' fields.
                    Dim haPosition As Integer = idxHA + If(blnRM, If(parts(0).ToUpper = "BASKETBALL", 6, 0) + 6 - idxAve1, 0)
                    ' Over/under fields follow an "OVERUNDER" marker, so the start moves to that
                    ' marker before the line is searched.
                    If haValue = "2.5" Then
                        For i As Integer = haPosition To parts.GetUpperBound(0)
                            If parts(i).ToUpper = "OVERUNDER" Then
                                haPosition = i
                                Exit For
                            End If
                        Next
                    End If


                    val = 0
                    ' currentSport is the form's sport, not the row's first field. Football rows
                    ' are scanned for the token equal to haValue, and a row without it keeps 0 and
                    ' sorts as 0.
                    If currentSport = "FOOTBALL" Then
                        For i As Integer = haPosition To parts.GetUpperBound(0)
                            If parts(i) = haValue Then
                                If My.Application.Culture.NumberFormat.NumberDecimalSeparator = "," Then
                                    val = Double.Parse(parts(i + offset).Replace(".", ","))
                                Else
                                    val = Double.Parse(parts(i + offset))
                                End If
                                Exit For
                            End If
                        Next
                    Else
                        ' Other sports carry a single line right after the start. If that slot is
                        ' already the "OVERUNDER" marker, the row keeps 0.
                        Dim piv As Integer = haPosition + 1
                        If parts(piv) <> "OVERUNDER" Then
                            If My.Application.Culture.NumberFormat.NumberDecimalSeparator = "," Then
                                val = Double.Parse(parts(piv + offset).Replace(".", ","))
                            Else
                                val = Double.Parse(parts(piv + offset))
                            End If
                        End If

                    End If

                    lst.Add((val + idx / 100000) * sens, match)
                    idx += 1
                Next
            End If
        Else
            For Each match As String In lstMatchs.Values
                Dim parts As String() = match.Split("|"c)
                ' The three-digit row index is appended so that equal times or names stay unique
                ' and keep their original order.
                lst.Add(parts(orderIndex) & " " & idx.ToString("000"), match)
                idx += 1
            Next
            If dgvCotes.Columns(nomColonne).Tag.ToString = "DSC" Then
                dgvCotes.Columns(nomColonne).Tag = "ASC"
            Else
                dgvCotes.Columns(nomColonne).Tag = "DSC"
                ' Descending text order comes from prefixing a countdown from 999. For example, "A
                ' 000" and "B 001" become "999A 000" and "998B 001", so B now sorts first.
                Dim lstDec As New SortedList
                Dim initIdx As Integer = 999
                For Each key As String In lst.Keys
                    lstDec.Add(initIdx.ToString("000") & key, lst.Item(key))
                    initIdx -= 1
                Next
                ' The keys are copied back so that lst, which goes to RemplitGrid, holds the
                ' reversed order.
                lst = New System.Collections.SortedList
                For ix2 As Integer = 0 To lstDec.Count - 1
                    lst.Add(lstDec.GetKey(ix2), lstDec.Item(lstDec.GetKey(ix2)))
                Next
            End If
        End If


        ' dgvTitles.Tag must convert to an integer and dgvCotes.Tag to a boolean.
        RemplitGrid(Convert.ToInt32(dgvTitles.Tag), Convert.ToBoolean(dgvCotes.Tag), lst, lstCommentaires)

    End Sub


#End Region


End Class
