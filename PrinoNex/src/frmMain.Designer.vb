<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnCalculateurs = New System.Windows.Forms.Button
        Me.btnCompte = New System.Windows.Forms.Button
        Me.btnConnexion = New System.Windows.Forms.Button
        Me.btnConditions = New System.Windows.Forms.Button
        Me.btnVersion = New System.Windows.Forms.Button
        Me.grpRM = New System.Windows.Forms.GroupBox
        Me.cboRapport = New System.Windows.Forms.ComboBox
        Me.cboMois = New System.Windows.Forms.ComboBox
        Me.nudAnnee = New System.Windows.Forms.NumericUpDown
        Me.rbtFR = New System.Windows.Forms.RadioButton
        Me.rbtINT = New System.Windows.Forms.RadioButton
        Me.btnAfficherRM = New System.Windows.Forms.Button
        Me.lblRMInfo = New System.Windows.Forms.Label
        Me.grpRM.SuspendLayout()
        CType(Me.nudAnnee, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Agency FB", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Location = New System.Drawing.Point(150, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "PrinoNex"
        '
        'btnCalculateurs
        '
        Me.btnCalculateurs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculateurs.Location = New System.Drawing.Point(80, 62)
        Me.btnCalculateurs.Name = "btnCalculateurs"
        Me.btnCalculateurs.Size = New System.Drawing.Size(256, 25)
        Me.btnCalculateurs.TabIndex = 1
        Me.btnCalculateurs.Text = "Calculateurs et Actualités Sports"
        Me.btnCalculateurs.UseVisualStyleBackColor = True
        '
        'btnCompte
        '
        Me.btnCompte.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompte.Location = New System.Drawing.Point(80, 92)
        Me.btnCompte.Name = "btnCompte"
        Me.btnCompte.Size = New System.Drawing.Size(256, 25)
        Me.btnCompte.TabIndex = 2
        Me.btnCompte.Text = "Mon compte"
        Me.btnCompte.UseVisualStyleBackColor = True
        '
        'btnConnexion
        '
        Me.btnConnexion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConnexion.Location = New System.Drawing.Point(80, 122)
        Me.btnConnexion.Name = "btnConnexion"
        Me.btnConnexion.Size = New System.Drawing.Size(256, 25)
        Me.btnConnexion.TabIndex = 3
        Me.btnConnexion.Text = "Connexion"
        Me.btnConnexion.UseVisualStyleBackColor = True
        '
        'btnConditions
        '
        Me.btnConditions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConditions.Location = New System.Drawing.Point(80, 152)
        Me.btnConditions.Name = "btnConditions"
        Me.btnConditions.Size = New System.Drawing.Size(256, 25)
        Me.btnConditions.TabIndex = 4
        Me.btnConditions.Text = "Conditions d'utilisation"
        Me.btnConditions.UseVisualStyleBackColor = True
        '
        'btnVersion
        '
        Me.btnVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVersion.Location = New System.Drawing.Point(80, 182)
        Me.btnVersion.Name = "btnVersion"
        Me.btnVersion.Size = New System.Drawing.Size(256, 25)
        Me.btnVersion.TabIndex = 5
        Me.btnVersion.Text = "Vérifier la version"
        Me.btnVersion.UseVisualStyleBackColor = True
        '
        'grpRM
        '
        Me.grpRM.Controls.Add(Me.cboRapport)
        Me.grpRM.Controls.Add(Me.cboMois)
        Me.grpRM.Controls.Add(Me.nudAnnee)
        Me.grpRM.Controls.Add(Me.rbtFR)
        Me.grpRM.Controls.Add(Me.rbtINT)
        Me.grpRM.Controls.Add(Me.btnAfficherRM)
        Me.grpRM.Controls.Add(Me.lblRMInfo)
        Me.grpRM.Location = New System.Drawing.Point(20, 220)
        Me.grpRM.Name = "grpRM"
        Me.grpRM.Size = New System.Drawing.Size(376, 150)
        Me.grpRM.TabIndex = 6
        Me.grpRM.TabStop = False
        Me.grpRM.Text = "Rapports mensuels"
        '
        'cboRapport
        '
        Me.cboRapport.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRapport.Items.AddRange(New Object() {"Surebets", "Pronostics Gagnant ou Remboursé", "Pronostics Double Chance", "Matches Football", "Matches Hockey", "Matches Handball", "Matches Basketball"})
        Me.cboRapport.Location = New System.Drawing.Point(12, 22)
        Me.cboRapport.Name = "cboRapport"
        Me.cboRapport.Size = New System.Drawing.Size(350, 21)
        Me.cboRapport.TabIndex = 0
        '
        'cboMois
        '
        Me.cboMois.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMois.Location = New System.Drawing.Point(12, 52)
        Me.cboMois.Name = "cboMois"
        Me.cboMois.Size = New System.Drawing.Size(150, 21)
        Me.cboMois.TabIndex = 1
        '
        'nudAnnee
        '
        Me.nudAnnee.Location = New System.Drawing.Point(172, 52)
        Me.nudAnnee.Maximum = New Decimal(New Integer() {2100, 0, 0, 0})
        Me.nudAnnee.Minimum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.nudAnnee.Name = "nudAnnee"
        Me.nudAnnee.Size = New System.Drawing.Size(70, 20)
        Me.nudAnnee.TabIndex = 2
        Me.nudAnnee.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'rbtFR
        '
        Me.rbtFR.AutoSize = True
        Me.rbtFR.Checked = True
        Me.rbtFR.Location = New System.Drawing.Point(12, 84)
        Me.rbtFR.Name = "rbtFR"
        Me.rbtFR.Size = New System.Drawing.Size(58, 17)
        Me.rbtFR.TabIndex = 3
        Me.rbtFR.TabStop = True
        Me.rbtFR.Text = "France"
        Me.rbtFR.UseVisualStyleBackColor = True
        '
        'rbtINT
        '
        Me.rbtINT.AutoSize = True
        Me.rbtINT.Location = New System.Drawing.Point(90, 84)
        Me.rbtINT.Name = "rbtINT"
        Me.rbtINT.Size = New System.Drawing.Size(85, 17)
        Me.rbtINT.TabIndex = 4
        Me.rbtINT.Text = "International"
        Me.rbtINT.UseVisualStyleBackColor = True
        '
        'btnAfficherRM
        '
        Me.btnAfficherRM.Location = New System.Drawing.Point(262, 80)
        Me.btnAfficherRM.Name = "btnAfficherRM"
        Me.btnAfficherRM.Size = New System.Drawing.Size(100, 25)
        Me.btnAfficherRM.TabIndex = 5
        Me.btnAfficherRM.Text = "Afficher"
        Me.btnAfficherRM.UseVisualStyleBackColor = True
        '
        'lblRMInfo
        '
        Me.lblRMInfo.ForeColor = System.Drawing.Color.DarkRed
        Me.lblRMInfo.Location = New System.Drawing.Point(12, 114)
        Me.lblRMInfo.Name = "lblRMInfo"
        Me.lblRMInfo.Size = New System.Drawing.Size(350, 28)
        Me.lblRMInfo.TabIndex = 6
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(416, 390)
        Me.Controls.Add(Me.grpRM)
        Me.Controls.Add(Me.btnVersion)
        Me.Controls.Add(Me.btnConditions)
        Me.Controls.Add(Me.btnConnexion)
        Me.Controls.Add(Me.btnCompte)
        Me.Controls.Add(Me.btnCalculateurs)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PrinoNex"
        Me.grpRM.ResumeLayout(False)
        Me.grpRM.PerformLayout()
        CType(Me.nudAnnee, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCalculateurs As System.Windows.Forms.Button
    Friend WithEvents btnCompte As System.Windows.Forms.Button
    Friend WithEvents btnConnexion As System.Windows.Forms.Button
    Friend WithEvents btnConditions As System.Windows.Forms.Button
    Friend WithEvents btnVersion As System.Windows.Forms.Button
    Friend WithEvents grpRM As System.Windows.Forms.GroupBox
    Friend WithEvents cboRapport As System.Windows.Forms.ComboBox
    Friend WithEvents cboMois As System.Windows.Forms.ComboBox
    Friend WithEvents nudAnnee As System.Windows.Forms.NumericUpDown
    Friend WithEvents rbtFR As System.Windows.Forms.RadioButton
    Friend WithEvents rbtINT As System.Windows.Forms.RadioButton
    Friend WithEvents btnAfficherRM As System.Windows.Forms.Button
    Friend WithEvents lblRMInfo As System.Windows.Forms.Label
End Class
