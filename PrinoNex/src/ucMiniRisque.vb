' User control for a three-outcome stake calculator (A, B, C). InitControls stores a calculation
' mode (7 or 8) that sets the title and Tag and chooses which clsCalculateur method runs.
' btnValider_Click checks the five text boxes, parses them, builds a clsCalculateur, runs
' MiniRisque1 or MiniRisque2, and writes each result twice: plain and "Arr". It then raises
' Validate. Pressing Enter in any input box runs the same handler, so InitControls should be
' called before the first calculation.
Imports System.Math

Public Class ucMiniRisque

    Delegate Sub ValidateEventHandler()
    ''' <summary>
    ''' Raised only at the end of a calculation that passed every input check; a rejected input
    ''' returns earlier and does not raise it.
    ''' </summary>
    Public Event Validate As ValidateEventHandler

    ''' <summary>
    ''' Mode set by InitControls: 7 calls MiniRisque1, 8 calls MiniRisque2; it stays 0 until
    ''' InitControls runs.
    ''' </summary>
    Private mTypeCalcul As Byte
    ''' <summary>
    ''' Kept as a field so btnValider_Click can switch this tooltip on or off after each
    ''' calculation.
    ''' </summary>
    Private ttValeurIndice As ToolTip

#Region "Initialisations"

    Public Sub InitControls(ByVal TypeCalcul As Byte)

        mTypeCalcul = TypeCalcul

        ' Label1 appears only in mode 8.
        lblWarning.Visible = False : Label1.Visible = mTypeCalcul = 8

        Select Case mTypeCalcul
            Case 7
                ' Tag holds two strings separated by "|"; a mode other than 7 or 8 leaves Tag and
                ' the title unchanged.
                Me.Tag = "Optimisationmise1Gagnant1rembo|optimisation_mise"
                lblTitre3.Text = "Réajustement Surebet et/ou optimisation mise"
            Case 8
                Me.Tag = "Optimisationbnfice1001Gagnant1|optimisation_benefice"
                lblTitre3.Text = "Réajustement Surebet et/ou optimisation bénéfice"
        End Select

        ' Every result label is cleared so results from an earlier mode do not stay on screen.
        lblMiseA.Text = String.Empty : lblMiseB.Text = String.Empty : lblMiseC.Text = String.Empty : lblMiseTotale.Text = String.Empty
        lblMiseAArr.Text = String.Empty : lblMiseBArr.Text = String.Empty : lblMiseCArr.Text = String.Empty : lblMiseTotaleArr.Text = String.Empty

        lblGainA.Text = String.Empty : lblGainB.Text = String.Empty : lblGainC.Text = String.Empty
        lblGainAArr.Text = String.Empty : lblGainBArr.Text = String.Empty : lblGainCArr.Text = String.Empty

        lblBeneficeA.Text = String.Empty : lblBeneficeB.Text = String.Empty : lblBeneficeC.Text = String.Empty
        lblBeneficeAArr.Text = String.Empty : lblBeneficeBArr.Text = String.Empty : lblBeneficeCArr.Text = String.Empty

        lblRendementA.Text = String.Empty : lblRendementB.Text = String.Empty : lblRendementC.Text = String.Empty
        lblRendementAArr.Text = String.Empty : lblRendementBArr.Text = String.Empty : lblRendementCArr.Text = String.Empty

        '*  Affichage Tooltip sur IndiceSurebet
        Dim Tip As New ToolTip
        ' A new ToolTip is created on each call and is not kept in a field.
        Tip.SetToolTip(Me.lblIndiceSurebet, "Pour obtenir un Surebet valide l’indice doit être supérieur à 1.00")
        '* IndiceSurebet - ValeurIndice
        Me.ttValeurIndice = New ToolTip
        ' Off until a calculation gives an index below 1.
        Me.ttValeurIndice.Active = False
        Me.ttValeurIndice.SetToolTip(Me.lblValeurIndice, "Calcul inopérant, résultats négatifs (Perte).")

    End Sub

#End Region

