''' <summary>
''' Main window: the start checks (licence, installation date, age, version), the buttons that open
''' the program's windows with the one clsUser of the program, and the monthly reports.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' Set in Load and handed to each window the buttons open, so those windows share this one user
    ''' object; it stays Nothing if the licence check closes the form.
    ''' </summary>
    Public curUser As clsUser

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Licence : sans activation, le programme s'arrête
        If Not New clsLicenseKey().IsValid() Then
            ' Closing inside Load ends the main form before it is shown, and Exit Sub stops the
            ' rest of Load from running on a closing form.
            Me.Close()
            Exit Sub
        End If

        'Date d'installation, point de départ de la période d'essai
        If My.Settings.DateInstall = Date.MinValue Then My.Settings.DateInstall = Date.Today

        curUser = New clsUser
        curUser.initTrace()

        'Contrôle de l'âge, sauf si la date de naissance est enregistrée
        If Not (My.Settings.SaveDateBirthUser AndAlso My.Settings.DateBirthUser <> Date.MinValue) Then
            ' The age check is skipped only when a birth date is both marked as saved and actually
            ' set; any result other than OK closes the program.
            Using frm As New frmCheck
                frm.curUser = curUser
                frm.showPanel(True)
                If frm.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                    Me.Close()
                    Exit Sub
                End If
            End Using
        End If

        'Rapports mensuels
        For i As Integer = 1 To 12
            ' Year 2000 only supplies a valid date, and "MMMM" gives the month name in the current
            ' culture, so index 0 is January.
            cboMois.Items.Add(New Date(2000, i, 1).ToString("MMMM"))
        Next
        cboMois.SelectedIndex = Date.Today.Month - 1
        nudAnnee.Maximum = Date.Today.Year
        nudAnnee.Value = Date.Today.Year
        cboRapport.SelectedIndex = 0
        If My.Settings.RMAuto Then
            ' For example, if this runs on 10 March and the last run was 20 February, February is
            ' preselected and announced. Any run earlier in March skips this.
            If My.Settings.DateLastRM < New Date(Date.Today.Year, Date.Today.Month, 1) Then
                Dim moisPrec As Date = Date.Today.AddMonths(-1)
                cboMois.SelectedIndex = moisPrec.Month - 1
                nudAnnee.Value = moisPrec.Year
                lblRMInfo.Text = "Les rapports mensuels de " & moisPrec.ToString("MMMM yyyy") & " sont disponibles."
            End If
            ' Written on each start while RMAuto is set, so the notice appears only on the first
            ' start of a month.
            My.Settings.DateLastRM = Date.Today
        End If

        clsConst.testVersion()
    End Sub

    Private Sub btnCalculateurs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculateurs.Click
        Dim frm As New frmContainer
        frm.curUser = curUser
        frm.Show()
    End Sub

    Private Sub btnCompte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompte.Click
        Using frm As New frmCompte
            frm.curUser = curUser
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btnConnexion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnexion.Click
        Using frm As New frmConnexion
            frm.curUser = curUser
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btnConditions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConditions.Click
        Using frm As New frmConditionsUtilisations
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btnVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVersion.Click
        clsConst.testVersion(True)
    End Sub

    Private Sub btnAfficherRM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAfficherRM.Click
        ' SelectedIndex 0 to 11 becomes "01" to "12", and the year is padded to four digits for
        ' the report lookup.
        Dim mois As String = (cboMois.SelectedIndex + 1).ToString("00")
        Dim annee As String = nudAnnee.Value.ToString("0000")
        ' International reports need the location attestation, as the daily lists do.
        If rbtINT.Checked AndAlso Not (My.Settings.InternationalLocationAttestation AndAlso My.Settings.SaveInternationalLocationAttestation) Then
            Using frmCheckInt As New frmCheck
                frmCheckInt.curUser = curUser
                frmCheckInt.showPanel(False)
                ' Leaving here still passes through the end of Using, so the check form is
                ' disposed.
                If frmCheckInt.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            End Using
        End If
        Select Case cboRapport.SelectedIndex
            Case 0 'Surebets
                ' Shown modeless and not disposed here, so several report windows can stay open at
                ' once.
                Dim frm As New frmCotes
                frm.curUser = curUser
                frm.AfficheRM(mois, annee, rbtFR.Checked)
                frm.Show()
            Case 1, 2 'Pronostics DNB ou DC
                Dim frm As New frmPronostics
                frm.curUser = curUser
                frm.AfficheRM(If(cboRapport.SelectedIndex = 1, "DNB", "DC"), mois, annee, rbtFR.Checked)
                frm.Show()
            Case Else 'Matches : F, HO, HA ou B
                Dim frm As New frmMatchesEtScores
                frm.curUser = curUser
                ' Report indexes 3 to 6 map to F, HO, HA and B. For example, index 5 gives "HA".
                frm.AfficheRM((New String() {"F", "HO", "HA", "B"})(cboRapport.SelectedIndex - 3), mois, annee, If(rbtFR.Checked, "FR", "INT"))
                frm.Show()
        End Select
    End Sub

End Class
