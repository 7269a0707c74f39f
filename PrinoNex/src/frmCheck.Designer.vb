<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCheck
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCheck))
        Me.lblContinue = New System.Windows.Forms.Label
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.txtLastName = New System.Windows.Forms.TextBox
        Me.txtFirstName = New System.Windows.Forms.TextBox
        Me.lblTitre = New System.Windows.Forms.Label
        Me.lblInfo1 = New System.Windows.Forms.Label
        Me.lblInfo2 = New System.Windows.Forms.Label
        Me.pnlAge = New System.Windows.Forms.Panel
        Me.lblEmail = New System.Windows.Forms.Label
        Me.lblLastName = New System.Windows.Forms.Label
        Me.lblFirstName = New System.Windows.Forms.Label
        Me.chkSaveBirthDate = New System.Windows.Forms.CheckBox
        Me.lblSep2 = New System.Windows.Forms.Label
        Me.lblSep1 = New System.Windows.Forms.Label
        Me.cboYear = New System.Windows.Forms.ComboBox
        Me.cboMonth = New System.Windows.Forms.ComboBox
        Me.cboDay = New System.Windows.Forms.ComboBox
        Me.pnlLocation = New System.Windows.Forms.Panel
        Me.lklAccess = New System.Windows.Forms.LinkLabel
        Me.chkSaveAttest = New System.Windows.Forms.CheckBox
        Me.chkAttest = New System.Windows.Forms.CheckBox
        Me.lblLocation = New System.Windows.Forms.Label
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAge.SuspendLayout()
        Me.pnlLocation.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblContinue
        '
        Me.lblContinue.AutoSize = True
        Me.lblContinue.BackColor = System.Drawing.Color.Gold
        Me.lblContinue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContinue.ForeColor = System.Drawing.Color.Black
        Me.lblContinue.Location = New System.Drawing.Point(193, 226)
        Me.lblContinue.Name = "lblContinue"
        Me.lblContinue.Size = New System.Drawing.Size(97, 16)
        Me.lblContinue.TabIndex = 9
        Me.lblContinue.Text = "CONTINUER"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'txtEmail
        '
        Me.ErrorProvider1.SetError(Me.txtEmail, "Information obligatoire")
        Me.txtEmail.Location = New System.Drawing.Point(67, 66)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(181, 21)
        Me.txtEmail.TabIndex = 4
        '
        'txtLastName
        '
        Me.ErrorProvider1.SetError(Me.txtLastName, "Information obligatoire")
        Me.txtLastName.Location = New System.Drawing.Point(171, 113)
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(138, 21)
        Me.txtLastName.TabIndex = 6
        '
        'txtFirstName
        '
        Me.ErrorProvider1.SetError(Me.txtFirstName, "Information obligatoire")
        Me.txtFirstName.Location = New System.Drawing.Point(15, 113)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(137, 21)
        Me.txtFirstName.TabIndex = 5
        '
        'lblTitre
        '
        Me.lblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitre.Location = New System.Drawing.Point(14, 11)
        Me.lblTitre.Name = "lblTitre"
        Me.lblTitre.Size = New System.Drawing.Size(453, 38)
        Me.lblTitre.TabIndex = 14
        Me.lblTitre.Text = "Veuillez S.V.P. entrer votre date de naissance afin de vérifier que vous avez plus" & _
            " de 18 ans."
        Me.lblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInfo1
        '
        Me.lblInfo1.Location = New System.Drawing.Point(14, 263)
        Me.lblInfo1.Name = "lblInfo1"
        Me.lblInfo1.Size = New System.Drawing.Size(447, 65)
        Me.lblInfo1.TabIndex = 15
        Me.lblInfo1.Text = resources.GetString("lblInfo1.Text")
        '
        'lblInfo2
        '
        Me.lblInfo2.Location = New System.Drawing.Point(14, 342)
        Me.lblInfo2.Name = "lblInfo2"
        Me.lblInfo2.Size = New System.Drawing.Size(447, 36)
        Me.lblInfo2.TabIndex = 16
        Me.lblInfo2.Text = "*Veuillez S.V.P. ne cocher cette case que si personne de moins de 18 ans n'utilise" & _
            " cet ordinateur."
        '
        'pnlAge
        '
        Me.pnlAge.Controls.Add(Me.txtEmail)
        Me.pnlAge.Controls.Add(Me.txtLastName)
        Me.pnlAge.Controls.Add(Me.txtFirstName)
        Me.pnlAge.Controls.Add(Me.lblEmail)
        Me.pnlAge.Controls.Add(Me.lblLastName)
        Me.pnlAge.Controls.Add(Me.lblFirstName)
        Me.pnlAge.Controls.Add(Me.chkSaveBirthDate)
        Me.pnlAge.Controls.Add(Me.lblSep2)
        Me.pnlAge.Controls.Add(Me.lblSep1)
        Me.pnlAge.Controls.Add(Me.cboYear)
        Me.pnlAge.Controls.Add(Me.cboMonth)
        Me.pnlAge.Controls.Add(Me.cboDay)
        Me.pnlAge.Location = New System.Drawing.Point(81, 59)
        Me.pnlAge.Name = "pnlAge"
        Me.pnlAge.Size = New System.Drawing.Size(383, 159)
        Me.pnlAge.TabIndex = 17
        Me.pnlAge.Visible = False
        '
        'lblEmail
        '
        Me.lblEmail.AutoSize = True
        Me.lblEmail.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblEmail.Location = New System.Drawing.Point(12, 90)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(290, 15)
        Me.lblEmail.TabIndex = 22
        Me.lblEmail.Text = "Veuillez saisir une adresse email personnelle valide"
        Me.lblEmail.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLastName
        '
        Me.lblLastName.AutoSize = True
        Me.lblLastName.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblLastName.Location = New System.Drawing.Point(215, 137)
        Me.lblLastName.Name = "lblLastName"
        Me.lblLastName.Size = New System.Drawing.Size(51, 15)
        Me.lblLastName.TabIndex = 21
        Me.lblLastName.Text = "Prénom"
        Me.lblLastName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFirstName
        '
        Me.lblFirstName.AutoSize = True
        Me.lblFirstName.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblFirstName.Location = New System.Drawing.Point(66, 137)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.Size = New System.Drawing.Size(34, 15)
        Me.lblFirstName.TabIndex = 20
        Me.lblFirstName.Text = "Nom"
        Me.lblFirstName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkSaveBirthDate
        '
        Me.chkSaveBirthDate.AutoSize = True
        Me.chkSaveBirthDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSaveBirthDate.ForeColor = System.Drawing.Color.DarkOrange
        Me.chkSaveBirthDate.Location = New System.Drawing.Point(31, 35)
        Me.chkSaveBirthDate.Name = "chkSaveBirthDate"
        Me.chkSaveBirthDate.Size = New System.Drawing.Size(225, 19)
        Me.chkSaveBirthDate.TabIndex = 3
        Me.chkSaveBirthDate.Text = "Sauvegarder ma date de naissance*"
        Me.chkSaveBirthDate.UseVisualStyleBackColor = True
        '
        'lblSep2
        '
        Me.lblSep2.AutoSize = True
        Me.lblSep2.BackColor = System.Drawing.Color.Transparent
        Me.lblSep2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSep2.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblSep2.Location = New System.Drawing.Point(170, 6)
        Me.lblSep2.Name = "lblSep2"
        Me.lblSep2.Size = New System.Drawing.Size(13, 18)
        Me.lblSep2.TabIndex = 18
        Me.lblSep2.Text = "."
        '
        'lblSep1
        '
        Me.lblSep1.AutoSize = True
        Me.lblSep1.BackColor = System.Drawing.Color.Transparent
        Me.lblSep1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSep1.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblSep1.Location = New System.Drawing.Point(112, 6)
        Me.lblSep1.Name = "lblSep1"
        Me.lblSep1.Size = New System.Drawing.Size(13, 18)
        Me.lblSep1.TabIndex = 17
        Me.lblSep1.Text = "."
        '
        'cboYear
        '
        Me.cboYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYear.FormattingEnabled = True
        Me.cboYear.Location = New System.Drawing.Point(183, 1)
        Me.cboYear.Name = "cboYear"
        Me.cboYear.Size = New System.Drawing.Size(64, 23)
        Me.cboYear.TabIndex = 2
        '
        'cboMonth
        '
        Me.cboMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMonth.FormattingEnabled = True
        Me.cboMonth.Location = New System.Drawing.Point(125, 1)
        Me.cboMonth.Name = "cboMonth"
        Me.cboMonth.Size = New System.Drawing.Size(44, 23)
        Me.cboMonth.TabIndex = 1
        '
        'cboDay
        '
        Me.cboDay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDay.FormattingEnabled = True
        Me.cboDay.Location = New System.Drawing.Point(67, 1)
        Me.cboDay.Name = "cboDay"
        Me.cboDay.Size = New System.Drawing.Size(44, 23)
        Me.cboDay.TabIndex = 0
        '
        'pnlLocation
        '
        Me.pnlLocation.Controls.Add(Me.lklAccess)
        Me.pnlLocation.Controls.Add(Me.chkSaveAttest)
        Me.pnlLocation.Controls.Add(Me.chkAttest)
        Me.pnlLocation.Controls.Add(Me.lblLocation)
        Me.pnlLocation.Location = New System.Drawing.Point(40, 60)
        Me.pnlLocation.Name = "pnlLocation"
        Me.pnlLocation.Size = New System.Drawing.Size(399, 158)
        Me.pnlLocation.TabIndex = 18
        Me.pnlLocation.Visible = False
        '
        'lklAccess
        '
        Me.lklAccess.AutoSize = True
        Me.lklAccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lklAccess.LinkColor = System.Drawing.Color.DarkOrange
        Me.lklAccess.Location = New System.Drawing.Point(44, 71)
        Me.lklAccess.Name = "lklAccess"
        Me.lklAccess.Size = New System.Drawing.Size(310, 13)
        Me.lklAccess.TabIndex = 3
        Me.lklAccess.TabStop = True
        Me.lklAccess.Text = "(Accès aux textes de la législtation Française http://www.arjel.fr)"
        '
        'chkSaveAttest
        '
        Me.chkSaveAttest.AutoSize = True
        Me.chkSaveAttest.Location = New System.Drawing.Point(60, 112)
        Me.chkSaveAttest.Name = "chkSaveAttest"
        Me.chkSaveAttest.Size = New System.Drawing.Size(251, 19)
        Me.chkSaveAttest.TabIndex = 8
        Me.chkSaveAttest.Text = "Sauvegarder le territoire de consultation *"
        Me.chkSaveAttest.UseVisualStyleBackColor = True
        '
        'chkAttest
        '
        Me.chkAttest.AutoSize = True
        Me.chkAttest.Location = New System.Drawing.Point(60, 53)
        Me.chkAttest.Name = "chkAttest"
        Me.chkAttest.Size = New System.Drawing.Size(279, 19)
        Me.chkAttest.TabIndex = 7
        Me.chkAttest.Text = "J'atteste être en droit territorial de consultation."
        Me.chkAttest.UseVisualStyleBackColor = True
        '
        'lblLocation
        '
        Me.lblLocation.Location = New System.Drawing.Point(2, 1)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(396, 43)
        Me.lblLocation.TabIndex = 0
        Me.lblLocation.Text = "Si vous êtes Français, veuillez S.V.P. confirmer que vous n'êtes pas sur le terri" & _
            "toire Français au moment de la consultation."
        '
        'frmCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(479, 394)
        Me.Controls.Add(Me.pnlAge)
        Me.Controls.Add(Me.pnlLocation)
        Me.Controls.Add(Me.lblInfo2)
        Me.Controls.Add(Me.lblInfo1)
        Me.Controls.Add(Me.lblTitre)
        Me.Controls.Add(Me.lblContinue)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.DarkOrange
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmCheck"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bienvenue sur PrinoNex International"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAge.ResumeLayout(False)
        Me.pnlAge.PerformLayout()
        Me.pnlLocation.ResumeLayout(False)
        Me.pnlLocation.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblContinue As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents lblTitre As System.Windows.Forms.Label
    Friend WithEvents lblInfo1 As System.Windows.Forms.Label
    Friend WithEvents lblInfo2 As System.Windows.Forms.Label
    Friend WithEvents pnlLocation As System.Windows.Forms.Panel
    Friend WithEvents pnlAge As System.Windows.Forms.Panel
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents txtLastName As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents lblLastName As System.Windows.Forms.Label
    Friend WithEvents lblFirstName As System.Windows.Forms.Label
    Friend WithEvents chkSaveBirthDate As System.Windows.Forms.CheckBox
    Friend WithEvents lblSep2 As System.Windows.Forms.Label
    Friend WithEvents lblSep1 As System.Windows.Forms.Label
    Friend WithEvents cboYear As System.Windows.Forms.ComboBox
    Friend WithEvents cboMonth As System.Windows.Forms.ComboBox
    Friend WithEvents cboDay As System.Windows.Forms.ComboBox
    Friend WithEvents lblLocation As System.Windows.Forms.Label
    Friend WithEvents chkSaveAttest As System.Windows.Forms.CheckBox
    Friend WithEvents chkAttest As System.Windows.Forms.CheckBox
    Friend WithEvents lklAccess As System.Windows.Forms.LinkLabel
End Class
