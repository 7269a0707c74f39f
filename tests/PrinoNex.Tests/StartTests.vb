Public Class StartTests
    Inherits ProgramTest

    <Fact>
    Public Sub Activation_RefusesAWrongCodeAndTakesTheShownOne()
        Dim licence As String = Path.Combine(Application.UserAppDataPath, "LicenseKey.txt")
        File.Delete(licence)
        Dim titre As String = Nothing
        Using drv As New ModalDriver
            drv.OnForm(Of frmActivationKey)(Sub(f)
                                                titre = f.Text
                                                f.tbxCodeIEPS.Text = "0"
                                                f.btnValider.PerformClick()
                                            End Sub) _
               .OnMessageBox() _
               .OnForm(Of frmActivationKey)(Sub(f) f.btnAnnuler.PerformClick())
            Assert.False(New clsLicenseKey().IsValid())
            Assert.Equal({"frmActivationKey", "MessageBoxForm", "frmActivationKey"}, drv.Seen)
        End Using
        Assert.False(File.Exists(licence))

        Using drv As New ModalDriver
            drv.OnForm(Of frmActivationKey)(Sub(f)
                                                f.tbxCodeIEPS.Text = titre.Substring("Votre code : ".Length)
                                                f.btnValider.PerformClick()
                                            End Sub)
            Assert.True(New clsLicenseKey().IsValid())
        End Using
        Assert.True(New clsLicenseKey().IsValid())
        File.Delete(licence)
    End Sub

    <Fact>
    Public Sub EveryFormAndImageLoadsItsResources()
        Dim forms() As Type = {GetType(frmActivationKey), GetType(frmAnalyseConfidentielleF), GetType(frmCheck), GetType(frmCompte),
            GetType(frmConditionsUtilisations), GetType(frmConnexion), GetType(frmContainer), GetType(frmCotes), GetType(frmCotesDetails),
            GetType(frmMatchesEtScores), GetType(frmMenuActualitesSports), GetType(frmMesSelections), GetType(frmMessageBox),
            GetType(frmPronosDetails), GetType(frmPronostics), GetType(frmStatistiques), GetType(frmWebControl)}
        For Each t As Type In forms
            Using f As Form = CType(Activator.CreateInstance(t), Form)
                Assert.NotNull(f)
            End Using
        Next
        Using f As New frmResultats(1, 2026)
            Assert.NotNull(f.Icon)
        End Using
        For Each p In GetType(PrinoNex.My.Resources.Resources).GetProperties(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).Where(Function(x) x.PropertyType Is GetType(Bitmap))
            Assert.NotNull(p.GetValue(Nothing))
        Next
    End Sub

End Class
