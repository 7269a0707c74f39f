Imports System.Configuration

''' <summary>
''' Base of the tests: points the program's settings at the stand-ins named in this test project's
''' settings file (App.config, userSettings of PrinoNex.My.MySettings). Mono's settings provider reads
''' the entry program's file, which a test run does not have, so the values are applied here.
''' </summary>
Public MustInherit Class ProgramTest

    Shared Sub New()
        Dim config = ConfigurationManager.OpenExeConfiguration(GetType(ProgramTest).Assembly.Location)
        Dim section = CType(config.GetSection("userSettings/PrinoNex.My.MySettings"), ClientSettingsSection)
        For Each element As SettingElement In section.Settings
            PrinoNex.My.MySettings.Default(element.Name) = element.Value.ValueXml.InnerText
        Next
    End Sub

End Class
