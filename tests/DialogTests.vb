''' <summary>
''' FormSetUnit, FormGameOver and FormExitGame, reached through script's own calls and
''' the board's handlers. The dialogs are modal, so a timer started before the call acts inside
''' their modal loop.
''' </summary>
<TestFixture>
Public Class DialogTests
    Private board As FormGame
    Private clicker As Timer
    Private shown, leftOpen As Boolean

    ''' <summary>
    ''' Once dialog f is up: runs act, notes whether f is still open and then closes it, so that a
    ''' choice that does nothing fails the test instead of hanging it.
    ''' </summary>
    Private Sub WhenShown(f As Form, act As Action)
        shown = False : leftOpen = False
        clicker = New Timer With {.Interval = 50}
        AddHandler clicker.Tick, Sub()
                                     If Not f.Visible Then Return
                                     clicker.Stop() : shown = True
                                     act()
                                     leftOpen = f.Visible
                                     If leftOpen Then f.Close()
                                 End Sub
        clicker.Start()
    End Sub

    ''' <summary>
    ''' No saved games, the menu is up in German, then the board opens a new two-player game on
    ''' map 1 in slot 1, with blue to move; the game is saved as at the start of a round.
    ''' </summary>
    <SetUp>
    Public Sub NewGame()
        For n = 1 To 4
            File.Delete("RenmelixGame" & n)
        Next
        script.SoundOn = False : script.OnePlayerMode = False : script.FieldNumber = 1 : script.GameNumber = 1
        script.BluePlayerName = "Katja" : script.RedPlayerName = "Kerstin"
        script.SetLanguage(0)
        Global.Renmelix.My.MyProject.Forms.FormMenu.Show()
        board = Global.Renmelix.My.MyProject.Forms.FormGame
        board.Show()
        script.SaveGame()
    End Sub

    <TearDown>
    Public Sub CloseBoard()
        clicker.Dispose()
        If Not board.IsDisposed Then board.Close()
    End Sub

    <Test>
    Public Sub ChoosingAClassSetsTheUnitAndTakesItsCost()
        Dim dialog = Global.Renmelix.My.MyProject.Forms.FormSetUnit
        script.Resources(0) = 1000 : script.ActionsLeft(7, 7) = 1
        WhenShown(dialog, Sub() Raise(dialog.LabelUnitClassMD, "OnClick", EventArgs.Empty))
        script.Action(7, 7)
        Assert.That({shown, leftOpen}, [Is].EqualTo({True, False}))
        Assert.That({script.FieldState(7, 7), script.UnitClass(7, 7)}, [Is].EqualTo({5, 4}))
        Assert.That(script.Resources(0), [Is].EqualTo(1000 - script.UnitCosts(4)))
    End Sub

    <Test>
    Public Sub AClassTooDearIsGreyAndSetsNothing()
        Dim dialog = Global.Renmelix.My.MyProject.Forms.FormSetUnit
        Dim colours As Color() = Nothing
        script.Resources(0) = script.UnitCosts(2) - 1 : script.ActionsLeft(7, 7) = 1
        WhenShown(dialog, Sub()
                              colours = {dialog.LabelUnitClassMA.ForeColor, dialog.LabelUnitClassSA.ForeColor}
                              Raise(dialog.LabelUnitClassSA, "OnClick", EventArgs.Empty)
                          End Sub)
        script.Action(7, 7)
        Assert.That(colours, [Is].EqualTo({Color.Black, Color.Gray}))
        Assert.That(leftOpen, [Is].True)
        Assert.That(script.FieldState(7, 7), [Is].EqualTo(3))
        Assert.That(script.Resources(0), [Is].EqualTo(script.UnitCosts(2) - 1))
    End Sub

    <Test>
    Public Sub CapitulatingShowsTheOtherSideAsWinnerThenTheMenu()
        Dim dialog = Global.Renmelix.My.MyProject.Forms.FormGameOver
        Dim winner As String = Nothing
        WhenShown(dialog, Sub()
                              winner = dialog.LabelWinner.Text
                              Raise(dialog.PictureBoxClose, "OnClick", EventArgs.Empty)
                          End Sub)
        Raise(board.LabelCapitulate, "OnClick", EventArgs.Empty)
        Assert.That(winner, Does.StartWith("Kerstin" & vbNewLine))
        Assert.That({board.IsDisposed, leftOpen}, [Is].EqualTo({True, False}))
        Dim menu = Global.Renmelix.My.MyProject.Forms.FormMenu
        Assert.That({menu.Visible, menu.PanelMenu.Visible, menu.LabelContinueGame.Visible}, [Is].EqualTo({True, True, True}))
    End Sub

    <Test>
    Public Sub EscapeThenBackKeepsTheBoard()
        Dim dialog = Global.Renmelix.My.MyProject.Forms.FormExitGame
        WhenShown(dialog, Sub() Raise(dialog.LabelBack, "OnClick", EventArgs.Empty))
        Raise(board, "OnKeyUp", New KeyEventArgs(Keys.Escape))
        Assert.That({shown, leftOpen}, [Is].EqualTo({True, False}))
        Assert.That(board.Visible And Not Global.Renmelix.My.MyProject.Forms.FormMenu.Visible, [Is].True)
    End Sub

    <Test>
    Public Sub ExitButtonThenExitLeavesForTheMenu()
        Dim dialog = Global.Renmelix.My.MyProject.Forms.FormExitGame
        WhenShown(dialog, Sub() Raise(dialog.LabelExit, "OnClick", EventArgs.Empty))
        Raise(board.PictureBoxExitGame, "OnClick", EventArgs.Empty)
        Assert.That({board.IsDisposed, leftOpen}, [Is].EqualTo({True, False}))
        Dim menu = Global.Renmelix.My.MyProject.Forms.FormMenu
        Assert.That({menu.Visible, menu.PanelMenu.Visible, menu.LabelContinueGame.Visible}, [Is].EqualTo({True, True, True}))
    End Sub
End Class
