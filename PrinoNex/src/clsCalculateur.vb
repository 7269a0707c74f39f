''' <summary>
''' Computes stake splits, gains, profits and returns for bets on up to three outcomes, A, B and C,
''' from one total stake and the odds given to the constructor. Each public Sub is an independent
''' calculation that overwrites part of the shared output fields exposed by the read-only
''' properties. Fields a calculation does not touch keep earlier values, so the two-outcome methods
''' leave every C result as it was. Each calculation yields exact stakes and an Arr set built from
''' stakes rounded to whole units. All arithmetic is Double, so zero odds or stake give Infinity or
''' NaN instead of an exception.
''' </summary>
Public Class clsCalculateur

    'Paramètres de saisie
    Private mMise As Double
    Private mCoteA As Double
    Private mCoteB As Double
    Private mCoteC As Double

    ''' <summary>
    ''' If the application culture writes decimals with a comma, every dot in the text becomes a
    ''' comma; otherwise the text is returned unchanged. For example, 2.5 becomes 2,5 under a comma
    ''' culture.
    ''' </summary>
    Public Shared Function FormatNumerique(ByVal strTexte As String) As String
        If My.Application.Culture.NumberFormat.NumberDecimalSeparator = "," Then
            FormatNumerique = Replace(strTexte, ".", ",")
        Else
            FormatNumerique = strTexte
        End If
    End Function

    'Paramètres de sortie
    Private mNouvelleCote As Double
    Private mCoteDoubleChance As Double
    Private mMiseA As Double
    Private mMiseB As Double
    Private mMiseC As Double
    ''' <summary>
    ''' The Arr fields hold stakes rounded with Math.Round, which by default rounds halves to the
    ''' even neighbour (2.5 to 2, 3.5 to 4), and the gains, profits and returns recomputed from
    ''' those rounded stakes.
    ''' </summary>
    Private mMiseAArr As Double
    Private mMiseBArr As Double
    Private mMiseCArr As Double
    Private mGainA As Double
    Private mGainB As Double
    Private mGainC As Double
    Private mGainAArr As Double
    Private mGainBArr As Double
    Private mGainCArr As Double

    Private mGainDoubleChance As Double

    Private mBeneficeA As Double
    Private mBeneficeB As Double
    Private mBeneficeC As Double
    Private mBeneficeAArr As Double
    Private mBeneficeBArr As Double
    Private mBeneficeCArr As Double

    Private mBeneficeDoubleChance As Double

    Private mRendementA As Double
    Private mRendementB As Double
    Private mRendementC As Double
    Private mRendementAArr As Double
    Private mRendementBArr As Double
    Private mRendementCArr As Double

    Private mRendementDoubleChance As Double

    'Spécifiques  
    Private mIndiceSurebet As Double
    ''' <summary>
    ''' MiseFinale is the exact total actually staked; in the refund and mini-risk methods it is not
    ''' tied to the input stake, because one stake is derived from the others after the split.
    ''' </summary>
    Private mMiseFinale As Double
    Private mMiseFinaleArr As Double

    'Gestion miniRisque
    Private mValeurTest As Integer

    'Calcul taux rendement bookmaker
    Private mTauxRendement As Double
    Private mCommissionBookmaker As Double

    'Calcul value bet
    Private mProbabiliteA As Double
    Private mProbabiliteB As Double
    Private mProbabiliteC As Double
    Private mCoteEstimeeA As Double
    Private mCoteEstimeeB As Double
    Private mCoteEstimeeC As Double
    Private mValueBetA As String
    Private mValueBetB As String
    Private mValueBetC As String

    'Indice
    Private mTauxA As Double
    Private mTauxB As Double
    Private mTauxC As Double


    'Accesseurs en lecture seule sur les propriétés

#Region "Repartiteur et Double Chance"


    Public ReadOnly Property MiseA() As Double
        Get
            Return mMiseA
        End Get
    End Property
    Public ReadOnly Property MiseB() As Double
        Get
            Return mMiseB
        End Get
    End Property
    Public ReadOnly Property MiseC() As Double
        Get
            Return mMiseC
        End Get
    End Property


    Public ReadOnly Property MiseAArr() As Double
        Get
            Return mMiseAArr
        End Get
    End Property
    Public ReadOnly Property MiseBArr() As Double
        Get
            Return mMiseBArr
        End Get
    End Property
    Public ReadOnly Property MiseCArr() As Double
        Get
            Return mMiseCArr
        End Get
    End Property

    Public ReadOnly Property GainA() As Double
        Get
            Return mGainA
        End Get
    End Property
    Public ReadOnly Property GainB() As Double
        Get
            Return mGainB
        End Get
    End Property
    Public ReadOnly Property GainC() As Double
        Get
            Return mGainC
        End Get
    End Property


    Public ReadOnly Property GainAArr() As Double
        Get
            Return mGainAArr
        End Get
    End Property
    Public ReadOnly Property GainBArr() As Double
        Get
            Return mGainBArr
        End Get
    End Property
    Public ReadOnly Property GainCArr() As Double
        Get
            Return mGainCArr
        End Get
    End Property

    Public ReadOnly Property BeneficeA() As Double
        Get
            Return mBeneficeA
        End Get
    End Property
    Public ReadOnly Property BeneficeB() As Double
        Get
            Return mBeneficeB
        End Get
    End Property
    Public ReadOnly Property BeneficeC() As Double
        Get
            Return mBeneficeC
        End Get
    End Property


    Public ReadOnly Property BeneficeAArr() As Double
        Get
            Return mBeneficeAArr
        End Get
    End Property
    Public ReadOnly Property BeneficeBArr() As Double
        Get
            Return mBeneficeBArr
        End Get
    End Property
    Public ReadOnly Property BeneficeCArr() As Double
        Get
            Return mBeneficeCArr
        End Get
    End Property


    Public ReadOnly Property RendementA() As Double
        Get
            Return mRendementA
        End Get
    End Property
    Public ReadOnly Property RendementB() As Double
        Get
            Return mRendementB
        End Get
    End Property
    Public ReadOnly Property RendementC() As Double
        Get
            Return mRendementC
        End Get
    End Property

    Public ReadOnly Property RendementAArr() As Double
        Get
            Return mRendementAArr
        End Get
    End Property
    Public ReadOnly Property RendementBArr() As Double
        Get
            Return mRendementBArr
        End Get
    End Property
    Public ReadOnly Property RendementCArr() As Double
        Get
            Return mRendementCArr
        End Get
    End Property


    Public ReadOnly Property NouvelleCote() As Double
        Get
            Return mNouvelleCote
        End Get
    End Property
    Public ReadOnly Property CoteDoubleChance() As Double
        Get
            Return mCoteDoubleChance
        End Get
    End Property

    Public ReadOnly Property GainDoubleChance() As Double
        Get
            Return mGainDoubleChance
        End Get
    End Property

    Public ReadOnly Property BeneficeDoubleChance() As Double
        Get
            Return mBeneficeDoubleChance
        End Get
    End Property

    Public ReadOnly Property RendementDoubleChance() As Double
        Get
            Return mRendementDoubleChance
        End Get
    End Property

#End Region

#Region "Surebet"

    Public ReadOnly Property IndiceSurebet() As Double
        Get
            Return mIndiceSurebet
        End Get
    End Property

    Public ReadOnly Property MiseFinale() As Double
        Get
            Return mMiseFinale
        End Get
    End Property

    Public ReadOnly Property MiseFinaleArr() As Double
        Get
            Return mMiseFinaleArr
        End Get
    End Property

#End Region

#Region "miniRisque"

    ''' <summary>
    ''' Write-only input for the two mini-risk methods, 0 until set: MiniRisque1 adds it to the
    ''' stake as an amount in A's weight, MiniRisque2 divides it by 100 and uses it as a rate. Set
    ''' it before calling either.
    ''' </summary>
    Public WriteOnly Property ValeurTest() As Integer
        Set(ByVal value As Integer)
            mValeurTest = value
        End Set
    End Property

