Public Class FormExitGame
    ''' <summary>
    ''' Centred on the screen, on a 400-unit grid times sf as in FormStatus.
    ''' </summary>
    Private Sub FormExitGame_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Me.SetBounds(CInt((script.ScreenWidth - 400 * script.sf) / 2), CInt((script.ScreenHeight - 200 * script.sf) / 2), CInt(400 * script.sf), CInt(200 * script.sf))
        LabelExitGame.SetBounds(CInt(10 * script.sf), CInt(10 * script.sf), CInt(380 * script.sf), CInt(50 * script.sf)) : LabelExitGame.Font = New Font("Arial Black", 12 * script.sf, LabelExitGame.Font.Style)
        LabelExit.SetBounds(CInt(10 * script.sf), CInt(80 * script.sf), CInt(380 * script.sf), CInt(40 * script.sf)) : LabelExit.Font = New Font("Arial Black", 20 * script.sf, LabelExit.Font.Style)
        LabelBack.SetBounds(CInt(10 * script.sf), CInt(140 * script.sf), CInt(380 * script.sf), CInt(40 * script.sf)) : LabelBack.Font = New Font("Arial Black", 20 * script.sf, LabelBack.Font.Style)

        Select Case script.Language
            Case 0
                LabelExitGame.Text = My.Resources.ToolTipExitGame0
                LabelExit.Text = My.Resources.Exit0
                LabelBack.Text = My.Resources.Back0
            Case 1
                LabelExitGame.Text = My.Resources.ToolTipExitGame1
                LabelExit.Text = My.Resources.Exit1
                LabelBack.Text = My.Resources.Back1
            Case 2
                LabelExitGame.Text = My.Resources.ToolTipExitGame2
                LabelExit.Text = My.Resources.Exit2
                LabelBack.Text = My.Resources.Back2
            Case 3
                LabelExitGame.Text = My.Resources.ToolTipExitGame3
                LabelExit.Text = My.Resources.Exit3
                LabelBack.Text = My.Resources.Back3
        End Select
    End Sub

    ''' <summary>
    ''' The game was saved at the start of the round, so leaving only closes the board and brings
    ''' back the menu as the board's opening left it, with the saved games checked again.
    ''' </summary>
    Private Sub LabelExit_Click(sender As Object, e As System.EventArgs) Handles LabelExit.Click
        PlaySound(My.Resources.ClickTriple)
        ' The dialog closes first: while it is open, the board it blocks does not close (mono).
        Me.Close()
        FormGame.Close()
        script.CheckForSavedGames()
        FormMenu.Show()
    End Sub

    Private Sub LabelBack_Click(sender As Object, e As System.EventArgs) Handles LabelBack.Click
        PlaySound(My.Resources.ClickDouble)
        Me.Close()
    End Sub

    Private Sub FormExitGame_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then LabelBack_Click(sender, e)
    End Sub
End Class
