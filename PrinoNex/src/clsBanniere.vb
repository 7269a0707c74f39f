''' <summary>
''' Shows an advertising banner. When the network is available and the first command-line argument
''' isn't "\noads", a WebBrowser loads the configured server's getbanniere.php with the stored last
''' id. Otherwise, or on any error, a random local GIF goes into the PictureBox. Tags set to
''' "LOADED" stop the local image from being loaded twice. GetBanniereId reads the id back from the
''' loaded page.
''' </summary>
Public Class clsBanniere

  Private mLastId As Integer

  Public Sub New(ByVal lastId As String)
    ' Non-numeric text throws here.
    mLastId = Convert.ToInt32(lastId)
  End Sub

  Public Sub LoadBanniere(ByRef wbAds As WebBrowser, ByRef pcb As PictureBox)

    If My.Application.CommandLineArgs.Count > 0 Then
      If My.Application.CommandLineArgs(0) = "\noads" Then
        Exit Sub
      End If
    End If

    Try

      If My.Computer.Network.IsAvailable Then
        Dim Url As String = My.Settings.ServeurBanniere

        If Not Url.EndsWith("/") Then
          Url &= "/"
        End If

        Url &= "ws/getbanniere.php?last_id=" & mLastId
        wbAds.ScriptErrorsSuppressed = True
        wbAds.Navigate(Url)
        wbAds.Visible = True
        wbAds.Tag = "LOADED"
      Else

        ' Throwing sends the offline case to the same local-image fallback as a failed navigation.
        Throw New Exception

      End If

    Catch exaW As Exception

      Try
        If pcb.Tag IsNot Nothing AndAlso pcb.Tag.ToString = "LOADED" Then
          Exit Sub
        End If

        Dim localImgPath As String = String.Empty
        localImgPath = GetImageLocal()

        If Not String.IsNullOrEmpty(localImgPath) Then
          pcb.Image = Image.FromFile(localImgPath)
          pcb.Height = pcb.Image.Height
          pcb.Width = pcb.Image.Width
          pcb.Visible = True
          pcb.Tag = "LOADED"
        End If
      Catch
      End Try

    End Try
  End Sub

  Private Function GetImageLocal() As String
    Dim di As New System.IO.DirectoryInfo(My.Application.Info.DirectoryPath & "\bannieres")
    Dim fis() As System.IO.FileInfo = di.GetFiles("*.gif")
    Dim img As String = String.Empty

    If fis.Length > 0 Then
      Dim r As New Random(DateTime.Now.Millisecond)
      ' Next(1, n + 1) - 1 gives an index from 0 to n - 1; with 3 files, 1..3 maps to 0..2.
      img = fis(r.Next(1, fis.Length + 1) - 1).FullName
      r = Nothing
    End If

    Return img
  End Function

  Public Shared Function GetBanniereId(wb As WebBrowser) As String

    Dim id As String = String.Empty

    Try
      Dim src As String = wb.DocumentText
      Dim idx As Integer = src.IndexOf("<br>Id:")

      If idx > 0 Then
        ' Skips the 7 characters of "<br>Id:" and reads up to the next "<", so "<br>Id:42<" gives
        ' "42". With no later "<", Substring throws and an empty id is returned.
        id = src.Substring(idx + 7, src.IndexOf("<", idx + 7) - (idx + 7))
      End If
    Catch exd As Exception
    End Try

    Return id
  End Function

End Class