#End Region

#Region "Taux de rendement et Commission Bookmaker"
    'Accesseurs en lecture seule sur les propriétés
    Public ReadOnly Property TauxRendement() As Double
        Get
            ' Filled only by the CommissionBookmaker methods; ValueBet computes the same quantity
            ' in a local variable and leaves this field as it was.
            Return mTauxRendement
        End Get
    End Property

    Public ReadOnly Property CommissionBookmaker() As Double
        Get
            Return mCommissionBookmaker
        End Get
    End Property
#End Region

#Region "Value Bet"
    'Accesseurs en lecture seule sur les propriétés
    Public ReadOnly Property ProbabiliteA() As Double
        Get
            Return mProbabiliteA
        End Get
    End Property
    Public ReadOnly Property ProbabiliteB() As Double
        Get
            Return mProbabiliteB
        End Get
    End Property
    Public ReadOnly Property ProbabiliteC() As Double
        Get
            Return mProbabiliteC
        End Get
    End Property

    Public ReadOnly Property CoteEstimeeA() As Double
        Get
            Return mCoteEstimeeA
        End Get
    End Property
    Public ReadOnly Property CoteEstimeeB() As Double
        Get
            Return mCoteEstimeeB
        End Get
    End Property
    Public ReadOnly Property CoteEstimeeC() As Double
        Get
            Return mCoteEstimeeC
        End Get
    End Property

    Public ReadOnly Property ValueBetA() As String
        Get
            Return mValueBetA
        End Get
    End Property
    Public ReadOnly Property ValueBetB() As String
        Get
            Return mValueBetB
        End Get
    End Property
    Public ReadOnly Property ValueBetC() As String
        Get
            Return mValueBetC
        End Get
    End Property
