Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://www.banners.example")>  _
        Public Property ServeurBanniere() As String
            Get
                Return CType(Me("ServeurBanniere"),String)
            End Get
            Set
                Me("ServeurBanniere") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("10")>  _
        Public Property CalculatorValeurMiseDefaut() As String
            Get
                Return CType(Me("CalculatorValeurMiseDefaut"),String)
            End Get
            Set
                Me("CalculatorValeurMiseDefaut") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property LastIdBanniereCalculateurs() As String
            Get
                Return CType(Me("LastIdBanniereCalculateurs"),String)
            End Get
            Set
                Me("LastIdBanniereCalculateurs") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property LastIdBanniereActualitesSports() As String
            Get
                Return CType(Me("LastIdBanniereActualitesSports"),String)
            End Get
            Set
                Me("LastIdBanniereActualitesSports") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("https://www.shop.example/")>  _
        Public Property ServeurBoutique() As String
            Get
                Return CType(Me("ServeurBoutique"),String)
            End Get
            Set
                Me("ServeurBoutique") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property LastIdBanniereMatchsEtScores() As String
            Get
                Return CType(Me("LastIdBanniereMatchsEtScores"),String)
            End Get
            Set
                Me("LastIdBanniereMatchsEtScores") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property LastIdBanniereCotes1() As String
            Get
                Return CType(Me("LastIdBanniereCotes1"),String)
            End Get
            Set
                Me("LastIdBanniereCotes1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property LastIdBanniereCotes2() As String
            Get
                Return CType(Me("LastIdBanniereCotes2"),String)
            End Get
            Set
                Me("LastIdBanniereCotes2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("203.0.113.10")>  _
        Public Property ServeurFtpC() As String
            Get
                Return CType(Me("ServeurFtpC"),String)
            End Get
            Set
                Me("ServeurFtpC") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("ftpuser@files.example")>  _
        Public Property UserFtpC() As String
            Get
                Return CType(Me("UserFtpC"),String)
            End Get
            Set
                Me("UserFtpC") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("YOUR_FTP_PASSWORD")>  _
        Public Property PwdFtpC() As String
            Get
                Return CType(Me("PwdFtpC"),String)
            End Get
            Set
                Me("PwdFtpC") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property LastIdBannierePronostics() As String
            Get
                Return CType(Me("LastIdBannierePronostics"),String)
            End Get
            Set
                Me("LastIdBannierePronostics") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property LastIdBanniereResultats() As String
            Get
                Return CType(Me("LastIdBanniereResultats"),String)
            End Get
            Set
                Me("LastIdBanniereResultats") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property LastIdBanniereStatistiques() As String
            Get
                Return CType(Me("LastIdBanniereStatistiques"),String)
            End Get
            Set
                Me("LastIdBanniereStatistiques") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SaveInfosUser() As Boolean
            Get
                Return CType(Me("SaveInfosUser"),Boolean)
            End Get
            Set
                Me("SaveInfosUser") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property LastIdBanniereAnalyseConfidentielle() As String
            Get
                Return CType(Me("LastIdBanniereAnalyseConfidentielle"),String)
            End Get
            Set
                Me("LastIdBanniereAnalyseConfidentielle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Language() As String
            Get
                Return CType(Me("Language"),String)
            End Get
            Set
                Me("Language") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property RMAuto() As Boolean
            Get
                Return CType(Me("RMAuto"),Boolean)
            End Get
            Set
                Me("RMAuto") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateLastRM() As Date
            Get
                Return CType(Me("DateLastRM"),Date)
            End Get
            Set
                Me("DateLastRM") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateInstall() As Date
            Get
                Return CType(Me("DateInstall"),Date)
            End Get
            Set
                Me("DateInstall") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateBirthUser() As Date
            Get
                Return CType(Me("DateBirthUser"),Date)
            End Get
            Set
                Me("DateBirthUser") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SaveDateBirthUser() As Boolean
            Get
                Return CType(Me("SaveDateBirthUser"),Boolean)
            End Get
            Set
                Me("SaveDateBirthUser") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property InternationalLocationAttestation() As Boolean
            Get
                Return CType(Me("InternationalLocationAttestation"),Boolean)
            End Get
            Set
                Me("InternationalLocationAttestation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SaveInternationalLocationAttestation() As Boolean
            Get
                Return CType(Me("SaveInternationalLocationAttestation"),Boolean)
            End Get
            Set
                Me("SaveInternationalLocationAttestation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1.0.0.0")>  _
        Public Property HelpFileVersion() As String
            Get
                Return CType(Me("HelpFileVersion"),String)
            End Get
            Set
                Me("HelpFileVersion") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.PrinoNex.My.MySettings
            Get
                Return Global.PrinoNex.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
