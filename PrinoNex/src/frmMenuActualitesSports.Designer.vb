<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMenuActualitesSports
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMenuActualitesSports))
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnAnnuler = New System.Windows.Forms.Button
        Me.pcbAdv = New System.Windows.Forms.PictureBox
        Me.wbAds = New System.Windows.Forms.WebBrowser
        Me.btnCotes = New System.Windows.Forms.Button
        Me.btnPronostics = New System.Windows.Forms.Button
        Me.btnMatchesEtScores = New System.Windows.Forms.Button
        Me.btnAnalyseConfidentielleFoot = New System.Windows.Forms.Button
        Me.btnLiveScores = New System.Windows.Forms.Button
        Me.pcbCotes = New System.Windows.Forms.PictureBox
        Me.pcbPronostics = New System.Windows.Forms.PictureBox
        Me.pcbMatchesEtScores = New System.Windows.Forms.PictureBox
        Me.pcbAnalyseConfidentielleFoot = New System.Windows.Forms.PictureBox
        Me.pcbLiveScores = New System.Windows.Forms.PictureBox
        Me.lklBoutique = New System.Windows.Forms.LinkLabel
        Me.lblLicence3 = New System.Windows.Forms.Label
        Me.pcbActive = New System.Windows.Forms.PictureBox
        Me.lblLicence1 = New System.Windows.Forms.Label
        Me.lblLicence2 = New System.Windows.Forms.Label
        CType(Me.pcbAdv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbCotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbPronostics, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbMatchesEtScores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbAnalyseConfidentielleFoot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbLiveScores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbActive, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Agency FB", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Location = New System.Drawing.Point(183, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(170, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Actualités Sports"
        '
        'btnAnnuler
        '
        Me.btnAnnuler.AutoSize = True
        Me.btnAnnuler.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnnuler.Image = CType(resources.GetObject("btnAnnuler.Image"), System.Drawing.Image)
        Me.btnAnnuler.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAnnuler.Location = New System.Drawing.Point(383, 223)
        Me.btnAnnuler.Name = "btnAnnuler"
        Me.btnAnnuler.Size = New System.Drawing.Size(88, 32)
        Me.btnAnnuler.TabIndex = 14
        Me.btnAnnuler.Text = "  &Fermer"
        Me.btnAnnuler.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAnnuler.UseVisualStyleBackColor = True
        '
        'pcbAdv
        '
        Me.pcbAdv.Location = New System.Drawing.Point(383, 286)
        Me.pcbAdv.Name = "pcbAdv"
        Me.pcbAdv.Size = New System.Drawing.Size(100, 50)
        Me.pcbAdv.TabIndex = 16
        Me.pcbAdv.TabStop = False
        '
        'wbAds
        '
        Me.wbAds.AllowWebBrowserDrop = False
        Me.wbAds.IsWebBrowserContextMenuEnabled = False
        Me.wbAds.Location = New System.Drawing.Point(27, 323)
        Me.wbAds.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbAds.Name = "wbAds"
        Me.wbAds.ScrollBarsEnabled = False
        Me.wbAds.Size = New System.Drawing.Size(468, 60)
        Me.wbAds.TabIndex = 17
        Me.wbAds.TabStop = False
        '
        'btnCotes
        '
        Me.btnCotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCotes.Location = New System.Drawing.Point(130, 68)
        Me.btnCotes.Name = "btnCotes"
        Me.btnCotes.Size = New System.Drawing.Size(256, 23)
        Me.btnCotes.TabIndex = 18
        Me.btnCotes.Tag = "1|COT|13"
        Me.btnCotes.Text = "Cotes"
        Me.btnCotes.UseVisualStyleBackColor = True
        '
        'btnPronostics
        '
        Me.btnPronostics.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPronostics.Location = New System.Drawing.Point(130, 94)
        Me.btnPronostics.Name = "btnPronostics"
        Me.btnPronostics.Size = New System.Drawing.Size(256, 23)
        Me.btnPronostics.TabIndex = 19
        Me.btnPronostics.Tag = "2|PRO|14"
        Me.btnPronostics.Text = "Pronostics"
        Me.btnPronostics.UseVisualStyleBackColor = True
        '
        'btnMatchesEtScores
        '
        Me.btnMatchesEtScores.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMatchesEtScores.Location = New System.Drawing.Point(130, 120)
        Me.btnMatchesEtScores.Name = "btnMatchesEtScores"
        Me.btnMatchesEtScores.Size = New System.Drawing.Size(256, 23)
        Me.btnMatchesEtScores.TabIndex = 20
        Me.btnMatchesEtScores.Tag = "3|MAT|12"
        Me.btnMatchesEtScores.Text = "Matchs et Scores"
        Me.btnMatchesEtScores.UseVisualStyleBackColor = True
        '
        'btnAnalyseConfidentielleFoot
        '
        Me.btnAnalyseConfidentielleFoot.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnalyseConfidentielleFoot.Location = New System.Drawing.Point(130, 146)
        Me.btnAnalyseConfidentielleFoot.Name = "btnAnalyseConfidentielleFoot"
        Me.btnAnalyseConfidentielleFoot.Size = New System.Drawing.Size(256, 23)
        Me.btnAnalyseConfidentielleFoot.TabIndex = 21
        Me.btnAnalyseConfidentielleFoot.Tag = "4|ALC|0"
        Me.btnAnalyseConfidentielleFoot.Text = "Analyse Confidentielle Foot"
        Me.btnAnalyseConfidentielleFoot.UseVisualStyleBackColor = True
        '
        'btnLiveScores
        '
        Me.btnLiveScores.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLiveScores.Location = New System.Drawing.Point(130, 172)
        Me.btnLiveScores.Name = "btnLiveScores"
        Me.btnLiveScores.Size = New System.Drawing.Size(256, 23)
        Me.btnLiveScores.TabIndex = 22
        Me.btnLiveScores.Tag = "5|LS|0"
        Me.btnLiveScores.Text = "Live Scores"
        Me.btnLiveScores.UseVisualStyleBackColor = True
        '
        'pcbCotes
        '
        Me.pcbCotes.Location = New System.Drawing.Point(406, 71)
        Me.pcbCotes.Name = "pcbCotes"
        Me.pcbCotes.Size = New System.Drawing.Size(16, 16)
        Me.pcbCotes.TabIndex = 23
        Me.pcbCotes.TabStop = False
        Me.pcbCotes.Tag = "13"
        '
        'pcbPronostics
        '
        Me.pcbPronostics.Location = New System.Drawing.Point(406, 101)
        Me.pcbPronostics.Name = "pcbPronostics"
        Me.pcbPronostics.Size = New System.Drawing.Size(16, 16)
        Me.pcbPronostics.TabIndex = 24
        Me.pcbPronostics.TabStop = False
        '
        'pcbMatchesEtScores
        '
        Me.pcbMatchesEtScores.Location = New System.Drawing.Point(406, 127)
        Me.pcbMatchesEtScores.Name = "pcbMatchesEtScores"
        Me.pcbMatchesEtScores.Size = New System.Drawing.Size(16, 16)
        Me.pcbMatchesEtScores.TabIndex = 25
        Me.pcbMatchesEtScores.TabStop = False
        Me.pcbMatchesEtScores.Tag = "12"
        '
        'pcbAnalyseConfidentielleFoot
        '
        Me.pcbAnalyseConfidentielleFoot.Location = New System.Drawing.Point(406, 153)
        Me.pcbAnalyseConfidentielleFoot.Name = "pcbAnalyseConfidentielleFoot"
        Me.pcbAnalyseConfidentielleFoot.Size = New System.Drawing.Size(16, 16)
        Me.pcbAnalyseConfidentielleFoot.TabIndex = 26
        Me.pcbAnalyseConfidentielleFoot.TabStop = False
        Me.pcbAnalyseConfidentielleFoot.Tag = "0"
        '
        'pcbLiveScores
        '
        Me.pcbLiveScores.Location = New System.Drawing.Point(406, 179)
        Me.pcbLiveScores.Name = "pcbLiveScores"
        Me.pcbLiveScores.Size = New System.Drawing.Size(16, 16)
        Me.pcbLiveScores.TabIndex = 27
        Me.pcbLiveScores.TabStop = False
        Me.pcbLiveScores.Tag = "0"
        '
        'lklBoutique
        '
        Me.lklBoutique.AutoSize = True
        Me.lklBoutique.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lklBoutique.LinkColor = System.Drawing.Color.RoyalBlue
        Me.lklBoutique.Location = New System.Drawing.Point(254, 275)
        Me.lklBoutique.Name = "lklBoutique"
        Me.lklBoutique.Size = New System.Drawing.Size(168, 16)
        Me.lklBoutique.TabIndex = 37
        Me.lklBoutique.TabStop = True
        Me.lklBoutique.Text = "www.shop-demo.example"
        '
        'lblLicence3
        '
        Me.lblLicence3.AutoSize = True
        Me.lblLicence3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLicence3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblLicence3.Location = New System.Drawing.Point(25, 275)
        Me.lblLicence3.Name = "lblLicence3"
        Me.lblLicence3.Size = New System.Drawing.Size(233, 16)
        Me.lblLicence3.TabIndex = 36
        Me.lblLicence3.Text = "veuillez vous connecter à la boutique :"
        '
        'pcbActive
        '
        Me.pcbActive.Image = My.Resources.Resources.active16x16bis
        Me.pcbActive.Location = New System.Drawing.Point(29, 243)
        Me.pcbActive.Name = "pcbActive"
        Me.pcbActive.Size = New System.Drawing.Size(16, 16)
        Me.pcbActive.TabIndex = 34
        Me.pcbActive.TabStop = False
        Me.pcbActive.Tag = "10"
        '
        'lblLicence1
        '
        Me.lblLicence1.AutoSize = True
        Me.lblLicence1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLicence1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblLicence1.Location = New System.Drawing.Point(41, 243)
        Me.lblLicence1.Name = "lblLicence1"
        Me.lblLicence1.Size = New System.Drawing.Size(245, 16)
        Me.lblLicence1.TabIndex = 35
        Me.lblLicence1.Text = "Vous disposez du droit d'utilisation libre."
        '
        'lblLicence2
        '
        Me.lblLicence2.AutoSize = True
        Me.lblLicence2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLicence2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblLicence2.Location = New System.Drawing.Point(25, 259)
        Me.lblLicence2.Name = "lblLicence2"
        Me.lblLicence2.Size = New System.Drawing.Size(413, 16)
        Me.lblLicence2.TabIndex = 38
        Me.lblLicence2.Text = "Pour acquérir les droits de licence des répartiteurs non accessibles, "
        '
        'frmMenuActualitesSports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(516, 416)
        Me.Controls.Add(Me.lblLicence2)
        Me.Controls.Add(Me.lklBoutique)
        Me.Controls.Add(Me.lblLicence3)
        Me.Controls.Add(Me.pcbActive)
        Me.Controls.Add(Me.lblLicence1)
        Me.Controls.Add(Me.pcbLiveScores)
        Me.Controls.Add(Me.pcbAnalyseConfidentielleFoot)
        Me.Controls.Add(Me.pcbMatchesEtScores)
        Me.Controls.Add(Me.pcbPronostics)
        Me.Controls.Add(Me.pcbCotes)
        Me.Controls.Add(Me.btnLiveScores)
        Me.Controls.Add(Me.btnAnalyseConfidentielleFoot)
        Me.Controls.Add(Me.btnMatchesEtScores)
        Me.Controls.Add(Me.btnPronostics)
        Me.Controls.Add(Me.btnCotes)
        Me.Controls.Add(Me.wbAds)
        Me.Controls.Add(Me.pcbAdv)
        Me.Controls.Add(Me.btnAnnuler)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMenuActualitesSports"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Menu Actualités Sports"
        CType(Me.pcbAdv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbCotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbPronostics, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbMatchesEtScores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbAnalyseConfidentielleFoot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbLiveScores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbActive, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnAnnuler As System.Windows.Forms.Button
    Friend WithEvents pcbAdv As System.Windows.Forms.PictureBox
    Friend WithEvents wbAds As System.Windows.Forms.WebBrowser
    Friend WithEvents btnCotes As System.Windows.Forms.Button
    Friend WithEvents btnPronostics As System.Windows.Forms.Button
    Friend WithEvents btnMatchesEtScores As System.Windows.Forms.Button
    Friend WithEvents btnAnalyseConfidentielleFoot As System.Windows.Forms.Button
    Friend WithEvents btnLiveScores As System.Windows.Forms.Button
    Friend WithEvents pcbCotes As System.Windows.Forms.PictureBox
    Friend WithEvents pcbPronostics As System.Windows.Forms.PictureBox
    Friend WithEvents pcbMatchesEtScores As System.Windows.Forms.PictureBox
    Friend WithEvents pcbAnalyseConfidentielleFoot As System.Windows.Forms.PictureBox
    Friend WithEvents pcbLiveScores As System.Windows.Forms.PictureBox
    Friend WithEvents lklBoutique As System.Windows.Forms.LinkLabel
    Friend WithEvents lblLicence3 As System.Windows.Forms.Label
    Friend WithEvents pcbActive As System.Windows.Forms.PictureBox
    Friend WithEvents lblLicence1 As System.Windows.Forms.Label
    Friend WithEvents lblLicence2 As System.Windows.Forms.Label
End Class
