' Runs the computer's side of a turn and switches the menu between one and two player modes.
' ComputerChecksForAction scans the 60 by 30 board in one of eight random orders. Each field with
' actions left is selected through Action, then passed to ComputerSetsUnit if it is a base (state
' 9) or to ComputerAction otherwise. ComputerAction chooses one neighbour and clicks it through
' Action, and recurses while the unit stays selected on a new field. FieldState, ActionsLeft,
' BlueTurn and UnitSelectedForAction carry the shared state between these calls.
' GetEnergyConsumption is a cost table by unit class and actions left, and the two Switch
' procedures set up FormMenu for the chosen mode.
Partial Module script

    ''' <summary>
    ''' Plays every red field that still has actions left, then ends the turn if nothing is left to
    ''' do. The random scan order keeps any one corner or side of the board from always moving
    ''' first, because units that are scanned earlier move first and can free or block fields for
    ''' later ones.
    ''' </summary>
    Public Sub ComputerChecksForAction()
        ' Seeds the generator from the system timer, so the band chosen below differs from turn to
        ' turn.
        Randomize()
        Dim x As Single
        ' Rnd returns a value from 0 up to but not including 1. It picks exactly one of eight
        ' bands of width 0.125. For example, x = 0.3 falls in the third band (0.25 to 0.375),
        ' which scans columns from 59 down to 0 with rows ascending.
        x = Rnd()

        ' Band 1: column by column from the left, and each column from row 0 down to row 29.
        If x < 0.125 Then
            ' The first pass is the only one that treats bases apart. Each base gets a chance to
            ' set a unit before the three repeat passes run.
            For cCol = 0 To 59
                For cRow = 0 To 29
                    ' BlueTurn is checked for every field, so once the turn passes to blue during
                    ' the scan, the remaining iterations do nothing. VB's And evaluates both
                    ' sides, but both are plain array or flag reads.
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Select Case FieldState(cCol, cRow)
                            ' State 9 is a red base. Action selects it first, and ComputerSetsUnit
                            ' then decides what to set on it.
                            Case 9
                                Action(cCol, cRow)
                                ComputerSetsUnit(cCol, cRow)
                            Case Else
                                Action(cCol, cRow)
                                ' The field being played is kept in ComputerActionCol and
                                ' ComputerActionRow before the call, so other code can read which
                                ' field the computer is working on.
                                ComputerActionCol = cCol
                                ComputerActionRow = cRow
                                ComputerAction(ComputerActionCol, ComputerActionRow)
                                ' Clearing the selection after each field means the next field's
                                ' Action does not start from a unit that is still selected.
                                UnitSelectedForAction = False
                        End Select
                    End If
                Next cRow
            Next cCol

            ' Passes 2 to 4 repeat the same order without the base case, so any field that still
            ' has actions left, a base included, goes to ComputerAction. This catches fields whose
            ' actions were not used up in an earlier pass.
            For cCol = 0 To 59
                For cRow = 0 To 29
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Action(cCol, cRow)
                        ComputerActionCol = cCol
                        ComputerActionRow = cRow
                        ComputerAction(ComputerActionCol, ComputerActionRow)
                        UnitSelectedForAction = False
                    End If
                Next cRow
            Next cCol

            For cCol = 0 To 59
                For cRow = 0 To 29
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Action(cCol, cRow)
                        ComputerActionCol = cCol
                        ComputerActionRow = cRow
                        ComputerAction(ComputerActionCol, ComputerActionRow)
                        UnitSelectedForAction = False
                    End If
                Next cRow
            Next cCol

            For cCol = 0 To 59
                For cRow = 0 To 29
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Action(cCol, cRow)
                        ComputerActionCol = cCol
                        ComputerActionRow = cRow
                        ComputerAction(ComputerActionCol, ComputerActionRow)
                        UnitSelectedForAction = False
                    End If
                Next cRow
            Next cCol
        End If

        ' Band 2: columns from the left, each column from row 29 up to row 0.
        If x >= 0.125 And x < 0.25 Then
            For cCol = 0 To 59
                For cRow = 29 To 0 Step -1
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Select Case FieldState(cCol, cRow)
                            Case 9
                                Action(cCol, cRow)
                                ComputerSetsUnit(cCol, cRow)
                            Case Else
                                Action(cCol, cRow)
                                ComputerActionCol = cCol
                                ComputerActionRow = cRow
                                ComputerAction(ComputerActionCol, ComputerActionRow)
                                UnitSelectedForAction = False
                        End Select
                    End If
                Next cRow
            Next cCol

            For cCol = 0 To 59
                For cRow = 29 To 0 Step -1
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Action(cCol, cRow)
                        ComputerActionCol = cCol
                        ComputerActionRow = cRow
                        ComputerAction(ComputerActionCol, ComputerActionRow)
                        UnitSelectedForAction = False
                    End If
                Next cRow
            Next cCol

            For cCol = 0 To 59
                For cRow = 29 To 0 Step -1
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Action(cCol, cRow)
                        ComputerActionCol = cCol
                        ComputerActionRow = cRow
                        ComputerAction(ComputerActionCol, ComputerActionRow)
                        UnitSelectedForAction = False
                    End If
                Next cRow
            Next cCol

            For cCol = 0 To 59
                For cRow = 29 To 0 Step -1
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Action(cCol, cRow)
                        ComputerActionCol = cCol
                        ComputerActionRow = cRow
                        ComputerAction(ComputerActionCol, ComputerActionRow)
                        UnitSelectedForAction = False
                    End If
                Next cRow
            Next cCol
        End If

        ' Band 3: columns from the right, each column from row 0 down.
        If x >= 0.25 And x < 0.375 Then
            For cCol = 59 To 0 Step -1
                For cRow = 0 To 29
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Select Case FieldState(cCol, cRow)
                            Case 9
                                Action(cCol, cRow)
                                ComputerSetsUnit(cCol, cRow)
                            Case Else
                                Action(cCol, cRow)
                                ComputerActionCol = cCol
                                ComputerActionRow = cRow
                                ComputerAction(ComputerActionCol, ComputerActionRow)
                                UnitSelectedForAction = False
                        End Select
                    End If
                Next cRow
            Next cCol

            For cCol = 59 To 0 Step -1
                For cRow = 0 To 29
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Action(cCol, cRow)
                        ComputerActionCol = cCol
                        ComputerActionRow = cRow
                        ComputerAction(ComputerActionCol, ComputerActionRow)
                        UnitSelectedForAction = False
                    End If
                Next cRow
            Next cCol

            For cCol = 59 To 0 Step -1
                For cRow = 0 To 29
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Action(cCol, cRow)
                        ComputerActionCol = cCol
                        ComputerActionRow = cRow
                        ComputerAction(ComputerActionCol, ComputerActionRow)
                        UnitSelectedForAction = False
                    End If
                Next cRow
            Next cCol

            For cCol = 59 To 0 Step -1
                For cRow = 0 To 29
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Action(cCol, cRow)
                        ComputerActionCol = cCol
                        ComputerActionRow = cRow
                        ComputerAction(ComputerActionCol, ComputerActionRow)
                        UnitSelectedForAction = False
                    End If
                Next cRow
            Next cCol
        End If

        ' Band 4: columns from the right, each column from row 29 up.
        If x >= 0.375 And x < 0.5 Then
            For cCol = 59 To 0 Step -1
                For cRow = 29 To 0 Step -1
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Select Case FieldState(cCol, cRow)
                            Case 9
                                Action(cCol, cRow)
                                ComputerSetsUnit(cCol, cRow)
                            Case Else
                                Action(cCol, cRow)
                                ComputerActionCol = cCol
                                ComputerActionRow = cRow
                                ComputerAction(ComputerActionCol, ComputerActionRow)
                                UnitSelectedForAction = False
                        End Select
                    End If
                Next cRow
            Next cCol

            For cCol = 59 To 0 Step -1
                For cRow = 29 To 0 Step -1
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Action(cCol, cRow)
                        ComputerActionCol = cCol
                        ComputerActionRow = cRow
                        ComputerAction(ComputerActionCol, ComputerActionRow)
                        UnitSelectedForAction = False
                    End If
                Next cRow
            Next cCol

            For cCol = 59 To 0 Step -1
                For cRow = 29 To 0 Step -1
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Action(cCol, cRow)
                        ComputerActionCol = cCol
                        ComputerActionRow = cRow
                        ComputerAction(ComputerActionCol, ComputerActionRow)
                        UnitSelectedForAction = False
                    End If
                Next cRow
            Next cCol

            For cCol = 59 To 0 Step -1
                For cRow = 29 To 0 Step -1
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Action(cCol, cRow)
                        ComputerActionCol = cCol
                        ComputerActionRow = cRow
                        ComputerAction(ComputerActionCol, ComputerActionRow)
                        UnitSelectedForAction = False
                    End If
                Next cRow
            Next cCol
        End If

        ' Bands 5 to 8 scan row by row instead of column by column. Band 5 runs from the top row,
        ' left to right.
        If x >= 0.5 And x < 0.625 Then
            For cRow = 0 To 29
                For cCol = 0 To 59
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Select Case FieldState(cCol, cRow)
                            Case 9
                                Action(cCol, cRow)
                                ComputerSetsUnit(cCol, cRow)
                            Case Else
                                Action(cCol, cRow)
                                ComputerActionCol = cCol
                                ComputerActionRow = cRow
                                ComputerAction(ComputerActionCol, ComputerActionRow)
                                UnitSelectedForAction = False
                        End Select
                    End If
                Next cCol
            Next cRow

            For cRow = 0 To 29
                For cCol = 0 To 59
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Action(cCol, cRow)
                        ComputerActionCol = cCol
                        ComputerActionRow = cRow
                        ComputerAction(ComputerActionCol, ComputerActionRow)
                        UnitSelectedForAction = False
                    End If
                Next cCol
            Next cRow

            For cRow = 0 To 29
                For cCol = 0 To 59
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Action(cCol, cRow)
                        ComputerActionCol = cCol
                        ComputerActionRow = cRow
                        ComputerAction(ComputerActionCol, ComputerActionRow)
                        UnitSelectedForAction = False
                    End If
                Next cCol
            Next cRow

            For cRow = 0 To 29
                For cCol = 0 To 59
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Action(cCol, cRow)
                        ComputerActionCol = cCol
                        ComputerActionRow = cRow
                        ComputerAction(ComputerActionCol, ComputerActionRow)
                        UnitSelectedForAction = False
                    End If
                Next cCol
            Next cRow
        End If

        ' Band 6: rows from the top, each row right to left.
        If x >= 0.625 And x < 0.75 Then
            For cRow = 0 To 29
                For cCol = 59 To 0 Step -1
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Select Case FieldState(cCol, cRow)
                            Case 9
                                Action(cCol, cRow)
                                ComputerSetsUnit(cCol, cRow)
                            Case Else
                                Action(cCol, cRow)
                                ComputerActionCol = cCol
                                ComputerActionRow = cRow
                                ComputerAction(ComputerActionCol, ComputerActionRow)
                                UnitSelectedForAction = False
                        End Select
                    End If
                Next cCol
            Next cRow

            For cRow = 0 To 29
                For cCol = 59 To 0 Step -1
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Action(cCol, cRow)
                        ComputerActionCol = cCol
                        ComputerActionRow = cRow
                        ComputerAction(ComputerActionCol, ComputerActionRow)
                        UnitSelectedForAction = False
                    End If
                Next cCol
            Next cRow

            For cRow = 0 To 29
                For cCol = 59 To 0 Step -1
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Action(cCol, cRow)
                        ComputerActionCol = cCol
                        ComputerActionRow = cRow
                        ComputerAction(ComputerActionCol, ComputerActionRow)
                        UnitSelectedForAction = False
                    End If
                Next cCol
            Next cRow

            For cRow = 0 To 29
                For cCol = 59 To 0 Step -1
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Action(cCol, cRow)
                        ComputerActionCol = cCol
                        ComputerActionRow = cRow
                        ComputerAction(ComputerActionCol, ComputerActionRow)
                        UnitSelectedForAction = False
                    End If
                Next cCol
            Next cRow
        End If

        ' Band 7: rows from the bottom, each row left to right.
        If x >= 0.75 And x < 0.875 Then
            For cRow = 29 To 0 Step -1
                For cCol = 0 To 59
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Select Case FieldState(cCol, cRow)
                            Case 9
                                Action(cCol, cRow)
                                ComputerSetsUnit(cCol, cRow)
                            Case Else
                                Action(cCol, cRow)
                                ComputerActionCol = cCol
                                ComputerActionRow = cRow
                                ComputerAction(ComputerActionCol, ComputerActionRow)
                                UnitSelectedForAction = False
                        End Select
                    End If
                Next cCol
            Next cRow

            For cRow = 29 To 0 Step -1
                For cCol = 0 To 59
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Action(cCol, cRow)
                        ComputerActionCol = cCol
                        ComputerActionRow = cRow
                        ComputerAction(ComputerActionCol, ComputerActionRow)
                        UnitSelectedForAction = False
                    End If
                Next cCol
            Next cRow

            For cRow = 29 To 0 Step -1
                For cCol = 0 To 59
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Action(cCol, cRow)
                        ComputerActionCol = cCol
                        ComputerActionRow = cRow
                        ComputerAction(ComputerActionCol, ComputerActionRow)
                        UnitSelectedForAction = False
                    End If
                Next cCol
            Next cRow

            For cRow = 29 To 0 Step -1
                For cCol = 0 To 59
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Action(cCol, cRow)
                        ComputerActionCol = cCol
                        ComputerActionRow = cRow
                        ComputerAction(ComputerActionCol, ComputerActionRow)
                        UnitSelectedForAction = False
                    End If
                Next cCol
            Next cRow
        End If

        ' Band 8 takes everything from 0.875 up to just below 1, so the eight tests together cover
        ' every value Rnd can return.
        If x >= 0.875 Then
            For cRow = 29 To 0 Step -1
                For cCol = 59 To 0 Step -1
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Select Case FieldState(cCol, cRow)
                            Case 9
                                Action(cCol, cRow)
                                ComputerSetsUnit(cCol, cRow)
                            Case Else
                                Action(cCol, cRow)
                                ComputerActionCol = cCol
                                ComputerActionRow = cRow
                                ComputerAction(ComputerActionCol, ComputerActionRow)
                                UnitSelectedForAction = False
                        End Select
                    End If
                Next cCol
            Next cRow

            For cRow = 29 To 0 Step -1
                For cCol = 59 To 0 Step -1
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Action(cCol, cRow)
                        ComputerActionCol = cCol
                        ComputerActionRow = cRow
                        ComputerAction(ComputerActionCol, ComputerActionRow)
                        UnitSelectedForAction = False
                    End If
                Next cCol
            Next cRow

            For cRow = 29 To 0 Step -1
                For cCol = 59 To 0 Step -1
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Action(cCol, cRow)
                        ComputerActionCol = cCol
                        ComputerActionRow = cRow
                        ComputerAction(ComputerActionCol, ComputerActionRow)
                        UnitSelectedForAction = False
                    End If
                Next cCol
            Next cRow

            For cRow = 29 To 0 Step -1
                For cCol = 59 To 0 Step -1
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        Action(cCol, cRow)
                        ComputerActionCol = cCol
                        ComputerActionRow = cRow
                        ComputerAction(ComputerActionCol, ComputerActionRow)
                        UnitSelectedForAction = False
                    End If
                Next cCol
            Next cRow
        End If

        ' The turn is closed here only if it is still red's turn after the scans.
        If BlueTurn = False Then
            Dim n As Integer
            n = 0
            For cCol = 0 To 59
                For cRow = 0 To 29
                    If ActionsLeft(cCol, cRow) > 0 Then
                        ' Every field with actions left counts, bases included.
                        n = n + 1
                    End If
                Next cRow
            Next cCol

            ' If any field still has actions after the four passes, the turn is not finished here
            ' and stays open.
            If n = 0 And GameOver = False Then
                FinishTurn()
            End If
        End If

        ' The cursor is reset on every path, whether or not the turn ended.
        FormGame.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Plays the red unit at (Col, Row) that ComputerChecksForAction has just selected with Action.
    ''' The unit attacks a blue neighbour if it can, refills at a red base next to it when it needs
    ''' to, a transporter delivers to a front base next to it, and otherwise the unit steps one
    ''' field towards its target. Each choice is a click on the neighbour through Action, so the
    ''' rules apply as for a human. A unit that stepped and has actions left is played again from
    ''' its new field; a unit that cannot act gives up its actions by a click on itself. So every
    ''' call ends with the unit's actions used up.
    ''' </summary>
    Public Sub ComputerAction(ByVal Col As Integer, ByVal Row As Integer)

        ' DifficultyLevel 1 to 5 sets how far the computer looks for targets: 18 fields at level 1,
        ' 90 at level 5, which covers the board (two fields are at most 59 + 29 = 88 apart). With
        ' nothing in sight a unit follows MasterDirection towards blue.
        Dim Sight As Integer = 18 * DifficultyLevel
        ' ComputerAttributes 0 and 1 are defensive, 2 and 3 offensive; 0 and 2 are cautious, 1 and
        ' 3 courageous. A cautious unit goes back to a base for energy at half of the full 200, a
        ' courageous one at a quarter. An attacker also goes back when its ammo is spent.
        Dim Offensive As Boolean = ComputerAttributes >= 2
        ' A courageous unit (attributes 1 or 3) returns at an energy of 50, and a cautious one at
        ' 100. For example, a unit with energy 90 needs supplies when cautious (90 < 100) but not
        ' when courageous (90 is not below 50).
        Dim EnergyLow As Integer = 50
        If ComputerAttributes = 0 Or ComputerAttributes = 2 Then EnergyLow = 100
        ' VB's Or and And evaluate both sides here. Either condition alone is enough to make the
        ' unit seek a base.
        Dim NeedsSupplies As Boolean = Energy(Col, Row) < EnergyLow Or (UnitClass(Col, Row) <= 2 And Ammo(Col, Row) = 0)

        ' Marks the defence lines for a class 4 unit and clears both grids for any other class.
        BuildDefenseLines(Col, Row)

        ' The nearest field of each kind within sight, counted in steps, as units only move to the
        ' four neighbours. A DistMin still at Sight after the scan means none was found.
        NextEnemyAttackerDistMin = Sight
        NextEnemyDefenderDistMin = Sight
        NextEnemyTransporterDistMin = Sight
        NextEnemyBaseDistMin = Sight
        NextEnemyFieldDistMin = Sight
        NextFriendlyBaseDistMin = Sight
        NextFrontBaseDistMin = Sight
        NextPointOfDefenseDistMin = Sight
        Dim Dist As Integer
        ' One full scan of the board fills every Next...DistMin, Col and Row pair for this unit.
        ' The strict < keeps the first field found in scan order (column, then row ascending) when
        ' two fields are equally near.
        For c = 0 To 59
            For r = 0 To 29
                ' A step count: from (10,5) to (13,1) is 3 + 4 = 7 steps. A field counts only if
                ' that number is below Sight.
                Dist = Math.Abs(c - Col) + Math.Abs(r - Row)
                Select Case FieldState(c, r)
                    Case 1, 4
                        ' The colon-joined statements form a one-line If, so the distance and both
                        ' coordinates are updated together or not at all.
                        If Dist < NextEnemyAttackerDistMin Then NextEnemyAttackerDistMin = Dist : NextEnemyAttackerCol = c : NextEnemyAttackerRow = r
                    Case 2, 5
                        If Dist < NextEnemyDefenderDistMin Then NextEnemyDefenderDistMin = Dist : NextEnemyDefenderCol = c : NextEnemyDefenderRow = r
                    Case 16, 17
                        If Dist < NextEnemyTransporterDistMin Then NextEnemyTransporterDistMin = Dist : NextEnemyTransporterCol = c : NextEnemyTransporterRow = r
                    Case 3, 13
                        ' Blue's empty bases and the unassociated ones: both are there to be taken.
                        If Dist < NextEnemyBaseDistMin Then NextEnemyBaseDistMin = Dist : NextEnemyBaseCol = c : NextEnemyBaseRow = r
                    Case 0, 12
                        If Dist < NextEnemyFieldDistMin Then NextEnemyFieldDistMin = Dist : NextEnemyFieldCol = c : NextEnemyFieldRow = r
                    Case 9
                        ' A red base with resources refills a unit. One too poor to set any unit is
                        ' a front base, which a transporter's load sets going again.
                        If Resources(GetBaseNumber(c, r)) > 0 And Dist < NextFriendlyBaseDistMin Then NextFriendlyBaseDistMin = Dist : NextFriendlyBaseCol = c : NextFriendlyBaseRow = r
                        ' This test is separate from the one above. A base whose resources are
                        ' above 0 but below UnitCostsMin can be both the nearest refill base and
                        ' the nearest front base.
                        If Resources(GetBaseNumber(c, r)) < UnitCostsMin And Dist < NextFrontBaseDistMin Then NextFrontBaseDistMin = Dist : NextFrontBaseCol = c : NextFrontBaseRow = r
                End Select
                ' Read for every field whatever its state. PointOfDefenseToGo is the grid that
                ' BuildDefenseLines has just filled for this unit.
                If PointOfDefenseToGo(c, r) And Dist < NextPointOfDefenseDistMin Then NextPointOfDefenseDistMin = Dist : NextPointOfDefenseCol = c : NextPointOfDefenseRow = r
            Next
        Next

        ' What each neighbour allows, as Action's pairs of states would handle a click on it. U is
        ' the row above, D the row below. A field off the board counts as rock (15), which allows
        ' nothing. Only a unit with ammo attacks, and from a base (10) only a blue unit on a field
        ' ("10>1", "10>2"). A base is attacked while it has resources and conquered when it has
        ' none, which a defender (8) can do too.
        Dim StateR As Integer = 15, StateU As Integer = 15, StateD As Integer = 15, StateL As Integer = 15
        ' The bounds tests keep every FieldState index within 0 to 59 and 0 to 29.
        If Col < 59 Then StateR = FieldState(Col + 1, Row)
        If Row > 0 Then StateU = FieldState(Col, Row - 1)
        If Row < 29 Then StateD = FieldState(Col, Row + 1)
        If Col > 0 Then StateL = FieldState(Col - 1, Row)
        ' Ammo decides whether any of the Attack flags can be True, except a base conquest, which
        ' needs no ammo when the base has no resources.
        Dim Armed As Boolean = Ammo(Col, Row) > 0
        ' States 7 and 8 are a unit standing on a field. Blue units on bases (4, 5), transporters
        ' (16, 17) and blue bases can only be attacked from there.
        Dim OnField As Boolean = FieldState(Col, Row) = 7 Or FieldState(Col, Row) = 8

        ' The same ten flags are built for each of the four neighbours. They are module fields, so
        ' they hold this unit's values until the next call overwrites them.
        AttackAttackerPossibleR = Armed And (StateR = 1 Or (StateR = 4 And OnField))
        AttackDefenderPossibleR = Armed And (StateR = 2 Or (StateR = 5 And OnField))
        AttackTransporterPossibleR = Armed And OnField And (StateR = 16 Or StateR = 17)
        AttackBasePossibleR = OnField And (StateR = 3 Or StateR = 13) And (Armed Or Resources(GetBaseNumber(Col + 1, Row)) = 0)
        EquipPossibleR = OnField And StateR = 9 And Resources(GetBaseNumber(Col + 1, Row)) > 0
        ' Delivery depends on the unit's own state being 18 rather than on ammo or energy. It is
        ' offered whatever NeedsSupplies says.
        DeliverPossibleR = FieldState(Col, Row) = 18 And StateR = 9 And Resources(GetBaseNumber(Col + 1, Row)) < UnitCostsMin
        MovePossibleR = StateR = 6
        ' Gaining a field uses the same two states (0, 12) that the scan above counts as fields to
        ' gain.
        GainPossibleR = StateR = 0 Or StateR = 12
        DodgePossibleR = MovePossibleR Or GainPossibleR

        AttackAttackerPossibleU = Armed And (StateU = 1 Or (StateU = 4 And OnField))
        AttackDefenderPossibleU = Armed And (StateU = 2 Or (StateU = 5 And OnField))
        AttackTransporterPossibleU = Armed And OnField And (StateU = 16 Or StateU = 17)
        AttackBasePossibleU = OnField And (StateU = 3 Or StateU = 13) And (Armed Or Resources(GetBaseNumber(Col, Row - 1)) = 0)
        EquipPossibleU = OnField And StateU = 9 And Resources(GetBaseNumber(Col, Row - 1)) > 0
        DeliverPossibleU = FieldState(Col, Row) = 18 And StateU = 9 And Resources(GetBaseNumber(Col, Row - 1)) < UnitCostsMin
        MovePossibleU = StateU = 6
        GainPossibleU = StateU = 0 Or StateU = 12
        DodgePossibleU = MovePossibleU Or GainPossibleU

        AttackAttackerPossibleD = Armed And (StateD = 1 Or (StateD = 4 And OnField))
        AttackDefenderPossibleD = Armed And (StateD = 2 Or (StateD = 5 And OnField))
        AttackTransporterPossibleD = Armed And OnField And (StateD = 16 Or StateD = 17)
        AttackBasePossibleD = OnField And (StateD = 3 Or StateD = 13) And (Armed Or Resources(GetBaseNumber(Col, Row + 1)) = 0)
        EquipPossibleD = OnField And StateD = 9 And Resources(GetBaseNumber(Col, Row + 1)) > 0
        DeliverPossibleD = FieldState(Col, Row) = 18 And StateD = 9 And Resources(GetBaseNumber(Col, Row + 1)) < UnitCostsMin
        MovePossibleD = StateD = 6
        GainPossibleD = StateD = 0 Or StateD = 12
        DodgePossibleD = MovePossibleD Or GainPossibleD

        AttackAttackerPossibleL = Armed And (StateL = 1 Or (StateL = 4 And OnField))
        AttackDefenderPossibleL = Armed And (StateL = 2 Or (StateL = 5 And OnField))
        AttackTransporterPossibleL = Armed And OnField And (StateL = 16 Or StateL = 17)
        AttackBasePossibleL = OnField And (StateL = 3 Or StateL = 13) And (Armed Or Resources(GetBaseNumber(Col - 1, Row)) = 0)
        EquipPossibleL = OnField And StateL = 9 And Resources(GetBaseNumber(Col - 1, Row)) > 0
        DeliverPossibleL = FieldState(Col, Row) = 18 And StateL = 9 And Resources(GetBaseNumber(Col - 1, Row)) < UnitCostsMin
        MovePossibleL = StateL = 6
        GainPossibleL = StateL = 0 Or StateL = 12
        DodgePossibleL = MovePossibleL Or GainPossibleL

        ' Attacks come first. Each later line overrides an earlier one, so a blue attacker goes
        ' before a defender, and a defender before a transporter or a base.
        Dim Direction As Char = Nothing
        ' Within one kind of attack the order R, U, D, L means the last open side wins. For
        ' example, with blue attackers both right and left, Direction ends as "L".
        If AttackTransporterPossibleR Or AttackBasePossibleR Then Direction = "R"
        If AttackTransporterPossibleU Or AttackBasePossibleU Then Direction = "U"
        If AttackTransporterPossibleD Or AttackBasePossibleD Then Direction = "D"
        If AttackTransporterPossibleL Or AttackBasePossibleL Then Direction = "L"
        If AttackDefenderPossibleR Then Direction = "R"
        If AttackDefenderPossibleU Then Direction = "U"
        If AttackDefenderPossibleD Then Direction = "D"
        If AttackDefenderPossibleL Then Direction = "L"
        If AttackAttackerPossibleR Then Direction = "R"
        If AttackAttackerPossibleU Then Direction = "U"
        If AttackAttackerPossibleD Then Direction = "D"
        If AttackAttackerPossibleL Then Direction = "L"

        ' Direction is a Char, so Nothing is the null character. It stays that way until some rule
        ' picks a side.
        If Direction = Nothing Then
            ' Refilling only happens when the unit needs it, so a healthy unit next to its own
            ' base walks on instead of stopping there.
            If (EquipPossibleR And NeedsSupplies) Or DeliverPossibleR Then Direction = "R"
            If (EquipPossibleU And NeedsSupplies) Or DeliverPossibleU Then Direction = "U"
            If (EquipPossibleD And NeedsSupplies) Or DeliverPossibleD Then Direction = "D"
            If (EquipPossibleL And NeedsSupplies) Or DeliverPossibleL Then Direction = "L"
        End If

        ' Otherwise the unit steps towards its target, except a class 4 unit on its defence line,
        ' which holds it. A transporter heads for a front base, a unit short of supplies for a
        ' base with resources, an armed attacker for the nearest blue unit or else a base to take
        ' (an offensive computer for the base first), a class 4 unit for its defence line, and any
        ' other unit for the nearest field to gain.
        If Direction = Nothing And Not PointOfDefense(Col, Row) Then
            ' -1 means no target. The step direction then falls back to MasterDirection.
            Dim TargetCol As Integer = -1
            Dim TargetRow As Integer = -1
            ' A transporter with no front base in sight keeps TargetCol at -1 and follows
            ' MasterDirection. It never falls through to the other targets.
            If UnitClass(Col, Row) = 6 Then
                If NextFrontBaseDistMin < Sight Then TargetCol = NextFrontBaseCol : TargetRow = NextFrontBaseRow
            ElseIf NeedsSupplies And NextFriendlyBaseDistMin < Sight Then
                TargetCol = NextFriendlyBaseCol : TargetRow = NextFriendlyBaseRow
            ElseIf Armed Then
                ' Dist is reused as the running best distance, and the order below fixes the
                ' priority. For example, with a transporter and a defender both 4 away, the
                ' transporter stays the target because of the strict <. An attacker at 4 then
                ' replaces it, because its test uses <=.
                Dist = Sight
                If NextEnemyTransporterDistMin < Dist Then Dist = NextEnemyTransporterDistMin : TargetCol = NextEnemyTransporterCol : TargetRow = NextEnemyTransporterRow
                If NextEnemyDefenderDistMin < Dist Then Dist = NextEnemyDefenderDistMin : TargetCol = NextEnemyDefenderCol : TargetRow = NextEnemyDefenderRow
                If NextEnemyAttackerDistMin <= Dist And NextEnemyAttackerDistMin < Sight Then TargetCol = NextEnemyAttackerCol : TargetRow = NextEnemyAttackerRow
                ' A base in sight replaces the unit target for an offensive computer. For a
                ' defensive one it is taken only when no blue unit was found. An armed unit with
                ' nothing at all in sight keeps -1 and never falls to the defence line or field
                ' branches below.
                If NextEnemyBaseDistMin < Sight And (Offensive Or TargetCol < 0) Then TargetCol = NextEnemyBaseCol : TargetRow = NextEnemyBaseRow
            ElseIf NextPointOfDefenseDistMin < Sight Then
                TargetCol = NextPointOfDefenseCol : TargetRow = NextPointOfDefenseRow
            ElseIf NextEnemyFieldDistMin < Sight Then
                TargetCol = NextEnemyFieldCol : TargetRow = NextEnemyFieldRow
            End If

            ' The step goes along the longer distance to the target first, the shorter second.
            ' DodgePossible says whether a step there is open at all (Move or GainField).
            Dim Wanted As Char = MasterDirection
            Dim Other As Char = Nothing
            If TargetCol >= 0 Then
                ' Ties go to the column. For example, a unit at (10,5) with its target at (13,1)
                ' has 3 columns against 4 rows, so Wanted is "U" and Other is "R". Other stays
                ' unset when the target lies straight along one axis.
                If Math.Abs(TargetCol - Col) >= Math.Abs(TargetRow - Row) Then
                    If TargetCol > Col Then Wanted = "R" Else Wanted = "L"
                    If TargetRow > Row Then Other = "D"
                    If TargetRow < Row Then Other = "U"
                Else
                    If TargetRow > Row Then Wanted = "D" Else Wanted = "U"
                    If TargetCol > Col Then Other = "R"
                    If TargetCol < Col Then Other = "L"
                End If
            End If
            ' Open lists the sides a step can go to, so the InStr tests below check Wanted and
            ' Other against it in one call each.
            Dim Open As String = ""
            If DodgePossibleR Then Open &= "R"
            If DodgePossibleU Then Open &= "U"
            If DodgePossibleD Then Open &= "D"
            If DodgePossibleL Then Open &= "L"

            ' The longer axis is tried first, then the shorter. A dodge sideways is used only when
            ' both are closed.
            If InStr(Open, Wanted) > 0 Then
                Direction = Wanted
            ElseIf InStr(Open, Other) > 0 Then
                Direction = Other
            Else
                ' Blocked: the unit dodges to a side, to the same side as last time while that is
                ' open, so it goes round the obstacle rather than to and fro in front of it.
                If Wanted = "R" Or Wanted = "L" Then
                    If DodgePossibleU Then Direction = "U"
                    If DodgePossibleD And (Direction = Nothing Or LastDodgeDirection(Col, Row) = "D") Then Direction = "D"
                Else
                    If DodgePossibleR Then Direction = "R"
                    If DodgePossibleL And (Direction = Nothing Or LastDodgeDirection(Col, Row) = "L") Then Direction = "L"
                End If
                ' Move, Equip, Conquer and GainField carry this to the unit's new field.
                LastDodgeDirection(Col, Row) = Direction
            End If
        End If

        ' The click on the chosen neighbour, or on the unit itself, which gives up its actions.
        Select Case Direction
            Case "R" : Action(Col + 1, Row)
            Case "U" : Action(Col, Row - 1)
            Case "D" : Action(Col, Row + 1)
            Case "L" : Action(Col - 1, Row)
            ' This is reached when Direction was never set, including a class 4 unit holding its
            ' defence line, so that click ends the unit's actions.
            Case Else : Action(Col, Row)
        End Select

        ' A unit still selected on its own field was refused (too little energy, say) and gives
        ' up. One that stepped with actions left is selected on its new field and plays on.
        If UnitSelectedForAction Then
            ' A unit on the same field was refused, and a second click on itself gives up its
            ' remaining actions.
            If SelectedForActionCol = Col And SelectedForActionRow = Row Then
                Action(Col, Row)
            Else
                ' Each recursive call scans the board again from the new field, so the targets and
                ' neighbour flags are recomputed after every step.
                ComputerAction(SelectedForActionCol, SelectedForActionRow)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Looks up the energy an action of the unit at (ac, ar) costs. The cost depends only on its
    ''' class and how many actions it has left, and it rises by 2 for each action already used. For
    ''' example, class 0 pays 1 with 4 actions left and 7 with 1 left.
    ''' </summary>
    Public Function GetEnergyConsumption(ac, ar, pc, pr)
        Dim consumption As Integer

        ' Any class not listed here, or any ActionsLeft value without a case (0, for instance),
        ' leaves consumption at its Integer default of 0.
        Select Case UnitClass(ac, ar)
            Case 0
                Select Case ActionsLeft(ac, ar)
                    Case 1 : consumption = 7
                    Case 2 : consumption = 5
                    Case 3 : consumption = 3
                    Case 4 : consumption = 1
                End Select
            ' Classes 1, 3 and 6 have cases for up to three actions left, classes 2 and 4 for up
            ' to two, and class 5 for one. In every class the largest listed count costs 1.
            Case 1, 3, 6
                Select Case ActionsLeft(ac, ar)
                    Case 1 : consumption = 5
                    Case 2 : consumption = 3
                    Case 3 : consumption = 1
                End Select
            Case 2, 4
                Select Case ActionsLeft(ac, ar)
                    Case 1 : consumption = 3
                    Case 2 : consumption = 1
                End Select
            Case 5
                Select Case ActionsLeft(ac, ar)
                    Case 1 : consumption = 1
                End Select
        End Select

        ' The Integer is returned through the function's untyped result, so callers receive it as
        ' an Object holding an Integer.
        Return consumption
    End Function

    ''' <summary>
    ''' Sets up the menu for a game against the computer: the red side gets the computer's name and
    ''' picture, its name becomes read-only, and the difficulty and attribute labels are shown.
    ''' </summary>
    Public Sub SwitchToOnePlayerMode()

        ' Language 0 to 3 picks the resource string. Any other value leaves the red name as it
        ' was.
        Select Case Language
            Case 0 : FormMenu.TextBoxRedPlayerName.Text = My.Resources.Computer0
            Case 1 : FormMenu.TextBoxRedPlayerName.Text = My.Resources.Computer1
            Case 2 : FormMenu.TextBoxRedPlayerName.Text = My.Resources.Computer2
            Case 3 : FormMenu.TextBoxRedPlayerName.Text = My.Resources.Computer3
        End Select

        ' The mode flag is set between the two text updates. Neither update reads it.
        OnePlayerMode = True

        Select Case Language
            Case 0 : FormMenu.LabelGameMode.Text = My.Resources.OnePlayerMode0
            Case 1 : FormMenu.LabelGameMode.Text = My.Resources.OnePlayerMode1
            Case 2 : FormMenu.LabelGameMode.Text = My.Resources.OnePlayerMode2
            Case 3 : FormMenu.LabelGameMode.Text = My.Resources.OnePlayerMode3
        End Select

        ' These labels are shown only in this mode. SwitchToTwoPlayersMode hides the same eight.
        FormMenu.LabelDifficultyLevel.Visible = True
        FormMenu.LabelDifficultyLevel1.Visible = True
        FormMenu.LabelDifficultyLevel2.Visible = True
        FormMenu.LabelDifficultyLevel3.Visible = True
        FormMenu.LabelDifficultyLevel4.Visible = True
        FormMenu.LabelDifficultyLevel5.Visible = True
        FormMenu.LabelComputerAttributes.Visible = True
        FormMenu.LabelAttributes.Visible = True
        FormMenu.PictureBoxRedPlayer.Image = My.Resources.Computer
        ' The computer's name cannot be edited, so input focus goes to the blue player's name box
        ' instead.
        FormMenu.TextBoxRedPlayerName.ReadOnly = True
        FormMenu.TextBoxBluePlayerName.Focus()
    End Sub

    ''' <summary>
    ''' Reverses SwitchToOnePlayerMode for two human players: the same labels are hidden, the human
    ''' picture is restored, and the red name is made editable and emptied.
    ''' </summary>
    Public Sub SwitchToTwoPlayersMode()

        OnePlayerMode = False

        ' As above, a Language outside 0 to 3 leaves the mode label unchanged.
        Select Case Language
            Case 0 : FormMenu.LabelGameMode.Text = My.Resources.TwoPlayersMode0
            Case 1 : FormMenu.LabelGameMode.Text = My.Resources.TwoPlayersMode1
            Case 2 : FormMenu.LabelGameMode.Text = My.Resources.TwoPlayersMode2
            Case 3 : FormMenu.LabelGameMode.Text = My.Resources.TwoPlayersMode3
        End Select

        FormMenu.LabelDifficultyLevel.Visible = False
        FormMenu.LabelDifficultyLevel1.Visible = False
        FormMenu.LabelDifficultyLevel2.Visible = False
        FormMenu.LabelDifficultyLevel3.Visible = False
        FormMenu.LabelDifficultyLevel4.Visible = False
        FormMenu.LabelDifficultyLevel5.Visible = False
        FormMenu.LabelComputerAttributes.Visible = False
        FormMenu.LabelAttributes.Visible = False
        FormMenu.PictureBoxRedPlayer.Image = My.Resources.Human
        FormMenu.TextBoxRedPlayerName.ReadOnly = False
        ' Clearing the name removes the computer's name that one-player mode put there, so the
        ' second player types their own.
        FormMenu.TextBoxRedPlayerName.Text = Nothing
    End Sub

End Module
