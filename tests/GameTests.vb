''' <summary>
''' The board's own jobs: a human turn, two players, the end of a round, the information keys
''' and a win by play, through FormGame's handlers and script's rules.
''' </summary>
<TestFixture>
Public Class GameTests
    Private board As FormGame

    ''' <summary>
    ''' Closes form f once it is up, as its close button does, and notes that it was shown.
    ''' </summary>
    Private Shared Function CloseWhenShown(f As Form, close As Action) As Func(Of Boolean)
        ' The flag is read through the returned function, because it only turns true inside the
        ' modal loop of a later call; returning the Boolean itself would freeze it at False.
        Dim shown As Boolean = False
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               ' Ticks that come before the form is up only keep polling every 50
                               ' ms.
                               If Not f.Visible Then Return
                               ' The timer stops before close runs, so close runs once even if the
                               ' form stays visible while it closes.
                               t.Stop() : shown = True : close()
                           End Sub
        t.Start()
        Return Function() shown
    End Function

    ' A new two-player match on map 1 in slot 1, blue to move, with an empty board.
    <SetUp>
    Public Sub NewGame()
        ' All four slots are cleared, so a save left by an earlier test cannot satisfy the
        ' File.Exists checks.
        For n = 1 To 4
            File.Delete("RenmelixGame" & n)
        Next
        script.SoundOn = False : script.MiniUnitInfoOn = True : script.OnePlayerMode = False
        script.FieldNumber = 1 : script.GameNumber = 1 : script.UnitSelectedForAction = False
        script.BluePlayerName = "Katja" : script.RedPlayerName = "Kerstin"
        ' Language 1 is English.
        script.SetLanguage(1)
        board = Global.Renmelix.My.MyProject.Forms.FormGame
        board.Show()
    End Sub

    <TearDown>
    Public Sub CloseBoard()
        If Not board.IsDisposed Then board.Close()
    End Sub

    ''' <summary>
    ''' Every placed unit is a foot attacker (class 0) with 200 energy and 4 ammo.
    ''' </summary>
    Private Shared Sub Place(Col As Integer, Row As Integer, State As Integer, Actions As Integer)
        script.FieldState(Col, Row) = State : script.UnitClass(Col, Row) = 0
        script.Energy(Col, Row) = 200 : script.Ammo(Col, Row) = 4 : script.ActionsLeft(Col, Row) = Actions
    End Sub

    <Test>
    Public Sub BlueSelectsMovesByMouseAndArrowKeyThenSpaceEndsTheTurn()
        Place(10, 10, 1, 3)
        ' Box numbers follow column * 30 + row + 1: box 311 is cell (10, 10) and box 341 is (11,
        ' 10), so the first click selects the unit and the second moves it east.
        Raise(board.PictureBoxField311, "OnClick", EventArgs.Empty)
        Raise(board.PictureBoxField341, "OnClick", EventArgs.Empty)
        Assert.AreEqual({0, 1}, {script.FieldState(10, 10), script.FieldState(11, 10)})
        ' The unit stays selected after the move, so Down takes it from row 10 to row 11, and the
        ' step costs energy.
        Raise(board, "OnKeyUp", New KeyEventArgs(Keys.Down))
        Assert.AreEqual({0, 1}, {script.FieldState(11, 10), script.FieldState(11, 11)})
        Assert.Less(script.Energy(11, 11), 200)
        Raise(board, "OnKeyUp", New KeyEventArgs(Keys.Space))
        Assert.IsFalse(script.BlueTurn)
    End Sub

    <Test>
    Public Sub TwoPlayersTakeTurnsAndEachRoundIsSavedWithResourcesAllocated()
        Dim Resources = script.Resources(0)
        script.FinishTurn()
        Assert.IsFalse(script.BlueTurn)
        ' Blue handing over does not save; the save comes when red hands over and the round
        ' advances.
        Assert.IsFalse(File.Exists("RenmelixGame1"), "saved only as red hands over")
        ' The 1800 cells are 60 columns of 30 rows, read as (i \ 30, i Mod 30).
        Assert.That(Enumerable.Range(0, 1800).Any(Function(i) script.ActionsLeft(i \ 30, i Mod 30) > 0), "red has its actions, the computer takes none")
        script.FinishTurn()
        Assert.IsTrue(script.BlueTurn)
        Assert.AreEqual(2, script.GameRound)
        ' The first line of the save ends with both player names and the new round, 2.
        StringAssert.EndsWith(";Katja;Kerstin;2", File.ReadLines("RenmelixGame1").First())
        script.FinishTurn() : script.FinishTurn()
        Assert.AreEqual(3, script.GameRound)
        Assert.Greater(script.Resources(0), Resources)
    End Sub

    <Test>
    Public Sub InformationKeysShowStatusAndSwitchHelpSoundAndMiniInfo()
        Dim status = Global.Renmelix.My.MyProject.Forms.FormStatus
        Dim shown = CloseWhenShown(status, Sub() Raise(status, "OnKeyUp", New KeyEventArgs(Keys.Escape)))
        Raise(board, "OnKeyUp", New KeyEventArgs(Keys.F4))
        Assert.IsTrue(shown())
        Assert.IsTrue(board.Enabled, "closing the status screen gives the board back")
        Dim help = board.LabelHelp.Visible
        Raise(board, "OnKeyUp", New KeyEventArgs(Keys.F1))
        Raise(board, "OnKeyUp", New KeyEventArgs(Keys.F2))
        Raise(board, "OnKeyUp", New KeyEventArgs(Keys.F3))
        ' F1 flips help, F2 turns sound on from False and F3 turns mini info off from True.
        Assert.AreEqual({Not help, True, False}, {board.LabelHelp.Visible, script.SoundOn, script.MiniUnitInfoOn})
        ' F2 left the sound on; this switches it off again.
        script.SoundOn = False
    End Sub

    <Test>
    Public Sub KeysStillReachTheBoardWhileThePointerShowsABase()
        ' Box 218 is cell (7, 7), the blue base the dialog tests set units on.
        Raise(board.PictureBoxField218, "OnMouseEnter", EventArgs.Empty)
        Assert.IsTrue(Global.Renmelix.My.MyProject.Forms.FormBaseInfo.Visible)
        Assert.IsTrue(board.Focused)
    End Sub

    <Test>
    Public Sub RedAttackerOnABaseAttacksTheBlueTransporterBesideIt()
        ' State 10 is a red attacker on a base and 16 a blue transporter; the first Action selects
        ' the attacker, the second targets the transporter.
        Place(20, 10, 10, 3)
        Place(21, 10, 16, 0)
        script.Action(20, 10)
        script.Action(21, 10)
        Assert.AreEqual(0, script.ActionsLeft(20, 10), "the attack uses up the attacker's actions")
    End Sub

    <Test>
    Public Sub DestroyingRedsLastUnitMakesBlueWin()
        ' States 7 to 11 become 6, clearing every red unit and base, so the planted attacker is
        ' red's last unit.
        For i = 0 To 1799
            If script.FieldState(i \ 30, i Mod 30) >= 7 And script.FieldState(i \ 30, i Mod 30) <= 11 Then script.FieldState(i \ 30, i Mod 30) = 6
        Next
        Place(19, 10, 1, 3)
        ' One energy lets a single attack destroy it, which ends the game.
        Place(20, 10, 7, 0) : script.Energy(20, 10) = 1
        Dim gameOver = Global.Renmelix.My.MyProject.Forms.FormGameOver
        Dim winner As String = Nothing
        Dim shown = CloseWhenShown(gameOver, Sub()
                                                 winner = gameOver.LabelWinner.Text
                                                 gameOver.Close()
                                             End Sub)
        script.Action(19, 10)
        script.Action(20, 10)
        Assert.IsTrue(shown())
        StringAssert.StartsWith("Katja", winner)
        Assert.IsTrue(script.GameOver)
    End Sub
End Class
