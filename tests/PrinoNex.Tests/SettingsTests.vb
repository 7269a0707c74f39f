''' <summary>
''' Saves and reloads the settings as they stand and checks that two values read back unchanged.
''' </summary>
Public Class SettingsTests
    Inherits ProgramTest

    <Fact>
    Public Sub SettingsLeftAtTheirDefaults_AreSavedAsTheyStand()
        Dim s = PrinoNex.My.MySettings.Default
        s.Save()
        s.Reload()
        Assert.Equal("1", s.LastIdBanniereCalculateurs)
        Assert.Equal("127.0.0.1:2121", s.ServeurFtpC)
    End Sub

End Class
