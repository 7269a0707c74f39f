<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCommissionBookmaker
    Inherits System.Windows.Forms.UserControl

    'UserControl remplace la méthode Dispose pour nettoyer la liste des composants.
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
        Me.lblCommissionBookmaker2 = New System.Windows.Forms.Label()
        Me.LblTauxVersement2 = New System.Windows.Forms.Label()
        Me.lblCommission2 = New System.Windows.Forms.Label()
        Me.lblTaux2 = New System.Windows.Forms.Label()
        Me.btnValider2 = New System.Windows.Forms.Button()
        Me.lblCalculateur2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtCoteB2 = New System.Windows.Forms.TextBox()
        Me.txtCoteA2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtCoteC3 = New System.Windows.Forms.TextBox()
        Me.lblCommissionBookmaker3 = New System.Windows.Forms.Label()
        Me.lblTauxVersement3 = New System.Windows.Forms.Label()
        Me.lblCommission3 = New System.Windows.Forms.Label()
        Me.lblTaux3 = New System.Windows.Forms.Label()
        Me.btnValider3 = New System.Windows.Forms.Button()
        Me.lblCalculateur3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblCoteC = New System.Windows.Forms.Label()
        Me.txtCoteB3 = New System.Windows.Forms.TextBox()
        Me.txtCoteA3 = New System.Windows.Forms.TextBox()
        Me.lblCoteB = New System.Windows.Forms.Label()
        Me.lblCoteA = New System.Windows.Forms.Label()
        Me.lblCalcul = New System.Windows.Forms.Label()
        Me.lblTitreSignes = New System.Windows.Forms.Label()
        Me.lblTitre1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblCommissionBookmaker2
        '
        Me.lblCommissionBookmaker2.BackColor = System.Drawing.Color.Lavender
        Me.lblCommissionBookmaker2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommissionBookmaker2.Location = New System.Drawing.Point(399, 467)
        Me.lblCommissionBookmaker2.Name = "lblCommissionBookmaker2"
        Me.lblCommissionBookmaker2.Size = New System.Drawing.Size(353, 18)
        Me.lblCommissionBookmaker2.TabIndex = 73
        Me.lblCommissionBookmaker2.Text = "%"
        Me.lblCommissionBookmaker2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTauxVersement2
        '
        Me.LblTauxVersement2.BackColor = System.Drawing.Color.Lavender
        Me.LblTauxVersement2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTauxVersement2.Location = New System.Drawing.Point(399, 445)
        Me.LblTauxVersement2.Name = "LblTauxVersement2"
        Me.LblTauxVersement2.Size = New System.Drawing.Size(353, 18)
        Me.LblTauxVersement2.TabIndex = 72
        Me.LblTauxVersement2.Text = "%"
        Me.LblTauxVersement2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCommission2
        '
        Me.lblCommission2.BackColor = System.Drawing.Color.Lavender
        Me.lblCommission2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommission2.ForeColor = System.Drawing.Color.DarkRed
        Me.lblCommission2.Location = New System.Drawing.Point(8, 467)
        Me.lblCommission2.Name = "lblCommission2"
        Me.lblCommission2.Size = New System.Drawing.Size(387, 18)
        Me.lblCommission2.TabIndex = 71
        Me.lblCommission2.Text = "Commission bookmaker :"
        '
        'lblTaux2
        '
        Me.lblTaux2.BackColor = System.Drawing.Color.Lavender
        Me.lblTaux2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTaux2.ForeColor = System.Drawing.Color.DarkRed
        Me.lblTaux2.Location = New System.Drawing.Point(8, 445)
        Me.lblTaux2.Name = "lblTaux2"
        Me.lblTaux2.Size = New System.Drawing.Size(386, 18)
        Me.lblTaux2.TabIndex = 70
        Me.lblTaux2.Text = "Taux de versement :"
        '
        'btnValider2
        '
        Me.btnValider2.FlatAppearance.BorderSize = 3
        Me.btnValider2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnValider2.ForeColor = System.Drawing.Color.DarkRed
        Me.btnValider2.Location = New System.Drawing.Point(315, 403)
        Me.btnValider2.Name = "btnValider2"
        Me.btnValider2.Size = New System.Drawing.Size(157, 28)
        Me.btnValider2.TabIndex = 52
        Me.btnValider2.Text = "VALIDER"
        Me.btnValider2.UseVisualStyleBackColor = True
        '
        'lblCalculateur2
        '
        Me.lblCalculateur2.AutoSize = True
        Me.lblCalculateur2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalculateur2.Location = New System.Drawing.Point(8, 406)
        Me.lblCalculateur2.Name = "lblCalculateur2"
        Me.lblCalculateur2.Size = New System.Drawing.Size(100, 20)
        Me.lblCalculateur2.TabIndex = 69
        Me.lblCalculateur2.Text = "Calculateur"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Blue
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(8, 370)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(744, 20)
        Me.Label7.TabIndex = 68
        '
        'txtCoteB2
        '
        Me.txtCoteB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoteB2.Location = New System.Drawing.Point(335, 344)
        Me.txtCoteB2.Name = "txtCoteB2"
        Me.txtCoteB2.Size = New System.Drawing.Size(116, 21)
        Me.txtCoteB2.TabIndex = 49
        '
        'txtCoteA2
        '
        Me.txtCoteA2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoteA2.Location = New System.Drawing.Point(335, 318)
        Me.txtCoteA2.Name = "txtCoteA2"
        Me.txtCoteA2.Size = New System.Drawing.Size(116, 21)
        Me.txtCoteA2.TabIndex = 48
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(8, 347)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(107, 15)
        Me.Label9.TabIndex = 67
        Me.Label9.Text = "Cote du signe ""B"" :"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 321)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(106, 15)
        Me.Label10.TabIndex = 66
        Me.Label10.Text = "Cote du signe ""A"" :"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Blue
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label11.Location = New System.Drawing.Point(8, 293)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(744, 20)
        Me.Label11.TabIndex = 65
        Me.Label11.Text = "Calcul de la commission du bookmaker"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(681, 266)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(76, 20)
        Me.Label12.TabIndex = 64
        Me.Label12.Text = "2 signes"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 266)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(744, 27)
        Me.Label13.TabIndex = 63
        Me.Label13.Text = "ValueBet"
        '
        'txtCoteC3
        '
        Me.txtCoteC3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoteC3.Location = New System.Drawing.Point(335, 99)
        Me.txtCoteC3.Name = "txtCoteC3"
        Me.txtCoteC3.Size = New System.Drawing.Size(116, 21)
        Me.txtCoteC3.TabIndex = 46
        '
        'lblCommissionBookmaker3
        '
        Me.lblCommissionBookmaker3.BackColor = System.Drawing.Color.Lavender
        Me.lblCommissionBookmaker3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommissionBookmaker3.Location = New System.Drawing.Point(399, 222)
        Me.lblCommissionBookmaker3.Name = "lblCommissionBookmaker3"
        Me.lblCommissionBookmaker3.Size = New System.Drawing.Size(353, 18)
        Me.lblCommissionBookmaker3.TabIndex = 62
        Me.lblCommissionBookmaker3.Text = "%"
        Me.lblCommissionBookmaker3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTauxVersement3
        '
        Me.lblTauxVersement3.BackColor = System.Drawing.Color.Lavender
        Me.lblTauxVersement3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTauxVersement3.Location = New System.Drawing.Point(399, 200)
        Me.lblTauxVersement3.Name = "lblTauxVersement3"
        Me.lblTauxVersement3.Size = New System.Drawing.Size(353, 18)
        Me.lblTauxVersement3.TabIndex = 61
        Me.lblTauxVersement3.Text = "%"
        Me.lblTauxVersement3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCommission3
        '
        Me.lblCommission3.BackColor = System.Drawing.Color.Lavender
        Me.lblCommission3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCommission3.ForeColor = System.Drawing.Color.DarkRed
        Me.lblCommission3.Location = New System.Drawing.Point(8, 222)
        Me.lblCommission3.Name = "lblCommission3"
        Me.lblCommission3.Size = New System.Drawing.Size(387, 18)
        Me.lblCommission3.TabIndex = 60
        Me.lblCommission3.Text = "Commission bookmaker :"
        '
        'lblTaux3
        '
        Me.lblTaux3.BackColor = System.Drawing.Color.Lavender
        Me.lblTaux3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTaux3.ForeColor = System.Drawing.Color.DarkRed
        Me.lblTaux3.Location = New System.Drawing.Point(8, 200)
        Me.lblTaux3.Name = "lblTaux3"
        Me.lblTaux3.Size = New System.Drawing.Size(386, 18)
        Me.lblTaux3.TabIndex = 59
        Me.lblTaux3.Text = "Taux de versement :"
        '
        'btnValider3
        '
        Me.btnValider3.FlatAppearance.BorderSize = 3
        Me.btnValider3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnValider3.ForeColor = System.Drawing.Color.DarkRed
        Me.btnValider3.Location = New System.Drawing.Point(315, 158)
        Me.btnValider3.Name = "btnValider3"
        Me.btnValider3.Size = New System.Drawing.Size(157, 28)
        Me.btnValider3.TabIndex = 47
        Me.btnValider3.Text = "VALIDER"
        Me.btnValider3.UseVisualStyleBackColor = True
        '
        'lblCalculateur3
        '
        Me.lblCalculateur3.AutoSize = True
        Me.lblCalculateur3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalculateur3.Location = New System.Drawing.Point(8, 161)
        Me.lblCalculateur3.Name = "lblCalculateur3"
        Me.lblCalculateur3.Size = New System.Drawing.Size(100, 20)
        Me.lblCalculateur3.TabIndex = 58
        Me.lblCalculateur3.Text = "Calculateur"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Blue
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 125)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(744, 20)
        Me.Label2.TabIndex = 57
        '
        'lblCoteC
        '
        Me.lblCoteC.AutoSize = True
        Me.lblCoteC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoteC.Location = New System.Drawing.Point(8, 102)
        Me.lblCoteC.Name = "lblCoteC"
        Me.lblCoteC.Size = New System.Drawing.Size(107, 15)
        Me.lblCoteC.TabIndex = 56
        Me.lblCoteC.Text = "Cote du signe ""C"" :"
        '
        'txtCoteB3
        '
        Me.txtCoteB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoteB3.Location = New System.Drawing.Point(335, 73)
        Me.txtCoteB3.Name = "txtCoteB3"
        Me.txtCoteB3.Size = New System.Drawing.Size(116, 21)
        Me.txtCoteB3.TabIndex = 45
        '
        'txtCoteA3
        '
        Me.txtCoteA3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCoteA3.Location = New System.Drawing.Point(335, 47)
        Me.txtCoteA3.Name = "txtCoteA3"
        Me.txtCoteA3.Size = New System.Drawing.Size(116, 21)
        Me.txtCoteA3.TabIndex = 44
        '
        'lblCoteB
        '
        Me.lblCoteB.AutoSize = True
        Me.lblCoteB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoteB.Location = New System.Drawing.Point(8, 76)
        Me.lblCoteB.Name = "lblCoteB"
        Me.lblCoteB.Size = New System.Drawing.Size(107, 15)
        Me.lblCoteB.TabIndex = 55
        Me.lblCoteB.Text = "Cote du signe ""B"" :"
        '
        'lblCoteA
        '
        Me.lblCoteA.AutoSize = True
        Me.lblCoteA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCoteA.Location = New System.Drawing.Point(8, 50)
        Me.lblCoteA.Name = "lblCoteA"
        Me.lblCoteA.Size = New System.Drawing.Size(106, 15)
        Me.lblCoteA.TabIndex = 54
        Me.lblCoteA.Text = "Cote du signe ""A"" :"
        '
        'lblCalcul
        '
        Me.lblCalcul.BackColor = System.Drawing.Color.Blue
        Me.lblCalcul.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCalcul.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblCalcul.Location = New System.Drawing.Point(8, 22)
        Me.lblCalcul.Name = "lblCalcul"
        Me.lblCalcul.Size = New System.Drawing.Size(744, 20)
        Me.lblCalcul.TabIndex = 53
        Me.lblCalcul.Text = "Calcul de la commission du bookmaker"
        Me.lblCalcul.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitreSignes
        '
        Me.lblTitreSignes.AutoSize = True
        Me.lblTitreSignes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitreSignes.Location = New System.Drawing.Point(681, -2)
        Me.lblTitreSignes.Name = "lblTitreSignes"
        Me.lblTitreSignes.Size = New System.Drawing.Size(76, 20)
        Me.lblTitreSignes.TabIndex = 51
        Me.lblTitreSignes.Text = "3 signes"
        Me.lblTitreSignes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTitre1
        '
        Me.lblTitre1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitre1.Location = New System.Drawing.Point(8, -5)
        Me.lblTitre1.Name = "lblTitre1"
        Me.lblTitre1.Size = New System.Drawing.Size(744, 27)
        Me.lblTitre1.TabIndex = 50
        Me.lblTitre1.Text = "ValueBet"
        Me.lblTitre1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ucCommissionBookmaker
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.lblCommissionBookmaker2)
        Me.Controls.Add(Me.LblTauxVersement2)
        Me.Controls.Add(Me.lblCommission2)
        Me.Controls.Add(Me.lblTaux2)
        Me.Controls.Add(Me.btnValider2)
        Me.Controls.Add(Me.lblCalculateur2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtCoteB2)
        Me.Controls.Add(Me.txtCoteA2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtCoteC3)
        Me.Controls.Add(Me.lblCommissionBookmaker3)
        Me.Controls.Add(Me.lblTauxVersement3)
        Me.Controls.Add(Me.lblCommission3)
        Me.Controls.Add(Me.lblTaux3)
        Me.Controls.Add(Me.btnValider3)
        Me.Controls.Add(Me.lblCalculateur3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblCoteC)
        Me.Controls.Add(Me.txtCoteB3)
        Me.Controls.Add(Me.txtCoteA3)
        Me.Controls.Add(Me.lblCoteB)
        Me.Controls.Add(Me.lblCoteA)
        Me.Controls.Add(Me.lblCalcul)
        Me.Controls.Add(Me.lblTitreSignes)
        Me.Controls.Add(Me.lblTitre1)
        Me.Name = "ucCommissionBookmaker"
        Me.Size = New System.Drawing.Size(762, 493)
        Me.Tag = "Calculmargebookmaker|marge_bookmaker"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCommissionBookmaker2 As System.Windows.Forms.Label
    Friend WithEvents LblTauxVersement2 As System.Windows.Forms.Label
    Friend WithEvents lblCommission2 As System.Windows.Forms.Label
    Friend WithEvents lblTaux2 As System.Windows.Forms.Label
    Friend WithEvents btnValider2 As System.Windows.Forms.Button
    Friend WithEvents lblCalculateur2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCoteB2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCoteA2 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtCoteC3 As System.Windows.Forms.TextBox
    Friend WithEvents lblCommissionBookmaker3 As System.Windows.Forms.Label
    Friend WithEvents lblTauxVersement3 As System.Windows.Forms.Label
    Friend WithEvents lblCommission3 As System.Windows.Forms.Label
    Friend WithEvents lblTaux3 As System.Windows.Forms.Label
    Friend WithEvents btnValider3 As System.Windows.Forms.Button
    Friend WithEvents lblCalculateur3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblCoteC As System.Windows.Forms.Label
    Friend WithEvents txtCoteB3 As System.Windows.Forms.TextBox
    Friend WithEvents txtCoteA3 As System.Windows.Forms.TextBox
    Friend WithEvents lblCoteB As System.Windows.Forms.Label
    Friend WithEvents lblCoteA As System.Windows.Forms.Label
    Friend WithEvents lblCalcul As System.Windows.Forms.Label
    Friend WithEvents lblTitreSignes As System.Windows.Forms.Label
    Friend WithEvents lblTitre1 As System.Windows.Forms.Label

End Class
