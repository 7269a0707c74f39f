<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConnexion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConnexion))
        Me.btnConnexion = New System.Windows.Forms.Button
        Me.lblIdentifiant = New System.Windows.Forms.Label
        Me.lblMotdePasse = New System.Windows.Forms.Label
        Me.txtIdentifiant = New System.Windows.Forms.TextBox
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.lklEnregistrer = New System.Windows.Forms.LinkLabel
        Me.chkSave = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'btnConnexion
        '
        Me.btnConnexion.Location = New System.Drawing.Point(105, 88)
        Me.btnConnexion.Name = "btnConnexion"
        Me.btnConnexion.Size = New System.Drawing.Size(121, 23)
        Me.btnConnexion.TabIndex = 3
        Me.btnConnexion.Text = "Se connecter"
        Me.btnConnexion.UseVisualStyleBackColor = True
        '
        'lblIdentifiant
        '
        Me.lblIdentifiant.AutoSize = True
        Me.lblIdentifiant.Location = New System.Drawing.Point(22, 13)
        Me.lblIdentifiant.Name = "lblIdentifiant"
        Me.lblIdentifiant.Size = New System.Drawing.Size(53, 13)
        Me.lblIdentifiant.TabIndex = 1
        Me.lblIdentifiant.Text = "Identifiant"
        '
        'lblMotdePasse
        '
        Me.lblMotdePasse.AutoSize = True
        Me.lblMotdePasse.Location = New System.Drawing.Point(23, 42)
        Me.lblMotdePasse.Name = "lblMotdePasse"
        Me.lblMotdePasse.Size = New System.Drawing.Size(71, 13)
        Me.lblMotdePasse.TabIndex = 2
        Me.lblMotdePasse.Text = "Mot de passe"
        '
        'txtIdentifiant
        '
        Me.txtIdentifiant.Location = New System.Drawing.Point(105, 13)
        Me.txtIdentifiant.Name = "txtIdentifiant"
        Me.txtIdentifiant.Size = New System.Drawing.Size(121, 20)
        Me.txtIdentifiant.TabIndex = 0
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(105, 39)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(121, 20)
        Me.txtPassword.TabIndex = 1
        '
        'lklEnregistrer
        '
        Me.lklEnregistrer.AutoSize = True
        Me.lklEnregistrer.Location = New System.Drawing.Point(23, 93)
        Me.lklEnregistrer.Name = "lklEnregistrer"
        Me.lklEnregistrer.Size = New System.Drawing.Size(65, 13)
        Me.lklEnregistrer.TabIndex = 2
        Me.lklEnregistrer.TabStop = True
        Me.lklEnregistrer.Text = "S'enregistrer"
        '
        'chkSave
        '
        Me.chkSave.AutoSize = True
        Me.chkSave.Location = New System.Drawing.Point(25, 65)
        Me.chkSave.Name = "chkSave"
        Me.chkSave.Size = New System.Drawing.Size(163, 17)
        Me.chkSave.TabIndex = 2
        Me.chkSave.Text = "Sauvegarder mes identifiants"
        Me.chkSave.UseVisualStyleBackColor = True
        '
        'frmConnexion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(255, 117)
        Me.Controls.Add(Me.chkSave)
        Me.Controls.Add(Me.lklEnregistrer)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtIdentifiant)
        Me.Controls.Add(Me.lblMotdePasse)
        Me.Controls.Add(Me.lblIdentifiant)
        Me.Controls.Add(Me.btnConnexion)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmConnexion"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "PrinoNex.com V°2"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnConnexion As System.Windows.Forms.Button
    Friend WithEvents lblIdentifiant As System.Windows.Forms.Label
    Friend WithEvents lblMotdePasse As System.Windows.Forms.Label
    Friend WithEvents txtIdentifiant As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents lklEnregistrer As System.Windows.Forms.LinkLabel
    Friend WithEvents chkSave As System.Windows.Forms.CheckBox
End Class
