Partial Class frmCotes
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle101 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle102 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle103 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle104 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle105 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle106 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle107 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle111 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle108 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle109 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle110 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle112 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle113 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle114 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle115 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle116 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle117 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle118 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle119 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle120 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle121 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle122 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle123 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle124 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle125 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle126 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle127 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCotes))
        Me.dtpDateCotes = New System.Windows.Forms.DateTimePicker
        Me.lblCotes = New System.Windows.Forms.Label
        Me.dgvTitles = New System.Windows.Forms.DataGridView
        Me.col1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colAverage = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colBest = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colAveHA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colOU = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colHA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colDNBBooks = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colDC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colDNBOwn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colDCOwn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cboChoixCotes = New System.Windows.Forms.ComboBox
        Me.dgvCotes = New System.Windows.Forms.DataGridView
        Me.colSportJour = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colHeure = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colMatch = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.imgAO1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.colAO1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.imgAOX = New System.Windows.Forms.DataGridViewImageColumn
        Me.colAOX = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.imgAO2 = New System.Windows.Forms.DataGridViewImageColumn
        Me.colAO2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colSepBO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.imgBO1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.colBO1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.imgBOX = New System.Windows.Forms.DataGridViewImageColumn
        Me.colBOX = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.imgBO2 = New System.Windows.Forms.DataGridViewImageColumn
        Me.colBO2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colSepAHA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.imgAHA1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.colAHA1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.imgAHA2 = New System.Windows.Forms.DataGridViewImageColumn
        Me.colAHA2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colSepOU = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.imgO = New System.Windows.Forms.DataGridViewImageColumn
        Me.colO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.imgU = New System.Windows.Forms.DataGridViewImageColumn
        Me.colU = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colSepHA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.imgHAm = New System.Windows.Forms.DataGridViewImageColumn
        Me.colHAm = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.imgHAp = New System.Windows.Forms.DataGridViewImageColumn
        Me.colHAp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colSepDNB = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.imgDNBDom = New System.Windows.Forms.DataGridViewImageColumn
        Me.colDNBDom = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.imgDNBExt = New System.Windows.Forms.DataGridViewImageColumn
        Me.colDNBExt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colSepDC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.imgDC1X = New System.Windows.Forms.DataGridViewImageColumn
        Me.colDC1X = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.imgDCX2 = New System.Windows.Forms.DataGridViewImageColumn
        Me.colDCX2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colSepDNBO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.imgDNBODom = New System.Windows.Forms.DataGridViewImageColumn
        Me.colDNBODom = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.imgDNBOExt = New System.Windows.Forms.DataGridViewImageColumn
        Me.colDNBOExt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colSepDCO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.imgDCO1X = New System.Windows.Forms.DataGridViewImageColumn
        Me.colDCO1X = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.imgDCOX2 = New System.Windows.Forms.DataGridViewImageColumn
        Me.colDCOX2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cboHoraire = New System.Windows.Forms.ComboBox
        Me.lblChargement = New System.Windows.Forms.Label
        Me.tmr = New System.Windows.Forms.Timer(Me.components)
        Me.lblNbMatchs = New System.Windows.Forms.Label
        Me.tmrSurebet = New System.Windows.Forms.Timer(Me.components)
        Me.lbl01h = New System.Windows.Forms.Label
        Me.lbl06h = New System.Windows.Forms.Label
        Me.lbl12h = New System.Windows.Forms.Label
        Me.lbl18h = New System.Windows.Forms.Label
        Me.lbl00h = New System.Windows.Forms.Label
        Me.rbtFR = New System.Windows.Forms.RadioButton
        Me.rbtINT = New System.Windows.Forms.RadioButton
        Me.lblRM = New System.Windows.Forms.Label
        Me.bgw = New System.ComponentModel.BackgroundWorker
        Me.tmrRM = New System.Windows.Forms.Timer(Me.components)
        Me.lblTranche = New System.Windows.Forms.Label
        Me.lblPrinoNex = New System.Windows.Forms.Label
        Me.lblPariComposé = New System.Windows.Forms.Label
        Me.lblDNBOwn = New System.Windows.Forms.Label
        Me.lblDCOwn = New System.Windows.Forms.Label
        Me.pnlFooter = New System.Windows.Forms.Panel
        Me.lbl5 = New System.Windows.Forms.Label
        Me.lbl4 = New System.Windows.Forms.Label
        Me.wbAds2 = New System.Windows.Forms.WebBrowser
        Me.wbAds1 = New System.Windows.Forms.WebBrowser
        Me.lblTitreAHA = New System.Windows.Forms.Label
        Me.pcbAdv2 = New System.Windows.Forms.PictureBox
        Me.pcbAdv1 = New System.Windows.Forms.PictureBox
        Me.pcbLogoGartatro = New System.Windows.Forms.PictureBox
        Me.btnTelecharger = New System.Windows.Forms.Button
        Me.btnFermer = New System.Windows.Forms.Button
        Me.lblHandball = New System.Windows.Forms.Label
        Me.lblBasketball = New System.Windows.Forms.Label
        Me.lblHockey = New System.Windows.Forms.Label
        Me.lblFootball = New System.Windows.Forms.Label
        Me.btnHelp = New System.Windows.Forms.Button
        Me.btnExportExcel = New System.Windows.Forms.Button
        CType(Me.dgvTitles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvCotes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFooter.SuspendLayout()
        CType(Me.pcbAdv2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbAdv1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbLogoGartatro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtpDateCotes
        '
        Me.dtpDateCotes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpDateCotes.CalendarMonthBackground = System.Drawing.Color.RoyalBlue
        Me.dtpDateCotes.Location = New System.Drawing.Point(872, 41)
        Me.dtpDateCotes.Name = "dtpDateCotes"
        Me.dtpDateCotes.Size = New System.Drawing.Size(200, 20)
        Me.dtpDateCotes.TabIndex = 0
        Me.dtpDateCotes.Value = New Date(1753, 1, 1, 0, 0, 0, 0)
        '
        'lblCotes
        '
        Me.lblCotes.AutoSize = True
        Me.lblCotes.Font = New System.Drawing.Font("Agency FB", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCotes.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblCotes.Location = New System.Drawing.Point(221, 55)
        Me.lblCotes.Name = "lblCotes"
        Me.lblCotes.Size = New System.Drawing.Size(180, 42)
        Me.lblCotes.TabIndex = 3
        Me.lblCotes.Text = "Cotes du Jour"
        '
        'dgvTitles
        '
        Me.dgvTitles.AllowUserToAddRows = False
        Me.dgvTitles.AllowUserToDeleteRows = False
        Me.dgvTitles.AllowUserToResizeColumns = False
        Me.dgvTitles.AllowUserToResizeRows = False
        Me.dgvTitles.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.dgvTitles.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.dgvTitles.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle101.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle101.BackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle101.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle101.ForeColor = System.Drawing.SystemColors.ControlLightLight
        DataGridViewCellStyle101.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle101.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.dgvTitles.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle101
        Me.dgvTitles.ColumnHeadersHeight = 46
        Me.dgvTitles.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvTitles.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col1, Me.colAverage, Me.colBest, Me.colAveHA, Me.colOU, Me.colHA, Me.colDNBBooks, Me.colDC, Me.colDNBOwn, Me.colDCOwn})
        Me.dgvTitles.EnableHeadersVisualStyles = False
        Me.dgvTitles.Location = New System.Drawing.Point(54, 168)
        Me.dgvTitles.MultiSelect = False
        Me.dgvTitles.Name = "dgvTitles"
        Me.dgvTitles.ReadOnly = True
        Me.dgvTitles.RowHeadersVisible = False
        Me.dgvTitles.Size = New System.Drawing.Size(984, 49)
        Me.dgvTitles.TabIndex = 5
        Me.dgvTitles.TabStop = False
        '
        'col1
        '
        DataGridViewCellStyle102.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.col1.DefaultCellStyle = DataGridViewCellStyle102
        Me.col1.HeaderText = ""
        Me.col1.Name = "col1"
        Me.col1.ReadOnly = True
        Me.col1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.col1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.col1.Width = 300
        '
        'colAverage
        '
        DataGridViewCellStyle103.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colAverage.DefaultCellStyle = DataGridViewCellStyle103
        Me.colAverage.HeaderText = "Cotes moyennes"
        Me.colAverage.Name = "colAverage"
        Me.colAverage.ReadOnly = True
        Me.colAverage.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colAverage.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colAverage.ToolTipText = "Ajouter à mes sélections"
        Me.colAverage.Width = 115
        '
        'colBest
        '
        DataGridViewCellStyle104.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colBest.DefaultCellStyle = DataGridViewCellStyle104
        Me.colBest.HeaderText = "Meilleure cote"
        Me.colBest.Name = "colBest"
        Me.colBest.ReadOnly = True
        Me.colBest.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colBest.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colBest.ToolTipText = "Meilleure cote"
        Me.colBest.Width = 116
        '
        'colAveHA
        '
        Me.colAveHA.HeaderText = "Cotes moyennes H/A"
        Me.colAveHA.Name = "colAveHA"
        Me.colAveHA.ReadOnly = True
        Me.colAveHA.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colAveHA.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colAveHA.ToolTipText = "Cotes moyennes Home/Away"
        Me.colAveHA.Visible = False
        Me.colAveHA.Width = 128
        '
        'colOU
        '
        Me.colOU.HeaderText = "Buts"
        Me.colOU.Name = "colOU"
        Me.colOU.ReadOnly = True
        Me.colOU.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colOU.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colOU.ToolTipText = "Buts"
        Me.colOU.Width = 78
        '
        'colHA
        '
        Me.colHA.HeaderText = "Handicap Asian"
        Me.colHA.Name = "colHA"
        Me.colHA.ReadOnly = True
        Me.colHA.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colHA.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colHA.ToolTipText = "Handicap Asian -1/2"
        Me.colHA.Visible = False
        Me.colHA.Width = 108
        '
        'colDNBBooks
        '
        Me.colDNBBooks.HeaderText = "Draw No Bet"
        Me.colDNBBooks.Name = "colDNBBooks"
        Me.colDNBBooks.ReadOnly = True
        Me.colDNBBooks.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colDNBBooks.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colDNBBooks.ToolTipText = "Draw No Bet"
        Me.colDNBBooks.Visible = False
        Me.colDNBBooks.Width = 90
        '
        'colDC
        '
        Me.colDC.HeaderText = "Double Chance"
        Me.colDC.Name = "colDC"
        Me.colDC.ReadOnly = True
        Me.colDC.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colDC.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colDC.ToolTipText = "Double Chance"
        Me.colDC.Visible = False
        Me.colDC.Width = 98
        '
        'colDNBOwn
        '
        Me.colDNBOwn.HeaderText = "Avec retour sur mise si résultat X"
        Me.colDNBOwn.Name = "colDNBOwn"
        Me.colDNBOwn.ReadOnly = True
        Me.colDNBOwn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colDNBOwn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colDNBOwn.ToolTipText = "Avec retour sur mise si résultat X"
        Me.colDNBOwn.Width = 212
        '
        'colDCOwn
        '
        Me.colDCOwn.HeaderText = "Double Chance"
        Me.colDCOwn.Name = "colDCOwn"
        Me.colDCOwn.ReadOnly = True
        Me.colDCOwn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colDCOwn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colDCOwn.ToolTipText = "Double Chance. Cliquez sur la Cote pour voir la répartition de mises selon toutes" & _
            " les positions possibles."
        Me.colDCOwn.Width = 144
        '
        'cboChoixCotes
        '
        Me.cboChoixCotes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboChoixCotes.FormattingEnabled = True
        Me.cboChoixCotes.Items.AddRange(New Object() {"Football", "Hockey", "Basketball", "Handball"})
        Me.cboChoixCotes.Location = New System.Drawing.Point(271, 14)
        Me.cboChoixCotes.Name = "cboChoixCotes"
        Me.cboChoixCotes.Size = New System.Drawing.Size(112, 21)
        Me.cboChoixCotes.TabIndex = 10
        Me.cboChoixCotes.Visible = False
        '
        'dgvCotes
        '
        Me.dgvCotes.AllowUserToAddRows = False
        Me.dgvCotes.AllowUserToDeleteRows = False
        Me.dgvCotes.AllowUserToResizeColumns = False
        Me.dgvCotes.AllowUserToResizeRows = False
        Me.dgvCotes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgvCotes.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.dgvCotes.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle105.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle105.BackColor = System.Drawing.SystemColors.ControlLight
        DataGridViewCellStyle105.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle105.ForeColor = System.Drawing.SystemColors.ControlLightLight
        DataGridViewCellStyle105.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle105.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle105.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvCotes.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle105
        Me.dgvCotes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvCotes.ColumnHeadersVisible = False
        Me.dgvCotes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colSportJour, Me.colHeure, Me.colMatch, Me.imgAO1, Me.colAO1, Me.imgAOX, Me.colAOX, Me.imgAO2, Me.colAO2, Me.colSepBO, Me.imgBO1, Me.colBO1, Me.imgBOX, Me.colBOX, Me.imgBO2, Me.colBO2, Me.colSepAHA, Me.imgAHA1, Me.colAHA1, Me.imgAHA2, Me.colAHA2, Me.colSepOU, Me.imgO, Me.colO, Me.imgU, Me.colU, Me.colSepHA, Me.imgHAm, Me.colHAm, Me.imgHAp, Me.colHAp, Me.colSepDNB, Me.imgDNBDom, Me.colDNBDom, Me.imgDNBExt, Me.colDNBExt, Me.colSepDC, Me.imgDC1X, Me.colDC1X, Me.imgDCX2, Me.colDCX2, Me.colSepDNBO, Me.imgDNBODom, Me.colDNBODom, Me.imgDNBOExt, Me.colDNBOExt, Me.colSepDCO, Me.imgDCO1X, Me.colDCO1X, Me.imgDCOX2, Me.colDCOX2})
        Me.dgvCotes.EnableHeadersVisualStyles = False
        Me.dgvCotes.Location = New System.Drawing.Point(54, 215)
        Me.dgvCotes.MultiSelect = False
        Me.dgvCotes.Name = "dgvCotes"
        Me.dgvCotes.ReadOnly = True
        Me.dgvCotes.RowHeadersVisible = False
        Me.dgvCotes.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.dgvCotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvCotes.Size = New System.Drawing.Size(984, 484)
        Me.dgvCotes.TabIndex = 11
        Me.dgvCotes.TabStop = False
        '
        'colSportJour
        '
        Me.colSportJour.HeaderText = ""
        Me.colSportJour.Name = "colSportJour"
        Me.colSportJour.ReadOnly = True
        Me.colSportJour.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colSportJour.Visible = False
        Me.colSportJour.Width = 80
        '
        'colHeure
        '
        DataGridViewCellStyle106.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.colHeure.DefaultCellStyle = DataGridViewCellStyle106
        Me.colHeure.HeaderText = "Heure"
        Me.colHeure.Name = "colHeure"
        Me.colHeure.ReadOnly = True
        Me.colHeure.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colHeure.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colHeure.Width = 40
        '
        'colMatch
        '
        DataGridViewCellStyle107.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.colMatch.DefaultCellStyle = DataGridViewCellStyle107
        Me.colMatch.HeaderText = "Match"
        Me.colMatch.Name = "colMatch"
        Me.colMatch.ReadOnly = True
        Me.colMatch.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colMatch.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colMatch.Width = 260
        '
        'imgAO1
        '
        Me.imgAO1.HeaderText = ""
        Me.imgAO1.Name = "imgAO1"
        Me.imgAO1.ReadOnly = True
        Me.imgAO1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.imgAO1.Width = 8
        '
        'colAO1
        '
        DataGridViewCellStyle111.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colAO1.DefaultCellStyle = DataGridViewCellStyle111
        Me.colAO1.HeaderText = "1"
        Me.colAO1.Name = "colAO1"
        Me.colAO1.ReadOnly = True
        Me.colAO1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colAO1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colAO1.Width = 30
        '
        'imgAOX
        '
        Me.imgAOX.HeaderText = ""
        Me.imgAOX.Name = "imgAOX"
        Me.imgAOX.ReadOnly = True
        Me.imgAOX.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.imgAOX.Width = 8
        '
        'colAOX
        '
        DataGridViewCellStyle108.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colAOX.DefaultCellStyle = DataGridViewCellStyle108
        Me.colAOX.HeaderText = "X"
        Me.colAOX.Name = "colAOX"
        Me.colAOX.ReadOnly = True
        Me.colAOX.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colAOX.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colAOX.Width = 30
        '
        'imgAO2
        '
        Me.imgAO2.HeaderText = ""
        Me.imgAO2.Name = "imgAO2"
        Me.imgAO2.ReadOnly = True
        Me.imgAO2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.imgAO2.Width = 8
        '
        'colAO2
        '
        DataGridViewCellStyle109.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colAO2.DefaultCellStyle = DataGridViewCellStyle109
        Me.colAO2.HeaderText = "2"
        Me.colAO2.Name = "colAO2"
        Me.colAO2.ReadOnly = True
        Me.colAO2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colAO2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colAO2.Width = 30
        '
        'colSepBO
        '
        Me.colSepBO.HeaderText = ""
        Me.colSepBO.MinimumWidth = 2
        Me.colSepBO.Name = "colSepBO"
        Me.colSepBO.ReadOnly = True
        Me.colSepBO.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colSepBO.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colSepBO.Width = 2
        '
        'imgBO1
        '
        Me.imgBO1.HeaderText = ""
        Me.imgBO1.Name = "imgBO1"
        Me.imgBO1.ReadOnly = True
        Me.imgBO1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.imgBO1.Width = 8
        '
        'colBO1
        '
        DataGridViewCellStyle110.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colBO1.DefaultCellStyle = DataGridViewCellStyle110
        Me.colBO1.HeaderText = "1"
        Me.colBO1.Name = "colBO1"
        Me.colBO1.ReadOnly = True
        Me.colBO1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colBO1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colBO1.Width = 30
        '
        'imgBOX
        '
        Me.imgBOX.HeaderText = ""
        Me.imgBOX.Name = "imgBOX"
        Me.imgBOX.ReadOnly = True
        Me.imgBOX.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.imgBOX.Width = 8
        '
        'colBOX
        '
        DataGridViewCellStyle112.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colBOX.DefaultCellStyle = DataGridViewCellStyle112
        Me.colBOX.HeaderText = "X"
        Me.colBOX.Name = "colBOX"
        Me.colBOX.ReadOnly = True
        Me.colBOX.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colBOX.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colBOX.Width = 30
        '
        'imgBO2
        '
        Me.imgBO2.HeaderText = ""
        Me.imgBO2.Name = "imgBO2"
        Me.imgBO2.ReadOnly = True
        Me.imgBO2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.imgBO2.Width = 8
        '
        'colBO2
        '
        DataGridViewCellStyle113.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colBO2.DefaultCellStyle = DataGridViewCellStyle113
        Me.colBO2.HeaderText = "2"
        Me.colBO2.Name = "colBO2"
        Me.colBO2.ReadOnly = True
        Me.colBO2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colBO2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colBO2.Width = 30
        '
        'colSepAHA
        '
        Me.colSepAHA.HeaderText = ""
        Me.colSepAHA.MinimumWidth = 2
        Me.colSepAHA.Name = "colSepAHA"
        Me.colSepAHA.ReadOnly = True
        Me.colSepAHA.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colSepAHA.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colSepAHA.Visible = False
        Me.colSepAHA.Width = 2
        '
        'imgAHA1
        '
        Me.imgAHA1.HeaderText = ""
        Me.imgAHA1.Name = "imgAHA1"
        Me.imgAHA1.ReadOnly = True
        Me.imgAHA1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.imgAHA1.Visible = False
        Me.imgAHA1.Width = 8
        '
        'colAHA1
        '
        DataGridViewCellStyle114.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colAHA1.DefaultCellStyle = DataGridViewCellStyle114
        Me.colAHA1.HeaderText = "H"
        Me.colAHA1.Name = "colAHA1"
        Me.colAHA1.ReadOnly = True
        Me.colAHA1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colAHA1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colAHA1.Visible = False
        Me.colAHA1.Width = 55
        '
        'imgAHA2
        '
        Me.imgAHA2.HeaderText = ""
        Me.imgAHA2.Name = "imgAHA2"
        Me.imgAHA2.ReadOnly = True
        Me.imgAHA2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.imgAHA2.Visible = False
        Me.imgAHA2.Width = 8
        '
        'colAHA2
        '
        DataGridViewCellStyle115.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colAHA2.DefaultCellStyle = DataGridViewCellStyle115
        Me.colAHA2.HeaderText = "A"
        Me.colAHA2.Name = "colAHA2"
        Me.colAHA2.ReadOnly = True
        Me.colAHA2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colAHA2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colAHA2.Visible = False
        Me.colAHA2.Width = 55
        '
        'colSepOU
        '
        Me.colSepOU.HeaderText = ""
        Me.colSepOU.MinimumWidth = 2
        Me.colSepOU.Name = "colSepOU"
        Me.colSepOU.ReadOnly = True
        Me.colSepOU.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colSepOU.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colSepOU.Width = 2
        '
        'imgO
        '
        Me.imgO.HeaderText = ""
        Me.imgO.Name = "imgO"
        Me.imgO.ReadOnly = True
        Me.imgO.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.imgO.Width = 8
        '
        'colO
        '
        DataGridViewCellStyle116.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colO.DefaultCellStyle = DataGridViewCellStyle116
        Me.colO.HeaderText = "2.5"
        Me.colO.Name = "colO"
        Me.colO.ReadOnly = True
        Me.colO.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colO.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colO.Width = 30
        '
        'imgU
        '
        Me.imgU.HeaderText = ""
        Me.imgU.Name = "imgU"
        Me.imgU.ReadOnly = True
        Me.imgU.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.imgU.Width = 8
        '
        'colU
        '
        DataGridViewCellStyle117.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colU.DefaultCellStyle = DataGridViewCellStyle117
        Me.colU.HeaderText = "2.5"
        Me.colU.Name = "colU"
        Me.colU.ReadOnly = True
        Me.colU.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colU.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colU.Width = 30
        '
        'colSepHA
        '
        Me.colSepHA.HeaderText = ""
        Me.colSepHA.MinimumWidth = 2
        Me.colSepHA.Name = "colSepHA"
        Me.colSepHA.ReadOnly = True
        Me.colSepHA.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colSepHA.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colSepHA.Width = 2
        '
        'imgHAm
        '
        Me.imgHAm.HeaderText = ""
        Me.imgHAm.Name = "imgHAm"
        Me.imgHAm.ReadOnly = True
        Me.imgHAm.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.imgHAm.Width = 8
        '
        'colHAm
        '
        DataGridViewCellStyle118.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colHAm.DefaultCellStyle = DataGridViewCellStyle118
        Me.colHAm.HeaderText = "-1/2"
        Me.colHAm.Name = "colHAm"
        Me.colHAm.ReadOnly = True
        Me.colHAm.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colHAm.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colHAm.Width = 45
        '
        'imgHAp
        '
        Me.imgHAp.HeaderText = ""
        Me.imgHAp.Name = "imgHAp"
        Me.imgHAp.ReadOnly = True
        Me.imgHAp.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.imgHAp.Width = 8
        '
        'colHAp
        '
        DataGridViewCellStyle119.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colHAp.DefaultCellStyle = DataGridViewCellStyle119
        Me.colHAp.HeaderText = "+1/2"
        Me.colHAp.Name = "colHAp"
        Me.colHAp.ReadOnly = True
        Me.colHAp.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colHAp.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colHAp.Width = 45
        '
        'colSepDNB
        '
        Me.colSepDNB.HeaderText = ""
        Me.colSepDNB.MinimumWidth = 2
        Me.colSepDNB.Name = "colSepDNB"
        Me.colSepDNB.ReadOnly = True
        Me.colSepDNB.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colSepDNB.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colSepDNB.Width = 2
        '
        'imgDNBDom
        '
        Me.imgDNBDom.HeaderText = ""
        Me.imgDNBDom.Name = "imgDNBDom"
        Me.imgDNBDom.ReadOnly = True
        Me.imgDNBDom.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.imgDNBDom.Width = 8
        '
        'colDNBDom
        '
        DataGridViewCellStyle120.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colDNBDom.DefaultCellStyle = DataGridViewCellStyle120
        Me.colDNBDom.HeaderText = "Dom"
        Me.colDNBDom.Name = "colDNBDom"
        Me.colDNBDom.ReadOnly = True
        Me.colDNBDom.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colDNBDom.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colDNBDom.Width = 36
        '
        'imgDNBExt
        '
        Me.imgDNBExt.HeaderText = ""
        Me.imgDNBExt.Name = "imgDNBExt"
        Me.imgDNBExt.ReadOnly = True
        Me.imgDNBExt.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.imgDNBExt.Width = 8
        '
        'colDNBExt
        '
        DataGridViewCellStyle121.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colDNBExt.DefaultCellStyle = DataGridViewCellStyle121
        Me.colDNBExt.HeaderText = "Ext"
        Me.colDNBExt.Name = "colDNBExt"
        Me.colDNBExt.ReadOnly = True
        Me.colDNBExt.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colDNBExt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colDNBExt.Width = 36
        '
        'colSepDC
        '
        Me.colSepDC.HeaderText = ""
        Me.colSepDC.MinimumWidth = 2
        Me.colSepDC.Name = "colSepDC"
        Me.colSepDC.ReadOnly = True
        Me.colSepDC.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colSepDC.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colSepDC.Width = 2
        '
        'imgDC1X
        '
        Me.imgDC1X.HeaderText = ""
        Me.imgDC1X.Name = "imgDC1X"
        Me.imgDC1X.ReadOnly = True
        Me.imgDC1X.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.imgDC1X.Width = 8
        '
        'colDC1X
        '
        DataGridViewCellStyle122.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colDC1X.DefaultCellStyle = DataGridViewCellStyle122
        Me.colDC1X.HeaderText = "1X"
        Me.colDC1X.Name = "colDC1X"
        Me.colDC1X.ReadOnly = True
        Me.colDC1X.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colDC1X.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colDC1X.Width = 40
        '
        'imgDCX2
        '
        Me.imgDCX2.HeaderText = ""
        Me.imgDCX2.Name = "imgDCX2"
        Me.imgDCX2.ReadOnly = True
        Me.imgDCX2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.imgDCX2.Width = 8
        '
        'colDCX2
        '
        DataGridViewCellStyle123.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colDCX2.DefaultCellStyle = DataGridViewCellStyle123
        Me.colDCX2.HeaderText = "X2"
        Me.colDCX2.Name = "colDCX2"
        Me.colDCX2.ReadOnly = True
        Me.colDCX2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colDCX2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colDCX2.Width = 40
        '
        'colSepDNBO
        '
        Me.colSepDNBO.HeaderText = ""
        Me.colSepDNBO.MinimumWidth = 2
        Me.colSepDNBO.Name = "colSepDNBO"
        Me.colSepDNBO.ReadOnly = True
        Me.colSepDNBO.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colSepDNBO.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colSepDNBO.Width = 2
        '
        'imgDNBODom
        '
        Me.imgDNBODom.HeaderText = ""
        Me.imgDNBODom.Name = "imgDNBODom"
        Me.imgDNBODom.ReadOnly = True
        Me.imgDNBODom.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.imgDNBODom.Width = 8
        '
        'colDNBODom
        '
        DataGridViewCellStyle124.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colDNBODom.DefaultCellStyle = DataGridViewCellStyle124
        Me.colDNBODom.HeaderText = "Dom"
        Me.colDNBODom.Name = "colDNBODom"
        Me.colDNBODom.ReadOnly = True
        Me.colDNBODom.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colDNBODom.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colDNBODom.Width = 97
        '
        'imgDNBOExt
        '
        Me.imgDNBOExt.HeaderText = ""
        Me.imgDNBOExt.Name = "imgDNBOExt"
        Me.imgDNBOExt.ReadOnly = True
        Me.imgDNBOExt.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.imgDNBOExt.Width = 8
        '
        'colDNBOExt
        '
        DataGridViewCellStyle125.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colDNBOExt.DefaultCellStyle = DataGridViewCellStyle125
        Me.colDNBOExt.HeaderText = "Ext"
        Me.colDNBOExt.Name = "colDNBOExt"
        Me.colDNBOExt.ReadOnly = True
        Me.colDNBOExt.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colDNBOExt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colDNBOExt.Width = 97
        '
        'colSepDCO
        '
        Me.colSepDCO.HeaderText = ""
        Me.colSepDCO.MinimumWidth = 2
        Me.colSepDCO.Name = "colSepDCO"
        Me.colSepDCO.ReadOnly = True
        Me.colSepDCO.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colSepDCO.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colSepDCO.Width = 2
        '
        'imgDCO1X
        '
        Me.imgDCO1X.HeaderText = ""
        Me.imgDCO1X.Name = "imgDCO1X"
        Me.imgDCO1X.ReadOnly = True
        Me.imgDCO1X.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.imgDCO1X.Width = 8
        '
        'colDCO1X
        '
        DataGridViewCellStyle126.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colDCO1X.DefaultCellStyle = DataGridViewCellStyle126
        Me.colDCO1X.HeaderText = "1X"
        Me.colDCO1X.Name = "colDCO1X"
        Me.colDCO1X.ReadOnly = True
        Me.colDCO1X.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colDCO1X.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colDCO1X.Width = 63
        '
        'imgDCOX2
        '
        Me.imgDCOX2.HeaderText = ""
        Me.imgDCOX2.Name = "imgDCOX2"
        Me.imgDCOX2.ReadOnly = True
        Me.imgDCOX2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.imgDCOX2.Width = 8
        '
        'colDCOX2
        '
        DataGridViewCellStyle127.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colDCOX2.DefaultCellStyle = DataGridViewCellStyle127
        Me.colDCOX2.HeaderText = "X2"
        Me.colDCOX2.Name = "colDCOX2"
        Me.colDCOX2.ReadOnly = True
        Me.colDCOX2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colDCOX2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colDCOX2.Width = 63
        '
        'cboHoraire
        '
        Me.cboHoraire.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHoraire.FormattingEnabled = True
        Me.cboHoraire.Location = New System.Drawing.Point(337, 39)
        Me.cboHoraire.Name = "cboHoraire"
        Me.cboHoraire.Size = New System.Drawing.Size(46, 21)
        Me.cboHoraire.TabIndex = 17
        Me.cboHoraire.Visible = False
        '
        'lblChargement
        '
        Me.lblChargement.AutoSize = True
        Me.lblChargement.Location = New System.Drawing.Point(474, 387)
        Me.lblChargement.Name = "lblChargement"
        Me.lblChargement.Size = New System.Drawing.Size(108, 13)
        Me.lblChargement.TabIndex = 18
        Me.lblChargement.Text = "Chargement en cours"
        Me.lblChargement.Visible = False
        '
        'tmr
        '
        Me.tmr.Interval = 350
        '
        'lblNbMatchs
        '
        Me.lblNbMatchs.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNbMatchs.AutoSize = True
        Me.lblNbMatchs.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblNbMatchs.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNbMatchs.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblNbMatchs.Location = New System.Drawing.Point(260, 186)
        Me.lblNbMatchs.Name = "lblNbMatchs"
        Me.lblNbMatchs.Size = New System.Drawing.Size(59, 13)
        Me.lblNbMatchs.TabIndex = 23
        Me.lblNbMatchs.Tag = ""
        Me.lblNbMatchs.Text = "0 matchs"
        Me.lblNbMatchs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tmrSurebet
        '
        Me.tmrSurebet.Interval = 500
        '
        'lbl01h
        '
        Me.lbl01h.Location = New System.Drawing.Point(524, 133)
        Me.lbl01h.Name = "lbl01h"
        Me.lbl01h.Size = New System.Drawing.Size(32, 13)
        Me.lbl01h.TabIndex = 24
        Me.lbl01h.Text = "1:00"
        Me.lbl01h.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl06h
        '
        Me.lbl06h.AutoSize = True
        Me.lbl06h.Location = New System.Drawing.Point(546, 110)
        Me.lbl06h.Name = "lbl06h"
        Me.lbl06h.Size = New System.Drawing.Size(28, 13)
        Me.lbl06h.TabIndex = 25
        Me.lbl06h.Text = "6:00"
        '
        'lbl12h
        '
        Me.lbl12h.Location = New System.Drawing.Point(587, 101)
        Me.lbl12h.Name = "lbl12h"
        Me.lbl12h.Size = New System.Drawing.Size(42, 13)
        Me.lbl12h.TabIndex = 26
        Me.lbl12h.Text = "12:00"
        Me.lbl12h.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl18h
        '
        Me.lbl18h.AutoSize = True
        Me.lbl18h.Location = New System.Drawing.Point(641, 110)
        Me.lbl18h.Name = "lbl18h"
        Me.lbl18h.Size = New System.Drawing.Size(34, 13)
        Me.lbl18h.TabIndex = 27
        Me.lbl18h.Text = "18:00"
        '
        'lbl00h
        '
        Me.lbl00h.AutoSize = True
        Me.lbl00h.Location = New System.Drawing.Point(659, 133)
        Me.lbl00h.Name = "lbl00h"
        Me.lbl00h.Size = New System.Drawing.Size(34, 13)
        Me.lbl00h.TabIndex = 28
        Me.lbl00h.Text = "00:00"
        '
        'rbtFR
        '
        Me.rbtFR.AutoSize = True
        Me.rbtFR.Font = New System.Drawing.Font("Agency FB", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtFR.ForeColor = System.Drawing.Color.RoyalBlue
        Me.rbtFR.Location = New System.Drawing.Point(584, 25)
        Me.rbtFR.Name = "rbtFR"
        Me.rbtFR.Size = New System.Drawing.Size(87, 29)
        Me.rbtFR.TabIndex = 35
        Me.rbtFR.TabStop = True
        Me.rbtFR.Text = "FRANCE"
        Me.rbtFR.UseVisualStyleBackColor = True
        '
        'rbtINT
        '
        Me.rbtINT.AutoSize = True
        Me.rbtINT.Font = New System.Drawing.Font("Agency FB", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtINT.ForeColor = System.Drawing.Color.RoyalBlue
        Me.rbtINT.Location = New System.Drawing.Point(584, 52)
        Me.rbtINT.Name = "rbtINT"
        Me.rbtINT.Size = New System.Drawing.Size(138, 29)
        Me.rbtINT.TabIndex = 36
        Me.rbtINT.TabStop = True
        Me.rbtINT.Text = "INTERNATIONAL"
        Me.rbtINT.UseVisualStyleBackColor = True
        '
        'lblRM
        '
        Me.lblRM.AutoSize = True
        Me.lblRM.Font = New System.Drawing.Font("Agency FB", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRM.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblRM.Location = New System.Drawing.Point(217, 80)
        Me.lblRM.Name = "lblRM"
        Me.lblRM.Size = New System.Drawing.Size(398, 42)
        Me.lblRM.TabIndex = 39
        Me.lblRM.Text = "Les Plus Fortes Cotes du Marché"
        Me.lblRM.Visible = False
        '
        'bgw
        '
        Me.bgw.WorkerSupportsCancellation = True
        '
        'tmrRM
        '
        Me.tmrRM.Interval = 250
        '
        'lblTranche
        '
        Me.lblTranche.AutoSize = True
        Me.lblTranche.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTranche.ForeColor = System.Drawing.Color.Gray
        Me.lblTranche.Location = New System.Drawing.Point(533, 147)
        Me.lblTranche.Name = "lblTranche"
        Me.lblTranche.Size = New System.Drawing.Size(153, 13)
        Me.lblTranche.TabIndex = 40
        Me.lblTranche.Text = "Cliquez sur une tranche horaire"
        '
        'lblPrinoNex
        '
        Me.lblPrinoNex.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPrinoNex.AutoSize = True
        Me.lblPrinoNex.Font = New System.Drawing.Font("Agency FB", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrinoNex.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblPrinoNex.Location = New System.Drawing.Point(713, 141)
        Me.lblPrinoNex.Name = "lblPrinoNex"
        Me.lblPrinoNex.Size = New System.Drawing.Size(302, 24)
        Me.lblPrinoNex.TabIndex = 41
        Me.lblPrinoNex.Text = "Répartitions analytiques PrinoNex"
        '
        'lblPariComposé
        '
        Me.lblPariComposé.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPariComposé.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblPariComposé.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPariComposé.ForeColor = System.Drawing.Color.Gold
        Me.lblPariComposé.Location = New System.Drawing.Point(675, 172)
        Me.lblPariComposé.Name = "lblPariComposé"
        Me.lblPariComposé.Size = New System.Drawing.Size(343, 19)
        Me.lblPariComposé.TabIndex = 48
        Me.lblPariComposé.Tag = ""
        Me.lblPariComposé.Text = "Paris Composés - Risque Modéré - Couvrez 2 signes"
        Me.lblPariComposé.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDNBOwn
        '
        Me.lblDNBOwn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDNBOwn.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblDNBOwn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDNBOwn.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lblDNBOwn.Location = New System.Drawing.Point(675, 189)
        Me.lblDNBOwn.Name = "lblDNBOwn"
        Me.lblDNBOwn.Size = New System.Drawing.Size(209, 25)
        Me.lblDNBOwn.TabIndex = 49
        Me.lblDNBOwn.Tag = ""
        Me.lblDNBOwn.Text = "Avec retour sur mise si résultat X"
        Me.lblDNBOwn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDCOwn
        '
        Me.lblDCOwn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDCOwn.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblDCOwn.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDCOwn.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.lblDCOwn.Location = New System.Drawing.Point(890, 191)
        Me.lblDCOwn.Name = "lblDCOwn"
        Me.lblDCOwn.Size = New System.Drawing.Size(128, 23)
        Me.lblDCOwn.TabIndex = 50
        Me.lblDCOwn.Tag = ""
        Me.lblDCOwn.Text = "Double Chance"
        Me.lblDCOwn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlFooter
        '
        Me.pnlFooter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlFooter.Controls.Add(Me.lbl5)
        Me.pnlFooter.Controls.Add(Me.lbl4)
        Me.pnlFooter.Controls.Add(Me.pcbAdv2)
        Me.pnlFooter.Controls.Add(Me.pcbAdv1)
        Me.pnlFooter.Controls.Add(Me.wbAds2)
        Me.pnlFooter.Controls.Add(Me.wbAds1)
        Me.pnlFooter.Location = New System.Drawing.Point(54, 699)
        Me.pnlFooter.Name = "pnlFooter"
        Me.pnlFooter.Size = New System.Drawing.Size(1018, 116)
        Me.pnlFooter.TabIndex = 51
        '
        'lbl5
        '
        Me.lbl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl5.AutoSize = True
        Me.lbl5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl5.ForeColor = System.Drawing.Color.Navy
        Me.lbl5.Location = New System.Drawing.Point(550, 12)
        Me.lbl5.Name = "lbl5"
        Me.lbl5.Size = New System.Drawing.Size(356, 14)
        Me.lbl5.TabIndex = 56
        Me.lbl5.Text = "Mes sélections : Table Cotes Moyennes, cliquer sur la cote du signe 1X2"
        '
        'lbl4
        '
        Me.lbl4.AutoSize = True
        Me.lbl4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4.ForeColor = System.Drawing.Color.Red
        Me.lbl4.Location = New System.Drawing.Point(2, 12)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(191, 14)
        Me.lbl4.TabIndex = 55
        Me.lbl4.Text = "Clignotant en rouge : Surebet éventuel"
        '
        'wbAds2
        '
        Me.wbAds2.AllowWebBrowserDrop = False
        Me.wbAds2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wbAds2.IsWebBrowserContextMenuEnabled = False
        Me.wbAds2.Location = New System.Drawing.Point(550, 39)
        Me.wbAds2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbAds2.Name = "wbAds2"
        Me.wbAds2.ScrollBarsEnabled = False
        Me.wbAds2.Size = New System.Drawing.Size(468, 60)
        Me.wbAds2.TabIndex = 51
        Me.wbAds2.TabStop = False
        Me.wbAds2.Visible = False
        Me.wbAds2.WebBrowserShortcutsEnabled = False
        '
        'wbAds1
        '
        Me.wbAds1.AllowWebBrowserDrop = False
        Me.wbAds1.IsWebBrowserContextMenuEnabled = False
        Me.wbAds1.Location = New System.Drawing.Point(0, 39)
        Me.wbAds1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbAds1.Name = "wbAds1"
        Me.wbAds1.ScrollBarsEnabled = False
        Me.wbAds1.Size = New System.Drawing.Size(468, 60)
        Me.wbAds1.TabIndex = 50
        Me.wbAds1.TabStop = False
        Me.wbAds1.Visible = False
        Me.wbAds1.WebBrowserShortcutsEnabled = False
        '
        'lblTitreAHA
        '
        Me.lblTitreAHA.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblTitreAHA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitreAHA.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblTitreAHA.Location = New System.Drawing.Point(587, 172)
        Me.lblTitreAHA.Name = "lblTitreAHA"
        Me.lblTitreAHA.Size = New System.Drawing.Size(124, 40)
        Me.lblTitreAHA.TabIndex = 52
        Me.lblTitreAHA.Text = "Cotes moyennes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Domicile - Extérieur"
        Me.lblTitreAHA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTitreAHA.Visible = False
        '
        'pcbAdv2
        '
        Me.pcbAdv2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pcbAdv2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pcbAdv2.Location = New System.Drawing.Point(550, 39)
        Me.pcbAdv2.Name = "pcbAdv2"
        Me.pcbAdv2.Size = New System.Drawing.Size(468, 60)
        Me.pcbAdv2.TabIndex = 49
        Me.pcbAdv2.TabStop = False
        '
        'pcbAdv1
        '
        Me.pcbAdv1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pcbAdv1.Location = New System.Drawing.Point(0, 39)
        Me.pcbAdv1.Name = "pcbAdv1"
        Me.pcbAdv1.Size = New System.Drawing.Size(468, 60)
        Me.pcbAdv1.TabIndex = 48
        Me.pcbAdv1.TabStop = False
        '
        'pcbLogoGartatro
        '
        Me.pcbLogoGartatro.BackgroundImage = CType(resources.GetObject("pcbLogoGartatro.BackgroundImage"), System.Drawing.Image)
        Me.pcbLogoGartatro.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pcbLogoGartatro.Location = New System.Drawing.Point(54, 14)
        Me.pcbLogoGartatro.Name = "pcbLogoGartatro"
        Me.pcbLogoGartatro.Size = New System.Drawing.Size(155, 112)
        Me.pcbLogoGartatro.TabIndex = 22
        Me.pcbLogoGartatro.TabStop = False
        '
        'btnTelecharger
        '
        Me.btnTelecharger.BackgroundImage = My.Resources.Resources.telechargement32x32
        Me.btnTelecharger.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnTelecharger.Location = New System.Drawing.Point(386, 9)
        Me.btnTelecharger.Name = "btnTelecharger"
        Me.btnTelecharger.Size = New System.Drawing.Size(32, 32)
        Me.btnTelecharger.TabIndex = 19
        Me.btnTelecharger.UseVisualStyleBackColor = False
        Me.btnTelecharger.Visible = False
        '
        'btnFermer
        '
        Me.btnFermer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFermer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFermer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnFermer.Image = My.Resources.Resources.cancel
        Me.btnFermer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFermer.Location = New System.Drawing.Point(976, 85)
        Me.btnFermer.Name = "btnFermer"
        Me.btnFermer.Size = New System.Drawing.Size(96, 32)
        Me.btnFermer.TabIndex = 12
        Me.btnFermer.Text = " Fermer"
        Me.btnFermer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFermer.UseVisualStyleBackColor = False
        '
        'lblHandball
        '
        Me.lblHandball.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblHandball.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHandball.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHandball.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblHandball.Image = My.Resources.Resources.telechargement20x20
        Me.lblHandball.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblHandball.Location = New System.Drawing.Point(393, 138)
        Me.lblHandball.Name = "lblHandball"
        Me.lblHandball.Size = New System.Drawing.Size(112, 22)
        Me.lblHandball.TabIndex = 9
        Me.lblHandball.Tag = "Handball"
        Me.lblHandball.Text = "HANDBALL      "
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
        Me.lblBasketball.Location = New System.Drawing.Point(280, 138)
        Me.lblBasketball.Name = "lblBasketball"
        Me.lblBasketball.Size = New System.Drawing.Size(112, 22)
        Me.lblBasketball.TabIndex = 8
        Me.lblBasketball.Tag = "Basketball"
        Me.lblBasketball.Text = "BASKETBALL      "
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
        Me.lblHockey.Location = New System.Drawing.Point(167, 138)
        Me.lblHockey.Name = "lblHockey"
        Me.lblHockey.Size = New System.Drawing.Size(112, 22)
        Me.lblHockey.TabIndex = 7
        Me.lblHockey.Tag = "Hockey"
        Me.lblHockey.Text = "HOCKEY      "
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
        Me.lblFootball.Location = New System.Drawing.Point(54, 138)
        Me.lblFootball.Name = "lblFootball"
        Me.lblFootball.Size = New System.Drawing.Size(112, 22)
        Me.lblFootball.TabIndex = 6
        Me.lblFootball.Tag = "Football"
        Me.lblFootball.Text = "FOOTBALL      "
        Me.lblFootball.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnHelp
        '
        Me.btnHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnHelp.Image = CType(resources.GetObject("btnHelp.Image"), System.Drawing.Image)
        Me.btnHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHelp.Location = New System.Drawing.Point(872, 85)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(96, 32)
        Me.btnHelp.TabIndex = 3
        Me.btnHelp.Tag = "Cotes|cotes"
        Me.btnHelp.Text = "Aide"
        Me.btnHelp.UseVisualStyleBackColor = False
        '
        'btnExportExcel
        '
        Me.btnExportExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportExcel.BackgroundImage = CType(resources.GetObject("btnExportExcel.BackgroundImage"), System.Drawing.Image)
        Me.btnExportExcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnExportExcel.Location = New System.Drawing.Point(807, 77)
        Me.btnExportExcel.Name = "btnExportExcel"
        Me.btnExportExcel.Size = New System.Drawing.Size(48, 48)
        Me.btnExportExcel.TabIndex = 2
        Me.btnExportExcel.UseVisualStyleBackColor = True
        '
        'frmCotes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(1096, 816)
        Me.Controls.Add(Me.lblChargement)
        Me.Controls.Add(Me.lblTitreAHA)
        Me.Controls.Add(Me.pnlFooter)
        Me.Controls.Add(Me.lblDCOwn)
        Me.Controls.Add(Me.lblDNBOwn)
        Me.Controls.Add(Me.lblPariComposé)
        Me.Controls.Add(Me.lblTranche)
        Me.Controls.Add(Me.lblRM)
        Me.Controls.Add(Me.rbtINT)
        Me.Controls.Add(Me.rbtFR)
        Me.Controls.Add(Me.lbl00h)
        Me.Controls.Add(Me.lbl18h)
        Me.Controls.Add(Me.lbl12h)
        Me.Controls.Add(Me.lbl06h)
        Me.Controls.Add(Me.lbl01h)
        Me.Controls.Add(Me.lblNbMatchs)
        Me.Controls.Add(Me.pcbLogoGartatro)
        Me.Controls.Add(Me.btnTelecharger)
        Me.Controls.Add(Me.cboHoraire)
        Me.Controls.Add(Me.btnFermer)
        Me.Controls.Add(Me.dgvCotes)
        Me.Controls.Add(Me.cboChoixCotes)
        Me.Controls.Add(Me.lblHandball)
        Me.Controls.Add(Me.lblBasketball)
        Me.Controls.Add(Me.lblHockey)
        Me.Controls.Add(Me.lblFootball)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.dgvTitles)
        Me.Controls.Add(Me.btnExportExcel)
        Me.Controls.Add(Me.lblCotes)
        Me.Controls.Add(Me.dtpDateCotes)
        Me.Controls.Add(Me.lblPrinoNex)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmCotes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PrinoNex.example V°2"
        CType(Me.dgvTitles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvCotes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFooter.ResumeLayout(False)
        Me.pnlFooter.PerformLayout()
        CType(Me.pcbAdv2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbAdv1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbLogoGartatro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
