Namespace My

  Partial Friend Class MyApplication

    Public Sub New()
      MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
      Me.IsSingleInstance = False
      Me.EnableVisualStyles = True
      Me.SaveMySettingsOnExit = True
      Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
      ' Mono's French culture data has the Arabic percent sign (U+066A) where .NET has "%".
      If Globalization.CultureInfo.CurrentCulture.TwoLetterISOLanguageName = "fr" Then
        Dim culture As Globalization.CultureInfo = CType(Globalization.CultureInfo.CurrentCulture.Clone(), Globalization.CultureInfo)
        culture.NumberFormat.PercentSymbol = "%"
        Globalization.CultureInfo.DefaultThreadCurrentCulture = culture
      End If
    End Sub

    Protected Overrides Sub OnCreateMainForm()
      Me.MainForm = Global.PrinoNex.frmMain
    End Sub

  End Class

End Namespace
