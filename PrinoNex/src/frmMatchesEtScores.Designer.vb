<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMatchesEtScores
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMatchesEtScores))
        Me.dtpDateMatches = New System.Windows.Forms.DateTimePicker()
        Me.lblMatches = New System.Windows.Forms.Label()
        Me.dgvMatchesEtScores = New System.Windows.Forms.DataGridView()
        Me.colJour = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colScMT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colScP2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colScP3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colScFinal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colScOT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.wbAds = New System.Windows.Forms.WebBrowser()
        Me.btnFermer = New System.Windows.Forms.Button()
        Me.pcbAdv = New System.Windows.Forms.PictureBox()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.btnExportExcel = New System.Windows.Forms.Button()
        Me.pcbLogiciel = New System.Windows.Forms.PictureBox()
        Me.cboSport = New System.Windows.Forms.ComboBox()
        Me.lblHandball = New System.Windows.Forms.Label()
        Me.lblBasketball = New System.Windows.Forms.Label()
        Me.lblHockey = New System.Windows.Forms.Label()
        Me.lblFootball = New System.Windows.Forms.Label()
        Me.btnTelecharger = New System.Windows.Forms.Button()
        Me.lblChargement = New System.Windows.Forms.Label()
        Me.tmr = New System.Windows.Forms.Timer(Me.components)
        Me.lblNbMatchs = New System.Windows.Forms.Label()
        Me.bgw = New System.ComponentModel.BackgroundWorker()
        Me.tmrRM = New System.Windows.Forms.Timer(Me.components)
        Me.lblRM = New System.Windows.Forms.Label()
        CType(Me.dgvMatchesEtScores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbAdv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbLogiciel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtpDateMatches
        '
        Me.dtpDateMatches.Location = New System.Drawing.Point(32, 178)
        Me.dtpDateMatches.Name = "dtpDateMatches"
        Me.dtpDateMatches.Size = New System.Drawing.Size(200, 20)
        Me.dtpDateMatches.TabIndex = 0
        Me.dtpDateMatches.Value = New Date(1753, 1, 1, 0, 0, 0, 0)
        '
        'lblMatches
        '
        Me.lblMatches.AutoSize = True
        Me.lblMatches.Font = New System.Drawing.Font("Agency FB", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMatches.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblMatches.Location = New System.Drawing.Point(25, 123)
        Me.lblMatches.Name = "lblMatches"
        Me.lblMatches.Size = New System.Drawing.Size(90, 32)
        Me.lblMatches.TabIndex = 3
        Me.lblMatches.Text = "Matches"
        '
        'dgvMatchesEtScores
        '
        Me.dgvMatchesEtScores.AllowUserToAddRows = False
        Me.dgvMatchesEtScores.AllowUserToDeleteRows = False
        Me.dgvMatchesEtScores.AllowUserToResizeRows = False
        Me.dgvMatchesEtScores.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.dgvMatchesEtScores.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlLightLight
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvMatchesEtScores.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvMatchesEtScores.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvMatchesEtScores.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colJour, Me.Column1, Me.Column4, Me.Column5, Me.Column7, Me.colScMT, Me.colScP2, Me.colScP3, Me.colScFinal, Me.colScOT})
        Me.dgvMatchesEtScores.EnableHeadersVisualStyles = False
        Me.dgvMatchesEtScores.Location = New System.Drawing.Point(27, 201)
        Me.dgvMatchesEtScores.MultiSelect = False
        Me.dgvMatchesEtScores.Name = "dgvMatchesEtScores"
        Me.dgvMatchesEtScores.ReadOnly = True
        Me.dgvMatchesEtScores.RowHeadersVisible = False
        Me.dgvMatchesEtScores.Size = New System.Drawing.Size(601, 468)
        Me.dgvMatchesEtScores.TabIndex = 5
        Me.dgvMatchesEtScores.TabStop = False
        '
        'colJour
        '
        Me.colJour.HeaderText = "Jour"
        Me.colJour.Name = "colJour"
        Me.colJour.ReadOnly = True
        Me.colJour.Visible = False
        Me.colJour.Width = 45
        '
        'Column1
        '
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column1.HeaderText = "Heure"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 45
        '
        'Column4
        '
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column4.HeaderText = "Ligue"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 64
        '
        'Column5
        '
        Me.Column5.HeaderText = "Equipe 1"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 174
        '
        'Column7
        '
        Me.Column7.HeaderText = "Equipe 2"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 174
        '
        'colScMT
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colScMT.DefaultCellStyle = DataGridViewCellStyle4
        Me.colScMT.HeaderText = "Sc. MT"
        Me.colScMT.Name = "colScMT"
        Me.colScMT.ReadOnly = True
        Me.colScMT.ToolTipText = "Score Mi-temps"
        Me.colScMT.Width = 62
        '
        'colScP2
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colScP2.DefaultCellStyle = DataGridViewCellStyle5
        Me.colScP2.HeaderText = "Sc. P2"
        Me.colScP2.Name = "colScP2"
        Me.colScP2.ReadOnly = True
        Me.colScP2.ToolTipText = "Score 2éme période"
        Me.colScP2.Visible = False
        Me.colScP2.Width = 62
        '
        'colScP3
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colScP3.DefaultCellStyle = DataGridViewCellStyle6
        Me.colScP3.HeaderText = "Sc. P3"
        Me.colScP3.Name = "colScP3"
        Me.colScP3.ReadOnly = True
        Me.colScP3.ToolTipText = "Score 3éme période"
        Me.colScP3.Visible = False
        Me.colScP3.Width = 62
        '
        'colScFinal
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colScFinal.DefaultCellStyle = DataGridViewCellStyle7
        Me.colScFinal.HeaderText = "Sc. Final"
        Me.colScFinal.Name = "colScFinal"
        Me.colScFinal.ReadOnly = True
        Me.colScFinal.ToolTipText = "Score Final"
        Me.colScFinal.Width = 62
        '
        'colScOT
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.colScOT.DefaultCellStyle = DataGridViewCellStyle8
        Me.colScOT.HeaderText = "Sc. OT"
        Me.colScOT.Name = "colScOT"
        Me.colScOT.ReadOnly = True
        Me.colScOT.ToolTipText = "Score OT"
        Me.colScOT.Visible = False
        Me.colScOT.Width = 72
        '
        'wbAds
        '
        Me.wbAds.AllowWebBrowserDrop = False
        Me.wbAds.IsWebBrowserContextMenuEnabled = False
        Me.wbAds.Location = New System.Drawing.Point(46, 699)
        Me.wbAds.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbAds.Name = "wbAds"
        Me.wbAds.ScrollBarsEnabled = False
        Me.wbAds.Size = New System.Drawing.Size(468, 60)
        Me.wbAds.TabIndex = 6
        Me.wbAds.TabStop = False
        Me.wbAds.Visible = False
        Me.wbAds.WebBrowserShortcutsEnabled = False
        '
        'btnFermer
        '
        Me.btnFermer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFermer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnFermer.Image = Global.PrinoNex.My.Resources.Resources.cancel
        Me.btnFermer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFermer.Location = New System.Drawing.Point(532, 713)
        Me.btnFermer.Name = "btnFermer"
        Me.btnFermer.Size = New System.Drawing.Size(96, 32)
        Me.btnFermer.TabIndex = 8
        Me.btnFermer.Text = " Fermer"
        Me.btnFermer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFermer.UseVisualStyleBackColor = False
        '
        'pcbAdv
        '
        Me.pcbAdv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pcbAdv.Location = New System.Drawing.Point(46, 699)
        Me.pcbAdv.Name = "pcbAdv"
        Me.pcbAdv.Size = New System.Drawing.Size(468, 60)
        Me.pcbAdv.TabIndex = 7
        Me.pcbAdv.TabStop = False
        '
        'btnHelp
        '
        Me.btnHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnHelp.Image = CType(resources.GetObject("btnHelp.Image"), System.Drawing.Image)
        Me.btnHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHelp.Location = New System.Drawing.Point(532, 148)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(96, 32)
        Me.btnHelp.TabIndex = 3
        Me.btnHelp.Tag = "MatchesScores|matches_scores"
        Me.btnHelp.Text = "Aide"
        Me.btnHelp.UseVisualStyleBackColor = False
        '
        'btnExportExcel
        '
        Me.btnExportExcel.Image = CType(resources.GetObject("btnExportExcel.Image"), System.Drawing.Image)
        Me.btnExportExcel.Location = New System.Drawing.Point(466, 135)
        Me.btnExportExcel.Name = "btnExportExcel"
        Me.btnExportExcel.Size = New System.Drawing.Size(58, 58)
        Me.btnExportExcel.TabIndex = 2
        Me.btnExportExcel.UseVisualStyleBackColor = True
        '
        'pcbLogiciel
        '
        Me.pcbLogiciel.BackgroundImage = Global.PrinoNex.My.Resources.Resources.img_match_F
        Me.pcbLogiciel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pcbLogiciel.Location = New System.Drawing.Point(37, 0)
        Me.pcbLogiciel.Name = "pcbLogiciel"
        Me.pcbLogiciel.Size = New System.Drawing.Size(581, 121)
        Me.pcbLogiciel.TabIndex = 1
        Me.pcbLogiciel.TabStop = False
        '
        'cboSport
        '
        Me.cboSport.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSport.FormattingEnabled = True
        Me.cboSport.Items.AddRange(New Object() {"Football", "Hockey", "Basketball", "Handball"})
        Me.cboSport.Location = New System.Drawing.Point(515, 124)
        Me.cboSport.Name = "cboSport"
        Me.cboSport.Size = New System.Drawing.Size(112, 21)
        Me.cboSport.TabIndex = 11
        Me.cboSport.TabStop = False
        Me.cboSport.Visible = False
        '
        'lblHandball
        '
        Me.lblHandball.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblHandball.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHandball.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHandball.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblHandball.Image = Global.PrinoNex.My.Resources.Resources.telechargement20x20
        Me.lblHandball.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblHandball.Location = New System.Drawing.Point(343, 153)
        Me.lblHandball.Name = "lblHandball"
        Me.lblHandball.Size = New System.Drawing.Size(98, 22)
        Me.lblHandball.TabIndex = 15
        Me.lblHandball.Tag = "Handball"
        Me.lblHandball.Text = "HANDBALL"
        Me.lblHandball.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBasketball
        '
        Me.lblBasketball.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblBasketball.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBasketball.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBasketball.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblBasketball.Image = Global.PrinoNex.My.Resources.Resources.telechargement20x20
        Me.lblBasketball.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblBasketball.Location = New System.Drawing.Point(230, 153)
        Me.lblBasketball.Name = "lblBasketball"
        Me.lblBasketball.Size = New System.Drawing.Size(112, 22)
        Me.lblBasketball.TabIndex = 14
        Me.lblBasketball.Tag = "Basketball"
        Me.lblBasketball.Text = "BASKETBALL"
        Me.lblBasketball.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHockey
        '
        Me.lblHockey.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblHockey.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHockey.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHockey.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblHockey.Image = Global.PrinoNex.My.Resources.Resources.telechargement20x20
        Me.lblHockey.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblHockey.Location = New System.Drawing.Point(131, 153)
        Me.lblHockey.Name = "lblHockey"
        Me.lblHockey.Size = New System.Drawing.Size(98, 22)
        Me.lblHockey.TabIndex = 13
        Me.lblHockey.Tag = "Hockey"
        Me.lblHockey.Text = "HOCKEY"
        Me.lblHockey.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFootball
        '
        Me.lblFootball.BackColor = System.Drawing.Color.RoyalBlue
        Me.lblFootball.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFootball.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFootball.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblFootball.Image = Global.PrinoNex.My.Resources.Resources.telechargement20x20
        Me.lblFootball.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblFootball.Location = New System.Drawing.Point(32, 153)
        Me.lblFootball.Name = "lblFootball"
        Me.lblFootball.Size = New System.Drawing.Size(98, 22)
        Me.lblFootball.TabIndex = 12
        Me.lblFootball.Tag = "Football"
        Me.lblFootball.Text = "FOOTBALL"
        Me.lblFootball.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnTelecharger
        '
        Me.btnTelecharger.BackgroundImage = Global.PrinoNex.My.Resources.Resources.telechargement32x32
        Me.btnTelecharger.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnTelecharger.Location = New System.Drawing.Point(481, 122)
        Me.btnTelecharger.Name = "btnTelecharger"
        Me.btnTelecharger.Size = New System.Drawing.Size(32, 32)
        Me.btnTelecharger.TabIndex = 21
        Me.btnTelecharger.TabStop = False
        Me.btnTelecharger.UseVisualStyleBackColor = False
        Me.btnTelecharger.Visible = False
        '
        'lblChargement
        '
        Me.lblChargement.AutoSize = True
        Me.lblChargement.Location = New System.Drawing.Point(235, 182)
        Me.lblChargement.Name = "lblChargement"
        Me.lblChargement.Size = New System.Drawing.Size(108, 13)
        Me.lblChargement.TabIndex = 22
        Me.lblChargement.Text = "Chargement en cours"
        Me.lblChargement.Visible = False
        '
        'tmr
        '
        Me.tmr.Interval = 350
        '
        'lblNbMatchs
        '
        Me.lblNbMatchs.AutoSize = True
        Me.lblNbMatchs.Location = New System.Drawing.Point(549, 184)
        Me.lblNbMatchs.Name = "lblNbMatchs"
        Me.lblNbMatchs.Size = New System.Drawing.Size(76, 13)
        Me.lblNbMatchs.TabIndex = 23
        Me.lblNbMatchs.Text = "100 pronostics"
        Me.lblNbMatchs.Visible = False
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
        Me.lblRM.Location = New System.Drawing.Point(25, 155)
        Me.lblRM.Name = "lblRM"
        Me.lblRM.Size = New System.Drawing.Size(90, 32)
        Me.lblRM.TabIndex = 24
        Me.lblRM.Text = "Matches"
        Me.lblRM.Visible = False
        '
        'frmMatchesEtScores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(655, 789)
        Me.Controls.Add(Me.lblRM)
        Me.Controls.Add(Me.lblNbMatchs)
        Me.Controls.Add(Me.lblChargement)
        Me.Controls.Add(Me.btnTelecharger)
        Me.Controls.Add(Me.lblHandball)
        Me.Controls.Add(Me.lblBasketball)
        Me.Controls.Add(Me.lblHockey)
        Me.Controls.Add(Me.lblFootball)
        Me.Controls.Add(Me.cboSport)
        Me.Controls.Add(Me.btnFermer)
        Me.Controls.Add(Me.pcbAdv)
        Me.Controls.Add(Me.wbAds)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.dgvMatchesEtScores)
        Me.Controls.Add(Me.btnExportExcel)
        Me.Controls.Add(Me.lblMatches)
        Me.Controls.Add(Me.dtpDateMatches)
        Me.Controls.Add(Me.pcbLogiciel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMatchesEtScores"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PrinoNex.com V°2"
        CType(Me.dgvMatchesEtScores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbAdv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbLogiciel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pcbLogiciel As System.Windows.Forms.PictureBox
    Friend WithEvents dtpDateMatches As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblMatches As System.Windows.Forms.Label
    Friend WithEvents btnExportExcel As System.Windows.Forms.Button
    Friend WithEvents dgvMatchesEtScores As System.Windows.Forms.DataGridView
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents wbAds As System.Windows.Forms.WebBrowser
    Friend WithEvents pcbAdv As System.Windows.Forms.PictureBox
    Friend WithEvents btnFermer As System.Windows.Forms.Button
    Friend WithEvents cboSport As System.Windows.Forms.ComboBox
    Friend WithEvents lblHandball As System.Windows.Forms.Label
    Friend WithEvents lblBasketball As System.Windows.Forms.Label
    Friend WithEvents lblHockey As System.Windows.Forms.Label
    Friend WithEvents lblFootball As System.Windows.Forms.Label
    Friend WithEvents btnTelecharger As System.Windows.Forms.Button
    Friend WithEvents lblChargement As System.Windows.Forms.Label
    Friend WithEvents tmr As System.Windows.Forms.Timer
    Friend WithEvents lblNbMatchs As System.Windows.Forms.Label
    Friend WithEvents bgw As System.ComponentModel.BackgroundWorker
    Friend WithEvents colJour As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colScMT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colScP2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colScP3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colScFinal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colScOT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tmrRM As System.Windows.Forms.Timer
    Friend WithEvents lblRM As System.Windows.Forms.Label
End Class
