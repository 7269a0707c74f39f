<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPronostics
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPronostics))
        Me.dtpDatePronostics = New System.Windows.Forms.DateTimePicker
        Me.lblPronostics = New System.Windows.Forms.Label
        Me.dgvPronostics = New System.Windows.Forms.DataGridView
        Me.colSport = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colJour = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colHeure = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colLigue = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colMatch = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colCote = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colPronostic = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colBookmaker = New System.Windows.Forms.DataGridViewLinkColumn
        Me.colCategorie = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblFootball = New System.Windows.Forms.Label
        Me.lblHockey = New System.Windows.Forms.Label
        Me.lblBasketball = New System.Windows.Forms.Label
        Me.lblHandball = New System.Windows.Forms.Label
        Me.lblChargement = New System.Windows.Forms.Label
        Me.btnExportExcel = New System.Windows.Forms.Button
        Me.tmr = New System.Windows.Forms.Timer(Me.components)
        Me.lblNbPronostics = New System.Windows.Forms.Label
        Me.cboTypePronostic = New System.Windows.Forms.ComboBox
        Me.btnStatistiques = New System.Windows.Forms.Button
        Me.bgw = New System.ComponentModel.BackgroundWorker
        Me.tmrRM = New System.Windows.Forms.Timer(Me.components)
        Me.lblRM = New System.Windows.Forms.Label
        Me.rbtFR = New System.Windows.Forms.RadioButton
        Me.rbtINT = New System.Windows.Forms.RadioButton
        Me.pnlFooter = New System.Windows.Forms.Panel
        Me.lblReussite = New System.Windows.Forms.Label
        Me.lblClick = New System.Windows.Forms.Label
        Me.btnResultats = New System.Windows.Forms.Button
        Me.pcbAdv = New System.Windows.Forms.PictureBox
        Me.btnFermer = New System.Windows.Forms.Button
        Me.btnHelp = New System.Windows.Forms.Button
        Me.wbAds = New System.Windows.Forms.WebBrowser
        CType(Me.dgvPronostics, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFooter.SuspendLayout()
        CType(Me.pcbAdv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtpDatePronostics
        '
        Me.dtpDatePronostics.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpDatePronostics.CalendarMonthBackground = System.Drawing.Color.RoyalBlue
        Me.dtpDatePronostics.Location = New System.Drawing.Point(509, 11)
        Me.dtpDatePronostics.Name = "dtpDatePronostics"
        Me.dtpDatePronostics.Size = New System.Drawing.Size(200, 20)
        Me.dtpDatePronostics.TabIndex = 0
        Me.dtpDatePronostics.Value = New Date(1753, 1, 1, 0, 0, 0, 0)
        '
        'lblPronostics
        '
        Me.lblPronostics.AutoSize = True
        Me.lblPronostics.Font = New System.Drawing.Font("Agency FB", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPronostics.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblPronostics.Location = New System.Drawing.Point(27, 4)
        Me.lblPronostics.Name = "lblPronostics"
        Me.lblPronostics.Size = New System.Drawing.Size(168, 32)
        Me.lblPronostics.TabIndex = 3
        Me.lblPronostics.Text = "Pronostics Index"
        '
        'dgvPronostics
        '
        Me.dgvPronostics.AllowUserToAddRows = False
        Me.dgvPronostics.AllowUserToDeleteRows = False
        Me.dgvPronostics.AllowUserToResizeColumns = False
        Me.dgvPronostics.AllowUserToResizeRows = False
        Me.dgvPronostics.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dgvPronostics.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.dgvPronostics.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.dgvPronostics.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvPronostics.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvPronostics.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colSport, Me.colJour, Me.colHeure, Me.colLigue, Me.colMatch, Me.colCote, Me.colPronostic, Me.colBookmaker, Me.colCategorie})
        Me.dgvPronostics.EnableHeadersVisualStyles = False
        Me.dgvPronostics.Location = New System.Drawing.Point(27, 100)
        Me.dgvPronostics.MultiSelect = False
        Me.dgvPronostics.Name = "dgvPronostics"
        Me.dgvPronostics.ReadOnly = True
        Me.dgvPronostics.RowHeadersVisible = False
        Me.dgvPronostics.Size = New System.Drawing.Size(735, 206)
        Me.dgvPronostics.TabIndex = 5
        Me.dgvPronostics.TabStop = False
        '
        'colSport
        '
        Me.colSport.HeaderText = "Sport"
        Me.colSport.Name = "colSport"
        Me.colSport.ReadOnly = True
        Me.colSport.Visible = False
        Me.colSport.Width = 64
        '
        'colJour
        '
        Me.colJour.HeaderText = "Jour"
        Me.colJour.Name = "colJour"
        Me.colJour.ReadOnly = True
        Me.colJour.Visible = False
        Me.colJour.Width = 45
        '
        'colHeure
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colHeure.DefaultCellStyle = DataGridViewCellStyle2
        Me.colHeure.HeaderText = "Heure"
        Me.colHeure.Name = "colHeure"
        Me.colHeure.ReadOnly = True
        Me.colHeure.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colHeure.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colHeure.Width = 54
        '
        'colLigue
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colLigue.DefaultCellStyle = DataGridViewCellStyle4
        Me.colLigue.HeaderText = "Ligue"
        Me.colLigue.Name = "colLigue"
        Me.colLigue.ReadOnly = True
        Me.colLigue.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colLigue.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colLigue.Width = 64
        '
        'colMatch
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colMatch.DefaultCellStyle = DataGridViewCellStyle3
        Me.colMatch.HeaderText = "Match"
        Me.colMatch.Name = "colMatch"
        Me.colMatch.ReadOnly = True
        Me.colMatch.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colMatch.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colMatch.Width = 256
        '
        'colCote
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colCote.DefaultCellStyle = DataGridViewCellStyle5
        Me.colCote.HeaderText = "Cote"
        Me.colCote.Name = "colCote"
        Me.colCote.ReadOnly = True
        Me.colCote.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colCote.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colCote.Width = 54
        '
        'colPronostic
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colPronostic.DefaultCellStyle = DataGridViewCellStyle6
        Me.colPronostic.HeaderText = "Pronostic"
        Me.colPronostic.Name = "colPronostic"
        Me.colPronostic.ReadOnly = True
        Me.colPronostic.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colPronostic.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colPronostic.Width = 113
        '
        'colBookmaker
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colBookmaker.DefaultCellStyle = DataGridViewCellStyle7
        Me.colBookmaker.HeaderText = "Bookmaker"
        Me.colBookmaker.Name = "colBookmaker"
        Me.colBookmaker.ReadOnly = True
        Me.colBookmaker.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colBookmaker.ToolTipText = "colBookmaker"
        '
        'colCategorie
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colCategorie.DefaultCellStyle = DataGridViewCellStyle8
        Me.colCategorie.HeaderText = "Catégorie"
        Me.colCategorie.Name = "colCategorie"
        Me.colCategorie.ReadOnly = True
        Me.colCategorie.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colCategorie.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colCategorie.Width = 74
        '
        'lblFootball
        '
        Me.lblFootball.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblFootball.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFootball.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFootball.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblFootball.Image = Global.PrinoNex.My.Resources.Resources.telechargement20x20
        Me.lblFootball.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblFootball.Location = New System.Drawing.Point(29, 48)
        Me.lblFootball.Name = "lblFootball"
        Me.lblFootball.Size = New System.Drawing.Size(112, 22)
        Me.lblFootball.TabIndex = 6
        Me.lblFootball.Tag = "Football"
        Me.lblFootball.Text = "FOOTBALL"
        Me.lblFootball.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHockey
        '
        Me.lblHockey.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblHockey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHockey.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHockey.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblHockey.Image = Global.PrinoNex.My.Resources.Resources.telechargement20x20
        Me.lblHockey.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblHockey.Location = New System.Drawing.Point(142, 48)
        Me.lblHockey.Name = "lblHockey"
        Me.lblHockey.Size = New System.Drawing.Size(112, 22)
        Me.lblHockey.TabIndex = 7
        Me.lblHockey.Tag = "Hockey"
        Me.lblHockey.Text = "HOCKEY"
        Me.lblHockey.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBasketball
        '
        Me.lblBasketball.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblBasketball.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBasketball.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBasketball.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblBasketball.Image = Global.PrinoNex.My.Resources.Resources.telechargement20x20
        Me.lblBasketball.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblBasketball.Location = New System.Drawing.Point(255, 48)
        Me.lblBasketball.Name = "lblBasketball"
        Me.lblBasketball.Size = New System.Drawing.Size(112, 22)
        Me.lblBasketball.TabIndex = 8
        Me.lblBasketball.Tag = "Basketball"
        Me.lblBasketball.Text = "BASKETBALL"
        Me.lblBasketball.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHandball
        '
        Me.lblHandball.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblHandball.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHandball.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHandball.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblHandball.Image = Global.PrinoNex.My.Resources.Resources.telechargement20x20
        Me.lblHandball.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblHandball.Location = New System.Drawing.Point(368, 48)
        Me.lblHandball.Name = "lblHandball"
        Me.lblHandball.Size = New System.Drawing.Size(112, 22)
        Me.lblHandball.TabIndex = 9
        Me.lblHandball.Tag = "Handball"
        Me.lblHandball.Text = "HANDBALL"
        Me.lblHandball.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblChargement
        '
        Me.lblChargement.AutoSize = True
        Me.lblChargement.Location = New System.Drawing.Point(232, 77)
        Me.lblChargement.Name = "lblChargement"
        Me.lblChargement.Size = New System.Drawing.Size(108, 13)
        Me.lblChargement.TabIndex = 18
        Me.lblChargement.Text = "Chargement en cours"
        Me.lblChargement.Visible = False
        '
        'btnExportExcel
        '
        Me.btnExportExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportExcel.BackgroundImage = CType(resources.GetObject("btnExportExcel.BackgroundImage"), System.Drawing.Image)
        Me.btnExportExcel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnExportExcel.Location = New System.Drawing.Point(675, 38)
        Me.btnExportExcel.Name = "btnExportExcel"
        Me.btnExportExcel.Size = New System.Drawing.Size(40, 40)
        Me.btnExportExcel.TabIndex = 2
        Me.btnExportExcel.UseVisualStyleBackColor = True
        '
        'tmr
        '
        Me.tmr.Interval = 350
        '
        'lblNbPronostics
        '
        Me.lblNbPronostics.AutoSize = True
        Me.lblNbPronostics.Location = New System.Drawing.Point(37, 78)
        Me.lblNbPronostics.Name = "lblNbPronostics"
        Me.lblNbPronostics.Size = New System.Drawing.Size(76, 13)
        Me.lblNbPronostics.TabIndex = 21
        Me.lblNbPronostics.Text = "100 pronostics"
        Me.lblNbPronostics.Visible = False
        '
        'cboTypePronostic
        '
        Me.cboTypePronostic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboTypePronostic.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTypePronostic.FormattingEnabled = True
        Me.cboTypePronostic.Items.AddRange(New Object() {"Gagnant ou Retour sur Mise", "Double Chance", "Index"})
        Me.cboTypePronostic.Location = New System.Drawing.Point(507, 48)
        Me.cboTypePronostic.Name = "cboTypePronostic"
        Me.cboTypePronostic.Size = New System.Drawing.Size(160, 21)
        Me.cboTypePronostic.TabIndex = 0
        '
        'btnStatistiques
        '
        Me.btnStatistiques.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStatistiques.BackgroundImage = Global.PrinoNex.My.Resources.Resources.stats
        Me.btnStatistiques.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnStatistiques.Location = New System.Drawing.Point(719, 26)
        Me.btnStatistiques.Name = "btnStatistiques"
        Me.btnStatistiques.Size = New System.Drawing.Size(64, 64)
        Me.btnStatistiques.TabIndex = 23
        Me.btnStatistiques.UseVisualStyleBackColor = True
        '
        'bgw
        '
        Me.bgw.WorkerSupportsCancellation = True
        '
        'tmrRM
        '
        Me.tmrRM.Interval = 250
        '
        'lblRM
        '
        Me.lblRM.AutoSize = True
        Me.lblRM.Font = New System.Drawing.Font("Agency FB", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRM.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblRM.Location = New System.Drawing.Point(24, 44)
        Me.lblRM.Name = "lblRM"
        Me.lblRM.Size = New System.Drawing.Size(114, 32)
        Me.lblRM.TabIndex = 24
        Me.lblRM.Text = "Pronostics"
        Me.lblRM.Visible = False
        '
        'rbtFR
        '
        Me.rbtFR.AutoSize = True
        Me.rbtFR.Font = New System.Drawing.Font("Agency FB", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtFR.ForeColor = System.Drawing.Color.RoyalBlue
        Me.rbtFR.Location = New System.Drawing.Point(237, 6)
        Me.rbtFR.Name = "rbtFR"
        Me.rbtFR.Size = New System.Drawing.Size(87, 29)
        Me.rbtFR.TabIndex = 25
        Me.rbtFR.TabStop = True
        Me.rbtFR.Text = "FRANCE"
        Me.rbtFR.UseVisualStyleBackColor = True
        '
        'rbtINT
        '
        Me.rbtINT.AutoSize = True
        Me.rbtINT.Font = New System.Drawing.Font("Agency FB", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtINT.ForeColor = System.Drawing.Color.RoyalBlue
        Me.rbtINT.Location = New System.Drawing.Point(341, 6)
        Me.rbtINT.Name = "rbtINT"
        Me.rbtINT.Size = New System.Drawing.Size(138, 29)
        Me.rbtINT.TabIndex = 26
        Me.rbtINT.TabStop = True
        Me.rbtINT.Text = "INTERNATIONAL"
        Me.rbtINT.UseVisualStyleBackColor = True
        '
        'pnlFooter
        '
        Me.pnlFooter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlFooter.Controls.Add(Me.lblReussite)
        Me.pnlFooter.Controls.Add(Me.lblClick)
        Me.pnlFooter.Controls.Add(Me.btnResultats)
        Me.pnlFooter.Controls.Add(Me.pcbAdv)
        Me.pnlFooter.Controls.Add(Me.btnFermer)
        Me.pnlFooter.Controls.Add(Me.btnHelp)
        Me.pnlFooter.Controls.Add(Me.wbAds)
        Me.pnlFooter.Location = New System.Drawing.Point(27, 308)
        Me.pnlFooter.Name = "pnlFooter"
        Me.pnlFooter.Size = New System.Drawing.Size(735, 159)
        Me.pnlFooter.TabIndex = 30
        '
        'lblReussite
        '
        Me.lblReussite.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblReussite.AutoSize = True
        Me.lblReussite.Location = New System.Drawing.Point(-1, 23)
        Me.lblReussite.Name = "lblReussite"
        Me.lblReussite.Size = New System.Drawing.Size(231, 13)
        Me.lblReussite.TabIndex = 36
        Me.lblReussite.Text = "Réussites Catégories : consultez les statistiques"
        '
        'lblClick
        '
        Me.lblClick.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblClick.AutoSize = True
        Me.lblClick.Location = New System.Drawing.Point(-1, 5)
        Me.lblClick.Name = "lblClick"
        Me.lblClick.Size = New System.Drawing.Size(445, 13)
        Me.lblClick.TabIndex = 35
        Me.lblClick.Text = "Cliquez sur Pari Composé pour connaitre les cotes, les bookmakers et la distribut" & _
            "ion de mises."
        '
        'btnResultats
        '
        Me.btnResultats.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnResultats.Enabled = False
        Me.btnResultats.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnResultats.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnResultats.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnResultats.Location = New System.Drawing.Point(644, 38)
        Me.btnResultats.Name = "btnResultats"
        Me.btnResultats.Size = New System.Drawing.Size(90, 32)
        Me.btnResultats.TabIndex = 34
        Me.btnResultats.Text = "Archives"
        Me.btnResultats.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnResultats.UseVisualStyleBackColor = False
        '
        'pcbAdv
        '
        Me.pcbAdv.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pcbAdv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pcbAdv.Location = New System.Drawing.Point(73, 60)
        Me.pcbAdv.Name = "pcbAdv"
        Me.pcbAdv.Size = New System.Drawing.Size(489, 60)
        Me.pcbAdv.TabIndex = 32
        Me.pcbAdv.TabStop = False
        '
        'btnFermer
        '
        Me.btnFermer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFermer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFermer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnFermer.Image = Global.PrinoNex.My.Resources.Resources.cancel
        Me.btnFermer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFermer.Location = New System.Drawing.Point(644, 110)
        Me.btnFermer.Name = "btnFermer"
        Me.btnFermer.Size = New System.Drawing.Size(90, 32)
        Me.btnFermer.TabIndex = 31
        Me.btnFermer.Text = " Fermer"
        Me.btnFermer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFermer.UseVisualStyleBackColor = False
        '
        'btnHelp
        '
        Me.btnHelp.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnHelp.Image = CType(resources.GetObject("btnHelp.Image"), System.Drawing.Image)
        Me.btnHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHelp.Location = New System.Drawing.Point(644, 74)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(90, 32)
        Me.btnHelp.TabIndex = 30
        Me.btnHelp.Tag = "Pronostics|Pronostics"
        Me.btnHelp.Text = "Aide"
        Me.btnHelp.UseVisualStyleBackColor = False
        '
        'wbAds
        '
        Me.wbAds.AllowWebBrowserDrop = False
        Me.wbAds.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wbAds.IsWebBrowserContextMenuEnabled = False
        Me.wbAds.Location = New System.Drawing.Point(73, 66)
        Me.wbAds.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbAds.Name = "wbAds"
        Me.wbAds.ScrollBarsEnabled = False
        Me.wbAds.Size = New System.Drawing.Size(489, 60)
        Me.wbAds.TabIndex = 33
        Me.wbAds.TabStop = False
        Me.wbAds.Visible = False
        Me.wbAds.WebBrowserShortcutsEnabled = False
        '
        'frmPronostics
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(788, 470)
        Me.Controls.Add(Me.pnlFooter)
        Me.Controls.Add(Me.rbtFR)
        Me.Controls.Add(Me.lblRM)
        Me.Controls.Add(Me.btnStatistiques)
        Me.Controls.Add(Me.cboTypePronostic)
        Me.Controls.Add(Me.lblNbPronostics)
        Me.Controls.Add(Me.lblChargement)
        Me.Controls.Add(Me.lblHandball)
        Me.Controls.Add(Me.lblBasketball)
        Me.Controls.Add(Me.lblHockey)
        Me.Controls.Add(Me.lblFootball)
        Me.Controls.Add(Me.dgvPronostics)
        Me.Controls.Add(Me.btnExportExcel)
        Me.Controls.Add(Me.lblPronostics)
        Me.Controls.Add(Me.dtpDatePronostics)
        Me.Controls.Add(Me.rbtINT)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmPronostics"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "PrinoNex.com V°2"
        CType(Me.dgvPronostics, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFooter.ResumeLayout(False)
        Me.pnlFooter.PerformLayout()
        CType(Me.pcbAdv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtpDatePronostics As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblPronostics As System.Windows.Forms.Label
    Friend WithEvents btnExportExcel As System.Windows.Forms.Button
    Friend WithEvents dgvPronostics As System.Windows.Forms.DataGridView
    Friend WithEvents lblFootball As System.Windows.Forms.Label
    Friend WithEvents lblHockey As System.Windows.Forms.Label
    Friend WithEvents lblBasketball As System.Windows.Forms.Label
    Friend WithEvents lblHandball As System.Windows.Forms.Label
    Friend WithEvents lblChargement As System.Windows.Forms.Label
    Friend WithEvents tmr As System.Windows.Forms.Timer
    Friend WithEvents lblNbPronostics As System.Windows.Forms.Label
    Friend WithEvents cboTypePronostic As System.Windows.Forms.ComboBox
    Friend WithEvents btnStatistiques As System.Windows.Forms.Button
    Friend WithEvents bgw As System.ComponentModel.BackgroundWorker
    Friend WithEvents tmrRM As System.Windows.Forms.Timer
    Friend WithEvents lblRM As System.Windows.Forms.Label
    Friend WithEvents rbtFR As System.Windows.Forms.RadioButton
    Friend WithEvents rbtINT As System.Windows.Forms.RadioButton
    Friend WithEvents pnlFooter As System.Windows.Forms.Panel
    Friend WithEvents lblClick As System.Windows.Forms.Label
    Friend WithEvents btnResultats As System.Windows.Forms.Button
    Friend WithEvents pcbAdv As System.Windows.Forms.PictureBox
    Friend WithEvents btnFermer As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents wbAds As System.Windows.Forms.WebBrowser
    Friend WithEvents lblReussite As System.Windows.Forms.Label
    Friend WithEvents colSport As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colJour As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colHeure As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colLigue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colMatch As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCote As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colPronostic As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colBookmaker As System.Windows.Forms.DataGridViewLinkColumn
    Friend WithEvents colCategorie As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