#End Region

#Region "Indice"
    'Accesseurs en lecture seule sur les propriétés
    Public ReadOnly Property TauxA() As Double
        Get
            Return mTauxA
        End Get
    End Property

    Public ReadOnly Property TauxB() As Double
        Get
            Return mTauxB
        End Get
    End Property

    Public ReadOnly Property TauxC() As Double
        Get
            Return mTauxC
        End Get
    End Property

#End Region

    'Constructeur
    Public Sub New(ByVal Mise As Double, ByVal CoteA As Double, ByVal CoteB As Double, ByVal CoteC As Double)
        ' Only stores the inputs; outputs stay 0, and the ValueBet strings Nothing, until a
        ' calculation method runs.
        mMise = Mise
        mCoteA = CoteA
        mCoteB = CoteB
        mCoteC = CoteC
    End Sub

#Region "Fonctions"

#Region "Repartiteur et Double Chance"

    ''' <summary>
    ''' Splits mMise so that B winning returns exactly mMise and the remainder goes on A. Example:
    ''' Mise 100, CoteA 2, CoteB 4 gives MiseB 25, MiseA 75, GainA 150, GainB 100, BeneficeA 50,
    ''' BeneficeB 0, RendementA 0.5 and NouvelleCote 1.5.
    ''' </summary>
    Public Sub Repartiteur()

        mMiseB = mMise / mCoteB
        mMiseA = mMise - mMiseB
        mMiseBArr = Math.Round(mMiseB)
        mMiseAArr = Math.Round(mMiseA)

        mMiseFinale = mMiseA + mMiseB
        mMiseFinaleArr = mMiseAArr + mMiseBArr

        mGainA = mCoteA * mMiseA
        mGainB = mCoteB * mMiseB
        mGainAArr = mCoteA * mMiseAArr
        mGainBArr = mCoteB * mMiseBArr

        mBeneficeA = mGainA - mMise
        mBeneficeB = mGainB - mMise
        ' The exact profits subtract mMise, which equals MiseA + MiseB here; the rounded ones
        ' subtract the rounded total, which can differ from mMise.
        mBeneficeAArr = mGainAArr - mMiseFinaleArr
        mBeneficeBArr = mGainBArr - mMiseFinaleArr

        mRendementA = mBeneficeA / (mMiseA + mMiseB)
        mRendementB = mBeneficeB / (mMiseA + mMiseB)
        mRendementAArr = mBeneficeAArr / (mMiseAArr + mMiseBArr)
        mRendementBArr = mBeneficeBArr / (mMiseAArr + mMiseBArr)

        ' Single odds that would pay A's return on the whole stake: 1 + RendementA.
        mNouvelleCote = mRendementA + 1


    End Sub

    ''' <summary>
    ''' Sizes stakes on A and B so that either winning pays the same amount, as one combined bet
    ''' would. Example: Mise 100, CoteA 2, CoteB 4 gives CoteDoubleChance 1.333, GainDoubleChance
    ''' 133.33, MiseA 66.67, MiseB 33.33, and a profit of 33.33, return 0.333, on either outcome.
    ''' </summary>
    Public Sub DoubleChance()

        ' Reciprocal of the summed inverse odds, i.e. the odds of a bet that wins when A or B
        ' wins.
        mCoteDoubleChance = (1 / (1 / mCoteA + 1 / mCoteB))
        mGainDoubleChance = mCoteDoubleChance * mMise
        ' 1 / (CoteA / Gain) equals Gain / CoteA, so CoteA × MiseA is GainDoubleChance; the two
        ' stakes together add up to mMise.
        mMiseA = 1 / (mCoteA / mGainDoubleChance)
        mMiseB = 1 / (mCoteB / mGainDoubleChance)
        mMiseAArr = Math.Round(mMiseA)
        mMiseBArr = Math.Round(mMiseB)

        mMiseFinale = mMiseA + mMiseB
        mMiseFinaleArr = mMiseAArr + mMiseBArr

        mGainA = mCoteA * mMiseA
        mGainB = mCoteB * mMiseB
        mGainAArr = mCoteA * mMiseAArr
        mGainBArr = mCoteB * mMiseBArr

        mBeneficeA = mGainA - mMise
        mBeneficeB = mGainB - mMise
        mBeneficeAArr = mGainAArr - mMiseFinaleArr
        mBeneficeBArr = mGainBArr - mMiseFinaleArr

        mRendementA = mBeneficeA / mMise
        mRendementB = mBeneficeB / mMise
        mRendementAArr = mBeneficeAArr / mMiseFinaleArr
        mRendementBArr = mBeneficeBArr / mMiseFinaleArr

    End Sub

