''' <summary>
''' Shows ten calculator buttons, marks each whose product the user has subscribed to, and opens the
''' chosen calculator in the parent container. Each button's Tag, split on "|", gives the calculator
''' type, product code and category. curUser and frmParent must be set before the form loads or a
''' button is clicked.
''' </summary>
Public Class frmMenuCalculateur

    Public curUser As clsUser
    Public frmParent As frmContainer

    Private Sub btnAnnuler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnuler.Click
        Me.Close()
    End Sub

    Private Sub btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc1.Click, btnCalc2.Click, btnCalc3.Click, btnCalc4.Click, btnCalc5.Click, btnCalc6.Click, btnCalc7.Click, btnCalc8.Click, btnCalc9.Click, btnCalc10.Click
        ' The button tag reads "calculator type|product code|category", as in the sports-news menu.
        Dim tag() As String = CType(sender, Button).Tag.ToString.Split("|"c)
        ' Only a subscribed product opens the calculator. The category field is appended to the
        ' shop page path passed along. The form closes either way.
        If curUser.isProductSubscribed(tag(1), False, "/index.php?option=com_virtuemart&page=shop.browse&category_id=" & tag(2)) Then
            ' The type field must convert to a Byte (0 to 255), or CByte throws.
            frmParent.InitControls(CByte(tag(0)), tag(1))
            frmParent.AfficheCalculateur()
        End If
        Me.Close()
    End Sub

    Private Sub frmMenuCalculateur_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Compte le nombre de licences actives :
        Dim nb As Integer = 0
        Dim btns() As Button = {btnCalc1, btnCalc2, btnCalc3, btnCalc4, btnCalc5, btnCalc6, btnCalc7, btnCalc8, btnCalc9, btnCalc10}
        Dim pcbs() As PictureBox = {pcbCalc1, pcbCalc2, pcbCalc3, pcbCalc4, pcbCalc5, pcbCalc6, pcbCalc7, pcbCalc8, pcbCalc9, pcbCalc10}
        For i As Integer = 0 To btns.Length - 1
            If curUser.isProductSubscribed(Split(btns(i).Tag.ToString, "|")(1), True, "") Then
                pcbs(i).Image = My.Resources.active16x16bis
                nb += 1
            End If
        Next
        ' The licence notice and shop link stay hidden only when all ten calculators are active.
        pcbActive.Visible = (nb <> btns.Length)
        lblLicence1.Visible = (nb <> btns.Length)
        lblLicence2.Visible = (nb <> btns.Length)
        lblLicence3.Visible = (nb <> btns.Length)
        lklBoutique.Visible = (nb <> btns.Length)
    End Sub

    Private Sub lklBoutique_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lklBoutique.LinkClicked
        ' The link label's own text is used as the address.
        clsConst.OpenUrl(lklBoutique.Text)
    End Sub

End Class
