<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMenuCalculateur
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
        Me.btnAnnuler = New System.Windows.Forms.Button
        Me.btnCalc1 = New System.Windows.Forms.Button
        Me.pcbCalc1 = New System.Windows.Forms.PictureBox
        Me.btnCalc2 = New System.Windows.Forms.Button
        Me.pcbCalc2 = New System.Windows.Forms.PictureBox
        Me.btnCalc3 = New System.Windows.Forms.Button
        Me.pcbCalc3 = New System.Windows.Forms.PictureBox
        Me.btnCalc4 = New System.Windows.Forms.Button
        Me.pcbCalc4 = New System.Windows.Forms.PictureBox
        Me.btnCalc5 = New System.Windows.Forms.Button
        Me.pcbCalc5 = New System.Windows.Forms.PictureBox
        Me.btnCalc6 = New System.Windows.Forms.Button
        Me.pcbCalc6 = New System.Windows.Forms.PictureBox
        Me.btnCalc7 = New System.Windows.Forms.Button
        Me.pcbCalc7 = New System.Windows.Forms.PictureBox
        Me.btnCalc8 = New System.Windows.Forms.Button
        Me.pcbCalc8 = New System.Windows.Forms.PictureBox
        Me.btnCalc9 = New System.Windows.Forms.Button
        Me.pcbCalc9 = New System.Windows.Forms.PictureBox
        Me.btnCalc10 = New System.Windows.Forms.Button
        Me.pcbCalc10 = New System.Windows.Forms.PictureBox
        Me.pcbActive = New System.Windows.Forms.PictureBox
        Me.lblLicence1 = New System.Windows.Forms.Label
        Me.lblLicence2 = New System.Windows.Forms.Label
        Me.lblLicence3 = New System.Windows.Forms.Label
        Me.lklBoutique = New System.Windows.Forms.LinkLabel
        CType(Me.pcbCalc1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbCalc2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbCalc3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbCalc4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbCalc5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbCalc6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbCalc7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbCalc8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbCalc9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pcbCalc10, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label1.Size = New System.Drawing.Size(138, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Calculateurs"
        '
        'btnCalc1
        '
        Me.btnCalc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalc1.Location = New System.Drawing.Point(110, 68)
        Me.btnCalc1.Name = "btnCalc1"
        Me.btnCalc1.Size = New System.Drawing.Size(296, 23)
        Me.btnCalc1.TabIndex = 1
        Me.btnCalc1.Tag = "1|BC1GR|0"
        Me.btnCalc1.Text = "100% Gagnant ou Remboursé"
        Me.btnCalc1.UseVisualStyleBackColor = True
        '
        'pcbCalc1
        '
        Me.pcbCalc1.Location = New System.Drawing.Point(412, 71)
        Me.pcbCalc1.Name = "pcbCalc1"
        Me.pcbCalc1.Size = New System.Drawing.Size(16, 16)
        Me.pcbCalc1.TabIndex = 21
        Me.pcbCalc1.TabStop = False
        '
        'btnCalc2
        '
        Me.btnCalc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalc2.Location = New System.Drawing.Point(110, 94)
        Me.btnCalc2.Name = "btnCalc2"
        Me.btnCalc2.Size = New System.Drawing.Size(296, 23)
        Me.btnCalc2.TabIndex = 2
        Me.btnCalc2.Tag = "2|BC1DC|0"
        Me.btnCalc2.Text = "Double chance"
        Me.btnCalc2.UseVisualStyleBackColor = True
        '
        'pcbCalc2
        '
        Me.pcbCalc2.Location = New System.Drawing.Point(412, 97)
        Me.pcbCalc2.Name = "pcbCalc2"
        Me.pcbCalc2.Size = New System.Drawing.Size(16, 16)
        Me.pcbCalc2.TabIndex = 22
        Me.pcbCalc2.TabStop = False
        '
        'btnCalc3
        '
        Me.btnCalc3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalc3.Location = New System.Drawing.Point(110, 120)
        Me.btnCalc3.Name = "btnCalc3"
        Me.btnCalc3.Size = New System.Drawing.Size(296, 23)
        Me.btnCalc3.TabIndex = 3
        Me.btnCalc3.Tag = "3|BC1G3|0"
        Me.btnCalc3.Text = "Surebet 3 signes"
        Me.btnCalc3.UseVisualStyleBackColor = True
        '
        'pcbCalc3
        '
        Me.pcbCalc3.Location = New System.Drawing.Point(412, 123)
        Me.pcbCalc3.Name = "pcbCalc3"
        Me.pcbCalc3.Size = New System.Drawing.Size(16, 16)
        Me.pcbCalc3.TabIndex = 23
        Me.pcbCalc3.TabStop = False
        '
        'btnCalc4
        '
        Me.btnCalc4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalc4.Location = New System.Drawing.Point(110, 146)
        Me.btnCalc4.Name = "btnCalc4"
        Me.btnCalc4.Size = New System.Drawing.Size(296, 23)
        Me.btnCalc4.TabIndex = 4
        Me.btnCalc4.Tag = "4|BC1G2|0"
        Me.btnCalc4.Text = "Surebet 2 signes"
        Me.btnCalc4.UseVisualStyleBackColor = True
        '
        'pcbCalc4
        '
        Me.pcbCalc4.Location = New System.Drawing.Point(412, 149)
        Me.pcbCalc4.Name = "pcbCalc4"
        Me.pcbCalc4.Size = New System.Drawing.Size(16, 16)
        Me.pcbCalc4.TabIndex = 24
        Me.pcbCalc4.TabStop = False
        '
        'btnCalc5
        '
        Me.btnCalc5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalc5.Location = New System.Drawing.Point(110, 172)
        Me.btnCalc5.Name = "btnCalc5"
        Me.btnCalc5.Size = New System.Drawing.Size(296, 23)
        Me.btnCalc5.TabIndex = 5
        Me.btnCalc5.Tag = "5|BC1G2R1|0"
        Me.btnCalc5.Text = "Surebet : 2 Gagnants && 1 Remboursé"
        Me.btnCalc5.UseVisualStyleBackColor = True
        '
        'pcbCalc5
        '
        Me.pcbCalc5.Location = New System.Drawing.Point(412, 175)
        Me.pcbCalc5.Name = "pcbCalc5"
        Me.pcbCalc5.Size = New System.Drawing.Size(16, 16)
        Me.pcbCalc5.TabIndex = 25
        Me.pcbCalc5.TabStop = False
        '
        'btnCalc6
        '
        Me.btnCalc6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalc6.Location = New System.Drawing.Point(110, 198)
        Me.btnCalc6.Name = "btnCalc6"
        Me.btnCalc6.Size = New System.Drawing.Size(296, 23)
        Me.btnCalc6.TabIndex = 6
        Me.btnCalc6.Tag = "6|BC1G1R2|0"
        Me.btnCalc6.Text = "Surebet : 1 Gagnant && 2 Remboursés"
        Me.btnCalc6.UseVisualStyleBackColor = True
        '
        'pcbCalc6
        '
        Me.pcbCalc6.Location = New System.Drawing.Point(412, 201)
        Me.pcbCalc6.Name = "pcbCalc6"
        Me.pcbCalc6.Size = New System.Drawing.Size(16, 16)
        Me.pcbCalc6.TabIndex = 26
        Me.pcbCalc6.TabStop = False
        '
        'btnCalc7
        '
        Me.btnCalc7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalc7.Location = New System.Drawing.Point(110, 224)
        Me.btnCalc7.Name = "btnCalc7"
        Me.btnCalc7.Size = New System.Drawing.Size(296, 23)
        Me.btnCalc7.TabIndex = 7
        Me.btnCalc7.Tag = "7|BC1GRPM|0"
        Me.btnCalc7.Text = "Réajustement Surebet et/ou optimisation mise"
        Me.btnCalc7.UseVisualStyleBackColor = True
        '
        'pcbCalc7
        '
        Me.pcbCalc7.Location = New System.Drawing.Point(412, 227)
        Me.pcbCalc7.Name = "pcbCalc7"
        Me.pcbCalc7.Size = New System.Drawing.Size(16, 16)
        Me.pcbCalc7.TabIndex = 27
        Me.pcbCalc7.TabStop = False
        '
        'btnCalc8
        '
        Me.btnCalc8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalc8.Location = New System.Drawing.Point(110, 250)
        Me.btnCalc8.Name = "btnCalc8"
        Me.btnCalc8.Size = New System.Drawing.Size(296, 23)
        Me.btnCalc8.TabIndex = 8
        Me.btnCalc8.Tag = "8|BC1GRPB|0"
        Me.btnCalc8.Text = "Réajustement Surebet et/ou optimisation bénéfice"
        Me.btnCalc8.UseVisualStyleBackColor = True
        '
        'pcbCalc8
        '
        Me.pcbCalc8.Location = New System.Drawing.Point(412, 253)
        Me.pcbCalc8.Name = "pcbCalc8"
        Me.pcbCalc8.Size = New System.Drawing.Size(16, 16)
        Me.pcbCalc8.TabIndex = 28
        Me.pcbCalc8.TabStop = False
        '
        'btnCalc9
        '
        Me.btnCalc9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalc9.Location = New System.Drawing.Point(110, 276)
        Me.btnCalc9.Name = "btnCalc9"
        Me.btnCalc9.Size = New System.Drawing.Size(296, 23)
        Me.btnCalc9.TabIndex = 9
        Me.btnCalc9.Tag = "9|BC1V|0"
        Me.btnCalc9.Text = "Valuebet"
        Me.btnCalc9.UseVisualStyleBackColor = True
        '
        'pcbCalc9
        '
        Me.pcbCalc9.Location = New System.Drawing.Point(412, 279)
        Me.pcbCalc9.Name = "pcbCalc9"
        Me.pcbCalc9.Size = New System.Drawing.Size(16, 16)
        Me.pcbCalc9.TabIndex = 29
        Me.pcbCalc9.TabStop = False
        '
        'btnCalc10
        '
        Me.btnCalc10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalc10.Location = New System.Drawing.Point(110, 302)
        Me.btnCalc10.Name = "btnCalc10"
        Me.btnCalc10.Size = New System.Drawing.Size(296, 23)
        Me.btnCalc10.TabIndex = 10
        Me.btnCalc10.Tag = "10|BC1GRMB|0"
        Me.btnCalc10.Text = "Calcul de la commission du bookmaker"
        Me.btnCalc10.UseVisualStyleBackColor = True
        '
        'pcbCalc10
        '
        Me.pcbCalc10.Location = New System.Drawing.Point(412, 305)
        Me.pcbCalc10.Name = "pcbCalc10"
        Me.pcbCalc10.Size = New System.Drawing.Size(16, 16)
        Me.pcbCalc10.TabIndex = 30
        Me.pcbCalc10.TabStop = False
        '
        'btnAnnuler
        '
        Me.btnAnnuler.AutoSize = True
        Me.btnAnnuler.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnnuler.Image = Global.PrinoNex.My.Resources.Resources.cancel
        Me.btnAnnuler.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAnnuler.Location = New System.Drawing.Point(383, 336)
        Me.btnAnnuler.Name = "btnAnnuler"
        Me.btnAnnuler.Size = New System.Drawing.Size(88, 32)
        Me.btnAnnuler.TabIndex = 11
        Me.btnAnnuler.Text = "  &Fermer"
        Me.btnAnnuler.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAnnuler.UseVisualStyleBackColor = True
        '
        'pcbActive
        '
        Me.pcbActive.Image = Global.PrinoNex.My.Resources.Resources.active16x16bis
        Me.pcbActive.Location = New System.Drawing.Point(25, 376)
        Me.pcbActive.Name = "pcbActive"
        Me.pcbActive.Size = New System.Drawing.Size(16, 16)
        Me.pcbActive.TabIndex = 31
        Me.pcbActive.TabStop = False
        '
        'lblLicence1
        '
        Me.lblLicence1.AutoSize = True
        Me.lblLicence1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblLicence1.Location = New System.Drawing.Point(45, 378)
        Me.lblLicence1.Name = "lblLicence1"
        Me.lblLicence1.Size = New System.Drawing.Size(210, 13)
        Me.lblLicence1.TabIndex = 32
        Me.lblLicence1.Text = "Vous disposez du droit d'utilisation libre."
        '
        'lblLicence2
        '
        Me.lblLicence2.AutoSize = True
        Me.lblLicence2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblLicence2.Location = New System.Drawing.Point(25, 398)
        Me.lblLicence2.Name = "lblLicence2"
        Me.lblLicence2.Size = New System.Drawing.Size(340, 13)
        Me.lblLicence2.TabIndex = 33
        Me.lblLicence2.Text = "Pour acquérir les droits de licence des répartiteurs non accessibles, "
        '
        'lblLicence3
        '
        Me.lblLicence3.AutoSize = True
        Me.lblLicence3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblLicence3.Location = New System.Drawing.Point(25, 416)
        Me.lblLicence3.Name = "lblLicence3"
        Me.lblLicence3.Size = New System.Drawing.Size(200, 13)
        Me.lblLicence3.TabIndex = 34
        Me.lblLicence3.Text = "veuillez vous connecter à la boutique :"
        '
        'lklBoutique
        '
        Me.lklBoutique.AutoSize = True
        Me.lklBoutique.Location = New System.Drawing.Point(230, 416)
        Me.lklBoutique.Name = "lklBoutique"
        Me.lklBoutique.Size = New System.Drawing.Size(130, 13)
        Me.lklBoutique.TabIndex = 35
        Me.lklBoutique.TabStop = True
        Me.lklBoutique.Text = "www.shop-demo.example"
        '
        'frmMenuCalculateur
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(516, 446)
        Me.Controls.Add(Me.lklBoutique)
        Me.Controls.Add(Me.lblLicence3)
        Me.Controls.Add(Me.lblLicence2)
        Me.Controls.Add(Me.lblLicence1)
        Me.Controls.Add(Me.pcbActive)
        Me.Controls.Add(Me.pcbCalc1)
        Me.Controls.Add(Me.btnCalc1)
        Me.Controls.Add(Me.pcbCalc2)
        Me.Controls.Add(Me.btnCalc2)
        Me.Controls.Add(Me.pcbCalc3)
        Me.Controls.Add(Me.btnCalc3)
        Me.Controls.Add(Me.pcbCalc4)
        Me.Controls.Add(Me.btnCalc4)
        Me.Controls.Add(Me.pcbCalc5)
        Me.Controls.Add(Me.btnCalc5)
        Me.Controls.Add(Me.pcbCalc6)
        Me.Controls.Add(Me.btnCalc6)
        Me.Controls.Add(Me.pcbCalc7)
        Me.Controls.Add(Me.btnCalc7)
        Me.Controls.Add(Me.pcbCalc8)
        Me.Controls.Add(Me.btnCalc8)
        Me.Controls.Add(Me.pcbCalc9)
        Me.Controls.Add(Me.btnCalc9)
        Me.Controls.Add(Me.pcbCalc10)
        Me.Controls.Add(Me.btnCalc10)
        Me.Controls.Add(Me.btnAnnuler)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMenuCalculateur"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Menu Calculateurs"
        CType(Me.pcbCalc1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbCalc2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbCalc3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbCalc4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbCalc5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbCalc6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbCalc7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbCalc8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbCalc9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbCalc10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pcbActive, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnAnnuler As System.Windows.Forms.Button
    Friend WithEvents btnCalc1 As System.Windows.Forms.Button
    Friend WithEvents pcbCalc1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCalc2 As System.Windows.Forms.Button
    Friend WithEvents pcbCalc2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCalc3 As System.Windows.Forms.Button
    Friend WithEvents pcbCalc3 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCalc4 As System.Windows.Forms.Button
    Friend WithEvents pcbCalc4 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCalc5 As System.Windows.Forms.Button
    Friend WithEvents pcbCalc5 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCalc6 As System.Windows.Forms.Button
    Friend WithEvents pcbCalc6 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCalc7 As System.Windows.Forms.Button
    Friend WithEvents pcbCalc7 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCalc8 As System.Windows.Forms.Button
    Friend WithEvents pcbCalc8 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCalc9 As System.Windows.Forms.Button
    Friend WithEvents pcbCalc9 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCalc10 As System.Windows.Forms.Button
    Friend WithEvents pcbCalc10 As System.Windows.Forms.PictureBox
    Friend WithEvents pcbActive As System.Windows.Forms.PictureBox
    Friend WithEvents lblLicence1 As System.Windows.Forms.Label
    Friend WithEvents lblLicence2 As System.Windows.Forms.Label
    Friend WithEvents lblLicence3 As System.Windows.Forms.Label
    Friend WithEvents lklBoutique As System.Windows.Forms.LinkLabel
End Class
