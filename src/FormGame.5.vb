' Maps keyboard shortcuts onto the same click handlers as the form's picture-box buttons, and
' paints black bars so a 16:10 play area stays centred. Toggle keys run the click handler first
' and then set the icon from the resulting state. Arrow keys act on the cell next to the selected
' unit, bounded to columns 0–59 and rows 0–29.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

#Region "Variables"
#End Region

    ' ------------------------------------------------------------------------------------------
    Private Sub FormGame_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode

            Case Keys.Escape : PictureBoxExitGame_Click(sender, e)
            ' The icon is chosen after the click handler runs, so it reflects the new visibility
            ' of LabelHelp.
            Case Keys.F1 : PictureBoxHelp_Click(sender, e) : If LabelHelp.Visible = True Then PictureBoxHelp.Image = My.Resources.HelpOn Else PictureBoxHelp.Image = My.Resources.HelpOff
            Case Keys.F2 : PictureBoxSound_Click(sender, e) : If script.SoundOn Then PictureBoxSound.Image = My.Resources.SoundOn Else PictureBoxSound.Image = My.Resources.SoundOff
            Case Keys.F3 : PictureBoxMiniUnitInfo_Click(sender, e) : If script.MiniUnitInfoOn Then PictureBoxMiniUnitInfo.Image = My.Resources.MiniUnitInfoOn Else PictureBoxMiniUnitInfo.Image = My.Resources.MiniUnitInfoOff
            Case Keys.F4 : PictureBoxStatus_Click(sender, e)

            ' Space finishes the turn whether or not a unit is selected.
            Case Keys.Space : script.FinishTurn()
            ' Each arrow case acts only when a unit is selected and the neighbouring cell stays
            ' within the grid edges 0–59 and 0–29.
            Case Keys.Up : If script.UnitSelectedForAction And script.SelectedForActionRow > 0 Then script.Action(script.SelectedForActionCol, script.SelectedForActionRow - 1)
            Case Keys.Down : If script.UnitSelectedForAction And script.SelectedForActionRow < 29 Then script.Action(script.SelectedForActionCol, script.SelectedForActionRow + 1)
            Case Keys.Left : If script.UnitSelectedForAction And script.SelectedForActionCol > 0 Then script.Action(script.SelectedForActionCol - 1, script.SelectedForActionRow)
            Case Keys.Right : If script.UnitSelectedForAction And script.SelectedForActionCol < 59 Then script.Action(script.SelectedForActionCol + 1, script.SelectedForActionRow)

        End Select
    End Sub

    ' ------------------------------------------------------------------------------------------
    ' Makes black borders on top and bottom / left and right for screen resolutions other than 16:10

    Private Sub FormGame_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' A ratio below 1.6 gets top and bottom bars. For 1280×1024, the content height is
        ' 1280/1.6 = 800, each bar is (1024−800)/2 = 112, and the bottom bar starts at 800+112 =
        ' 912.
        If script.ScreenWidth / script.ScreenHeight < (1.6) Then
            e.Graphics.FillRectangle(Brushes.Black, 0, 0, script.ScreenWidth, CInt((script.ScreenHeight - (script.ScreenWidth / 1.6)) / 2))
            e.Graphics.FillRectangle(Brushes.Black, 0, CInt((script.ScreenWidth / 1.6) + ((script.ScreenHeight - (script.ScreenWidth / 1.6)) / 2)), script.ScreenWidth, CInt((script.ScreenHeight - (script.ScreenWidth / 1.6)) / 2))
        End If
        ' A ratio above 1.6 gets side bars. For 1920×1080, the content width is 1080×1.6 = 1728,
        ' each bar is 96 wide, and the right bar starts at 1824. Exactly 1.6 draws nothing.
        If script.ScreenWidth / script.ScreenHeight > (1.6) Then
            e.Graphics.FillRectangle(Brushes.Black, 0, 0, CInt((script.ScreenWidth - (script.ScreenHeight * 1.6)) / 2), script.ScreenHeight)
            e.Graphics.FillRectangle(Brushes.Black, CInt((script.ScreenHeight * 1.6) + ((script.ScreenWidth - (script.ScreenHeight * 1.6)) / 2)), 0, CInt((script.ScreenWidth - (script.ScreenHeight * 1.6)) / 2), script.ScreenHeight)
        End If

    End Sub

End Class
