''' <summary>
''' Shows the detail grid for one chosen prediction. The caller sets row, prono, coteFavori,
''' BmkLinks and Tag, then calls showPronosDetails. That method splits the pipe-separated Tag of the
''' row into two bookmaker lines, one for the predicted sign and one for "X", separated by 2-pixel
''' spacer rows, then resizes the grid and the form to fit. Bookmaker names sit in link cells, and
''' names missing from the link table are greyed; the click handler tests that gray colour before
''' opening an address. The Paint handler draws over the grid so that the "Nouvelle Cote" value
''' spans both bookmaker lines and, when present, the no-quote message spans the full width.
''' </summary>
Public Class frmPronosDetails

    ''' <summary>
    ''' Its Tag must hold at least six fields split by "|": 1 and 3 are bookmaker names, 0 and 2
    ''' their odds, and 4 and 5 the stake distribution rates, as placed by showPronosDetails.
    ''' </summary>
    Public row As DataGridViewRow
    ''' <summary>
    ''' Matched against fixed codes in showPronosDetails; any other value leaves the sign column
    ''' empty and the title without a suffix.
    ''' </summary>
    Public prono As String
    ''' <summary>
    ''' Shown in the last column of both bookmaker lines; MergeCell then paints it once across them.
    ''' </summary>
    Public coteFavori As String
    Private htBmkLinks As Hashtable

    ''' <summary>
    ''' Maps bookmaker names to the addresses opened in the browser. It must be set before
    ''' showPronosDetails, which calls ContainsKey on it.
    ''' </summary>
    Public WriteOnly Property BmkLinks() As Hashtable
        Set(ByVal value As Hashtable)
            htBmkLinks = value
        End Set
    End Property

    Public Sub showPronosDetails()
        ' Copies the default header colours into each header cell's own style, so every column
        ' header looks the same.
        For idxCol As Integer = 0 To dgvTitles.Columns.Count - 1
            dgvTitles.Columns(idxCol).HeaderCell.Style.BackColor = dgvTitles.ColumnHeadersDefaultCellStyle.BackColor
            dgvTitles.Columns(idxCol).HeaderCell.Style.ForeColor = dgvTitles.ColumnHeadersDefaultCellStyle.ForeColor
        Next

        ' Me.Tag must be set before this call, because its ToString starts the title.
        dgvTitles.Columns(0).HeaderText = Me.Tag.ToString

        Dim idxProno As String = String.Empty
        ' For example, "1X" or "Dom." gives sign "1" and appends " Dom.", while "2X" gives "2" and
        ' " Ext.".
        Select Case prono
            Case "HA Home 0", "1X", "1", "Dom."
                idxProno = "1"
                dgvTitles.Columns(0).HeaderText &= " " & "Dom."

            Case "HA Away 0", "2X", "2", "Ext."
                idxProno = "2"
                dgvTitles.Columns(0).HeaderText &= " " & "Ext."

        End Select

        ' hDetailLine accumulates the wanted grid height, and hPronosDetails keeps the old height
        ' until it is turned into the growth applied to the form.
        Dim hPronosDetails, hDetailLine As Integer
        With dgvPronosDetails
            hDetailLine = .ColumnHeadersHeight
            hPronosDetails = .Height

            ' Resulting rows: 0 spacer, 1 titles, 2 blank, 3 first bookmaker, 4 blank, 5 second
            ' bookmaker; CellContentClick and MergeCell rely on these indexes.
            .Rows.Clear()

            .Rows.Add(String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)

            'AJOUTE ESPACE AVANT TITRES COLONNES
            .Rows(.RowCount - 1).Height = 8
            .Rows(.RowCount - 1).DefaultCellStyle.BackColor = SystemColors.ControlLightLight
            hDetailLine += 8

            'TITRES COLONNES :
            .Rows.Add("Bookmakers", String.Empty, String.Empty, String.Empty, String.Empty)
            .DefaultCellStyle.BackColor = Drawing.Color.Lavender
            .Rows(1).DefaultCellStyle.BackColor = Drawing.Color.LightSteelBlue

            .Rows(1).Cells(3).Style.Alignment = DataGridViewContentAlignment.MiddleCenter
            .Columns(0).Width = 202
            .Rows(1).Cells(1).Value = "Signes à jouer"
            .Rows(1).Cells(1).Style.ForeColor = Drawing.Color.DarkRed
            .Columns(1).Width = 74
            .Rows(1).Cells(2).Value = "Cote"
            .Rows(1).Cells(2).Style.ForeColor = Drawing.Color.DarkRed
            .Columns(2).Width = 46
            .Rows(1).Cells(3).Value = "Taux de distribution mise"
            .Rows(1).Cells(3).Style.ForeColor = Drawing.Color.DarkRed
            .Columns(3).Width = 156
            .Rows(1).Cells(4).Value = "Nouvelle Cote"

            'Repare Label overlap
            lblBookmakers.Parent = dgvPronosDetails
            lblBookmakers.BackColor = Drawing.Color.LightSteelBlue
            lblBookmakers.Left = 1
            lblBookmakers.Top = 14
            lblBookmakers.Height = 16

            .Rows(1).Cells(4).Style.ForeColor = Drawing.Color.DarkRed
            .Columns(4).Width = 103

            ' A Tag with fewer than six fields makes the indexing below throw.
            Dim tabTag() As String = Split(row.Tag.ToString, "|")
            hDetailLine += AddBlankLine()
            .Rows.Add(tabTag(1), idxProno, afficheCote(tabTag(0)), tabTag(4), afficheCote(coteFavori))
            ' Gray is the marker for "no address": CellContentClick opens nothing for a cell whose
            ' LinkColor is Gray.
            If Not htBmkLinks.ContainsKey(.Rows(.RowCount - 1).Cells(0).Value.ToString) Then
                CType(.Rows(.RowCount - 1).Cells(0), DataGridViewLinkCell).ActiveLinkColor = Drawing.Color.Gray
                CType(.Rows(.RowCount - 1).Cells(0), DataGridViewLinkCell).LinkColor = Drawing.Color.Gray
                CType(.Rows(.RowCount - 1).Cells(0), DataGridViewLinkCell).VisitedLinkColor = Drawing.Color.Gray
            End If

            hDetailLine += .ColumnHeadersHeight

            hDetailLine += AddBlankLine()
            ' The second line always stands for the draw sign "X", with its own bookmaker and
            ' odds.
            .Rows.Add(tabTag(3), "X", afficheCote(tabTag(2)), tabTag(5), afficheCote(coteFavori))
            If Not htBmkLinks.ContainsKey(.Rows(.RowCount - 1).Cells(0).Value.ToString) Then
                CType(.Rows(.RowCount - 1).Cells(0), DataGridViewLinkCell).ActiveLinkColor = Drawing.Color.Gray
                CType(.Rows(.RowCount - 1).Cells(0), DataGridViewLinkCell).LinkColor = Drawing.Color.Gray
                CType(.Rows(.RowCount - 1).Cells(0), DataGridViewLinkCell).VisitedLinkColor = Drawing.Color.Gray
            End If

            hDetailLine += .ColumnHeadersHeight

            If .RowCount = 2 Then
                hDetailLine += AddEmpty(3)
            End If

            ' Worked example with ColumnHeadersHeight 20: 20 + 8 + 2 + 20 + 2 + 20 = 72 pixels.
            .Height = hDetailLine
            hPronosDetails = .Height - hPronosDetails

            .ClearSelection()
        End With

        ' The form grows or shrinks by exactly the change in grid height, then is re-centred.
        Me.Height = Me.Height + hPronosDetails
        CenterToScreen()
    End Sub

    ''' <summary>
    ''' Returns the height it adds. Each loop adds a 2-pixel blank row plus an empty row, then the
    ''' message row, then two blanks, so the message ends third from last, where the Paint handler
    ''' looks. Example with nbLine 3 and a 22-pixel template: 3×24 + 24 + 4 = 100.
    ''' </summary>
    Private Function AddEmpty(ByVal nbLine As Integer) As Integer
        Dim Height As Integer = 0

        For i As Integer = 1 To nbLine
            Height += AddBlankLine()
            dgvPronosDetails.Rows.Add(String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
            Height += dgvPronosDetails.RowTemplate.Height
        Next i

        Height += AddBlankLine()
        dgvPronosDetails.Rows.Add("- Pas de cotation actuellement disponible pour ce pari -", String.Empty, String.Empty, String.Empty, String.Empty)
        Height += dgvPronosDetails.RowTemplate.Height
        dgvPronosDetails.Rows(dgvPronosDetails.RowCount - 1).Cells(0).Style.ForeColor = Drawing.Color.DarkRed

        Height += AddBlankLine()
        Height += AddBlankLine()

        Return Height
    End Function

    ''' <summary>
    ''' Appends a 2-pixel separator row in the light background and returns that height, so callers
    ''' can add it to their totals.
    ''' </summary>
    Private Function AddBlankLine() As Integer
        dgvPronosDetails.Rows.Add(String.Empty, String.Empty, String.Empty, String.Empty, String.Empty)
        dgvPronosDetails.Rows(dgvPronosDetails.RowCount - 1).Height = 2
        dgvPronosDetails.Rows(dgvPronosDetails.RowCount - 1).DefaultCellStyle.BackColor = SystemColors.ControlLightLight

        Return 2
    End Function

    Private Sub frmPronosDetails_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        htBmkLinks = Nothing
    End Sub

    Private Sub frmCotesDetails_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' This reduces to the grid's right edge minus the label width, which right-aligns the
        ' label with the grid. Example: grid Left 10 and Width 581 with a label 60 wide gives Left
        ' 531.
        lblHour.Left = Me.Width - lblHour.Width - (Me.Width - (dgvPronosDetails.Left + dgvPronosDetails.Width))
        dgvPronosDetails.ClearSelection()
        CenterToScreen()
    End Sub

    ''' <summary>
    ''' Hides odds that are empty or start with "0": "0.00" gives "", while "1.85" is returned
    ''' unchanged.
    ''' </summary>
    Private Function afficheCote(ByVal cote As String) As String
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

    Private Sub dgvPronosDetails_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvPronosDetails.CellClick
        ' Clearing on every click keeps any cell from staying highlighted.
        dgvPronosDetails.ClearSelection()
    End Sub

    Private Sub dgvPronosDetails_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvPronosDetails.CellContentClick
        ' RowIndex > 2 skips the spacer, title and first blank rows; the gray test skips
        ' bookmakers that have no entry in the link table.
        If e.ColumnIndex = 0 AndAlso e.RowIndex > 2 AndAlso CType(dgvPronosDetails.CurrentCell, DataGridViewLinkCell).LinkColor <> Drawing.Color.Gray Then
            clsConst.OpenUrl(htBmkLinks(dgvPronosDetails.CurrentCell.Value.ToString).ToString)
        End If
    End Sub

    Private Sub dgvpronosdetails_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles dgvPronosDetails.Paint
        ' RowCount - 3 works because AddEmpty puts two blank rows after the message.
        If dgvPronosDetails.Rows(dgvPronosDetails.RowCount - 3).Cells(0).Value.ToString = "- Pas de cotation actuellement disponible pour ce pari -" Then
            With dgvPronosDetails
                Dim rect As Rectangle = .GetCellDisplayRectangle(0, .RowCount - 3, True)
                ' Widening the rectangle to the grid width makes the message cover every column,
                ' as one merged cell.
                rect.Width = .Width - 2
                rect.Height = .RowTemplate.Height - 2
                Using bgBrush As New SolidBrush(SystemColors.ControlLightLight), fgBrush As New SolidBrush(.Rows(.RowCount - 3).Cells(0).Style.ForeColor), sf As New StringFormat()
                    e.Graphics.FillRectangle(bgBrush, rect)
                    sf.Alignment = StringAlignment.Center
                    sf.LineAlignment = StringAlignment.Center
                    e.Graphics.DrawString(.Rows(.RowCount - 3).Cells(0).Value.ToString, .RowHeadersDefaultCellStyle.Font, fgBrush, rect, sf)
                End Using
            End With
        End If

        ' Runs on each paint, drawing the column 4 value of row 3 over rows 3 to 5.
        MergeCell(e, 4, 3, dgvPronosDetails.DefaultCellStyle.ForeColor, StringAlignment.Center)
    End Sub

    ''' <summary>
    ''' The height is two template rows plus the 2-pixel blank row between them. Filling it with the
    ''' default back colour hides the cell borders, and the text of row idxRow is then drawn
    ''' vertically centred.
    ''' </summary>
    Private Sub MergeCell(ByVal e As PaintEventArgs, ByVal idxCol As Integer, ByVal idxRow As Integer, ByVal foreColor As Color, ByVal sa As StringAlignment)
        With dgvPronosDetails
            Dim rect As Rectangle = .GetCellDisplayRectangle(idxCol, idxRow, True)
            rect.Width = .Columns(idxCol).Width
            rect.Height = (.RowTemplate.Height * 2) + 2
            Using bgBrush As New SolidBrush(.DefaultCellStyle.BackColor), fgBrush As New SolidBrush(foreColor), sf As New StringFormat()
                e.Graphics.FillRectangle(bgBrush, rect)
                sf.Alignment = sa
                sf.LineAlignment = StringAlignment.Center
                e.Graphics.DrawString(.Rows(idxRow).Cells(idxCol).Value.ToString, .RowHeadersDefaultCellStyle.Font, fgBrush, rect, sf)
            End Using
        End With
    End Sub

End Class
