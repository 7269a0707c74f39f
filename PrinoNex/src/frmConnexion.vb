''' <summary>
''' Runs a login dialog around curUser, which must be set before the form loads because Load fills
''' the login, password and save box from it. On connect, curUser takes the typed login and any new
''' password; if Connect succeeds, the entries are saved, identification is set and the form closes,
''' otherwise a message is shown.
''' </summary>
Public Class frmConnexion

    Public curUser As clsUser
    ''' <summary>
    ''' Stays False unless Connect succeeded, so callers can check it once the dialog has closed.
    ''' </summary>
    Public identification As Boolean

    Private Sub frmConnexion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        curUser.readUserInfos(txtIdentifiant, txtPassword, chkSave)
    End Sub

    Private Sub btnConnexion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnexion.Click
        curUser.userLogin = txtIdentifiant.Text
        'Un mot de passe saisi remplace celui enregistré
        If txtPassword.Text <> "******" Then
            curUser.userPassword = txtPassword.Text
            curUser.userPasswordSHA1 = String.Empty
        End If
        If curUser.Connect() Then
            ' txtPassword.Text is passed as typed, so it may still be the mask when no new
            ' password was entered.
            curUser.saveUserInfos(chkSave.Checked, txtIdentifiant.Text, txtPassword.Text)
            identification = True
            Close()
        Else
            MessageBox.Show("Identifiant ou mot de passe incorrect.", Text)
        End If
    End Sub

    Private Sub lklEnregistrer_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lklEnregistrer.LinkClicked
        ' ServeurBoutique holds the shop root with its trailing slash, as frmWebControl needs it.
        clsConst.OpenUrl(My.Settings.ServeurBoutique & "index.php?option=com_virtuemart&page=shop.registration&Itemid=1")
    End Sub
End Class
