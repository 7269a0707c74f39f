<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnalyseConfidentielleF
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAnalyseConfidentielleF))
        Me.lblAnalyseConfidentielle = New System.Windows.Forms.Label
        Me.wbAds = New System.Windows.Forms.WebBrowser
        Me.tmr = New System.Windows.Forms.Timer(Me.components)
        Me.pcbAdv = New System.Windows.Forms.PictureBox
        Me.btnFermer = New System.Windows.Forms.Button
        Me.btnHelp = New System.Windows.Forms.Button
        Me.wb = New System.Windows.Forms.WebBrowser
        Me.Label1 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        CType(Me.pcbAdv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblAnalyseConfidentielle
        '
        resources.ApplyResources(Me.lblAnalyseConfidentielle, "lblAnalyseConfidentielle")
        Me.lblAnalyseConfidentielle.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblAnalyseConfidentielle.Name = "lblAnalyseConfidentielle"
        '
        'wbAds
        '
        Me.wbAds.AllowWebBrowserDrop = False
        Me.wbAds.IsWebBrowserContextMenuEnabled = False
        resources.ApplyResources(Me.wbAds, "wbAds")
        Me.wbAds.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbAds.Name = "wbAds"
        Me.wbAds.ScrollBarsEnabled = False
        Me.wbAds.TabStop = False
        Me.wbAds.WebBrowserShortcutsEnabled = False
        '
        'tmr
        '
        Me.tmr.Interval = 500
        '
        'pcbAdv
        '
        resources.ApplyResources(Me.pcbAdv, "pcbAdv")
        Me.pcbAdv.Name = "pcbAdv"
        Me.pcbAdv.TabStop = False
        '
        'btnFermer
        '
        resources.ApplyResources(Me.btnFermer, "btnFermer")
        Me.btnFermer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnFermer.Image = Global.PrinoNex.My.Resources.Resources.cancel
        Me.btnFermer.Name = "btnFermer"
        Me.btnFermer.UseVisualStyleBackColor = False
        '
        'btnHelp
        '
        resources.ApplyResources(Me.btnHelp, "btnHelp")
        Me.btnHelp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Tag = "AnalyseConfidentielleFoot|analyse_confidentielle"
        Me.btnHelp.UseVisualStyleBackColor = False
        '
        'wb
        '
        Me.wb.AllowWebBrowserDrop = False
        Me.wb.IsWebBrowserContextMenuEnabled = False
        resources.ApplyResources(Me.wb, "wb")
        Me.wb.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb.Name = "wb"
        Me.wb.ScriptErrorsSuppressed = True
        Me.wb.WebBrowserShortcutsEnabled = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'LinkLabel1
        '
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        '
        'frmAnalyseConfidentielleF
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.wb)
        Me.Controls.Add(Me.pcbAdv)
        Me.Controls.Add(Me.btnFermer)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.lblAnalyseConfidentielle)
        Me.Controls.Add(Me.wbAds)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmAnalyseConfidentielleF"
        Me.ShowInTaskbar = False
        CType(Me.pcbAdv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblAnalyseConfidentielle As System.Windows.Forms.Label
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents btnFermer As System.Windows.Forms.Button
    Friend WithEvents pcbAdv As System.Windows.Forms.PictureBox
    Friend WithEvents wbAds As System.Windows.Forms.WebBrowser
    Friend WithEvents tmr As System.Windows.Forms.Timer
    Friend WithEvents wb As System.Windows.Forms.WebBrowser
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