#End Region

#Region "Surebet"

    ''' <summary>
    ''' Splits mMise over three outcomes so each one, if it wins, pays the same gain, mMise ×
    ''' IndiceSurebet. Example: Mise 100 with odds 2.5, 3.5, 4: inverse odds sum 0.9357,
    ''' IndiceSurebet 1.0687, stakes 42.75, 30.53, 26.72, each gain 106.87, profit 6.87, return
    ''' 0.0687.
    ''' </summary>
    Public Sub SurebetTroisSignes()

        mIndiceSurebet = (1 / (1 / mCoteA + 1 / mCoteB + 1 / mCoteC))
        ' mMise appears in every term of the ratio and cancels, so each stake is mMise times that
        ' outcome's share of the summed inverse odds, and the three stakes sum to mMise.
        mMiseA = mMise * ((mMise / mCoteA) / (mMise / mCoteA + mMise / mCoteB + mMise / mCoteC))
        mMiseB = mMise * ((mMise / mCoteB) / (mMise / mCoteA + mMise / mCoteB + mMise / mCoteC))
        mMiseC = mMise * ((mMise / mCoteC) / (mMise / mCoteA + mMise / mCoteB + mMise / mCoteC))
        mMiseAArr = Math.Round(mMiseA)
        mMiseBArr = Math.Round(mMiseB)
        mMiseCArr = Math.Round(mMiseC)

        mMiseFinale = mMiseA + mMiseB + mMiseC
        mMiseFinaleArr = mMiseAArr + mMiseBArr + mMiseCArr

        mGainA = mCoteA * mMiseA
        mGainB = mCoteB * mMiseB
        mGainC = mCoteC * mMiseC
        mGainAArr = mCoteA * mMiseAArr
        mGainBArr = mCoteB * mMiseBArr
        mGainCArr = mCoteC * mMiseCArr

        ' The exact profits are equal, and positive only when IndiceSurebet is above 1; the
        ' rounded ones can differ from one another.
        mBeneficeA = mGainA - (mMiseA + mMiseB + mMiseC)
        mBeneficeB = mGainB - (mMiseA + mMiseB + mMiseC)
        mBeneficeC = mGainC - (mMiseA + mMiseB + mMiseC)
        mBeneficeAArr = mGainAArr - (mMiseAArr + mMiseBArr + mMiseCArr)
        mBeneficeBArr = mGainBArr - (mMiseAArr + mMiseBArr + mMiseCArr)
        mBeneficeCArr = mGainCArr - (mMiseAArr + mMiseBArr + mMiseCArr)

        mRendementA = mBeneficeA / (mMiseA + mMiseB + mMiseC)
        mRendementB = mBeneficeB / (mMiseA + mMiseB + mMiseC)
        mRendementC = mBeneficeC / (mMiseA + mMiseB + mMiseC)
        mRendementAArr = mBeneficeAArr / (mMiseAArr + mMiseBArr + mMiseCArr)
        mRendementBArr = mBeneficeBArr / (mMiseAArr + mMiseBArr + mMiseCArr)
        mRendementCArr = mBeneficeCArr / (mMiseAArr + mMiseBArr + mMiseCArr)

    End Sub

    ''' <summary>
    ''' Two-outcome version of the same equal-gain split; no C field is written. Example: Mise 100,
    ''' both odds 2.1: IndiceSurebet 1.05, stakes 50 and 50, each gain 105, profit 5.
    ''' </summary>
    Public Sub SurebetDeuxSignes()

        mIndiceSurebet = (1 / (1 / mCoteA + 1 / mCoteB))
        mMiseA = mMise * ((mMise / mCoteA) / (mMise / mCoteA + mMise / mCoteB))
        mMiseB = mMise * ((mMise / mCoteB) / (mMise / mCoteA + mMise / mCoteB))
        mMiseAArr = Math.Round(mMiseA)
        mMiseBArr = Math.Round(mMiseB)

        mMiseFinale = mMiseA + mMiseB
        mMiseFinaleArr = mMiseAArr + mMiseBArr

        mGainA = mCoteA * mMiseA
        mGainB = mCoteB * mMiseB
        mGainAArr = mCoteA * mMiseAArr
        mGainBArr = mCoteB * mMiseBArr

        mBeneficeA = mGainA - (mMiseA + mMiseB)
        mBeneficeB = mGainB - (mMiseA + mMiseB)
        mBeneficeAArr = mGainAArr - (mMiseAArr + mMiseBArr)
        mBeneficeBArr = mGainBArr - (mMiseAArr + mMiseBArr)

        mRendementA = mBeneficeA / (mMiseA + mMiseB)
        mRendementB = mBeneficeB / (mMiseA + mMiseB)
        mRendementAArr = mBeneficeAArr / (mMiseAArr + mMiseBArr)
        mRendementBArr = mBeneficeBArr / (mMiseAArr + mMiseBArr)

    End Sub

    ''' <summary>
    ''' Starts from the three-outcome split for A and B, then sizes C so that C winning merely
    ''' refunds the whole outlay (BeneficeC is 0), while A or B winning keeps a profit.
    ''' </summary>
    Public Sub SurebetDeuxGagnantsUnRembourse()

        mIndiceSurebet = (1 / (1 / mCoteA + 1 / mCoteB + 1 / mCoteC))
        mMiseA = mMise * ((mMise / mCoteA) / (mMise / mCoteA + mMise / mCoteB + mMise / mCoteC))
        mMiseB = mMise * ((mMise / mCoteB) / (mMise / mCoteA + mMise / mCoteB + mMise / mCoteC))
        ' The C stake × (CoteC − 1) covers the A and B stakes, so CoteC × MiseC equals MiseA +
        ' MiseB + MiseC. A CoteC of 1 divides by zero and gives Infinity rather than an exception.
        mMiseC = (mMiseA + mMiseB) / (mCoteC - 1)
        mMiseAArr = Math.Round(mMiseA)
        mMiseBArr = Math.Round(mMiseB)
        mMiseCArr = Math.Round(mMiseC)

        mMiseFinale = mMiseA + mMiseB + mMiseC
        mMiseFinaleArr = mMiseAArr + mMiseBArr + mMiseCArr

        mGainA = mCoteA * mMiseA
        mGainB = mCoteB * mMiseB
        mGainC = mCoteC * mMiseC
        mGainAArr = mCoteA * mMiseAArr
        mGainBArr = mCoteB * mMiseBArr
        mGainCArr = mCoteC * mMiseCArr

        mBeneficeA = mGainA - mMiseFinale
        mBeneficeB = mGainB - mMiseFinale
        mBeneficeC = mGainC - mMiseFinale
        mBeneficeAArr = mGainAArr - mMiseFinaleArr
        mBeneficeBArr = mGainBArr - mMiseFinaleArr
        mBeneficeCArr = mGainCArr - mMiseFinaleArr

        mRendementA = mBeneficeA / mMiseFinale
        mRendementB = mBeneficeB / mMiseFinale
        mRendementC = mBeneficeC / mMiseFinale
        mRendementAArr = mBeneficeAArr / mMiseFinaleArr
        mRendementBArr = mBeneficeBArr / mMiseFinaleArr
        mRendementCArr = mBeneficeCArr / mMiseFinaleArr

    End Sub


    ''' <summary>
    ''' Keeps A's stake from the three-outcome split and sizes B and C so that B or C winning
    ''' returns exactly the total outlay, leaving profit only on A. Example: Mise 100, odds 4, 3, 3:
    ''' MiseA 27.27, denominator (2 × 2) − 1 = 3, MiseB and MiseC 27.27, total 81.82, GainB and
    ''' GainC 81.82, BeneficeA 27.27.
    ''' </summary>
    Public Sub SurebetUnGagnantDeuxRembourses()

        mIndiceSurebet = (1 / (1 / mCoteA + 1 / mCoteB + 1 / mCoteC))
        mMiseA = mMise * ((mMise / mCoteA) / (mMise / mCoteA + mMise / mCoteB + mMise / mCoteC))
        ' Both stakes share the denominator (CoteB − 1)(CoteC − 1) − 1; substituting shows
        ' BeneficeB and BeneficeC are 0. When that product equals 1, e.g. odds 2 and 2, the
        ' denominator is 0 and the stakes become infinite or NaN; below 1 they turn negative.
        mMiseB = mMiseA * mCoteC / ((mCoteB - 1) * (mCoteC - 1) - 1)
        mMiseC = mMiseA * mCoteB / ((mCoteC - 1) * (mCoteB - 1) - 1)
        mMiseAArr = Math.Round(mMiseA)
        mMiseBArr = Math.Round(mMiseB)
        mMiseCArr = Math.Round(mMiseC)

        mMiseFinale = mMiseA + mMiseB + mMiseC
        mMiseFinaleArr = mMiseAArr + mMiseBArr + mMiseCArr

        mGainA = mCoteA * mMiseA
        mGainB = mCoteB * mMiseB
        mGainC = mCoteC * mMiseC
        mGainAArr = mCoteA * mMiseAArr
        mGainBArr = mCoteB * mMiseBArr
        mGainCArr = mCoteC * mMiseCArr

        mBeneficeA = mGainA - mMiseFinale
        mBeneficeB = mGainB - mMiseFinale
        mBeneficeC = mGainC - mMiseFinale
        mBeneficeAArr = mGainAArr - mMiseFinaleArr
        mBeneficeBArr = mGainBArr - mMiseFinaleArr
        mBeneficeCArr = mGainCArr - mMiseFinaleArr

        mRendementA = mBeneficeA / mMiseFinale
        mRendementB = mBeneficeB / mMiseFinale
        mRendementC = mBeneficeC / mMiseFinale
        mRendementAArr = mBeneficeAArr / mMiseFinaleArr
        mRendementBArr = mBeneficeBArr / mMiseFinaleArr
        mRendementCArr = mBeneficeCArr / mMiseFinaleArr

    End Sub

