' Drives a user control for betting calculators: InitControls takes a mode number, relabels, hides
' and moves labels for it, and blanks the result labels. The Select Case blocks handle modes 1 to
' 6. The mode is kept in mTypeCalcul, and btnValider_Click reads it again to pick both the input
' checks and the clsCalculateur method to run. On validation the text boxes are checked with
' ValeurNumeriqueKO and converted through FormatNumerique and Double.TryParse. The mode's
' calculation then runs, and its results go into currency and percent labels coloured by
' FormatText before Validate is raised. Pressing Enter in an input box runs the same path, and
' focusing or clicking a box selects its text.
Option Explicit On
Option Strict On

''' <summary>
''' Whoever embeds the control calls InitControls to pick a mode and may handle Validate to react
''' once results are on screen.
''' </summary>
Public Class ucCalculateur

   'types de calcul
   Private mTypeCalcul As Byte

   'Controles dynamiques
   Private ttValeurIndice As ToolTip

   ''' <summary>
   ''' Raised at the very end of btnValider_Click after the results are written. It is not raised
   ''' when an input check fails.
   ''' </summary>
   Public Event Validate()

   Public Sub InitControls(ByVal TypeCalcul As Byte)
      mTypeCalcul = TypeCalcul

      ' Common defaults for every mode; the branches below then override titles, visibility and
      ' positions.
      lblTitre2.Text = "Répartiteur"
      lblAouBGagne.Visible = False
      lblWarning.Visible = False

      'Uniquement pour les calculs à 3 signes
      Dim blnTroisSignes As Boolean = mTypeCalcul = 3 Or mTypeCalcul = 5 Or mTypeCalcul = 6
      lblCoteC.Visible = blnTroisSignes
      txtCoteC.Visible = blnTroisSignes
      lblPlaceC.Visible = blnTroisSignes
      lblMiseC.Visible = blnTroisSignes
      lblMiseCArr.Visible = blnTroisSignes
      lblCGagne.Visible = blnTroisSignes
      lblGainC.Visible = blnTroisSignes
      lblGainCArr.Visible = blnTroisSignes
      lblBeneficeC.Visible = blnTroisSignes
      lblBeneficeCArr.Visible = blnTroisSignes
      lblRendementC.Visible = blnTroisSignes
      lblRendementCArr.Visible = blnTroisSignes

      lblNouvelleCote.Visible = False

      ' Default wording. Modes 2 and 3 overwrite both lines, modes 4 and 5 only the B line, and
      ' modes 1 and 6 keep both.
      lblPlaceB.Text = "Placez sur votre signe ""B"" (à Rembourser) :"
      lblPlaceC.Text = "Placez sur votre signe ""C"" (à Rembourser) :"

      Select Case mTypeCalcul
         Case 1
            ' Tag receives a pipe-separated pair of identifiers for the mode.
            Me.Tag = "100Gagnantsinon100Rembours2sig|1gagnant_1remboursé"
            lblTitre1.Text = "100% Gagnant ou Remboursé"
            lblIndiceSurebet.Visible = False
            lblValeurIndice.Visible = False
            lblCoteA.Text = "Cote du signe A (à gagner) :"
            lblCoteB.Text = "Cote du signe B (à rembourser) :"
            ' Mode 1 reuses the C odds row to show the computed new odds. The caption is bolded
            ' and shown, and lblNouvelleCote takes txtCoteC's horizontal place, because the text
            ' box stays hidden in this two-sign mode.
            lblCoteC.Font = New System.Drawing.Font(lblCoteC.Font, FontStyle.Bold)
            lblCoteC.Text = "Nouvelle cote"
            lblCoteC.Visible = True
            lblNouvelleCote.Visible = True
            lblNouvelleCote.Left = txtCoteC.Left
            ' Moves the results up one row. The result labels must read lblMiseFinale's top before
            ' lblMiseFinale itself moves to the C stake row, so this order has to stay.
            lblResultatFinancier.Top = lblMiseFinale.Top
            lblResultatFinancierExact.Top = lblMiseFinale.Top
            lblResultatFinancierArr.Top = lblMiseFinale.Top
            lblMiseFinale.Top = lblPlaceC.Top
            lblMiseTotale.Top = lblPlaceC.Top
            lblMiseTotaleArr.Top = lblPlaceC.Top
            ' Panel1 is placed 1 px under the results and shrinks by one row (lblCGagne's height
            ' plus a 3 px gap) because no C outcome is shown. The control then ends exactly at the
            ' panel's bottom.
            Panel1.Top = lblResultatFinancier.Top + lblResultatFinancier.Height + 1
            Panel1.Height -= lblCGagne.Height + 3
            Me.Height = Panel1.Top + Panel1.Height
         Case 2
            Me.Tag = "DoubleChance|2gagnants_double_chance"
            lblTitre1.Text = "Double chance"
            lblTitre2.Text = "Calculateur de la double chance"
            lblIndiceSurebet.Visible = False
            lblValeurIndice.Visible = False
            ' In mode 2 the C odds row becomes a caption only, so its text box is hidden.
            lblCoteC.Text = "Les signes A et B sont associés"
            lblCoteC.Visible = True
            txtCoteC.Visible = False
            lblRepartitionMise.Visible = True
            ' Row A now shows the double-chance odds, which btnValider_Click writes into lblMiseA.
            ' Rows B and C show the stakes on A and B. Row A takes the header's old top, and the
            ' header then moves 3 px below row A.
            lblPlaceA.Text = "Cote de la Double Chance"
            lblPlaceA.Top = lblRepartitionMise.Top
            lblMiseA.Top = lblPlaceA.Top
            lblRepartitionMise.Top = lblPlaceA.Top + lblPlaceA.Height + 3
            lblRepartitionMiseExacte.Top = lblPlaceA.Top + lblPlaceA.Height + 3
            lblRepartitionMiseArr.Top = lblPlaceA.Top + lblPlaceA.Height + 3
            lblPlaceB.Text = "Placez sur votre signe ""A"" (à Gagner) :"
            lblPlaceC.Text = "Placez sur votre signe ""B"" (à Gagner) :"
            lblPlaceC.Visible = True
            lblMiseC.Visible = True
            lblMiseCArr.Visible = True
            ' Here the results sit 3 px under the final stake row instead of on it, because rows B
            ' and C are both in use.
            lblResultatFinancier.Top = lblMiseFinale.Top + lblMiseFinale.Height + 3
            lblResultatFinancierExact.Top = lblMiseFinale.Top + lblMiseFinale.Height + 3
            lblResultatFinancierArr.Top = lblMiseFinale.Top + lblMiseFinale.Height + 3
            Panel1.Top = lblResultatFinancier.Top + lblResultatFinancier.Height + 1
            Panel1.Height -= lblCGagne.Height + 3
            ' Only two outcomes exist in double chance, so the C outcome column is hidden again
            ' after the panel has been resized.
            lblCGagne.Visible = False
            lblGainC.Visible = False
            lblBeneficeC.Visible = False
            lblRendementC.Visible = False
            lblGainCArr.Visible = False
            lblBeneficeCArr.Visible = False
            lblRendementCArr.Visible = False
            Me.Height = Panel1.Top + Panel1.Height
         Case 3
            Me.Tag = "Surebet100gagnant3signes|surebet_3_signes"
            lblTitre1.Text = "Surebet"
            lblTitreSignes.Text = "3 signes"
            lblPlaceB.Text = "Placez sur votre signe ""B"" (à Gagner) :"
            lblPlaceC.Text = "Placez sur votre signe ""C"" (à Gagner) :"
            ' Mode 3 keeps the designer layout; only the panel is placed under the results and the
            ' height is fitted to it.
            Panel1.Top = lblResultatFinancier.Top + lblResultatFinancier.Height + 1
            Me.Height = Panel1.Top + Panel1.Height
         Case 4
            Me.Tag = "Surebet100gagnant2signes|surebet_2_signes"
            lblTitre1.Text = "Surebet"
            lblTitreSignes.Text = "2 signes"
            lblPlaceB.Text = "Placez sur votre signe ""B"" (à Gagner) :"

            ' Delta is how far Label2 moves up into the C odds slot, and every control below it
            ' moves by the same amount. For example, Label2 at 200 and lblCoteC at 170 give Delta
            ' = 30, so each listed control rises 30 px.
            Dim Delta As Integer = Me.Label2.Top
            Label2.Top = Me.lblCoteC.Top
            Delta = Delta - Label2.Top
            Me.lblTitre2.Top -= Delta
            Me.btnValider.Top -= Delta

            Me.lblIndiceSurebet.Top -= Delta
            Me.lblValeurIndice.Top -= Delta
            Me.lblWarning.Top -= Delta

            Me.lblRepartitionMise.Top -= Delta
            Me.lblRepartitionMiseExacte.Top -= Delta
            Me.lblRepartitionMiseArr.Top -= Delta

            Me.lblPlaceA.Top -= Delta
            Me.lblMiseA.Top -= Delta
            Me.lblMiseAArr.Top -= Delta

            Me.lblPlaceB.Top -= Delta
            Me.lblMiseB.Top -= Delta
            Me.lblMiseBArr.Top -= Delta

            Me.lblPlaceC.Top -= Delta
            Me.lblMiseC.Top -= Delta
            Me.lblMiseCArr.Top -= Delta

            Me.lblMiseFinale.Top -= Delta
            Me.lblMiseTotale.Top -= Delta
            Me.lblMiseTotaleArr.Top -= Delta

            ' After the shift, the same reordering as in mode 1 applies: the results first take
            ' lblMiseFinale's top, then the final stake labels take the emptied C stake row.
            lblResultatFinancier.Top = lblMiseFinale.Top
            lblResultatFinancierExact.Top = lblMiseFinale.Top
            lblResultatFinancierArr.Top = lblMiseFinale.Top
            lblMiseFinale.Top = lblPlaceC.Top
            lblMiseTotale.Top = lblPlaceC.Top
            lblMiseTotaleArr.Top = lblPlaceC.Top
            Panel1.Top = lblResultatFinancier.Top + lblResultatFinancier.Height + 1
            Panel1.Height -= lblCGagne.Height + 3
            Me.Height = Panel1.Top + Panel1.Height
         Case 5
            Me.Tag = "Surebet2Gagnants1Rembours|2_gagnants_1_rembourse"
            lblTitre1.Text = "Surebet : 2 Gagnants && 1 Remboursé"
            lblTitreSignes.Text = "3 signes"
            ' Modes 5 and 6 show the total stake labels explicitly and make no panel or height
            ' change, so the designer layout remains.
            lblMiseTotale.Visible = True
            lblMiseTotaleArr.Visible = True
            lblMiseFinale.Visible = True
            lblPlaceB.Text = "Placez sur votre signe ""B"" (à Gagner) :"
         Case 6
            Me.Tag = "Surebet1Gagnant2Rembourss|1_gagnant_2_rembourses"
            lblTitre1.Text = "Surebet :  1 Gagnant && 2 Remboursés"
            lblTitreSignes.Text = "3 signes"
            lblMiseTotale.Visible = True
            lblMiseFinale.Visible = True
            lblMiseTotaleArr.Visible = True
      End Select

      ' Blanks the results so that a newly chosen mode shows no figures until its first
      ' calculation. Labels not listed here keep their designer text.
      lblMiseA.Text = String.Empty
      lblMiseAArr.Text = String.Empty
      lblMiseB.Text = String.Empty
      lblMiseBArr.Text = String.Empty
      lblMiseC.Text = String.Empty
      lblMiseCArr.Text = String.Empty
      lblMiseTotale.Text = String.Empty
      lblMiseTotaleArr.Text = String.Empty

      lblNouvelleCote.Text = String.Empty

      lblGainA.Text = String.Empty
      lblGainAArr.Text = String.Empty
      lblGainB.Text = String.Empty
      lblGainBArr.Text = String.Empty
      lblGainC.Text = String.Empty
      lblGainCArr.Text = String.Empty

      lblBeneficeA.Text = String.Empty
      lblBeneficeAArr.Text = String.Empty
      lblBeneficeB.Text = String.Empty
      lblBeneficeBArr.Text = String.Empty
      lblBeneficeC.Text = String.Empty
      lblBeneficeCArr.Text = String.Empty

      lblRendementA.Text = String.Empty
      lblRendementAArr.Text = String.Empty
      lblRendementB.Text = String.Empty
      lblRendementBArr.Text = String.Empty
      lblRendementC.Text = String.Empty
      lblRendementCArr.Text = String.Empty

      ' This tooltip is held only by a local variable, and each call to InitControls creates a new
      ' one.
      Dim toolTipIndiceSurebet As New ToolTip
      toolTipIndiceSurebet.SetToolTip(lblIndiceSurebet, _
         "Pour obtenir un Surebet valide l’indice doit être supérieur à 1.00")

      'Tooltip pour la valeur de l'indice
      ttValeurIndice = New ToolTip
      ' Starts inactive; btnValider_Click turns it on only while the index is below 1.
      ttValeurIndice.Active = False
      ttValeurIndice.SetToolTip(lblValeurIndice, "Calcul inopérant, résultats négatifs (Perte).")

   End Sub

   Private Sub ucCalculateur_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
      ' Fits the height to Panel1's bottom plus 4 px, which replaces any height InitControls set
      ' before Load fired. The default stake comes from the settings, and focus goes to that box.
      Me.Height = Panel1.Top + Panel1.Height + 4
      txtMise.Text = My.Settings.CalculatorValeurMiseDefaut
      txtMise.Select()
   End Sub

   Private Sub btnValider_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnValider.Click


      ' Same test as in InitControls. It makes the C box part of the checks only in the three-sign
      ' modes.
      Dim blnTroisSignes As Boolean = mTypeCalcul = 3 Or mTypeCalcul = 5 Or mTypeCalcul = 6

      'Validation des donnée
      If ValeurNumeriqueKO(txtMise) Then
         'message d'erreur si valeur incorrecte
         MessageBox.Show("Valeur de la mise incorrecte.", Me.Parent.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
         txtMise.Select()
         Return
      End If

      If ValeurNumeriqueKO(txtCoteA) Then
         'message d'erreur si valeur incorrecte
         MessageBox.Show("Valeur de la cote du signe ""A"" incorrecte.", Me.Parent.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
         txtCoteA.Select()
         Return
      End If

      If ValeurNumeriqueKO(txtCoteB) Then
         'message d'erreur si valeur incorrecte
         MessageBox.Show("Valeur de la cote du signe ""B"" incorrecte.", Me.Parent.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
         txtCoteB.Select()
         Return
      End If

      ' In modes 1, 2 and 4 a C box that is empty or unreadable is accepted, because it is not
      ' checked.
      If ValeurNumeriqueKO(txtCoteC) And blnTroisSignes Then
         'message d'erreur si valeur incorrecte
         MessageBox.Show("Valeur de la cote du signe ""C"" incorrecte.", Me.Parent.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
         txtCoteC.Select()
         Return
      End If

      'Lancement du calcul
      Dim myCalculateur As clsCalculateur
      Dim dblCoteA, dblCoteB, dblCoteC, dblMise As Double
      ' These parses apply the same dot-to-comma swap the checks used. txtCoteC is parsed in every
      ' mode, and TryParse yields 0 when it fails: an empty C box in mode 4 gives dblCoteC = 0.
      Double.TryParse(FormatNumerique(txtMise.Text), dblMise)
      Double.TryParse(FormatNumerique(txtCoteA.Text), dblCoteA)
      Double.TryParse(FormatNumerique(txtCoteB.Text), dblCoteB)
      Double.TryParse(FormatNumerique(txtCoteC.Text), dblCoteC)
      ' Each branch below calls the mode's method first and only then reads the result properties.
      myCalculateur = New clsCalculateur(dblMise, dblCoteA, dblCoteB, dblCoteC)

      Select Case mTypeCalcul
         Case 1 'Répartiteur classique
            'Repartition
            myCalculateur.Repartiteur()

            'Afficher le resultats
            lblNouvelleCote.Text = myCalculateur.NouvelleCote.ToString("0.00")
            lblMiseA.Text = String.Format("{0:c}", myCalculateur.MiseA)
            lblMiseB.Text = String.Format("{0:c}", myCalculateur.MiseB)
            lblMiseAArr.Text = String.Format("{0:c}", myCalculateur.MiseAArr)
            lblMiseBArr.Text = String.Format("{0:c}", myCalculateur.MiseBArr)
            lblMiseTotale.Text = String.Format("{0:c}", myCalculateur.MiseFinale)
            lblMiseTotaleArr.Text = String.Format("{0:c}", myCalculateur.MiseFinaleArr)
            lblGainA.Text = String.Format("{0:c}", myCalculateur.GainA)
            lblGainB.Text = String.Format("{0:c}", myCalculateur.GainB)
            lblGainAArr.Text = String.Format("{0:c}", myCalculateur.GainAArr)
            lblGainBArr.Text = String.Format("{0:c}", myCalculateur.GainBArr)
            ' FormatText must come after the Text assignment because it reads the text. It turns
            ' negatives dark red and may replace a zero value with "-".
            lblBeneficeA.Text = String.Format("{0:c}", myCalculateur.BeneficeA) : FormatText(lblBeneficeA, True)
            lblBeneficeB.Text = String.Format("{0:c}", myCalculateur.BeneficeB) : FormatText(lblBeneficeB, True)
            lblBeneficeAArr.Text = String.Format("{0:c}", myCalculateur.BeneficeAArr) : FormatText(lblBeneficeAArr, True)
            lblBeneficeBArr.Text = String.Format("{0:c}", myCalculateur.BeneficeBArr) : FormatText(lblBeneficeBArr, True)
            lblRendementA.Text = String.Format("{0:p}", myCalculateur.RendementA) : FormatText(lblRendementA)
            lblRendementB.Text = String.Format("{0:p}", myCalculateur.RendementB) : FormatText(lblRendementB)
            lblRendementAArr.Text = String.Format("{0:p}", myCalculateur.RendementAArr) : FormatText(lblRendementAArr)
            lblRendementBArr.Text = String.Format("{0:p}", myCalculateur.RendementBArr) : FormatText(lblRendementBArr)

         Case 2
            'mis en place de la double chance
            myCalculateur.DoubleChance()

            'Afficher le resultats

            lblMiseA.Text = myCalculateur.CoteDoubleChance.ToString("0.00")
            lblMiseB.Text = myCalculateur.MiseA.ToString("c")
            lblMiseC.Text = myCalculateur.MiseB.ToString("c")
            lblMiseBArr.Text = myCalculateur.MiseAArr.ToString("c")
            lblMiseCArr.Text = myCalculateur.MiseBArr.ToString("c")
            lblMiseTotale.Text = String.Format("{0:c}", myCalculateur.MiseFinale)
            lblMiseTotaleArr.Text = String.Format("{0:c}", myCalculateur.MiseFinaleArr)
            lblGainA.Text = myCalculateur.GainA.ToString("c")
            lblGainB.Text = myCalculateur.GainB.ToString("c")
            lblGainAArr.Text = myCalculateur.GainAArr.ToString("c")
            lblGainBArr.Text = myCalculateur.GainBArr.ToString("c")
            lblBeneficeA.Text = myCalculateur.BeneficeA.ToString("c") : FormatText(lblBeneficeA, True)
            lblBeneficeB.Text = myCalculateur.BeneficeB.ToString("c") : FormatText(lblBeneficeB, True)
            lblBeneficeAArr.Text = myCalculateur.BeneficeAArr.ToString("c") : FormatText(lblBeneficeAArr, True)
            lblBeneficeBArr.Text = myCalculateur.BeneficeBArr.ToString("c") : FormatText(lblBeneficeBArr, True)
            lblRendementA.Text = myCalculateur.RendementA.ToString("p") : FormatText(lblRendementA)
            lblRendementB.Text = myCalculateur.RendementB.ToString("p") : FormatText(lblRendementB)
            lblRendementAArr.Text = myCalculateur.RendementAArr.ToString("p") : FormatText(lblRendementAArr)
            lblRendementBArr.Text = myCalculateur.RendementBArr.ToString("p") : FormatText(lblRendementBArr)

         Case 3 'Rembourseur 3 Signes
            'execution de la methode surebet3signes
            myCalculateur.SurebetTroisSignes()

            'Afficher le résultats
            lblValeurIndice.Text = myCalculateur.IndiceSurebet.ToString("0.00000")
            lblMiseA.Text = String.Format("{0:c}", myCalculateur.MiseA)
            lblMiseB.Text = String.Format("{0:c}", myCalculateur.MiseB)
            lblMiseC.Text = String.Format("{0:c}", myCalculateur.MiseC)
            lblMiseAArr.Text = String.Format("{0:c}", myCalculateur.MiseAArr)
            lblMiseBArr.Text = String.Format("{0:c}", myCalculateur.MiseBArr)
            lblMiseCArr.Text = String.Format("{0:c}", myCalculateur.MiseCArr)
            lblMiseTotale.Text = String.Format("{0:c}", myCalculateur.MiseFinale)
            lblMiseTotaleArr.Text = String.Format("{0:c}", myCalculateur.MiseFinaleArr)
            lblGainA.Text = String.Format("{0:c}", myCalculateur.GainA)
            lblGainB.Text = String.Format("{0:c}", myCalculateur.GainB)
            lblGainC.Text = String.Format("{0:c}", myCalculateur.GainC)
            lblGainAArr.Text = String.Format("{0:c}", myCalculateur.GainAArr)
            lblGainBArr.Text = String.Format("{0:c}", myCalculateur.GainBArr)
            lblGainCArr.Text = String.Format("{0:c}", myCalculateur.GainCArr)
            lblBeneficeA.Text = String.Format("{0:c}", myCalculateur.BeneficeA) : FormatText(lblBeneficeA, True)
            lblBeneficeB.Text = String.Format("{0:c}", myCalculateur.BeneficeB) : FormatText(lblBeneficeB, True)
            lblBeneficeC.Text = String.Format("{0:c}", myCalculateur.BeneficeC) : FormatText(lblBeneficeC, True)
            lblBeneficeAArr.Text = String.Format("{0:c}", myCalculateur.BeneficeAArr) : FormatText(lblBeneficeAArr, True)
            lblBeneficeBArr.Text = String.Format("{0:c}", myCalculateur.BeneficeBArr) : FormatText(lblBeneficeBArr, True)
            lblBeneficeCArr.Text = String.Format("{0:c}", myCalculateur.BeneficeCArr) : FormatText(lblBeneficeCArr, True)
            lblRendementA.Text = String.Format("{0:p}", myCalculateur.RendementA) : FormatText(lblRendementA)
            lblRendementB.Text = String.Format("{0:p}", myCalculateur.RendementB) : FormatText(lblRendementB)
            lblRendementC.Text = String.Format("{0:p}", myCalculateur.RendementC) : FormatText(lblRendementC)
            lblRendementAArr.Text = String.Format("{0:p}", myCalculateur.RendementAArr) : FormatText(lblRendementAArr)
            lblRendementBArr.Text = String.Format("{0:p}", myCalculateur.RendementBArr) : FormatText(lblRendementBArr)
            lblRendementCArr.Text = String.Format("{0:p}", myCalculateur.RendementCArr) : FormatText(lblRendementCArr)
            'warning indice trop bas   
            lblWarning.Text = "Attention, cotes insuffisantes pour un Surebet"
            ' The warning appears only when the index is below 1: 0.98765 shows it and activates
            ' the index tooltip, while 1.00000 hides both. The tooltip state always follows the
            ' warning label.
            lblWarning.Visible = myCalculateur.IndiceSurebet < 1
            ttValeurIndice.Active = lblWarning.Visible

         Case 4 'Rembourseur  2 Signes
            'execution de la methode surebet2signes
            myCalculateur.SurebetDeuxSignes()

            'Afficher le résultats
            lblValeurIndice.Text = myCalculateur.IndiceSurebet.ToString("0.00000")
            lblMiseA.Text = String.Format("{0:c}", myCalculateur.MiseA)
            lblMiseB.Text = String.Format("{0:c}", myCalculateur.MiseB)
            lblMiseAArr.Text = String.Format("{0:c}", myCalculateur.MiseAArr)
            lblMiseBArr.Text = String.Format("{0:c}", myCalculateur.MiseBArr)
            lblMiseTotale.Text = String.Format("{0:c}", myCalculateur.MiseFinale)
            lblMiseTotaleArr.Text = String.Format("{0:c}", myCalculateur.MiseFinaleArr)
            lblGainA.Text = String.Format("{0:c}", myCalculateur.GainA)
            lblGainB.Text = String.Format("{0:c}", myCalculateur.GainB)
            lblGainAArr.Text = String.Format("{0:c}", myCalculateur.GainAArr)
            lblGainBArr.Text = String.Format("{0:c}", myCalculateur.GainBArr)
            lblBeneficeA.Text = String.Format("{0:c}", myCalculateur.BeneficeA) : FormatText(lblBeneficeA, True)
            lblBeneficeB.Text = String.Format("{0:c}", myCalculateur.BeneficeB) : FormatText(lblBeneficeB, True)
            lblBeneficeAArr.Text = String.Format("{0:c}", myCalculateur.BeneficeAArr) : FormatText(lblBeneficeAArr, True)
            lblBeneficeBArr.Text = String.Format("{0:c}", myCalculateur.BeneficeBArr) : FormatText(lblBeneficeBArr, True)
            lblRendementA.Text = String.Format("{0:p}", myCalculateur.RendementA) : FormatText(lblRendementA)
            lblRendementB.Text = String.Format("{0:p}", myCalculateur.RendementB) : FormatText(lblRendementB)
            lblRendementAArr.Text = String.Format("{0:p}", myCalculateur.RendementAArr) : FormatText(lblRendementAArr)
            lblRendementBArr.Text = String.Format("{0:p}", myCalculateur.RendementBArr) : FormatText(lblRendementBArr)
            lblWarning.Text = "Attention, cotes insuffisantes pour un Surebet"
            lblWarning.Visible = myCalculateur.IndiceSurebet < 1
            ttValeurIndice.Active = lblWarning.Visible
         ' Modes 5 and 6 differ only in the calculation method; their display code is shared.
         Case 5, 6
            If mTypeCalcul = 5 Then
               myCalculateur.SurebetDeuxGagnantsUnRembourse()
            Else
               myCalculateur.SurebetUnGagnantDeuxRembourses()
            End If

            'Afficher le résultats
            lblValeurIndice.Text = myCalculateur.IndiceSurebet.ToString("0.00000")
            lblMiseA.Text = String.Format("{0:c}", myCalculateur.MiseA)
            lblMiseB.Text = String.Format("{0:c}", myCalculateur.MiseB)
            lblMiseC.Text = String.Format("{0:c}", myCalculateur.MiseC)
            lblMiseTotale.Text = String.Format("{0:c}", myCalculateur.MiseFinale)
            lblMiseAArr.Text = String.Format("{0:c}", myCalculateur.MiseAArr)
            lblMiseBArr.Text = String.Format("{0:c}", myCalculateur.MiseBArr)
            lblMiseCArr.Text = String.Format("{0:c}", myCalculateur.MiseCArr)
            lblMiseTotaleArr.Text = String.Format("{0:c}", myCalculateur.MiseFinaleArr)
            lblGainA.Text = String.Format("{0:c}", myCalculateur.GainA)
            lblGainB.Text = String.Format("{0:c}", myCalculateur.GainB)
            lblGainC.Text = String.Format("{0:c}", myCalculateur.GainC)
            lblGainAArr.Text = String.Format("{0:c}", myCalculateur.GainAArr)
            lblGainBArr.Text = String.Format("{0:c}", myCalculateur.GainBArr)
            lblGainCArr.Text = String.Format("{0:c}", myCalculateur.GainCArr)
            lblBeneficeA.Text = String.Format("{0:c}", myCalculateur.BeneficeA) : FormatText(lblBeneficeA, True)
            lblBeneficeB.Text = String.Format("{0:c}", myCalculateur.BeneficeB) : FormatText(lblBeneficeB, True)
            lblBeneficeC.Text = String.Format("{0:c}", myCalculateur.BeneficeC) : FormatText(lblBeneficeC, True)
            lblBeneficeAArr.Text = String.Format("{0:c}", myCalculateur.BeneficeAArr) : FormatText(lblBeneficeAArr, True)
            lblBeneficeBArr.Text = String.Format("{0:c}", myCalculateur.BeneficeBArr) : FormatText(lblBeneficeBArr, True)
            lblBeneficeCArr.Text = String.Format("{0:c}", myCalculateur.BeneficeCArr) : FormatText(lblBeneficeCArr, True)
            lblRendementA.Text = String.Format("{0:p}", myCalculateur.RendementA) : FormatText(lblRendementA)
            lblRendementB.Text = String.Format("{0:p}", myCalculateur.RendementB) : FormatText(lblRendementB)
            lblRendementC.Text = String.Format("{0:p}", myCalculateur.RendementC) : FormatText(lblRendementC)
            lblRendementAArr.Text = String.Format("{0:p}", myCalculateur.RendementAArr) : FormatText(lblRendementAArr)
            lblRendementBArr.Text = String.Format("{0:p}", myCalculateur.RendementBArr) : FormatText(lblRendementBArr)
            lblRendementCArr.Text = String.Format("{0:p}", myCalculateur.RendementCArr) : FormatText(lblRendementCArr)
            lblWarning.Text = "Attention, cotes insuffisantes pour un Surebet."
            lblWarning.Visible = myCalculateur.IndiceSurebet < 1
            ttValeurIndice.Active = lblWarning.Visible
      End Select
      ' The calculator reference is dropped before the event, so Validate handlers can read only
      ' the labels.
      myCalculateur = Nothing

      'CUSTOM EVENT REPLACE FORMULAIRE
      RaiseEvent Validate()

   End Sub

   ''' <summary>
   ''' Colours the label according to the sign of its text, and may rewrite the text, so callers set
   ''' Text first. Text that starts with "-" followed by anything, such as "-3,20 €", turns dark
   ''' red. A lone "-" falls through to the normal colour.
   ''' </summary>
   Private Sub FormatText(ByVal lbl As Label, Optional ByVal blnRemoveMinus As Boolean = False)

      Dim strTexte As String = lbl.Text
      If strTexte IsNot Nothing Then
         If strTexte.StartsWith("-") AndAlso strTexte.Length > 1 Then
            lbl.ForeColor = Color.DarkRed
         Else
            ' A zero value ("0,00 €", "0,00 %") is shown as "-"; "0,50 €" or "0,25 %" stay. Text
            ' where a symbol comes before the digits never matches.
            If strTexte.StartsWith("0" & My.Application.Culture.NumberFormat.NumberDecimalSeparator) AndAlso strTexte.IndexOfAny("123456789".ToCharArray) < 0 Then
               lbl.Text = "-"
            End If

            lbl.ForeColor = SystemColors.ControlText
         End If
      End If

   End Sub

   ''' <summary>
   ''' Returns True when the box holds no number acceptable for the current culture. Any exception
   ''' from the conversion means "incorrect", and the converted value itself is thrown away.
   ''' </summary>
   Private Function ValeurNumeriqueKO(ByVal txt As TextBox) As Boolean
      'Valeur numerique incorrecte
      Try
         Dim strTXT As String = txt.Text
         ' Empty text is swapped for a fixed one-character substitute before the conversion.
         If strTXT.Length = 0 Then
            strTXT = Chr(97)
         End If

         ' With a comma decimal culture, users type a dot: "1.85" becomes "1,85" and passes, while
         ' text that already holds a comma, such as "1,85", is replaced by the substitute. Under
         ' other cultures any comma also gets the substitute, so "1,000" is not read as a
         ' thousands group.
         If My.Application.Culture.NumberFormat.NumberDecimalSeparator = "," Then
            If strTXT.Contains(",") Then
               strTXT = Chr(97)
            End If
            strTXT = Replace(strTXT, ".", ",")
         ElseIf strTXT.Contains(",") Then
            strTXT = Chr(97)
         End If

         Dim dblNombre As Double = Convert.ToDouble(strTXT)

         Return False
      Catch ex As Exception
         Return True
      End Try

   End Function

   ''' <summary>
   ''' Repeats the dot-to-comma swap of ValeurNumeriqueKO so that Double.TryParse in
   ''' btnValider_Click reads the same text that was checked. Under other cultures the text passes
   ''' through unchanged.
   ''' </summary>
   Private Function FormatNumerique(ByVal strTexte As String) As String

      If My.Application.Culture.NumberFormat.NumberDecimalSeparator = "," Then
         Return Replace(strTexte, ".", ",")
      Else
         Return strTexte
      End If

   End Function

   Private Sub txtSelectAll(ByVal sender As Object, ByVal e As EventArgs) Handles txtMise.GotFocus, txtMise.Click, txtCoteA.GotFocus, txtCoteA.Click, txtCoteB.GotFocus, txtCoteB.Click, txtCoteC.GotFocus, txtCoteC.Click
      ' Selecting the whole text on focus or click lets a new value replace the old one by typing.
      ' Only TextBoxes appear in the Handles list, so the cast has a box to act on.
      TryCast(sender, TextBox).SelectAll()
   End Sub

   Private Sub txtKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtMise.KeyDown, txtCoteA.KeyDown, txtCoteB.KeyDown, txtCoteC.KeyDown
      ' Enter in any input box runs the full validation path. btnValider_Click never uses its
      ' arguments, so Nothing is passed for both.
      If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Return Then
         btnValider_Click(Nothing, Nothing)
      End If
   End Sub

End Class
