''' <summary>
''' Checks odds typed for two-outcome or three-outcome bets, passes them to clsCalculateur, and
''' shows the resulting payout rate and bookmaker commission as percentages. Each panel's button, or
''' Enter in one of its text boxes, first checks every odds field in order and stops at the first
''' bad one. It then parses the texts to Double, runs the matching calculation, fills the labels and
''' raises Validate. ValeurNumeriqueKO and FormatNumerique share the same decimal-separator rule, so
''' any text that passes validation parses to the value that was checked.
''' </summary>
Public Class ucCommissionBookmaker
    Public Event Validate()
    Private Sub btnValider3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnValider3.Click
        If ValeurNumeriqueKO(txtCoteA3) Then
            MessageBox.Show("Valeur de la cote du signe ""A"" (3 signes) incorrecte.", MyBase.Parent.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtCoteA3.Select()
            Exit Sub
        End If
        If ValeurNumeriqueKO(txtCoteB3) Then
            MessageBox.Show("Valeur de la cote du signe ""B"" (3 signes) incorrecte.", MyBase.Parent.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtCoteB3.Select()
            Exit Sub
        End If
        If ValeurNumeriqueKO(txtCoteC3) Then
            MessageBox.Show("Valeur de la cote du signe ""C"" (3 signes) incorrecte.", MyBase.Parent.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtCoteC3.Select()
            Exit Sub
        End If

        Dim oCalculateur As clsCalculateur
        Dim dblCoteA As Double, dblCoteB As Double, dblCoteC As Double
        Double.TryParse(FormatNumerique(txtCoteA3.Text), dblCoteA)
        Double.TryParse(FormatNumerique(txtCoteB3.Text), dblCoteB)
        Double.TryParse(FormatNumerique(txtCoteC3.Text), dblCoteC)
        oCalculateur = New clsCalculateur(0, dblCoteA, dblCoteB, dblCoteC)
        oCalculateur.CommissionBookmakerTroisSignes()
        ' The {0:p} format multiplies by 100 and adds the culture's percent sign. For example,
        ' 0.95 is shown as roughly "95.00 %".
        lblTauxVersement3.Text = String.Format("{0:p}", oCalculateur.TauxRendement)
        lblCommissionBookmaker3.Text = String.Format("{0:p}", oCalculateur.CommissionBookmaker)
        ' When TauxRendement is 1 or more, the commission label is left blank instead of showing a
        ' value.
        If oCalculateur.TauxRendement >= 1 Then
            lblCommissionBookmaker3.Text = String.Empty
        End If

        oCalculateur = Nothing

        RaiseEvent Validate()
    End Sub
    Private Sub btnValider2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnValider2.Click
        If ValeurNumeriqueKO(txtCoteA2) Then
            MessageBox.Show("Valeur de la cote du signe ""A"" (2 signes) incorrecte.", MyBase.Parent.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtCoteA2.Select()
            Exit Sub
        End If
        If ValeurNumeriqueKO(txtCoteB2) Then
            MessageBox.Show("Valeur de la cote du signe ""B"" (2 signes) incorrecte.", MyBase.Parent.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtCoteB2.Select()
            Exit Sub
        End If

        Dim oCalculateur As clsCalculateur
        Dim dblCoteA As Double, dblCoteB As Double
        Double.TryParse(FormatNumerique(txtCoteA2.Text), dblCoteA)
        Double.TryParse(FormatNumerique(txtCoteB2.Text), dblCoteB)
        ' The third odds argument is 0 here because only two outcomes exist.
        oCalculateur = New clsCalculateur(0, dblCoteA, dblCoteB, 0)
        oCalculateur.CommissionBookmakerDeuxSignes()
        LblTauxVersement2.Text = String.Format("{0:p}", oCalculateur.TauxRendement)
        lblCommissionBookmaker2.Text = String.Format("{0:p}", oCalculateur.CommissionBookmaker)
        If oCalculateur.TauxRendement >= 1 Then
            lblCommissionBookmaker2.Text = String.Empty
        End If

        oCalculateur = Nothing

        RaiseEvent Validate()
    End Sub

    ''' <summary>
    ''' Result labels start empty, and focus goes to the first three-outcome field.
    ''' </summary>
    Private Sub ucCommissionBookmaker_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblCommissionBookmaker2.Text = String.Empty
        lblCommissionBookmaker3.Text = String.Empty
        LblTauxVersement2.Text = String.Empty
        lblTauxVersement3.Text = String.Empty
        txtCoteA3.Select()
    End Sub
    ''' <summary>
    ''' Returns True when the text is not a usable number. Converting the sentinel "a" always
    ''' throws, so that case is reported as invalid.
    ''' </summary>
    Private Function ValeurNumeriqueKO(ByVal txt As TextBox) As Boolean
        Dim myValeurCsv As Double
        Dim strValeur As String
        Try
            strValeur = txt.Text
            If strValeur.Length = 0 Then strValeur = "a"
            ' With a comma-decimal culture, a typed comma is rejected and a period is turned into
            ' a comma. For example, "1.85" becomes "1,85" and converts. With other cultures, any
            ' comma is rejected, so thousands separators are never accepted.
            If My.Application.Culture.NumberFormat.NumberDecimalSeparator = "," Then
                If strValeur.Contains(",") Then strValeur = "a"
                strValeur = Replace(strValeur, ".", ",")
            ElseIf strValeur.Contains(",") Then
                strValeur = "a"
            End If

            myValeurCsv = Convert.ToDouble(strValeur)

            ValeurNumeriqueKO = False
        Catch ex As Exception
            ValeurNumeriqueKO = True
        End Try
    End Function

    ''' <summary>
    ''' Applies the same period-to-comma swap as ValeurNumeriqueKO, so that the parse reads the text
    ''' the same way validation did.
    ''' </summary>
    Private Function FormatNumerique(ByVal strTexte As String) As String
        If My.Application.Culture.NumberFormat.NumberDecimalSeparator = "," Then
            FormatNumerique = Replace(strTexte, ".", ",")
        Else
            FormatNumerique = strTexte
        End If
    End Function

    ''' <summary>
    ''' Enter in any three-outcome field runs the same path as that panel's button.
    ''' </summary>
    Private Sub txtTroisSignesKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCoteA3.KeyDown, txtCoteB3.KeyDown, txtCoteC3.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Enter Then
            btnValider3_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub txtDeuxSignesKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCoteA2.KeyDown, txtCoteB2.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Enter Then
            btnValider2_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Selecting all the text on focus or click lets a new odds value replace the old one by simply
    ''' typing.
    ''' </summary>
    Private Sub txtSelectAll(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCoteA2.GotFocus, txtCoteB2.GotFocus, txtCoteC3.GotFocus, txtCoteB3.GotFocus, txtCoteA3.GotFocus, txtCoteA2.Click, txtCoteB2.Click, txtCoteC3.Click, txtCoteB3.Click, txtCoteA3.Click
        CType(sender, TextBox).SelectAll()
    End Sub

End Class
