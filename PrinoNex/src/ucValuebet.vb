''' <summary>
''' A user control that takes a bookmaker odd and an estimated odd for each of three outcomes, A, B
''' and C, checks them, and displays results computed by clsCalculateur. The button, or Enter in any
''' of the six boxes, runs the checks in order and stops at the first bad field, showing an error
''' titled with the parent's text and returning focus to that field. When all six pass, the texts
''' are adjusted to the culture's decimal separator, parsed and given to a clsCalculateur. Its
''' probabilities, estimated odds, value-bet results and rates fill the labels, and only then is
''' Validate raised.
''' </summary>
Public Class ucValuebet

	''' <summary>
	''' Raised only after a run that passed every check; a rejected field exits before this point.
	''' </summary>
	Public Event Validate()

	Private Sub btnValider_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnValider.Click

		' Vérification des zones saisies
		If Me.ValeurNumeriqueKO(Me.txtBookmakerCoteA) Then
			MessageBox.Show("Valeur de la cote bookmaker du signe ""A"" incorrecte.", Me.Parent.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
			Me.txtBookmakerCoteA.Select()
			Exit Sub
		End If
		If Me.ValeurNumeriqueKO(Me.txtBookmakerCoteB) Then
			MessageBox.Show("Valeur de la cote bookmaker du signe ""B"" incorrecte.", Me.Parent.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
			Me.txtBookmakerCoteB.Select()
			Exit Sub
		End If
		If Me.ValeurNumeriqueKO(Me.txtBookmakerCoteC) Then
			MessageBox.Show("Valeur de la cote bookmaker du signe ""C"" incorrecte.", Me.Parent.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
			Me.txtBookmakerCoteC.Select()
			Exit Sub
		End If
		If Me.ValeurNumeriqueKO(Me.txtEstimationCoteA) Then
			MessageBox.Show("Valeur de votre cote estimée du signe ""A"" incorrecte.", Me.Parent.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
			Me.txtEstimationCoteA.Select()
			Exit Sub
		End If
		If Me.ValeurNumeriqueKO(Me.txtEstimationCoteB) Then
			MessageBox.Show("Valeur de votre cote estimée du signe ""B"" incorrecte.", Me.Parent.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
			Me.txtEstimationCoteB.Select()
			Exit Sub
		End If
		If Me.ValeurNumeriqueKO(Me.txtEstimationCoteC) Then
			MessageBox.Show("Valeur de votre cote estimée du signe ""C"" incorrecte.", Me.Parent.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
			Me.txtEstimationCoteC.Select()
			Exit Sub
		End If

		Dim Calculateur As clsCalculateur
		Dim dblBookmakerCoteA As Double
		' Each text already passed ValeurNumeriqueKO under the same dot-to-comma change and the
		' same culture, so these parses read the values that check accepted.
		Double.TryParse(FormatNumerique(txtBookmakerCoteA.Text), dblBookmakerCoteA)
		Dim dblBookmakerCoteB As Double
		Double.TryParse(FormatNumerique(txtBookmakerCoteB.Text), dblBookmakerCoteB)
		Dim dblBookmakerCoteC As Double
		Double.TryParse(FormatNumerique(txtBookmakerCoteC.Text), dblBookmakerCoteC)

		Dim dblEstimationCoteA As Double
		Double.TryParse(FormatNumerique(txtEstimationCoteA.Text), dblEstimationCoteA)
		Dim dblEstimationCoteB As Double
		Double.TryParse(FormatNumerique(txtEstimationCoteB.Text), dblEstimationCoteB)
		Dim dblEstimationCoteC As Double
		Double.TryParse(FormatNumerique(txtEstimationCoteC.Text), dblEstimationCoteC)

		' Labels are cleared first so that, where the guards below skip a label, no result from a
		' previous run stays on screen.
		Me.lblProbabiliteA.Text = String.Empty
		Me.lblProbabiliteB.Text = String.Empty
		Me.lblProbabiliteC.Text = String.Empty

		Me.lblCoteEstimeeA.Text = String.Empty
		Me.lblCoteEstimeeB.Text = String.Empty
		Me.lblCoteEstimeeC.Text = String.Empty

		Me.lblValuebetA.Text = String.Empty
		Me.lblValuebetB.Text = String.Empty
		Me.lblValuebetB.Text = String.Empty

		Me.lblTauxA.Text = String.Empty
		Me.lblTauxB.Text = String.Empty
		Me.lblTauxC.Text = String.Empty

		' The first argument is passed as 0 and the bookmaker odds follow in A, B, C order.
		Calculateur = New clsCalculateur(0, dblBookmakerCoteA, dblBookmakerCoteB, dblBookmakerCoteC)
		' ValueBet must run before any result property below is read.
		Calculateur.ValueBet(dblEstimationCoteA, dblEstimationCoteB, dblEstimationCoteC)

		' The "p" format multiplies by 100 and adds the culture's percent sign, so 0.25 shows as
		' about 25.00 %.
		Me.lblProbabiliteA.Text = String.Format("{0:p}", Calculateur.ProbabiliteA)
		Me.lblProbabiliteB.Text = String.Format("{0:p}", Calculateur.ProbabiliteB)
		Me.lblProbabiliteC.Text = String.Format("{0:p}", Calculateur.ProbabiliteC)

		' An estimated odd of zero or less leaves both its odd label and its rate label blank.
		If (Calculateur.CoteEstimeeA > 0) Then Me.lblCoteEstimeeA.Text = Calculateur.CoteEstimeeA.ToString("0.00")
		If (Calculateur.CoteEstimeeB > 0) Then Me.lblCoteEstimeeB.Text = Calculateur.CoteEstimeeB.ToString("0.00")
		If (Calculateur.CoteEstimeeC > 0) Then Me.lblCoteEstimeeC.Text = Calculateur.CoteEstimeeC.ToString("0.00")

		Me.lblValuebetA.Text = Calculateur.ValueBetA
		Me.lblValuebetB.Text = Calculateur.ValueBetB
		Me.lblValuebetC.Text = Calculateur.ValueBetC

		If (Calculateur.CoteEstimeeA > 0) Then Me.lblTauxA.Text = String.Format("{0:p}", Calculateur.TauxA)
		If (Calculateur.CoteEstimeeB > 0) Then Me.lblTauxB.Text = String.Format("{0:p}", Calculateur.TauxB)
		If (Calculateur.CoteEstimeeC > 0) Then Me.lblTauxC.Text = String.Format("{0:p}", Calculateur.TauxC)

		Calculateur = Nothing

		RaiseEvent Validate()

	End Sub

	''' <summary>
	''' Clears the probability and rate labels and puts the cursor in the first bookmaker box.
	''' </summary>
	Private Sub ucValuebet_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
		Me.lblProbabiliteA.Text = String.Empty
		Me.lblProbabiliteB.Text = String.Empty
		Me.lblProbabiliteC.Text = String.Empty

		Me.lblTauxA.Text = String.Empty
		Me.lblTauxB.Text = String.Empty
		Me.lblTauxC.Text = String.Empty

		Me.txtBookmakerCoteA.Select()
	End Sub

	Private Function ValeurNumeriqueKO(ByVal txt As TextBox) As Boolean
		Try
			Dim strTexte As String = txt.Text
			If strTexte.Length = 0 Then strTexte = "a"
			If My.Application.Culture.NumberFormat.NumberDecimalSeparator = "," Then
				If (strTexte.Contains(",")) Then strTexte = "a"
				strTexte = Replace(strTexte, ".", ",")
			ElseIf strTexte.Contains(",") Then
				strTexte = "a"
			End If
			Dim dblTemp As Double = Convert.ToDouble(strTexte)
			Return False
		Catch ex As Exception
			Return True
		End Try
	End Function

	''' <summary>
	''' Applies the same dot-to-comma change as the check but rejects nothing, so "2.10" becomes
	''' "2,10" under a comma-decimal culture.
	''' </summary>
	Private Function FormatNumerique(ByVal strTexte As String) As String
		If My.Application.Culture.NumberFormat.NumberDecimalSeparator = "," Then
			Return Replace(strTexte, ".", ",")
		Else
			Return strTexte
		End If
	End Function

	Private Sub txtKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBookmakerCoteA.KeyDown, txtBookmakerCoteB.KeyDown, txtBookmakerCoteC.KeyDown _
																					, txtEstimationCoteA.KeyDown, txtEstimationCoteB.KeyDown, txtEstimationCoteC.KeyDown
		' Enter in any input box runs the same path as the button, passing Nothing for sender and
		' e.
		If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Return Then Me.btnValider_Click(Nothing, Nothing)
	End Sub

	Private Sub txtSelectAll(ByVal sender As Object, ByVal e As EventArgs) Handles txtBookmakerCoteA.GotFocus, txtBookmakerCoteB.GotFocus, txtBookmakerCoteC.GotFocus _
																				,txtEstimationCoteA.GotFocus, txtEstimationCoteB.GotFocus, txtEstimationCoteC.GotFocus _
																				, txtBookmakerCoteA.Click, txtBookmakerCoteB.Click, txtBookmakerCoteC.Click _
																				,txtEstimationCoteA.Click, txtEstimationCoteB.Click, txtEstimationCoteC.Click
		' Selecting the whole text on focus or click lets a newly typed odd replace the old one.
		DirectCast(sender, TextBox).SelectAll()
	End Sub

End Class
