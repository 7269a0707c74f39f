''' <summary>
''' Shows modal frmMessageBox dialogs and returns their dialog result as an Integer. showMessage
''' picks its text from one of the four code constants. The two download-failure codes share a
''' three-line explanation and each adds its own last cause and advice. The version codes replace
''' that text with a short notice and set typeMessage to 1; for a new version, strInfoMsg becomes
''' the link target. show displays any given text, and every dialog is made TopMost before
''' ShowDialog.
''' </summary>
Public Class clsMessageBox

    Public Const msgConnectionProblem As String = "0"
    Public Const msgDownloadProblem As String = "1"
    Public Const msgNewVersion As String = "2"
    Public Const msgVersion As String = "3"

    Public Shared Function showMessage(ByVal idMsg As String, Optional ByVal strInfoMsg As String = "") As Integer
        Dim iReturn As Integer = 0

        Dim frm As New frmMessageBox
        Dim userMessage As String = String.Empty

        userMessage = " DrataFen ne peut pas télécharger les données." + Environment.NewLine
        userMessage = userMessage + "Ce problème peut avoir différentes causes, notamment :" + Environment.NewLine
        userMessage = userMessage + " - La connexion Internet a été momentanément perdue." + Environment.NewLine

        ' An idMsg that matches no constant still shows the shared download-failure lines, with no
        ' final cause.
        Select Case (idMsg)
            Case msgConnectionProblem
                userMessage = userMessage + " - Vous n'avez pas de connexion Internet." + Environment.NewLine + "Veuillez y remédier puis réessayer."
            Case msgDownloadProblem
                userMessage = userMessage + " - Le serveur Web distant est temporairement indisponible." + Environment.NewLine + "Veuillez réessayer dans quelques instants."
            Case msgNewVersion
                userMessage = String.Empty
                userMessage = "Une nouvelle version de l'application est disponible."
                frm.linktext = "Téléchargez-la maintenant !"
                frm.linkurl = strInfoMsg
                frm.typeMessage = 1
            Case msgVersion
                userMessage = String.Empty
                userMessage = "Vous disposez déjà de la dernière version !"
                frm.typeMessage = 1
        End Select

        frm.TopMost = True
        frm.message = userMessage
        iReturn = frm.ShowDialog()

        Return iReturn

    End Function

    Public Shared Function show(ByVal strMessage As String) As Integer
        Dim iReturn As Integer = 0
        Dim frm As New frmMessageBox

        frm.TopMost = True
        frm.message = strMessage
        iReturn = frm.ShowDialog

        Return iReturn
    End Function
End Class
