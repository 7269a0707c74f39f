<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCalculateur
    Inherits System.Windows.Forms.UserControl

    'UserControl remplace la méthode Dispose pour nettoyer la liste des composants.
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
      Me.lblBlank = New System.Windows.Forms.Label
      Me.lblAouBGagne = New System.Windows.Forms.Label
      Me.lblRendementC = New System.Windows.Forms.Label
      Me.lblRendementB = New System.Windows.Forms.Label
      Me.lblRendementA = New System.Windows.Forms.Label
      Me.lblBeneficeC = New System.Windows.Forms.Label
      Me.lblBeneficeB = New System.Windows.Forms.Label
      Me.lblMiseFinale = New System.Windows.Forms.Label
      Me.lblBeneficeA = New System.Windows.Forms.Label
      Me.lblGainC = New System.Windows.Forms.Label
      Me.Panel1 = New System.Windows.Forms.Panel
      Me.lblRendementCArr = New System.Windows.Forms.Label
      Me.lblRendementBArr = New System.Windows.Forms.Label
      Me.lblRendementAArr = New System.Windows.Forms.Label
      Me.lblBeneficeCArr = New System.Windows.Forms.Label
      Me.lblBeneficeBArr = New System.Windows.Forms.Label
      Me.lblBeneficeAArr = New System.Windows.Forms.Label
      Me.lblGainCArr = New System.Windows.Forms.Label
      Me.lblGainBArr = New System.Windows.Forms.Label
      Me.lblGainAArr = New System.Windows.Forms.Label
      Me.lblRendementArr = New System.Windows.Forms.Label
      Me.lblBeneficesArr = New System.Windows.Forms.Label
      Me.lblGainsArr = New System.Windows.Forms.Label
      Me.lblGainB = New System.Windows.Forms.Label
      Me.lblGainA = New System.Windows.Forms.Label
      Me.lblRendement = New System.Windows.Forms.Label
      Me.lblBenefices = New System.Windows.Forms.Label
      Me.lblGains = New System.Windows.Forms.Label
      Me.lblCGagne = New System.Windows.Forms.Label
      Me.lblBGagne = New System.Windows.Forms.Label
      Me.lblAGagne = New System.Windows.Forms.Label
      Me.lblValeurIndice = New System.Windows.Forms.Label
      Me.lblMiseTotale = New System.Windows.Forms.Label
      Me.lblWarning = New System.Windows.Forms.Label
      Me.lblIndiceSurebet = New System.Windows.Forms.Label
      Me.txtCoteC = New System.Windows.Forms.TextBox
      Me.lblMiseC = New System.Windows.Forms.Label
      Me.lblMiseB = New System.Windows.Forms.Label
      Me.lblMiseA = New System.Windows.Forms.Label
      Me.lblPlaceC = New System.Windows.Forms.Label
      Me.lblPlaceB = New System.Windows.Forms.Label
      Me.lblPlaceA = New System.Windows.Forms.Label
      Me.lblResultatFinancier = New System.Windows.Forms.Label
      Me.lblRepartitionMise = New System.Windows.Forms.Label
      Me.btnValider = New System.Windows.Forms.Button
      Me.lblTitre2 = New System.Windows.Forms.Label
      Me.Label2 = New System.Windows.Forms.Label
      Me.lblCoteC = New System.Windows.Forms.Label
      Me.txtCoteB = New System.Windows.Forms.TextBox
      Me.txtCoteA = New System.Windows.Forms.TextBox
      Me.lblCoteB = New System.Windows.Forms.Label
      Me.lblCoteA = New System.Windows.Forms.Label
      Me.txtMise = New System.Windows.Forms.TextBox
      Me.lblSeparation = New System.Windows.Forms.Label
      Me.lblMise = New System.Windows.Forms.Label
      Me.lblCalcul = New System.Windows.Forms.Label
      Me.lblTitreSignes = New System.Windows.Forms.Label
      Me.lblTitre1 = New System.Windows.Forms.Label
      Me.lblNouvelleCote = New System.Windows.Forms.Label
      Me.lblMiseAArr = New System.Windows.Forms.Label
      Me.lblMiseBArr = New System.Windows.Forms.Label
      Me.lblMiseCArr = New System.Windows.Forms.Label
      Me.lblMiseTotaleArr = New System.Windows.Forms.Label
      Me.lblRepartitionMiseArr = New System.Windows.Forms.Label
      Me.lblResultatFinancierArr = New System.Windows.Forms.Label
      Me.lblRepartitionMiseExacte = New System.Windows.Forms.Label
      Me.lblResultatFinancierExact = New System.Windows.Forms.Label
      Me.Panel1.SuspendLayout()
      Me.SuspendLayout()
      '
      'lblBlank
      '
      Me.lblBlank.BackColor = System.Drawing.Color.Lavender
      Me.lblBlank.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblBlank.Location = New System.Drawing.Point(2, 4)
      Me.lblBlank.Name = "lblBlank"
      Me.lblBlank.Size = New System.Drawing.Size(192, 18)
      Me.lblBlank.TabIndex = 64
      '
      'lblAouBGagne
      '
      Me.lblAouBGagne.BackColor = System.Drawing.Color.Lavender
      Me.lblAouBGagne.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblAouBGagne.ForeColor = System.Drawing.Color.DarkRed
      Me.lblAouBGagne.Location = New System.Drawing.Point(2, 4)
      Me.lblAouBGagne.Name = "lblAouBGagne"
      Me.lblAouBGagne.Size = New System.Drawing.Size(220, 18)
      Me.lblAouBGagne.TabIndex = 63
      Me.lblAouBGagne.Text = "Si les signes ""A"" ou ""B"" gagnent :"
      '
      'lblRendementC
      '
      Me.lblRendementC.BackColor = System.Drawing.Color.Lavender
      Me.lblRendementC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblRendementC.Location = New System.Drawing.Point(382, 70)
      Me.lblRendementC.Name = "lblRendementC"
      Me.lblRendementC.Size = New System.Drawing.Size(88, 18)
      Me.lblRendementC.TabIndex = 62
      Me.lblRendementC.Text = "%"
      Me.lblRendementC.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'lblRendementB
      '
      Me.lblRendementB.BackColor = System.Drawing.Color.Lavender
      Me.lblRendementB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblRendementB.Location = New System.Drawing.Point(382, 48)
      Me.lblRendementB.Name = "lblRendementB"
      Me.lblRendementB.Size = New System.Drawing.Size(88, 18)
      Me.lblRendementB.TabIndex = 61
      Me.lblRendementB.Text = "%"
      Me.lblRendementB.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'lblRendementA
      '
      Me.lblRendementA.BackColor = System.Drawing.Color.Lavender
      Me.lblRendementA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblRendementA.Location = New System.Drawing.Point(382, 26)
      Me.lblRendementA.Name = "lblRendementA"
      Me.lblRendementA.Size = New System.Drawing.Size(88, 18)
      Me.lblRendementA.TabIndex = 60
      Me.lblRendementA.Text = "%"
      Me.lblRendementA.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'lblBeneficeC
      '
      Me.lblBeneficeC.BackColor = System.Drawing.Color.Lavender
      Me.lblBeneficeC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblBeneficeC.Location = New System.Drawing.Point(290, 70)
      Me.lblBeneficeC.Name = "lblBeneficeC"
      Me.lblBeneficeC.Size = New System.Drawing.Size(88, 18)
      Me.lblBeneficeC.TabIndex = 59
      Me.lblBeneficeC.Text = "€"
      Me.lblBeneficeC.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'lblBeneficeB
      '
      Me.lblBeneficeB.BackColor = System.Drawing.Color.Lavender
      Me.lblBeneficeB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblBeneficeB.Location = New System.Drawing.Point(290, 48)
      Me.lblBeneficeB.Name = "lblBeneficeB"
      Me.lblBeneficeB.Size = New System.Drawing.Size(88, 18)
      Me.lblBeneficeB.TabIndex = 58
      Me.lblBeneficeB.Text = "€"
      Me.lblBeneficeB.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'lblMiseFinale
      '
      Me.lblMiseFinale.BackColor = System.Drawing.Color.Lavender
      Me.lblMiseFinale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblMiseFinale.ForeColor = System.Drawing.Color.DarkRed
      Me.lblMiseFinale.Location = New System.Drawing.Point(8, 348)
      Me.lblMiseFinale.Name = "lblMiseFinale"
      Me.lblMiseFinale.Size = New System.Drawing.Size(264, 18)
      Me.lblMiseFinale.TabIndex = 84
      Me.lblMiseFinale.Text = "Mise Finale :"
      '
      'lblBeneficeA
      '
      Me.lblBeneficeA.BackColor = System.Drawing.Color.Lavender
      Me.lblBeneficeA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblBeneficeA.Location = New System.Drawing.Point(290, 26)
      Me.lblBeneficeA.Name = "lblBeneficeA"
      Me.lblBeneficeA.Size = New System.Drawing.Size(88, 18)
      Me.lblBeneficeA.TabIndex = 57
      Me.lblBeneficeA.Text = "€"
      Me.lblBeneficeA.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'lblGainC
      '
      Me.lblGainC.BackColor = System.Drawing.Color.Lavender
      Me.lblGainC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblGainC.Location = New System.Drawing.Point(198, 70)
      Me.lblGainC.Name = "lblGainC"
      Me.lblGainC.Size = New System.Drawing.Size(88, 18)
      Me.lblGainC.TabIndex = 56
      Me.lblGainC.Text = "€"
      Me.lblGainC.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'Panel1
      '
      Me.Panel1.BackColor = System.Drawing.SystemColors.ControlLightLight
      Me.Panel1.Controls.Add(Me.lblRendementCArr)
      Me.Panel1.Controls.Add(Me.lblRendementBArr)
      Me.Panel1.Controls.Add(Me.lblRendementAArr)
      Me.Panel1.Controls.Add(Me.lblBeneficeCArr)
      Me.Panel1.Controls.Add(Me.lblBeneficeBArr)
      Me.Panel1.Controls.Add(Me.lblBeneficeAArr)
      Me.Panel1.Controls.Add(Me.lblGainCArr)
      Me.Panel1.Controls.Add(Me.lblGainBArr)
      Me.Panel1.Controls.Add(Me.lblGainAArr)
      Me.Panel1.Controls.Add(Me.lblRendementArr)
      Me.Panel1.Controls.Add(Me.lblBeneficesArr)
      Me.Panel1.Controls.Add(Me.lblGainsArr)
      Me.Panel1.Controls.Add(Me.lblBlank)
      Me.Panel1.Controls.Add(Me.lblAouBGagne)
      Me.Panel1.Controls.Add(Me.lblRendementC)
      Me.Panel1.Controls.Add(Me.lblRendementB)
      Me.Panel1.Controls.Add(Me.lblRendementA)
      Me.Panel1.Controls.Add(Me.lblBeneficeC)
      Me.Panel1.Controls.Add(Me.lblBeneficeB)
      Me.Panel1.Controls.Add(Me.lblBeneficeA)
      Me.Panel1.Controls.Add(Me.lblGainC)
      Me.Panel1.Controls.Add(Me.lblGainB)
      Me.Panel1.Controls.Add(Me.lblGainA)
      Me.Panel1.Controls.Add(Me.lblRendement)
      Me.Panel1.Controls.Add(Me.lblBenefices)
      Me.Panel1.Controls.Add(Me.lblGains)
      Me.Panel1.Controls.Add(Me.lblCGagne)
      Me.Panel1.Controls.Add(Me.lblBGagne)
      Me.Panel1.Controls.Add(Me.lblAGagne)
      Me.Panel1.Location = New System.Drawing.Point(6, 397)
      Me.Panel1.Name = "Panel1"
      Me.Panel1.Size = New System.Drawing.Size(750, 92)
      Me.Panel1.TabIndex = 82
      '
      'lblRendementCArr
      '
      Me.lblRendementCArr.BackColor = System.Drawing.Color.Lavender
      Me.lblRendementCArr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblRendementCArr.Location = New System.Drawing.Point(658, 70)
      Me.lblRendementCArr.Name = "lblRendementCArr"
      Me.lblRendementCArr.Size = New System.Drawing.Size(88, 18)
      Me.lblRendementCArr.TabIndex = 76
      Me.lblRendementCArr.Text = "%"
      Me.lblRendementCArr.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'lblRendementBArr
      '
      Me.lblRendementBArr.BackColor = System.Drawing.Color.Lavender
      Me.lblRendementBArr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblRendementBArr.Location = New System.Drawing.Point(658, 48)
      Me.lblRendementBArr.Name = "lblRendementBArr"
      Me.lblRendementBArr.Size = New System.Drawing.Size(88, 18)
      Me.lblRendementBArr.TabIndex = 75
      Me.lblRendementBArr.Text = "%"
      Me.lblRendementBArr.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'lblRendementAArr
      '
      Me.lblRendementAArr.BackColor = System.Drawing.Color.Lavender
      Me.lblRendementAArr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblRendementAArr.Location = New System.Drawing.Point(658, 26)
      Me.lblRendementAArr.Name = "lblRendementAArr"
      Me.lblRendementAArr.Size = New System.Drawing.Size(88, 18)
      Me.lblRendementAArr.TabIndex = 74
      Me.lblRendementAArr.Text = "%"
      Me.lblRendementAArr.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'lblBeneficeCArr
      '
      Me.lblBeneficeCArr.BackColor = System.Drawing.Color.Lavender
      Me.lblBeneficeCArr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblBeneficeCArr.Location = New System.Drawing.Point(566, 70)
      Me.lblBeneficeCArr.Name = "lblBeneficeCArr"
      Me.lblBeneficeCArr.Size = New System.Drawing.Size(88, 18)
      Me.lblBeneficeCArr.TabIndex = 73
      Me.lblBeneficeCArr.Text = "€"
      Me.lblBeneficeCArr.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'lblBeneficeBArr
      '
      Me.lblBeneficeBArr.BackColor = System.Drawing.Color.Lavender
      Me.lblBeneficeBArr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblBeneficeBArr.Location = New System.Drawing.Point(566, 48)
      Me.lblBeneficeBArr.Name = "lblBeneficeBArr"
      Me.lblBeneficeBArr.Size = New System.Drawing.Size(88, 18)
      Me.lblBeneficeBArr.TabIndex = 72
      Me.lblBeneficeBArr.Text = "€"
      Me.lblBeneficeBArr.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'lblBeneficeAArr
      '
      Me.lblBeneficeAArr.BackColor = System.Drawing.Color.Lavender
      Me.lblBeneficeAArr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblBeneficeAArr.Location = New System.Drawing.Point(566, 26)
      Me.lblBeneficeAArr.Name = "lblBeneficeAArr"
      Me.lblBeneficeAArr.Size = New System.Drawing.Size(88, 18)
      Me.lblBeneficeAArr.TabIndex = 71
      Me.lblBeneficeAArr.Text = "€"
      Me.lblBeneficeAArr.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'lblGainCArr
      '
      Me.lblGainCArr.BackColor = System.Drawing.Color.Lavender
      Me.lblGainCArr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblGainCArr.Location = New System.Drawing.Point(474, 70)
      Me.lblGainCArr.Name = "lblGainCArr"
      Me.lblGainCArr.Size = New System.Drawing.Size(88, 18)
      Me.lblGainCArr.TabIndex = 70
      Me.lblGainCArr.Text = "€"
      Me.lblGainCArr.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'lblGainBArr
      '
      Me.lblGainBArr.BackColor = System.Drawing.Color.Lavender
      Me.lblGainBArr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblGainBArr.Location = New System.Drawing.Point(474, 48)
      Me.lblGainBArr.Name = "lblGainBArr"
      Me.lblGainBArr.Size = New System.Drawing.Size(88, 18)
      Me.lblGainBArr.TabIndex = 69
      Me.lblGainBArr.Text = "€"
      Me.lblGainBArr.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'lblGainAArr
      '
      Me.lblGainAArr.BackColor = System.Drawing.Color.Lavender
      Me.lblGainAArr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblGainAArr.Location = New System.Drawing.Point(474, 26)
      Me.lblGainAArr.Name = "lblGainAArr"
      Me.lblGainAArr.Size = New System.Drawing.Size(88, 18)
      Me.lblGainAArr.TabIndex = 68
      Me.lblGainAArr.Text = "€"
      Me.lblGainAArr.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'lblRendementArr
      '
      Me.lblRendementArr.BackColor = System.Drawing.Color.Lavender
      Me.lblRendementArr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblRendementArr.ForeColor = System.Drawing.Color.DarkRed
      Me.lblRendementArr.Location = New System.Drawing.Point(658, 4)
      Me.lblRendementArr.Name = "lblRendementArr"
      Me.lblRendementArr.Size = New System.Drawing.Size(88, 18)
      Me.lblRendementArr.TabIndex = 67
      Me.lblRendementArr.Text = "Rendement"
      Me.lblRendementArr.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'lblBeneficesArr
      '
      Me.lblBeneficesArr.BackColor = System.Drawing.Color.Lavender
      Me.lblBeneficesArr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblBeneficesArr.ForeColor = System.Drawing.Color.DarkRed
      Me.lblBeneficesArr.Location = New System.Drawing.Point(566, 4)
      Me.lblBeneficesArr.Name = "lblBeneficesArr"
      Me.lblBeneficesArr.Size = New System.Drawing.Size(88, 18)
      Me.lblBeneficesArr.TabIndex = 66
      Me.lblBeneficesArr.Text = "Bénéfices"
      Me.lblBeneficesArr.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'lblGainsArr
      '
      Me.lblGainsArr.BackColor = System.Drawing.Color.Lavender
      Me.lblGainsArr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblGainsArr.ForeColor = System.Drawing.Color.DarkRed
      Me.lblGainsArr.Location = New System.Drawing.Point(474, 4)
      Me.lblGainsArr.Name = "lblGainsArr"
      Me.lblGainsArr.Size = New System.Drawing.Size(88, 18)
      Me.lblGainsArr.TabIndex = 65
      Me.lblGainsArr.Text = "Gains"
      Me.lblGainsArr.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'lblGainB
      '
      Me.lblGainB.BackColor = System.Drawing.Color.Lavender
      Me.lblGainB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblGainB.Location = New System.Drawing.Point(198, 48)
      Me.lblGainB.Name = "lblGainB"
      Me.lblGainB.Size = New System.Drawing.Size(88, 18)
      Me.lblGainB.TabIndex = 55
      Me.lblGainB.Text = "€"
      Me.lblGainB.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'lblGainA
      '
      Me.lblGainA.BackColor = System.Drawing.Color.Lavender
      Me.lblGainA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblGainA.Location = New System.Drawing.Point(198, 26)
      Me.lblGainA.Name = "lblGainA"
      Me.lblGainA.Size = New System.Drawing.Size(88, 18)
      Me.lblGainA.TabIndex = 54
      Me.lblGainA.Text = "€"
      Me.lblGainA.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'lblRendement
      '
      Me.lblRendement.BackColor = System.Drawing.Color.Lavender
      Me.lblRendement.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblRendement.ForeColor = System.Drawing.Color.DarkRed
      Me.lblRendement.Location = New System.Drawing.Point(382, 4)
      Me.lblRendement.Name = "lblRendement"
      Me.lblRendement.Size = New System.Drawing.Size(88, 18)
      Me.lblRendement.TabIndex = 53
      Me.lblRendement.Text = "Rendement"
      Me.lblRendement.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'lblBenefices
      '
      Me.lblBenefices.BackColor = System.Drawing.Color.Lavender
      Me.lblBenefices.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblBenefices.ForeColor = System.Drawing.Color.DarkRed
      Me.lblBenefices.Location = New System.Drawing.Point(290, 4)
      Me.lblBenefices.Name = "lblBenefices"
      Me.lblBenefices.Size = New System.Drawing.Size(88, 18)
      Me.lblBenefices.TabIndex = 52
      Me.lblBenefices.Text = "Bénéfices"
      Me.lblBenefices.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'lblGains
      '
      Me.lblGains.BackColor = System.Drawing.Color.Lavender
      Me.lblGains.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblGains.ForeColor = System.Drawing.Color.DarkRed
      Me.lblGains.Location = New System.Drawing.Point(198, 4)
      Me.lblGains.Name = "lblGains"
      Me.lblGains.Size = New System.Drawing.Size(88, 18)
      Me.lblGains.TabIndex = 51
      Me.lblGains.Text = "Gains"
      Me.lblGains.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'lblCGagne
      '
      Me.lblCGagne.BackColor = System.Drawing.Color.Lavender
      Me.lblCGagne.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblCGagne.ForeColor = System.Drawing.Color.DarkRed
      Me.lblCGagne.Location = New System.Drawing.Point(2, 70)
      Me.lblCGagne.Name = "lblCGagne"
      Me.lblCGagne.Size = New System.Drawing.Size(192, 18)
      Me.lblCGagne.TabIndex = 50
      Me.lblCGagne.Text = "Si le signe ""C"" gagne :"
      '
      'lblBGagne
      '
      Me.lblBGagne.BackColor = System.Drawing.Color.Lavender
      Me.lblBGagne.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblBGagne.ForeColor = System.Drawing.Color.DarkRed
      Me.lblBGagne.Location = New System.Drawing.Point(2, 48)
      Me.lblBGagne.Name = "lblBGagne"
      Me.lblBGagne.Size = New System.Drawing.Size(192, 18)
      Me.lblBGagne.TabIndex = 49
      Me.lblBGagne.Text = "Si le signe ""B"" gagne :"
      '
      'lblAGagne
      '
      Me.lblAGagne.BackColor = System.Drawing.Color.Lavender
      Me.lblAGagne.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblAGagne.ForeColor = System.Drawing.Color.DarkRed
      Me.lblAGagne.Location = New System.Drawing.Point(2, 26)
      Me.lblAGagne.Name = "lblAGagne"
      Me.lblAGagne.Size = New System.Drawing.Size(192, 18)
      Me.lblAGagne.TabIndex = 48
      Me.lblAGagne.Text = "Si le signe ""A"" gagne :"
      '
      'lblValeurIndice
      '
      Me.lblValeurIndice.BackColor = System.Drawing.Color.Lavender
      Me.lblValeurIndice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblValeurIndice.Location = New System.Drawing.Point(615, 216)
      Me.lblValeurIndice.Name = "lblValeurIndice"
      Me.lblValeurIndice.Size = New System.Drawing.Size(136, 17)
      Me.lblValeurIndice.TabIndex = 81
      Me.lblValeurIndice.TextAlign = System.Drawing.ContentAlignment.TopCenter
      '
      'lblMiseTotale
      '
      Me.lblMiseTotale.BackColor = System.Drawing.Color.Lavender
      Me.lblMiseTotale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblMiseTotale.Location = New System.Drawing.Point(276, 348)
      Me.lblMiseTotale.Name = "lblMiseTotale"
      Me.lblMiseTotale.Size = New System.Drawing.Size(200, 18)
      Me.lblMiseTotale.TabIndex = 85
      Me.lblMiseTotale.Text = "€"
      Me.lblMiseTotale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'lblWarning
      '
      Me.lblWarning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblWarning.ForeColor = System.Drawing.Color.DarkRed
      Me.lblWarning.Location = New System.Drawing.Point(515, 235)
      Me.lblWarning.Name = "lblWarning"
      Me.lblWarning.Size = New System.Drawing.Size(273, 14)
      Me.lblWarning.TabIndex = 83
      Me.lblWarning.Text = "Label1"
      '
      'lblIndiceSurebet
      '
      Me.lblIndiceSurebet.AutoSize = True
      Me.lblIndiceSurebet.BackColor = System.Drawing.Color.Lavender
      Me.lblIndiceSurebet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblIndiceSurebet.Location = New System.Drawing.Point(511, 216)
      Me.lblIndiceSurebet.Name = "lblIndiceSurebet"
      Me.lblIndiceSurebet.Size = New System.Drawing.Size(100, 16)
      Me.lblIndiceSurebet.TabIndex = 80
      Me.lblIndiceSurebet.Text = "Indice Surebet :"
      '
      'txtCoteC
      '
      Me.txtCoteC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.txtCoteC.Location = New System.Drawing.Point(335, 151)
      Me.txtCoteC.Name = "txtCoteC"
      Me.txtCoteC.Size = New System.Drawing.Size(116, 21)
      Me.txtCoteC.TabIndex = 60
      '
      'lblMiseC
      '
      Me.lblMiseC.BackColor = System.Drawing.Color.Lavender
      Me.lblMiseC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblMiseC.Location = New System.Drawing.Point(276, 326)
      Me.lblMiseC.Name = "lblMiseC"
      Me.lblMiseC.Size = New System.Drawing.Size(200, 18)
      Me.lblMiseC.TabIndex = 79
      Me.lblMiseC.Text = "€"
      Me.lblMiseC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'lblMiseB
      '
      Me.lblMiseB.BackColor = System.Drawing.Color.Lavender
      Me.lblMiseB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblMiseB.Location = New System.Drawing.Point(276, 304)
      Me.lblMiseB.Name = "lblMiseB"
      Me.lblMiseB.Size = New System.Drawing.Size(200, 18)
      Me.lblMiseB.TabIndex = 78
      Me.lblMiseB.Text = "€"
      Me.lblMiseB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'lblMiseA
      '
      Me.lblMiseA.BackColor = System.Drawing.Color.Lavender
      Me.lblMiseA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblMiseA.Location = New System.Drawing.Point(276, 282)
      Me.lblMiseA.Name = "lblMiseA"
      Me.lblMiseA.Size = New System.Drawing.Size(200, 18)
      Me.lblMiseA.TabIndex = 77
      Me.lblMiseA.Text = "€"
      Me.lblMiseA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'lblPlaceC
      '
      Me.lblPlaceC.BackColor = System.Drawing.Color.Lavender
      Me.lblPlaceC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblPlaceC.ForeColor = System.Drawing.Color.DarkRed
      Me.lblPlaceC.Location = New System.Drawing.Point(8, 326)
      Me.lblPlaceC.Name = "lblPlaceC"
      Me.lblPlaceC.Size = New System.Drawing.Size(264, 18)
      Me.lblPlaceC.TabIndex = 76
      Me.lblPlaceC.Text = "Placez sur votre signe ""C"" (à Rembourser) :"
      '
      'lblPlaceB
      '
      Me.lblPlaceB.BackColor = System.Drawing.Color.Lavender
      Me.lblPlaceB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblPlaceB.ForeColor = System.Drawing.Color.DarkRed
      Me.lblPlaceB.Location = New System.Drawing.Point(8, 304)
      Me.lblPlaceB.Name = "lblPlaceB"
      Me.lblPlaceB.Size = New System.Drawing.Size(264, 18)
      Me.lblPlaceB.TabIndex = 75
      Me.lblPlaceB.Text = "Placez sur votre signe ""B"" (à Rembourser) :"
      '
      'lblPlaceA
      '
      Me.lblPlaceA.BackColor = System.Drawing.Color.Lavender
      Me.lblPlaceA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblPlaceA.ForeColor = System.Drawing.Color.DarkRed
      Me.lblPlaceA.Location = New System.Drawing.Point(8, 282)
      Me.lblPlaceA.Name = "lblPlaceA"
      Me.lblPlaceA.Size = New System.Drawing.Size(264, 18)
      Me.lblPlaceA.TabIndex = 74
      Me.lblPlaceA.Text = "Placez sur votre signe ""A"" (à Gagner) :"
      '
      'lblResultatFinancier
      '
      Me.lblResultatFinancier.BackColor = System.Drawing.Color.LightSteelBlue
      Me.lblResultatFinancier.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblResultatFinancier.ForeColor = System.Drawing.Color.DarkRed
      Me.lblResultatFinancier.Location = New System.Drawing.Point(8, 370)
      Me.lblResultatFinancier.Name = "lblResultatFinancier"
      Me.lblResultatFinancier.Size = New System.Drawing.Size(468, 27)
      Me.lblResultatFinancier.TabIndex = 73
      Me.lblResultatFinancier.Text = "Résultats Financiers"
      Me.lblResultatFinancier.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      '
      'lblRepartitionMise
      '
      Me.lblRepartitionMise.BackColor = System.Drawing.Color.LightSteelBlue
      Me.lblRepartitionMise.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblRepartitionMise.ForeColor = System.Drawing.Color.DarkRed
      Me.lblRepartitionMise.Location = New System.Drawing.Point(8, 251)
      Me.lblRepartitionMise.Name = "lblRepartitionMise"
      Me.lblRepartitionMise.Size = New System.Drawing.Size(468, 27)
      Me.lblRepartitionMise.TabIndex = 72
      Me.lblRepartitionMise.Text = "Répartition de la mise"
      Me.lblRepartitionMise.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      '
      'btnValider
      '
      Me.btnValider.FlatAppearance.BorderSize = 3
      Me.btnValider.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.btnValider.ForeColor = System.Drawing.Color.DarkRed
      Me.btnValider.Location = New System.Drawing.Point(315, 210)
      Me.btnValider.Name = "btnValider"
      Me.btnValider.Size = New System.Drawing.Size(157, 28)
      Me.btnValider.TabIndex = 61
      Me.btnValider.Text = "VALIDER"
      Me.btnValider.UseVisualStyleBackColor = True
      '
      'lblTitre2
      '
      Me.lblTitre2.AutoSize = True
      Me.lblTitre2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblTitre2.Location = New System.Drawing.Point(8, 213)
      Me.lblTitre2.Name = "lblTitre2"
      Me.lblTitre2.Size = New System.Drawing.Size(100, 20)
      Me.lblTitre2.TabIndex = 71
      Me.lblTitre2.Text = "Répartiteur"
      '
      'Label2
      '
      Me.Label2.BackColor = System.Drawing.Color.Blue
      Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
      Me.Label2.Location = New System.Drawing.Point(8, 177)
      Me.Label2.Name = "Label2"
      Me.Label2.Size = New System.Drawing.Size(744, 20)
      Me.Label2.TabIndex = 70
      '
      'lblCoteC
      '
      Me.lblCoteC.AutoSize = True
      Me.lblCoteC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblCoteC.Location = New System.Drawing.Point(8, 154)
      Me.lblCoteC.Name = "lblCoteC"
      Me.lblCoteC.Size = New System.Drawing.Size(107, 15)
      Me.lblCoteC.TabIndex = 69
      Me.lblCoteC.Text = "Cote du signe ""C"" :"
      '
      'txtCoteB
      '
      Me.txtCoteB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.txtCoteB.Location = New System.Drawing.Point(335, 125)
      Me.txtCoteB.Name = "txtCoteB"
      Me.txtCoteB.Size = New System.Drawing.Size(116, 21)
      Me.txtCoteB.TabIndex = 59
      '
      'txtCoteA
      '
      Me.txtCoteA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.txtCoteA.Location = New System.Drawing.Point(335, 99)
      Me.txtCoteA.Name = "txtCoteA"
      Me.txtCoteA.Size = New System.Drawing.Size(116, 21)
      Me.txtCoteA.TabIndex = 58
      '
      'lblCoteB
      '
      Me.lblCoteB.AutoSize = True
      Me.lblCoteB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblCoteB.Location = New System.Drawing.Point(8, 128)
      Me.lblCoteB.Name = "lblCoteB"
      Me.lblCoteB.Size = New System.Drawing.Size(107, 15)
      Me.lblCoteB.TabIndex = 68
      Me.lblCoteB.Text = "Cote du signe ""B"" :"
      '
      'lblCoteA
      '
      Me.lblCoteA.AutoSize = True
      Me.lblCoteA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblCoteA.Location = New System.Drawing.Point(8, 102)
      Me.lblCoteA.Name = "lblCoteA"
      Me.lblCoteA.Size = New System.Drawing.Size(106, 15)
      Me.lblCoteA.TabIndex = 67
      Me.lblCoteA.Text = "Cote du signe ""A"" :"
      '
      'txtMise
      '
      Me.txtMise.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.txtMise.Location = New System.Drawing.Point(335, 47)
      Me.txtMise.Name = "txtMise"
      Me.txtMise.Size = New System.Drawing.Size(116, 21)
      Me.txtMise.TabIndex = 57
      '
      'lblSeparation
      '
      Me.lblSeparation.BackColor = System.Drawing.Color.Blue
      Me.lblSeparation.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblSeparation.ForeColor = System.Drawing.SystemColors.ControlText
      Me.lblSeparation.Location = New System.Drawing.Point(8, 73)
      Me.lblSeparation.Name = "lblSeparation"
      Me.lblSeparation.Size = New System.Drawing.Size(744, 20)
      Me.lblSeparation.TabIndex = 66
      '
      'lblMise
      '
      Me.lblMise.AutoSize = True
      Me.lblMise.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblMise.Location = New System.Drawing.Point(8, 49)
      Me.lblMise.Name = "lblMise"
      Me.lblMise.Size = New System.Drawing.Size(77, 15)
      Me.lblMise.TabIndex = 65
      Me.lblMise.Text = "Mise Totale :"
      '
      'lblCalcul
      '
      Me.lblCalcul.BackColor = System.Drawing.Color.Blue
      Me.lblCalcul.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblCalcul.ForeColor = System.Drawing.SystemColors.ControlLightLight
      Me.lblCalcul.Location = New System.Drawing.Point(8, 22)
      Me.lblCalcul.Name = "lblCalcul"
      Me.lblCalcul.Size = New System.Drawing.Size(744, 20)
      Me.lblCalcul.TabIndex = 64
      Me.lblCalcul.Text = "Calcul"
      Me.lblCalcul.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      '
      'lblTitreSignes
      '
      Me.lblTitreSignes.AutoSize = True
      Me.lblTitreSignes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblTitreSignes.Location = New System.Drawing.Point(673, -2)
      Me.lblTitreSignes.Name = "lblTitreSignes"
      Me.lblTitreSignes.Size = New System.Drawing.Size(76, 20)
      Me.lblTitreSignes.TabIndex = 63
      Me.lblTitreSignes.Text = "2 signes"
      Me.lblTitreSignes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      '
      'lblTitre1
      '
      Me.lblTitre1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblTitre1.Location = New System.Drawing.Point(8, -5)
      Me.lblTitre1.Name = "lblTitre1"
      Me.lblTitre1.Size = New System.Drawing.Size(744, 27)
      Me.lblTitre1.TabIndex = 62
      Me.lblTitre1.Text = "100% Gagnant ou Remboursé"
      Me.lblTitre1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      '
      'lblNouvelleCote
      '
      Me.lblNouvelleCote.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblNouvelleCote.Location = New System.Drawing.Point(493, 151)
      Me.lblNouvelleCote.Name = "lblNouvelleCote"
      Me.lblNouvelleCote.Size = New System.Drawing.Size(116, 21)
      Me.lblNouvelleCote.TabIndex = 86
      Me.lblNouvelleCote.Text = "Label1"
      Me.lblNouvelleCote.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
      Me.lblNouvelleCote.Visible = False
      '
      'lblMiseAArr
      '
      Me.lblMiseAArr.BackColor = System.Drawing.Color.Lavender
      Me.lblMiseAArr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblMiseAArr.Location = New System.Drawing.Point(480, 282)
      Me.lblMiseAArr.Name = "lblMiseAArr"
      Me.lblMiseAArr.Size = New System.Drawing.Size(272, 18)
      Me.lblMiseAArr.TabIndex = 87
      Me.lblMiseAArr.Text = "€"
      Me.lblMiseAArr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'lblMiseBArr
      '
      Me.lblMiseBArr.BackColor = System.Drawing.Color.Lavender
      Me.lblMiseBArr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblMiseBArr.Location = New System.Drawing.Point(480, 304)
      Me.lblMiseBArr.Name = "lblMiseBArr"
      Me.lblMiseBArr.Size = New System.Drawing.Size(272, 18)
      Me.lblMiseBArr.TabIndex = 88
      Me.lblMiseBArr.Text = "€"
      Me.lblMiseBArr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'lblMiseCArr
      '
      Me.lblMiseCArr.BackColor = System.Drawing.Color.Lavender
      Me.lblMiseCArr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblMiseCArr.Location = New System.Drawing.Point(480, 326)
      Me.lblMiseCArr.Name = "lblMiseCArr"
      Me.lblMiseCArr.Size = New System.Drawing.Size(272, 18)
      Me.lblMiseCArr.TabIndex = 89
      Me.lblMiseCArr.Text = "€"
      Me.lblMiseCArr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'lblMiseTotaleArr
      '
      Me.lblMiseTotaleArr.BackColor = System.Drawing.Color.Lavender
      Me.lblMiseTotaleArr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblMiseTotaleArr.Location = New System.Drawing.Point(480, 348)
      Me.lblMiseTotaleArr.Name = "lblMiseTotaleArr"
      Me.lblMiseTotaleArr.Size = New System.Drawing.Size(272, 18)
      Me.lblMiseTotaleArr.TabIndex = 90
      Me.lblMiseTotaleArr.Text = "€"
      Me.lblMiseTotaleArr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'lblRepartitionMiseArr
      '
      Me.lblRepartitionMiseArr.BackColor = System.Drawing.Color.LightSteelBlue
      Me.lblRepartitionMiseArr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblRepartitionMiseArr.ForeColor = System.Drawing.Color.DarkRed
      Me.lblRepartitionMiseArr.Location = New System.Drawing.Point(480, 251)
      Me.lblRepartitionMiseArr.Name = "lblRepartitionMiseArr"
      Me.lblRepartitionMiseArr.Size = New System.Drawing.Size(272, 27)
      Me.lblRepartitionMiseArr.TabIndex = 91
      Me.lblRepartitionMiseArr.Text = "Mise Arrondie"
      Me.lblRepartitionMiseArr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'lblResultatFinancierArr
      '
      Me.lblResultatFinancierArr.BackColor = System.Drawing.Color.LightSteelBlue
      Me.lblResultatFinancierArr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblResultatFinancierArr.ForeColor = System.Drawing.Color.DarkRed
      Me.lblResultatFinancierArr.Location = New System.Drawing.Point(480, 370)
      Me.lblResultatFinancierArr.Name = "lblResultatFinancierArr"
      Me.lblResultatFinancierArr.Size = New System.Drawing.Size(272, 27)
      Me.lblResultatFinancierArr.TabIndex = 92
      Me.lblResultatFinancierArr.Text = "Résultats Arrondis"
      Me.lblResultatFinancierArr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'lblRepartitionMiseExacte
      '
      Me.lblRepartitionMiseExacte.BackColor = System.Drawing.Color.LightSteelBlue
      Me.lblRepartitionMiseExacte.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblRepartitionMiseExacte.ForeColor = System.Drawing.Color.DarkRed
      Me.lblRepartitionMiseExacte.Location = New System.Drawing.Point(276, 251)
      Me.lblRepartitionMiseExacte.Name = "lblRepartitionMiseExacte"
      Me.lblRepartitionMiseExacte.Size = New System.Drawing.Size(200, 27)
      Me.lblRepartitionMiseExacte.TabIndex = 93
      Me.lblRepartitionMiseExacte.Text = "Mise Exacte"
      Me.lblRepartitionMiseExacte.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'lblResultatFinancierExact
      '
      Me.lblResultatFinancierExact.BackColor = System.Drawing.Color.LightSteelBlue
      Me.lblResultatFinancierExact.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblResultatFinancierExact.ForeColor = System.Drawing.Color.DarkRed
      Me.lblResultatFinancierExact.Location = New System.Drawing.Point(198, 371)
      Me.lblResultatFinancierExact.Name = "lblResultatFinancierExact"
      Me.lblResultatFinancierExact.Size = New System.Drawing.Size(278, 27)
      Me.lblResultatFinancierExact.TabIndex = 94
      Me.lblResultatFinancierExact.Text = "Résultats Exacts"
      Me.lblResultatFinancierExact.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
      '
      'ucCalculateur
      '
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
      Me.BackColor = System.Drawing.SystemColors.ControlLightLight
      Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
      Me.Controls.Add(Me.lblResultatFinancierExact)
      Me.Controls.Add(Me.lblRepartitionMiseExacte)
      Me.Controls.Add(Me.lblResultatFinancierArr)
      Me.Controls.Add(Me.lblRepartitionMiseArr)
      Me.Controls.Add(Me.lblMiseTotaleArr)
      Me.Controls.Add(Me.lblMiseCArr)
      Me.Controls.Add(Me.lblMiseBArr)
      Me.Controls.Add(Me.lblMiseAArr)
      Me.Controls.Add(Me.lblNouvelleCote)
      Me.Controls.Add(Me.lblMiseFinale)
      Me.Controls.Add(Me.Panel1)
      Me.Controls.Add(Me.lblValeurIndice)
      Me.Controls.Add(Me.lblMiseTotale)
      Me.Controls.Add(Me.lblWarning)
      Me.Controls.Add(Me.lblIndiceSurebet)
      Me.Controls.Add(Me.txtCoteC)
      Me.Controls.Add(Me.lblMiseC)
      Me.Controls.Add(Me.lblMiseB)
      Me.Controls.Add(Me.lblMiseA)
      Me.Controls.Add(Me.lblPlaceC)
      Me.Controls.Add(Me.lblPlaceB)
      Me.Controls.Add(Me.lblPlaceA)
      Me.Controls.Add(Me.lblResultatFinancier)
      Me.Controls.Add(Me.lblRepartitionMise)
      Me.Controls.Add(Me.btnValider)
      Me.Controls.Add(Me.lblTitre2)
      Me.Controls.Add(Me.Label2)
      Me.Controls.Add(Me.lblCoteC)
      Me.Controls.Add(Me.txtCoteB)
      Me.Controls.Add(Me.txtCoteA)
      Me.Controls.Add(Me.lblCoteB)
      Me.Controls.Add(Me.lblCoteA)
      Me.Controls.Add(Me.txtMise)
      Me.Controls.Add(Me.lblSeparation)
      Me.Controls.Add(Me.lblMise)
      Me.Controls.Add(Me.lblCalcul)
      Me.Controls.Add(Me.lblTitreSignes)
      Me.Controls.Add(Me.lblTitre1)
      Me.Name = "ucCalculateur"
      Me.Size = New System.Drawing.Size(762, 492)
      Me.Panel1.ResumeLayout(False)
      Me.ResumeLayout(False)
      Me.PerformLayout()

   End Sub
   Friend WithEvents lblBlank As System.Windows.Forms.Label
   Friend WithEvents lblAouBGagne As System.Windows.Forms.Label
   Friend WithEvents lblRendementC As System.Windows.Forms.Label
   Friend WithEvents lblRendementB As System.Windows.Forms.Label
   Friend WithEvents lblRendementA As System.Windows.Forms.Label
   Friend WithEvents lblBeneficeC As System.Windows.Forms.Label
   Friend WithEvents lblBeneficeB As System.Windows.Forms.Label
   Friend WithEvents lblMiseFinale As System.Windows.Forms.Label
   Friend WithEvents lblBeneficeA As System.Windows.Forms.Label
   Friend WithEvents lblGainC As System.Windows.Forms.Label
   Friend WithEvents Panel1 As System.Windows.Forms.Panel
   Friend WithEvents lblGainB As System.Windows.Forms.Label
   Friend WithEvents lblGainA As System.Windows.Forms.Label
   Friend WithEvents lblRendement As System.Windows.Forms.Label
   Friend WithEvents lblBenefices As System.Windows.Forms.Label
   Friend WithEvents lblGains As System.Windows.Forms.Label
   Friend WithEvents lblCGagne As System.Windows.Forms.Label
   Friend WithEvents lblBGagne As System.Windows.Forms.Label
   Friend WithEvents lblAGagne As System.Windows.Forms.Label
   Friend WithEvents lblValeurIndice As System.Windows.Forms.Label
   Friend WithEvents lblMiseTotale As System.Windows.Forms.Label
   Friend WithEvents lblWarning As System.Windows.Forms.Label
   Friend WithEvents lblIndiceSurebet As System.Windows.Forms.Label
   Friend WithEvents txtCoteC As System.Windows.Forms.TextBox
   Friend WithEvents lblMiseC As System.Windows.Forms.Label
   Friend WithEvents lblMiseB As System.Windows.Forms.Label
   Friend WithEvents lblMiseA As System.Windows.Forms.Label
   Friend WithEvents lblPlaceC As System.Windows.Forms.Label
   Friend WithEvents lblPlaceB As System.Windows.Forms.Label
   Friend WithEvents lblPlaceA As System.Windows.Forms.Label
   Friend WithEvents lblResultatFinancier As System.Windows.Forms.Label
   Friend WithEvents lblRepartitionMise As System.Windows.Forms.Label
   Friend WithEvents btnValider As System.Windows.Forms.Button
   Friend WithEvents lblTitre2 As System.Windows.Forms.Label
   Friend WithEvents Label2 As System.Windows.Forms.Label
   Friend WithEvents lblCoteC As System.Windows.Forms.Label
   Friend WithEvents txtCoteB As System.Windows.Forms.TextBox
   Friend WithEvents txtCoteA As System.Windows.Forms.TextBox
   Friend WithEvents lblCoteB As System.Windows.Forms.Label
   Friend WithEvents lblCoteA As System.Windows.Forms.Label
   Friend WithEvents txtMise As System.Windows.Forms.TextBox
   Friend WithEvents lblSeparation As System.Windows.Forms.Label
   Friend WithEvents lblMise As System.Windows.Forms.Label
   Friend WithEvents lblCalcul As System.Windows.Forms.Label
   Friend WithEvents lblTitreSignes As System.Windows.Forms.Label
   Friend WithEvents lblTitre1 As System.Windows.Forms.Label
   Friend WithEvents lblNouvelleCote As System.Windows.Forms.Label
  Friend WithEvents lblMiseAArr As System.Windows.Forms.Label
  Friend WithEvents lblMiseBArr As System.Windows.Forms.Label
  Friend WithEvents lblMiseCArr As System.Windows.Forms.Label
  Friend WithEvents lblMiseTotaleArr As System.Windows.Forms.Label
  Friend WithEvents lblRepartitionMiseArr As System.Windows.Forms.Label
  Friend WithEvents lblGainAArr As System.Windows.Forms.Label
  Friend WithEvents lblRendementArr As System.Windows.Forms.Label
  Friend WithEvents lblBeneficesArr As System.Windows.Forms.Label
  Friend WithEvents lblGainsArr As System.Windows.Forms.Label
  Friend WithEvents lblRendementCArr As System.Windows.Forms.Label
  Friend WithEvents lblRendementBArr As System.Windows.Forms.Label
  Friend WithEvents lblRendementAArr As System.Windows.Forms.Label
  Friend WithEvents lblBeneficeCArr As System.Windows.Forms.Label
  Friend WithEvents lblBeneficeBArr As System.Windows.Forms.Label
  Friend WithEvents lblBeneficeAArr As System.Windows.Forms.Label
  Friend WithEvents lblGainCArr As System.Windows.Forms.Label
  Friend WithEvents lblGainBArr As System.Windows.Forms.Label
  Friend WithEvents lblResultatFinancierArr As System.Windows.Forms.Label
  Friend WithEvents lblRepartitionMiseExacte As System.Windows.Forms.Label
  Friend WithEvents lblResultatFinancierExact As System.Windows.Forms.Label

End Class
