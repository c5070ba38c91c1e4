' A saved game is continued through FormGame's load, which calls script.LoadAndSetValues.
<TestFixture>
Public Class LoadGameTests

    ' Opens the board for slot n as the menu does; Close disposes it, so the next Show loads anew.
    Private Shared Function OpenAndCloseBoard(n As Integer) As FormGame
        script.GameNumber = n
        script.SoundOn = False
        Dim Board = Global.Renmelix.My.MyProject.Forms.FormGame
        Board.Show()
        Board.Close()
        Return Board
    End Function

    <Test>
    Public Sub SavedGameComesBackWithEveryValueAndBlueToMove()
        File.Delete("RenmelixGame2")
        script.FieldNumber = 1
        OpenAndCloseBoard(2) ' a new match on map 1 in a free slot, then changed as by play
        script.FieldState(7, 7) = 9 ' a red base where map 1 has a blue one
        script.FieldState(3, 4) = 1 : script.UnitClass(3, 4) = 2 : script.Energy(3, 4) = 37 : script.Ammo(3, 4) = 5
        script.FieldState(50, 20) = 8 : script.UnitClass(50, 20) = 4 : script.Energy(50, 20) = 21 : script.Ammo(50, 20) = 3
        For b = 0 To 7
            script.Resources(b) = 100 + b
            script.BaseAttribute(b) = b Mod 3
        Next
        script.BluePlayerName = "Ann" : script.RedPlayerName = "Bob" : script.GameRound = 3
        script.BlueDestroyed = 2 : script.RedDestroyed = 5 : script.DifficultyLevel = 4 : script.ComputerAttributes = 3
        script.SaveGame()
        Dim Fields = script.FieldState.Clone(), Classes = script.UnitClass.Clone()
        Dim Energies = script.Energy.Clone(), Ammos = script.Ammo.Clone()
        Dim Res = script.Resources.Clone(), Attrs = script.BaseAttribute.Clone()

        script.BluePlayerName = "x" : script.RedPlayerName = "y" : script.GameRound = 9 : script.BlueTurn = False
        script.DifficultyLevel = 1 : script.ComputerAttributes = 0 : script.GameOver = True
        Dim Board = OpenAndCloseBoard(2)

        Assert.AreEqual({"Ann", "Bob"}, {Board.LabelBluePlayerName.Text, Board.LabelRedPlayerName.Text})
        StringAssert.EndsWith(" 3", Board.LabelRound.Text)
        Assert.AreEqual({"Ann", "Bob"}, {script.BluePlayerName, script.RedPlayerName})
        Assert.AreEqual({3, 2, 5, 4, 3}, {script.GameRound, script.BlueDestroyed, script.RedDestroyed, script.DifficultyLevel, script.ComputerAttributes})
        Assert.AreEqual(Res, script.Resources)
        Assert.AreEqual(Attrs, script.BaseAttribute)
        Assert.AreEqual(Fields, script.FieldState)
        Assert.AreEqual(Classes, script.UnitClass)
        Assert.AreEqual(Energies, script.Energy)
        Assert.AreEqual(Ammos, script.Ammo)
        ' Blue moves, the turn can pass, and the red base keeps no action from map 1's blue base.
        Assert.IsTrue(script.BlueTurn And Not script.GameOver)
        Assert.AreEqual(0, script.ActionsLeft(7, 7))
        Assert.AreEqual(2, script.ActionsLeft(3, 4))
    End Sub

    <Test>
    Public Sub MissingSlotFileStartsNewMatch()
        File.Delete("RenmelixGame3")
        script.FieldNumber = 1
        script.GameRound = 7
        script.FieldState(3, 4) = 1
        OpenAndCloseBoard(3)
        Assert.AreEqual(1, script.GameRound)
        Assert.AreEqual(0, script.FieldState(3, 4))
    End Sub
End Class
