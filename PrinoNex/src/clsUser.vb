Imports System.IO
Imports System.ComponentModel
Imports System.Net
Imports System.Xml

''' <summary>
''' One entry from the server's product list: a product code and the date its subscription ends.
''' </summary>
Public Class subscribedProduct
    Public productCode As String
    Public expirationDate As DateTime
End Class

Public Class clsUser

    Public messageTitle As String
    Public userId, userLogin, userPassword, userPasswordSHA1 As String
    Public subscribedProductsList As Generic.List(Of subscribedProduct)
    ''' <summary>
    ''' Saved login file holding one line 'login|sha1hex', written by saveUserInfos and read by
    ''' readUserInfos.
    ''' </summary>
    Private nomFichierUserInfos As String = Application.UserAppDataPath + "\uinfos.id"
    Private bgw As BackgroundWorker
    Private licenseKey As String

    ''' <summary>
    ''' 0 means not fetched yet. A server answer of 0 is therefore never cached, and each read
    ''' fetches again.
    ''' </summary>
    Private mNbDaysFree As Integer = 0

    ''' <summary>
    ''' Free-trial length in days, fetched once from the stats server's XML (the text of the root's
    ''' first child) and cached. No network, or any error including a non-numeric answer, gives 30.
    ''' </summary>
    Public ReadOnly Property nbDaysFree() As Integer
        Get
            If mNbDaysFree = 0 Then
                If My.Computer.Network.IsAvailable Then
                    Try
                        Dim myGetRequest As WebRequest
                        Dim myGetResponse As WebResponse
                        Dim myXmlDocument As XmlDocument
                        myGetRequest = WebRequest.Create("http://www.stats-server.example/getFD.php")
                        myGetResponse = myGetRequest.GetResponse()
                        myXmlDocument = New XmlDocument()
                        myXmlDocument.Load(New XmlTextReader(myGetResponse.GetResponseStream()))
                        mNbDaysFree = Convert.ToInt32(myXmlDocument.DocumentElement.ChildNodes(0).InnerText)
                    Catch ex As Exception
                        mNbDaysFree = 30
                    End Try
                Else
                    mNbDaysFree = 30
                End If
            End If
            Return mNbDaysFree
        End Get
    End Property

    ''' <summary>
    ''' Hashes the ASCII bytes of Chaine, so non-ASCII characters become '?' before hashing, and
    ''' returns 40 lowercase hex digits; a Nothing input makes GetBytes throw, which gives "Erreur".
    ''' </summary>
    Private Function toSHA1(ByVal Chaine As String) As String

        Dim bytesToHash As Byte()
        Dim SHA As System.Security.Cryptography.SHA1 = System.Security.Cryptography.SHA1.Create
        Dim MyStringBuilder As New Text.StringBuilder

        Try

            'ComputeHash - retourne un tableau de byte()
            bytesToHash = SHA.ComputeHash(Text.Encoding.ASCII.GetBytes(Chaine))

            'On boucle sur chaque byte afin de le formater en hexadécimal pour l'obtention d'une belle chaine résultante
            'sans caractères "exotiques", que l'on va ajouter à notre StringBuilder
            For i As Integer = 0 To bytesToHash.Length - 1
                MyStringBuilder.Append(bytesToHash(i).ToString("x2"))
            Next

            'On retourne le Hash de la chaine
            Return MyStringBuilder.ToString()

        Catch ex As Exception
            Return "Erreur"
        End Try

    End Function

    ''' <summary>
    ''' Percent-encodes a value for a query string or form body, treating Nothing as empty.
    ''' </summary>
    Private Shared Function encodeValeur(ByVal valeur As String) As String
        Return Uri.EscapeDataString(If(valeur, String.Empty))
    End Function

    ''' <summary>
    ''' Builds the login form body, e.g. 'site_id=20&amp;login=abc&amp;password=&lt;40
    ''' hex&gt;&amp;lang=fr'. A cached hash is used first; otherwise the hash of userPassword is
    ''' sent and cached in userPasswordSHA1, so later calls reuse it even if userPassword changes.
    ''' </summary>
    Public Function postData() As String

        Dim accessData As String = "site_id=20" + "&"
        accessData = accessData + "login=" + encodeValeur(userLogin) + "&"
        If Not String.IsNullOrEmpty(userPasswordSHA1) Then
            accessData = accessData + "password=" + userPasswordSHA1 + "&"
        Else
            accessData = accessData + "password=" + toSHA1(userPassword) + "&"
            userPasswordSHA1 = toSHA1(userPassword)
        End If
        accessData = accessData + "lang=fr"
        Return accessData

    End Function

    ''' <summary>
    ''' The body is written and the request stream closed here, so the caller only needs
    ''' GetResponse. ContentLength must equal the byte count, which is the string length because the
    ''' body holds only ASCII.
    ''' </summary>
    Private Function httpRequest(ByVal url As String) As WebRequest

        Dim myHttpWebRequest As WebRequest = WebRequest.Create(url)
        Dim myEncoding As System.Text.ASCIIEncoding = New System.Text.ASCIIEncoding()
        Dim myPostString As String = postData()
        Dim myPostData As Byte() = myEncoding.GetBytes(myPostString)

        ' Important header in order to post form data
        myHttpWebRequest.ContentType = "application/x-www-form-urlencoded"
        ' This is the method that will be used to send the writen values to the server
        myHttpWebRequest.ContentLength = myPostData.Length
        myHttpWebRequest.Method = "POST"
        ' Create a HTTP stream and write the POST information in the BODY of the HTTP Request
        Dim requestStream As Stream = myHttpWebRequest.GetRequestStream()
        requestStream.Write(myPostData, 0, myPostData.Length)
        ' Dont forget to close the stream
        requestStream.Close()
        Return myHttpWebRequest

    End Function

    ''' <summary>
    ''' Logs in against the shop server and reloads the product list. The root's first child holds
    ''' the user id, and each child of the second child is a product whose first and second children
    ''' hold the code and expiration date. Any failure empties userId and returns False; products
    ''' parsed before the failure stay in the list.
    ''' </summary>
    Public Function Connect() As Boolean

        userId = String.Empty
        subscribedProductsList = New Generic.List(Of subscribedProduct)
        Try
            Dim myGetResponse As WebResponse = httpRequest(My.Settings.ServeurBoutique + "getuser.aspx").GetResponse()
            Dim myXmlDocument As New XmlDocument()
            myXmlDocument.Load(New XmlTextReader(myGetResponse.GetResponseStream()))
            myGetResponse.Close()
            userId = myXmlDocument.DocumentElement.ChildNodes(0).InnerText
            For Each xdn As XmlNode In myXmlDocument.DocumentElement.ChildNodes(1).ChildNodes
                subscribedProductsList.Add(New subscribedProduct With {.productCode = xdn.ChildNodes(0).InnerText,
                                                                       .expirationDate = Convert.ToDateTime(xdn.ChildNodes(1).InnerText)})
            Next
        Catch ex As Exception
            userId = String.Empty
        End Try
        Return Not String.IsNullOrEmpty(userId)

    End Function

    ''' <summary>
    ''' Checks run in order: trial period, four product codes that are always allowed, user id "0",
    ''' then the subscription list. Only the last check can send the user to the shop, and only when
    ''' silentMode is False.
    ''' </summary>
    Public Function isProductSubscribed(ByVal strProductCode As String, Optional ByVal silentMode As Boolean = True, Optional category As String = "") As Boolean

        Dim blnProductSubscribed As Boolean = False
        Dim isFreeTime As Boolean = False

        'si Date install + nombre de jours gratuits => on est encore pendant une période d'essai gratuit
        If (Date.Today.Date - My.Settings.DateInstall).Days < nbDaysFree Then
            isFreeTime = True
            Return isFreeTime
        End If

        Select Case strProductCode
            Case "BC1G3"
                Return True
            Case "BC1GRMB"
                Return True
            Case "LS"
                Return True
            Case "MAT"
                Return True
        End Select

        If userId = "0" Then
            Return True
        Else

            Try

                For Each product In subscribedProductsList
                    ' A product also matches on its first three characters, so 'NBA1' is covered
                    ' by a subscription to 'NBA2'. A code shorter than three characters, or a list
                    ' that is Nothing (never connected, or after Disconnect), throws; the catch
                    ' treats it as not subscribed and ends the search.
                    If (product.productCode = strProductCode) OrElse
                    (strProductCode.Substring(0, 3) = product.productCode.Substring(0, 3)) Then
                        blnProductSubscribed = True
                        Exit For
                    End If
                Next

            Catch ex As Exception
                blnProductSubscribed = False
            End Try

            If blnProductSubscribed = False And silentMode = False Then
                gotoShop(category)
            End If

            Return blnProductSubscribed

        End If

    End Function

    ''' <summary>
    ''' Matches the exact code only, unlike isProductSubscribed's prefix match. With no match or no
    ''' list it returns now minus one day, a date already past.
    ''' </summary>
    Public Function expirationDateSubscription(ByVal strProductCode As String) As DateTime

        Dim expirationDate As DateTime = Now()
        expirationDate = expirationDate.AddDays(-1)

        Try

            For Each product As subscribedProduct In subscribedProductsList
                If (product.productCode = strProductCode) Then
                    expirationDate = product.expirationDate
                    Exit For
                End If
            Next

            Return expirationDate

        Catch ex As Exception
            Return expirationDate
        End Try

    End Function

    ''' <summary>
    ''' Not logged in (empty userId) opens the registration page; otherwise it opens the account
    ''' page.
    ''' </summary>
    Public Sub gotoShop(ByVal strCategoryLink As String)

        If String.IsNullOrEmpty(userId) Then
            gotoRegister()
        Else
            gotoMyAccount()
        End If

    End Sub

    Public Sub gotoMyAccount()

        Dim frm As New frmWebControl
        ' Passes the same form body as Connect, so the account page receives the login and
        ' password hash.
        frm.gotoAccount(postData())
        frm.Show()
        frm = Nothing

    End Sub

    Public Sub gotoRegister()
        gotoDefault("register")
    End Sub

    Public Sub gotoPassword()
        gotoDefault("password")
    End Sub

    Private Sub gotoDefault(ByVal mode As String)
        Dim frm As New frmWebControl
        frm.gotoDefault(mode)
        frm.Show()
        frm = Nothing
    End Sub

    ''' <summary>
    ''' Fills the login controls from the saved file. The password box gets a placeholder while the
    ''' stored hash goes to userPasswordSHA1, which postData prefers over userPassword. Errors such
    ''' as a missing file or a line without '|' are swallowed; chkSave is checked whenever the file
    ''' opens, even if it is empty.
    ''' </summary>
    Public Sub readUserInfos(ByVal txtIdentifiant As TextBox, ByVal txtPassword As TextBox, ByVal chkSave As CheckBox)

        Dim strLigne As String() = {}

        Try
            Using fr As New StreamReader(nomFichierUserInfos)
                If Not fr.EndOfStream Then
                    strLigne = Split(fr.ReadLine, "|")
                    txtIdentifiant.Text = strLigne(0)
                    txtPassword.Text = "******"
                    userPasswordSHA1 = strLigne(1)
                End If
                chkSave.Checked = True
            End Using
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Saves only when blnSave is True and Connect succeeded (userId set); otherwise it deletes the
    ''' file and ignores any error. With no cached hash it stores userName and the hash of the
    ''' userPassword parameter; with one it stores userLogin and that hash. No newline is written.
    ''' </summary>
    Public Sub saveUserInfos(ByVal blnSave As Boolean, ByVal userName As String, ByVal userPassword As String)

        If (blnSave = True) And (Not String.IsNullOrEmpty(userId)) Then
            Using fw As New StreamWriter(File.Create(nomFichierUserInfos))

                Dim strLigne As String = String.Empty
                If String.IsNullOrEmpty(userPasswordSHA1) Then
                    strLigne = userName
                    strLigne += "|"
                    strLigne += toSHA1(userPassword)
                Else
                    strLigne = userLogin
                    strLigne += "|"
                    strLigne += userPasswordSHA1
                End If

                fw.Write(strLigne)
            End Using
        Else
            Try
                File.Delete(nomFichierUserInfos)
            Catch ex As Exception
            End Try
        End If

        My.Settings.SaveInfosUser = blnSave

    End Sub

    ''' <summary>
    ''' Must run before any trace or legal call, since those use bgw directly. Also caches the
    ''' license key string sent as machineid, which is "0" when no key file is readable.
    ''' </summary>
    Public Sub initTrace()
        bgw = New BackgroundWorker
        AddHandler bgw.DoWork, AddressOf bgwDoWork
        AddHandler bgw.RunWorkerCompleted, AddressOf bgwRunWorkerCompleted
        licenseKey = clsLicenseKey.getLicenseKey
    End Sub

    ''' <summary>
    ''' RunWorkerAsync throws while a worker is busy, so a busy worker is replaced by a new one for
    ''' the next call. The replacement gets only the DoWork handler.
    ''' </summary>
    Private Sub initBackGroundWorker()
        If bgw.IsBusy Then
            bgw = New BackgroundWorker
            AddHandler bgw.DoWork, AddressOf bgwDoWork
        End If
    End Sub

    ''' <summary>
    ''' Every request array starts with its kind ('MKT' or 'LEGAL'). The MKT arrays always have four
    ''' elements, with unused parts left empty.
    ''' </summary>
    Public Sub mktTrace(ByVal Fonction As String)
        initBackGroundWorker()
        bgw.RunWorkerAsync(New String() {"MKT", Fonction, "", ""})
    End Sub

    Public Sub mktTrace(ByVal Fonction As String, ByVal Sport As String)
        initBackGroundWorker()
        bgw.RunWorkerAsync(New String() {"MKT", Fonction, Sport, ""})
    End Sub

    Public Sub mktTrace(ByVal Fonction As String, ByVal Sport As String, ByVal Contexte As String)
        initBackGroundWorker()
        bgw.RunWorkerAsync(New String() {"MKT", Fonction, Sport, Contexte})
    End Sub

    Public Sub userLegalAge(ByVal dateNaissance As String, ByVal email As String, ByVal nom As String, ByVal prenom As String)
        initBackGroundWorker()
        bgw.RunWorkerAsync(New String() {"LEGAL", "AGE", dateNaissance, email, nom, prenom})
    End Sub

    ''' <summary>
    ''' Two elements are enough, because bgwDoWork's non-AGE branch reads nothing past index 1.
    ''' </summary>
    Public Sub userInternationalLocationAttestation()
        initBackGroundWorker()
        bgw.RunWorkerAsync(New String() {"LEGAL", "INT"})
    End Sub

    ''' <summary>
    ''' Runs on a worker thread and sends one GET to the stats server, built from the request array,
    ''' the license key, the login and this machine's IPv4 address. Any error sets e.Cancel, so
    ''' RunWorkerCompleted reports Cancelled rather than an Error.
    ''' </summary>
    Private Sub bgwDoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs)
        Try
            Dim request As String() = CType(e.Argument, String())
            Dim IP As Net.IPAddress() = System.Net.Dns.GetHostAddresses(System.Net.Dns.GetHostName)
            Dim strIP As String = String.Empty
            Dim add As Net.IPAddress
            For Each add In IP
                ' With several IPv4 addresses the last one listed is used; with none, machineip is
                ' sent empty.
                If add.AddressFamily = Sockets.AddressFamily.InterNetwork Then
                    strIP = add.ToString
                End If
            Next
            Dim StatUrl As String = "http://www.stats-server.example/"
            Dim i As Integer = 1
            Select Case request(0)
                Case "MKT"
                    ' licenseKey and strIP go into the URL without encoding; every other value
                    ' passes through encodeValeur.
                    StatUrl = StatUrl + "updMKT.php?machineid=" + licenseKey + "&machineip=" + strIP + ""
                    StatUrl = StatUrl + "&compteut=" + encodeValeur(userLogin) + ""
                    StatUrl = StatUrl + "&fonction=" + encodeValeur(request(1)) + ""
                    StatUrl = StatUrl + "&sport=" + encodeValeur(request(2)) + ""
                    StatUrl = StatUrl + "&contexte=" + encodeValeur(request(3)) + ""
                Case "LEGAL"
                    StatUrl = StatUrl + "updLEG.php?machineid=" + licenseKey + "&machineip=" + strIP + ""
                    StatUrl = StatUrl + "&compteut=" + encodeValeur(userLogin) + ""
                    ' For 'AGE' the four personal fields are sent with attest empty; the
                    ' attestation call sends them empty with attest=Y.
                    If request(1) = "AGE" Then
                        StatUrl = StatUrl + "&datnais=" + encodeValeur(request(2)) + ""
                        StatUrl = StatUrl + "&adrmail=" + encodeValeur(request(3)) + ""
                        StatUrl = StatUrl + "&nom=" + encodeValeur(request(4)) + ""
                        StatUrl = StatUrl + "&prenom=" + encodeValeur(request(5)) + ""
                        StatUrl = StatUrl + "&attest="
                    Else
                        StatUrl = StatUrl + "&datnais="
                        StatUrl = StatUrl + "&adrmail="
                        StatUrl = StatUrl + "&nom="
                        StatUrl = StatUrl + "&prenom="
                        StatUrl = StatUrl + "&attest=Y"
                    End If
            End Select
            Dim myRequest As WebRequest = WebRequest.Create(StatUrl)
            ' Only the request matters here: the response body is never read before both objects
            ' are closed.
            Dim myResponse As WebResponse = myRequest.GetResponse()
            Dim sr As System.IO.StreamReader = New System.IO.StreamReader(myResponse.GetResponseStream())
            sr.Close()
            myResponse.Close()
            myRequest = Nothing
        Catch ex As Exception
            e.Cancel = True
        End Try
    End Sub

    Private Sub bgwRunWorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs)
    End Sub

    Public Sub Dispose()
        bgw.Dispose()
        bgw = Nothing
        subscribedProductsList = Nothing
    End Sub

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Clears the identity and the product list. userPasswordSHA1 is kept, so a later postData
    ''' still sends the old hash unless that field is reset.
    ''' </summary>
    Public Sub Disconnect()
        Me.userId = String.Empty
        Me.userLogin = String.Empty
        Me.userPassword = String.Empty
        If subscribedProductsList IsNot Nothing Then
            subscribedProductsList.Clear()
            subscribedProductsList = Nothing
        End If
    End Sub

End Class
