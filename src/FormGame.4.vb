' Holds the game form's status controls, both players' resource and unit labels and icons, and the
' click handlers for the toolbar buttons and the two player-name labels. Each handler changes its
' control's image or cursor and passes the work to the shared script object, which holds the sound
' and mini-unit-info flags and the board state. Passing a turn uses the name labels' cursors as
' state: the label showing a hand cursor is the only one that can end the turn. It then hands that
' cursor to the other label before calling FinishTurn. Toggling the mini unit info redraws the
' 60-by-30 board and clears the pending unit selection.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below attach to these controls' Click events, so
    ''' removing it from a handled control silently disconnects its handler.
    ''' </summary>
    Friend WithEvents PictureBoxField1797 As PictureBox
    Friend WithEvents PictureBoxField1798 As PictureBox
    Friend WithEvents PictureBoxField1799 As PictureBox
    Friend WithEvents PictureBoxField1800 As PictureBox
    Friend WithEvents LabelHelp As Label
    Friend WithEvents TimerDelay As Timer
    Friend WithEvents LabelBlueAdvantage As System.Windows.Forms.Label
    Friend WithEvents LabelRedAdvantage As System.Windows.Forms.Label
    Friend WithEvents LabelAdvantage As System.Windows.Forms.Label
    Friend WithEvents PictureBoxExitGame As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxStatus As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSound As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxHelp As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents PictureBoxClock As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxBlueField As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxBlueDestroyed As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxBlueAttacker As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxBlueDefender As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxBlueBases As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxBlueOffensive As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxBlueEnergy As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxBlueMobility As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxBlueDefensive As System.Windows.Forms.PictureBox
    Friend WithEvents LabelBlueDestroyed As System.Windows.Forms.Label
    Friend WithEvents LabelBlueAttackers As System.Windows.Forms.Label
    Friend WithEvents LabelBlueDefenders As System.Windows.Forms.Label
    Friend WithEvents LabelBlueUnits As System.Windows.Forms.Label
    Friend WithEvents LabelBlueFields As System.Windows.Forms.Label
    Friend WithEvents LabelMBlue As System.Windows.Forms.Label
    Friend WithEvents LabelEBlue As System.Windows.Forms.Label
    Friend WithEvents LabelOBlue As System.Windows.Forms.Label
    Friend WithEvents LabelDBlue As System.Windows.Forms.Label
    Friend WithEvents LabelBlueResources As System.Windows.Forms.Label
    Friend WithEvents LabelRedResources As System.Windows.Forms.Label
    Friend WithEvents LabelMRed As System.Windows.Forms.Label
    Friend WithEvents LabelERed As System.Windows.Forms.Label
    Friend WithEvents LabelORed As System.Windows.Forms.Label
    Friend WithEvents LabelDRed As System.Windows.Forms.Label
    Friend WithEvents LabelRedAttackers As System.Windows.Forms.Label
    Friend WithEvents LabelRedDefenders As System.Windows.Forms.Label
    Friend WithEvents LabelRedUnits As System.Windows.Forms.Label
    Friend WithEvents LabelRedFields As System.Windows.Forms.Label
    Friend WithEvents LabelRedDestroyed As System.Windows.Forms.Label
    Friend WithEvents PictureBoxRedOffensive As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxRedEnergy As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxRedMobility As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxRedDefensive As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxRedField As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxRedDestroyed As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxRedAttacker As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxRedDefender As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxRedBases As System.Windows.Forms.PictureBox
    Friend WithEvents LabelRedResourceIncrease As System.Windows.Forms.Label
    Friend WithEvents LabelBlueResourceIncrease As System.Windows.Forms.Label
    Friend WithEvents PictureBoxMiniUnitInfo As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxStar As System.Windows.Forms.PictureBox
    Friend WithEvents LabelCapitulate As System.Windows.Forms.Label
    Friend WithEvents LabelAttribute1 As System.Windows.Forms.Label
    Friend WithEvents LabelDifficultyLevel As System.Windows.Forms.Label
    Friend WithEvents LabelAttribute2 As System.Windows.Forms.Label

    ''' <summary>
    ''' A click only counts while this label shows the hand cursor. Clicking Blue sets its cursor to
    ''' Default and Red's to Hand before finishing the turn, so a second click on Blue does nothing
    ''' until Red's label is clicked.
    ''' </summary>
    Private Sub LabelBluePlayerName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelBluePlayerName.Click

        If LabelBluePlayerName.Cursor = Cursors.Hand Then
            LabelBluePlayerName.Cursor = Cursors.Default
            LabelRedPlayerName.Cursor = Cursors.Hand
            script.FinishTurn()
        End If

    End Sub

    ''' <summary>
    ''' Mirror of the Blue handler. The two handlers keep exactly one name label clickable as long
    ''' as the cursors start that way.
    ''' </summary>
    Private Sub LabelRedPlayerName_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelRedPlayerName.Click

        If LabelRedPlayerName.Cursor = Cursors.Hand Then
            LabelRedPlayerName.Cursor = Cursors.Default
            LabelBluePlayerName.Cursor = Cursors.Hand
            script.FinishTurn()
        End If

    End Sub

    Private Sub PictureBoxExitGame_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxExitGame.Click
        ' The click sound is requested before ShowDialog, which blocks this handler until the exit
        ' dialog closes.
        script.PlaySound(My.Resources.Click)
        FormExitGame.ShowDialog()
    End Sub

    Private Sub PictureBoxHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxHelp.Click

        ' LabelHelp's visibility is the only record of the help state. The button image is set to
        ' match the new state, with a single click sound for on and a double click for off.
        If LabelHelp.Visible = False Then

            LabelHelp.Show()
            PictureBoxHelp.Image = My.Resources.HelpOn_hl
            script.PlaySound(My.Resources.Click)

        Else

            LabelHelp.Hide()
            PictureBoxHelp.Image = My.Resources.HelpOff_hl
            script.PlaySound(My.Resources.ClickDouble)

        End If

    End Sub

    Private Sub PictureBoxSound_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxSound.Click

        ' On turning sound on, the flag is set before the click plays. On turning it off, the
        ' click plays before the flag is cleared. Either way the click is requested while SoundOn
        ' is True.
        If script.SoundOn = False Then

            script.SoundOn = True
            PictureBoxSound.Image = My.Resources.SoundOn_hl
            script.PlaySound(My.Resources.Click)

        Else

            script.PlaySound(My.Resources.ClickDouble)
            script.SoundOn = False
            PictureBoxSound.Image = My.Resources.SoundOff_hl

        End If

    End Sub

    Private Sub PictureBoxMiniUnitInfo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxMiniUnitInfo.Click

        ' Same ordering as the sound toggle: the flag is True whenever the click sound is
        ' requested.
        If script.MiniUnitInfoOn = False Then

            script.MiniUnitInfoOn = True
            PictureBoxMiniUnitInfo.Image = My.Resources.MiniUnitInfoOn_hl
            script.PlaySound(My.Resources.Click)

        Else

            script.PlaySound(My.Resources.ClickDouble)
            script.MiniUnitInfoOn = False
            PictureBoxMiniUnitInfo.Image = My.Resources.MiniUnitInfoOff_hl

        End If

        ' After the flag changes, every board cell is scanned, Y from 0 to 59 and X from 0 to 29,
        ' with Y as the first FieldState index. For example, cell (59, 29) is the last one
        ' checked.
        For FormerFieldLocationY As Integer = 0 To 59

            For FormerFieldLocationX As Integer = 0 To 29

                Select Case script.FieldState(FormerFieldLocationY, FormerFieldLocationX)

                    ' Only cells whose FieldState is one of these twelve values are redrawn. Any
                    ' other value, 0 included, is left as already drawn.
                    Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                        script.DrawField(FormerFieldLocationY, FormerFieldLocationX)

                End Select

            Next

        Next

        ' Runs after the redraw, so toggling the mini unit info always drops any unit that was
        ' selected for an action.
        script.UnitSelectedForAction = False

    End Sub

    Private Sub PictureBoxStatus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBoxStatus.Click
        ' The status button has no toggle state here, and ShowStatus does all of the work.
        script.ShowStatus()
    End Sub

End Class
