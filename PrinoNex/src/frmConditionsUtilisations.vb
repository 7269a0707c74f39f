''' <summary>
''' Displays a window that fills its rich text box from condut.rtf in the program folder when
''' loaded, hands clicked links on as web addresses, and closes on its button.
''' </summary>
Public Class frmConditionsUtilisations

    Private Sub btnFermer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFermer.Click
        Me.Close()
    End Sub

    Private Sub rtbCU_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles rtbCU.LinkClicked
        clsConst.OpenUrl("http://" & e.LinkText)
    End Sub

    Private Sub frmConditionsUtilisations_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        rtbCU.LoadFile(My.Application.Info.DirectoryPath & "\condut.rtf")
    End Sub
End Class
