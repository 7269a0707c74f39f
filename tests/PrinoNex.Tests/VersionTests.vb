''' <summary>
''' Tests the version check against the FTP folder under stubs: the check tests run the button's
''' logic through CheckVersion, and renaming the installer to a higher version makes it offer an
''' update.
''' </summary>
Public Class VersionTests
    Inherits ProgramTest

    ''' <summary>
    ''' Five parent steps up from the test binaries' folder reach the folder that holds stubs.
    ''' </summary>
    Private Shared ReadOnly versionFolder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "stubs", "ftp", "httpdocs", "software", "prinonex")

    <Fact>
    Public Sub FtpListing_GivesCleanNamesSortedAfterTheEmptyEntry()
        Dim s = PrinoNex.My.MySettings.Default
        Assert.Equal({"", "1.0.0.0.msi", "help_v1.0.0.0.chm"}, clsDataFiles.GetFTPFilesList("ftp://" & s.ServeurFtpC & "/httpdocs/software/prinonex/", s.UserFtpC, s.PwdFtpC, ""))
    End Sub

    <Fact>
    Public Sub VersionCheck_SaysTheVersionIsTheLatest()
        Assert.Equal("Vous disposez déjà de la dernière version !|", CheckVersion())
    End Sub

    <Fact>
    Public Sub VersionCheck_OffersTheNewerVersion()
        ' The Finally moves the file back so other tests still find 1.0.0.0.msi.
        File.Move(Path.Combine(versionFolder, "1.0.0.0.msi"), Path.Combine(versionFolder, "9.9.9.9.msi"))
        Try
            Assert.Equal("Une nouvelle version de l'application est disponible.|http://files.example/software/prinonex/PrinoNex_setup.msi", CheckVersion())
        Finally
            File.Move(Path.Combine(versionFolder, "9.9.9.9.msi"), Path.Combine(versionFolder, "1.0.0.0.msi"))
        End Try
    End Sub

    ''' <summary>Runs the button's version check; returns the message box's text and link.</summary>
    Private Shared Function CheckVersion() As String
        Dim shown As String = Nothing
        Using drv As New ModalDriver
            ' Each form opened during the check is closed so the modal call returns; only a
            ' frmMessageBox's text and link are kept, joined by "|".
            drv.OnForm(Of Form)(Sub(f)
                                    Dim box = TryCast(f, frmMessageBox)
                                    If box IsNot Nothing Then shown = box.message & "|" & box.linkurl
                                    f.Close()
                                End Sub)
            clsConst.testVersion(True)
        End Using
        Return shown
    End Function

End Class
