''' <summary>
''' Exercises the sign-in, account, age, territory and terms forms by showing each one, filling its
''' controls and clicking its buttons, then checking labels, error texts, DialogResult and the user
''' object. A ModalDriver records each message box shown in Seen, and OnMessageBox is called on it
''' before the click that should raise a box. The tests share state on disk: the saved-login file
''' uinfos.id, which the first test deletes before it starts, and My.MySettings.Default, whose
''' DateInstall is put back and whose two saved flags are set back to False at the end. Continuer
''' needs exactly one TransparentButton2 on the form, because Single throws otherwise, and makes
''' that button visible before clicking it.
''' </summary>
Public Class AccountTests
    Inherits ProgramTest

    <Fact>
    Public Sub SignIn_RefusesAWrongPasswordThenSignsInAndKeepsTheLoginWhenAsked()
        Dim uinfos As String = Path.Combine(Application.UserAppDataPath, "uinfos.id")
        File.Delete(uinfos)
        Dim user As New clsUser
        Using drv As New ModalDriver, frm As New frmConnexion With {.curUser = user}
            frm.Show()
            frm.txtIdentifiant.Text = "jdupont"
            frm.txtPassword.Text = "faux"
            drv.OnMessageBox()
            frm.btnConnexion.PerformClick()
            Assert.Equal({"MessageBoxForm"}, drv.Seen)
            Assert.False(frm.identification)
            Assert.True(String.IsNullOrEmpty(user.userId))
            frm.txtPassword.Text = "motdepasse"
            frm.chkSave.Checked = True
            frm.btnConnexion.PerformClick()
            Assert.True(frm.identification)
            Assert.True(frm.IsDisposed)
        End Using
        Assert.Equal("1", user.userId)
        Assert.Empty(user.subscribedProductsList)
        Assert.Equal("jdupont|940c0f26fd5a30775bb1cbd1f6840398d39bb813", File.ReadAllText(uinfos))

        Using frm As New frmConnexion With {.curUser = New clsUser}
            frm.Show()
            Assert.Equal("jdupont", frm.txtIdentifiant.Text)
            Assert.True(frm.chkSave.Checked)
            frm.chkSave.Checked = False
            frm.btnConnexion.PerformClick()
            Assert.True(frm.identification)
        End Using
        Assert.False(File.Exists(uinfos))

        ' A login holding "+" reaches the server as typed.
        Assert.True(New clsUser With {.userLogin = "j.dupont+pn@mail.example", .userPassword = "motdepasse"}.Connect())
    End Sub

    <Fact>
    Public Sub Account_ShowsTheTrialDaysThenTheSubscribedDaysOfASignedInUser()
        Dim user As New clsUser With {.userLogin = "jdupont", .userPassword = "motdepasse"}
        Dim installation As Date = PrinoNex.My.MySettings.Default.DateInstall
        PrinoNex.My.MySettings.Default.DateInstall = Date.Today.AddDays(-10)
        Using frm As New frmCompte With {.curUser = user}
            frm.Show()
            Assert.Equal("Il vous reste 20 jours d'abonnement.", frm.lblCotes.Text)
            Assert.Equal("Vous avez la gamme complète.", frm.lblRepartiteurs.Text)
        End Using

        PrinoNex.My.MySettings.Default.DateInstall = Date.Today.AddDays(-30)
        Assert.True(user.Connect())
        user.subscribedProductsList.Add(New subscribedProduct With {.productCode = "ALC", .expirationDate = Date.Today.AddDays(12)})
        Using frm As New frmCompte With {.curUser = user}
            frm.Show()
            Assert.Equal("Vous n'avez pas accès.", frm.lblCotes.Text)
            Assert.False(frm.rbtCotes.Enabled)
            Assert.Equal("Il vous reste 12 jours d'abonnement.", frm.lblAnalyseConf.Text)
            Assert.Equal("Vous n'avez pas la gamme complète.", frm.lblRepartiteurs.Text)
        End Using
        PrinoNex.My.MySettings.Default.DateInstall = installation
    End Sub

    <Fact>
    Public Sub AgeCheck_RefusesEachMistakeAndAcceptsEighteenYearsToTheDay()
        Dim user As New clsUser
        user.initTrace()
        Dim majeur As Date = Date.Today.AddYears(-18)
        Using drv As New ModalDriver, frm As New frmCheck With {.curUser = user}
            frm.showPanel(True)
            frm.Show()
            frm.cboDay.SelectedItem = "31"
            frm.cboMonth.SelectedItem = "02"
            drv.OnMessageBox()
            Continuer(frm)
            Assert.Equal({"MessageBoxForm"}, drv.Seen)
            Assert.True(frm.Visible)

            SetDate(frm, majeur)
            frm.txtEmail.Text = "jean.dupont@mail"
            Continuer(frm)
            Assert.Equal("Information obligatoire", frm.ErrorProvider1.GetError(frm.txtFirstName))
            frm.txtFirstName.Text = "Jean"
            Assert.Equal("", frm.ErrorProvider1.GetError(frm.txtFirstName))
            frm.txtLastName.Text = "Dupont"
            Continuer(frm)
            Assert.Equal("Adresse mail non valide", frm.ErrorProvider1.GetError(frm.txtEmail))

            frm.txtEmail.Text = "jean.dupont@mail.example"
            SetDate(frm, majeur.AddDays(1))
            drv.OnMessageBox()
            Continuer(frm)
            Assert.Equal(2, drv.Seen.Count)
            Assert.Equal(DialogResult.Cancel, frm.DialogResult)
            Assert.False(frm.Visible)
        End Using

        Using frm As New frmCheck With {.curUser = user}
            frm.showPanel(True)
            frm.Show()
            SetDate(frm, majeur)
            frm.txtEmail.Text = "jean.dupont@mail.example"
            frm.txtFirstName.Text = "Jean"
            frm.txtLastName.Text = "Dupont"
            frm.chkSaveBirthDate.Checked = True
            Continuer(frm)
            Assert.Equal(DialogResult.OK, frm.DialogResult)
        End Using
        Assert.Equal(majeur, PrinoNex.My.MySettings.Default.DateBirthUser)
        Assert.True(PrinoNex.My.MySettings.Default.SaveDateBirthUser)
        PrinoNex.My.MySettings.Default.SaveDateBirthUser = False
    End Sub

    <Fact>
    Public Sub TerritoryCheck_RefusesWithoutTheAttestationAndSavesItWhenAsked()
        Dim user As New clsUser
        user.initTrace()
        Using drv As New ModalDriver, frm As New frmCheck With {.curUser = user}
            frm.showPanel(False)
            frm.Show()
            drv.OnMessageBox()
            Continuer(frm)
            Assert.Equal({"MessageBoxForm"}, drv.Seen)
            Assert.Equal(DialogResult.Cancel, frm.DialogResult)
        End Using
        Using frm As New frmCheck With {.curUser = user}
            frm.showPanel(False)
            frm.Show()
            frm.chkAttest.Checked = True
            frm.chkSaveAttest.Checked = True
            Continuer(frm)
            Assert.Equal(DialogResult.OK, frm.DialogResult)
        End Using
        Assert.True(PrinoNex.My.MySettings.Default.InternationalLocationAttestation)
        PrinoNex.My.MySettings.Default.InternationalLocationAttestation = False
    End Sub

    <Fact>
    Public Sub Terms_LoadTheFileBesideTheProgram()
        ' A shadow copy of the program (xunit's default) lacks the file that ships beside it.
        Dim conditions As String = Path.Combine(PrinoNex.My.Application.Info.DirectoryPath, "condut.rtf")
        If Not File.Exists(conditions) Then File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "condut.rtf"), conditions)
        Using frm As New frmConditionsUtilisations
            frm.Show()
            Assert.Contains("Conditions générales d'utilisation", frm.rtbCU.Text)
            Assert.Contains("www.shop-demo.example", frm.rtbCU.Text)
        End Using
    End Sub

    ''' <summary>The pointer over CONTINUER shows the check's button; a click on it.</summary>
    Private Shared Sub Continuer(ByVal frm As frmCheck)
        Dim btn As TransparentButton2 = frm.Controls.OfType(Of TransparentButton2).Single()
        btn.Visible = True
        btn.PerformClick()
    End Sub

    Private Shared Sub SetDate(ByVal frm As frmCheck, ByVal d As Date)
        frm.cboDay.SelectedItem = d.Day.ToString("00")
        frm.cboMonth.SelectedItem = d.Month.ToString("00")
        frm.cboYear.SelectedItem = d.Year.ToString
    End Sub

End Class
