''' <summary>
''' Saves the rows a list window hands over (DonneesExport: ";" between fields, CRLF between rows)
''' as NomFichier.csv, by default in a folder named NomRepertoireDefaut under the user's documents.
''' </summary>
Public Class frmExportExcel

    Public NomRepertoireDefaut As String
    Public NomFichier As String
    Public DonneesExport As Text.StringBuilder

    Private Sub frmExportExcel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtDossier.Text = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), My.Application.Info.ProductName, NomRepertoireDefaut)
        txtNomFichier.Text = NomFichier
    End Sub

    Private Sub btnParcourir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnParcourir.Click
        fbd.SelectedPath = txtDossier.Text
        If fbd.ShowDialog() = Windows.Forms.DialogResult.OK Then txtDossier.Text = fbd.SelectedPath
    End Sub

    Private Sub btnEnregistrer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnregistrer.Click
        Dim chemin As String = IO.Path.Combine(txtDossier.Text, txtNomFichier.Text & ".csv")
        Try
            IO.Directory.CreateDirectory(txtDossier.Text)
            ' UTF-8 with its byte order mark: Excel then opens the accents as they are.
            IO.File.WriteAllText(chemin, DonneesExport.ToString, New Text.UTF8Encoding(True))
            lblMessage.ForeColor = Color.RoyalBlue
            lblMessage.Text = "Fichier enregistré : " & chemin
            btnAnnuler.Text = "&Fermer"
        Catch ex As Exception
            lblMessage.ForeColor = Color.DarkRed
            lblMessage.Text = "Enregistrement impossible : " & ex.Message
        End Try
    End Sub

    Private Sub btnAnnuler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnuler.Click
        Me.Close()
    End Sub

End Class
