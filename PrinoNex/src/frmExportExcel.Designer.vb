<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExportExcel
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
        Me.lblTitre = New System.Windows.Forms.Label
        Me.lblDossier = New System.Windows.Forms.Label
        Me.txtDossier = New System.Windows.Forms.TextBox
        Me.btnParcourir = New System.Windows.Forms.Button
        Me.lblNomFichier = New System.Windows.Forms.Label
        Me.txtNomFichier = New System.Windows.Forms.TextBox
        Me.lblExtension = New System.Windows.Forms.Label
        Me.lblMessage = New System.Windows.Forms.Label
        Me.btnEnregistrer = New System.Windows.Forms.Button
        Me.btnAnnuler = New System.Windows.Forms.Button
        Me.fbd = New System.Windows.Forms.FolderBrowserDialog
        Me.SuspendLayout()
        '
        'lblTitre
        '
        Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitre.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblTitre.Location = New System.Drawing.Point(12, 9)
        Me.lblTitre.Name = "lblTitre"
        Me.lblTitre.Size = New System.Drawing.Size(500, 23)
        Me.lblTitre.TabIndex = 0
        Me.lblTitre.Text = "Enregistrer une liste sur votre ordinateur"
        '
        'lblDossier
        '
        Me.lblDossier.AutoSize = True
        Me.lblDossier.Location = New System.Drawing.Point(12, 45)
        Me.lblDossier.Name = "lblDossier"
        Me.lblDossier.Size = New System.Drawing.Size(48, 13)
        Me.lblDossier.TabIndex = 1
        Me.lblDossier.Text = "Dossier :"
        '
        'txtDossier
        '
        Me.txtDossier.Location = New System.Drawing.Point(110, 42)
        Me.txtDossier.Name = "txtDossier"
        Me.txtDossier.Size = New System.Drawing.Size(362, 20)
        Me.txtDossier.TabIndex = 2
        '
        'btnParcourir
        '
        Me.btnParcourir.Location = New System.Drawing.Point(478, 40)
        Me.btnParcourir.Name = "btnParcourir"
        Me.btnParcourir.Size = New System.Drawing.Size(34, 23)
        Me.btnParcourir.TabIndex = 3
        Me.btnParcourir.Text = "..."
        Me.btnParcourir.UseVisualStyleBackColor = True
        '
        'lblNomFichier
        '
        Me.lblNomFichier.AutoSize = True
        Me.lblNomFichier.Location = New System.Drawing.Point(12, 75)
        Me.lblNomFichier.Name = "lblNomFichier"
        Me.lblNomFichier.Size = New System.Drawing.Size(85, 13)
        Me.lblNomFichier.TabIndex = 4
        Me.lblNomFichier.Text = "Nom du fichier :"
        '
        'txtNomFichier
        '
        Me.txtNomFichier.Location = New System.Drawing.Point(110, 72)
        Me.txtNomFichier.Name = "txtNomFichier"
        Me.txtNomFichier.Size = New System.Drawing.Size(362, 20)
        Me.txtNomFichier.TabIndex = 5
        '
        'lblExtension
        '
        Me.lblExtension.AutoSize = True
        Me.lblExtension.Location = New System.Drawing.Point(478, 75)
        Me.lblExtension.Name = "lblExtension"
        Me.lblExtension.Size = New System.Drawing.Size(27, 13)
        Me.lblExtension.TabIndex = 6
        Me.lblExtension.Text = ".csv"
        '
        'lblMessage
        '
        Me.lblMessage.Location = New System.Drawing.Point(12, 102)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(500, 30)
        Me.lblMessage.TabIndex = 7
        '
        'btnEnregistrer
        '
        Me.btnEnregistrer.Location = New System.Drawing.Point(326, 138)
        Me.btnEnregistrer.Name = "btnEnregistrer"
        Me.btnEnregistrer.Size = New System.Drawing.Size(90, 28)
        Me.btnEnregistrer.TabIndex = 8
        Me.btnEnregistrer.Text = "&Enregistrer"
        Me.btnEnregistrer.UseVisualStyleBackColor = True
        '
        'btnAnnuler
        '
        Me.btnAnnuler.Location = New System.Drawing.Point(422, 138)
        Me.btnAnnuler.Name = "btnAnnuler"
        Me.btnAnnuler.Size = New System.Drawing.Size(90, 28)
        Me.btnAnnuler.TabIndex = 9
        Me.btnAnnuler.Text = "&Annuler"
        Me.btnAnnuler.UseVisualStyleBackColor = True
        '
        'frmExportExcel
        '
        Me.AcceptButton = Me.btnEnregistrer
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(524, 178)
        Me.Controls.Add(Me.btnAnnuler)
        Me.Controls.Add(Me.btnEnregistrer)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.lblExtension)
        Me.Controls.Add(Me.txtNomFichier)
        Me.Controls.Add(Me.lblNomFichier)
        Me.Controls.Add(Me.btnParcourir)
        Me.Controls.Add(Me.txtDossier)
        Me.Controls.Add(Me.lblDossier)
        Me.Controls.Add(Me.lblTitre)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmExportExcel"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Enregistrer une liste sur votre ordinateur"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitre As System.Windows.Forms.Label
    Friend WithEvents lblDossier As System.Windows.Forms.Label
    Friend WithEvents txtDossier As System.Windows.Forms.TextBox
    Friend WithEvents btnParcourir As System.Windows.Forms.Button
    Friend WithEvents lblNomFichier As System.Windows.Forms.Label
    Friend WithEvents txtNomFichier As System.Windows.Forms.TextBox
    Friend WithEvents lblExtension As System.Windows.Forms.Label
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents btnEnregistrer As System.Windows.Forms.Button
    Friend WithEvents btnAnnuler As System.Windows.Forms.Button
    Friend WithEvents fbd As System.Windows.Forms.FolderBrowserDialog
End Class
