''' <summary>
''' Hosts one content area at a time inside a window: either a calculator user control picked by a
''' numeric type, or a web browser showing live scores. InitControls must run first, because
''' AfficheCalculateur and ucValidate read the type and product code it stores. Each display routine
''' removes and disposes the control held in mCurrentControl. It then moves the ad picture box and
''' ad browser below the new content and resizes and recenters the window around it. The ad banner
''' id is loaded from settings on creation and saved back when the form closes.
''' </summary>
Public Class frmContainer

    'constantes
    Private mTypeCalcul As Byte 'Renferme l'information sur quel calculateur devra être affiché

    ''' <summary>
    ''' Nothing while the live score browser is shown. The help button reads this control's Tag.
    ''' </summary>
    Private mCurrentControl As UserControl 'Control afficher calculateur, commission,résultat ...
    ''' <summary>
    ''' Pixel gap kept above and below the ad area when the window height is computed.
    ''' </summary>
    Private Const mLowMargin As Integer = 30 'Marge
    'variables
    Private mfluxAffiche As Boolean
    ''' <summary>
    ''' Set by AfficheLiveScore. When True, the help button takes the live score branch instead of
    ''' reading a control Tag.
    ''' </summary>
    Private mliveScoreAffiche As Boolean

    Private mProductCode As String  'Renferme le nom du produit en cours

    Public curUser As clsUser

    ''' <summary>
    ''' Only stores the values; no control is built until AfficheCalculateur runs.
    ''' </summary>
    Public Sub InitControls(ByVal TypeCalcul As Byte, ByVal productCode As String)

        mTypeCalcul = TypeCalcul
        mProductCode = productCode

    End Sub
    Private Sub btnCalculateurs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculateurs.Click

        Dim frmMenu As New frmMenuCalculateur
        frmMenu.curUser = Me.curUser
        frmMenu.frmParent = Me
        frmMenu.Show()
        frmMenu = Nothing

        ' The menu window is shown modeless, so focus is handed back to the current calculator.
        If mCurrentControl IsNot Nothing Then mCurrentControl.Select()

    End Sub

    Private Sub btnActualitesSports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActualitesSports.Click

        Dim frmMenu As New frmMenuActualitesSports
        frmMenu.curUser = Me.curUser
        frmMenu.frmParent = Me
        frmMenu.Show()

        If mCurrentControl IsNot Nothing Then mCurrentControl.Select()

    End Sub

    Private Sub btnLiveScore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLiveScore.Click

        Call AfficheLiveScore()

    End Sub
    Private Sub AfficheActualitesSport()



    End Sub
    Public Sub AfficheLiveScore()

        ' Checked before anything is removed, so without a network the current content stays on
        ' screen.
        If My.Computer.Network.IsAvailable = False Then
            MessageBox.Show("Connexion Internet nécessaire.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If mCurrentControl IsNot Nothing Then
            Me.Controls.Remove(mCurrentControl)
            mCurrentControl.Dispose()
            mCurrentControl = Nothing
        End If

        ' A hidden browser, whether never shown or hidden by AfficheCalculateur, gets a fresh
        ' navigation. A visible one is only refreshed.
        If wb.Visible = False OrElse mfluxAffiche Then
            wb.ScriptErrorsSuppressed = True
            wb.Navigate("http://www.score24.com/ls5/livescore.jsp?partner=expekt3&lang=eng")
        Else
            wb.Refresh()
        End If

        'affiche wb
        wb.Left = 0
        wb.Top = pcbLogiciel.Height + 6 + btnCalculateurs.Height + 6
        wb.Width = Me.ClientSize.Width
        ' Fills the screen's working area minus the window border, the content top and the ad
        ' block with its two margins. With area 1000, border 30, top 100 and ad 60:
        ' 1000-30-100-(30+60+30)=760.
        wb.Height = Screen.PrimaryScreen.WorkingArea.Height - (Me.Height - Me.ClientSize.Height) - wb.Top - (mLowMargin + pcbAdv.Height + mLowMargin)
        wb.Visible = True

        'necessaire obligatoirement sinon bug
        pcbAdv.Top = wb.Top + wb.Height + mLowMargin
        wbAds.Top = pcbAdv.Top
        ' Adding the border size (Height - ClientSize.Height) turns the client height into the
        ' outer window height.
        Me.Height = pcbAdv.Top + pcbAdv.Height + mLowMargin + (Me.Height - Me.ClientSize.Height)

        Call Me.CenterToScreen()

        wb.Select()

        curUser.mktTrace("LIVESCORE")

        mliveScoreAffiche = True
        mfluxAffiche = False

    End Sub

    Public Sub AfficheCalculateur()

        ' Clearing and hiding the browser makes a later AfficheLiveScore navigate again rather
        ' than refresh.
        wb.DocumentText = String.Empty
        wb.Visible = False

        If mCurrentControl IsNot Nothing Then
            Me.Controls.Remove(mCurrentControl)
            mCurrentControl.Dispose()
            mCurrentControl = Nothing
        End If

        ''affichage du menu si nécessaire
        If mTypeCalcul >= 1 AndAlso mTypeCalcul <= 6 Then 'classique comparaison choix
            mCurrentControl = New ucCalculateur
            TryCast(mCurrentControl, ucCalculateur).InitControls(mTypeCalcul)
            'gestion de l'évenement
            AddHandler TryCast(mCurrentControl, ucCalculateur).Validate, AddressOf Me.ucValidate
        ElseIf mTypeCalcul = 7 OrElse mTypeCalcul = 8 Then
            mCurrentControl = New ucMiniRisque
            TryCast(mCurrentControl, ucMiniRisque).InitControls(mTypeCalcul)
            'gestion de l'évenement
            AddHandler TryCast(mCurrentControl, ucMiniRisque).Validate, AddressOf Me.ucValidate
        ElseIf mTypeCalcul = 9 Then
            mCurrentControl = New ucValuebet
            'gestion de l'évenement
            AddHandler TryCast(mCurrentControl, ucValuebet).Validate, AddressOf Me.ucValidate
        ElseIf mTypeCalcul = 10 Then
            mCurrentControl = New ucCommissionBookmaker
            'gestion de l'évenement
            AddHandler TryCast(mCurrentControl, ucCommissionBookmaker).Validate, AddressOf Me.ucValidate
        End If

        Me.SuspendLayout()

        Me.Controls.Add(mCurrentControl)

        ' Horizontal centering: a client width of 600 and a control width of 400 gives Left = 100.
        mCurrentControl.Left = CInt((Me.ClientSize.Width - mCurrentControl.Width) / 2)  'centre sur ecran par défaut
        mCurrentControl.Top = pcbLogiciel.Height + 6 + btnCalculateurs.Height + 3 + 16


        ' The ad area and window height follow the new control's bottom edge, as in
        ' AfficheLiveScore.
        pcbAdv.Top = mCurrentControl.Top + mCurrentControl.Height + mLowMargin
        wbAds.Top = pcbAdv.Top
        Me.Height = pcbAdv.Top + pcbAdv.Height + mLowMargin + (Me.Height - Me.ClientSize.Height)

        Me.ResumeLayout()

        Call Me.CenterToScreen()

        mCurrentControl.Select()

    End Sub
    Public Function ChoisirImageLocal() As String

        Dim directoryinfo As New System.IO.DirectoryInfo(My.Application.Info.DirectoryPath)
        Dim fileinfo() As System.IO.FileInfo
        fileinfo = directoryinfo.GetFiles("*.gif")

        Dim linkFlash As String = String.Empty
        If fileinfo.Length > 0 Then
            Dim mrnd As New Random(DateTime.Now.Millisecond)
            ' Next(1, n+1) returns 1 to n, so subtracting 1 gives an index from 0 to n-1. With 3
            ' files, the index is 0, 1 or 2. An empty string is returned when no gif exists.
            linkFlash = fileinfo(mrnd.Next(1, fileinfo.Length + 1) - 1).FullName
            mrnd = Nothing
        End If

        Return linkFlash

    End Function

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click

        ' Stays empty when no calculator is shown, so showHelp receives an empty tag.
        Dim mTagName As String = String.Empty
        If mCurrentControl IsNot Nothing Then
            'dans ce cas des calculateurs
            mTagName = mCurrentControl.Tag.ToString
        ElseIf mliveScoreAffiche Then

        End If

        Call clsConst.showHelp(Me, mTagName)

    End Sub
    Public Sub New()

        InitializeComponent()

        'pas de pub ici
        pcbAdv.Visible = False
        wbAds.Visible = False

        wbAds.DocumentText = String.Empty
        ' Banner loading starts from the id saved when the form last closed.
        Dim mBanniere As New clsBanniere(My.Settings.LastIdBanniereCalculateurs)
        mBanniere.LoadBanniere(wbAds, pcbAdv)

        pcbAdv.Top = wbAds.Top
        pcbAdv.Left = wbAds.Left

    End Sub

    Private Sub frmContainer_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        'sauvegarde de l'id de la banniere
        Dim strId As String = clsBanniere.GetBanniereId(wbAds)
        ' The setting is overwritten only when an id was found, so an empty result keeps the
        ' previous id.
        If String.IsNullOrEmpty(strId) = False Then My.Settings.LastIdBanniereCalculateurs = strId

    End Sub

    Private Sub btnFermer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFermer.Click

        Me.Close()

    End Sub
    ''' <summary>
    ''' Handles Validate from every calculator control and records the product code as a
    ''' recalculation trace.
    ''' </summary>
    Private Sub ucValidate()

        'trace de recalcul
        curUser.mktTrace(mProductCode)

    End Sub

End Class
