''' <summary>
''' Shows a message in a dialog that resizes to fit its text and an optional link. Callers set the
''' public fields before showing it, because Load reads them once to pick the icon, size the window
''' and center it.
''' </summary>
Public Class frmMessageBox
    Public message As String
    Public typeMessage As Integer
    Public linktext, linkurl As String

    Private Sub frmMessageBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Select Case typeMessage
            Case 0
                pcbIcon.Image = My.Resources.Noconnection
            Case 1

            Case 2

        End Select

        ' The label's height is read before and after the text is set, so if the label grows with
        ' its text the difference is the extra height needed.
        Dim hauteurAjoutee As Integer = lblMessage.Height
        lblMessage.Text = message
        hauteurAjoutee = lblMessage.Height - hauteurAjoutee
        If Not linktext Is Nothing Then
            lklMessage.Visible = True
            lklMessage.Text = linktext
            ' The link sits directly under the label, and its height adds to the growth.
            lklMessage.Top = lblMessage.Top + lblMessage.Height
            hauteurAjoutee = hauteurAjoutee + lklMessage.Height
        End If
        Me.Height = Me.Height + hauteurAjoutee
        Panel1.Height = Panel1.Height + hauteurAjoutee
        ' Centers the icon on the label, e.g. top 10, height 60, icon 32 gives 10 + (30 - 16) =
        ' 24.
        pcbIcon.Top = lblMessage.Top + Convert.ToInt32(lblMessage.Height / 2 - pcbIcon.Height / 2)
        ' Width is the farther right edge of the label and the shown link, plus a 28-pixel margin.
        Me.Width = Math.Max(lblMessage.Left + lblMessage.Width, If(linktext Is Nothing, 0, lklMessage.Left + lklMessage.Width)) + 28
        Me.StartPosition = FormStartPosition.CenterScreen
        ' Position comes from the primary screen's full bounds.
        Me.Left = Convert.ToInt32(Screen.PrimaryScreen.Bounds.Width / 2 - Me.Width / 2)
        Me.Top = Convert.ToInt32(Screen.PrimaryScreen.Bounds.Height / 2 - Me.Height / 2)
    End Sub

    Private Sub lklMessage_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lklMessage.LinkClicked
        clsConst.OpenUrl(linkurl)
    End Sub
End Class
