''' <summary>
''' The sports-news menu of frmContainer (subscription icons, licence notice, its windows) and the
''' live score.
''' </summary>
Public Class SportsNewsTests
    Inherits ProgramTest

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own user and container.
    ''' ProgramTest disposes the windows they leave open.
    ''' </summary>
    Private ReadOnly user As New clsUser
    Private ReadOnly container As New frmContainer With {.curUser = user}
    Private menu As frmMenuActualitesSports

    Public Sub New()
        user.initTrace()
        container.Show()
    End Sub

    ''' <summary>
    ''' The install date is set before the click because it decides what the menu shows. The menu
    ''' found last is the one this click opened.
    ''' </summary>
    Private Sub OuvreMenu(ByVal dateInstall As Date)
        PrinoNex.My.MySettings.Default.DateInstall = dateInstall
        container.btnActualitesSports.PerformClick()
        menu = Application.OpenForms.OfType(Of frmMenuActualitesSports).Last()
    End Sub

    ''' <summary>
    ''' Lists the products whose picture has an image, with the first three letters of each control
    ''' name (pcb) dropped.
    ''' </summary>
    Private Function Actifs() As String
        Dim pcbs() As PictureBox = {menu.pcbCotes, menu.pcbPronostics, menu.pcbMatchesEtScores, menu.pcbAnalyseConfidentielleFoot, menu.pcbLiveScores}
        Return String.Join(" ", pcbs.Where(Function(p) p.Image IsNot Nothing).Select(Function(p) p.Name.Substring(3)))
    End Function

    <Fact>
    Public Sub Menu_ATrialUserHasEveryProductAndNoLicenceNotice()
        ' An install date of today counts as a trial, so all five products show.
        OuvreMenu(Date.Today)
        Assert.Equal("Cotes Pronostics MatchesEtScores AnalyseConfidentielleFoot LiveScores", Actifs())
        Assert.False(menu.lklBoutique.Visible)
        Assert.False(menu.lblLicence1.Visible)
    End Sub

    <Fact>
    Public Sub Menu_AUserWithoutProductsHasTheFreeOnesAndTheLicenceNotice()
        ' With an old install date and no subscriptions, only the two free products show, together
        ' with the shop link and the licence notice.
        OuvreMenu(New Date(2020, 1, 1))
        Assert.Equal("MatchesEtScores LiveScores", Actifs())
        Assert.True(menu.lklBoutique.Visible)
        Assert.True(menu.lblLicence1.Visible)
    End Sub

    <Fact>
    Public Sub ConfidentialAnalysis_OpensTheMembersSiteInTheProgramForASubscriber()
        user.userId = "42"
        ' A subscription with code ALC that expires in 30 days adds the confidential analysis
        ' product to the two free ones.
        user.subscribedProductsList = New List(Of subscribedProduct) From {New subscribedProduct With {.productCode = "ALC", .expirationDate = Date.Today.AddDays(30)}}
        OuvreMenu(New Date(2020, 1, 1))
        Assert.Equal("MatchesEtScores AnalyseConfidentielleFoot LiveScores", Actifs())
        menu.btnAnalyseConfidentielleFoot.PerformClick()
        ' The members' window opens some time after the click, so the loop is pumped for up to 5
        ' seconds.
        Assert.True(ModalDriver.PumpUntil(Function() Application.OpenForms.OfType(Of frmWebControl).Any(), 5000))
    End Sub

    <Fact>
    Public Sub LiveScore_ReplacesTheCalculatorAndFillsTheWorkingArea()
        ' A calculator is put in first, so the test can check that the live score removes it.
        container.InitControls(3, "BC1G3")
        container.AfficheCalculateur()
        OuvreMenu(Date.Today)
        menu.btnLiveScores.PerformClick()
        Assert.Empty(container.Controls.OfType(Of ucCalculateur))
        Assert.True(container.wb.Visible)
        ' Below the logo (156) and the button row (6 + 32 + 6), as wide as the window.
        Assert.Equal(New Rectangle(0, 200, container.ClientSize.Width, container.wb.Height), container.wb.Bounds)
        ' The advertising picture sits 30 pixels below the browser.
        Assert.Equal(container.wb.Bottom + 30, container.pcbAdv.Top)
        ' The container is stretched to the full height of the screen's working area.
        Assert.Equal(Screen.PrimaryScreen.WorkingArea.Height, container.Height)
    End Sub

End Class
