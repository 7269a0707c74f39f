''' <summary>
''' Shows a gate dialog that, depending on the mode passed to showPanel, either checks that the user
''' is at least 18 from a birth date plus email and names, or asks for an attestation of living
''' permanently outside France. showPanel must be called before the form is displayed, because it
''' sets the mode, fills the texts and fills the date lists. The Continue area is a label with a
''' hand-painted rounded frame, overlaid by a hidden button that appears on hover. A click on either
''' one validates the input, saves the choice to settings, reports to curUser and closes the form.
''' DialogResult starts as Cancel and becomes OK only when a check passes.
''' </summary>
Public Class frmCheck
    Public curUser As clsUser
    Private btnContinue As TransparentButton2
    ''' <summary>
    ''' Mode set by showPanel and read again by the click handler to choose which validation runs;
    ''' True means the age check.
    ''' </summary>
    Private mCheckAge As Boolean

    Public Sub showPanel(ByVal checkAge As Boolean)
        mCheckAge = checkAge
        If mCheckAge Then
            lblTitre.Text = "Veuillez S.V.P. entrer votre date de naissance afin de vérifier que vous avez plus de 18 ans."
            lblInfo1.Text = "Nous avons pour ambition de vous offrir au quotidien la meilleure plate-forme d'information de paris sportifs et d'aide à la décision, en respect des législations nationales. " & _
                "Nous devons par conséquent nous assurer que l'âge légal requis pour avoir accès aux informations est respecté."
            lblInfo2.Text = "*Veuillez S.V.P. ne cocher cette case que si personne de moins de 18 ans n'utilise cet ordinateur."
            pnlAge.Visible = True
            'Date
            Dim i As Byte
            For i = 1 To 31
                cboDay.Items.Add(i.ToString("00"))
            Next
            ' Preselects today's date, subtracting one because the items start at 01. With the
            ' last year selected, the default birth date is today, which fails the age check until
            ' the user changes it.
            cboDay.SelectedIndex = DateTime.Now.Day - 1
            For i = 1 To 12
                cboMonth.Items.Add(i.ToString("00"))
            Next
            cboMonth.SelectedIndex = DateTime.Now.Month - 1
            Dim j As Integer
            For j = 1900 To DateTime.Now.Year
                cboYear.Items.Add(j.ToString)
            Next
            cboYear.SelectedIndex = cboYear.Items.Count - 1
        Else
            lblTitre.Text = "Accès réservé aux membres de tous les pays du monde sauf la France."
            lblInfo1.Text = "Nous avons pour ambition de vous offrir au quotidien la meilleure plate-forme d'information de paris sportifs et d’aide à la décision, en respect des législations nationales. " & _
                "Nous devons par conséquent nous assurer que le territoire légal requis pour avoir accès aux informations est respecté."
            lblInfo2.Text = "*Veuillez S.V.P. ne cocher cette case que si vous êtes en permanence hors du territoire français."
            lklAccess.Font = New Font(lklAccess.Font.Name, 7) 'Taille.
            lklAccess.Font = New Font(lklAccess.Font, FontStyle.Italic) 'Style.
            pnlLocation.Visible = True
        End If
    End Sub
    Private Sub frmCheck_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' Resets the hover look on every move, then restores it only if the pointer lies inside
        ' the button's region. Leaving the area therefore hides the button and brings back the
        ' default cursor.
        btnContinue.Visible = False
        lblContinue.BackColor = Color.Transparent
        Cursor = Cursors.Default
        With e
            If btnContinue.ContainsPoint(.X, .Y) Then
                btnContinue.Visible = True
                lblContinue.BackColor = btnContinue.regionBackColor
                Cursor = Cursors.Hand
            End If
        End With
    End Sub

    Private Sub frmCheck_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        ' The border of 3 and the values 20 and 10 must match those used in New, or the painted
        ' frame and the hover region drift apart. Example: a label at Left 100 with Width 80 gives
        ' a frame starting at x 94 that is 92 wide.
        Const border As Integer = 3
        With lblContinue
            Using goldPen As New Pen(Color.Gold, 2)
                clsConst.DrawRoundedRectangle(e.Graphics, goldPen, .Left - 2 * border, .Top - border, .Width + 4 * border, 20, 10, Color.WhiteSmoke, Color.DarkOrange)
            End Using
        End With
    End Sub
    Public Sub New()

        InitializeComponent()
        ' Starts as Cancel, so closing the form any other way, or failing a check, reports Cancel
        ' to the caller.
        DialogResult = Windows.Forms.DialogResult.Cancel

        lblContinue.BackColor = Color.Black
        btnContinue = New TransparentButton2(clsConst.DefineRoundedRectangle(lblContinue.Left - 2 * 3, lblContinue.Top - 3, lblContinue.Width + 4 * 3, 20, 10), Color.DarkOrange)
        btnContinue.Text = lblContinue.Text
        btnContinue.TextAlign = ContentAlignment.MiddleCenter
        AddHandler btnContinue.Click, AddressOf btnContinueClick
        btnContinue.Visible = False
        Me.Controls.Add(btnContinue)

        ErrorProvider1.Clear()
    End Sub
    Private Sub btnContinueClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblContinue.Click
        If mCheckAge Then
            ' Get birth date.
            Dim dBirthDate As DateTime
            Try
                ' An impossible combination such as day 31 in month 02 makes the DateTime
                ' constructor throw. The error is caught here and the form stays open.
                dBirthDate = New DateTime(Convert.ToInt32(cboYear.Text), Convert.ToInt32(cboMonth.Text), Convert.ToInt32(cboDay.Text))
            Catch ex As Exception
                MessageBox.Show("Veuillez saisir une date valide.", Text)
                Exit Sub
            End Try

            ' Check email and names.
            ErrorProvider1.Clear()
            ' The checks run in order: email, first name, last name, then email format. Only the
            ' first failure is flagged and focused. Trim removes spaces only.
            If String.IsNullOrEmpty(txtEmail.Text.Trim(" "c)) Then
                ErrorProvider1.SetError(txtEmail, "Information obligatoire")
                txtEmail.Select()
                Exit Sub
            End If
            If String.IsNullOrEmpty(txtFirstName.Text.Trim(" "c)) Then
                ErrorProvider1.SetError(txtFirstName, "Information obligatoire")
                txtFirstName.Select()
                Exit Sub
            End If
            If String.IsNullOrEmpty(txtLastName.Text.Trim(" "c)) Then
                ErrorProvider1.SetError(txtLastName, "Information obligatoire")
                txtLastName.Select()
                Exit Sub
            End If
            If Not isEmailValid(txtEmail.Text) Then
                ErrorProvider1.SetError(txtEmail, "Adresse mail non valide")
                txtEmail.Select()
                Exit Sub
            End If

            If hasLegalAge(dBirthDate) Then
                DialogResult = Windows.Forms.DialogResult.OK
                ' When the user does not want the date saved, DateTime.MinValue is stored in its
                ' place.
                My.Settings.DateBirthUser = IIf(chkSaveBirthDate.Checked, dBirthDate, DateTime.MinValue)
                My.Settings.SaveDateBirthUser = chkSaveBirthDate.Checked
                'legal age user updates on the server.
                curUser.userLegalAge(dBirthDate.ToString("yyyy-MM-dd"), txtEmail.Text, txtFirstName.Text, txtLastName.Text)
            Else
                MessageBox.Show("Vous n'avez pas l'âge légal requis pour l'utilisation de ce logiciel.", Text)
            End If
        Else
            If chkAttest.Checked Then

                DialogResult = Windows.Forms.DialogResult.OK
                My.Settings.InternationalLocationAttestation = IIf(chkSaveAttest.Checked, chkAttest.Checked, False)
                My.Settings.SaveInternationalLocationAttestation = chkSaveAttest.Checked
                'international location attestation user updates on the server.
                curUser.userInternationalLocationAttestation()


            Else
                MessageBox.Show("Vous n'êtes pas en territoire légal requis pour la consultation de ces informations.", Text)
            End If
        End If
        ' Reached after both success and refusal messages, so a refused user leaves with Cancel.
        ' Only the invalid-date and missing-field branches return early and keep the form open.
        Close()
    End Sub

    ''' <summary>
    ''' Compares today's year, then month, then day with the birth date. A difference of 19 or more
    ''' years passes and 17 or fewer fails. At exactly 18, an earlier birth month passes, and the
    ''' same month passes only if today's day is on or after the birth day.
    ''' </summary>
    Private Function hasLegalAge(ByVal birthDate As DateTime) As Boolean

        ' Despite their names, these three variables hold today's date parts.
        Dim dayBirth As Integer = DateTime.Today.Day
        Dim monthBirth As Integer = DateTime.Today.Month
        Dim yearBirth As Integer = DateTime.Today.Year

        If (yearBirth - birthDate.Year) > 18 Then
            Return True
        End If

        If (yearBirth - birthDate.Year) = 18 Then

            If (monthBirth > birthDate.Month) Then
                Return True
            ElseIf (monthBirth = birthDate.Month) Then

                If (dayBirth >= birthDate.Day) Then
                    Return True
                End If

            End If

        End If

        Return False

    End Function

    Private Function isEmailValid(ByVal email As String) As Boolean

        ' is email address formatted like an email address 
        ' on the surface anyway?
        Dim emailParts, subParts As String()
        emailParts = email.Split("@"c)

        ' must be two parts or it's invalid
        If emailParts.Length <> 2 Then Return False

        ' first part cannot be empty
        If emailParts(0).Length = 0 Then Return False

        ' second part cannot be empty
        If emailParts(1).Length = 0 Then Return False

        ' second part must contain at least one dot
        subParts = emailParts(1).Split("."c)

        ' if no parts then no dots
        If subParts.Length < 2 Then Return False

        ' first part before dot cannot be empty
        If subParts(0).Length = 0 Then Return False

        ' last part after dot cannot be empty
        If subParts(subParts.Length - 1).Length = 0 Then Return False

        ' success: email could be a real ;-)
        Return True

    End Function

    ''' <summary>
    ''' An edit in any of the three boxes clears every error, not just the one on that box.
    ''' </summary>
    Private Sub txt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEmail.TextChanged, txtFirstName.TextChanged, txtLastName.TextChanged
        ' Dismiss any current error.
        ErrorProvider1.Clear()
    End Sub

    ''' <summary>
    ''' Opens a fixed external web page from the link shown in the location panel.
    ''' </summary>
    Private Sub lklAccess_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lklAccess.LinkClicked
        clsConst.OpenUrl("http://www.arjel.fr")
    End Sub
End Class