#Region "Calcul"

    ''' <summary>
    ''' Inputs are checked in order; the first bad one shows an error, takes the focus and returns.
    ''' Me.Parent.Text is used as the caption, so the control must have a parent.
    ''' </summary>
    Private Sub btnValider_Click(sender As Object, e As EventArgs) Handles btnValider.Click

        If ValeurNumeriqueKO(txtMise) Then : MessageBox.Show("Valeur de la mise incorrecte.", Me.Parent.Text, MessageBoxButtons.OK, MessageBoxIcon.Error) : txtMise.Select() : Return : End If
        If ValeurNumeriqueKO(txtCoteA) Then : MessageBox.Show("Valeur de la cote du signe ""A"" incorrecte.", Me.Parent.Text, MessageBoxButtons.OK, MessageBoxIcon.Error) : txtCoteA.Select() : Return : End If
        If ValeurNumeriqueKO(txtCoteB) Then : MessageBox.Show("Valeur de la cote du signe ""B"" incorrecte.", Me.Parent.Text, MessageBoxButtons.OK, MessageBoxIcon.Error) : txtCoteB.Select() : Return : End If
        If ValeurNumeriqueKO(txtCoteC) Then : MessageBox.Show("Valeur de la cote du signe ""C"" incorrecte.", Me.Parent.Text, MessageBoxButtons.OK, MessageBoxIcon.Error) : txtCoteC.Select() : Return : End If
        ' Checked as a 16-bit integer, so "40000" is rejected even though it is parsed into an
        ' Integer below.
        If ValeurEntiereKO(txtValeurTest) Then : MessageBox.Show("Valeur de Test incorrecte.", Me.Parent.Text, MessageBoxButtons.OK, MessageBoxIcon.Error) : txtValeurTest.Select() : Return : End If

        Dim objCalcul As clsCalculateur
        '* Ajustement de la casse - Valeur cote
        Dim CoteA As Double : Dim CoteB As Double : Dim CoteC As Double : Dim Mise As Double
        Dim ValeurTest As Integer
        ' The TryParse results are ignored because the checks above have passed; FormatNumerique
        ' makes the same dot-to-comma change the check made, so "1.85" parses as 1.85 under a
        ' comma culture.
        Integer.TryParse(txtValeurTest.Text, ValeurTest) : Double.TryParse(FormatNumerique(txtMise.Text), Mise)
        Double.TryParse(FormatNumerique(txtCoteA.Text), CoteA) : Double.TryParse(FormatNumerique(txtCoteB.Text), CoteB) : Double.TryParse(FormatNumerique(txtCoteC.Text), CoteC)

        ' ValeurTest is set after the constructor and before the MiniRisque method runs.
        objCalcul = New clsCalculateur(Mise, CoteA, CoteB, CoteC) : objCalcul.ValeurTest = ValeurTest

        Select Case mTypeCalcul
            Case 7 : objCalcul.MiniRisque1()
            Case 8 : objCalcul.MiniRisque2()
            ' Any other mode calls no method, and the labels show what the calculator holds right
            ' after construction.
            Case Else
        End Select

        Me.lblValeurIndice.Text = objCalcul.IndiceSurebet.ToString("0.00000")

        ' "c" formats as currency in the current culture.
        lblMiseA.Text = String.Format("{0:c}", objCalcul.MiseA)
        lblMiseB.Text = String.Format("{0:c}", objCalcul.MiseB)
        lblMiseC.Text = String.Format("{0:c}", objCalcul.MiseC)
        lblMiseTotale.Text = String.Format("{0:c}", objCalcul.MiseFinale)

        lblMiseAArr.Text = String.Format("{0:c}", objCalcul.MiseAArr)
        lblMiseBArr.Text = String.Format("{0:c}", objCalcul.MiseBArr)
        lblMiseCArr.Text = String.Format("{0:c}", objCalcul.MiseCArr)
        lblMiseTotaleArr.Text = String.Format("{0:c}", objCalcul.MiseFinaleArr)

        lblGainA.Text = String.Format("{0:c}", objCalcul.GainA)
        lblGainB.Text = String.Format("{0:c}", objCalcul.GainB)
        lblGainC.Text = String.Format("{0:c}", objCalcul.GainC)

        lblGainAArr.Text = String.Format("{0:c}", objCalcul.GainAArr)
        lblGainBArr.Text = String.Format("{0:c}", objCalcul.GainBArr)
        lblGainCArr.Text = String.Format("{0:c}", objCalcul.GainCArr)

        ' FormatText runs after the text is set because it reads the formatted string.
        lblBeneficeA.Text = String.Format("{0:c}", objCalcul.BeneficeA) : FormatText(lblBeneficeA, True)
        lblBeneficeB.Text = String.Format("{0:c}", objCalcul.BeneficeB) : FormatText(lblBeneficeB, True)
        lblBeneficeC.Text = String.Format("{0:c}", objCalcul.BeneficeC) : FormatText(lblBeneficeC, True)

        lblBeneficeAArr.Text = String.Format("{0:c}", objCalcul.BeneficeAArr) : FormatText(lblBeneficeAArr, True)
        lblBeneficeBArr.Text = String.Format("{0:c}", objCalcul.BeneficeBArr) : FormatText(lblBeneficeBArr, True)
        lblBeneficeCArr.Text = String.Format("{0:c}", objCalcul.BeneficeCArr) : FormatText(lblBeneficeCArr, True)

        ' "p" multiplies by 100, so 0.05 shows as "5,00 %" under a French culture.
        lblRendementA.Text = String.Format("{0:p}", objCalcul.RendementA) : FormatText(lblRendementA)
        lblRendementB.Text = String.Format("{0:p}", objCalcul.RendementB) : FormatText(lblRendementB)
        lblRendementC.Text = String.Format("{0:p}", objCalcul.RendementC) : FormatText(lblRendementC)

        lblRendementAArr.Text = String.Format("{0:p}", objCalcul.RendementAArr) : FormatText(lblRendementAArr)
        lblRendementBArr.Text = String.Format("{0:p}", objCalcul.RendementBArr) : FormatText(lblRendementBArr)
        lblRendementCArr.Text = String.Format("{0:p}", objCalcul.RendementCArr) : FormatText(lblRendementCArr)

        '* Gestion affichage Surebet
        lblWarning.Text = "Attention, cotes insuffisantes pour un Surebet"
        ' The warning shows only when the index is strictly below 1, so exactly 1.00000 gives
        ' none; the index tooltip follows the warning.
        lblWarning.Visible = objCalcul.IndiceSurebet < 1 : Me.ttValeurIndice.Active = lblWarning.Visible

        objCalcul = Nothing

        '* Déclenchement validation
        RaiseEvent Validate()

    End Sub

    ''' <summary>
    ''' Works on the formatted text: "-3,20 €" turns dark red, a zero becomes "-", and a lone "-"
    ''' (length 1) keeps the normal colour.
    ''' </summary>
    Private Sub FormatText(ByVal lbl As Label, Optional ByVal blnRemoveMinus As Boolean = False)

        If lbl.Text IsNot Nothing Then
            If lbl.Text.StartsWith("-") AndAlso lbl.Text.Length > 1 Then
                lbl.ForeColor = Color.DarkRed
            Else
                ' A zero value ("0,00 €", "0,00 %") is replaced by a dash; "0,50 €" stays.
                If lbl.Text.StartsWith("0" & My.Application.Culture.NumberFormat.NumberDecimalSeparator) AndAlso lbl.Text.IndexOfAny("123456789".ToCharArray) < 0 Then : lbl.Text = "-" : End If
                lbl.ForeColor = SystemColors.ControlText
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns True when the text is invalid. Empty text becomes "a" so the conversion fails. Under
    ''' a comma culture, text that already has a comma is rejected and "." becomes ",", so "1.85"
    ''' passes and "1,85" fails. Under other cultures any comma is rejected.
    ''' </summary>
    Private Function ValeurNumeriqueKO(ByVal txt As TextBox) As Boolean

        Try
            Dim strTexte As String = txt.Text
            If strTexte.Length = 0 Then : strTexte = "a" : End If
            '* Ajustement des valeurs de contrôle
            '* Si Séparateur DEC = ","
            If My.Application.Culture.NumberFormat.NumberDecimalSeparator = "," Then
                If strTexte.Contains(",") Then : strTexte = "a" : End If
                strTexte = Replace(strTexte, ".", ",")
            ElseIf strTexte.Contains(",") Then
                strTexte = "a"
            End If
            Dim Test As Double = Convert.ToDouble(strTexte)
            Return False
        Catch ex As Exception : Return True
        End Try

    End Function

    Private Function ValeurEntiereKO(ByVal txt As TextBox) As Boolean
        'Conversion échec => Exception

        Try
            ' Empty text or a value outside -32768..32767 throws, and the check fails.
            Dim Test As Integer = Convert.ToInt16(txt.Text)
            Return False
        Catch ex As Exception
            Return True
        End Try

    End Function

    ''' <summary>
    ''' Does the same dot-to-comma change as ValeurNumeriqueKO so the text that is parsed matches
    ''' the text that was checked.
    ''' </summary>
    Private Function FormatNumerique(ByVal strTexte As String) As String

        If My.Application.Culture.NumberFormat.NumberDecimalSeparator = "," Then
            Return Replace(strTexte, ".", ",")
        End If
        Return strTexte

    End Function

#End Region

#Region "Evènements"

    'Keydown
    Private Sub txtKeyDown(sender As Object, e As KeyEventArgs) Handles txtMise.KeyDown, txtCoteA.KeyDown, txtCoteB.KeyDown, txtCoteC.KeyDown, txtValeurTest.KeyDown
        ' Keys.Enter and Keys.Return have the same value; the handler is called with Nothing
        ' because it does not use its arguments.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Return Then : btnValider_Click(Nothing, Nothing) : End If
    End Sub

    Private Sub txtSelectAll(sender As Object, e As EventArgs) Handles txtMise.Click, txtCoteA.Click, txtCoteB.Click, txtCoteC.Click, txtValeurTest.Click, txtMise.GotFocus, txtCoteA.GotFocus, txtCoteB.GotFocus, txtCoteC.GotFocus, txtValeurTest.GotFocus
        ' Wired only to TextBox events, so the cast always succeeds; selecting all lets a new
        ' value replace the old one.
        TryCast(sender, TextBox).SelectAll()
    End Sub

    'Form load
    Private Sub ucMiniRisque_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Select gives the focus, which fires GotFocus and selects the default stake.
        Me.txtMise.Text = My.Settings.CalculatorValeurMiseDefaut
        Me.txtMise.Select()
    End Sub

#End Region

End Class