#End Region

#Region "miniRisque"

    ''' <summary>
    ''' Variant of the three-outcome split in which mValeurTest is added to the stake in A's weight,
    ''' shifting stake toward A and away from C; B is then sized so that B winning refunds the whole
    ''' outlay. With ValeurTest 0, MiseA and MiseC equal the plain split values.
    ''' </summary>
    Public Sub MiniRisque1()

        mIndiceSurebet = (1 / (1 / mCoteA + 1 / mCoteB + 1 / mCoteC))
        ' Evaluated as (mMise × weight of A) / summed weights; MiseC uses the same denominator so
        ' both come from one weighting.
        mMiseA = mMise * ((mMise + mValeurTest) / mCoteA) / ((mMise + mValeurTest) / mCoteA + mMise / mCoteB + mMise / mCoteC)
        mMiseC = mMise * (mMise / mCoteC) / ((mMise + mValeurTest) / mCoteA + mMise / mCoteB + mMise / mCoteC)
        ' Placed after MiseA and MiseC because it depends on both: (CoteB − 1) × MiseB equals
        ' MiseA + MiseC, so BeneficeB is 0. A CoteB of 1 gives an infinite stake.
        mMiseB = (mMiseA + mMiseC) / (mCoteB - 1)
        mMiseFinale = mMiseA + mMiseB + mMiseC
        mMiseAArr = Math.Round(mMiseA)
        mMiseBArr = Math.Round(mMiseB)
        mMiseCArr = Math.Round(mMiseC)
        mMiseFinaleArr = mMiseAArr + mMiseBArr + mMiseCArr

        mGainA = mCoteA * mMiseA
        mGainB = mCoteB * mMiseB
        mGainC = mCoteC * mMiseC
        mGainAArr = mCoteA * mMiseAArr
        mGainBArr = mCoteB * mMiseBArr
        mGainCArr = mCoteC * mMiseCArr

        mBeneficeA = mGainA - mMiseFinale
        mBeneficeB = mGainB - mMiseFinale
        mBeneficeC = mGainC - mMiseFinale
        mBeneficeAArr = mGainAArr - mMiseFinaleArr
        mBeneficeBArr = mGainBArr - mMiseFinaleArr
        mBeneficeCArr = mGainCArr - mMiseFinaleArr

        mRendementA = mBeneficeA / mMiseFinale
        mRendementB = mBeneficeB / mMiseFinale
        mRendementC = mBeneficeC / mMiseFinale
        mRendementAArr = mBeneficeAArr / mMiseFinaleArr
        mRendementBArr = mBeneficeBArr / mMiseFinaleArr
        mRendementCArr = mBeneficeCArr / mMiseFinaleArr

    End Sub

    ''' <summary>
    ''' Like MiniRisque1 but treats ValeurTest as a percentage and applies it only to the C stake:
    ''' MiseA is the plain three-outcome split, while MiseC's denominator inflates A's weight by
    ''' that rate, making MiseC smaller; B again refunds the outlay.
    ''' </summary>
    Public Sub MiniRisque2()

        ' mValeurTest is an Integer, but / always yields a Double in Visual Basic, so 5 becomes
        ' 0.05 rather than 0.
        Dim taux As Double = mValeurTest / 100
        mIndiceSurebet = (1 / (1 / mCoteA + 1 / mCoteB + 1 / mCoteC))
        mMiseA = mMise * ((mMise / mCoteA) / (mMise / mCoteA + mMise / mCoteB + mMise / mCoteC))
        mMiseC = mMise * ((mMise / mCoteC) / ((mMise + mMise * taux) / mCoteA + mMise / mCoteB + mMise / mCoteC))
        mMiseB = (mMiseA + mMiseC) / (mCoteB - 1)
        mMiseFinale = mMiseA + mMiseB + mMiseC
        mMiseAArr = Math.Round(mMiseA)
        mMiseBArr = Math.Round(mMiseB)
        mMiseCArr = Math.Round(mMiseC)
        mMiseFinaleArr = mMiseAArr + mMiseBArr + mMiseCArr

        mGainA = mCoteA * mMiseA
        mGainB = mCoteB * mMiseB
        mGainC = mCoteC * mMiseC
        mGainAArr = mCoteA * mMiseAArr
        mGainBArr = mCoteB * mMiseBArr
        mGainCArr = mCoteC * mMiseCArr

        mBeneficeA = mGainA - mMiseFinale
        mBeneficeB = mGainB - mMiseFinale
        mBeneficeC = mGainC - mMiseFinale
        mBeneficeAArr = mGainAArr - mMiseFinaleArr
        mBeneficeBArr = mGainBArr - mMiseFinaleArr
        mBeneficeCArr = mGainCArr - mMiseFinaleArr

        mRendementA = mBeneficeA / mMiseFinale
        mRendementB = mBeneficeB / mMiseFinale
        mRendementC = mBeneficeC / mMiseFinale
        mRendementAArr = mBeneficeAArr / mMiseFinaleArr
        mRendementBArr = mBeneficeBArr / mMiseFinaleArr
        mRendementCArr = mBeneficeCArr / mMiseFinaleArr

    End Sub
