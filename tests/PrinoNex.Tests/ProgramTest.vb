Imports System.Configuration

''' <summary>
''' Base of the tests: points the program's settings at the stand-ins named in this test project's
''' settings file (App.config, userSettings of PrinoNex.My.MySettings). Mono's settings provider reads
''' the entry program's file, which a test run does not have, so the values are applied here.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Shared Sub New()
        Dim config = ConfigurationManager.OpenExeConfiguration(GetType(ProgramTest).Assembly.Location)
        Dim section = CType(config.GetSection("userSettings/PrinoNex.My.MySettings"), ClientSettingsSection)
        For Each element As SettingElement In section.Settings
            PrinoNex.My.MySettings.Default(element.Name) = element.Value.ValueXml.InnerText
        Next
    End Sub

    ''' <summary>
    ''' After each test, the windows it left behind are finalized while the windows that own them still
    ''' stand, then the open ones are closed: Mono fails on an owned window finalized after its owner.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        GC.Collect()
        GC.WaitForPendingFinalizers()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

End Class
