Imports System.IO
Imports System.Net

''' <summary>
''' Shared helpers: FTP listing, timestamp and download calls that each build their own
''' FtpWebRequest from the given credentials, plus a merge of two pipe-delimited text files.
''' </summary>
Public Class clsDataFiles
    ''' <summary>
    ''' Sends NLST for ftpServer + critere, joined with nothing between them, so any '/' must
    ''' already be in one of the two; the reply holds names only, with no sizes or dates.
    ''' </summary>
    Public Shared Function GetFTPFilesList(ByVal ftpServer As String, ByVal ftpUser As String, ByVal ftpPwd As String, ByVal critere As String) As String()
        Dim request As FtpWebRequest = TryCast(WebRequest.Create(ftpServer + critere), FtpWebRequest)
        request.Credentials = New NetworkCredential(ftpUser, ftpPwd)
        ' Both timeouts are in milliseconds: 20000 allows 20 seconds to get the response and 20
        ' seconds for each read or write.
        request.Timeout = 20000
        request.ReadWriteTimeout = 20000
        request.KeepAlive = True
        request.UseBinary = True
        request.Method = WebRequestMethods.Ftp.ListDirectory 'NLST
        Dim response As FtpWebResponse = TryCast(request.GetResponse(), FtpWebResponse)
        Dim responseStream As New StreamReader(response.GetResponseStream())
        ' Names arrive one per CRLF line. When the listing ends with CRLF, the split leaves an
        ' empty element, and the sort below puts it first.
        Dim listing As [String]() = Split(responseStream.ReadToEnd(), vbCrLf)
        responseStream.Close()
        response.Close()
        ' Uses the default culture-aware string comparer, not ordinal order.
        Array.Sort(listing)
        Return listing
    End Function

    ''' <summary>
    ''' Sends MDTM for the file and returns the server's last-modified time; the result is set
    ''' through the function name before the response is closed.
    ''' </summary>
    Public Shared Function GetFTPFileDateTime(ByVal ftpServer As String, ByVal ftpUser As String, ByVal ftpPwd As String, ByVal fileName As String) As DateTime
        Dim request As FtpWebRequest = TryCast(WebRequest.Create(ftpServer + fileName), FtpWebRequest)
        request.Credentials = New NetworkCredential(ftpUser, ftpPwd)
        request.Timeout = 20000
        request.ReadWriteTimeout = 20000
        request.KeepAlive = True
        request.Method = WebRequestMethods.Ftp.GetDateTimestamp
        Dim response As FtpWebResponse = TryCast(request.GetResponse(), FtpWebResponse)
        GetFTPFileDateTime = response.LastModified
        response.Close()
    End Function

    ''' <summary>
    ''' Merges two files whose lines look like 'a|key|...'. It keeps one line per key, the text
    ''' between the first and second '|', then rewrites nomFichierBasketball sorted by the text
    ''' before the second '|'.
    ''' </summary>
    Public Shared Sub MergeBasketballFiles(ByVal nomFichierNBA As String, ByVal nomFichierBasketball As String)

        Cursor.Current = Cursors.WaitCursor

        Dim objTable As New Hashtable

        ' A name equal to the bare app-data folder plus '\' means no file was given, so that input
        ' is skipped.
        If (nomFichierNBA <> Application.UserAppDataPath + "\") Then
            Using fr As New StreamReader(nomFichierNBA)
                Dim strLigne As String = String.Empty
                Dim debSep As Integer = 0, finSep As Integer = 0, Key As String
                If fr.EndOfStream = False Then
                    Do
                        strLigne = fr.ReadLine
                        ' Each line needs at least two '|'. With none, both indexes are -1,
                        ' Substring gets length -1 and throws. Example: 'A|123|x' gives debSep 1,
                        ' finSep 5 and Key '123'.
                        debSep = strLigne.IndexOf("|")
                        finSep = strLigne.IndexOf("|", debSep + 1)
                        Key = strLigne.Substring(debSep + 1, finSep - debSep - 1)
                        ' The NBA file is loaded first, so on a duplicate key its line wins and
                        ' the basketball file's line is dropped.
                        If Not objTable.ContainsKey(Key) Then
                            objTable.Add(Key, strLigne)
                        End If
                    Loop Until fr.EndOfStream
                End If
            End Using
        End If

        If (nomFichierBasketball <> Application.UserAppDataPath + "\") Then
            Using fr As New StreamReader(nomFichierBasketball)
                Dim strLigne As String = String.Empty
                Dim debSep As Integer = 0, finSep As Integer = 0, Key As String
                If fr.EndOfStream = False Then
                    Do
                        strLigne = fr.ReadLine
                        debSep = strLigne.IndexOf("|")
                        finSep = strLigne.IndexOf("|", debSep + 1)
                        Key = strLigne.Substring(debSep + 1, finSep - debSep - 1)
                        If Not objTable.ContainsKey(Key) Then
                            objTable.Add(Key, strLigne)
                        End If
                    Loop Until fr.EndOfStream
                End If
            End Using
        End If

        Dim scrTriee As New Collections.SortedList
        For Each Key As String In objTable.Keys
            Dim str As String = String.Empty
            Dim pos As Integer = 0
            str = objTable(Key).ToString
            pos = str.IndexOf("|")
            pos = str.IndexOf("|", pos + 1)
            ' The sort key is the line up to the second '|', e.g. 'A|123' for 'A|123|x'. The
            ' middle field is already unique and the first field holds no '|', so these keys
            ' cannot collide in SortedList.Add.
            scrTriee.Add(str.Substring(0, pos), str)
        Next

        'Enregistrement du fichier
        Using fw As New StreamWriter(File.Create(nomFichierBasketball))
            ' The writer above truncates nomFichierBasketball. That is harmless even when it is a
            ' source, because both inputs were fully read and closed first.
            For i As Integer = 0 To scrTriee.Count - 1
                fw.WriteLine(scrTriee.GetByIndex(i))
            Next
        End Using

        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Downloads through a StreamReader, so the content is decoded as text and written back with
    ''' StreamWriter's UTF-8 default; this suits text files, not arbitrary binary data.
    ''' </summary>
    Public Shared Sub GetFTPFile(ByVal ftpServer As String, ByVal ftpUser As String, ByVal ftpPwd As String, ByVal fileName As String, ByVal localFileName As String)
        Dim request As FtpWebRequest = TryCast(WebRequest.Create(ftpServer + fileName), FtpWebRequest)
        request.Credentials = New NetworkCredential(ftpUser, ftpPwd)
        request.Timeout = 20000
        request.ReadWriteTimeout = 20000
        request.KeepAlive = True
        request.UseBinary = True
        request.Method = WebRequestMethods.Ftp.DownloadFile ' RETR
        Using response As FtpWebResponse = TryCast(request.GetResponse(), FtpWebResponse)
            Using responseStream As New StreamReader(response.GetResponseStream())
                Using fw As New StreamWriter(File.Create(localFileName))
                    fw.Write(responseStream.ReadToEnd())
                End Using
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Sends the same RETR request as the overload above but returns the decoded text instead of
    ''' writing a file; the Return value replaces the String.Empty assignment.
    ''' </summary>
    Public Shared Function GetFTPFile(ByVal ftpServer As String, ByVal ftpUser As String, ByVal ftpPwd As String, ByVal fileName As String) As String
        Dim request As FtpWebRequest = TryCast(WebRequest.Create(ftpServer + fileName), FtpWebRequest)
        request.Credentials = New NetworkCredential(ftpUser, ftpPwd)
        request.Timeout = 20000
        request.ReadWriteTimeout = 20000
        request.KeepAlive = True
        request.UseBinary = True
        request.Method = WebRequestMethods.Ftp.DownloadFile ' RETR
        GetFTPFile = String.Empty
        Using response As FtpWebResponse = TryCast(request.GetResponse(), FtpWebResponse)
            Using responseStream As New StreamReader(response.GetResponseStream())
                Return responseStream.ReadToEnd()
            End Using
        End Using
    End Function
End Class
