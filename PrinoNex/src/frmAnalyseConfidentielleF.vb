''' <summary>
''' Shows a banner, restoring the last banner id from settings and saving the current one on close.
''' Load enables a timer whose first tick runs the link handler once, so the link action fires by
''' itself after the form appears. Unsubscribed users get the plain http address through
''' clsConst.OpenUrl. Subscribers get a frmWebControl on the login page, and a trace is recorded.
''' curUser must be set before Load, since the handler dereferences it.
''' </summary>
Public Class frmAnalyseConfidentielleF
    Public curUser As clsUser

    Private Sub frmPronostics_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Dim idAds As String = clsBanniere.GetBanniereId(Me.wbAds)
        ' An empty id keeps the previously saved one.
        If Not String.IsNullOrEmpty(idAds) Then
            My.Settings.LastIdBanniereAnalyseConfidentielle = idAds
        End If
    End Sub

    Public Sub New()

        ' Cet appel est requis par le concepteur.
        InitializeComponent()
        ' Ajoutez une initialisation quelconque après l'appel InitializeComponent().

        pcbAdv.Visible = False
        wbAds.Visible = False
        wbAds.DocumentText = String.Empty
        With New clsBanniere(My.Settings.LastIdBanniereAnalyseConfidentielle)
            .LoadBanniere(wbAds, pcbAdv)
        End With
        ' Places the picture box exactly over the browser so both banner forms share one spot.
        pcbAdv.Top = wbAds.Top
        pcbAdv.Left = wbAds.Left

    End Sub

    Private Sub btnFermer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFermer.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        If Not Me.curUser.isProductSubscribed("ALC", True, "") Then
            clsConst.OpenUrl("http://" & Me.LinkLabel1.Text)
            Exit Sub
        End If

        Dim frm As New frmWebControl
        frm.gotoURL("https://" & Me.LinkLabel1.Text & "/membres/connexion", "utilisateur=<USER>&motDePasse=<PASSWORD>")
        frm.Show()
        ' Only drops the local reference; the shown form stays open.
        frm = Nothing

        Me.curUser.mktTrace("ALC", "")
    End Sub

    Private Sub frmAnalyseConfidentielleF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.tmr.Enabled = True
    End Sub

    Private Sub tmr_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmr.Tick
        ' Disabled first so the handler runs on one tick only.
        Me.tmr.Enabled = False
        Me.LinkLabel1_LinkClicked(Nothing, Nothing)
    End Sub
End Class
