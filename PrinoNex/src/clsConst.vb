Imports System.Net
Imports System.Xml

Public Class clsConst

    Public Const pronoHome As String = "HA Home 0"
    Public Const pronoAway As String = "HA Away 0"

    'Choix best cote et best bmk odds
    Public Const idxBestFavori = 0
    Public Const idxBestBmkFavori = 1
    Public Const idxBestX = 2
    Public Const idxBestBmkX = 3
    Public Const idxRateDNBFavori = 4
    Public Const idxRateDNBX = 5

    Public Const pdtCotesPronostics As String = "CPR"
    Public Const pdtAnalyseConfidentielle As String = "ALC"
    Public Const pdtCotesPronosticsAnalyse As String = "CPA"


    ''' <summary>
    ''' Builds the outline with DefineRoundedRectangle, fills it with a vertical gradient from col1
    ''' at the top to col2 at the bottom only when neither colour is empty, then draws the border
    ''' with p. The path is created and disposed here; g and p stay with the caller.
    ''' </summary>
    Public Shared Sub DrawRoundedRectangle(ByVal g As Graphics, ByVal p As Pen, ByVal x As Single, ByVal y As Single, ByVal width As Single, ByVal height As Single, ByVal radius As Single, ByVal col1 As Color, ByVal col2 As Color)

        Dim mPath As Drawing2D.GraphicsPath = DefineRoundedRectangle(x, y, width, height, radius)

        If col1 <> Nothing AndAlso col2 <> Nothing Then
            Using br As New Drawing2D.LinearGradientBrush(mPath.GetBounds(), col1, col2, Drawing2D.LinearGradientMode.Vertical), rgn As New Region(mPath)
                g.FillRegion(br, rgn)
            End Using
        End If

        ' Drawn after the fill so the gradient does not cover the border.
        g.DrawPath(p, mPath)
        mPath.Dispose()

    End Sub

    ''' <summary>
    ''' Define a path containing the outline of a rounded rectangle
    ''' </summary>
    Public Shared Function DefineRoundedRectangle(ByVal x As Single, ByVal y As Single, ByVal width As Single, ByVal height As Single, ByVal radius As Single) As Drawing2D.GraphicsPath

        'create a path that starts out at point 1

        Dim path As New Drawing2D.GraphicsPath()

        'create a line to point 2, 2a

        path.AddLine(x + radius, y, x + width - (radius * 2), y)

        'create an arc to point 3

        path.AddArc(x + width - (radius * 2), y, (radius * 2), (radius * 2), 270, 90)

        'create an arc to point 4 

        path.AddArc(x + width - (radius * 2), y + height - (radius * 2), (radius * 2), _
                       (radius * 2), 0, 90)

        'create a line to point 5 

        path.AddLine(x + width - (radius * 2), y + height, x + radius, y + height)

        'create an arc to point 6 

        path.AddArc(x, y + height - (radius * 2), (radius * 2), (radius * 2), 90, 90)

        'create an arc to point 7 

        path.AddArc(x, y, (radius * 2), (radius * 2), 180, 90)

        ' GraphicsPath joins each added line or arc to the previous one with a straight segment,
        ' and closing links the last one back to the start, giving one closed outline that Region
        ' and FillRegion can fill. Each corner arc sits in a square of side 2 × radius.
        path.CloseFigure()
        Return path

    End Function

    ''' <summary>
    ''' keyword holds two parts split on '|': the first names the online help page, the second the
    ''' local help index keyword. With a network, it first offers to replace the local help file
    ''' with a newer remote one, then opens the online page; without one, it opens the local file at
    ''' that keyword.
    ''' </summary>
    Public Shared Sub showHelp(ByVal parentForm As Form, ByVal keyword As String)

        Dim kwdArr As String() = keyword.Split("|"c)

        'Recherche le chm sur le ftp et le télécharge s'il est plus récent
        If My.Computer.Network.IsAvailable Then
            Try
                ' Only the entry at index 1 of the listing is treated as the help file to compare.
                Dim ftpHelpFiles As String() = clsDataFiles.GetFTPFilesList("ftp://files.example/httpdocs/software/prinonex/", "FTP_USER", "FTP_PASSWORD", "help*.chm")
                If ftpHelpFiles.Length > 0 Then
                    Dim helpFileName As String = ftpHelpFiles(1)
                    If Not String.IsNullOrEmpty(helpFileName) AndAlso helpFileName.IndexOfAny(System.IO.Path.GetInvalidFileNameChars()) = -1 Then
                        ' The seven characters from index 6 of the name are the version; it is
                        ' compared with the stored setting as text, not numerically.
                        Dim helpFileVersion As String = helpFileName.Substring(6, 7)
                        If helpFileVersion > My.Settings.HelpFileVersion.ToString Then
                            Dim answ As DialogResult = MessageBox.Show("Un fichier aide plus récent existe. Voulez-vous le télécharger et remplacer l'ancien?", My.Application.Info.ProductName, MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                            If answ = Windows.Forms.DialogResult.Yes Then
                                ' Downloads under the remote name, deletes the old help.chm,
                                ' renames the new file into its place and only then stores the
                                ' version, so a failure part way leaves the previous version
                                ' recorded and the error is shown by the Catch.
                                My.Computer.Network.DownloadFile("ftp://files.example/httpdocs/software/prinonex/" + ftpHelpFiles(1), Application.UserAppDataPath + "\" + ftpHelpFiles(1), "FTP_USER", "FTP_PASSWORD")
                                System.IO.File.Delete(Application.UserAppDataPath + "\help.chm")
                                Rename(Application.UserAppDataPath + "\" + ftpHelpFiles(1), Application.UserAppDataPath + "\help.chm")
                                My.Settings.HelpFileVersion = helpFileVersion
                            ElseIf answ = Windows.Forms.DialogResult.Cancel Then
                                ' Cancel leaves without opening any help; No skips the download
                                ' but still opens the online page, as does an error caught below.
                                Exit Sub
                            End If
                        End If
                    End If
                End If
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try

            'Affiche la page web de l'aide en ligne
            OpenUrl("http://help.example/help_bcp/help.htm?" + kwdArr(0) + ".html")
        Else
            'Affiche l'aide contextuelle du bcp
            Help.ShowHelp(parentForm, Application.UserAppDataPath + "\help.chm", HelpNavigator.KeywordIndex, kwdArr(1))
        End If
    End Sub

    ''' <summary>
    ''' Opens an address in the browser. On Linux, Mono's Process.Start(url) throws a Win32Exception
    ''' instead of handing the address to xdg-open, so there xdg-open is started by name.
    ''' </summary>
    Public Shared Sub OpenUrl(ByVal url As String)
        Try
            Process.Start(url)
        Catch ex As System.ComponentModel.Win32Exception When Environment.OSVersion.Platform = PlatformID.Unix
            ' The address is wrapped in double quotes so xdg-open receives it as one argument even
            ' when it contains spaces.
            Process.Start("xdg-open", """" & url & """")
        End Try
    End Sub

    ''' <summary>
    ''' Maps each upper-cased code from an entry's first child to the text between the first pair of
    ''' quotes in its second child, e.g. abc "X" def yields X. Duplicate codes keep the first entry.
    ''' Any failure is shown and whatever was collected so far, possibly nothing, is returned.
    ''' </summary>
    Public Shared Function getBmkLinks() As Hashtable

        Dim bmkLinks As New Hashtable

        Try
            Dim url As String = My.Settings.ServeurBanniere + "/ws/getbmklinks.php"
            Dim wReq As WebRequest
            Dim wRes As WebResponse
            wReq = System.Net.WebRequest.Create(url)
            wRes = wReq.GetResponse

            Dim xmlDoc As New XmlDocument
            ' A Nothing resolver keeps the reader from fetching external DTDs or entities while
            ' loading.
            xmlDoc.Load(New XmlTextReader(wRes.GetResponseStream) With {.XmlResolver = Nothing})
            wRes.Close()

            For Each xdn As XmlNode In xmlDoc.DocumentElement.ChildNodes
                Dim bkmCode As String = xdn.ChildNodes(0).InnerText.ToUpper
                If Not bmkLinks.ContainsKey(bkmCode) Then
                    Dim bmkAffLinkUrl As String = xdn.ChildNodes(1).InnerText
                    ' A double quote is looked for first, a single one only if none exists; with
                    ' neither, pos is -1 and Substring(0) keeps the whole text. A closing quote at
                    ' position 0 means an empty value, which pos > 0 rejects.
                    Dim pos As Integer = bmkAffLinkUrl.IndexOf("""")
                    If pos = -1 Then
                        pos = bmkAffLinkUrl.IndexOf("'")
                    End If
                    bmkAffLinkUrl = bmkAffLinkUrl.Substring(pos + 1)
                    pos = bmkAffLinkUrl.IndexOf("""")
                    If pos = -1 Then
                        pos = bmkAffLinkUrl.IndexOf("'")
                    End If
                    If pos > 0 Then
                        bmkAffLinkUrl = bmkAffLinkUrl.Substring(0, pos)
                        bmkLinks.Add(bkmCode, bmkAffLinkUrl)
                    End If
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

        Return bmkLinks

    End Function

    ''' <summary>
    ''' The entry at index 1 of the remote listing, minus its last four characters, is read as a
    ''' version. If newer than the running one, the new-version message shows with the installer
    ''' address, the .exe installer on PlatformID.Win32Windows and the .msi otherwise; if not, a
    ''' message appears only when buttonTest is True. Without a network nothing happens.
    ''' </summary>
    Public Shared Sub testVersion(Optional buttonTest As Boolean = False)
        If My.Computer.Network.IsAvailable Then
            Try
                Dim listVersions() As String = clsDataFiles.GetFTPFilesList("ftp://files.example/httpdocs/software/prinonex/", "FTP_USER", "FTP_PASSWORD", "")
                If listVersions.Length > 0 Then
                    Dim strVersion As String = listVersions(1)
                    Dim newVer As String = strVersion.Substring(0, strVersion.Length - 4)
                    ' Version compares component by component as numbers; a name that is not a
                    ' valid version makes New Version throw, which the Catch shows.
                    If New Version(newVer) > My.Application.Info.Version Then
                        Dim setupFileName As String = "PrinoNex_setup.msi"
                        If Environment.OSVersion.Platform = PlatformID.Win32Windows Then
                            setupFileName = "PrinoNex_setupW98.exe"
                        End If
                        clsMessageBox.showMessage(clsMessageBox.msgNewVersion, "http://files.example/software/prinonex/" + setupFileName)
                    ElseIf buttonTest Then
                        clsMessageBox.showMessage(clsMessageBox.msgVersion, "")
                    End If
                End If
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try
        End If

    End Sub

End Class
