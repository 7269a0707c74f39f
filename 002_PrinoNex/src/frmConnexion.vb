Public Class frmConnexion

    Public curUser As clsUser
    Public identification As Boolean

    Private Sub btnConnexion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnexion.Click

    End Sub

    Private Sub lklEnregistrer_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lklEnregistrer.LinkClicked
        ' ServeurBoutique must hold the shop root without a trailing slash, since the registration
        ' path is appended.
        clsConst.OpenUrl(My.Settings.ServeurBoutique & "/index.php?option=com_virtuemart&page=shop.registration&Itemid=1")
    End Sub
End Class
