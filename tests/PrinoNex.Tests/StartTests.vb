''' <summary>
''' Drives start-up: the activation key dialog, the age and identity check, the main window's
''' buttons, the International monthly report attestation, and the loading of every form and bitmap
''' resource. Each modal window is answered by a ModalDriver step queued before the action that
''' shows it, and drv.Seen records the order in which those windows appeared, which the tests
''' assert. The licence file in the user's application data folder is deleted first so each run
''' starts unactivated, and attestation settings are reset at the end.
''' </summary>
Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Public Sub Activation_RefusesAWrongCodeAndTakesTheShownOne()
        ' Without this file, clsLicenseKey starts out invalid.
        Dim licence As String = Path.Combine(Application.UserAppDataPath, "LicenseKey.txt")
        File.Delete(licence)
        Dim titre As String = Nothing
        Using drv As New ModalDriver
            ' Three steps run in order: a wrong code is entered, the refusal message box is
            ' closed, and the dialog, shown again, is cancelled. The title is kept because it
            ' carries the code after the prefix Votre code : .
            drv.OnForm(Of frmActivationKey)(Sub(f)
                                                titre = f.Text
                                                f.tbxCodeIEPS.Text = "0"
                                                f.btnValider.PerformClick()
                                            End Sub) _
               .OnMessageBox() _
               .OnForm(Of frmActivationKey)(Sub(f) f.btnAnnuler.PerformClick())
            ' The activation dialog appears during IsValid, and the queued steps answer it while
            ' the call blocks. After the wrong code and the cancel, the key stays invalid and no
            ' licence file is written.
            Assert.False(New clsLicenseKey().IsValid())
            Assert.Equal({"frmActivationKey", "MessageBoxForm", "frmActivationKey"}, drv.Seen)
        End Using
        Assert.False(File.Exists(licence))

        Using drv As New ModalDriver
            drv.OnForm(Of frmActivationKey)(Sub(f)
                                                ' The code taken from the earlier title is accepted.
                                                ' A fresh clsLicenseKey with no steps queued then
                                                ' stays valid, which shows the key was stored.
                                                f.tbxCodeIEPS.Text = titre.Substring("Votre code : ".Length)
                                                f.btnValider.PerformClick()
                                            End Sub)
            Assert.True(New clsLicenseKey().IsValid())
        End Using
        Assert.True(New clsLicenseKey().IsValid())
        File.Delete(licence)
    End Sub

    <Fact>
    Public Sub Start_ActivationThenAgeCheckThenEveryMainButtonOpensItsWindow()
        File.Delete(Path.Combine(Application.UserAppDataPath, "LicenseKey.txt"))
        ' Because the birth date is not saved, frmCheck is asked at start. DateLastRM starts in
        ' the past so the test can see it move to today.
        PrinoNex.My.MySettings.Default.SaveDateBirthUser = False
        PrinoNex.My.MySettings.Default.DateLastRM = New Date(2026, 10, 31)
        Using drv As New ModalDriver
            drv.OnForm(Of frmActivationKey)(Sub(f)
                                                f.tbxCodeIEPS.Text = f.Text.Substring("Votre code : ".Length)
                                                f.btnValider.PerformClick()
                                            End Sub) _
               .OnForm(Of frmCheck)(Sub(f)
                                        f.cboYear.Text = (Date.Today.Year - 30).ToString
                                        f.txtEmail.Text = "joueur@example.org"
                                        f.txtFirstName.Text = "Jean"
                                        f.txtLastName.Text = "Martin"
                                        ModalDriver.Click(f.lblContinue)
                                    End Sub)
            ' Showing frmMain runs activation and then frmCheck, answered by the queued steps. A
            ' birth year thirty years back passes the age check.
            Dim main As New frmMain
            main.Show()
            Assert.NotNull(main.curUser)
            ' The month list selects the previous month: in March, month 2 gives index 1, and in
            ' January, December gives index 11.
            Assert.Equal(Date.Today.AddMonths(-1).Month - 1, main.cboMois.SelectedIndex)
            Assert.StartsWith("Les rapports mensuels de ", main.lblRMInfo.Text)
            Assert.Equal(Date.Today, PrinoNex.My.MySettings.Default.DateLastRM)

            ' Steps are queued in the order the buttons open their windows. The calculators button
            ' opens frmContainer without a step, and the version button shows frmMessageBox.
            drv.OnForm(Of frmCompte)(Sub(f) f.Close()) _
               .OnForm(Of frmConnexion)(Sub(f) f.Close()) _
               .OnForm(Of frmConditionsUtilisations)(Sub(f) f.Close()) _
               .OnForm(Of frmMessageBox)(Sub(f) f.Close())
            main.btnCalculateurs.PerformClick()
            main.btnCompte.PerformClick()
            main.btnConnexion.PerformClick()
            main.btnConditions.PerformClick()
            main.btnVersion.PerformClick()
            Assert.Equal({"frmActivationKey", "frmCheck", "frmCompte", "frmConnexion", "frmConditionsUtilisations", "frmMessageBox"}, drv.Seen)
            Assert.Single(Application.OpenForms.OfType(Of frmContainer))

            ' An International monthly report asks for the territory first: refused, no report;
            ' given and saved, the report opens, and the next one asks nothing.
            PrinoNex.My.MySettings.Default.InternationalLocationAttestation = False
            main.rbtINT.Checked = True
            main.cboMois.SelectedIndex = 10
            main.nudAnnee.Value = 2026
            ' Closing frmCheck without attesting refuses, and no report window opens.
            drv.OnForm(Of frmCheck)(Sub(f) f.Close())
            main.btnAfficherRM.PerformClick()
            Assert.Empty(Application.OpenForms.OfType(Of frmCotes))
            drv.OnForm(Of frmCheck)(Sub(f)
                                        f.chkAttest.Checked = True
                                        f.chkSaveAttest.Checked = True
                                        ModalDriver.Click(f.lblContinue)
                                    End Sub)
            ' Attested and saved, the report opens. The third click asks nothing, so Seen holds 8:
            ' the six windows above plus two frmCheck.
            main.btnAfficherRM.PerformClick()
            Dim rapport As frmCotes = Application.OpenForms.OfType(Of frmCotes).Single()
            Assert.True(ModalDriver.PumpUntil(Function() rapport.dgvCotes.RowCount > 0))
            main.btnAfficherRM.PerformClick()
            Dim suivant As frmCotes = Application.OpenForms.OfType(Of frmCotes).Last()
            Assert.NotSame(rapport, suivant)
            Assert.Equal(8, drv.Seen.Count)
            ' Closed while it downloads, a report shows nothing more.
            drv.OnMessageBox()
            suivant.Close()
            Assert.True(ModalDriver.PumpUntil(Function() Not suivant.bgw.IsBusy))
            Assert.Equal(8, drv.Seen.Count)
            main.Close()
        End Using
        PrinoNex.My.MySettings.Default.SaveInternationalLocationAttestation = False
        PrinoNex.My.MySettings.Default.InternationalLocationAttestation = False
    End Sub

    <Fact>
    Public Sub EveryFormAndImageLoadsItsResources()
        ' Each form is built with its parameterless constructor and disposed, so any resource that
        ' fails to load raises during construction.
        Dim forms() As Type = {GetType(frmActivationKey), GetType(frmAnalyseConfidentielleF), GetType(frmCheck), GetType(frmCompte),
            GetType(frmConditionsUtilisations), GetType(frmConnexion), GetType(frmContainer), GetType(frmCotes), GetType(frmCotesDetails),
            GetType(frmMatchesEtScores), GetType(frmMenuActualitesSports), GetType(frmMesSelections), GetType(frmMessageBox),
            GetType(frmPronosDetails), GetType(frmPronostics), GetType(frmStatistiques), GetType(frmWebControl)}
        For Each t As Type In forms
            Using f As Form = CType(Activator.CreateInstance(t), Form)
                Assert.NotNull(f)
            End Using
        Next
        ' frmResultats is built with a month and year, and its icon must be loaded.
        Using f As New frmResultats(1, 2026)
            Assert.NotNull(f.Icon)
        End Using
        ' Every non-public static Bitmap property of the resources class is read and must return
        ' an image.
        For Each p In GetType(PrinoNex.My.Resources.Resources).GetProperties(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).Where(Function(x) x.PropertyType Is GetType(Bitmap))
            Assert.NotNull(p.GetValue(Nothing))
        Next
    End Sub

End Class
