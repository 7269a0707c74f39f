''' <summary>
''' The ten calculators, each chosen in the calculators menu of frmContainer as the program does,
''' its boxes filled in, VALIDER clicked and the shown figures checked against a hand computation
''' (French culture: the program takes "2.5" as 2,5 and shows "2,50").
''' </summary>
Public Class CalculatorTests
    Inherits ProgramTest

    Private container As frmContainer

    ''' <summary>
    ''' Builds a user whose trace is initialised, a shown container and a calculator menu parented
    ''' to it. It then clicks the menu button named "btnCalc" followed by the type, and returns the
    ''' one control of type T that the click put into the container. Find(...)(0) throws if no
    ''' button has that name. Single throws if the click added no T or more than one, so a menu
    ''' number that opens the wrong calculator fails here.
    ''' </summary>
    Private Function Ouvre(Of T As UserControl)(ByVal type As Integer) As T
        ' The settings are shared between tests, so each test resets the install date before any
        ' form reads it.
        PrinoNex.My.MySettings.Default.DateInstall = Date.Today
        Dim user As New clsUser
        user.initTrace()
        container = New frmContainer With {.curUser = user}
        container.Show()
        Dim menu As New frmMenuCalculateur With {.curUser = user, .frmParent = container}
        menu.Show()
        CType(menu.Controls.Find("btnCalc" & type, True)(0), Button).PerformClick()
        Return container.Controls.OfType(Of T).Single()
    End Function

    ''' <summary>
    ''' Takes name and text pairs: an even position names a control and the next one holds its text.
    ''' For example ("txtMise", "101", "txtCoteA", "3") fills two boxes. An odd count makes champs(i
    ''' + 1) run past the end. The text is set directly, with no key events.
    ''' </summary>
    Private Shared Sub Saisit(ByVal uc As UserControl, ByVal ParamArray champs() As String)
        For i As Integer = 0 To champs.Length - 1 Step 2
            uc.Controls.Find(champs(i), True)(0).Text = champs(i + 1)
        Next
    End Sub

    ''' <summary>
    ''' Prefixes each name with "lbl" and joins the label texts with " | " in the order given. A
    ''' blank label yields an empty field, which is why expected strings contain " |  | ".
    ''' </summary>
    Private Shared Function Lit(ByVal uc As UserControl, ByVal ParamArray noms() As String) As String
        Return String.Join(" | ", noms.Select(Function(n) uc.Controls.Find("lbl" & n, True)(0).Text))
    End Function

    ''' <summary>Stakes: exact A, B, C and total, then rounded A, B, C and total.</summary>
    Private Shared Function Mises(ByVal uc As UserControl) As String
        ' Two-outcome calculators leave lblMiseC and lblMiseCArr blank, so their expected strings
        ' have an empty third and seventh field.
        Return Lit(uc, "MiseA", "MiseB", "MiseC", "MiseTotale", "MiseAArr", "MiseBArr", "MiseCArr", "MiseTotaleArr")
    End Function

    ''' <summary>If the sign wins: exact gain, profit and yield, then the rounded ones.</summary>
    Private Shared Function Si(ByVal uc As UserControl, ByVal signe As String) As String
        ' For signe "B" this reads lblGainB, lblBeneficeB and lblRendementB, then the same names
        ' with "Arr" added. Where the program shows "-" instead of a profit or yield, that text is
        ' compared as it stands.
        Return Lit(uc, "Gain" & signe, "Benefice" & signe, "Rendement" & signe, "Gain" & signe & "Arr", "Benefice" & signe & "Arr", "Rendement" & signe & "Arr")
    End Function

    <Fact>
    Public Sub Type1_WinOrRefund_RoundedProfitsComeFromTheRoundedStakes()
        Dim uc = Ouvre(Of ucCalculateur)(1)
        Assert.Equal("10", uc.txtMise.Text)
        Saisit(uc, "txtMise", "101", "txtCoteA", "3", "txtCoteB", "2")
        uc.btnValider.PerformClick()
        ' B = 101 / 2 = 50,50 and A = 50,50, rounded to 50 and 50: the rounded total is 100.
        Assert.Equal("50,50 € | 50,50 € |  | 101,00 € | 50,00 € | 50,00 € |  | 100,00 €", Mises(uc))
        ' Matches A's exact payout over the total stake: 151,50 / 101 = 1,50.
        Assert.Equal("1,50", uc.lblNouvelleCote.Text)
        ' When A wins, 50,50 × 3 = 151,50, so the profit is 151,50 − 101 = 50,50 and the yield 50
        ' %. Rounded, 50 × 3 = 150 less the rounded total 100 gives 50.
        Assert.Equal("151,50 € | 50,50 € | 50,00 % | 150,00 € | 50,00 € | 50,00 %", Si(uc, "A"))
        ' B pays 50,50 × 2 = 101, only the stake back, so its profit and yield show "-". Rounded,
        ' it pays 50 × 2 = 100.
        Assert.Equal("101,00 € | - | - | 100,00 € | - | -", Si(uc, "B"))
    End Sub

    <Fact>
    Public Sub Type2_DoubleChance()
        Dim uc = Ouvre(Of ucCalculateur)(2)
        Saisit(uc, "txtMise", "101", "txtCoteA", "4", "txtCoteB", "4")
        uc.btnValider.PerformClick()
        ' Double chance odds 1 / (1/4 + 1/4) = 2: 202 to win, 202 / 4 = 50,50 on each sign.
        Assert.Equal("2,00 | 50,50 € | 50,50 € | 101,00 € |  | 50,00 € | 50,00 € | 100,00 €", Mises(uc))
        ' A pays 50,50 × 4 = 202, a profit of 202 − 101 = 101, which is 100 %. Rounded, 50 × 4 =
        ' 200 less 100.
        Assert.Equal("202,00 € | 101,00 € | 100,00 % | 200,00 € | 100,00 € | 100,00 %", Si(uc, "A"))
        Assert.Equal(Si(uc, "A"), Si(uc, "B"))
    End Sub

    <Fact>
    Public Sub Type3_SurebetThreeOutcomes()
        Dim uc = Ouvre(Of ucCalculateur)(3)
        Saisit(uc, "txtMise", "100", "txtCoteA", "2.5", "txtCoteB", "3.2", "txtCoteC", "4.8")
        uc.btnValider.PerformClick()
        ' 1/2,5 + 1/3,2 + 1/4,8 = 0,4 + 0,3125 + 0,208333 = 0,920833; index 1,08597.
        Assert.Equal("1,08597", uc.lblValeurIndice.Text)
        Assert.False(uc.lblWarning.Visible)
        ' Each stake is the total times that sign's 1/odds over the sum. B = 100 × 0,3125 /
        ' 0,920833 = 33,94 and C = 22,62. Rounded to 43, 34 and 23, they still total 100.
        Assert.Equal("43,44 € | 33,94 € | 22,62 € | 100,00 € | 43,00 € | 34,00 € | 23,00 € | 100,00 €", Mises(uc))
        ' A pays 43,44 × 2,5 = 108,60, a profit of 8,60 on 100. Rounded, it pays 43 × 2,5 =
        ' 107,50. B and C differ only in their rounded part: 34 × 3,2 = 108,80 and 23 × 4,8 =
        ' 110,40.
        Assert.Equal("108,60 € | 8,60 € | 8,60 % | 107,50 € | 7,50 € | 7,50 %", Si(uc, "A"))
        Assert.Equal("108,60 € | 8,60 € | 8,60 % | 108,80 € | 8,80 € | 8,80 %", Si(uc, "B"))
        Assert.Equal("108,60 € | 8,60 € | 8,60 % | 110,40 € | 10,40 € | 10,40 %", Si(uc, "C"))

        ' A profit under 1 € is shown; only a zero one is "-".
        Saisit(uc, "txtCoteA", "2", "txtCoteB", "3.8", "txtCoteC", "4.4")
        ' The new sum is 0,5 + 0,263158 + 0,227273 = 0,990431, so A = 50 / 0,990431 = 50,48 and
        ' pays 100,97. Rounded, A is 50 and pays exactly the rounded total 100 (50 + 27 + 23),
        ' hence "-".
        uc.btnValider.PerformClick()
        Assert.Equal("100,97 € | 0,97 € | 0,97 % | 100,00 € | - | -", Si(uc, "A"))
    End Sub

    <Fact>
    Public Sub Type3_AnEmptyOddsIsRefusedWithItsMessage()
        Dim uc = Ouvre(Of ucCalculateur)(3)
        Saisit(uc, "txtMise", "100", "txtCoteA", "2.5", "txtCoteB", "3.2", "txtCoteC", "")
        ' Registered before the click, so the message box that the empty C odds bring up is
        ' answered and recorded in Seen.
        Using drv As New ModalDriver
            drv.OnMessageBox()
            uc.btnValider.PerformClick()
            Assert.Equal({"MessageBoxForm"}, drv.Seen)
            Assert.Equal(" |  |  |  |  |  |  | ", Mises(uc))
        End Using
    End Sub

    <Fact>
    Public Sub Type4_SurebetTwoOutcomes()
        Dim uc = Ouvre(Of ucCalculateur)(4)
        Saisit(uc, "txtMise", "100", "txtCoteA", "2.5", "txtCoteB", "1.8")
        uc.btnValider.PerformClick()
        ' 1/2,5 + 1/1,8 = 0,955556; index 1,04651; A = 100 × 0,4 / 0,955556 = 41,86.
        Assert.Equal("1,04651", uc.lblValeurIndice.Text)
        ' B = 100 × 0,555556 / 0,955556 = 58,14. The rounded stakes are 42 and 58, paying 105,00
        ' and 104,40.
        Assert.Equal("41,86 € | 58,14 € |  | 100,00 € | 42,00 € | 58,00 € |  | 100,00 €", Mises(uc))
        Assert.Equal("104,65 € | 4,65 € | 4,65 % | 105,00 € | 5,00 € | 5,00 %", Si(uc, "A"))
        Assert.Equal("104,65 € | 4,65 € | 4,65 % | 104,40 € | 4,40 € | 4,40 %", Si(uc, "B"))
    End Sub

    <Fact>
    Public Sub Type5_SurebetTwoWinnersOneRefunded()
        Dim uc = Ouvre(Of ucCalculateur)(5)
        Saisit(uc, "txtMise", "100", "txtCoteA", "2.5", "txtCoteB", "3.2", "txtCoteC", "4.8")
        uc.btnValider.PerformClick()
        ' A and B as in the 3-outcome surebet; C = (43,44 + 33,94) / (4,8 - 1) = 20,36 refunds the total.
        Assert.Equal("43,44 € | 33,94 € | 20,36 € | 97,74 € | 43,00 € | 34,00 € | 20,00 € | 97,00 €", Mises(uc))
        ' Profit and yield are taken against that total: 108,60 − 97,74 = 10,86, and 10,86 / 97,74
        ' = 11,11 %. Rounded, 107,50 − 97 = 10,50, which is 10,82 %.
        Assert.Equal("108,60 € | 10,86 € | 11,11 % | 107,50 € | 10,50 € | 10,82 %", Si(uc, "A"))
        Assert.Equal("108,60 € | 10,86 € | 11,11 % | 108,80 € | 11,80 € | 12,16 %", Si(uc, "B"))
        ' C pays back only the total, so it shows "-". Rounded, 20 × 4,8 = 96 falls 1 short of 97,
        ' and the loss is shown with its sign.
        Assert.Equal("97,74 € | - | - | 96,00 € | -1,00 € | -1,03 %", Si(uc, "C"))
    End Sub

    <Fact>
    Public Sub Type6_SurebetOneWinnerTwoRefunded()
        Dim uc = Ouvre(Of ucCalculateur)(6)
        Saisit(uc, "txtMise", "100", "txtCoteA", "2.5", "txtCoteB", "3.2", "txtCoteC", "4.8")
        uc.btnValider.PerformClick()
        ' B = 43,44 × 4,8 / (2,2 × 3,8 - 1) = 28,33 and C = 43,44 × 3,2 / 7,36 = 18,89: B and C refund 90,66.
        Assert.Equal("43,44 € | 28,33 € | 18,89 € | 90,66 € | 43,00 € | 28,00 € | 19,00 € | 90,00 €", Mises(uc))
        ' 108,60 − 90,66 = 17,94, which is 19,79 % of 90,66. Rounded, 107,50 − 90 = 17,50.
        Assert.Equal("108,60 € | 17,94 € | 19,79 % | 107,50 € | 17,50 € | 19,44 %", Si(uc, "A"))
        ' Rounded, B pays 28 × 3,2 = 89,60, which is 0,40 under the rounded total of 90. On the
        ' next line, C pays 19 × 4,8 = 91,20.
        Assert.Equal("90,66 € | - | - | 89,60 € | -0,40 € | -0,44 %", Si(uc, "B"))
        Assert.Equal("90,66 € | - | - | 91,20 € | 1,20 € | 1,33 %", Si(uc, "C"))
    End Sub

    <Fact>
    Public Sub Type7_StakeOptimisation()
        Dim uc = Ouvre(Of ucMiniRisque)(7)
        Saisit(uc, "txtMise", "100", "txtCoteA", "2.5", "txtCoteB", "3.2", "txtCoteC", "4.8", "txtValeurTest", "10")
        uc.btnValider.PerformClick()
        ' A weighs (100 + 10) / 2,5 = 44 against 31,25 and 20,83: A = 100 × 44 / 96,0833 = 45,79,
        ' C = 100 × 20,83 / 96,0833 = 21,68, B = (A + C) / 2,2 = 30,67 refunds the total.
        Assert.Equal("45,79 € | 30,67 € | 21,68 € | 98,15 € | 46,00 € | 31,00 € | 22,00 € | 99,00 €", Mises(uc))
        ' A pays 45,79 × 2,5 = 114,48 against a total of 98,15. Rounded, 46 × 2,5 = 115 less 99
        ' gives 16,00, which is 16,16 %.
        Assert.Equal("114,48 € | 16,34 € | 16,65 % | 115,00 € | 16,00 € | 16,16 %", Si(uc, "A"))
        Assert.Equal("98,15 € | - | - | 99,20 € | 0,20 € | 0,20 %", Si(uc, "B"))
        ' The unrounded C stake, about 21,683, × 4,8 = 104,08, a profit of 104,08 − 98,15 = 5,93.
        ' Rounded, 22 × 4,8 = 105,60 less 99.
        Assert.Equal("104,08 € | 5,93 € | 6,04 % | 105,60 € | 6,60 € | 6,67 %", Si(uc, "C"))
    End Sub

    <Fact>
    Public Sub Type8_ProfitOptimisation()
        Dim uc = Ouvre(Of ucMiniRisque)(8)
        Saisit(uc, "txtMise", "100", "txtCoteA", "2.5", "txtCoteB", "3.2", "txtCoteC", "4.8", "txtValeurTest", "10")
        uc.btnValider.PerformClick()
        ' A as in the surebet (43,44); C = 100 × 20,83 / (110 / 2,5 + 31,25 + 20,83) = 21,68;
        ' B = (A + C) / 2,2 = 29,60.
        Assert.Equal("43,44 € | 29,60 € | 21,68 € | 94,72 € | 43,00 € | 30,00 € | 22,00 € | 95,00 €", Mises(uc))
        ' A pays the same as in the surebet, now against a total of 94,72: 108,60 − 94,72 = 13,88.
        ' Rounded, 107,50 − 95 = 12,50.
        Assert.Equal("108,60 € | 13,88 € | 14,65 % | 107,50 € | 12,50 € | 13,16 %", Si(uc, "A"))
        Assert.Equal("94,72 € | - | - | 96,00 € | 1,00 € | 1,05 %", Si(uc, "B"))
        Assert.Equal("104,08 € | 9,35 € | 9,88 % | 105,60 € | 10,60 € | 11,16 %", Si(uc, "C"))
    End Sub

    <Fact>
    Public Sub Type9_ValueBet()
        Dim uc = Ouvre(Of ucValuebet)(9)
        Saisit(uc, "txtBookmakerCoteA", "2.5", "txtBookmakerCoteB", "3.2", "txtBookmakerCoteC", "4.8",
               "txtEstimationCoteA", "50", "txtEstimationCoteB", "30", "txtEstimationCoteC", "20")
        uc.btnValider.PerformClick()
        ' The bookmaker's probabilities are 1/odds × 1,08597; 50 % beats 43,44 % on A: odds 1 / 0,5
        ' = 2, rate 2,5 - 2 = 0,5. B and C estimates are below the bookmaker's.
        Assert.Equal("43,44 % | 2,00 | Oui | 50,00 %", Lit(uc, "ProbabiliteA", "CoteEstimeeA", "ValuebetA", "TauxA"))
        ' B's estimate does not beat the bookmaker (30 % against 33,94 %), so its estimated odds
        ' and rate stay blank and the answer is "Non".
        Assert.Equal("33,94 % |  | Non | ", Lit(uc, "ProbabiliteB", "CoteEstimeeB", "ValuebetB", "TauxB"))
        Assert.Equal("22,62 % |  | Non | ", Lit(uc, "ProbabiliteC", "CoteEstimeeC", "ValuebetC", "TauxC"))
    End Sub

    <Fact>
    Public Sub Type10_BookmakerMarginOnThreeAndTwoOutcomes()
        Dim uc = Ouvre(Of ucCommissionBookmaker)(10)
        Saisit(uc, "txtCoteA3", "2.1", "txtCoteB3", "3.3", "txtCoteC3", "3.4", "txtCoteA2", "1.9", "txtCoteB2", "1.9")
        ' The three-outcome and two-outcome sections have a button each; both are clicked before
        ' either result is read.
        uc.btnValider3.PerformClick()
        uc.btnValider2.PerformClick()
        ' 1 / (1/2,1 + 1/3,3 + 1/3,4) = 1 / 1,073340 = 93,17 %; 1 / (2/1,9) = 95 %.
        Assert.Equal("93,17 % | 6,83 %", Lit(uc, "TauxVersement3", "CommissionBookmaker3"))
        ' The commission is 100 % minus the payout rate: 100 − 93,17 = 6,83 and 100 − 95 = 5.
        Assert.Equal("95,00 % | 5,00 %", Lit(uc, "TauxVersement2", "CommissionBookmaker2"))
    End Sub

End Class
