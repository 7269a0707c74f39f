' Keeps a list of odds selections (match, sign, average and best odds, bookmaker) stored as XML in
' the user's application-data folder. Callers can add one without creating duplicates, each entry
' shows as a numbered tab, and the list prints as a paginated table. The constructor loads the
' list, and the nouvelleSelection setter either appends a value or records where an equal entry
' already sits. Load builds one tab per entry and picks the tab to show, and FormClosing writes
' the list back. Tabs and list entries stay index-aligned, which deletion relies on, and printing
' uses the field nb as a cursor across PrintPage calls.
Imports System.Windows.Forms
Imports System.IO
Imports System.Xml.Serialization

Public Class frmMesSelections

    ''' <summary>
    ''' The stored list, filled by the constructor and set to Nothing by FormClosing, so every other
    ''' member expects the form to be between those two points.
    ''' </summary>
    Private mesSelections As List(Of CoteSelection)
    Private mnouvelleSelection As CoteSelection
    ''' <summary>
    ''' 1-based position of the equal entry found by the setter; 0 means none was found, and Load
    ''' then keeps the last tab selected.
    ''' </summary>
    Private idxSelection As Integer ' dans le cas d'une selection deja existante.
    ''' <summary>
    ''' True when the last value given to nouvelleSelection was appended, False when an equal entry
    ''' already existed.
    ''' </summary>
    Private mselectionOK As Boolean
    ''' <summary>
    ''' Print cursor: the number of selections already drawn, carried between PrintPage calls so
    ''' each page resumes where the previous one stopped.
    ''' </summary>
    Private nb As Integer = 0

    ''' <summary>
    ''' The setter both tests and stores. With no equal entry it appends the value and sets
    ''' selectionOK to True; otherwise it leaves the list unchanged and records the entry's position
    ''' for Load. It must run after construction, once the list exists, and before the form is
    ''' shown.
    ''' </summary>
    Public WriteOnly Property nouvelleSelection() As CoteSelection
        Set(ByVal value As CoteSelection)
            Dim i As Integer
            mnouvelleSelection = value

            mselectionOK = True
            i = 0
            For Each cote As CoteSelection In mesSelections
                ' i is increased before the test, so idxSelection is 1-based; a match with the
                ' third entry gives 3, which Load turns into tab index 2.
                i += 1
                ' Equality uses only date, time, league, match and sign; odds and bookmaker are
                ' ignored, so selecting the same sign again with new odds keeps the stored entry
                ' as it was.
                If (cote.DateMatch = mnouvelleSelection.DateMatch) AndAlso _
                (cote.HeureMatch = mnouvelleSelection.HeureMatch) AndAlso _
                (cote.Ligue = mnouvelleSelection.Ligue) AndAlso _
                (cote.Match = mnouvelleSelection.Match) AndAlso _
                (cote.typeCoteS = mnouvelleSelection.typeCoteS) Then
                    mselectionOK = False 'selection deja existante
                    idxSelection = i
                    Exit For
                End If
            Next

            If mselectionOK Then
                mesSelections.Add(mnouvelleSelection)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reports the outcome of the last assignment to nouvelleSelection; before any assignment it is
    ''' False.
    ''' </summary>
    Public ReadOnly Property selectionOK() As Boolean
        Get
            Return mselectionOK
        End Get
    End Property

    ' ***************************************************************************
    Public Sub New()

        InitializeComponent()
        ' Mono's preview has a toolbar whose Print button (Tag 0) prints nothing, and it leaves the
        ' document printing into the preview: this prints on the printer, as .NET's button does.
        ' .NET's preview has no ToolBar, so this adds nothing there.
        For Each tb As ToolBar In PrintPreviewDialog1.Controls.OfType(Of ToolBar)()
            ' Handles every toolbar found among the preview dialog's controls; when there is none
            ' the loop body never runs.
            AddHandler tb.ButtonClick, Sub(s, ev)
                                           ' Only the button tagged "0" is handled here; the other
                                           ' toolbar buttons keep their own behaviour.
                                           If CStr(ev.Button.Tag) <> "0" Then Return
                                           ' A StandardPrintController sends pages to the printer
                                           ' rather than to the preview. PrintPage then runs again
                                           ' from the start, which is why it resets nb when nb
                                           ' already equals the list count.
                                           PrintPreviewDialog1.Document.PrintController = New System.Drawing.Printing.StandardPrintController
                                           PrintPreviewDialog1.Document.Print()
                                       End Sub
        Next

        ' Read List data file.
        Dim reader As New XmlSerializer(GetType(List(Of CoteSelection)))
        ' With no saved file yet the list starts empty; FormClosing creates the file on the first
        ' close.
        If File.Exists(Application.UserAppDataPath & "\ms.xml") Then
            Using fluxLecture As StreamReader = New StreamReader( _
               Application.UserAppDataPath & "\ms.xml")
                ' TryCast gives Nothing instead of throwing if the XML does not hold this list
                ' type. Folder and file name must match those used in FormClosing.
                mesSelections = TryCast(reader.Deserialize(fluxLecture), List(Of CoteSelection))
            End Using
        Else
            mesSelections = New List(Of CoteSelection)
        End If

    End Sub
    ' *************************************************************************
    Private Sub frmMesSelections_FormClosing(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Write List to data file.
        Dim writer As New XmlSerializer(GetType(List(Of CoteSelection)))
        ' The StreamWriter truncates and rewrites ms.xml with the current list, so deletions made
        ' with btnSupprimer are saved as well.
        Using fluxEcriture As System.IO.StreamWriter = New System.IO.StreamWriter( _
            Application.UserAppDataPath & "\ms.xml")
            writer.Serialize(fluxEcriture, mesSelections)
        End Using

        ' After these lines the list is gone, so this instance cannot be fed, shown or printed
        ' again; a new instance reloads from the file.
        mnouvelleSelection = Nothing
        mesSelections.Clear()
        mesSelections = Nothing

    End Sub
    ' *************************************************************************
    Private Sub frmMesSelections_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Tab captions are 1-based positions, the same numbering used by idxSelection and by the
        ' printed table.
        Dim i As Integer = 0
        For Each cote As CoteSelection In mesSelections
            i += 1

            Dim match As String

            Dim etq_date, etq_heure, etq_ligue, etq_1, etq_sign, etq_x, etq_2, etq_moyenne, etq_meilleurebmk As Label


            Dim tbcpage As New TabPage
            tbcpage.Text = i.ToString

            ' *******************************************************************
            etq_date = New Label
            etq_date.Text = cote.DateMatch.ToString
            ' Setting Parent adds the label to the tab page. AutoSize makes Width follow the text,
            ' so the next label can be placed right after it.
            etq_date.Parent = tbcpage
            etq_date.AutoSize = True
            etq_date.Top = 8

            ' *******************************************************************
            etq_ligue = New Label
            etq_ligue.Text = cote.Ligue
            etq_ligue.Parent = tbcpage
            etq_ligue.AutoSize = True
            etq_ligue.Top = 8
            ' The league sits on the first row after the date, with an 8-pixel gap.
            etq_ligue.Left = etq_date.Left + etq_date.Width + 8

            ' *******************************************************************
            etq_heure = New Label
            etq_heure.Text = cote.HeureMatch
            etq_heure.Parent = tbcpage
            etq_heure.AutoSize = True
            etq_heure.Top = etq_date.Top + etq_date.Height + 4

            ' *******************************************************************
            match = cote.Match
            Dim tb() As String
            ' Teams are split on " - " when present, otherwise on a bare hyphen; "Home - Away" and
            ' "Home-Away" both give "Home" and "Away" after Trim. A Match with no hyphen gives a
            ' one-element array, and tb(1) throws.
            If match.Contains(" - ") Then
                tb = Split(match, " - ")
            Else
                tb = Split(match, "-")
            End If

            etq_1 = New Label
            etq_1.Text = tb(0).Trim
            etq_1.Parent = tbcpage
            etq_1.AutoSize = True
            etq_1.Top = etq_heure.Top
            etq_1.Left = etq_heure.Left + etq_heure.Width + 8

            ' *******************************************************************
            etq_x = New Label
            etq_x.Text = "-"
            etq_x.AutoSize = True
            etq_x.Parent = tbcpage
            etq_x.Left = etq_1.Left + etq_1.Width
            etq_x.Top = etq_1.Top

            ' *******************************************************************
            etq_2 = New Label
            etq_2.Text = tb(1).Trim
            etq_2.AutoSize = True
            etq_2.Parent = tbcpage
            etq_2.Left = etq_x.Left + etq_x.Width
            etq_2.Top = etq_1.Top

            ' *******************************************************************
            etq_sign = New Label
            etq_sign.Text = "Signe :"
            etq_sign.AutoSize = True
            etq_sign.Parent = tbcpage
            etq_sign.Left = etq_heure.Left
            etq_sign.Top = etq_1.Top + etq_1.Height + 4

            ' *******************************************************************
            etq_moyenne = New Label
            ' The sign sets both the text shown and which team label is bolded; X bolds neither. A
            ' typeCoteS outside the three names leaves the sign label empty.
            Select Case cote.typeCoteS
                Case typeCote.cote1.ToString
                    etq_moyenne.Text = "1"
                    etq_1.Font = New Font(etq_1.Font, FontStyle.Bold)

                Case typeCote.coteX.ToString
                    etq_moyenne.Text = "X"
                Case typeCote.cote2.ToString
                    etq_moyenne.Text = "2"
                    etq_2.Font = New Font(etq_2.Font, FontStyle.Bold)
            End Select


            etq_moyenne.AutoSize = True
            etq_moyenne.Parent = tbcpage
            ' Values sit in a fixed column at x = 92, so they line up under each other beside
            ' their captions.
            etq_moyenne.Left = 92
            etq_moyenne.Top = etq_sign.Top

            ' Bolding a team widens its auto-sized label, so the dash and the second team are
            ' placed again from the new widths; without this they would overlap.
            etq_x.Left = etq_1.Left + etq_1.Width
            etq_2.Left = etq_x.Left + etq_x.Width

            ' *******************************************************************
            Dim etq_cotem As New Label
            etq_cotem.Text = "Cote Moyenne :"
            etq_cotem.AutoSize = True
            etq_cotem.Parent = tbcpage
            etq_cotem.Left = etq_heure.Left
            etq_cotem.Top = etq_sign.Top + etq_sign.Height + 4

            ' *******************************************************************
            Dim etq_moyencote As New Label
            etq_moyencote.Text = cote.valeurCote
            etq_moyencote.AutoSize = True
            etq_moyencote.Parent = tbcpage
            etq_moyencote.Left = 92
            etq_moyencote.Top = etq_cotem.Top


            ' ****************************
            Dim etq_mbcote As New Label
            etq_mbcote.Text = "Meilleure Cote :"
            etq_mbcote.AutoSize = True
            etq_mbcote.Parent = tbcpage
            etq_mbcote.Left = etq_heure.Left
            etq_mbcote.Top = etq_cotem.Top + etq_cotem.Height + 4

            ' ********************************
            Dim etq_moyenbest As New Label
            etq_moyenbest.Text = cote.bestCote
            etq_moyenbest.AutoSize = True
            etq_moyenbest.Parent = tbcpage
            etq_moyenbest.Left = 92
            etq_moyenbest.Top = etq_mbcote.Top


            ' *******************************************************************
            etq_meilleurebmk = New Label
            etq_meilleurebmk.Text = "Bookmaker Meilleure Cote :"
            etq_meilleurebmk.AutoSize = True
            etq_meilleurebmk.Parent = tbcpage
            ' The bookmaker caption follows the best-odds value on the same row, since the width
            ' of that value varies.
            etq_meilleurebmk.Left = etq_moyenbest.Left + etq_moyenbest.Width + 4
            etq_meilleurebmk.Top = etq_moyenbest.Top

            ' *******************************************************************
            Dim etq_meilleurbmk As New Label
            etq_meilleurbmk.Text = cote.bestBmk
            etq_meilleurbmk.AutoSize = True
            etq_meilleurbmk.Parent = tbcpage
            etq_meilleurbmk.Left = etq_meilleurebmk.Left + etq_meilleurebmk.Width + 4
            etq_meilleurbmk.Top = etq_meilleurebmk.Top

            ' *******************************************************************

            Me.tbcCotesSelections.TabPages.Add(tbcpage)
        Next

        ' By default the last tab is shown, which is the entry the setter has just appended.
        If Me.tbcCotesSelections.TabCount > 0 Then
            Me.tbcCotesSelections.SelectTab(Me.tbcCotesSelections.TabCount - 1)
        End If

        ' If the setter found an existing entry, that entry's tab is shown instead; idxSelection
        ' is 1-based, hence the minus one.
        If idxSelection > 0 Then
            Me.tbcCotesSelections.SelectTab(idxSelection - 1)
        End If

    End Sub
    ' *************************************************************************
    Private Sub btnSupprimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSupprimer.Click
        ' With no tab there is nothing to delete, and SelectedIndex would be -1.
        If Me.tbcCotesSelections.TabCount <= 0 Then
            Return
        End If

        ' The tab index equals the list index because both were built in the same order and are
        ' always removed together.
        Dim idx As Integer = Me.tbcCotesSelections.SelectedIndex

        ' supprimer de la liste
        mesSelections.RemoveAt(idx)

        ' supprimer l'element 
        Me.tbcCotesSelections.TabPages.RemoveAt(idx)

        ' Captions after the removed tab shift down by one. Deleting tab "2" from "1","2","3"
        ' leaves "1","2", where the former third tab is renamed "2".
        For k As Integer = idx To Me.tbcCotesSelections.TabCount - 1
            Me.tbcCotesSelections.TabPages(k).Text = (k + 1).ToString
        Next

        ' selectionner un autre element
        If idx >= 1 Then
            ' The previous tab is selected, or the new first tab when the first one was removed.
            idx -= 1
        End If

        If Me.tbcCotesSelections.TabCount > 0 Then
            Me.tbcCotesSelections.SelectTab(idx)
        End If
    End Sub
    ' ************************************************************************
    Private Sub btnFermer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFermer.Click
        Me.Close()
    End Sub
    ' ************************************************************************
    Private Sub btnImprimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimer.Click

        ' PrintPage reads mesSelections(nb) without checking, so an empty list must not reach it.
        If mesSelections.Count = 0 Then Return

        Dim doc As New System.Drawing.Printing.PrintDocument()
        doc.DefaultPageSettings.Landscape = True
        ' Margins are in hundredths of an inch, so 50 is half an inch on each side.
        doc.DefaultPageSettings.Margins.Top = 50
        doc.DefaultPageSettings.Margins.Left = 50
        doc.DefaultPageSettings.Margins.Bottom = 50
        doc.DefaultPageSettings.Margins.Right = 50

        ' Each print run starts from the first selection.
        nb = 0
        ' Each click creates a new document, so this handler is attached once to it.
        AddHandler doc.PrintPage, AddressOf PrintDocument1_PrintPage


        ' Showing the dialog renders every page once through PrintPage, which leaves nb equal to
        ' the list count.
        PrintPreviewDialog1.Document = doc
        PrintPreviewDialog1.ShowDialog()

    End Sub

    ''' <summary>
    ''' Draws one landscape page: a title, a two-line header box, then rows from position nb until
    ''' the page or the list ends, followed by column rules and a frame. It sets HasMorePages so the
    ''' print loop calls it again for the rows left. Column x offsets are cumulative widths measured
    ''' in the monospaced body font.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage


        ' *******************************************************
        ' Declaration-instantiation des variables
        ' *******************************************************
        Dim chp As Char = "a"c
        Dim fontTitre As New Font("Agency FB", 20, FontStyle.Bold Or FontStyle.Italic) ' fonte pour le titre
        ' The title height pushes the whole table down below the title.
        Dim lineHeightTitre As Single = fontTitre.GetHeight(e.Graphics)
        e.Graphics.DrawString("Mes Sélections en cours", fontTitre, Brushes.RoyalBlue, e.MarginBounds.Left, e.MarginBounds.Top)


        ' font pour le corps du texte
        Dim fontCorps As New Font("Courier New", 10, FontStyle.Bold)


        ' *******************************************************
        ' Calcul de la longueur maximale par champ.
        ' *******************************************************

        Dim ch_num As Single = 0
        ' Each ch_ value is the x offset, from the left margin, where a column ends; each one adds
        ' a measured width to the previous one.
        Dim ch_date As Single = 0
        Dim ch_time As Single = 0
        Dim ch_country As Single = 0
        Dim ch_teams As Single = 0
        Dim ch_sign As Single = 0
        Dim ch_odd As Single = 0
        Dim ch_bestodd As Single = 0
        Dim ch_bmk As Single = 0


        Dim Line As String


        Dim ColumnString As String
        Dim strFormat As New StringFormat()

        ' This format is used only for measuring.
        strFormat.Alignment = StringAlignment.Near
        strFormat.LineAlignment = StringAlignment.Center
        strFormat.Trimming = StringTrimming.None

        ColumnString = "N°".PadRight(3)

        ' "N°" is padded with 'a' rather than spaces because MeasureString ignores trailing spaces
        ' by default; a visible padding character makes the full three cells count.
        ch_num = e.Graphics.MeasureString("N°".PadRight(3, chp), fontCorps, New Point(e.MarginBounds.Left, e.MarginBounds.Top + _
                                Convert.ToInt32(lineHeightTitre)), strFormat).Width
        ' Single-word headers are drawn half a line lower, so they sit centred in the two-line
        ' header box.
        e.Graphics.DrawString(ColumnString, fontCorps, Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) / 2)



        ColumnString += "Date".PadRight(11)


        ' The same trick: 10 padded characters plus "a" measure as 11, matching the 11-character
        ' field drawn. In Courier New every character has the same width, so the columns follow
        ' the counts 3, 11, 6, 23, 37, 6, 8 and 10.
        ch_date = ch_num + e.Graphics.MeasureString("Date".PadRight(10) + "a", fontCorps, New Point(e.MarginBounds.Left, _
                         e.MarginBounds.Top + Convert.ToInt32(lineHeightTitre)), strFormat).Width
        e.Graphics.DrawString("Date".PadRight(11), fontCorps, Brushes.Black, e.MarginBounds.Left + ch_num, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) / 2)

        ColumnString += "Heure".PadRight(6)

        ch_time = ch_date + e.Graphics.MeasureString("Heure".PadRight(5) + "a", fontCorps, New Point(e.MarginBounds.Left, _
                         e.MarginBounds.Top + Convert.ToInt32(lineHeightTitre)), strFormat).Width
        e.Graphics.DrawString("Heure".PadRight(6), fontCorps, Brushes.Black, e.MarginBounds.Left + ch_date, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) / 2)

        ColumnString += "Compétition".PadRight(23)


        ch_country = ch_time + e.Graphics.MeasureString("Compétition".PadRight(22) + "a", fontCorps, New Point(e.MarginBounds.Left, _
                         e.MarginBounds.Top + Convert.ToInt32(lineHeightTitre)), strFormat).Width
        e.Graphics.DrawString("Compétition".PadRight(23), fontCorps, Brushes.Black, e.MarginBounds.Left + ch_time, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) / 2)

        ColumnString += "Match".PadRight(37)


        ch_teams = ch_country + e.Graphics.MeasureString("Match".PadRight(36) + "a", fontCorps, New Point(e.MarginBounds.Left, _
                         e.MarginBounds.Top + Convert.ToInt32(lineHeightTitre)), strFormat).Width
        e.Graphics.DrawString("Match".PadRight(37), fontCorps, Brushes.Black, e.MarginBounds.Left + ch_country, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) / 2)


        ColumnString += "Signe".PadRight(6)

        ch_sign = ch_teams + e.Graphics.MeasureString("Signe".PadRight(5) + "a", fontCorps, New Point(e.MarginBounds.Left, _
                         e.MarginBounds.Top + Convert.ToInt32(lineHeightTitre)), strFormat).Width
        e.Graphics.DrawString("Signe".PadRight(6), fontCorps, Brushes.Black, e.MarginBounds.Left + ch_teams, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) / 2)


        ColumnString = "Cote".PadRight(8)

        ch_odd = ch_sign + e.Graphics.MeasureString("Cote".PadRight(7) + "a", fontCorps, New Point(e.MarginBounds.Left, _
                         e.MarginBounds.Top + Convert.ToInt32(lineHeightTitre)), strFormat).Width
        ' The last three columns have two-line headers, with the first line at the top of the box
        ' and the second one line lower.
        e.Graphics.DrawString("Cote".PadRight(8), fontCorps, Brushes.Black, e.MarginBounds.Left + ch_sign, e.MarginBounds.Top + lineHeightTitre)


        ColumnString += "Meilleure".PadRight(10)

        ch_bestodd = ch_odd + e.Graphics.MeasureString("Meilleure".PadRight(9) + "a", fontCorps, New Point(e.MarginBounds.Left, _
                         e.MarginBounds.Top + Convert.ToInt32(lineHeightTitre)), strFormat).Width
        e.Graphics.DrawString("Meilleure".PadRight(10), fontCorps, Brushes.Black, e.MarginBounds.Left + ch_odd, e.MarginBounds.Top + lineHeightTitre)

        ColumnString += "Bookmaker".PadRight(16)

        e.Graphics.DrawString("Bookmaker".PadRight(16), fontCorps, Brushes.Black, e.MarginBounds.Left + ch_bestodd, e.MarginBounds.Top + lineHeightTitre)

        ColumnString = "Moyenne".PadRight(8)

        e.Graphics.DrawString("Moyenne".PadRight(8), fontCorps, Brushes.Black, e.MarginBounds.Left + ch_sign, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics))


        ColumnString += "Cote".PadRight(10)

        e.Graphics.DrawString("Cote".PadRight(10), fontCorps, Brushes.Black, e.MarginBounds.Left + ch_odd, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics))

        ColumnString += "Meilleure Cote".PadRight(16)
        e.Graphics.DrawString("Meilleure Cote".PadRight(16), fontCorps, Brushes.Black, e.MarginBounds.Left + ch_bestodd, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics))


        ' The header box is exactly two body lines tall and starts right under the title.
        e.Graphics.DrawRectangle(Pens.Black, New Rectangle(e.MarginBounds.Left, e.MarginBounds.Top + Convert.ToInt32(lineHeightTitre), e.MarginBounds.Width, Convert.ToInt32(2 * fontCorps.GetHeight(e.Graphics))))

        ' *******************************************************
        ' Calcul du nombre de lignes par page
        ' *******************************************************

        Dim linesByPage As Single = (e.MarginBounds.Height - lineHeightTitre - 2 * fontCorps.GetHeight(e.Graphics)) / fontCorps.GetHeight(e.Graphics)


        ' cpt counts the body lines used on this page. A row is drawn at y = top + title height +
        ' h + h·cpt after cpt is increased, so the first row (cpt = 1) lands just under the
        ' two-line header.
        Dim cpt As Integer = 0
        ' nb equals the count when an earlier pass, such as the preview, has finished; a second
        ' pass, such as printing from the preview toolbar, restarts from the first selection.
        If nb = mesSelections.Count Then
            nb = 0
        End If

        ' *******************************************************
        ' Ecrire chaque ligne
        ' *******************************************************

        While cpt < linesByPage

            Dim cote As CoteSelection = mesSelections(nb)

            ' A selection whose lines would pass the bottom margin moves to the next page.
            Dim nbLignes As Integer = 1
            ' A bookmaker name takes one line up to 15 characters, two up to 29 and three beyond
            ' that, matching the wrapping done further down.
            If cote.bestBmk.Length > 15 Then nbLignes += 1
            If cote.bestBmk.Length > 29 Then nbLignes += 1
            ' An entry that would pass linesByPage waits for the next page unless it is the first
            ' on the page; that exception keeps a page from coming out empty and the printing from
            ' looping forever. For example, with linesByPage 30.4, cpt 29 and a 20-character
            ' bookmaker needing 2 lines, 31 > 30.4, so the page ends.
            If cpt > 0 AndAlso cpt + nbLignes > linesByPage Then
                Exit While
            End If

            cpt += 1

            ' print numero de la selection
            nb += 1
            ' nb was advanced just before, so the printed number is 1-based and the cursor already
            ' points past this entry.
            Line = nb.ToString.PadRight(3)
            e.Graphics.DrawString((nb.ToString.PadRight(3)), fontCorps, Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) + fontCorps.GetHeight(e.Graphics) * cpt)


            ' print date  
            Line += cote.DateMatch.PadRight(11)
            e.Graphics.DrawString((cote.DateMatch.PadRight(11)), fontCorps, Brushes.Black, e.MarginBounds.Left + ch_num, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) + fontCorps.GetHeight(e.Graphics) * cpt)

            ' print heure
            Line += cote.HeureMatch.PadRight(6)
            e.Graphics.DrawString((cote.HeureMatch.PadRight(6)), fontCorps, Brushes.Black, e.MarginBounds.Left + ch_date, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) + fontCorps.GetHeight(e.Graphics) * cpt)

            ' print country/competition
            Line += cote.Ligue.PadRight(24)
            e.Graphics.DrawString((cote.Ligue.PadRight(24)), fontCorps, Brushes.Black, e.MarginBounds.Left + ch_time, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) + fontCorps.GetHeight(e.Graphics) * cpt)

            ' print teams
            Line += cote.Match.PadRight(40)
            e.Graphics.DrawString((cote.Match.PadRight(40)), fontCorps, Brushes.Black, e.MarginBounds.Left + ch_country, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) + fontCorps.GetHeight(e.Graphics) * cpt)

            Select Case cote.typeCoteS
                Case typeCote.cote1.ToString
                    ' Line is replaced by the sign alone, so the draw below prints only the sign
                    ' in its column.
                    Line = "1".PadRight(6)
                Case typeCote.coteX.ToString
                    Line = "X".PadRight(6)
                Case typeCote.cote2.ToString
                    Line = "2".PadRight(6)
            End Select

            e.Graphics.DrawString(Line, fontCorps, Brushes.Black, e.MarginBounds.Left + ch_teams, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) + fontCorps.GetHeight(e.Graphics) * cpt)

            Line += cote.valeurCote.PadRight(8)
            e.Graphics.DrawString((cote.valeurCote.PadRight(8)), fontCorps, Brushes.Black, e.MarginBounds.Left + ch_sign, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) + fontCorps.GetHeight(e.Graphics) * cpt)

            ' print best odd
            e.Graphics.DrawString((cote.bestCote.PadRight(10)), fontCorps, Brushes.Black, e.MarginBounds.Left + ch_odd, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) + fontCorps.GetHeight(e.Graphics) * cpt)

            ' From the second row on, a rule is drawn at the top of the current row; the first
            ' row's top edge is the bottom of the header box.
            If cpt > 1 Then
                e.Graphics.DrawLine(Pens.Black, e.MarginBounds.Left, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) + fontCorps.GetHeight(e.Graphics) * cpt, e.MarginBounds.Left + e.MarginBounds.Width, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) + fontCorps.GetHeight(e.Graphics) * cpt)
            End If

            ' print bookmaker
            If cote.bestBmk.Length > 15 Then
                ' Long names wrap at fixed cut points: characters 0–13, then 14–28, then 29
                ' onward. A 20-character name prints 14 characters and then 6 on the next line.
                ' Each extra line increases cpt, which moves the following rows and rules down.
                e.Graphics.DrawString((cote.bestBmk.Substring(0, 14)), fontCorps, Brushes.Black, e.MarginBounds.Left + ch_bestodd, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) + fontCorps.GetHeight(e.Graphics) * cpt)
                cpt += 1
                e.Graphics.DrawString((cote.bestBmk.Substring(14, Math.Min(15, cote.bestBmk.Length - 14)).PadRight(15)), fontCorps, Brushes.Black, e.MarginBounds.Left + ch_bestodd, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) + fontCorps.GetHeight(e.Graphics) * cpt)
                If cote.bestBmk.Length > 29 Then
                    cpt += 1
                    e.Graphics.DrawString(cote.bestBmk.Substring(29, cote.bestBmk.Length - 29).PadRight(15), fontCorps, Brushes.Black, e.MarginBounds.Left + ch_bestodd, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) + fontCorps.GetHeight(e.Graphics) * cpt)
                End If
            Else
                e.Graphics.DrawString((cote.bestBmk.PadRight(15)), fontCorps, Brushes.Black, e.MarginBounds.Left + ch_bestodd, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) + fontCorps.GetHeight(e.Graphics) * cpt)

            End If

            ' Stopping here leaves nb equal to the count, which is what the reset at the top and
            ' the HasMorePages test expect.
            If nb >= mesSelections.Count Then
                Exit While
            End If


        End While

        ' Column rules run from the header top to the bottom of the last row drawn, top + title +
        ' h + (cpt + 1)·h.
        e.Graphics.DrawLine(Pens.Black, e.MarginBounds.Left + ch_num, e.MarginBounds.Top + Convert.ToInt32(lineHeightTitre), e.MarginBounds.Left + ch_num, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) + (cpt + 1) * fontCorps.GetHeight(e.Graphics))

        e.Graphics.DrawLine(Pens.Black, e.MarginBounds.Left + ch_date, e.MarginBounds.Top + Convert.ToInt32(lineHeightTitre), e.MarginBounds.Left + ch_date, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) + (cpt + 1) * fontCorps.GetHeight(e.Graphics))


        e.Graphics.DrawLine(Pens.Black, e.MarginBounds.Left + ch_time, e.MarginBounds.Top + Convert.ToInt32(lineHeightTitre), e.MarginBounds.Left + ch_time, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) + (cpt + 1) * fontCorps.GetHeight(e.Graphics))


        e.Graphics.DrawLine(Pens.Black, e.MarginBounds.Left + ch_country, e.MarginBounds.Top + Convert.ToInt32(lineHeightTitre), e.MarginBounds.Left + ch_country, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) + (cpt + 1) * fontCorps.GetHeight(e.Graphics))


        e.Graphics.DrawLine(Pens.Black, e.MarginBounds.Left + ch_teams, e.MarginBounds.Top + Convert.ToInt32(lineHeightTitre), e.MarginBounds.Left + ch_teams, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) + (cpt + 1) * fontCorps.GetHeight(e.Graphics))


        e.Graphics.DrawLine(Pens.Black, e.MarginBounds.Left + ch_sign, e.MarginBounds.Top + Convert.ToInt32(lineHeightTitre), e.MarginBounds.Left + ch_sign, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) + (cpt + 1) * fontCorps.GetHeight(e.Graphics))

        e.Graphics.DrawLine(Pens.Black, e.MarginBounds.Left + ch_odd, e.MarginBounds.Top + Convert.ToInt32(lineHeightTitre), e.MarginBounds.Left + ch_odd, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) + (cpt + 1) * fontCorps.GetHeight(e.Graphics))

        e.Graphics.DrawLine(Pens.Black, e.MarginBounds.Left + ch_bestodd, e.MarginBounds.Top + Convert.ToInt32(lineHeightTitre), e.MarginBounds.Left + ch_bestodd, e.MarginBounds.Top + lineHeightTitre + fontCorps.GetHeight(e.Graphics) + (cpt + 1) * fontCorps.GetHeight(e.Graphics))

        ' The body frame starts under the header, two lines below the title, and is cpt lines
        ' tall, so it closes the table at the same height as the column rules.
        e.Graphics.DrawRectangle(Pens.Black, New Rectangle(e.MarginBounds.Left, e.MarginBounds.Top + Convert.ToInt32(lineHeightTitre + fontCorps.GetHeight(e.Graphics) + fontCorps.GetHeight(e.Graphics)), e.MarginBounds.Width, Convert.ToInt32(cpt * fontCorps.GetHeight(e.Graphics))))


        ' The fonts and the format are created anew on each page, so they are released before the
        ' method returns.
        fontTitre.Dispose()
        fontCorps.Dispose()
        strFormat.Dispose()

        ' *******************************************************
        ' Pagination
        ' *******************************************************
        If nb < mesSelections.Count Then
            ' True makes the print loop call PrintPage again, which continues from nb.
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If

    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        ' The help topic key comes from the button's Tag, which must be set for ToString to
        ' succeed.
        clsConst.showHelp(Me, Me.btnHelp.Tag.ToString)
    End Sub
End Class