#End Region

#Region "Taux de rendement et Commission Bookmaker"

    ''' <summary>
    ''' Payout rate of the three odds, 1 / Σ(1/odds), and the bookmaker margin as its complement.
    ''' Example: odds 2.5, 3.5, 4 give a rate of 1.0687 and a commission of −0.0687; a negative
    ''' commission marks the same case as IndiceSurebet above 1.
    ''' </summary>
    Public Sub CommissionBookmakerTroisSignes()

        mTauxRendement = (1 / (1 / mCoteA + 1 / mCoteB + 1 / mCoteC))
        mCommissionBookmaker = 1 - mTauxRendement

    End Sub

    ''' <summary>
    ''' Two-odds version. Example: 1.9 and 1.9 give inverse sum 1.0526, rate 0.95 and commission
    ''' 0.05.
    ''' </summary>
    Public Sub CommissionBookmakerDeuxSignes()

        mTauxRendement = (1 / (1 / mCoteA + 1 / mCoteB))
        mCommissionBookmaker = 1 - mTauxRendement

    End Sub
#End Region

#Region "Value Bet"

    ''' <summary>
    ''' Estimates are percentage chances (50 means 50 %). Each is compared with the implied
    ''' probability for that outcome; only when the estimate is strictly higher is the outcome
    ''' marked Oui, with CoteEstimee = 100 / estimate and Taux = real odds minus that. Otherwise
    ''' CoteEstimee and Taux are −1 and the flag is Non. Example: odds 2.5, 3.5, 4 and estimate 50
    ''' for A: ProbabiliteA 0.4275, so Oui, CoteEstimeeA 2, TauxA 0.5.
    ''' </summary>
    Public Sub ValueBet(ByVal mEstimationCoteA As Double, ByVal mEstimationCoteB As Double, ByVal mEstimationCoteC As Double)

        ' Local variable with the field's name, so it hides mTauxRendement and the TauxRendement
        ' property is not updated here.
        Dim mTauxRendement As Double = (1 / (1 / mCoteA + 1 / mCoteB + 1 / mCoteC))
        ' Scales each inverse odds by the payout rate so the three probabilities sum to 1,
        ' removing the bookmaker margin.
        mProbabiliteA = ((1 / mCoteA) * mTauxRendement)
        mProbabiliteB = ((1 / mCoteB) * mTauxRendement)
        mProbabiliteC = ((1 / mCoteC) * mTauxRendement)

        ' An estimate of 0 or less always falls into this branch, so 1 / (estimate / 100) is never
        ' evaluated with zero.
        If (mEstimationCoteA / 100) - mProbabiliteA <= 0 Then
            mCoteEstimeeA = -1
            mValueBetA = "Non"
            mTauxA = -1
        Else
            mCoteEstimeeA = 1 / (mEstimationCoteA / 100)
            mValueBetA = "Oui"
            mTauxA = mCoteA - mCoteEstimeeA
        End If

        If (mEstimationCoteB / 100) - mProbabiliteB <= 0 Then
            mCoteEstimeeB = -1
            mValueBetB = "Non"
            mTauxB = -1
        Else
            mCoteEstimeeB = 1 / (mEstimationCoteB / 100)
            mValueBetB = "Oui"
            mTauxB = mCoteB - mCoteEstimeeB
        End If

        If (mEstimationCoteC / 100) - mProbabiliteC <= 0 Then
            mCoteEstimeeC = -1
            mValueBetC = "Non"
            mTauxC = -1
        Else
            mCoteEstimeeC = 1 / (mEstimationCoteC / 100)
            mValueBetC = "Oui"
            mTauxC = mCoteC - mCoteEstimeeC
        End If

    End Sub

#End Region
#End Region

End Class
