' When the user picks a date, it stores it, shows the hour and tranche labels only for today or
' earlier, clears the grid and stops tmrSurebet, then calls InitLabels and restarts tmr.
Partial Public Class frmCotes
    Inherits System.Windows.Forms.Form

#Region "-------------- dtpDateCotes_CloseUp ------------------"

    ''' <summary>
    ''' Runs when the drop-down calendar closes and, from Load on, when the picker's date changes.
    ''' </summary>
    Private Sub dtpDateCotes_CloseUp(sender As Object, e As EventArgs) Handles dtpDateCotes.CloseUp

        currentDateValue = dtpDateCotes.Value
        ' Comparing .Date ignores the time of day, so any hour today still counts as today.
        lbl01h.Visible = (dtpDateCotes.Value.Date <= Date.Now.Date)
        lbl06h.Visible = (dtpDateCotes.Value.Date <= Date.Now.Date)
        lbl12h.Visible = (dtpDateCotes.Value.Date <= Date.Now.Date)
        lbl18h.Visible = (dtpDateCotes.Value.Date <= Date.Now.Date)
        lbl00h.Visible = (dtpDateCotes.Value.Date <= Date.Now.Date)
        lblTranche.Visible = (dtpDateCotes.Value.Date <= Date.Now.Date)

        If dtpDateCotes.Value.Date > Date.Now.Date Then

            ' A future date gets a 100 by 50 white block painted straight onto the form at xRect,
            ' yRect.
            Dim rect As New Rectangle(xRect, yRect, 100, 50)
            Using g As Graphics = CreateGraphics()
                g.FillRectangle(Brushes.White, rect)
            End Using

        Else

            ' Repainting removes any white block left by an earlier future date.
            Refresh()

        End If

        tmrSurebet.Stop()
        dgvCotes.Rows.Clear()
        dgvTitles.Columns(0).HeaderText = String.Empty
        lblNbMatchs.Visible = False

        ' InitLabels runs while tmr is stopped.
        tmr.Stop()
        InitLabels()
        tmr.Start()

    End Sub

#End Region

End Class
