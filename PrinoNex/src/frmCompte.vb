' Shows the signed-in user's subscription status on an account form and offers sign-in,
' registration and password-recovery actions. Load creates two hover overlays framing the sign-in
' and registration labels. It then sets per-feature flags either from the user's product
' subscriptions or, with no user id, from a free period counted from the install date. Those flags
' drive the status labels and radio buttons. MouseMove shows one overlay at a time, and Paint
' draws matching gold frames that stay visible underneath.
Imports System.Drawing.Drawing2D

Public Class frmCompte
    Public curUser As clsUser
    Private btnConnecter As TransparentButton2
    Private btnInscription As TransparentButton2
    ''' <summary>
    ''' Drops the form's references to the two overlay buttons once the form is disposed.
    ''' </summary>
    Private Sub frmCompte_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        btnInscription = Nothing
        btnConnecter = Nothing
    End Sub
    Private Sub frmCompte_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These rectangles must match the ones drawn in frmCompte_Paint, or the hover overlay will
        ' not line up with the painted frame; a change here must be copied there.
        btnConnecter = New TransparentButton2(DefineRoundedRectangle(lblSeconnecter.Left - 16, lblSeconnecter.Top - 6, lblSeconnecter.Width + 32, lblInscription.Height + 10, 10), Color.Gold)
        btnInscription = New TransparentButton2(DefineRoundedRectangle(lblInscription.Left - 6, lblInscription.Top - 6, lblInscription.Width + 12, lblInscription.Height + 10, 10), Color.Gold)
        btnConnecter.Text = lblSeconnecter.Text
        btnConnecter.TextAlign = ContentAlignment.MiddleCenter
        AddHandler btnConnecter.Click, AddressOf btnConnecterClick
        ' Overlays start hidden and are shown only by frmCompte_MouseMove while the pointer is
        ' inside them.
        btnConnecter.Visible = False
        Controls.Add(btnConnecter)
        btnInscription.Text = lblCommencer.Text
        btnInscription.TextAlign = ContentAlignment.MiddleCenter
        AddHandler btnInscription.Click, AddressOf btnInscriptionClick
        btnInscription.Visible = False
        Controls.Add(btnInscription)


        'currently as free or not
        Dim hasPronostics As Boolean = False
        Dim hasAnalyseConfidentielle As Boolean = False
        Dim hasCotes As Boolean = False
        Dim hasRepartiteurs As Boolean = False

        lblCotes.Text = "Vous n'avez pas accès."
        lblPronostics.Text = lblCotes.Text
        lblAnalyseConf.Text = lblCotes.Text

        lblRepartiteurs.Text = "Vous n'avez pas la gamme complète."

        ' curUser must be assigned before the form loads. An empty or null userId means only the
        ' free period can grant access.
        If Not String.IsNullOrEmpty(curUser.userId) Then
            If curUser.isProductSubscribed("CPR", True, "") Then
                hasPronostics = True
                hasCotes = True
                ' Days is the whole-day part of the span; e.g. expiry on the 20th viewed on the
                ' 15th gives 5.
                Dim cpr As TimeSpan = curUser.expirationDateSubscription("CPR") - Date.Now.Date
                lblCotes.Text = "Il vous reste " + cpr.Days.ToString + " jours d'abonnement."
                lblPronostics.Text = "Il vous reste " + cpr.Days.ToString + " jours d'abonnement."
            End If
            If curUser.isProductSubscribed("ALC", True, "") Then
                hasAnalyseConfidentielle = True
                Dim alc As TimeSpan = curUser.expirationDateSubscription("ALC") - Date.Now.Date
                lblAnalyseConf.Text = "Il vous reste " + alc.Days.ToString + " jours d'abonnement."
            End If
            ' Checked after the two codes above, so when it is subscribed its remaining days
            ' replace any text they set on the shared labels.
            If curUser.isProductSubscribed("CPA", True, "") Then
                hasPronostics = True
                hasCotes = True
                hasAnalyseConfidentielle = True
                Dim cpa As TimeSpan = curUser.expirationDateSubscription("CPA") - Date.Now.Date
                lblCotes.Text = "Il vous reste " + cpa.Days.ToString + " jours d'abonnement."
                lblPronostics.Text = "Il vous reste " + cpa.Days.ToString + " jours d'abonnement."
                lblAnalyseConf.Text = "Il vous reste " + cpa.Days.ToString + " jours d'abonnement."
            End If
            ' All ten codes are required; missing any one leaves the default "not the full range"
            ' text and hasRepartiteurs stays False.
            If curUser.isProductSubscribed("BC1GR", True, "") AndAlso _
                                curUser.isProductSubscribed("BC1DC", True, "") AndAlso _
                                curUser.isProductSubscribed("BC1G3", True, "") AndAlso _
                                curUser.isProductSubscribed("BC1G2", True, "") AndAlso _
                                curUser.isProductSubscribed("BC1G2R1", True, "") AndAlso _
                                curUser.isProductSubscribed("BC1G1R2", True, "") AndAlso _
                                curUser.isProductSubscribed("BC1GRPM", True, "") AndAlso _
                                curUser.isProductSubscribed("BC1GRPB", True, "") AndAlso _
                                curUser.isProductSubscribed("BC1V", True, "") AndAlso _
                                curUser.isProductSubscribed("BC1GRMB", True, "") Then
                hasRepartiteurs = True
                lblRepartiteurs.Text = "Vous avez la gamme complète."
            End If
        Else
            ' The free period grants every feature. E.g. installed 10 days ago with nbDaysFree =
            ' 15: 10 < 15, and the remaining span is install + 15 − today = 5 days.
            If (Date.Today.Date - My.Settings.DateInstall).Days < curUser.nbDaysFree Then
                Dim cpa As TimeSpan = My.Settings.DateInstall.AddDays(curUser.nbDaysFree) - Date.Now.Date
                hasPronostics = True
                lblCotes.Text = "Il vous reste " + cpa.Days.ToString + " jours d'abonnement."
                hasCotes = True
                lblPronostics.Text = "Il vous reste " + cpa.Days.ToString + " jours d'abonnement."
                hasAnalyseConfidentielle = True
                lblAnalyseConf.Text = "Il vous reste " + cpa.Days.ToString + " jours d'abonnement."
                hasRepartiteurs = True
                lblRepartiteurs.Text = "Vous avez la gamme complète."
            End If
        End If

        ' Each radio button is both checked and enabled only for a granted feature, so the user
        ' cannot change a feature that was not granted.
        rbtCotes.Checked = hasCotes
        rbtCotes.Enabled = hasCotes
        rbtPronostics.Checked = hasPronostics
        rbtPronostics.Enabled = hasPronostics
        rbtAnalyseConf.Checked = hasAnalyseConfidentielle
        rbtAnalyseConf.Enabled = hasAnalyseConfidentielle
        rbtRepartiteurs.Checked = hasRepartiteurs
        rbtRepartiteurs.Enabled = hasRepartiteurs

    End Sub
    ''' <summary>
    ''' All hover state is reset on every move, then only the overlay under the pointer is restored;
    ''' ElseIf keeps at most one highlighted.
    ''' </summary>
    Private Sub frmCompte_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        btnConnecter.Visible = False
        lblSeconnecter.BackColor = Color.Transparent
        btnInscription.Visible = False
        lblInscription.BackColor = Color.Transparent
        Me.Cursor = Cursors.Default
        With e
            ' e.X and e.Y are form coordinates, the same space as the label positions the overlay
            ' regions were built from.
            If btnConnecter.ContainsPoint(.X, .Y) Then
                btnConnecter.Visible = True
                lblSeconnecter.BackColor = btnConnecter.regionBackColor
                Me.Cursor = Cursors.Hand
            ElseIf btnInscription.ContainsPoint(.X, .Y) Then
                btnInscription.Visible = True
                lblInscription.BackColor = btnInscription.regionBackColor
                Me.Cursor = Cursors.Hand
            End If
        End With
    End Sub
    ''' <summary>
    ''' The frames are always painted; the overlays only add the hover look above them.
    ''' </summary>
    Private Sub frmCompte_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        ' The bitmap is a copy of the resource, released by Using after each paint.
        Using goldPen As New Pen(Color.Gold, 2), bmpCouple As New Bitmap(My.Resources.couple_sans_fond)
            DrawRoundedRectangle(e.Graphics, goldPen, lblSeconnecter.Left - 16, lblSeconnecter.Top - 6, lblSeconnecter.Width + 32, lblInscription.Height + 10, 10, Color.WhiteSmoke, Color.Gold)
            DrawRoundedRectangle(e.Graphics, goldPen, lblInscription.Left - 6, lblInscription.Top - 6, lblInscription.Width + 12, lblInscription.Height + 10, 10, Color.WhiteSmoke, Color.Gold)
            e.Graphics.DrawImageUnscaled(bmpCouple, pcbCouple.Left, pcbCouple.Top)
        End Using
    End Sub
    ''' <summary>
    ''' Also attached to btnConnecter.Click in Load, so both the label and its overlay open the
    ''' sign-in page.
    ''' </summary>
    Private Sub btnConnecterClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSeconnecter.Click
        OpenUrl("http://www.prinonex.com/connexion/sidentifier")
    End Sub
    ''' <summary>
    ''' Also attached to btnInscription.Click in Load, so both the label and its overlay start
    ''' registration.
    ''' </summary>
    Private Sub btnInscriptionClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblInscription.Click
        curUser.gotoRegister()
    End Sub
    Private Sub lklOubliMdp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lklOubliMdp.LinkClicked
        curUser.gotoPassword()
    End Sub
End Class
