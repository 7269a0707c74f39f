''' <summary>
''' Asks the user to retype a key that the caller supplies through localKey, which must be set
''' before the form loads because Load shows it in the title and validation compares against it. A
''' match stores the typed text in KeyIEPS and closes the form; a mismatch warns and refocuses the
''' box.
''' </summary>
Public Class frmActivationKey

    Private mKeyIEPS As String
    Private mlocalKey As String

    ReadOnly Property KeyIEPS() As String
        Get
            ' Stays Nothing unless validation succeeded, so callers can tell an accepted key from
            ' a closed dialog.
            Return mKeyIEPS
        End Get
    End Property

    WriteOnly Property localKey() As String
        Set(ByVal value As String)
            mlocalKey = value
        End Set
    End Property

    Private Sub btnValider_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnValider.Click

        ' Exact, case-sensitive comparison.
        If Me.tbxCodeIEPS.Text <> mlocalKey Then
            MessageBox.Show("Le code saisi n'est pas valide. Veuillez le saisir à nouveau.", "Validation code", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.tbxCodeIEPS.Select()
            Exit Sub
        End If

        mKeyIEPS = Me.tbxCodeIEPS.Text
        Me.Close()

    End Sub

    Private Sub frmActivationKey_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Votre code : " & mlocalKey
        Dim toolTip As New ToolTip()
        ' Set up the delays for the ToolTip.
        toolTip.AutoPopDelay = 20000
        ' Set up the ToolTip text for the objects.
        toolTip.SetToolTip(Me, Me.Text)
    End Sub

End Class
