Partial Class frmStatistiques
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée en utilisant le Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStatistiques))
        Me.lblStatistiques = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblMarron = New System.Windows.Forms.Label
        Me.lblVert = New System.Windows.Forms.Label
        Me.lblViolet = New System.Windows.Forms.Label
        Me.lblLigue = New System.Windows.Forms.Label
        Me.lblBleu = New System.Windows.Forms.Label
        Me.tlpParCategorie = New System.Windows.Forms.TableLayoutPanel
        Me.lblPourcentCat16 = New System.Windows.Forms.Label
        Me.lblPCat16 = New System.Windows.Forms.Label
        Me.lblRCat16 = New System.Windows.Forms.Label
        Me.lblGCat16 = New System.Windows.Forms.Label
        Me.lblNbCat16 = New System.Windows.Forms.Label
        Me.lblNomCat16 = New System.Windows.Forms.Label
        Me.lblPourcentCat15 = New System.Windows.Forms.Label
        Me.lblPCat15 = New System.Windows.Forms.Label
        Me.lblRCat15 = New System.Windows.Forms.Label
        Me.lblGCat15 = New System.Windows.Forms.Label
        Me.lblNbCat15 = New System.Windows.Forms.Label
        Me.lblNomCat15 = New System.Windows.Forms.Label
        Me.lblPourcentCat14 = New System.Windows.Forms.Label
        Me.lblPCat14 = New System.Windows.Forms.Label
        Me.lblRCat14 = New System.Windows.Forms.Label
        Me.lblGCat14 = New System.Windows.Forms.Label
        Me.lblNbCat14 = New System.Windows.Forms.Label
        Me.lblNomCat14 = New System.Windows.Forms.Label
        Me.lblPourcentCat13 = New System.Windows.Forms.Label
        Me.lblPCat13 = New System.Windows.Forms.Label
        Me.lblRCat13 = New System.Windows.Forms.Label
        Me.lblGCat13 = New System.Windows.Forms.Label
        Me.lblNbCat13 = New System.Windows.Forms.Label
        Me.lblNomCat13 = New System.Windows.Forms.Label
        Me.lblPourcentCat12 = New System.Windows.Forms.Label
        Me.lblPCat12 = New System.Windows.Forms.Label
        Me.lblRCat12 = New System.Windows.Forms.Label
        Me.lblGCat12 = New System.Windows.Forms.Label
        Me.lblNbCat12 = New System.Windows.Forms.Label
        Me.lblNomCat12 = New System.Windows.Forms.Label
        Me.lblPourcentCat11 = New System.Windows.Forms.Label
        Me.lblPCat11 = New System.Windows.Forms.Label
        Me.lblRCat11 = New System.Windows.Forms.Label
        Me.lblGCat11 = New System.Windows.Forms.Label
        Me.lblNbCat11 = New System.Windows.Forms.Label
        Me.lblNomCat11 = New System.Windows.Forms.Label
        Me.lblPourcentCat10 = New System.Windows.Forms.Label
        Me.lblPCat10 = New System.Windows.Forms.Label
        Me.lblRCat10 = New System.Windows.Forms.Label
        Me.lblGCat10 = New System.Windows.Forms.Label
        Me.lblNbCat10 = New System.Windows.Forms.Label
        Me.lblNomCat10 = New System.Windows.Forms.Label
        Me.lblPourcentCat9 = New System.Windows.Forms.Label
        Me.lblPCat9 = New System.Windows.Forms.Label
        Me.lblRCat9 = New System.Windows.Forms.Label
        Me.lblGCat9 = New System.Windows.Forms.Label
        Me.lblNbCat9 = New System.Windows.Forms.Label
        Me.lblNomCat9 = New System.Windows.Forms.Label
        Me.lblPourcentCategorie8 = New System.Windows.Forms.Label
        Me.lblPCategorie8 = New System.Windows.Forms.Label
        Me.lblRCategorie8 = New System.Windows.Forms.Label
        Me.lblGCategorie8 = New System.Windows.Forms.Label
        Me.lblNbCategorie8 = New System.Windows.Forms.Label
        Me.lblNomCat8 = New System.Windows.Forms.Label
        Me.lblPourcentCategorie7 = New System.Windows.Forms.Label
        Me.lblPCategorie7 = New System.Windows.Forms.Label
        Me.lblRCategorie7 = New System.Windows.Forms.Label
        Me.lblGCategorie7 = New System.Windows.Forms.Label
        Me.lblNbCategorie7 = New System.Windows.Forms.Label
        Me.lblNomCat7 = New System.Windows.Forms.Label
        Me.lblPourcentCategorie6 = New System.Windows.Forms.Label
        Me.lblPCategorie6 = New System.Windows.Forms.Label
        Me.lblRCategorie6 = New System.Windows.Forms.Label
        Me.lblGCategorie6 = New System.Windows.Forms.Label
        Me.lblNbCategorie6 = New System.Windows.Forms.Label
        Me.lblNomCat6 = New System.Windows.Forms.Label
        Me.lblPourcentCategorie5 = New System.Windows.Forms.Label
        Me.lblPCategorie5 = New System.Windows.Forms.Label
        Me.lblRCategorie5 = New System.Windows.Forms.Label
        Me.lblGCategorie5 = New System.Windows.Forms.Label
        Me.lblNbCategorie5 = New System.Windows.Forms.Label
        Me.lblNomCat5 = New System.Windows.Forms.Label
        Me.lblPourcentCategorie4 = New System.Windows.Forms.Label
        Me.lblPCategorie4 = New System.Windows.Forms.Label
        Me.lblRCategorie4 = New System.Windows.Forms.Label
        Me.lblGCategorie4 = New System.Windows.Forms.Label
        Me.lblNbCategorie4 = New System.Windows.Forms.Label
        Me.lblNomCat4 = New System.Windows.Forms.Label
        Me.lblPourcentCategorie3 = New System.Windows.Forms.Label
        Me.lblPCategorie3 = New System.Windows.Forms.Label
        Me.lblRCategorie3 = New System.Windows.Forms.Label
        Me.lblGCategorie3 = New System.Windows.Forms.Label
        Me.lblNbCategorie3 = New System.Windows.Forms.Label
        Me.lblNomCat3 = New System.Windows.Forms.Label
        Me.lblNomCat1 = New System.Windows.Forms.Label
        Me.lblNbCategorie1 = New System.Windows.Forms.Label
        Me.lblRCategorie1 = New System.Windows.Forms.Label
        Me.lblPCategorie1 = New System.Windows.Forms.Label
        Me.lblPourcentCategorie1 = New System.Windows.Forms.Label
        Me.lblPourcentCategorie2 = New System.Windows.Forms.Label
        Me.lblNomCat2 = New System.Windows.Forms.Label
        Me.lblRCategorie2 = New System.Windows.Forms.Label
        Me.lblGCategorie2 = New System.Windows.Forms.Label
        Me.lblNbCategorie2 = New System.Windows.Forms.Label
        Me.lblPCategorie2 = New System.Windows.Forms.Label
        Me.lblGCategorie1 = New System.Windows.Forms.Label
        Me.lblParCategorie = New System.Windows.Forms.Label
        Me.tlpToutesCategories3 = New System.Windows.Forms.TableLayoutPanel
        Me.lblPourcentGlobalToutesCategories = New System.Windows.Forms.Label
        Me.lblGLobal = New System.Windows.Forms.Label
        Me.tlpTitreParCategorie = New System.Windows.Forms.TableLayoutPanel
        Me.lblGlobalParCategorie = New System.Windows.Forms.Label
        Me.lblP = New System.Windows.Forms.Label
        Me.lblR = New System.Windows.Forms.Label
        Me.lblG = New System.Windows.Forms.Label
        Me.blNb = New System.Windows.Forms.Label
        Me.lblCategories = New System.Windows.Forms.Label
        Me.tlpToutesCategories2 = New System.Windows.Forms.TableLayoutPanel
        Me.lblPourcentGagnantToutesCategories = New System.Windows.Forms.Label
        Me.lblPourcentRembourseToutesCategories = New System.Windows.Forms.Label
        Me.lblPourcentPerdantToutesCategories = New System.Windows.Forms.Label
        Me.lblNbGagnant = New System.Windows.Forms.Label
        Me.lblNbRembourse = New System.Windows.Forms.Label
        Me.lblNbPerdant = New System.Windows.Forms.Label
        Me.lblValeurGagnantToutesCategories = New System.Windows.Forms.Label
        Me.lblValeurRembourseToutesCategories = New System.Windows.Forms.Label
        Me.lblValeurPerdantToutesCategories = New System.Windows.Forms.Label
        Me.tlpToutesCategories1 = New System.Windows.Forms.TableLayoutPanel
        Me.lblValeurNbPronostics = New System.Windows.Forms.Label
        Me.lblNbPronostics = New System.Windows.Forms.Label
        Me.lblToutesCategories = New System.Windows.Forms.Label
        Me.wbAds = New System.Windows.Forms.WebBrowser
        Me.lblCoupeInter = New System.Windows.Forms.Label
        Me.lblCoupeNat = New System.Windows.Forms.Label
        Me.lblAmicaux = New System.Windows.Forms.Label
        Me.lblHandball = New System.Windows.Forms.Label
        Me.lblBasketball = New System.Windows.Forms.Label
        Me.lblHockey = New System.Windows.Forms.Label
        Me.lblFootball = New System.Windows.Forms.Label
        Me.cboTypePronostic = New System.Windows.Forms.ComboBox
        Me.lblTypePronostic = New System.Windows.Forms.Label
        Me.lblPeriode = New System.Windows.Forms.Label
        Me.tmr = New System.Windows.Forms.Timer(Me.components)
        Me.lblAll = New System.Windows.Forms.Label
        Me.lblChargement = New System.Windows.Forms.Label
        Me.dtpFin = New System.Windows.Forms.DateTimePicker
        Me.lblAu = New System.Windows.Forms.Label
        Me.lblDu = New System.Windows.Forms.Label
        Me.dtpDebut = New System.Windows.Forms.DateTimePicker
        Me.lblGagnantHorsDraw = New System.Windows.Forms.Label
        Me.pnlChart = New System.Windows.Forms.Panel
        Me.btnFermerChart = New System.Windows.Forms.Button
        Me.lblMsg3 = New System.Windows.Forms.Label
        Me.lblMsg2 = New System.Windows.Forms.Label
        Me.lklIci = New System.Windows.Forms.LinkLabel
        Me.lblMsg1 = New System.Windows.Forms.Label
        Me.btnTelecharger = New System.Windows.Forms.Button
        Me.pcbAdv = New System.Windows.Forms.PictureBox
        Me.btnFermer = New System.Windows.Forms.Button
        Me.btnHelp = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblFR = New System.Windows.Forms.Label
        Me.rbtFR = New System.Windows.Forms.RadioButton
        Me.lblINT = New System.Windows.Forms.Label
        Me.rbtINT = New System.Windows.Forms.RadioButton
        Me.pnlTypePronostic = New System.Windows.Forms.Panel
        Me.rbtDC = New System.Windows.Forms.RadioButton
        Me.rbtDNB = New System.Windows.Forms.RadioButton
        Me.tlpParCategorie.SuspendLayout()
        Me.tlpToutesCategories3.SuspendLayout()
        Me.tlpTitreParCategorie.SuspendLayout()
        Me.tlpToutesCategories2.SuspendLayout()
        Me.tlpToutesCategories1.SuspendLayout()
        Me.pnlChart.SuspendLayout()
        CType(Me.pcbAdv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTypePronostic.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblStatistiques
        '
        Me.lblStatistiques.AutoSize = True
        Me.lblStatistiques.Font = New System.Drawing.Font("Agency FB", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatistiques.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblStatistiques.Location = New System.Drawing.Point(17, 30)
        Me.lblStatistiques.Name = "lblStatistiques"
        Me.lblStatistiques.Size = New System.Drawing.Size(220, 32)
        Me.lblStatistiques.TabIndex = 28
        Me.lblStatistiques.Text = "Statistiques Générales"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(28, 648)
        Me.Label2.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(179, 13)
        Me.Label2.TabIndex = 114
        Me.Label2.Text = "*(Global = Gagnants + Remboursés) "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMarron
        '
        Me.lblMarron.BackColor = System.Drawing.Color.Peru
        Me.lblMarron.Location = New System.Drawing.Point(667, 242)
        Me.lblMarron.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblMarron.Name = "lblMarron"
        Me.lblMarron.Size = New System.Drawing.Size(20, 20)
        Me.lblMarron.TabIndex = 112
        Me.lblMarron.Text = " "
        Me.lblMarron.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVert
        '
        Me.lblVert.BackColor = System.Drawing.Color.PaleGreen
        Me.lblVert.Location = New System.Drawing.Point(448, 242)
        Me.lblVert.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblVert.Name = "lblVert"
        Me.lblVert.Size = New System.Drawing.Size(20, 20)
        Me.lblVert.TabIndex = 110
        Me.lblVert.Text = " "
        Me.lblVert.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblViolet
        '
        Me.lblViolet.BackColor = System.Drawing.Color.Thistle
        Me.lblViolet.Location = New System.Drawing.Point(225, 242)
        Me.lblViolet.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblViolet.Name = "lblViolet"
        Me.lblViolet.Size = New System.Drawing.Size(20, 20)
        Me.lblViolet.TabIndex = 108
        Me.lblViolet.Text = " "
        Me.lblViolet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLigue
        '
        Me.lblLigue.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLigue.AutoSize = True
        Me.lblLigue.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblLigue.Location = New System.Drawing.Point(48, 246)
        Me.lblLigue.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblLigue.Name = "lblLigue"
        Me.lblLigue.Size = New System.Drawing.Size(84, 13)
        Me.lblLigue.TabIndex = 107
        Me.lblLigue.Text = ": Ligue 1, 2, 3, 4"
        Me.lblLigue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBleu
        '
        Me.lblBleu.BackColor = System.Drawing.Color.AliceBlue
        Me.lblBleu.Location = New System.Drawing.Point(29, 242)
        Me.lblBleu.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblBleu.Name = "lblBleu"
        Me.lblBleu.Size = New System.Drawing.Size(20, 20)
        Me.lblBleu.TabIndex = 106
        Me.lblBleu.Text = " "
        Me.lblBleu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tlpParCategorie
        '
        Me.tlpParCategorie.ColumnCount = 6
        Me.tlpParCategorie.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 169.0!))
        Me.tlpParCategorie.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.tlpParCategorie.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.tlpParCategorie.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.tlpParCategorie.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.tlpParCategorie.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.tlpParCategorie.Controls.Add(Me.lblPourcentCat16, 5, 15)
        Me.tlpParCategorie.Controls.Add(Me.lblPCat16, 4, 15)
        Me.tlpParCategorie.Controls.Add(Me.lblRCat16, 3, 15)
        Me.tlpParCategorie.Controls.Add(Me.lblGCat16, 2, 15)
        Me.tlpParCategorie.Controls.Add(Me.lblNbCat16, 1, 15)
        Me.tlpParCategorie.Controls.Add(Me.lblNomCat16, 0, 15)
        Me.tlpParCategorie.Controls.Add(Me.lblPourcentCat15, 5, 14)
        Me.tlpParCategorie.Controls.Add(Me.lblPCat15, 4, 14)
        Me.tlpParCategorie.Controls.Add(Me.lblRCat15, 3, 14)
        Me.tlpParCategorie.Controls.Add(Me.lblGCat15, 2, 14)
        Me.tlpParCategorie.Controls.Add(Me.lblNbCat15, 1, 14)
        Me.tlpParCategorie.Controls.Add(Me.lblNomCat15, 0, 14)
        Me.tlpParCategorie.Controls.Add(Me.lblPourcentCat14, 5, 13)
        Me.tlpParCategorie.Controls.Add(Me.lblPCat14, 4, 13)
        Me.tlpParCategorie.Controls.Add(Me.lblRCat14, 3, 13)
        Me.tlpParCategorie.Controls.Add(Me.lblGCat14, 2, 13)
        Me.tlpParCategorie.Controls.Add(Me.lblNbCat14, 1, 13)
        Me.tlpParCategorie.Controls.Add(Me.lblNomCat14, 0, 13)
        Me.tlpParCategorie.Controls.Add(Me.lblPourcentCat13, 5, 12)
        Me.tlpParCategorie.Controls.Add(Me.lblPCat13, 4, 12)
        Me.tlpParCategorie.Controls.Add(Me.lblRCat13, 3, 12)
        Me.tlpParCategorie.Controls.Add(Me.lblGCat13, 2, 12)
        Me.tlpParCategorie.Controls.Add(Me.lblNbCat13, 1, 12)
        Me.tlpParCategorie.Controls.Add(Me.lblNomCat13, 0, 12)
        Me.tlpParCategorie.Controls.Add(Me.lblPourcentCat12, 5, 11)
        Me.tlpParCategorie.Controls.Add(Me.lblPCat12, 4, 11)
        Me.tlpParCategorie.Controls.Add(Me.lblRCat12, 3, 11)
        Me.tlpParCategorie.Controls.Add(Me.lblGCat12, 2, 11)
        Me.tlpParCategorie.Controls.Add(Me.lblNbCat12, 1, 11)
        Me.tlpParCategorie.Controls.Add(Me.lblNomCat12, 0, 11)
        Me.tlpParCategorie.Controls.Add(Me.lblPourcentCat11, 5, 10)
        Me.tlpParCategorie.Controls.Add(Me.lblPCat11, 4, 10)
        Me.tlpParCategorie.Controls.Add(Me.lblRCat11, 3, 10)
        Me.tlpParCategorie.Controls.Add(Me.lblGCat11, 2, 10)
        Me.tlpParCategorie.Controls.Add(Me.lblNbCat11, 1, 10)
        Me.tlpParCategorie.Controls.Add(Me.lblNomCat11, 0, 10)
        Me.tlpParCategorie.Controls.Add(Me.lblPourcentCat10, 5, 9)
        Me.tlpParCategorie.Controls.Add(Me.lblPCat10, 4, 9)
        Me.tlpParCategorie.Controls.Add(Me.lblRCat10, 3, 9)
        Me.tlpParCategorie.Controls.Add(Me.lblGCat10, 2, 9)
        Me.tlpParCategorie.Controls.Add(Me.lblNbCat10, 1, 9)
        Me.tlpParCategorie.Controls.Add(Me.lblNomCat10, 0, 9)
        Me.tlpParCategorie.Controls.Add(Me.lblPourcentCat9, 5, 8)
        Me.tlpParCategorie.Controls.Add(Me.lblPCat9, 4, 8)
        Me.tlpParCategorie.Controls.Add(Me.lblRCat9, 3, 8)
        Me.tlpParCategorie.Controls.Add(Me.lblGCat9, 2, 8)
        Me.tlpParCategorie.Controls.Add(Me.lblNbCat9, 1, 8)
        Me.tlpParCategorie.Controls.Add(Me.lblNomCat9, 0, 8)
        Me.tlpParCategorie.Controls.Add(Me.lblPourcentCategorie8, 5, 7)
        Me.tlpParCategorie.Controls.Add(Me.lblPCategorie8, 4, 7)
        Me.tlpParCategorie.Controls.Add(Me.lblRCategorie8, 3, 7)
        Me.tlpParCategorie.Controls.Add(Me.lblGCategorie8, 2, 7)
        Me.tlpParCategorie.Controls.Add(Me.lblNbCategorie8, 1, 7)
        Me.tlpParCategorie.Controls.Add(Me.lblNomCat8, 0, 7)
        Me.tlpParCategorie.Controls.Add(Me.lblPourcentCategorie7, 5, 6)
        Me.tlpParCategorie.Controls.Add(Me.lblPCategorie7, 4, 6)
        Me.tlpParCategorie.Controls.Add(Me.lblRCategorie7, 3, 6)
        Me.tlpParCategorie.Controls.Add(Me.lblGCategorie7, 2, 6)
        Me.tlpParCategorie.Controls.Add(Me.lblNbCategorie7, 1, 6)
        Me.tlpParCategorie.Controls.Add(Me.lblNomCat7, 0, 6)
        Me.tlpParCategorie.Controls.Add(Me.lblPourcentCategorie6, 5, 5)
        Me.tlpParCategorie.Controls.Add(Me.lblPCategorie6, 4, 5)
        Me.tlpParCategorie.Controls.Add(Me.lblRCategorie6, 3, 5)
        Me.tlpParCategorie.Controls.Add(Me.lblGCategorie6, 2, 5)
        Me.tlpParCategorie.Controls.Add(Me.lblNbCategorie6, 1, 5)
        Me.tlpParCategorie.Controls.Add(Me.lblNomCat6, 0, 5)
        Me.tlpParCategorie.Controls.Add(Me.lblPourcentCategorie5, 5, 4)
        Me.tlpParCategorie.Controls.Add(Me.lblPCategorie5, 4, 4)
        Me.tlpParCategorie.Controls.Add(Me.lblRCategorie5, 3, 4)
        Me.tlpParCategorie.Controls.Add(Me.lblGCategorie5, 2, 4)
        Me.tlpParCategorie.Controls.Add(Me.lblNbCategorie5, 1, 4)
        Me.tlpParCategorie.Controls.Add(Me.lblNomCat5, 0, 4)
        Me.tlpParCategorie.Controls.Add(Me.lblPourcentCategorie4, 5, 3)
        Me.tlpParCategorie.Controls.Add(Me.lblPCategorie4, 4, 3)
        Me.tlpParCategorie.Controls.Add(Me.lblRCategorie4, 3, 3)
        Me.tlpParCategorie.Controls.Add(Me.lblGCategorie4, 2, 3)
        Me.tlpParCategorie.Controls.Add(Me.lblNbCategorie4, 1, 3)
        Me.tlpParCategorie.Controls.Add(Me.lblNomCat4, 0, 3)
        Me.tlpParCategorie.Controls.Add(Me.lblPourcentCategorie3, 5, 2)
        Me.tlpParCategorie.Controls.Add(Me.lblPCategorie3, 4, 2)
        Me.tlpParCategorie.Controls.Add(Me.lblRCategorie3, 3, 2)
        Me.tlpParCategorie.Controls.Add(Me.lblGCategorie3, 2, 2)
        Me.tlpParCategorie.Controls.Add(Me.lblNbCategorie3, 1, 2)
        Me.tlpParCategorie.Controls.Add(Me.lblNomCat3, 0, 2)
        Me.tlpParCategorie.Controls.Add(Me.lblNomCat1, 0, 0)
        Me.tlpParCategorie.Controls.Add(Me.lblNbCategorie1, 1, 0)
        Me.tlpParCategorie.Controls.Add(Me.lblRCategorie1, 3, 0)
        Me.tlpParCategorie.Controls.Add(Me.lblPCategorie1, 4, 0)
        Me.tlpParCategorie.Controls.Add(Me.lblPourcentCategorie1, 5, 0)
        Me.tlpParCategorie.Controls.Add(Me.lblPourcentCategorie2, 5, 1)
        Me.tlpParCategorie.Controls.Add(Me.lblNomCat2, 0, 1)
        Me.tlpParCategorie.Controls.Add(Me.lblRCategorie2, 3, 1)
        Me.tlpParCategorie.Controls.Add(Me.lblGCategorie2, 2, 1)
        Me.tlpParCategorie.Controls.Add(Me.lblNbCategorie2, 1, 1)
        Me.tlpParCategorie.Controls.Add(Me.lblPCategorie2, 4, 1)
        Me.tlpParCategorie.Controls.Add(Me.lblGCategorie1, 2, 0)
        Me.tlpParCategorie.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.tlpParCategorie.Location = New System.Drawing.Point(27, 309)
        Me.tlpParCategorie.Name = "tlpParCategorie"
        Me.tlpParCategorie.RowCount = 16
        Me.tlpParCategorie.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpParCategorie.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpParCategorie.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpParCategorie.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpParCategorie.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpParCategorie.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpParCategorie.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpParCategorie.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpParCategorie.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpParCategorie.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpParCategorie.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpParCategorie.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpParCategorie.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpParCategorie.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpParCategorie.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpParCategorie.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpParCategorie.Size = New System.Drawing.Size(714, 336)
        Me.tlpParCategorie.TabIndex = 105
        '
        'lblPourcentCat16
        '
        Me.lblPourcentCat16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPourcentCat16.BackColor = System.Drawing.Color.Peru
        Me.lblPourcentCat16.Location = New System.Drawing.Point(606, 316)
        Me.lblPourcentCat16.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPourcentCat16.Name = "lblPourcentCat16"
        Me.lblPourcentCat16.Size = New System.Drawing.Size(107, 20)
        Me.lblPourcentCat16.TabIndex = 112
        Me.lblPourcentCat16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPCat16
        '
        Me.lblPCat16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPCat16.BackColor = System.Drawing.Color.Peru
        Me.lblPCat16.Location = New System.Drawing.Point(497, 316)
        Me.lblPCat16.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPCat16.Name = "lblPCat16"
        Me.lblPCat16.Size = New System.Drawing.Size(107, 20)
        Me.lblPCat16.TabIndex = 111
        Me.lblPCat16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRCat16
        '
        Me.lblRCat16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRCat16.BackColor = System.Drawing.Color.Peru
        Me.lblRCat16.Location = New System.Drawing.Point(388, 316)
        Me.lblRCat16.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblRCat16.Name = "lblRCat16"
        Me.lblRCat16.Size = New System.Drawing.Size(107, 20)
        Me.lblRCat16.TabIndex = 110
        Me.lblRCat16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGCat16
        '
        Me.lblGCat16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGCat16.BackColor = System.Drawing.Color.Peru
        Me.lblGCat16.Location = New System.Drawing.Point(279, 316)
        Me.lblGCat16.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblGCat16.Name = "lblGCat16"
        Me.lblGCat16.Size = New System.Drawing.Size(107, 20)
        Me.lblGCat16.TabIndex = 109
        Me.lblGCat16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNbCat16
        '
        Me.lblNbCat16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNbCat16.BackColor = System.Drawing.Color.Peru
        Me.lblNbCat16.Location = New System.Drawing.Point(170, 316)
        Me.lblNbCat16.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNbCat16.Name = "lblNbCat16"
        Me.lblNbCat16.Size = New System.Drawing.Size(107, 20)
        Me.lblNbCat16.TabIndex = 108
        Me.lblNbCat16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNomCat16
        '
        Me.lblNomCat16.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomCat16.BackColor = System.Drawing.Color.Peru
        Me.lblNomCat16.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblNomCat16.Location = New System.Drawing.Point(1, 316)
        Me.lblNomCat16.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNomCat16.Name = "lblNomCat16"
        Me.lblNomCat16.Size = New System.Drawing.Size(167, 20)
        Me.lblNomCat16.TabIndex = 107
        Me.lblNomCat16.Text = "Cat. P"
        Me.lblNomCat16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPourcentCat15
        '
        Me.lblPourcentCat15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPourcentCat15.BackColor = System.Drawing.Color.Peru
        Me.lblPourcentCat15.Location = New System.Drawing.Point(606, 295)
        Me.lblPourcentCat15.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPourcentCat15.Name = "lblPourcentCat15"
        Me.lblPourcentCat15.Size = New System.Drawing.Size(107, 20)
        Me.lblPourcentCat15.TabIndex = 106
        Me.lblPourcentCat15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPCat15
        '
        Me.lblPCat15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPCat15.BackColor = System.Drawing.Color.Peru
        Me.lblPCat15.Location = New System.Drawing.Point(497, 295)
        Me.lblPCat15.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPCat15.Name = "lblPCat15"
        Me.lblPCat15.Size = New System.Drawing.Size(107, 20)
        Me.lblPCat15.TabIndex = 105
        Me.lblPCat15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRCat15
        '
        Me.lblRCat15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRCat15.BackColor = System.Drawing.Color.Peru
        Me.lblRCat15.Location = New System.Drawing.Point(388, 295)
        Me.lblRCat15.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblRCat15.Name = "lblRCat15"
        Me.lblRCat15.Size = New System.Drawing.Size(107, 20)
        Me.lblRCat15.TabIndex = 104
        Me.lblRCat15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGCat15
        '
        Me.lblGCat15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGCat15.BackColor = System.Drawing.Color.Peru
        Me.lblGCat15.Location = New System.Drawing.Point(279, 295)
        Me.lblGCat15.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblGCat15.Name = "lblGCat15"
        Me.lblGCat15.Size = New System.Drawing.Size(107, 20)
        Me.lblGCat15.TabIndex = 103
        Me.lblGCat15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNbCat15
        '
        Me.lblNbCat15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNbCat15.BackColor = System.Drawing.Color.Peru
        Me.lblNbCat15.Location = New System.Drawing.Point(170, 295)
        Me.lblNbCat15.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNbCat15.Name = "lblNbCat15"
        Me.lblNbCat15.Size = New System.Drawing.Size(107, 20)
        Me.lblNbCat15.TabIndex = 102
        Me.lblNbCat15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNomCat15
        '
        Me.lblNomCat15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomCat15.BackColor = System.Drawing.Color.Peru
        Me.lblNomCat15.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblNomCat15.Location = New System.Drawing.Point(1, 295)
        Me.lblNomCat15.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNomCat15.Name = "lblNomCat15"
        Me.lblNomCat15.Size = New System.Drawing.Size(167, 20)
        Me.lblNomCat15.TabIndex = 101
        Me.lblNomCat15.Text = "Cat. O"
        Me.lblNomCat15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPourcentCat14
        '
        Me.lblPourcentCat14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPourcentCat14.BackColor = System.Drawing.Color.Peru
        Me.lblPourcentCat14.Location = New System.Drawing.Point(606, 274)
        Me.lblPourcentCat14.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPourcentCat14.Name = "lblPourcentCat14"
        Me.lblPourcentCat14.Size = New System.Drawing.Size(107, 20)
        Me.lblPourcentCat14.TabIndex = 100
        Me.lblPourcentCat14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPCat14
        '
        Me.lblPCat14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPCat14.BackColor = System.Drawing.Color.Peru
        Me.lblPCat14.Location = New System.Drawing.Point(497, 274)
        Me.lblPCat14.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPCat14.Name = "lblPCat14"
        Me.lblPCat14.Size = New System.Drawing.Size(107, 20)
        Me.lblPCat14.TabIndex = 99
        Me.lblPCat14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRCat14
        '
        Me.lblRCat14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRCat14.BackColor = System.Drawing.Color.Peru
        Me.lblRCat14.Location = New System.Drawing.Point(388, 274)
        Me.lblRCat14.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblRCat14.Name = "lblRCat14"
        Me.lblRCat14.Size = New System.Drawing.Size(107, 20)
        Me.lblRCat14.TabIndex = 98
        Me.lblRCat14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGCat14
        '
        Me.lblGCat14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGCat14.BackColor = System.Drawing.Color.Peru
        Me.lblGCat14.Location = New System.Drawing.Point(279, 274)
        Me.lblGCat14.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblGCat14.Name = "lblGCat14"
        Me.lblGCat14.Size = New System.Drawing.Size(107, 20)
        Me.lblGCat14.TabIndex = 97
        Me.lblGCat14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNbCat14
        '
        Me.lblNbCat14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNbCat14.BackColor = System.Drawing.Color.Peru
        Me.lblNbCat14.Location = New System.Drawing.Point(170, 274)
        Me.lblNbCat14.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNbCat14.Name = "lblNbCat14"
        Me.lblNbCat14.Size = New System.Drawing.Size(107, 20)
        Me.lblNbCat14.TabIndex = 96
        Me.lblNbCat14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNomCat14
        '
        Me.lblNomCat14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomCat14.BackColor = System.Drawing.Color.Peru
        Me.lblNomCat14.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblNomCat14.Location = New System.Drawing.Point(1, 274)
        Me.lblNomCat14.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNomCat14.Name = "lblNomCat14"
        Me.lblNomCat14.Size = New System.Drawing.Size(167, 20)
        Me.lblNomCat14.TabIndex = 95
        Me.lblNomCat14.Text = "Cat. N"
        Me.lblNomCat14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPourcentCat13
        '
        Me.lblPourcentCat13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPourcentCat13.BackColor = System.Drawing.Color.Peru
        Me.lblPourcentCat13.Location = New System.Drawing.Point(606, 253)
        Me.lblPourcentCat13.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPourcentCat13.Name = "lblPourcentCat13"
        Me.lblPourcentCat13.Size = New System.Drawing.Size(107, 20)
        Me.lblPourcentCat13.TabIndex = 94
        Me.lblPourcentCat13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPCat13
        '
        Me.lblPCat13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPCat13.BackColor = System.Drawing.Color.Peru
        Me.lblPCat13.Location = New System.Drawing.Point(497, 253)
        Me.lblPCat13.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPCat13.Name = "lblPCat13"
        Me.lblPCat13.Size = New System.Drawing.Size(107, 20)
        Me.lblPCat13.TabIndex = 93
        Me.lblPCat13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRCat13
        '
        Me.lblRCat13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRCat13.BackColor = System.Drawing.Color.Peru
        Me.lblRCat13.Location = New System.Drawing.Point(388, 253)
        Me.lblRCat13.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblRCat13.Name = "lblRCat13"
        Me.lblRCat13.Size = New System.Drawing.Size(107, 20)
        Me.lblRCat13.TabIndex = 92
        Me.lblRCat13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGCat13
        '
        Me.lblGCat13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGCat13.BackColor = System.Drawing.Color.Peru
        Me.lblGCat13.Location = New System.Drawing.Point(279, 253)
        Me.lblGCat13.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblGCat13.Name = "lblGCat13"
        Me.lblGCat13.Size = New System.Drawing.Size(107, 20)
        Me.lblGCat13.TabIndex = 91
        Me.lblGCat13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNbCat13
        '
        Me.lblNbCat13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNbCat13.BackColor = System.Drawing.Color.Peru
        Me.lblNbCat13.Location = New System.Drawing.Point(170, 253)
        Me.lblNbCat13.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNbCat13.Name = "lblNbCat13"
        Me.lblNbCat13.Size = New System.Drawing.Size(107, 20)
        Me.lblNbCat13.TabIndex = 90
        Me.lblNbCat13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNomCat13
        '
        Me.lblNomCat13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomCat13.BackColor = System.Drawing.Color.Peru
        Me.lblNomCat13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblNomCat13.Location = New System.Drawing.Point(1, 253)
        Me.lblNomCat13.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNomCat13.Name = "lblNomCat13"
        Me.lblNomCat13.Size = New System.Drawing.Size(167, 20)
        Me.lblNomCat13.TabIndex = 89
        Me.lblNomCat13.Text = "Cat. M"
        Me.lblNomCat13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPourcentCat12
        '
        Me.lblPourcentCat12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPourcentCat12.BackColor = System.Drawing.Color.PaleGreen
        Me.lblPourcentCat12.Location = New System.Drawing.Point(606, 232)
        Me.lblPourcentCat12.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPourcentCat12.Name = "lblPourcentCat12"
        Me.lblPourcentCat12.Size = New System.Drawing.Size(107, 20)
        Me.lblPourcentCat12.TabIndex = 88
        Me.lblPourcentCat12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPCat12
        '
        Me.lblPCat12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPCat12.BackColor = System.Drawing.Color.PaleGreen
        Me.lblPCat12.Location = New System.Drawing.Point(497, 232)
        Me.lblPCat12.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPCat12.Name = "lblPCat12"
        Me.lblPCat12.Size = New System.Drawing.Size(107, 20)
        Me.lblPCat12.TabIndex = 87
        Me.lblPCat12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRCat12
        '
        Me.lblRCat12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRCat12.BackColor = System.Drawing.Color.PaleGreen
        Me.lblRCat12.Location = New System.Drawing.Point(388, 232)
        Me.lblRCat12.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblRCat12.Name = "lblRCat12"
        Me.lblRCat12.Size = New System.Drawing.Size(107, 20)
        Me.lblRCat12.TabIndex = 86
        Me.lblRCat12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGCat12
        '
        Me.lblGCat12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGCat12.BackColor = System.Drawing.Color.PaleGreen
        Me.lblGCat12.Location = New System.Drawing.Point(279, 232)
        Me.lblGCat12.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblGCat12.Name = "lblGCat12"
        Me.lblGCat12.Size = New System.Drawing.Size(107, 20)
        Me.lblGCat12.TabIndex = 85
        Me.lblGCat12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNbCat12
        '
        Me.lblNbCat12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNbCat12.BackColor = System.Drawing.Color.PaleGreen
        Me.lblNbCat12.Location = New System.Drawing.Point(170, 232)
        Me.lblNbCat12.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNbCat12.Name = "lblNbCat12"
        Me.lblNbCat12.Size = New System.Drawing.Size(107, 20)
        Me.lblNbCat12.TabIndex = 84
        Me.lblNbCat12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNomCat12
        '
        Me.lblNomCat12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomCat12.BackColor = System.Drawing.Color.PaleGreen
        Me.lblNomCat12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblNomCat12.Location = New System.Drawing.Point(1, 232)
        Me.lblNomCat12.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNomCat12.Name = "lblNomCat12"
        Me.lblNomCat12.Size = New System.Drawing.Size(167, 20)
        Me.lblNomCat12.TabIndex = 83
        Me.lblNomCat12.Text = "Cat. L"
        Me.lblNomCat12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPourcentCat11
        '
        Me.lblPourcentCat11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPourcentCat11.BackColor = System.Drawing.Color.PaleGreen
        Me.lblPourcentCat11.Location = New System.Drawing.Point(606, 211)
        Me.lblPourcentCat11.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPourcentCat11.Name = "lblPourcentCat11"
        Me.lblPourcentCat11.Size = New System.Drawing.Size(107, 20)
        Me.lblPourcentCat11.TabIndex = 82
        Me.lblPourcentCat11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPCat11
        '
        Me.lblPCat11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPCat11.BackColor = System.Drawing.Color.PaleGreen
        Me.lblPCat11.Location = New System.Drawing.Point(497, 211)
        Me.lblPCat11.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPCat11.Name = "lblPCat11"
        Me.lblPCat11.Size = New System.Drawing.Size(107, 20)
        Me.lblPCat11.TabIndex = 81
        Me.lblPCat11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRCat11
        '
        Me.lblRCat11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRCat11.BackColor = System.Drawing.Color.PaleGreen
        Me.lblRCat11.Location = New System.Drawing.Point(388, 211)
        Me.lblRCat11.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblRCat11.Name = "lblRCat11"
        Me.lblRCat11.Size = New System.Drawing.Size(107, 20)
        Me.lblRCat11.TabIndex = 80
        Me.lblRCat11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGCat11
        '
        Me.lblGCat11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGCat11.BackColor = System.Drawing.Color.PaleGreen
        Me.lblGCat11.Location = New System.Drawing.Point(279, 211)
        Me.lblGCat11.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblGCat11.Name = "lblGCat11"
        Me.lblGCat11.Size = New System.Drawing.Size(107, 20)
        Me.lblGCat11.TabIndex = 79
        Me.lblGCat11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNbCat11
        '
        Me.lblNbCat11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNbCat11.BackColor = System.Drawing.Color.PaleGreen
        Me.lblNbCat11.Location = New System.Drawing.Point(170, 211)
        Me.lblNbCat11.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNbCat11.Name = "lblNbCat11"
        Me.lblNbCat11.Size = New System.Drawing.Size(107, 20)
        Me.lblNbCat11.TabIndex = 78
        Me.lblNbCat11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNomCat11
        '
        Me.lblNomCat11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomCat11.BackColor = System.Drawing.Color.PaleGreen
        Me.lblNomCat11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblNomCat11.Location = New System.Drawing.Point(1, 211)
        Me.lblNomCat11.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNomCat11.Name = "lblNomCat11"
        Me.lblNomCat11.Size = New System.Drawing.Size(167, 20)
        Me.lblNomCat11.TabIndex = 77
        Me.lblNomCat11.Text = "Cat. K"
        Me.lblNomCat11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPourcentCat10
        '
        Me.lblPourcentCat10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPourcentCat10.BackColor = System.Drawing.Color.PaleGreen
        Me.lblPourcentCat10.Location = New System.Drawing.Point(606, 190)
        Me.lblPourcentCat10.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPourcentCat10.Name = "lblPourcentCat10"
        Me.lblPourcentCat10.Size = New System.Drawing.Size(107, 20)
        Me.lblPourcentCat10.TabIndex = 76
        Me.lblPourcentCat10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPCat10
        '
        Me.lblPCat10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPCat10.BackColor = System.Drawing.Color.PaleGreen
        Me.lblPCat10.Location = New System.Drawing.Point(497, 190)
        Me.lblPCat10.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPCat10.Name = "lblPCat10"
        Me.lblPCat10.Size = New System.Drawing.Size(107, 20)
        Me.lblPCat10.TabIndex = 75
        Me.lblPCat10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRCat10
        '
        Me.lblRCat10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRCat10.BackColor = System.Drawing.Color.PaleGreen
        Me.lblRCat10.Location = New System.Drawing.Point(388, 190)
        Me.lblRCat10.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblRCat10.Name = "lblRCat10"
        Me.lblRCat10.Size = New System.Drawing.Size(107, 20)
        Me.lblRCat10.TabIndex = 74
        Me.lblRCat10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGCat10
        '
        Me.lblGCat10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGCat10.BackColor = System.Drawing.Color.PaleGreen
        Me.lblGCat10.Location = New System.Drawing.Point(279, 190)
        Me.lblGCat10.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblGCat10.Name = "lblGCat10"
        Me.lblGCat10.Size = New System.Drawing.Size(107, 20)
        Me.lblGCat10.TabIndex = 73
        Me.lblGCat10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNbCat10
        '
        Me.lblNbCat10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNbCat10.BackColor = System.Drawing.Color.PaleGreen
        Me.lblNbCat10.Location = New System.Drawing.Point(170, 190)
        Me.lblNbCat10.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNbCat10.Name = "lblNbCat10"
        Me.lblNbCat10.Size = New System.Drawing.Size(107, 20)
        Me.lblNbCat10.TabIndex = 72
        Me.lblNbCat10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNomCat10
        '
        Me.lblNomCat10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomCat10.BackColor = System.Drawing.Color.PaleGreen
        Me.lblNomCat10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblNomCat10.Location = New System.Drawing.Point(1, 190)
        Me.lblNomCat10.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNomCat10.Name = "lblNomCat10"
        Me.lblNomCat10.Size = New System.Drawing.Size(167, 20)
        Me.lblNomCat10.TabIndex = 71
        Me.lblNomCat10.Text = "Cat. J"
        Me.lblNomCat10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPourcentCat9
        '
        Me.lblPourcentCat9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPourcentCat9.BackColor = System.Drawing.Color.PaleGreen
        Me.lblPourcentCat9.Location = New System.Drawing.Point(606, 169)
        Me.lblPourcentCat9.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPourcentCat9.Name = "lblPourcentCat9"
        Me.lblPourcentCat9.Size = New System.Drawing.Size(107, 20)
        Me.lblPourcentCat9.TabIndex = 70
        Me.lblPourcentCat9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPCat9
        '
        Me.lblPCat9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPCat9.BackColor = System.Drawing.Color.PaleGreen
        Me.lblPCat9.Location = New System.Drawing.Point(497, 169)
        Me.lblPCat9.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPCat9.Name = "lblPCat9"
        Me.lblPCat9.Size = New System.Drawing.Size(107, 20)
        Me.lblPCat9.TabIndex = 69
        Me.lblPCat9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRCat9
        '
        Me.lblRCat9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRCat9.BackColor = System.Drawing.Color.PaleGreen
        Me.lblRCat9.Location = New System.Drawing.Point(388, 169)
        Me.lblRCat9.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblRCat9.Name = "lblRCat9"
        Me.lblRCat9.Size = New System.Drawing.Size(107, 20)
        Me.lblRCat9.TabIndex = 68
        Me.lblRCat9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGCat9
        '
        Me.lblGCat9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGCat9.BackColor = System.Drawing.Color.PaleGreen
        Me.lblGCat9.Location = New System.Drawing.Point(279, 169)
        Me.lblGCat9.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblGCat9.Name = "lblGCat9"
        Me.lblGCat9.Size = New System.Drawing.Size(107, 20)
        Me.lblGCat9.TabIndex = 67
        Me.lblGCat9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNbCat9
        '
        Me.lblNbCat9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNbCat9.BackColor = System.Drawing.Color.PaleGreen
        Me.lblNbCat9.Location = New System.Drawing.Point(170, 169)
        Me.lblNbCat9.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNbCat9.Name = "lblNbCat9"
        Me.lblNbCat9.Size = New System.Drawing.Size(107, 20)
        Me.lblNbCat9.TabIndex = 66
        Me.lblNbCat9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNomCat9
        '
        Me.lblNomCat9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomCat9.BackColor = System.Drawing.Color.PaleGreen
        Me.lblNomCat9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblNomCat9.Location = New System.Drawing.Point(1, 169)
        Me.lblNomCat9.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNomCat9.Name = "lblNomCat9"
        Me.lblNomCat9.Size = New System.Drawing.Size(167, 20)
        Me.lblNomCat9.TabIndex = 65
        Me.lblNomCat9.Text = "Cat. I"
        Me.lblNomCat9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPourcentCategorie8
        '
        Me.lblPourcentCategorie8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPourcentCategorie8.BackColor = System.Drawing.Color.Thistle
        Me.lblPourcentCategorie8.Location = New System.Drawing.Point(606, 148)
        Me.lblPourcentCategorie8.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPourcentCategorie8.Name = "lblPourcentCategorie8"
        Me.lblPourcentCategorie8.Size = New System.Drawing.Size(107, 20)
        Me.lblPourcentCategorie8.TabIndex = 64
        Me.lblPourcentCategorie8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPCategorie8
        '
        Me.lblPCategorie8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPCategorie8.BackColor = System.Drawing.Color.Thistle
        Me.lblPCategorie8.Location = New System.Drawing.Point(497, 148)
        Me.lblPCategorie8.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPCategorie8.Name = "lblPCategorie8"
        Me.lblPCategorie8.Size = New System.Drawing.Size(107, 20)
        Me.lblPCategorie8.TabIndex = 63
        Me.lblPCategorie8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRCategorie8
        '
        Me.lblRCategorie8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRCategorie8.BackColor = System.Drawing.Color.Thistle
        Me.lblRCategorie8.Location = New System.Drawing.Point(388, 148)
        Me.lblRCategorie8.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblRCategorie8.Name = "lblRCategorie8"
        Me.lblRCategorie8.Size = New System.Drawing.Size(107, 20)
        Me.lblRCategorie8.TabIndex = 62
        Me.lblRCategorie8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGCategorie8
        '
        Me.lblGCategorie8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGCategorie8.BackColor = System.Drawing.Color.Thistle
        Me.lblGCategorie8.Location = New System.Drawing.Point(279, 148)
        Me.lblGCategorie8.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblGCategorie8.Name = "lblGCategorie8"
        Me.lblGCategorie8.Size = New System.Drawing.Size(107, 20)
        Me.lblGCategorie8.TabIndex = 61
        Me.lblGCategorie8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNbCategorie8
        '
        Me.lblNbCategorie8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNbCategorie8.BackColor = System.Drawing.Color.Thistle
        Me.lblNbCategorie8.Location = New System.Drawing.Point(170, 148)
        Me.lblNbCategorie8.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNbCategorie8.Name = "lblNbCategorie8"
        Me.lblNbCategorie8.Size = New System.Drawing.Size(107, 20)
        Me.lblNbCategorie8.TabIndex = 60
        Me.lblNbCategorie8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNomCat8
        '
        Me.lblNomCat8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomCat8.BackColor = System.Drawing.Color.Thistle
        Me.lblNomCat8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblNomCat8.Location = New System.Drawing.Point(1, 148)
        Me.lblNomCat8.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNomCat8.Name = "lblNomCat8"
        Me.lblNomCat8.Size = New System.Drawing.Size(167, 20)
        Me.lblNomCat8.TabIndex = 59
        Me.lblNomCat8.Text = "Cat. H"
        Me.lblNomCat8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPourcentCategorie7
        '
        Me.lblPourcentCategorie7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPourcentCategorie7.BackColor = System.Drawing.Color.Thistle
        Me.lblPourcentCategorie7.Location = New System.Drawing.Point(606, 127)
        Me.lblPourcentCategorie7.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPourcentCategorie7.Name = "lblPourcentCategorie7"
        Me.lblPourcentCategorie7.Size = New System.Drawing.Size(107, 20)
        Me.lblPourcentCategorie7.TabIndex = 58
        Me.lblPourcentCategorie7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPCategorie7
        '
        Me.lblPCategorie7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPCategorie7.BackColor = System.Drawing.Color.Thistle
        Me.lblPCategorie7.Location = New System.Drawing.Point(497, 127)
        Me.lblPCategorie7.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPCategorie7.Name = "lblPCategorie7"
        Me.lblPCategorie7.Size = New System.Drawing.Size(107, 20)
        Me.lblPCategorie7.TabIndex = 57
        Me.lblPCategorie7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRCategorie7
        '
        Me.lblRCategorie7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRCategorie7.BackColor = System.Drawing.Color.Thistle
        Me.lblRCategorie7.Location = New System.Drawing.Point(388, 127)
        Me.lblRCategorie7.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblRCategorie7.Name = "lblRCategorie7"
        Me.lblRCategorie7.Size = New System.Drawing.Size(107, 20)
        Me.lblRCategorie7.TabIndex = 56
        Me.lblRCategorie7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGCategorie7
        '
        Me.lblGCategorie7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGCategorie7.BackColor = System.Drawing.Color.Thistle
        Me.lblGCategorie7.Location = New System.Drawing.Point(279, 127)
        Me.lblGCategorie7.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblGCategorie7.Name = "lblGCategorie7"
        Me.lblGCategorie7.Size = New System.Drawing.Size(107, 20)
        Me.lblGCategorie7.TabIndex = 55
        Me.lblGCategorie7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNbCategorie7
        '
        Me.lblNbCategorie7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNbCategorie7.BackColor = System.Drawing.Color.Thistle
        Me.lblNbCategorie7.Location = New System.Drawing.Point(170, 127)
        Me.lblNbCategorie7.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNbCategorie7.Name = "lblNbCategorie7"
        Me.lblNbCategorie7.Size = New System.Drawing.Size(107, 20)
        Me.lblNbCategorie7.TabIndex = 54
        Me.lblNbCategorie7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNomCat7
        '
        Me.lblNomCat7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomCat7.BackColor = System.Drawing.Color.Thistle
        Me.lblNomCat7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblNomCat7.Location = New System.Drawing.Point(1, 127)
        Me.lblNomCat7.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNomCat7.Name = "lblNomCat7"
        Me.lblNomCat7.Size = New System.Drawing.Size(167, 20)
        Me.lblNomCat7.TabIndex = 53
        Me.lblNomCat7.Text = "Cat. G"
        Me.lblNomCat7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPourcentCategorie6
        '
        Me.lblPourcentCategorie6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPourcentCategorie6.BackColor = System.Drawing.Color.Thistle
        Me.lblPourcentCategorie6.Location = New System.Drawing.Point(606, 106)
        Me.lblPourcentCategorie6.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPourcentCategorie6.Name = "lblPourcentCategorie6"
        Me.lblPourcentCategorie6.Size = New System.Drawing.Size(107, 20)
        Me.lblPourcentCategorie6.TabIndex = 52
        Me.lblPourcentCategorie6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPCategorie6
        '
        Me.lblPCategorie6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPCategorie6.BackColor = System.Drawing.Color.Thistle
        Me.lblPCategorie6.Location = New System.Drawing.Point(497, 106)
        Me.lblPCategorie6.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPCategorie6.Name = "lblPCategorie6"
        Me.lblPCategorie6.Size = New System.Drawing.Size(107, 20)
        Me.lblPCategorie6.TabIndex = 51
        Me.lblPCategorie6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRCategorie6
        '
        Me.lblRCategorie6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRCategorie6.BackColor = System.Drawing.Color.Thistle
        Me.lblRCategorie6.Location = New System.Drawing.Point(388, 106)
        Me.lblRCategorie6.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblRCategorie6.Name = "lblRCategorie6"
        Me.lblRCategorie6.Size = New System.Drawing.Size(107, 20)
        Me.lblRCategorie6.TabIndex = 50
        Me.lblRCategorie6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGCategorie6
        '
        Me.lblGCategorie6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGCategorie6.BackColor = System.Drawing.Color.Thistle
        Me.lblGCategorie6.Location = New System.Drawing.Point(279, 106)
        Me.lblGCategorie6.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblGCategorie6.Name = "lblGCategorie6"
        Me.lblGCategorie6.Size = New System.Drawing.Size(107, 20)
        Me.lblGCategorie6.TabIndex = 49
        Me.lblGCategorie6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNbCategorie6
        '
        Me.lblNbCategorie6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNbCategorie6.BackColor = System.Drawing.Color.Thistle
        Me.lblNbCategorie6.Location = New System.Drawing.Point(170, 106)
        Me.lblNbCategorie6.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNbCategorie6.Name = "lblNbCategorie6"
        Me.lblNbCategorie6.Size = New System.Drawing.Size(107, 20)
        Me.lblNbCategorie6.TabIndex = 48
        Me.lblNbCategorie6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNomCat6
        '
        Me.lblNomCat6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomCat6.BackColor = System.Drawing.Color.Thistle
        Me.lblNomCat6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblNomCat6.Location = New System.Drawing.Point(1, 106)
        Me.lblNomCat6.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNomCat6.Name = "lblNomCat6"
        Me.lblNomCat6.Size = New System.Drawing.Size(167, 20)
        Me.lblNomCat6.TabIndex = 47
        Me.lblNomCat6.Text = "Cat. F"
        Me.lblNomCat6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPourcentCategorie5
        '
        Me.lblPourcentCategorie5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPourcentCategorie5.BackColor = System.Drawing.Color.Thistle
        Me.lblPourcentCategorie5.Location = New System.Drawing.Point(606, 85)
        Me.lblPourcentCategorie5.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPourcentCategorie5.Name = "lblPourcentCategorie5"
        Me.lblPourcentCategorie5.Size = New System.Drawing.Size(107, 20)
        Me.lblPourcentCategorie5.TabIndex = 46
        Me.lblPourcentCategorie5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPCategorie5
        '
        Me.lblPCategorie5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPCategorie5.BackColor = System.Drawing.Color.Thistle
        Me.lblPCategorie5.Location = New System.Drawing.Point(497, 85)
        Me.lblPCategorie5.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPCategorie5.Name = "lblPCategorie5"
        Me.lblPCategorie5.Size = New System.Drawing.Size(107, 20)
        Me.lblPCategorie5.TabIndex = 45
        Me.lblPCategorie5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRCategorie5
        '
        Me.lblRCategorie5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRCategorie5.BackColor = System.Drawing.Color.Thistle
        Me.lblRCategorie5.Location = New System.Drawing.Point(388, 85)
        Me.lblRCategorie5.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblRCategorie5.Name = "lblRCategorie5"
        Me.lblRCategorie5.Size = New System.Drawing.Size(107, 20)
        Me.lblRCategorie5.TabIndex = 44
        Me.lblRCategorie5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGCategorie5
        '
        Me.lblGCategorie5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGCategorie5.BackColor = System.Drawing.Color.Thistle
        Me.lblGCategorie5.Location = New System.Drawing.Point(279, 85)
        Me.lblGCategorie5.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblGCategorie5.Name = "lblGCategorie5"
        Me.lblGCategorie5.Size = New System.Drawing.Size(107, 20)
        Me.lblGCategorie5.TabIndex = 43
        Me.lblGCategorie5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNbCategorie5
        '
        Me.lblNbCategorie5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNbCategorie5.BackColor = System.Drawing.Color.Thistle
        Me.lblNbCategorie5.Location = New System.Drawing.Point(170, 85)
        Me.lblNbCategorie5.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNbCategorie5.Name = "lblNbCategorie5"
        Me.lblNbCategorie5.Size = New System.Drawing.Size(107, 20)
        Me.lblNbCategorie5.TabIndex = 42
        Me.lblNbCategorie5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNomCat5
        '
        Me.lblNomCat5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomCat5.BackColor = System.Drawing.Color.Thistle
        Me.lblNomCat5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblNomCat5.Location = New System.Drawing.Point(1, 85)
        Me.lblNomCat5.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNomCat5.Name = "lblNomCat5"
        Me.lblNomCat5.Size = New System.Drawing.Size(167, 20)
        Me.lblNomCat5.TabIndex = 41
        Me.lblNomCat5.Text = "Cat. E"
        Me.lblNomCat5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPourcentCategorie4
        '
        Me.lblPourcentCategorie4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPourcentCategorie4.BackColor = System.Drawing.Color.AliceBlue
        Me.lblPourcentCategorie4.Location = New System.Drawing.Point(606, 64)
        Me.lblPourcentCategorie4.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPourcentCategorie4.Name = "lblPourcentCategorie4"
        Me.lblPourcentCategorie4.Size = New System.Drawing.Size(107, 20)
        Me.lblPourcentCategorie4.TabIndex = 40
        Me.lblPourcentCategorie4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPCategorie4
        '
        Me.lblPCategorie4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPCategorie4.BackColor = System.Drawing.Color.AliceBlue
        Me.lblPCategorie4.Location = New System.Drawing.Point(497, 64)
        Me.lblPCategorie4.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPCategorie4.Name = "lblPCategorie4"
        Me.lblPCategorie4.Size = New System.Drawing.Size(107, 20)
        Me.lblPCategorie4.TabIndex = 39
        Me.lblPCategorie4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRCategorie4
        '
        Me.lblRCategorie4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRCategorie4.BackColor = System.Drawing.Color.AliceBlue
        Me.lblRCategorie4.Location = New System.Drawing.Point(388, 64)
        Me.lblRCategorie4.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblRCategorie4.Name = "lblRCategorie4"
        Me.lblRCategorie4.Size = New System.Drawing.Size(107, 20)
        Me.lblRCategorie4.TabIndex = 38
        Me.lblRCategorie4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGCategorie4
        '
        Me.lblGCategorie4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGCategorie4.BackColor = System.Drawing.Color.AliceBlue
        Me.lblGCategorie4.Location = New System.Drawing.Point(279, 64)
        Me.lblGCategorie4.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblGCategorie4.Name = "lblGCategorie4"
        Me.lblGCategorie4.Size = New System.Drawing.Size(107, 20)
        Me.lblGCategorie4.TabIndex = 37
        Me.lblGCategorie4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNbCategorie4
        '
        Me.lblNbCategorie4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNbCategorie4.BackColor = System.Drawing.Color.AliceBlue
        Me.lblNbCategorie4.Location = New System.Drawing.Point(170, 64)
        Me.lblNbCategorie4.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNbCategorie4.Name = "lblNbCategorie4"
        Me.lblNbCategorie4.Size = New System.Drawing.Size(107, 20)
        Me.lblNbCategorie4.TabIndex = 36
        Me.lblNbCategorie4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNomCat4
        '
        Me.lblNomCat4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomCat4.BackColor = System.Drawing.Color.AliceBlue
        Me.lblNomCat4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblNomCat4.Location = New System.Drawing.Point(1, 64)
        Me.lblNomCat4.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNomCat4.Name = "lblNomCat4"
        Me.lblNomCat4.Size = New System.Drawing.Size(167, 20)
        Me.lblNomCat4.TabIndex = 35
        Me.lblNomCat4.Text = "Cat. D"
        Me.lblNomCat4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPourcentCategorie3
        '
        Me.lblPourcentCategorie3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPourcentCategorie3.BackColor = System.Drawing.Color.AliceBlue
        Me.lblPourcentCategorie3.Location = New System.Drawing.Point(606, 43)
        Me.lblPourcentCategorie3.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPourcentCategorie3.Name = "lblPourcentCategorie3"
        Me.lblPourcentCategorie3.Size = New System.Drawing.Size(107, 20)
        Me.lblPourcentCategorie3.TabIndex = 34
        Me.lblPourcentCategorie3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPCategorie3
        '
        Me.lblPCategorie3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPCategorie3.BackColor = System.Drawing.Color.AliceBlue
        Me.lblPCategorie3.Location = New System.Drawing.Point(497, 43)
        Me.lblPCategorie3.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPCategorie3.Name = "lblPCategorie3"
        Me.lblPCategorie3.Size = New System.Drawing.Size(107, 20)
        Me.lblPCategorie3.TabIndex = 33
        Me.lblPCategorie3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRCategorie3
        '
        Me.lblRCategorie3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRCategorie3.BackColor = System.Drawing.Color.AliceBlue
        Me.lblRCategorie3.Location = New System.Drawing.Point(388, 43)
        Me.lblRCategorie3.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblRCategorie3.Name = "lblRCategorie3"
        Me.lblRCategorie3.Size = New System.Drawing.Size(107, 20)
        Me.lblRCategorie3.TabIndex = 32
        Me.lblRCategorie3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGCategorie3
        '
        Me.lblGCategorie3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGCategorie3.BackColor = System.Drawing.Color.AliceBlue
        Me.lblGCategorie3.Location = New System.Drawing.Point(279, 43)
        Me.lblGCategorie3.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblGCategorie3.Name = "lblGCategorie3"
        Me.lblGCategorie3.Size = New System.Drawing.Size(107, 20)
        Me.lblGCategorie3.TabIndex = 31
        Me.lblGCategorie3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNbCategorie3
        '
        Me.lblNbCategorie3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNbCategorie3.BackColor = System.Drawing.Color.AliceBlue
        Me.lblNbCategorie3.Location = New System.Drawing.Point(170, 43)
        Me.lblNbCategorie3.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNbCategorie3.Name = "lblNbCategorie3"
        Me.lblNbCategorie3.Size = New System.Drawing.Size(107, 20)
        Me.lblNbCategorie3.TabIndex = 30
        Me.lblNbCategorie3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNomCat3
        '
        Me.lblNomCat3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomCat3.BackColor = System.Drawing.Color.AliceBlue
        Me.lblNomCat3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblNomCat3.Location = New System.Drawing.Point(1, 43)
        Me.lblNomCat3.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNomCat3.Name = "lblNomCat3"
        Me.lblNomCat3.Size = New System.Drawing.Size(167, 20)
        Me.lblNomCat3.TabIndex = 29
        Me.lblNomCat3.Text = "Cat. C"
        Me.lblNomCat3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNomCat1
        '
        Me.lblNomCat1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomCat1.BackColor = System.Drawing.Color.AliceBlue
        Me.lblNomCat1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblNomCat1.Location = New System.Drawing.Point(1, 1)
        Me.lblNomCat1.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNomCat1.Name = "lblNomCat1"
        Me.lblNomCat1.Size = New System.Drawing.Size(167, 20)
        Me.lblNomCat1.TabIndex = 17
        Me.lblNomCat1.Text = "Cat. A"
        Me.lblNomCat1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNbCategorie1
        '
        Me.lblNbCategorie1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNbCategorie1.BackColor = System.Drawing.Color.AliceBlue
        Me.lblNbCategorie1.Location = New System.Drawing.Point(170, 1)
        Me.lblNbCategorie1.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNbCategorie1.Name = "lblNbCategorie1"
        Me.lblNbCategorie1.Size = New System.Drawing.Size(107, 20)
        Me.lblNbCategorie1.TabIndex = 18
        Me.lblNbCategorie1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRCategorie1
        '
        Me.lblRCategorie1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRCategorie1.BackColor = System.Drawing.Color.AliceBlue
        Me.lblRCategorie1.Location = New System.Drawing.Point(388, 1)
        Me.lblRCategorie1.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblRCategorie1.Name = "lblRCategorie1"
        Me.lblRCategorie1.Size = New System.Drawing.Size(107, 20)
        Me.lblRCategorie1.TabIndex = 20
        Me.lblRCategorie1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPCategorie1
        '
        Me.lblPCategorie1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPCategorie1.BackColor = System.Drawing.Color.AliceBlue
        Me.lblPCategorie1.Location = New System.Drawing.Point(497, 1)
        Me.lblPCategorie1.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPCategorie1.Name = "lblPCategorie1"
        Me.lblPCategorie1.Size = New System.Drawing.Size(107, 20)
        Me.lblPCategorie1.TabIndex = 21
        Me.lblPCategorie1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPourcentCategorie1
        '
        Me.lblPourcentCategorie1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPourcentCategorie1.BackColor = System.Drawing.Color.AliceBlue
        Me.lblPourcentCategorie1.Location = New System.Drawing.Point(606, 1)
        Me.lblPourcentCategorie1.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPourcentCategorie1.Name = "lblPourcentCategorie1"
        Me.lblPourcentCategorie1.Size = New System.Drawing.Size(107, 20)
        Me.lblPourcentCategorie1.TabIndex = 24
        Me.lblPourcentCategorie1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPourcentCategorie2
        '
        Me.lblPourcentCategorie2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPourcentCategorie2.BackColor = System.Drawing.Color.AliceBlue
        Me.lblPourcentCategorie2.Location = New System.Drawing.Point(606, 22)
        Me.lblPourcentCategorie2.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPourcentCategorie2.Name = "lblPourcentCategorie2"
        Me.lblPourcentCategorie2.Size = New System.Drawing.Size(107, 20)
        Me.lblPourcentCategorie2.TabIndex = 25
        Me.lblPourcentCategorie2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNomCat2
        '
        Me.lblNomCat2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomCat2.BackColor = System.Drawing.Color.AliceBlue
        Me.lblNomCat2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblNomCat2.Location = New System.Drawing.Point(1, 22)
        Me.lblNomCat2.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNomCat2.Name = "lblNomCat2"
        Me.lblNomCat2.Size = New System.Drawing.Size(167, 20)
        Me.lblNomCat2.TabIndex = 26
        Me.lblNomCat2.Text = "Cat. B"
        Me.lblNomCat2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRCategorie2
        '
        Me.lblRCategorie2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRCategorie2.BackColor = System.Drawing.Color.AliceBlue
        Me.lblRCategorie2.Location = New System.Drawing.Point(388, 22)
        Me.lblRCategorie2.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblRCategorie2.Name = "lblRCategorie2"
        Me.lblRCategorie2.Size = New System.Drawing.Size(107, 20)
        Me.lblRCategorie2.TabIndex = 19
        Me.lblRCategorie2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGCategorie2
        '
        Me.lblGCategorie2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGCategorie2.BackColor = System.Drawing.Color.AliceBlue
        Me.lblGCategorie2.Location = New System.Drawing.Point(279, 22)
        Me.lblGCategorie2.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblGCategorie2.Name = "lblGCategorie2"
        Me.lblGCategorie2.Size = New System.Drawing.Size(107, 20)
        Me.lblGCategorie2.TabIndex = 23
        Me.lblGCategorie2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNbCategorie2
        '
        Me.lblNbCategorie2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNbCategorie2.BackColor = System.Drawing.Color.AliceBlue
        Me.lblNbCategorie2.Location = New System.Drawing.Point(170, 22)
        Me.lblNbCategorie2.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblNbCategorie2.Name = "lblNbCategorie2"
        Me.lblNbCategorie2.Size = New System.Drawing.Size(107, 20)
        Me.lblNbCategorie2.TabIndex = 27
        Me.lblNbCategorie2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPCategorie2
        '
        Me.lblPCategorie2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPCategorie2.BackColor = System.Drawing.Color.AliceBlue
        Me.lblPCategorie2.Location = New System.Drawing.Point(497, 22)
        Me.lblPCategorie2.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblPCategorie2.Name = "lblPCategorie2"
        Me.lblPCategorie2.Size = New System.Drawing.Size(107, 20)
        Me.lblPCategorie2.TabIndex = 22
        Me.lblPCategorie2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGCategorie1
        '
        Me.lblGCategorie1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGCategorie1.BackColor = System.Drawing.Color.AliceBlue
        Me.lblGCategorie1.Location = New System.Drawing.Point(279, 1)
        Me.lblGCategorie1.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblGCategorie1.Name = "lblGCategorie1"
        Me.lblGCategorie1.Size = New System.Drawing.Size(107, 20)
        Me.lblGCategorie1.TabIndex = 28
        Me.lblGCategorie1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblParCategorie
        '
        Me.lblParCategorie.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblParCategorie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParCategorie.Location = New System.Drawing.Point(28, 266)
        Me.lblParCategorie.Name = "lblParCategorie"
        Me.lblParCategorie.Size = New System.Drawing.Size(712, 21)
        Me.lblParCategorie.TabIndex = 103
        Me.lblParCategorie.Text = "Réussite par catégorie"
        Me.lblParCategorie.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tlpToutesCategories3
        '
        Me.tlpToutesCategories3.ColumnCount = 1
        Me.tlpToutesCategories3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpToutesCategories3.Controls.Add(Me.lblPourcentGlobalToutesCategories, 0, 1)
        Me.tlpToutesCategories3.Controls.Add(Me.lblGLobal, 0, 0)
        Me.tlpToutesCategories3.Location = New System.Drawing.Point(613, 176)
        Me.tlpToutesCategories3.Name = "tlpToutesCategories3"
        Me.tlpToutesCategories3.RowCount = 2
        Me.tlpToutesCategories3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpToutesCategories3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpToutesCategories3.Size = New System.Drawing.Size(128, 63)
        Me.tlpToutesCategories3.TabIndex = 102
        '
        'lblPourcentGlobalToutesCategories
        '
        Me.lblPourcentGlobalToutesCategories.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPourcentGlobalToutesCategories.BackColor = System.Drawing.Color.AliceBlue
        Me.lblPourcentGlobalToutesCategories.Location = New System.Drawing.Point(1, 21)
        Me.lblPourcentGlobalToutesCategories.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.lblPourcentGlobalToutesCategories.Name = "lblPourcentGlobalToutesCategories"
        Me.lblPourcentGlobalToutesCategories.Size = New System.Drawing.Size(126, 42)
        Me.lblPourcentGlobalToutesCategories.TabIndex = 10
        Me.lblPourcentGlobalToutesCategories.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGLobal
        '
        Me.lblGLobal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGLobal.BackColor = System.Drawing.Color.Lavender
        Me.lblGLobal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGLobal.Location = New System.Drawing.Point(1, 0)
        Me.lblGLobal.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.lblGLobal.Name = "lblGLobal"
        Me.lblGLobal.Size = New System.Drawing.Size(126, 21)
        Me.lblGLobal.TabIndex = 5
        Me.lblGLobal.Text = "Global*"
        Me.lblGLobal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tlpTitreParCategorie
        '
        Me.tlpTitreParCategorie.ColumnCount = 6
        Me.tlpTitreParCategorie.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 169.0!))
        Me.tlpTitreParCategorie.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.tlpTitreParCategorie.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.tlpTitreParCategorie.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.tlpTitreParCategorie.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.tlpTitreParCategorie.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.tlpTitreParCategorie.Controls.Add(Me.lblGlobalParCategorie, 5, 0)
        Me.tlpTitreParCategorie.Controls.Add(Me.lblP, 4, 0)
        Me.tlpTitreParCategorie.Controls.Add(Me.lblR, 3, 0)
        Me.tlpTitreParCategorie.Controls.Add(Me.lblG, 2, 0)
        Me.tlpTitreParCategorie.Controls.Add(Me.blNb, 1, 0)
        Me.tlpTitreParCategorie.Controls.Add(Me.lblCategories, 0, 0)
        Me.tlpTitreParCategorie.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.FixedSize
        Me.tlpTitreParCategorie.Location = New System.Drawing.Point(27, 287)
        Me.tlpTitreParCategorie.Name = "tlpTitreParCategorie"
        Me.tlpTitreParCategorie.RowCount = 1
        Me.tlpTitreParCategorie.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpTitreParCategorie.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpTitreParCategorie.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpTitreParCategorie.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpTitreParCategorie.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpTitreParCategorie.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpTitreParCategorie.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpTitreParCategorie.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpTitreParCategorie.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpTitreParCategorie.Size = New System.Drawing.Size(714, 21)
        Me.tlpTitreParCategorie.TabIndex = 104
        '
        'lblGlobalParCategorie
        '
        Me.lblGlobalParCategorie.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGlobalParCategorie.BackColor = System.Drawing.Color.Lavender
        Me.lblGlobalParCategorie.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGlobalParCategorie.Location = New System.Drawing.Point(606, 0)
        Me.lblGlobalParCategorie.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.lblGlobalParCategorie.Name = "lblGlobalParCategorie"
        Me.lblGlobalParCategorie.Size = New System.Drawing.Size(107, 21)
        Me.lblGlobalParCategorie.TabIndex = 17
        Me.lblGlobalParCategorie.Text = "Global*"
        Me.lblGlobalParCategorie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblP
        '
        Me.lblP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblP.BackColor = System.Drawing.Color.Lavender
        Me.lblP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblP.Location = New System.Drawing.Point(497, 0)
        Me.lblP.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.lblP.Name = "lblP"
        Me.lblP.Size = New System.Drawing.Size(107, 21)
        Me.lblP.TabIndex = 16
        Me.lblP.Text = "P"
        Me.lblP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblR
        '
        Me.lblR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblR.BackColor = System.Drawing.Color.Lavender
        Me.lblR.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblR.Location = New System.Drawing.Point(388, 0)
        Me.lblR.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.lblR.Name = "lblR"
        Me.lblR.Size = New System.Drawing.Size(107, 21)
        Me.lblR.TabIndex = 15
        Me.lblR.Text = "R"
        Me.lblR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblG
        '
        Me.lblG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblG.BackColor = System.Drawing.Color.Lavender
        Me.lblG.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblG.Location = New System.Drawing.Point(279, 0)
        Me.lblG.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.lblG.Name = "lblG"
        Me.lblG.Size = New System.Drawing.Size(107, 21)
        Me.lblG.TabIndex = 14
        Me.lblG.Text = "G"
        Me.lblG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'blNb
        '
        Me.blNb.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.blNb.BackColor = System.Drawing.Color.Lavender
        Me.blNb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.blNb.Location = New System.Drawing.Point(170, 0)
        Me.blNb.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.blNb.Name = "blNb"
        Me.blNb.Size = New System.Drawing.Size(107, 21)
        Me.blNb.TabIndex = 13
        Me.blNb.Text = "Nb"
        Me.blNb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCategories
        '
        Me.lblCategories.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCategories.BackColor = System.Drawing.Color.Lavender
        Me.lblCategories.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategories.Location = New System.Drawing.Point(1, 0)
        Me.lblCategories.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.lblCategories.Name = "lblCategories"
        Me.lblCategories.Size = New System.Drawing.Size(167, 21)
        Me.lblCategories.TabIndex = 12
        Me.lblCategories.Text = "Catégories"
        Me.lblCategories.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tlpToutesCategories2
        '
        Me.tlpToutesCategories2.ColumnCount = 3
        Me.tlpToutesCategories2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.tlpToutesCategories2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.tlpToutesCategories2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.tlpToutesCategories2.Controls.Add(Me.lblPourcentGagnantToutesCategories, 0, 2)
        Me.tlpToutesCategories2.Controls.Add(Me.lblPourcentRembourseToutesCategories, 0, 2)
        Me.tlpToutesCategories2.Controls.Add(Me.lblPourcentPerdantToutesCategories, 0, 2)
        Me.tlpToutesCategories2.Controls.Add(Me.lblNbGagnant, 0, 0)
        Me.tlpToutesCategories2.Controls.Add(Me.lblNbRembourse, 1, 0)
        Me.tlpToutesCategories2.Controls.Add(Me.lblNbPerdant, 2, 0)
        Me.tlpToutesCategories2.Controls.Add(Me.lblValeurGagnantToutesCategories, 0, 1)
        Me.tlpToutesCategories2.Controls.Add(Me.lblValeurRembourseToutesCategories, 1, 1)
        Me.tlpToutesCategories2.Controls.Add(Me.lblValeurPerdantToutesCategories, 2, 1)
        Me.tlpToutesCategories2.Location = New System.Drawing.Point(154, 176)
        Me.tlpToutesCategories2.Name = "tlpToutesCategories2"
        Me.tlpToutesCategories2.RowCount = 3
        Me.tlpToutesCategories2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpToutesCategories2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpToutesCategories2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpToutesCategories2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpToutesCategories2.Size = New System.Drawing.Size(460, 63)
        Me.tlpToutesCategories2.TabIndex = 101
        '
        'lblPourcentGagnantToutesCategories
        '
        Me.lblPourcentGagnantToutesCategories.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPourcentGagnantToutesCategories.BackColor = System.Drawing.Color.Lavender
        Me.lblPourcentGagnantToutesCategories.Location = New System.Drawing.Point(1, 42)
        Me.lblPourcentGagnantToutesCategories.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.lblPourcentGagnantToutesCategories.Name = "lblPourcentGagnantToutesCategories"
        Me.lblPourcentGagnantToutesCategories.Size = New System.Drawing.Size(151, 21)
        Me.lblPourcentGagnantToutesCategories.TabIndex = 16
        Me.lblPourcentGagnantToutesCategories.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPourcentRembourseToutesCategories
        '
        Me.lblPourcentRembourseToutesCategories.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPourcentRembourseToutesCategories.BackColor = System.Drawing.Color.Lavender
        Me.lblPourcentRembourseToutesCategories.Location = New System.Drawing.Point(154, 42)
        Me.lblPourcentRembourseToutesCategories.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.lblPourcentRembourseToutesCategories.Name = "lblPourcentRembourseToutesCategories"
        Me.lblPourcentRembourseToutesCategories.Size = New System.Drawing.Size(151, 21)
        Me.lblPourcentRembourseToutesCategories.TabIndex = 15
        Me.lblPourcentRembourseToutesCategories.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPourcentPerdantToutesCategories
        '
        Me.lblPourcentPerdantToutesCategories.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPourcentPerdantToutesCategories.BackColor = System.Drawing.Color.Lavender
        Me.lblPourcentPerdantToutesCategories.Location = New System.Drawing.Point(307, 42)
        Me.lblPourcentPerdantToutesCategories.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.lblPourcentPerdantToutesCategories.Name = "lblPourcentPerdantToutesCategories"
        Me.lblPourcentPerdantToutesCategories.Size = New System.Drawing.Size(152, 21)
        Me.lblPourcentPerdantToutesCategories.TabIndex = 14
        Me.lblPourcentPerdantToutesCategories.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNbGagnant
        '
        Me.lblNbGagnant.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNbGagnant.BackColor = System.Drawing.Color.Lavender
        Me.lblNbGagnant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNbGagnant.Location = New System.Drawing.Point(1, 0)
        Me.lblNbGagnant.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.lblNbGagnant.Name = "lblNbGagnant"
        Me.lblNbGagnant.Size = New System.Drawing.Size(151, 21)
        Me.lblNbGagnant.TabIndex = 5
        Me.lblNbGagnant.Text = "Gagnant"
        Me.lblNbGagnant.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNbRembourse
        '
        Me.lblNbRembourse.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNbRembourse.BackColor = System.Drawing.Color.Lavender
        Me.lblNbRembourse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNbRembourse.Location = New System.Drawing.Point(154, 0)
        Me.lblNbRembourse.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.lblNbRembourse.Name = "lblNbRembourse"
        Me.lblNbRembourse.Size = New System.Drawing.Size(151, 21)
        Me.lblNbRembourse.TabIndex = 6
        Me.lblNbRembourse.Text = "Remboursé"
        Me.lblNbRembourse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNbPerdant
        '
        Me.lblNbPerdant.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNbPerdant.BackColor = System.Drawing.Color.Lavender
        Me.lblNbPerdant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNbPerdant.Location = New System.Drawing.Point(307, 0)
        Me.lblNbPerdant.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.lblNbPerdant.Name = "lblNbPerdant"
        Me.lblNbPerdant.Size = New System.Drawing.Size(152, 21)
        Me.lblNbPerdant.TabIndex = 7
        Me.lblNbPerdant.Text = "Perdant"
        Me.lblNbPerdant.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblValeurGagnantToutesCategories
        '
        Me.lblValeurGagnantToutesCategories.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblValeurGagnantToutesCategories.BackColor = System.Drawing.Color.AliceBlue
        Me.lblValeurGagnantToutesCategories.Location = New System.Drawing.Point(1, 21)
        Me.lblValeurGagnantToutesCategories.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.lblValeurGagnantToutesCategories.Name = "lblValeurGagnantToutesCategories"
        Me.lblValeurGagnantToutesCategories.Size = New System.Drawing.Size(151, 21)
        Me.lblValeurGagnantToutesCategories.TabIndex = 11
        Me.lblValeurGagnantToutesCategories.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblValeurRembourseToutesCategories
        '
        Me.lblValeurRembourseToutesCategories.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblValeurRembourseToutesCategories.BackColor = System.Drawing.Color.AliceBlue
        Me.lblValeurRembourseToutesCategories.Location = New System.Drawing.Point(154, 21)
        Me.lblValeurRembourseToutesCategories.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.lblValeurRembourseToutesCategories.Name = "lblValeurRembourseToutesCategories"
        Me.lblValeurRembourseToutesCategories.Size = New System.Drawing.Size(151, 21)
        Me.lblValeurRembourseToutesCategories.TabIndex = 12
        Me.lblValeurRembourseToutesCategories.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblValeurPerdantToutesCategories
        '
        Me.lblValeurPerdantToutesCategories.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblValeurPerdantToutesCategories.BackColor = System.Drawing.Color.AliceBlue
        Me.lblValeurPerdantToutesCategories.Location = New System.Drawing.Point(307, 21)
        Me.lblValeurPerdantToutesCategories.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.lblValeurPerdantToutesCategories.Name = "lblValeurPerdantToutesCategories"
        Me.lblValeurPerdantToutesCategories.Size = New System.Drawing.Size(152, 21)
        Me.lblValeurPerdantToutesCategories.TabIndex = 13
        Me.lblValeurPerdantToutesCategories.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tlpToutesCategories1
        '
        Me.tlpToutesCategories1.ColumnCount = 1
        Me.tlpToutesCategories1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpToutesCategories1.Controls.Add(Me.lblValeurNbPronostics, 0, 1)
        Me.tlpToutesCategories1.Controls.Add(Me.lblNbPronostics, 0, 0)
        Me.tlpToutesCategories1.Location = New System.Drawing.Point(27, 176)
        Me.tlpToutesCategories1.Name = "tlpToutesCategories1"
        Me.tlpToutesCategories1.RowCount = 2
        Me.tlpToutesCategories1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.tlpToutesCategories1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpToutesCategories1.Size = New System.Drawing.Size(128, 63)
        Me.tlpToutesCategories1.TabIndex = 100
        '
        'lblValeurNbPronostics
        '
        Me.lblValeurNbPronostics.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblValeurNbPronostics.BackColor = System.Drawing.Color.AliceBlue
        Me.lblValeurNbPronostics.Location = New System.Drawing.Point(1, 21)
        Me.lblValeurNbPronostics.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.lblValeurNbPronostics.Name = "lblValeurNbPronostics"
        Me.lblValeurNbPronostics.Size = New System.Drawing.Size(126, 42)
        Me.lblValeurNbPronostics.TabIndex = 9
        Me.lblValeurNbPronostics.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNbPronostics
        '
        Me.lblNbPronostics.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNbPronostics.BackColor = System.Drawing.Color.Lavender
        Me.lblNbPronostics.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNbPronostics.Location = New System.Drawing.Point(1, 0)
        Me.lblNbPronostics.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.lblNbPronostics.Name = "lblNbPronostics"
        Me.lblNbPronostics.Size = New System.Drawing.Size(126, 21)
        Me.lblNbPronostics.TabIndex = 5
        Me.lblNbPronostics.Text = "Nb Pronostics"
        Me.lblNbPronostics.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblToutesCategories
        '
        Me.lblToutesCategories.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblToutesCategories.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToutesCategories.Location = New System.Drawing.Point(28, 155)
        Me.lblToutesCategories.Name = "lblToutesCategories"
        Me.lblToutesCategories.Size = New System.Drawing.Size(712, 21)
        Me.lblToutesCategories.TabIndex = 99
        Me.lblToutesCategories.Text = "Toutes catégories"
        Me.lblToutesCategories.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'wbAds
        '
        Me.wbAds.AllowWebBrowserDrop = False
        Me.wbAds.IsWebBrowserContextMenuEnabled = False
        Me.wbAds.Location = New System.Drawing.Point(150, 672)
        Me.wbAds.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbAds.Name = "wbAds"
        Me.wbAds.ScrollBarsEnabled = False
        Me.wbAds.Size = New System.Drawing.Size(468, 60)
        Me.wbAds.TabIndex = 98
        Me.wbAds.TabStop = False
        Me.wbAds.Visible = False
        Me.wbAds.WebBrowserShortcutsEnabled = False
        '
        'lblCoupeInter
        '
        Me.lblCoupeInter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCoupeInter.AutoSize = True
        Me.lblCoupeInter.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblCoupeInter.Location = New System.Drawing.Point(244, 246)
        Me.lblCoupeInter.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblCoupeInter.Name = "lblCoupeInter"
        Me.lblCoupeInter.Size = New System.Drawing.Size(111, 13)
        Me.lblCoupeInter.TabIndex = 109
        Me.lblCoupeInter.Text = ": Coupe Internationale"
        Me.lblCoupeInter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCoupeNat
        '
        Me.lblCoupeNat.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCoupeNat.AutoSize = True
        Me.lblCoupeNat.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblCoupeNat.Location = New System.Drawing.Point(467, 246)
        Me.lblCoupeNat.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblCoupeNat.Name = "lblCoupeNat"
        Me.lblCoupeNat.Size = New System.Drawing.Size(92, 13)
        Me.lblCoupeNat.TabIndex = 111
        Me.lblCoupeNat.Text = ": Coupe Nationale"
        Me.lblCoupeNat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAmicaux
        '
        Me.lblAmicaux.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAmicaux.AutoSize = True
        Me.lblAmicaux.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblAmicaux.Location = New System.Drawing.Point(686, 246)
        Me.lblAmicaux.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.lblAmicaux.Name = "lblAmicaux"
        Me.lblAmicaux.Size = New System.Drawing.Size(53, 13)
        Me.lblAmicaux.TabIndex = 113
        Me.lblAmicaux.Text = ": Amicaux"
        Me.lblAmicaux.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHandball
        '
        Me.lblHandball.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblHandball.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHandball.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHandball.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblHandball.Image = My.Resources.Resources.telechargement20x20
        Me.lblHandball.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblHandball.Location = New System.Drawing.Point(323, 98)
        Me.lblHandball.Name = "lblHandball"
        Me.lblHandball.Size = New System.Drawing.Size(98, 22)
        Me.lblHandball.TabIndex = 118
        Me.lblHandball.Tag = ""
        Me.lblHandball.Text = "HANDBALL"
        Me.lblHandball.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBasketball
        '
        Me.lblBasketball.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblBasketball.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBasketball.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBasketball.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblBasketball.Image = My.Resources.Resources.telechargement20x20
        Me.lblBasketball.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblBasketball.Location = New System.Drawing.Point(210, 98)
        Me.lblBasketball.Name = "lblBasketball"
        Me.lblBasketball.Size = New System.Drawing.Size(112, 22)
        Me.lblBasketball.TabIndex = 117
        Me.lblBasketball.Tag = ""
        Me.lblBasketball.Text = "BASKETBALL"
        Me.lblBasketball.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHockey
        '
        Me.lblHockey.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblHockey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHockey.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHockey.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblHockey.Image = My.Resources.Resources.telechargement20x20
        Me.lblHockey.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblHockey.Location = New System.Drawing.Point(125, 98)
        Me.lblHockey.Name = "lblHockey"
        Me.lblHockey.Size = New System.Drawing.Size(84, 22)
        Me.lblHockey.TabIndex = 116
        Me.lblHockey.Tag = ""
        Me.lblHockey.Text = "HOCKEY"
        Me.lblHockey.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFootball
        '
        Me.lblFootball.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblFootball.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFootball.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFootball.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblFootball.Image = My.Resources.Resources.telechargement20x20
        Me.lblFootball.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblFootball.Location = New System.Drawing.Point(26, 98)
        Me.lblFootball.Name = "lblFootball"
        Me.lblFootball.Size = New System.Drawing.Size(98, 22)
        Me.lblFootball.TabIndex = 115
        Me.lblFootball.Tag = ""
        Me.lblFootball.Text = "FOOTBALL"
        Me.lblFootball.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboTypePronostic
        '
        Me.cboTypePronostic.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTypePronostic.FormattingEnabled = True
        Me.cboTypePronostic.Location = New System.Drawing.Point(620, 5)
        Me.cboTypePronostic.Name = "cboTypePronostic"
        Me.cboTypePronostic.Size = New System.Drawing.Size(112, 21)
        Me.cboTypePronostic.TabIndex = 120
        Me.cboTypePronostic.Visible = False
        '
        'lblTypePronostic
        '
        Me.lblTypePronostic.AutoSize = True
        Me.lblTypePronostic.Location = New System.Drawing.Point(517, 70)
        Me.lblTypePronostic.Name = "lblTypePronostic"
        Me.lblTypePronostic.Size = New System.Drawing.Size(84, 13)
        Me.lblTypePronostic.TabIndex = 122
        Me.lblTypePronostic.Text = "Type Pronostic :"
        '
        'lblPeriode
        '
        Me.lblPeriode.AutoSize = True
        Me.lblPeriode.Location = New System.Drawing.Point(661, 70)
        Me.lblPeriode.Name = "lblPeriode"
        Me.lblPeriode.Size = New System.Drawing.Size(49, 13)
        Me.lblPeriode.TabIndex = 123
        Me.lblPeriode.Text = "Période :"
        '
        'tmr
        '
        Me.tmr.Interval = 350
        '
        'lblAll
        '
        Me.lblAll.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblAll.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAll.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblAll.Image = My.Resources.Resources.telechargement20x20
        Me.lblAll.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblAll.Location = New System.Drawing.Point(422, 98)
        Me.lblAll.Name = "lblAll"
        Me.lblAll.Size = New System.Drawing.Size(70, 22)
        Me.lblAll.TabIndex = 124
        Me.lblAll.Tag = ""
        Me.lblAll.Text = "TOUS"
        Me.lblAll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblChargement
        '
        Me.lblChargement.AutoSize = True
        Me.lblChargement.Location = New System.Drawing.Point(330, 132)
        Me.lblChargement.Name = "lblChargement"
        Me.lblChargement.Size = New System.Drawing.Size(108, 13)
        Me.lblChargement.TabIndex = 125
        Me.lblChargement.Text = "Chargement en cours"
        Me.lblChargement.Visible = False
        '
        'dtpFin
        '
        Me.dtpFin.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFin.Location = New System.Drawing.Point(648, 108)
        Me.dtpFin.Name = "dtpFin"
        Me.dtpFin.Size = New System.Drawing.Size(91, 20)
        Me.dtpFin.TabIndex = 129
        '
        'lblAu
        '
        Me.lblAu.AutoSize = True
        Me.lblAu.Location = New System.Drawing.Point(626, 112)
        Me.lblAu.Name = "lblAu"
        Me.lblAu.Size = New System.Drawing.Size(20, 13)
        Me.lblAu.TabIndex = 128
        Me.lblAu.Text = "Au"
        '
        'lblDu
        '
        Me.lblDu.AutoSize = True
        Me.lblDu.Location = New System.Drawing.Point(625, 91)
        Me.lblDu.Name = "lblDu"
        Me.lblDu.Size = New System.Drawing.Size(21, 13)
        Me.lblDu.TabIndex = 127
        Me.lblDu.Text = "Du"
        '
        'dtpDebut
        '
        Me.dtpDebut.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDebut.Location = New System.Drawing.Point(648, 87)
        Me.dtpDebut.Name = "dtpDebut"
        Me.dtpDebut.Size = New System.Drawing.Size(91, 20)
        Me.dtpDebut.TabIndex = 126
        '
        'lblGagnantHorsDraw
        '
        Me.lblGagnantHorsDraw.AutoSize = True
        Me.lblGagnantHorsDraw.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblGagnantHorsDraw.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGagnantHorsDraw.Location = New System.Drawing.Point(204, 159)
        Me.lblGagnantHorsDraw.Name = "lblGagnantHorsDraw"
        Me.lblGagnantHorsDraw.Size = New System.Drawing.Size(0, 13)
        Me.lblGagnantHorsDraw.TabIndex = 130
        '
        'pnlChart
        '
        Me.pnlChart.Controls.Add(Me.btnFermerChart)
        Me.pnlChart.Controls.Add(Me.lblMsg3)
        Me.pnlChart.Controls.Add(Me.lblMsg2)
        Me.pnlChart.Controls.Add(Me.lklIci)
        Me.pnlChart.Controls.Add(Me.lblMsg1)
        Me.pnlChart.Location = New System.Drawing.Point(12, 121)
        Me.pnlChart.Name = "pnlChart"
        Me.pnlChart.Size = New System.Drawing.Size(280, 150)
        Me.pnlChart.TabIndex = 131
        Me.pnlChart.Visible = False
        '
        'btnFermerChart
        '
        Me.btnFermerChart.FlatAppearance.BorderSize = 0
        Me.btnFermerChart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFermerChart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFermerChart.ForeColor = System.Drawing.Color.RoyalBlue
        Me.btnFermerChart.Image = My.Resources.Resources.btn64x23
        Me.btnFermerChart.Location = New System.Drawing.Point(201, 111)
        Me.btnFermerChart.Name = "btnFermerChart"
        Me.btnFermerChart.Size = New System.Drawing.Size(65, 24)
        Me.btnFermerChart.TabIndex = 4
        Me.btnFermerChart.Text = "Fermer"
        Me.btnFermerChart.UseVisualStyleBackColor = True
        '
        'lblMsg3
        '
        Me.lblMsg3.AutoSize = True
        Me.lblMsg3.Location = New System.Drawing.Point(6, 44)
        Me.lblMsg3.Name = "lblMsg3"
        Me.lblMsg3.Size = New System.Drawing.Size(170, 13)
        Me.lblMsg3.TabIndex = 3
        Me.lblMsg3.Text = "Il est disponible au téléchargement"
        '
        'lblMsg2
        '
        Me.lblMsg2.AutoSize = True
        Me.lblMsg2.Location = New System.Drawing.Point(6, 27)
        Me.lblMsg2.Name = "lblMsg2"
        Me.lblMsg2.Size = New System.Drawing.Size(256, 13)
        Me.lblMsg2.TabIndex = 2
        Me.lblMsg2.Text = "Il est nécessaire pour la visualisation des graphiques."
        '
        'lklIci
        '
        Me.lklIci.AutoSize = True
        Me.lklIci.Location = New System.Drawing.Point(173, 44)
        Me.lklIci.Name = "lklIci"
        Me.lklIci.Size = New System.Drawing.Size(20, 13)
        Me.lklIci.TabIndex = 1
        Me.lklIci.TabStop = True
        Me.lklIci.Text = "ici."
        '
        'lblMsg1
        '
        Me.lblMsg1.AutoSize = True
        Me.lblMsg1.Location = New System.Drawing.Point(6, 10)
        Me.lblMsg1.Name = "lblMsg1"
        Me.lblMsg1.Size = New System.Drawing.Size(272, 13)
        Me.lblMsg1.TabIndex = 0
        Me.lblMsg1.Text = "Le composant Microsoft Chart Controls n'est pas installé."
        '
        'btnTelecharger
        '
        Me.btnTelecharger.BackgroundImage = My.Resources.Resources.telechargement32x32
        Me.btnTelecharger.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnTelecharger.Location = New System.Drawing.Point(734, 1)
        Me.btnTelecharger.Name = "btnTelecharger"
        Me.btnTelecharger.Size = New System.Drawing.Size(32, 32)
        Me.btnTelecharger.TabIndex = 119
        Me.btnTelecharger.UseVisualStyleBackColor = False
        Me.btnTelecharger.Visible = False
        '
        'pcbAdv
        '
        Me.pcbAdv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pcbAdv.Location = New System.Drawing.Point(150, 672)
        Me.pcbAdv.Name = "pcbAdv"
        Me.pcbAdv.Size = New System.Drawing.Size(468, 60)
        Me.pcbAdv.TabIndex = 97
        Me.pcbAdv.TabStop = False
        '
        'btnFermer
        '
        Me.btnFermer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFermer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnFermer.Image = My.Resources.Resources.cancel
        Me.btnFermer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFermer.Location = New System.Drawing.Point(638, 30)
        Me.btnFermer.Name = "btnFermer"
        Me.btnFermer.Size = New System.Drawing.Size(96, 32)
        Me.btnFermer.TabIndex = 31
        Me.btnFermer.Text = " Fermer"
        Me.btnFermer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFermer.UseVisualStyleBackColor = False
        '
        'btnHelp
        '
        Me.btnHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnHelp.Image = CType(resources.GetObject("btnHelp.Image"), System.Drawing.Image)
        Me.btnHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHelp.Location = New System.Drawing.Point(536, 30)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(96, 32)
        Me.btnHelp.TabIndex = 30
        Me.btnHelp.Tag = "stats"
        Me.btnHelp.Text = "Aide"
        Me.btnHelp.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.stats
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(254, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(79, 79)
        Me.PictureBox1.TabIndex = 134
        Me.PictureBox1.TabStop = False
        '
        'lblFR
        '
        Me.lblFR.AutoSize = True
        Me.lblFR.Font = New System.Drawing.Font("Agency FB", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFR.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblFR.Location = New System.Drawing.Point(372, 24)
        Me.lblFR.Name = "lblFR"
        Me.lblFR.Size = New System.Drawing.Size(69, 25)
        Me.lblFR.TabIndex = 139
        Me.lblFR.Text = "FRANCE"
        '
        'rbtFR
        '
        Me.rbtFR.AutoSize = True
        Me.rbtFR.Location = New System.Drawing.Point(357, 29)
        Me.rbtFR.Name = "rbtFR"
        Me.rbtFR.Size = New System.Drawing.Size(68, 17)
        Me.rbtFR.TabIndex = 137
        Me.rbtFR.TabStop = True
        Me.rbtFR.Text = "FRANCE"
        Me.rbtFR.UseVisualStyleBackColor = True
        '
        'lblINT
        '
        Me.lblINT.AutoSize = True
        Me.lblINT.Font = New System.Drawing.Font("Agency FB", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblINT.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblINT.Location = New System.Drawing.Point(372, 44)
        Me.lblINT.Name = "lblINT"
        Me.lblINT.Size = New System.Drawing.Size(120, 25)
        Me.lblINT.TabIndex = 140
        Me.lblINT.Text = "INTERNATIONAL"
        '
        'rbtINT
        '
        Me.rbtINT.AutoSize = True
        Me.rbtINT.Location = New System.Drawing.Point(357, 48)
        Me.rbtINT.Name = "rbtINT"
        Me.rbtINT.Size = New System.Drawing.Size(112, 17)
        Me.rbtINT.TabIndex = 138
        Me.rbtINT.TabStop = True
        Me.rbtINT.Text = "INTERNATIONAL"
        Me.rbtINT.UseVisualStyleBackColor = True
        '
        'pnlTypePronostic
        '
        Me.pnlTypePronostic.Controls.Add(Me.rbtDC)
        Me.pnlTypePronostic.Controls.Add(Me.rbtDNB)
        Me.pnlTypePronostic.Location = New System.Drawing.Point(500, 86)
        Me.pnlTypePronostic.Name = "pnlTypePronostic"
        Me.pnlTypePronostic.Size = New System.Drawing.Size(159, 65)
        Me.pnlTypePronostic.TabIndex = 141
        '
        'rbtDC
        '
        Me.rbtDC.AutoSize = True
        Me.rbtDC.Location = New System.Drawing.Point(3, 24)
        Me.rbtDC.Name = "rbtDC"
        Me.rbtDC.Size = New System.Drawing.Size(99, 17)
        Me.rbtDC.TabIndex = 138
        Me.rbtDC.Text = "Double Chance"
        Me.rbtDC.UseVisualStyleBackColor = True
        '
        'rbtDNB
        '
        Me.rbtDNB.AutoSize = True
        Me.rbtDNB.Checked = True
        Me.rbtDNB.Location = New System.Drawing.Point(3, 45)
        Me.rbtDNB.Name = "rbtDNB"
        Me.rbtDNB.Size = New System.Drawing.Size(158, 17)
        Me.rbtDNB.TabIndex = 137
        Me.rbtDNB.TabStop = True
        Me.rbtDNB.Text = "Gagnant ou Retour sur Mise"
        Me.rbtDNB.UseVisualStyleBackColor = True
        '
        'frmStatistiques
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(768, 752)
        Me.Controls.Add(Me.lblFR)
        Me.Controls.Add(Me.rbtFR)
        Me.Controls.Add(Me.lblINT)
        Me.Controls.Add(Me.rbtINT)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.pnlChart)
        Me.Controls.Add(Me.lblGagnantHorsDraw)
        Me.Controls.Add(Me.dtpFin)
        Me.Controls.Add(Me.lblAu)
        Me.Controls.Add(Me.lblDu)
        Me.Controls.Add(Me.dtpDebut)
        Me.Controls.Add(Me.lblChargement)
        Me.Controls.Add(Me.lblAll)
        Me.Controls.Add(Me.lblPeriode)
        Me.Controls.Add(Me.lblTypePronostic)
        Me.Controls.Add(Me.cboTypePronostic)
        Me.Controls.Add(Me.btnTelecharger)
        Me.Controls.Add(Me.lblHandball)
        Me.Controls.Add(Me.lblBasketball)
        Me.Controls.Add(Me.lblHockey)
        Me.Controls.Add(Me.lblFootball)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblMarron)
        Me.Controls.Add(Me.lblVert)
        Me.Controls.Add(Me.lblViolet)
        Me.Controls.Add(Me.lblLigue)
        Me.Controls.Add(Me.lblBleu)
        Me.Controls.Add(Me.tlpParCategorie)
        Me.Controls.Add(Me.lblParCategorie)
        Me.Controls.Add(Me.tlpToutesCategories3)
        Me.Controls.Add(Me.tlpTitreParCategorie)
        Me.Controls.Add(Me.tlpToutesCategories2)
        Me.Controls.Add(Me.tlpToutesCategories1)
        Me.Controls.Add(Me.lblToutesCategories)
        Me.Controls.Add(Me.pcbAdv)
        Me.Controls.Add(Me.wbAds)
        Me.Controls.Add(Me.lblCoupeInter)
        Me.Controls.Add(Me.lblCoupeNat)
        Me.Controls.Add(Me.lblAmicaux)
        Me.Controls.Add(Me.btnFermer)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.lblStatistiques)
        Me.Controls.Add(Me.pnlTypePronostic)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmStatistiques"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "calcul-paris.example V°2"
        Me.tlpParCategorie.ResumeLayout(False)
        Me.tlpToutesCategories3.ResumeLayout(False)
        Me.tlpTitreParCategorie.ResumeLayout(False)
        Me.tlpToutesCategories2.ResumeLayout(False)
        Me.tlpToutesCategories1.ResumeLayout(False)
        Me.pnlChart.ResumeLayout(False)
        Me.pnlChart.PerformLayout()
        CType(Me.pcbAdv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTypePronostic.ResumeLayout(False)
        Me.pnlTypePronostic.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
