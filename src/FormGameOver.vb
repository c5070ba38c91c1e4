Public Class FormGameOver
    Private Sub FormGameOver_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Or e.KeyCode = Keys.Return Or e.KeyCode = Keys.Space Then PictureBoxClose_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The same square as FormStatus, centred on the 16:10 area. BlueWin and RedWin set the
    ''' background image and LabelWinner's text, colour and alignment before showing the form.
    ''' </summary>
    Private Sub FormGameOver_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        If script.ScreenWidth / script.ScreenHeight < 1.6 Then
            Me.SetBounds(CInt(script.ScreenWidth / 4), CInt((script.ScreenHeight - script.ScreenWidth / 1.6) / 2), CInt(script.ScreenWidth / 2), CInt(script.ScreenWidth / 2))
        Else
            Me.SetBounds(CInt((script.ScreenWidth - script.ScreenHeight * 1.6) / 2 + script.ScreenHeight * 1.6 / 4), 0, CInt(script.ScreenHeight * 1.6 / 2), CInt(script.ScreenHeight * 1.6 / 2))
        End If
        LabelWinner.SetBounds(CInt(10 * script.sf), CInt(280 * script.sf), CInt(380 * script.sf), CInt(100 * script.sf)) : LabelWinner.Font = New Font("Arial Black", 20 * script.sf, LabelWinner.Font.Style)
        PictureBoxClose.SetBounds(CInt(380 * script.sf), CInt(5 * script.sf), CInt(15 * script.sf), CInt(15 * script.sf))
    End Sub

    ''' <summary>
    ''' Closing ends the match: the board closes and the menu comes back as the board's opening
    ''' left it, with the saved games checked again.
    ''' </summary>
    Private Sub PictureBoxClose_Click(sender As Object, e As System.EventArgs) Handles PictureBoxClose.Click
        PlaySound(My.Resources.ClickDouble)
        ' The dialog closes first: while it is open, the board it blocks does not close (mono).
        Me.Close()
        FormGame.Close()
        script.CheckForSavedGames()
        FormMenu.Show()
    End Sub
End Class
