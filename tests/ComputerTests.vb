' The computer plays red through script.ComputerChecksForAction, which calls ComputerAction.
<TestFixture>
Public Class ComputerTests

    ' A new one-player match on map 1 (blue west of the river, red east of it), blue to move.
    <SetUp>
    Public Sub NewBoard()
        File.Delete("RenmelixGame4")
        script.GameNumber = 4
        script.FieldNumber = 1
        script.OnePlayerMode = True
        script.SoundOn = False
        script.UnitSelectedForAction = False
        Global.Renmelix.My.MyProject.Forms.FormGame.Show()
    End Sub

    <TearDown>
    Public Sub CloseBoard()
        Global.Renmelix.My.MyProject.Forms.FormGame.Close()
    End Sub

    ' Blue finishes its turn (Space) and red's turn runs as the board's timer runs it.
    Private Shared Sub BlueFinishesAndRedPlays()
        script.FinishTurn()
        Assert.IsFalse(script.BlueTurn)
        script.ComputerChecksForAction()
        Assert.IsTrue(script.BlueTurn)
    End Sub

    <Test>
    Public Sub RedTurnsFromFreshBoardSetUnitsThenMoveThem()
        BlueFinishesAndRedPlays() ' red's bases set units, which cannot act in that turn
        Assert.That({script.FieldState(37, 7), script.FieldState(37, 22), script.FieldState(52, 7), script.FieldState(52, 22)}, Has.Some.InRange(10, 11))
        BlueFinishesAndRedPlays()
        Dim Moved As Integer = 0
        For c = 30 To 59
            For r = 0 To 29
                If script.FieldState(c, r) = 7 Or script.FieldState(c, r) = 8 Then Moved += 1
            Next
        Next
        Assert.Greater(Moved, 0)
    End Sub

    <Test>
    Public Sub RedAttackerNextToBlueUnitAttacksIt()
        script.FieldState(40, 12) = 7 : script.UnitClass(40, 12) = 0 : script.Energy(40, 12) = 200 : script.Ammo(40, 12) = 4
        script.FieldState(40, 11) = 1 : script.UnitClass(40, 11) = 0 : script.Energy(40, 11) = 200
        BlueFinishesAndRedPlays()
        Assert.AreEqual(3, script.Ammo(40, 12))
        Assert.Less(script.Energy(40, 11), 200)
    End Sub

    ' A unit walled in by rock has nothing to do; one with energy for a single step is refused
    ' the next by Move. Both give up their actions, so red's turn still ends.
    <Test>
    Public Sub UnitThatCannotActGivesUpItsActions()
        script.FieldState(45, 12) = 8 : script.UnitClass(45, 12) = 3 : script.Energy(45, 12) = 200
        script.FieldState(44, 12) = 15 : script.FieldState(46, 12) = 15 : script.FieldState(45, 11) = 15 : script.FieldState(45, 13) = 15
        script.FieldState(48, 20) = 7 : script.UnitClass(48, 20) = 0 : script.Energy(48, 20) = 1 : script.Ammo(48, 20) = 4
        BlueFinishesAndRedPlays()
        Assert.AreEqual({8, 6}, {script.FieldState(45, 12), script.FieldState(48, 20)})
    End Sub
End Class
