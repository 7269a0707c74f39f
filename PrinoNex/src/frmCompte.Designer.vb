<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCompte
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCompte))
        Me.lblGerez = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.pnlAbonnements = New System.Windows.Forms.Panel()
        Me.pnlRepartiteurs = New System.Windows.Forms.Panel()
        Me.lbl4 = New System.Windows.Forms.Label()
        Me.lblRepartiteurs = New System.Windows.Forms.Label()
        Me.rbtRepartiteurs = New System.Windows.Forms.RadioButton()
        Me.pnlAnalyseConf = New System.Windows.Forms.Panel()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.lblAnalyseConf = New System.Windows.Forms.Label()
        Me.rbtAnalyseConf = New System.Windows.Forms.RadioButton()
        Me.pnlPronostics = New System.Windows.Forms.Panel()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.lblPronostics = New System.Windows.Forms.Label()
        Me.rbtPronostics = New System.Windows.Forms.RadioButton()
        Me.pnlCotes = New System.Windows.Forms.Panel()
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.lblCotes = New System.Windows.Forms.Label()
        Me.rbtCotes = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblCG = New System.Windows.Forms.Label()
        Me.lblSG = New System.Windows.Forms.Label()
        Me.lblMSG = New System.Windows.Forms.Label()
        Me.lblR = New System.Windows.Forms.Label()
        Me.lblSL = New System.Windows.Forms.Label()
        Me.lblC = New System.Windows.Forms.Label()
        Me.lblS = New System.Windows.Forms.Label()
        Me.lblMS = New System.Windows.Forms.Label()
        Me.lblConnectezVous = New System.Windows.Forms.Label()
        Me.lklOubliMdp = New System.Windows.Forms.LinkLabel()
        Me.lblPasdeCompte = New System.Windows.Forms.Label()
        Me.lblInscrivezvous = New System.Windows.Forms.Label()
        Me.lblSeconnecter = New System.Windows.Forms.Label()
        Me.lblCommencer = New System.Windows.Forms.Label()
        Me.lblInscription = New System.Windows.Forms.Label()
        Me.pcb = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pcbBCP = New System.Windows.Forms.PictureBox()
        Me.pcbCouple = New System.Windows.Forms.PictureBox()
        Me.pnlAbonnements.SuspendLayout()
        Me.pnlRepartiteurs.SuspendLayout()
        Me.pnlAnalyseConf.SuspendLayout()
        Me.pnlPronostics.SuspendLayout()
        Me.pnlCotes.SuspendLayout()
        CType(Me.pcb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbBCP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbCouple, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblGerez
        '
        Me.lblGerez.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGerez.Location = New System.Drawing.Point(23, 112)
        Me.lblGerez.Name = "lblGerez"
        Me.lblGerez.Size = New System.Drawing.Size(737, 63)
        Me.lblGerez.TabIndex = 3
        Me.lblGerez.Text = "Gérez votre expérience betting avec les produits et services DrataFen-Pro"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(54, 185)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(434, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "DrataFen-Pro vous offre des avantages lorsque vous vous connectez à votre co" & _
            "mpte :"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(50, 224)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(457, 28)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Gestion de tous vos abonnements DrataFen-Pro en toute simplicité à partir d'u" & _
            "n emplacement unique"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(50, 258)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(215, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Support clientèle rapide et améliorée"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(50, 288)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(281, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Accès aisé aux dernières mises à jour de produit"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(50, 319)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(134, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Réinstallation pratique"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(50, 349)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(251, 29)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Offres spéciales réservées uniquement aux membres DrataFen-Pro"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label7.Location = New System.Drawing.Point(40, 391)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(232, 18)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Etat de vos services en cours"
        '
        'pnlAbonnements
        '
        Me.pnlAbonnements.BackColor = System.Drawing.Color.Black
        Me.pnlAbonnements.Controls.Add(Me.pnlRepartiteurs)
        Me.pnlAbonnements.Controls.Add(Me.pnlAnalyseConf)
        Me.pnlAbonnements.Controls.Add(Me.pnlPronostics)
        Me.pnlAbonnements.Controls.Add(Me.pnlCotes)
        Me.pnlAbonnements.Controls.Add(Me.Label9)
        Me.pnlAbonnements.Controls.Add(Me.Label8)
        Me.pnlAbonnements.Controls.Add(Me.lblCG)
        Me.pnlAbonnements.Controls.Add(Me.lblSG)
        Me.pnlAbonnements.Controls.Add(Me.lblMSG)
        Me.pnlAbonnements.Controls.Add(Me.lblR)
        Me.pnlAbonnements.Controls.Add(Me.lblSL)
        Me.pnlAbonnements.Controls.Add(Me.lblC)
        Me.pnlAbonnements.Controls.Add(Me.lblS)
        Me.pnlAbonnements.Controls.Add(Me.lblMS)
        Me.pnlAbonnements.Location = New System.Drawing.Point(30, 414)
        Me.pnlAbonnements.Name = "pnlAbonnements"
        Me.pnlAbonnements.Size = New System.Drawing.Size(386, 163)
        Me.pnlAbonnements.TabIndex = 12
        '
        'pnlRepartiteurs
        '
        Me.pnlRepartiteurs.Controls.Add(Me.lbl4)
        Me.pnlRepartiteurs.Controls.Add(Me.lblRepartiteurs)
        Me.pnlRepartiteurs.Controls.Add(Me.rbtRepartiteurs)
        Me.pnlRepartiteurs.Location = New System.Drawing.Point(8, 139)
        Me.pnlRepartiteurs.Name = "pnlRepartiteurs"
        Me.pnlRepartiteurs.Size = New System.Drawing.Size(373, 17)
        Me.pnlRepartiteurs.TabIndex = 14
        '
        'lbl4
        '
        Me.lbl4.AutoSize = True
        Me.lbl4.BackColor = System.Drawing.Color.Black
        Me.lbl4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4.ForeColor = System.Drawing.Color.Gold
        Me.lbl4.Location = New System.Drawing.Point(17, 2)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(84, 13)
        Me.lbl4.TabIndex = 45
        Me.lbl4.Text = "Répartiteurs :"
        '
        'lblRepartiteurs
        '
        Me.lblRepartiteurs.AutoSize = True
        Me.lblRepartiteurs.BackColor = System.Drawing.Color.Black
        Me.lblRepartiteurs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRepartiteurs.ForeColor = System.Drawing.Color.White
        Me.lblRepartiteurs.Location = New System.Drawing.Point(102, 2)
        Me.lblRepartiteurs.Name = "lblRepartiteurs"
        Me.lblRepartiteurs.Size = New System.Drawing.Size(49, 13)
        Me.lblRepartiteurs.TabIndex = 6
        Me.lblRepartiteurs.Text = "TODO1"
        '
        'rbtRepartiteurs
        '
        Me.rbtRepartiteurs.AutoSize = True
        Me.rbtRepartiteurs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtRepartiteurs.ForeColor = System.Drawing.Color.Gold
        Me.rbtRepartiteurs.Location = New System.Drawing.Point(0, 0)
        Me.rbtRepartiteurs.Name = "rbtRepartiteurs"
        Me.rbtRepartiteurs.Size = New System.Drawing.Size(102, 17)
        Me.rbtRepartiteurs.TabIndex = 0
        Me.rbtRepartiteurs.TabStop = True
        Me.rbtRepartiteurs.Text = "Répartiteurs :"
        Me.rbtRepartiteurs.UseVisualStyleBackColor = True
        '
        'pnlAnalyseConf
        '
        Me.pnlAnalyseConf.Controls.Add(Me.lbl3)
        Me.pnlAnalyseConf.Controls.Add(Me.lblAnalyseConf)
        Me.pnlAnalyseConf.Controls.Add(Me.rbtAnalyseConf)
        Me.pnlAnalyseConf.Location = New System.Drawing.Point(8, 123)
        Me.pnlAnalyseConf.Name = "pnlAnalyseConf"
        Me.pnlAnalyseConf.Size = New System.Drawing.Size(371, 17)
        Me.pnlAnalyseConf.TabIndex = 13
        '
        'lbl3
        '
        Me.lbl3.AutoSize = True
        Me.lbl3.BackColor = System.Drawing.Color.Black
        Me.lbl3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.ForeColor = System.Drawing.Color.Gold
        Me.lbl3.Location = New System.Drawing.Point(17, 2)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(140, 13)
        Me.lbl3.TabIndex = 45
        Me.lbl3.Text = "Analyse Confidentielle :"
        '
        'lblAnalyseConf
        '
        Me.lblAnalyseConf.AutoSize = True
        Me.lblAnalyseConf.BackColor = System.Drawing.Color.Black
        Me.lblAnalyseConf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalyseConf.ForeColor = System.Drawing.Color.White
        Me.lblAnalyseConf.Location = New System.Drawing.Point(159, 2)
        Me.lblAnalyseConf.Name = "lblAnalyseConf"
        Me.lblAnalyseConf.Size = New System.Drawing.Size(216, 13)
        Me.lblAnalyseConf.TabIndex = 6
        Me.lblAnalyseConf.Text = "Il vous reste 365 jours d'abonnement"
        '
        'rbtAnalyseConf
        '
        Me.rbtAnalyseConf.AutoSize = True
        Me.rbtAnalyseConf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtAnalyseConf.ForeColor = System.Drawing.Color.Gold
        Me.rbtAnalyseConf.Location = New System.Drawing.Point(0, 0)
        Me.rbtAnalyseConf.Name = "rbtAnalyseConf"
        Me.rbtAnalyseConf.Size = New System.Drawing.Size(158, 17)
        Me.rbtAnalyseConf.TabIndex = 0
        Me.rbtAnalyseConf.TabStop = True
        Me.rbtAnalyseConf.Text = "Analyse Confidentielle :"
        Me.rbtAnalyseConf.UseVisualStyleBackColor = True
        '
        'pnlPronostics
        '
        Me.pnlPronostics.Controls.Add(Me.lbl2)
        Me.pnlPronostics.Controls.Add(Me.lblPronostics)
        Me.pnlPronostics.Controls.Add(Me.rbtPronostics)
        Me.pnlPronostics.Location = New System.Drawing.Point(8, 107)
        Me.pnlPronostics.Name = "pnlPronostics"
        Me.pnlPronostics.Size = New System.Drawing.Size(373, 17)
        Me.pnlPronostics.TabIndex = 12
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.BackColor = System.Drawing.Color.Black
        Me.lbl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.ForeColor = System.Drawing.Color.Gold
        Me.lbl2.Location = New System.Drawing.Point(17, 2)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(66, 13)
        Me.lbl2.TabIndex = 45
        Me.lbl2.Text = "Pronostics"
        '
        'lblPronostics
        '
        Me.lblPronostics.AutoSize = True
        Me.lblPronostics.BackColor = System.Drawing.Color.Black
        Me.lblPronostics.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPronostics.ForeColor = System.Drawing.Color.White
        Me.lblPronostics.Location = New System.Drawing.Point(95, 2)
        Me.lblPronostics.Name = "lblPronostics"
        Me.lblPronostics.Size = New System.Drawing.Size(49, 13)
        Me.lblPronostics.TabIndex = 6
        Me.lblPronostics.Text = "TODO1"
        '
        'rbtPronostics
        '
        Me.rbtPronostics.AutoSize = True
        Me.rbtPronostics.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtPronostics.ForeColor = System.Drawing.Color.Gold
        Me.rbtPronostics.Location = New System.Drawing.Point(0, 0)
        Me.rbtPronostics.Name = "rbtPronostics"
        Me.rbtPronostics.Size = New System.Drawing.Size(92, 17)
        Me.rbtPronostics.TabIndex = 0
        Me.rbtPronostics.TabStop = True
        Me.rbtPronostics.Text = "Pronostics :"
        Me.rbtPronostics.UseVisualStyleBackColor = True
        '
        'pnlCotes
        '
        Me.pnlCotes.Controls.Add(Me.lbl1)
        Me.pnlCotes.Controls.Add(Me.lblCotes)
        Me.pnlCotes.Controls.Add(Me.rbtCotes)
        Me.pnlCotes.Location = New System.Drawing.Point(8, 91)
        Me.pnlCotes.Name = "pnlCotes"
        Me.pnlCotes.Size = New System.Drawing.Size(373, 17)
        Me.pnlCotes.TabIndex = 11
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.BackColor = System.Drawing.Color.Black
        Me.lbl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.ForeColor = System.Drawing.Color.Gold
        Me.lbl1.Location = New System.Drawing.Point(17, 2)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(47, 13)
        Me.lbl1.TabIndex = 43
        Me.lbl1.Text = "Cotes :"
        '
        'lblCotes
        '
        Me.lblCotes.AutoSize = True
        Me.lblCotes.BackColor = System.Drawing.Color.Black
        Me.lblCotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCotes.ForeColor = System.Drawing.Color.White
        Me.lblCotes.Location = New System.Drawing.Point(68, 2)
        Me.lblCotes.Name = "lblCotes"
        Me.lblCotes.Size = New System.Drawing.Size(49, 13)
        Me.lblCotes.TabIndex = 6
        Me.lblCotes.Text = "TODO1"
        '
        'rbtCotes
        '
        Me.rbtCotes.AutoSize = True
        Me.rbtCotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtCotes.ForeColor = System.Drawing.Color.Gold
        Me.rbtCotes.Location = New System.Drawing.Point(0, 0)
        Me.rbtCotes.Name = "rbtCotes"
        Me.rbtCotes.Size = New System.Drawing.Size(65, 17)
        Me.rbtCotes.TabIndex = 0
        Me.rbtCotes.TabStop = True
        Me.rbtCotes.Text = "Cotes :"
        Me.rbtCotes.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Black
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(135, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(45, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Gratuit"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Black
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(135, 53)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Gratuit"
        '
        'lblCG
        '
        Me.lblCG.AutoSize = True
        Me.lblCG.BackColor = System.Drawing.Color.Black
        Me.lblCG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCG.ForeColor = System.Drawing.Color.White
        Me.lblCG.Location = New System.Drawing.Point(135, 39)
        Me.lblCG.Name = "lblCG"
        Me.lblCG.Size = New System.Drawing.Size(45, 13)
        Me.lblCG.TabIndex = 7
        Me.lblCG.Text = "Gratuit"
        '
        'lblSG
        '
        Me.lblSG.AutoSize = True
        Me.lblSG.BackColor = System.Drawing.Color.Black
        Me.lblSG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSG.ForeColor = System.Drawing.Color.White
        Me.lblSG.Location = New System.Drawing.Point(135, 25)
        Me.lblSG.Name = "lblSG"
        Me.lblSG.Size = New System.Drawing.Size(45, 13)
        Me.lblSG.TabIndex = 6
        Me.lblSG.Text = "Gratuit"
        '
        'lblMSG
        '
        Me.lblMSG.AutoSize = True
        Me.lblMSG.BackColor = System.Drawing.Color.Black
        Me.lblMSG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMSG.ForeColor = System.Drawing.Color.White
        Me.lblMSG.Location = New System.Drawing.Point(135, 11)
        Me.lblMSG.Name = "lblMSG"
        Me.lblMSG.Size = New System.Drawing.Size(45, 13)
        Me.lblMSG.TabIndex = 5
        Me.lblMSG.Text = "Gratuit"
        '
        'lblR
        '
        Me.lblR.AutoSize = True
        Me.lblR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR.ForeColor = System.Drawing.Color.Gold
        Me.lblR.Location = New System.Drawing.Point(10, 67)
        Me.lblR.Name = "lblR"
        Me.lblR.Size = New System.Drawing.Size(68, 13)
        Me.lblR.TabIndex = 4
        Me.lblR.Text = "Résultats :"
        '
        'lblSL
        '
        Me.lblSL.AutoSize = True
        Me.lblSL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSL.ForeColor = System.Drawing.Color.Gold
        Me.lblSL.Location = New System.Drawing.Point(10, 53)
        Me.lblSL.Name = "lblSL"
        Me.lblSL.Size = New System.Drawing.Size(82, 13)
        Me.lblSL.TabIndex = 3
        Me.lblSL.Text = "Scores Live :"
        '
        'lblC
        '
        Me.lblC.AutoSize = True
        Me.lblC.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblC.ForeColor = System.Drawing.Color.Gold
        Me.lblC.Location = New System.Drawing.Point(10, 39)
        Me.lblC.Name = "lblC"
        Me.lblC.Size = New System.Drawing.Size(85, 13)
        Me.lblC.TabIndex = 2
        Me.lblC.Text = "Classements :"
        '
        'lblS
        '
        Me.lblS.AutoSize = True
        Me.lblS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblS.ForeColor = System.Drawing.Color.Gold
        Me.lblS.Location = New System.Drawing.Point(10, 25)
        Me.lblS.Name = "lblS"
        Me.lblS.Size = New System.Drawing.Size(81, 13)
        Me.lblS.TabIndex = 1
        Me.lblS.Text = "Statistiques :"
        '
        'lblMS
        '
        Me.lblMS.AutoSize = True
        Me.lblMS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMS.ForeColor = System.Drawing.Color.Gold
        Me.lblMS.Location = New System.Drawing.Point(10, 11)
        Me.lblMS.Name = "lblMS"
        Me.lblMS.Size = New System.Drawing.Size(121, 13)
        Me.lblMS.TabIndex = 0
        Me.lblMS.Text = "Matches et Scores :"
        '
        'lblConnectezVous
        '
        Me.lblConnectezVous.AutoSize = True
        Me.lblConnectezVous.Location = New System.Drawing.Point(645, 259)
        Me.lblConnectezVous.Name = "lblConnectezVous"
        Me.lblConnectezVous.Size = New System.Drawing.Size(181, 13)
        Me.lblConnectezVous.TabIndex = 20
        Me.lblConnectezVous.Text = "Connectez vous ou créez un compte"
        '
        'lklOubliMdp
        '
        Me.lklOubliMdp.AutoSize = True
        Me.lklOubliMdp.LinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lklOubliMdp.Location = New System.Drawing.Point(153, 632)
        Me.lklOubliMdp.Name = "lklOubliMdp"
        Me.lklOubliMdp.Size = New System.Drawing.Size(138, 13)
        Me.lklOubliMdp.TabIndex = 23
        Me.lklOubliMdp.TabStop = True
        Me.lklOubliMdp.Text = "MOT DE PASSE OUBLIE ?"
        '
        'lblPasdeCompte
        '
        Me.lblPasdeCompte.AutoSize = True
        Me.lblPasdeCompte.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPasdeCompte.Location = New System.Drawing.Point(620, 334)
        Me.lblPasdeCompte.Name = "lblPasdeCompte"
        Me.lblPasdeCompte.Size = New System.Drawing.Size(202, 13)
        Me.lblPasdeCompte.TabIndex = 25
        Me.lblPasdeCompte.Text = "Pas encore de compte BetCalulator-Pro ?"
        '
        'lblInscrivezvous
        '
        Me.lblInscrivezvous.AutoSize = True
        Me.lblInscrivezvous.BackColor = System.Drawing.Color.Transparent
        Me.lblInscrivezvous.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInscrivezvous.Location = New System.Drawing.Point(620, 347)
        Me.lblInscrivezvous.Name = "lblInscrivezvous"
        Me.lblInscrivezvous.Size = New System.Drawing.Size(153, 13)
        Me.lblInscrivezvous.TabIndex = 26
        Me.lblInscrivezvous.Text = "Inscrivez-vous dès maintenant!"
        '
        'lblSeconnecter
        '
        Me.lblSeconnecter.AutoSize = True
        Me.lblSeconnecter.BackColor = System.Drawing.Color.Transparent
        Me.lblSeconnecter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSeconnecter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSeconnecter.Location = New System.Drawing.Point(171, 601)
        Me.lblSeconnecter.Name = "lblSeconnecter"
        Me.lblSeconnecter.Size = New System.Drawing.Size(103, 13)
        Me.lblSeconnecter.TabIndex = 27
        Me.lblSeconnecter.Text = "SE CONNECTER"
        '
        'lblCommencer
        '
        Me.lblCommencer.AutoSize = True
        Me.lblCommencer.BackColor = System.Drawing.Color.Transparent
        Me.lblCommencer.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblCommencer.Location = New System.Drawing.Point(650, 386)
        Me.lblCommencer.Name = "lblCommencer"
        Me.lblCommencer.Size = New System.Drawing.Size(77, 13)
        Me.lblCommencer.TabIndex = 28
        Me.lblCommencer.Text = "COMMENCER"
        '
        'lblInscription
        '
        Me.lblInscription.AutoSize = True
        Me.lblInscription.BackColor = System.Drawing.Color.Transparent
        Me.lblInscription.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInscription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInscription.Location = New System.Drawing.Point(654, 299)
        Me.lblInscription.Name = "lblInscription"
        Me.lblInscription.Size = New System.Drawing.Size(162, 13)
        Me.lblInscription.TabIndex = 41
        Me.lblInscription.Text = "S'INSCRIRE MAINTENANT"
        Me.lblInscription.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pcb
        '
        Me.pcb.BackColor = System.Drawing.Color.Transparent
        Me.pcb.BackgroundImage = CType(resources.GetObject("pcb.BackgroundImage"), System.Drawing.Image)
        Me.pcb.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pcb.Location = New System.Drawing.Point(410, 366)
        Me.pcb.Name = "pcb"
        Me.pcb.Size = New System.Drawing.Size(471, 299)
        Me.pcb.TabIndex = 13
        Me.pcb.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackgroundImage = CType(resources.GetObject("PictureBox6.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox6.Location = New System.Drawing.Point(662, 144)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(146, 101)
        Me.PictureBox6.TabIndex = 47
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = CType(resources.GetObject("PictureBox5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(23, 253)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(29, 23)
        Me.PictureBox5.TabIndex = 46
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(23, 283)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(29, 23)
        Me.PictureBox4.TabIndex = 45
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(23, 314)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(29, 23)
        Me.PictureBox3.TabIndex = 44
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(23, 352)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(29, 23)
        Me.PictureBox2.TabIndex = 43
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(23, 227)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(29, 23)
        Me.PictureBox1.TabIndex = 42
        Me.PictureBox1.TabStop = False
        '
        'pcbBCP
        '
        Me.pcbBCP.BackColor = System.Drawing.Color.Transparent
        Me.pcbBCP.BackgroundImage = CType(resources.GetObject("pcbBCP.BackgroundImage"), System.Drawing.Image)
        Me.pcbBCP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pcbBCP.Location = New System.Drawing.Point(0, 0)
        Me.pcbBCP.Name = "pcbBCP"
        Me.pcbBCP.Size = New System.Drawing.Size(895, 105)
        Me.pcbBCP.TabIndex = 0
        Me.pcbBCP.TabStop = False
        '
        'pcbCouple
        '
        Me.pcbCouple.BackColor = System.Drawing.Color.Transparent
        Me.pcbCouple.BackgroundImage = CType(resources.GetObject("pcbCouple.BackgroundImage"), System.Drawing.Image)
        Me.pcbCouple.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pcbCouple.Location = New System.Drawing.Point(342, 247)
        Me.pcbCouple.Name = "pcbCouple"
        Me.pcbCouple.Size = New System.Drawing.Size(252, 175)
        Me.pcbCouple.TabIndex = 6
        Me.pcbCouple.TabStop = False
        Me.pcbCouple.Visible = False
        '
        'frmCompte
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(892, 679)
        Me.Controls.Add(Me.pnlAbonnements)
        Me.Controls.Add(Me.pcb)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblInscription)
        Me.Controls.Add(Me.lblCommencer)
        Me.Controls.Add(Me.lblSeconnecter)
        Me.Controls.Add(Me.lblInscrivezvous)
        Me.Controls.Add(Me.lblPasdeCompte)
        Me.Controls.Add(Me.lklOubliMdp)
        Me.Controls.Add(Me.lblConnectezVous)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblGerez)
        Me.Controls.Add(Me.pcbBCP)
        Me.Controls.Add(Me.pcbCouple)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmCompte"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PrinoNex.com V°2"
        Me.TopMost = True
        Me.pnlAbonnements.ResumeLayout(False)
        Me.pnlAbonnements.PerformLayout()
        Me.pnlRepartiteurs.ResumeLayout(False)
        Me.pnlRepartiteurs.PerformLayout()
        Me.pnlAnalyseConf.ResumeLayout(False)
        Me.pnlAnalyseConf.PerformLayout()
        Me.pnlPronostics.ResumeLayout(False)
        Me.pnlPronostics.PerformLayout()
        Me.pnlCotes.ResumeLayout(False)
        Me.pnlCotes.PerformLayout()
        CType(Me.pcb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbBCP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbCouple, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

End Sub
    Friend WithEvents pcbBCP As System.Windows.Forms.PictureBox
    Friend WithEvents lblGerez As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pcbCouple As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents pnlAbonnements As System.Windows.Forms.Panel
    Friend WithEvents lblR As System.Windows.Forms.Label
    Friend WithEvents lblSL As System.Windows.Forms.Label
    Friend WithEvents lblC As System.Windows.Forms.Label
    Friend WithEvents lblS As System.Windows.Forms.Label
    Friend WithEvents lblMS As System.Windows.Forms.Label
    Friend WithEvents lblMSG As System.Windows.Forms.Label
    Friend WithEvents lblSG As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblCG As System.Windows.Forms.Label
    Friend WithEvents pnlCotes As System.Windows.Forms.Panel
    Friend WithEvents rbtCotes As System.Windows.Forms.RadioButton
    Friend WithEvents lblCotes As System.Windows.Forms.Label
    Friend WithEvents pnlPronostics As System.Windows.Forms.Panel
    Friend WithEvents lblPronostics As System.Windows.Forms.Label
    Friend WithEvents rbtPronostics As System.Windows.Forms.RadioButton
    Friend WithEvents pnlAnalyseConf As System.Windows.Forms.Panel
    Friend WithEvents lblAnalyseConf As System.Windows.Forms.Label
    Friend WithEvents rbtAnalyseConf As System.Windows.Forms.RadioButton
    Friend WithEvents pnlRepartiteurs As System.Windows.Forms.Panel
    Friend WithEvents lblRepartiteurs As System.Windows.Forms.Label
    Friend WithEvents rbtRepartiteurs As System.Windows.Forms.RadioButton
    Friend WithEvents pcb As System.Windows.Forms.PictureBox
    Friend WithEvents lblConnectezVous As System.Windows.Forms.Label
    Friend WithEvents lklOubliMdp As System.Windows.Forms.LinkLabel
    Friend WithEvents lblPasdeCompte As System.Windows.Forms.Label
    Friend WithEvents lblInscrivezvous As System.Windows.Forms.Label
    Friend WithEvents lblSeconnecter As System.Windows.Forms.Label
    Friend WithEvents lblCommencer As System.Windows.Forms.Label
    Friend WithEvents lblInscription As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
End Class
