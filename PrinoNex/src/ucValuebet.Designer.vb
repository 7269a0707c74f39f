<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucValuebet
	Inherits System.Windows.Forms.UserControl

	'UserControl1 remplace la méthode Dispose pour nettoyer la liste des composants.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		Try
			If disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(disposing)
		End Try
	End Sub

	'Requise par le Concepteur Windows Form
	Private components As System.ComponentModel.IContainer

	'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
	'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
	'Ne la modifiez pas à l'aide de l'éditeur de code.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.txtBookmakerCoteC = New System.Windows.Forms.TextBox
		Me.lblCoteCBookmaker = New System.Windows.Forms.Label
		Me.txtBookmakerCoteB = New System.Windows.Forms.TextBox
		Me.txtBookmakerCoteA = New System.Windows.Forms.TextBox
		Me.lblCoteBBookmaker = New System.Windows.Forms.Label
		Me.lblPercentC = New System.Windows.Forms.Label
		Me.lblPercentB = New System.Windows.Forms.Label
		Me.lblPercentA = New System.Windows.Forms.Label
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.lblBlank = New System.Windows.Forms.Label
		Me.lblTauxC = New System.Windows.Forms.Label
		Me.lblTauxB = New System.Windows.Forms.Label
		Me.lblTauxA = New System.Windows.Forms.Label
		Me.lblValuebetC = New System.Windows.Forms.Label
		Me.lblValuebetB = New System.Windows.Forms.Label
		Me.lblValuebetA = New System.Windows.Forms.Label
		Me.lblCoteEstimeeC = New System.Windows.Forms.Label
		Me.lblCoteEstimeeB = New System.Windows.Forms.Label
		Me.lblCoteEstimeeA = New System.Windows.Forms.Label
		Me.lblTaux = New System.Windows.Forms.Label
		Me.lblValuebet = New System.Windows.Forms.Label
		Me.lblCoteEstimee = New System.Windows.Forms.Label
		Me.lblCCompare = New System.Windows.Forms.Label
		Me.lblBCompare = New System.Windows.Forms.Label
		Me.lblACompare = New System.Windows.Forms.Label
		Me.lblProbabiliteC = New System.Windows.Forms.Label
		Me.lblProbabiliteB = New System.Windows.Forms.Label
		Me.lblProbabiliteA = New System.Windows.Forms.Label
		Me.lblSigneC = New System.Windows.Forms.Label
		Me.lblTitre1 = New System.Windows.Forms.Label
		Me.lblSigneB = New System.Windows.Forms.Label
		Me.lblSigneA = New System.Windows.Forms.Label
		Me.txtEstimationCoteA = New System.Windows.Forms.TextBox
		Me.txtEstimationCoteB = New System.Windows.Forms.TextBox
		Me.lblCoteB = New System.Windows.Forms.Label
		Me.lblCoteA = New System.Windows.Forms.Label
		Me.lblTitreSignes = New System.Windows.Forms.Label
		Me.lblCalcul = New System.Windows.Forms.Label
		Me.lblSeparation = New System.Windows.Forms.Label
		Me.txtEstimationCoteC = New System.Windows.Forms.TextBox
		Me.lblResultatValubet = New System.Windows.Forms.Label
		Me.lblProbabiliteBookmaker = New System.Windows.Forms.Label
		Me.btnValider = New System.Windows.Forms.Button
		Me.lblTitre2 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.lblCoteC = New System.Windows.Forms.Label
		Me.lblCoteABookmaker = New System.Windows.Forms.Label
		Me.Panel1.SuspendLayout()
		Me.SuspendLayout()
		'
		'txtBookmakerCoteC
		'
		Me.txtBookmakerCoteC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBookmakerCoteC.Location = New System.Drawing.Point(335, 102)
		Me.txtBookmakerCoteC.Name = "txtBookmakerCoteC"
		Me.txtBookmakerCoteC.Size = New System.Drawing.Size(116, 21)
		Me.txtBookmakerCoteC.TabIndex = 59
		'
		'lblCoteCBookmaker
		'
		Me.lblCoteCBookmaker.AutoSize = True
		Me.lblCoteCBookmaker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCoteCBookmaker.Location = New System.Drawing.Point(8, 105)
		Me.lblCoteCBookmaker.Name = "lblCoteCBookmaker"
		Me.lblCoteCBookmaker.Size = New System.Drawing.Size(107, 15)
		Me.lblCoteCBookmaker.TabIndex = 87
		Me.lblCoteCBookmaker.Text = "Cote du signe ""C"" :"
		'
		'txtBookmakerCoteB
		'
		Me.txtBookmakerCoteB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBookmakerCoteB.Location = New System.Drawing.Point(335, 75)
		Me.txtBookmakerCoteB.Name = "txtBookmakerCoteB"
		Me.txtBookmakerCoteB.Size = New System.Drawing.Size(116, 21)
		Me.txtBookmakerCoteB.TabIndex = 58
		'
		'txtBookmakerCoteA
		'
		Me.txtBookmakerCoteA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtBookmakerCoteA.Location = New System.Drawing.Point(335, 47)
		Me.txtBookmakerCoteA.Name = "txtBookmakerCoteA"
		Me.txtBookmakerCoteA.Size = New System.Drawing.Size(116, 21)
		Me.txtBookmakerCoteA.TabIndex = 57
		'
		'lblCoteBBookmaker
		'
		Me.lblCoteBBookmaker.AutoSize = True
		Me.lblCoteBBookmaker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCoteBBookmaker.Location = New System.Drawing.Point(8, 77)
		Me.lblCoteBBookmaker.Name = "lblCoteBBookmaker"
		Me.lblCoteBBookmaker.Size = New System.Drawing.Size(110, 15)
		Me.lblCoteBBookmaker.TabIndex = 86
		Me.lblCoteBBookmaker.Text = "Cote du signe ""B""  :"
		'
		'lblPercentC
		'
		Me.lblPercentC.AutoSize = True
		Me.lblPercentC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblPercentC.Location = New System.Drawing.Point(452, 213)
		Me.lblPercentC.Name = "lblPercentC"
		Me.lblPercentC.Size = New System.Drawing.Size(18, 15)
		Me.lblPercentC.TabIndex = 84
		Me.lblPercentC.Text = "%"
		'
		'lblPercentB
		'
		Me.lblPercentB.AutoSize = True
		Me.lblPercentB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblPercentB.Location = New System.Drawing.Point(452, 186)
		Me.lblPercentB.Name = "lblPercentB"
		Me.lblPercentB.Size = New System.Drawing.Size(18, 15)
		Me.lblPercentB.TabIndex = 83
		Me.lblPercentB.Text = "%"
		'
		'lblPercentA
		'
		Me.lblPercentA.AutoSize = True
		Me.lblPercentA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblPercentA.Location = New System.Drawing.Point(452, 158)
		Me.lblPercentA.Name = "lblPercentA"
		Me.lblPercentA.Size = New System.Drawing.Size(18, 15)
		Me.lblPercentA.TabIndex = 82
		Me.lblPercentA.Text = "%"
		'
		'Panel1
		'
		Me.Panel1.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me.Panel1.Controls.Add(Me.lblBlank)
		Me.Panel1.Controls.Add(Me.lblTauxC)
		Me.Panel1.Controls.Add(Me.lblTauxB)
		Me.Panel1.Controls.Add(Me.lblTauxA)
		Me.Panel1.Controls.Add(Me.lblValuebetC)
		Me.Panel1.Controls.Add(Me.lblValuebetB)
		Me.Panel1.Controls.Add(Me.lblValuebetA)
		Me.Panel1.Controls.Add(Me.lblCoteEstimeeC)
		Me.Panel1.Controls.Add(Me.lblCoteEstimeeB)
		Me.Panel1.Controls.Add(Me.lblCoteEstimeeA)
		Me.Panel1.Controls.Add(Me.lblTaux)
		Me.Panel1.Controls.Add(Me.lblValuebet)
		Me.Panel1.Controls.Add(Me.lblCoteEstimee)
		Me.Panel1.Controls.Add(Me.lblCCompare)
		Me.Panel1.Controls.Add(Me.lblBCompare)
		Me.Panel1.Controls.Add(Me.lblACompare)
		Me.Panel1.Location = New System.Drawing.Point(6, 432)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(750, 92)
		Me.Panel1.TabIndex = 81
		'
		'lblBlank
		'
		Me.lblBlank.BackColor = System.Drawing.Color.Lavender
		Me.lblBlank.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBlank.Location = New System.Drawing.Point(2, 4)
		Me.lblBlank.Name = "lblBlank"
		Me.lblBlank.Size = New System.Drawing.Size(441, 18)
		Me.lblBlank.TabIndex = 64
		'
		'lblTauxC
		'
		Me.lblTauxC.BackColor = System.Drawing.Color.Lavender
		Me.lblTauxC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTauxC.Location = New System.Drawing.Point(634, 70)
		Me.lblTauxC.Name = "lblTauxC"
		Me.lblTauxC.Size = New System.Drawing.Size(111, 18)
		Me.lblTauxC.TabIndex = 62
		Me.lblTauxC.Text = "%"
		Me.lblTauxC.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblTauxB
		'
		Me.lblTauxB.BackColor = System.Drawing.Color.Lavender
		Me.lblTauxB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTauxB.Location = New System.Drawing.Point(634, 48)
		Me.lblTauxB.Name = "lblTauxB"
		Me.lblTauxB.Size = New System.Drawing.Size(111, 18)
		Me.lblTauxB.TabIndex = 61
		Me.lblTauxB.Text = "%"
		Me.lblTauxB.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblTauxA
		'
		Me.lblTauxA.BackColor = System.Drawing.Color.Lavender
		Me.lblTauxA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTauxA.Location = New System.Drawing.Point(634, 26)
		Me.lblTauxA.Name = "lblTauxA"
		Me.lblTauxA.Size = New System.Drawing.Size(111, 18)
		Me.lblTauxA.TabIndex = 60
		Me.lblTauxA.Text = "%"
		Me.lblTauxA.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblValuebetC
		'
		Me.lblValuebetC.BackColor = System.Drawing.Color.Lavender
		Me.lblValuebetC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblValuebetC.Location = New System.Drawing.Point(569, 70)
		Me.lblValuebetC.Name = "lblValuebetC"
		Me.lblValuebetC.Size = New System.Drawing.Size(62, 18)
		Me.lblValuebetC.TabIndex = 59
		Me.lblValuebetC.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblValuebetB
		'
		Me.lblValuebetB.BackColor = System.Drawing.Color.Lavender
		Me.lblValuebetB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblValuebetB.Location = New System.Drawing.Point(569, 48)
		Me.lblValuebetB.Name = "lblValuebetB"
		Me.lblValuebetB.Size = New System.Drawing.Size(62, 18)
		Me.lblValuebetB.TabIndex = 58
		Me.lblValuebetB.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblValuebetA
		'
		Me.lblValuebetA.BackColor = System.Drawing.Color.Lavender
		Me.lblValuebetA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblValuebetA.Location = New System.Drawing.Point(569, 26)
		Me.lblValuebetA.Name = "lblValuebetA"
		Me.lblValuebetA.Size = New System.Drawing.Size(62, 18)
		Me.lblValuebetA.TabIndex = 57
		Me.lblValuebetA.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblCoteEstimeeC
		'
		Me.lblCoteEstimeeC.BackColor = System.Drawing.Color.Lavender
		Me.lblCoteEstimeeC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCoteEstimeeC.Location = New System.Drawing.Point(446, 70)
		Me.lblCoteEstimeeC.Name = "lblCoteEstimeeC"
		Me.lblCoteEstimeeC.Size = New System.Drawing.Size(120, 18)
		Me.lblCoteEstimeeC.TabIndex = 56
		Me.lblCoteEstimeeC.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblCoteEstimeeB
		'
		Me.lblCoteEstimeeB.BackColor = System.Drawing.Color.Lavender
		Me.lblCoteEstimeeB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCoteEstimeeB.Location = New System.Drawing.Point(446, 48)
		Me.lblCoteEstimeeB.Name = "lblCoteEstimeeB"
		Me.lblCoteEstimeeB.Size = New System.Drawing.Size(120, 18)
		Me.lblCoteEstimeeB.TabIndex = 55
		Me.lblCoteEstimeeB.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblCoteEstimeeA
		'
		Me.lblCoteEstimeeA.BackColor = System.Drawing.Color.Lavender
		Me.lblCoteEstimeeA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCoteEstimeeA.Location = New System.Drawing.Point(446, 26)
		Me.lblCoteEstimeeA.Name = "lblCoteEstimeeA"
		Me.lblCoteEstimeeA.Size = New System.Drawing.Size(120, 18)
		Me.lblCoteEstimeeA.TabIndex = 54
		Me.lblCoteEstimeeA.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'lblTaux
		'
		Me.lblTaux.BackColor = System.Drawing.Color.Lavender
		Me.lblTaux.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTaux.ForeColor = System.Drawing.Color.DarkRed
		Me.lblTaux.Location = New System.Drawing.Point(634, 4)
		Me.lblTaux.Name = "lblTaux"
		Me.lblTaux.Size = New System.Drawing.Size(111, 18)
		Me.lblTaux.TabIndex = 53
		Me.lblTaux.Text = "Taux du valuebet"
		Me.lblTaux.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblValuebet
		'
		Me.lblValuebet.BackColor = System.Drawing.Color.Lavender
		Me.lblValuebet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblValuebet.ForeColor = System.Drawing.Color.DarkRed
		Me.lblValuebet.Location = New System.Drawing.Point(569, 4)
		Me.lblValuebet.Name = "lblValuebet"
		Me.lblValuebet.Size = New System.Drawing.Size(62, 18)
		Me.lblValuebet.TabIndex = 52
		Me.lblValuebet.Text = "Valuebet"
		Me.lblValuebet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblCoteEstimee
		'
		Me.lblCoteEstimee.BackColor = System.Drawing.Color.Lavender
		Me.lblCoteEstimee.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCoteEstimee.ForeColor = System.Drawing.Color.DarkRed
		Me.lblCoteEstimee.Location = New System.Drawing.Point(446, 4)
		Me.lblCoteEstimee.Name = "lblCoteEstimee"
		Me.lblCoteEstimee.Size = New System.Drawing.Size(120, 18)
		Me.lblCoteEstimee.TabIndex = 51
		Me.lblCoteEstimee.Text = "Votre cote estimée"
		Me.lblCoteEstimee.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblCCompare
		'
		Me.lblCCompare.BackColor = System.Drawing.Color.Lavender
		Me.lblCCompare.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCCompare.ForeColor = System.Drawing.Color.DarkRed
		Me.lblCCompare.Location = New System.Drawing.Point(2, 70)
		Me.lblCCompare.Name = "lblCCompare"
		Me.lblCCompare.Size = New System.Drawing.Size(441, 18)
		Me.lblCCompare.TabIndex = 50
		Me.lblCCompare.Text = "Comparaison de votre estimation et de celle du bookmaker :"
		'
		'lblBCompare
		'
		Me.lblBCompare.BackColor = System.Drawing.Color.Lavender
		Me.lblBCompare.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblBCompare.ForeColor = System.Drawing.Color.DarkRed
		Me.lblBCompare.Location = New System.Drawing.Point(2, 48)
		Me.lblBCompare.Name = "lblBCompare"
		Me.lblBCompare.Size = New System.Drawing.Size(441, 18)
		Me.lblBCompare.TabIndex = 49
		Me.lblBCompare.Text = "Comparaison de votre estimation et de celle du bookmaker :"
		'
		'lblACompare
		'
		Me.lblACompare.BackColor = System.Drawing.Color.Lavender
		Me.lblACompare.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblACompare.ForeColor = System.Drawing.Color.DarkRed
		Me.lblACompare.Location = New System.Drawing.Point(2, 26)
		Me.lblACompare.Name = "lblACompare"
		Me.lblACompare.Size = New System.Drawing.Size(441, 18)
		Me.lblACompare.TabIndex = 48
		Me.lblACompare.Text = "Comparaison de votre estimation et de celle du bookmaker :"
		'
		'lblProbabiliteC
		'
		Me.lblProbabiliteC.BackColor = System.Drawing.Color.Lavender
		Me.lblProbabiliteC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblProbabiliteC.Location = New System.Drawing.Point(399, 382)
		Me.lblProbabiliteC.Name = "lblProbabiliteC"
		Me.lblProbabiliteC.Size = New System.Drawing.Size(353, 18)
		Me.lblProbabiliteC.TabIndex = 80
		Me.lblProbabiliteC.Text = "%"
		Me.lblProbabiliteC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblProbabiliteB
		'
		Me.lblProbabiliteB.BackColor = System.Drawing.Color.Lavender
		Me.lblProbabiliteB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblProbabiliteB.Location = New System.Drawing.Point(399, 360)
		Me.lblProbabiliteB.Name = "lblProbabiliteB"
		Me.lblProbabiliteB.Size = New System.Drawing.Size(353, 18)
		Me.lblProbabiliteB.TabIndex = 79
		Me.lblProbabiliteB.Text = "%"
		Me.lblProbabiliteB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblProbabiliteA
		'
		Me.lblProbabiliteA.BackColor = System.Drawing.Color.Lavender
		Me.lblProbabiliteA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblProbabiliteA.Location = New System.Drawing.Point(399, 338)
		Me.lblProbabiliteA.Name = "lblProbabiliteA"
		Me.lblProbabiliteA.Size = New System.Drawing.Size(353, 18)
		Me.lblProbabiliteA.TabIndex = 78
		Me.lblProbabiliteA.Text = "%"
		Me.lblProbabiliteA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSigneC
		'
		Me.lblSigneC.BackColor = System.Drawing.Color.Lavender
		Me.lblSigneC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSigneC.ForeColor = System.Drawing.Color.DarkRed
		Me.lblSigneC.Location = New System.Drawing.Point(8, 382)
		Me.lblSigneC.Name = "lblSigneC"
		Me.lblSigneC.Size = New System.Drawing.Size(387, 18)
		Me.lblSigneC.TabIndex = 77
		Me.lblSigneC.Text = "Probabilité du signe ""C"" :"
		'
		'lblTitre1
		'
		Me.lblTitre1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTitre1.Location = New System.Drawing.Point(8, -5)
		Me.lblTitre1.Name = "lblTitre1"
		Me.lblTitre1.Size = New System.Drawing.Size(744, 27)
		Me.lblTitre1.TabIndex = 62
		Me.lblTitre1.Text = "Valuebet"
		Me.lblTitre1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblSigneB
		'
		Me.lblSigneB.BackColor = System.Drawing.Color.Lavender
		Me.lblSigneB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSigneB.ForeColor = System.Drawing.Color.DarkRed
		Me.lblSigneB.Location = New System.Drawing.Point(8, 360)
		Me.lblSigneB.Name = "lblSigneB"
		Me.lblSigneB.Size = New System.Drawing.Size(387, 18)
		Me.lblSigneB.TabIndex = 76
		Me.lblSigneB.Text = "Probabilité du signe ""B"" :"
		'
		'lblSigneA
		'
		Me.lblSigneA.BackColor = System.Drawing.Color.Lavender
		Me.lblSigneA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSigneA.ForeColor = System.Drawing.Color.DarkRed
		Me.lblSigneA.Location = New System.Drawing.Point(8, 338)
		Me.lblSigneA.Name = "lblSigneA"
		Me.lblSigneA.Size = New System.Drawing.Size(386, 18)
		Me.lblSigneA.TabIndex = 75
		Me.lblSigneA.Text = "Probabilité du signe ""A"" :"
		'
		'txtEstimationCoteA
		'
		Me.txtEstimationCoteA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtEstimationCoteA.Location = New System.Drawing.Point(335, 155)
		Me.txtEstimationCoteA.Name = "txtEstimationCoteA"
		Me.txtEstimationCoteA.Size = New System.Drawing.Size(116, 21)
		Me.txtEstimationCoteA.TabIndex = 60
		'
		'txtEstimationCoteB
		'
		Me.txtEstimationCoteB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtEstimationCoteB.Location = New System.Drawing.Point(335, 183)
		Me.txtEstimationCoteB.Name = "txtEstimationCoteB"
		Me.txtEstimationCoteB.Size = New System.Drawing.Size(116, 21)
		Me.txtEstimationCoteB.TabIndex = 61
		'
		'lblCoteB
		'
		Me.lblCoteB.AutoSize = True
		Me.lblCoteB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCoteB.Location = New System.Drawing.Point(8, 185)
		Me.lblCoteB.Name = "lblCoteB"
		Me.lblCoteB.Size = New System.Drawing.Size(110, 15)
		Me.lblCoteB.TabIndex = 69
		Me.lblCoteB.Text = "Cote du signe ""B""  :"
		'
		'lblCoteA
		'
		Me.lblCoteA.AutoSize = True
		Me.lblCoteA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCoteA.Location = New System.Drawing.Point(8, 157)
		Me.lblCoteA.Name = "lblCoteA"
		Me.lblCoteA.Size = New System.Drawing.Size(106, 15)
		Me.lblCoteA.TabIndex = 68
		Me.lblCoteA.Text = "Cote du signe ""A"" :"
		'
		'lblTitreSignes
		'
		Me.lblTitreSignes.AutoSize = True
		Me.lblTitreSignes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTitreSignes.Location = New System.Drawing.Point(671, -2)
		Me.lblTitreSignes.Name = "lblTitreSignes"
		Me.lblTitreSignes.Size = New System.Drawing.Size(76, 20)
		Me.lblTitreSignes.TabIndex = 64
		Me.lblTitreSignes.Text = "3 signes"
		Me.lblTitreSignes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lblCalcul
		'
		Me.lblCalcul.BackColor = System.Drawing.Color.Blue
		Me.lblCalcul.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCalcul.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.lblCalcul.Location = New System.Drawing.Point(8, 22)
		Me.lblCalcul.Name = "lblCalcul"
		Me.lblCalcul.Size = New System.Drawing.Size(744, 20)
		Me.lblCalcul.TabIndex = 66
		Me.lblCalcul.Text = "Calcul de l'estimation du bookmaker"
		Me.lblCalcul.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblSeparation
		'
		Me.lblSeparation.BackColor = System.Drawing.Color.Blue
		Me.lblSeparation.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSeparation.ForeColor = System.Drawing.SystemColors.ControlLightLight
		Me.lblSeparation.Location = New System.Drawing.Point(8, 129)
		Me.lblSeparation.Name = "lblSeparation"
		Me.lblSeparation.Size = New System.Drawing.Size(744, 20)
		Me.lblSeparation.TabIndex = 67
		Me.lblSeparation.Text = "Votre estimation sur la rencontre"
		Me.lblSeparation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'txtEstimationCoteC
		'
		Me.txtEstimationCoteC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtEstimationCoteC.Location = New System.Drawing.Point(335, 210)
		Me.txtEstimationCoteC.Name = "txtEstimationCoteC"
		Me.txtEstimationCoteC.Size = New System.Drawing.Size(116, 21)
		Me.txtEstimationCoteC.TabIndex = 63
		'
		'lblResultatValubet
		'
		Me.lblResultatValubet.BackColor = System.Drawing.Color.LightSteelBlue
		Me.lblResultatValubet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblResultatValubet.ForeColor = System.Drawing.Color.DarkRed
		Me.lblResultatValubet.Location = New System.Drawing.Point(8, 405)
		Me.lblResultatValubet.Name = "lblResultatValubet"
		Me.lblResultatValubet.Size = New System.Drawing.Size(744, 27)
		Me.lblResultatValubet.TabIndex = 74
		Me.lblResultatValubet.Text = "Résultat Valuebet"
		Me.lblResultatValubet.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblProbabiliteBookmaker
		'
		Me.lblProbabiliteBookmaker.BackColor = System.Drawing.Color.LightSteelBlue
		Me.lblProbabiliteBookmaker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblProbabiliteBookmaker.ForeColor = System.Drawing.Color.DarkRed
		Me.lblProbabiliteBookmaker.Location = New System.Drawing.Point(8, 307)
		Me.lblProbabiliteBookmaker.Name = "lblProbabiliteBookmaker"
		Me.lblProbabiliteBookmaker.Size = New System.Drawing.Size(744, 27)
		Me.lblProbabiliteBookmaker.TabIndex = 73
		Me.lblProbabiliteBookmaker.Text = "Probabilité de chaque mise selon le bookmaker"
		Me.lblProbabiliteBookmaker.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'btnValider
		'
		Me.btnValider.FlatAppearance.BorderSize = 3
		Me.btnValider.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnValider.ForeColor = System.Drawing.Color.DarkRed
		Me.btnValider.Location = New System.Drawing.Point(315, 267)
		Me.btnValider.Name = "btnValider"
		Me.btnValider.Size = New System.Drawing.Size(157, 28)
		Me.btnValider.TabIndex = 65
		Me.btnValider.Text = "VALIDER"
		Me.btnValider.UseVisualStyleBackColor = True
		'
		'lblTitre2
		'
		Me.lblTitre2.AutoSize = True
		Me.lblTitre2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTitre2.Location = New System.Drawing.Point(8, 270)
		Me.lblTitre2.Name = "lblTitre2"
		Me.lblTitre2.Size = New System.Drawing.Size(100, 20)
		Me.lblTitre2.TabIndex = 72
		Me.lblTitre2.Text = "Calculateur"
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.Blue
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(8, 236)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(744, 20)
		Me.Label2.TabIndex = 71
		'
		'lblCoteC
		'
		Me.lblCoteC.AutoSize = True
		Me.lblCoteC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCoteC.Location = New System.Drawing.Point(8, 213)
		Me.lblCoteC.Name = "lblCoteC"
		Me.lblCoteC.Size = New System.Drawing.Size(107, 15)
		Me.lblCoteC.TabIndex = 70
		Me.lblCoteC.Text = "Cote du signe ""C"" :"
		'
		'lblCoteABookmaker
		'
		Me.lblCoteABookmaker.AutoSize = True
		Me.lblCoteABookmaker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCoteABookmaker.Location = New System.Drawing.Point(8, 49)
		Me.lblCoteABookmaker.Name = "lblCoteABookmaker"
		Me.lblCoteABookmaker.Size = New System.Drawing.Size(106, 15)
		Me.lblCoteABookmaker.TabIndex = 85
		Me.lblCoteABookmaker.Text = "Cote du signe ""A"" :"
		'
		'ucValuebet
		'
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
		Me.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me.Controls.Add(Me.txtBookmakerCoteC)
		Me.Controls.Add(Me.lblCoteCBookmaker)
		Me.Controls.Add(Me.txtBookmakerCoteB)
		Me.Controls.Add(Me.txtBookmakerCoteA)
		Me.Controls.Add(Me.lblCoteBBookmaker)
		Me.Controls.Add(Me.lblPercentC)
		Me.Controls.Add(Me.lblPercentB)
		Me.Controls.Add(Me.lblPercentA)
		Me.Controls.Add(Me.Panel1)
		Me.Controls.Add(Me.lblProbabiliteC)
		Me.Controls.Add(Me.lblProbabiliteB)
		Me.Controls.Add(Me.lblProbabiliteA)
		Me.Controls.Add(Me.lblSigneC)
		Me.Controls.Add(Me.lblSigneB)
		Me.Controls.Add(Me.lblSigneA)
		Me.Controls.Add(Me.txtEstimationCoteA)
		Me.Controls.Add(Me.txtEstimationCoteB)
		Me.Controls.Add(Me.lblCoteB)
		Me.Controls.Add(Me.lblCoteA)
		Me.Controls.Add(Me.lblTitreSignes)
		Me.Controls.Add(Me.lblCalcul)
		Me.Controls.Add(Me.lblSeparation)
		Me.Controls.Add(Me.txtEstimationCoteC)
		Me.Controls.Add(Me.lblResultatValubet)
		Me.Controls.Add(Me.lblProbabiliteBookmaker)
		Me.Controls.Add(Me.btnValider)
		Me.Controls.Add(Me.lblTitre2)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.lblCoteC)
		Me.Controls.Add(Me.lblCoteABookmaker)
		Me.Controls.Add(Me.lblTitre1)
		Me.Name = "ucValuebet"
		Me.Size = New System.Drawing.Size(762, 528)
		Me.Tag = "CalculprobabilitetValueBet|valuebet"
		Me.Panel1.ResumeLayout(False)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents txtBookmakerCoteC As System.Windows.Forms.TextBox
	Friend WithEvents lblCoteCBookmaker As System.Windows.Forms.Label
	Friend WithEvents txtBookmakerCoteB As System.Windows.Forms.TextBox
	Friend WithEvents txtBookmakerCoteA As System.Windows.Forms.TextBox
	Friend WithEvents lblCoteBBookmaker As System.Windows.Forms.Label
	Friend WithEvents lblPercentC As System.Windows.Forms.Label
	Friend WithEvents lblPercentB As System.Windows.Forms.Label
	Friend WithEvents lblPercentA As System.Windows.Forms.Label
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents lblBlank As System.Windows.Forms.Label
	Friend WithEvents lblTauxC As System.Windows.Forms.Label
	Friend WithEvents lblTauxB As System.Windows.Forms.Label
	Friend WithEvents lblTauxA As System.Windows.Forms.Label
	Friend WithEvents lblValuebetC As System.Windows.Forms.Label
	Friend WithEvents lblValuebetB As System.Windows.Forms.Label
	Friend WithEvents lblValuebetA As System.Windows.Forms.Label
	Friend WithEvents lblCoteEstimeeC As System.Windows.Forms.Label
	Friend WithEvents lblCoteEstimeeB As System.Windows.Forms.Label
	Friend WithEvents lblCoteEstimeeA As System.Windows.Forms.Label
	Friend WithEvents lblTaux As System.Windows.Forms.Label
	Friend WithEvents lblValuebet As System.Windows.Forms.Label
	Friend WithEvents lblCoteEstimee As System.Windows.Forms.Label
	Friend WithEvents lblCCompare As System.Windows.Forms.Label
	Friend WithEvents lblBCompare As System.Windows.Forms.Label
	Friend WithEvents lblACompare As System.Windows.Forms.Label
	Friend WithEvents lblProbabiliteC As System.Windows.Forms.Label
	Friend WithEvents lblProbabiliteB As System.Windows.Forms.Label
	Friend WithEvents lblProbabiliteA As System.Windows.Forms.Label
	Friend WithEvents lblSigneC As System.Windows.Forms.Label
	Friend WithEvents lblTitre1 As System.Windows.Forms.Label
	Friend WithEvents lblSigneB As System.Windows.Forms.Label
	Friend WithEvents lblSigneA As System.Windows.Forms.Label
	Friend WithEvents txtEstimationCoteA As System.Windows.Forms.TextBox
	Friend WithEvents txtEstimationCoteB As System.Windows.Forms.TextBox
	Friend WithEvents lblCoteB As System.Windows.Forms.Label
	Friend WithEvents lblCoteA As System.Windows.Forms.Label
	Friend WithEvents lblTitreSignes As System.Windows.Forms.Label
	Friend WithEvents lblCalcul As System.Windows.Forms.Label
	Friend WithEvents lblSeparation As System.Windows.Forms.Label
	Friend WithEvents txtEstimationCoteC As System.Windows.Forms.TextBox
	Friend WithEvents lblResultatValubet As System.Windows.Forms.Label
	Friend WithEvents lblProbabiliteBookmaker As System.Windows.Forms.Label
	Friend WithEvents btnValider As System.Windows.Forms.Button
	Friend WithEvents lblTitre2 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents lblCoteC As System.Windows.Forms.Label
	Friend WithEvents lblCoteABookmaker As System.Windows.Forms.Label

End Class
