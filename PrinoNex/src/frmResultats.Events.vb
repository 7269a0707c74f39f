' Shows a results form: the constructor places an advertising banner, chosen from the last banner
' id kept in the settings, in a web browser control or a picture box, and stores the month and
' year it was asked for. On load, the data from fichierDonnees is displayed. The buttons open the
' statistics form for the same user, export the results grid as semicolon-separated text through
' the export dialog, or show help. When the form closes, the banner id currently shown is written
' back to the settings for the next construction.
Partial Public Class frmResultats
    Inherits System.Windows.Forms.Form

    Public Sub New(ByVal moisRM As Integer, ByVal anneeRM As Integer)
        MyBase.New()

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        Me.pnl.Dock = DockStyle.Bottom

        pcbAdv.Visible = False
        wbAds.Visible = False
        wbAds.DocumentText = String.Empty
        Dim b As New clsBanniere(My.Settings.LastIdBanniereResultats)
        b.LoadBanniere(wbAds, pcbAdv)

        ' Both banner controls are put at the same spot, so whichever one ends up showing the
        ' banner appears in the same place.
        pcbAdv.Top = wbAds.Top
        pcbAdv.Left = wbAds.Left

        ' Ajoute toute initialisation après l'appel InitializeComponent().
        tt = New ToolTip
        tt.SetToolTip(btnStatistiques, "Statistiques Générales")

        Me.moisRMResultat = moisRM
        Me.anneeRMResultat = anneeRM
    End Sub

#Region "Propriétés"

#End Region

#Region "Evènements"
    Private Sub btnFermer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFermer.Click
        Me.Close()
    End Sub

    Private Sub frmResultats_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The flag is True only when the constructor got a non-zero year, so New(0, 0) displays
        ' with False.
        AfficheDonnees(fichierDonnees, Me.anneeRMResultat <> 0)
    End Sub
#End Region

#Region "Méthodes"

    Private Sub btnStatistiques_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStatistiques.Click
        Dim s As New frmStatistiques
        s.curUser = Me.curUser
        s.Show()

        s = Nothing
    End Sub


    Private Sub btnExportExcel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExportExcel.Click
        Dim unStringBuilder As New Text.StringBuilder
        ' Ajoute titre col   
        For Each unDataGridViewColumn As DataGridViewColumn In Me.dgvResultats.Columns
            unStringBuilder.Append(unDataGridViewColumn.HeaderText & ";")
        Next
        ' supprime dernier caractere =; (le dernier)
        unStringBuilder.Remove(unStringBuilder.Length - 1, 1)
        unStringBuilder.Append(vbCrLf)
        ' Ajoute contenu datagrid
        For Each unDataGridViewRow As DataGridViewRow In Me.dgvResultats.Rows
            For Each unDataGridViewCell As DataGridViewCell In unDataGridViewRow.Cells
                ' ajout ' comme début pour ne pas laisser interpréter la valeur par Excel
                unStringBuilder.Append("'")
                ' A row whose cells hold 12 and 3 becomes '12;'3 once its trailing semicolon is
                ' removed.
                unStringBuilder.Append(unDataGridViewCell.Value.ToString & ";")
            Next
            ' supprime dernier caractere =; (le dernier)
            unStringBuilder.Remove(unStringBuilder.Length - 1, 1)
            unStringBuilder.Append(vbCrLf)
        Next
        ' enleve dernier retour chariot
        unStringBuilder.Remove(unStringBuilder.Length - vbCrLf.Length, vbCrLf.Length)

        Dim f As New frmExportExcel
        f.NomRepertoireDefaut = "résultats"
        ' Day and month are padded to two digits and the year to four, so day 5 is written as 05.
        f.NomFichier = String.Format(Me.currentSport & " {0:00}-{1:00}-{2:0000}", Me.currentDate.Day, Me.currentDate.Month, Me.currentDate.Year)
        f.DonneesExport = unStringBuilder
        f.Text = "Enregistrer une Liste de Résultats sur votre ordinateur"
        f.lblTitre.Text = "Enregistrer une Liste de Résultats sur votre ordinateur"

        f.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        f.Dispose()
        f = Nothing
    End Sub

    Private Sub btnHelp_Click(sender As Object, e As EventArgs) Handles btnHelp.Click
        clsConst.showHelp(Me, Me.btnHelp.Tag.ToString)
    End Sub

    Private Sub frmResultats_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        Dim idBanniere As String = clsBanniere.GetBanniereId(wbAds)

        ' An empty id leaves the previously saved banner id unchanged.
        If Not String.IsNullOrEmpty(idBanniere) Then
            My.Settings.LastIdBanniereResultats = idBanniere
        End If

        Me.tt = Nothing
    End Sub
#End Region
End Class
