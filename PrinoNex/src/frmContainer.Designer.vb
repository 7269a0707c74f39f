<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContainer
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContainer))
        Me.btnCalculateurs = New System.Windows.Forms.Button
        Me.btnActualitesSports = New System.Windows.Forms.Button
        Me.btnLiveScore = New System.Windows.Forms.Button
        Me.msCalculateurs = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.wb = New System.Windows.Forms.WebBrowser
        Me.btnHelp = New System.Windows.Forms.Button
        Me.pcbAdv = New System.Windows.Forms.PictureBox
        Me.pcbLogiciel = New System.Windows.Forms.PictureBox
        Me.wbAds = New System.Windows.Forms.WebBrowser
        Me.btnFermer = New System.Windows.Forms.Button
        CType(Me.pcbAdv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbLogiciel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCalculateurs
        '
        Me.btnCalculateurs.FlatAppearance.BorderSize = 3
        Me.btnCalculateurs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculateurs.ForeColor = System.Drawing.Color.DarkRed
        Me.btnCalculateurs.Location = New System.Drawing.Point(5, 160)
        Me.btnCalculateurs.Name = "btnCalculateurs"
        Me.btnCalculateurs.Size = New System.Drawing.Size(160, 32)
        Me.btnCalculateurs.TabIndex = 0
        Me.btnCalculateurs.Text = "Calculateurs"
        Me.btnCalculateurs.UseVisualStyleBackColor = True
        '
        'btnActualitesSports
        '
        Me.btnActualitesSports.FlatAppearance.BorderSize = 3
        Me.btnActualitesSports.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnActualitesSports.ForeColor = System.Drawing.Color.DarkRed
        Me.btnActualitesSports.Location = New System.Drawing.Point(171, 160)
        Me.btnActualitesSports.Name = "btnActualitesSports"
        Me.btnActualitesSports.Size = New System.Drawing.Size(160, 32)
        Me.btnActualitesSports.TabIndex = 1
        Me.btnActualitesSports.Text = "Actualités Sports"
        Me.btnActualitesSports.UseVisualStyleBackColor = True
        '
        'btnLiveScore
        '
        Me.btnLiveScore.FlatAppearance.BorderSize = 3
        Me.btnLiveScore.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLiveScore.ForeColor = System.Drawing.Color.DarkRed
        Me.btnLiveScore.Location = New System.Drawing.Point(337, 160)
        Me.btnLiveScore.Name = "btnLiveScore"
        Me.btnLiveScore.Size = New System.Drawing.Size(160, 32)
        Me.btnLiveScore.TabIndex = 2
        Me.btnLiveScore.Text = "Live Score"
        Me.btnLiveScore.UseVisualStyleBackColor = True
        '
        'msCalculateurs
        '
        Me.msCalculateurs.Location = New System.Drawing.Point(0, 0)
        Me.msCalculateurs.Name = "msCalculateurs"
        Me.msCalculateurs.Size = New System.Drawing.Size(772, 24)
        Me.msCalculateurs.TabIndex = 3
        Me.msCalculateurs.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2})
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.Color.DarkRed
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(128, 20)
        Me.ToolStripMenuItem1.Tag = "1"
        Me.ToolStripMenuItem1.Text = "ToolStripMenuItem1"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(183, 22)
        Me.ToolStripMenuItem2.Text = "ToolStripMenuItem2"
        '
        'wb
        '
        Me.wb.AllowWebBrowserDrop = False
        Me.wb.Location = New System.Drawing.Point(305, 369)
        Me.wb.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.wb.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb.Name = "wb"
        Me.wb.Size = New System.Drawing.Size(250, 250)
        Me.wb.TabIndex = 4
        Me.wb.TabStop = False
        Me.wb.Visible = False
        Me.wb.WebBrowserShortcutsEnabled = False
        '
        'btnHelp
        '
        Me.btnHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnHelp.Image = CType(resources.GetObject("btnHelp.Image"), System.Drawing.Image)
        Me.btnHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHelp.Location = New System.Drawing.Point(572, 160)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(96, 32)
        Me.btnHelp.TabIndex = 3
        Me.btnHelp.Text = "Aide"
        Me.btnHelp.UseVisualStyleBackColor = False
        '
        'pcbAdv
        '
        Me.pcbAdv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pcbAdv.Location = New System.Drawing.Point(0, 692)
        Me.pcbAdv.Name = "pcbAdv"
        Me.pcbAdv.Size = New System.Drawing.Size(468, 60)
        Me.pcbAdv.TabIndex = 1
        Me.pcbAdv.TabStop = False
        '
        'pcbLogiciel
        '
        Me.pcbLogiciel.BackgroundImage = CType(resources.GetObject("pcbLogiciel.BackgroundImage"), System.Drawing.Image)
        Me.pcbLogiciel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pcbLogiciel.Location = New System.Drawing.Point(0, 0)
        Me.pcbLogiciel.Name = "pcbLogiciel"
        Me.pcbLogiciel.Size = New System.Drawing.Size(772, 156)
        Me.pcbLogiciel.TabIndex = 0
        Me.pcbLogiciel.TabStop = False
        '
        'wbAds
        '
        Me.wbAds.AllowWebBrowserDrop = False
        Me.wbAds.IsWebBrowserContextMenuEnabled = False
        Me.wbAds.Location = New System.Drawing.Point(152, 625)
        Me.wbAds.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbAds.Name = "wbAds"
        Me.wbAds.ScrollBarsEnabled = False
        Me.wbAds.Size = New System.Drawing.Size(468, 60)
        Me.wbAds.TabIndex = 5
        Me.wbAds.TabStop = False
        '
        'btnFermer
        '
        Me.btnFermer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFermer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnFermer.Image = Global.PrinoNex.My.Resources.Resources.cancel
        Me.btnFermer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFermer.Location = New System.Drawing.Point(672, 160)
        Me.btnFermer.Name = "btnFermer"
        Me.btnFermer.Size = New System.Drawing.Size(96, 32)
        Me.btnFermer.TabIndex = 9
        Me.btnFermer.Text = " Fermer"
        Me.btnFermer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFermer.UseVisualStyleBackColor = False
        '
        'frmContainer
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(772, 687)
        Me.Controls.Add(Me.btnFermer)
        Me.Controls.Add(Me.wbAds)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.wb)
        Me.Controls.Add(Me.btnLiveScore)
        Me.Controls.Add(Me.btnActualitesSports)
        Me.Controls.Add(Me.btnCalculateurs)
        Me.Controls.Add(Me.pcbAdv)
        Me.Controls.Add(Me.pcbLogiciel)
        Me.Controls.Add(Me.msCalculateurs)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.msCalculateurs
        Me.MaximizeBox = False
        Me.Name = "frmContainer"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PrinoNex.com V°2"
        CType(Me.pcbAdv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbLogiciel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pcbLogiciel As System.Windows.Forms.PictureBox
    Friend WithEvents pcbAdv As System.Windows.Forms.PictureBox
    Friend WithEvents btnCalculateurs As System.Windows.Forms.Button
    Friend WithEvents btnActualitesSports As System.Windows.Forms.Button
    Friend WithEvents btnLiveScore As System.Windows.Forms.Button
    Friend WithEvents msCalculateurs As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents wb As System.Windows.Forms.WebBrowser
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents wbAds As System.Windows.Forms.WebBrowser
    Friend WithEvents btnFermer As System.Windows.Forms.Button
End Class
