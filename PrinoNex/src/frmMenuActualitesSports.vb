''' <summary>
''' Menu of five sports-news choices, each button carrying a Tag of the form
''' "choice|productcode|category". On load, SetImage checks the user's subscription for each
''' button's product code, marks subscribed buttons with an icon and counts them. The licence hint
''' and shop link are shown unless all five are subscribed. A click records the choice, opens the
''' matching form (or asks the parent to show live scores) and closes the menu. The advert banner
''' resumes from the last saved id, and that id is saved again on close.
''' </summary>
Public Class frmMenuActualitesSports

    Public curUser As clsUser
    Public frmParent As frmContainer

    ''' <summary>
    ''' 255 means no choice; otherwise it holds the first Tag field of the clicked button, where 1
    ''' to 5 are handled.
    ''' </summary>
    Dim mChoixMenu As Byte
    Dim mProductCode As String
    Dim mProductCategory As String

    Public ReadOnly Property ChoixMenu() As Integer
        Get
            Return mChoixMenu
        End Get
    End Property

    Public ReadOnly Property ProductCode() As String
        Get
            Return mProductCode
        End Get
    End Property

    Public ReadOnly Property ProductCategory() As String
        Get
            Return mProductCategory
        End Get
    End Property

    Private Sub btnAnnuler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnuler.Click
        ' 255 lets the caller reading ChoixMenu tell a cancel from a real choice.
        mChoixMenu = 255
        Me.Close()
    End Sub

    Sub New()

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' Initialise les banniere
        pcbAdv.Visible = False
        wbAds.Visible = False
        wbAds.DocumentText = String.Empty

        Dim PubActualitesSports As New clsBanniere(My.Settings.LastIdBanniereActualitesSports)
        PubActualitesSports.LoadBanniere(wbAds, pcbAdv)
        ' Places the picture box over the browser, so whichever one LoadBanniere shows sits in the
        ' same spot.
        pcbAdv.Top = wbAds.Top
        pcbAdv.Left = wbAds.Left
    End Sub

    ''' <summary>
    ''' Returns the full path of a random .gif in the application folder, or an empty string when
    ''' there is none.
    ''' </summary>
    Function ChoisirImageLocal() As String
        Dim directoryinfo As New System.IO.DirectoryInfo(My.Application.Info.DirectoryPath)
        Dim files() As System.IO.FileInfo = directoryinfo.GetFiles("*.gif")
        Dim result As String = String.Empty
        If files.Length > 0 Then
            ' The seed is only the current millisecond, so there are at most 1000 distinct
            ' sequences.
            Dim nombreAleatoire As New Random(DateTime.Now.Millisecond)
            result = files(nombreAleatoire.Next(0, files.Length)).FullName
            nombreAleatoire = Nothing
        End If
        Return result
    End Function

    Private Sub frmMenuActualitesSports_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        'sauvegarde le choix de la dernière banniere pub choisie.
        Dim lastId As String = clsBanniere.GetBanniereId(wbAds)
        ' An empty id is skipped so the saved banner id is not overwritten.
        If Not String.IsNullOrEmpty(lastId) Then My.Settings.LastIdBanniereActualitesSports = lastId
    End Sub

    Private Sub btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCotes.Click, btnPronostics.Click, btnMatchesEtScores.Click, btnAnalyseConfidentielleFoot.Click, btnLiveScores.Click
        ' retour selon bouton sélectionné : 
        Dim tag() As String = CType(sender, Button).Tag.ToString.Split("|"c)
        mChoixMenu = CByte(tag(0))
        'recuperation du product code ou de l'indice de productcoder
        mProductCode = tag(1)
        mProductCategory = tag(2)
        ' A value outside 1 to 5 opens nothing, but the menu still closes below.
        Select Case mChoixMenu
            Case 1
                'Cotes
                Dim frmCotes As New frmCotes
                frmCotes.curUser = Me.curUser
                frmCotes.Show()
                frmCotes = Nothing
            Case 2

                'Pronostics
                Dim frmPronostics As New frmPronostics
                frmPronostics.curUser = Me.curUser
                frmPronostics.Show()
                frmPronostics = Nothing
            Case 3
                'Verif acces 
                If curUser.isProductSubscribed("MAT", False, "/index.php?option=com_virtuemart&page=shop.browse&category_id=" & mProductCategory) Then

                    'Matches et Scores
                    Dim frmMatchesEtScores As New frmMatchesEtScores
                    frmMatchesEtScores.curUser = Me.curUser
                    frmMatchesEtScores.Show()
                    frmMatchesEtScores = Nothing

                End If
            Case 4
                'Analyse confidentielle Foot
                Dim frmAlc As New frmAnalyseConfidentielleF
                frmAlc.curUser = Me.curUser
                frmAlc.Show()
                frmAlc = Nothing
            Case 5
                ' frmParent must be set by the caller, or this call fails.
                frmParent.AfficheLiveScore()
        End Select
        Me.Close()
    End Sub

    Private Sub SetImage(ByVal btn As Button, ByVal pcb As PictureBox, ByRef nb As Integer)
        ' The Tag first holds the Boolean result for the product code, which is the button's
        ' second Tag field.
        pcb.Tag = curUser.isProductSubscribed(Split(btn.Tag.ToString, "|")(1), True, "")
        If Boolean.Parse(pcb.Tag.ToString) Then
            pcb.Image = My.Resources.active16x16bis
            pcb.Height = pcb.Image.Height
            ' Centres the icon vertically, e.g. button 30 and icon 16 gives Top = btn.Top + 7.
            ' With an odd gap such as 13, 6.5 rounds to even, giving 6.
            pcb.Top = btn.Top + Convert.ToInt32((btn.Height - pcb.Height) / 2)
            ' A subscribed box ends with the Tag "True|". An unsubscribed one keeps False.
            pcb.Tag = pcb.Tag.ToString & "|"
            nb += 1
        End If
    End Sub

    Private Sub frmMenuActualitesSports_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Resets the choice so that closing the menu without a click reports no selection.
        mChoixMenu = 255

        'Compte le nombre de licences actives :
        Dim nb As Integer = 0

        'Cotes
        SetImage(btnCotes, pcbCotes, nb)

        'Pronostics
        SetImage(btnPronostics, pcbPronostics, nb)

        'MatchesEtScores
        SetImage(btnMatchesEtScores, pcbMatchesEtScores, nb)

        'AnalyseConfidentielleFoot
        SetImage(btnAnalyseConfidentielleFoot, pcbAnalyseConfidentielleFoot, nb)

        'LiveScores
        SetImage(btnLiveScores, pcbLiveScores, nb)

        ' nb counts how many of the five products are subscribed.
        pcbActive.Visible = (nb <> 5)
        lblLicence1.Visible = (nb <> 5)
        lblLicence2.Visible = (nb <> 5)
        lblLicence3.Visible = (nb <> 5)
        lklBoutique.Visible = (nb <> 5)

    End Sub

    Private Sub lklBoutique_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lklBoutique.LinkClicked
        ' The link label's own text is used as the URL.
        clsConst.OpenUrl(lklBoutique.Text)
    End Sub
End Class
