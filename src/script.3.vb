' Picks the unit a computer base produces by building a weight for each unit type and then drawing
' from those weights, after which the base's turn is closed. The weights come from comparing red
' and blue potentials and mobility held in module-level state, from a whole-map tally of unit
' classes, and from fixed cells around each numbered base read through FieldState. Later rules
' replace earlier weights by plain assignment, so the order of the blocks decides the final table:
' the danger rule, the ComputerAttributes rule and the attacker rule all come after the additive
' bonuses. Before any random draw, a neighbouring cell in state 1 with ammo left can force SetUnit
' with type 5, 4 or 3. Every placement step and the ActionsLeft reset are guarded by the base cell
' still reading 9, while CheckForNextPlayer and RefreshStatus run at the end of every call.
Imports System.Math

Partial Module script
    ''' <summary>
    ''' Chooses what the computer's base at (Col, Row) produces and then ends its turn. Nothing is
    ''' produced unless FieldState(Col, Row) is 9. Each Chance entry is a weight for the unit type
    ''' with that index. A weight of 0 means the type can never be drawn.
    ''' </summary>
    Public Sub ComputerSetsUnit(ByVal Col, ByVal Row)

        ' The array holds seven weights, indexed 0 to 6 as unit types, all starting at 0. The
        ' blocks below first add small bonuses, and later blocks assign fixed values, so a later
        ' block can discard what an earlier one added.
        Dim Chance(6) As Integer
        Chance(0) = 0 'infantry
        Chance(1) = 0 'field gun
        Chance(2) = 0 'tank
        Chance(3) = 0 'recon vehicle
        Chance(4) = 0 'shooting molecule
        Chance(5) = 0 'bonding molecule
        Chance(6) = 0 'resource

        ' Whole-map tally by unit class over the 60 x 30 grid. UnitClass must be 0 to 6 on every
        ' counted cell, or the index is out of range.
        Dim CountUnits(6) As Integer
        For Col2 = 0 To 59
            For Row2 = 0 To 29
                ' Only these six states count toward the tally, and cells in any other state are
                ' skipped whatever their UnitClass. Or does not short-circuit, so all six
                ' comparisons run on every cell.
                If FieldState(Col2, Row2) = 7 Or FieldState(Col2, Row2) = 8 Or FieldState(Col2, Row2) = 10 Or FieldState(Col2, Row2) = 11 Or FieldState(Col2, Row2) = 18 Or FieldState(Col2, Row2) = 19 Then
                    ' Entries 2 and 3 of this tally later cap the tank and recon weights.
                    CountUnits(UnitClass(Col2, Row2)) += 1
                End If
            Next
        Next

        ' True when any listed base cell for this base number holds state 3, 4, 5 or 17.
        Dim BaseIsInDanger As Boolean = False

        ' Each base number checks two or three fixed cells, all at column 7, 22, 37 or 52 and row
        ' 7 or 22. For example, base 2 checks (7, 7), (22, 22) and (37, 7). One matching cell is
        ' enough to set the flag, and nothing in the method clears it. A base number outside 0 to
        ' 7 matches no case and leaves the flag False.
        Select Case GetBaseNumber(Col, Row)
            Case 0
                If FieldState(7, 22) = 3 Or FieldState(7, 22) = 4 Or FieldState(7, 22) = 5 Or FieldState(7, 22) = 17 Then BaseIsInDanger = True
                If FieldState(22, 7) = 3 Or FieldState(22, 7) = 4 Or FieldState(22, 7) = 5 Or FieldState(22, 7) = 17 Then BaseIsInDanger = True
            Case 1
                If FieldState(7, 7) = 3 Or FieldState(7, 7) = 4 Or FieldState(7, 7) = 5 Or FieldState(7, 7) = 17 Then BaseIsInDanger = True
                If FieldState(22, 22) = 3 Or FieldState(22, 22) = 4 Or FieldState(22, 22) = 5 Or FieldState(22, 22) = 17 Then BaseIsInDanger = True
            Case 2
                If FieldState(7, 7) = 3 Or FieldState(7, 7) = 4 Or FieldState(7, 7) = 5 Or FieldState(7, 7) = 17 Then BaseIsInDanger = True
                If FieldState(22, 22) = 3 Or FieldState(22, 22) = 4 Or FieldState(22, 22) = 5 Or FieldState(22, 22) = 17 Then BaseIsInDanger = True
                If FieldState(37, 7) = 3 Or FieldState(37, 7) = 4 Or FieldState(37, 7) = 5 Or FieldState(37, 7) = 17 Then BaseIsInDanger = True
            Case 3
                If FieldState(7, 22) = 3 Or FieldState(7, 22) = 4 Or FieldState(7, 22) = 5 Or FieldState(7, 22) = 17 Then BaseIsInDanger = True
                If FieldState(22, 7) = 3 Or FieldState(22, 7) = 4 Or FieldState(22, 7) = 5 Or FieldState(22, 7) = 17 Then BaseIsInDanger = True
                If FieldState(37, 22) = 3 Or FieldState(37, 22) = 4 Or FieldState(37, 22) = 5 Or FieldState(37, 22) = 17 Then BaseIsInDanger = True
            Case 4
                If FieldState(22, 7) = 3 Or FieldState(22, 7) = 4 Or FieldState(22, 7) = 5 Or FieldState(22, 7) = 17 Then BaseIsInDanger = True
                If FieldState(37, 22) = 3 Or FieldState(37, 22) = 4 Or FieldState(37, 22) = 5 Or FieldState(37, 22) = 17 Then BaseIsInDanger = True
                If FieldState(52, 7) = 3 Or FieldState(52, 7) = 4 Or FieldState(52, 7) = 5 Or FieldState(52, 7) = 17 Then BaseIsInDanger = True
            Case 5
                If FieldState(22, 22) = 3 Or FieldState(22, 22) = 4 Or FieldState(22, 22) = 5 Or FieldState(22, 22) = 17 Then BaseIsInDanger = True
                If FieldState(37, 7) = 3 Or FieldState(37, 7) = 4 Or FieldState(37, 7) = 5 Or FieldState(37, 7) = 17 Then BaseIsInDanger = True
                If FieldState(52, 22) = 3 Or FieldState(52, 22) = 4 Or FieldState(52, 22) = 5 Or FieldState(52, 22) = 17 Then BaseIsInDanger = True
            Case 6
                If FieldState(37, 7) = 3 Or FieldState(37, 7) = 4 Or FieldState(37, 7) = 5 Or FieldState(37, 7) = 17 Then BaseIsInDanger = True
                If FieldState(52, 22) = 3 Or FieldState(52, 22) = 4 Or FieldState(52, 22) = 5 Or FieldState(52, 22) = 17 Then BaseIsInDanger = True
            Case 7
                If FieldState(37, 22) = 3 Or FieldState(37, 22) = 4 Or FieldState(37, 22) = 5 Or FieldState(37, 22) = 17 Then BaseIsInDanger = True
                If FieldState(52, 7) = 3 Or FieldState(52, 7) = 4 Or FieldState(52, 7) = 5 Or FieldState(52, 7) = 17 Then BaseIsInDanger = True
        End Select

        ' When red offensive potential is below blue's, one of three disjoint bands applies, so at
        ' most one of the three Ifs adds. For example, red 60 against blue 80 adds 1 to types 1
        ' and 2. Red at 100 or more adds nothing, even when blue is higher.
        If RedOffensivePotential < BlueOffensivePotential Then
            If RedOffensivePotential < 50 Then
                Chance(0) += 1
                Chance(1) += 1
                Chance(2) += 1
            End If
            If RedOffensivePotential >= 50 And RedOffensivePotential < 75 Then
                Chance(1) += 1
                Chance(2) += 1
            End If
            If RedOffensivePotential >= 75 And RedOffensivePotential < 100 Then
                Chance(2) += 1
            End If
        End If

        ' Red defensive potential is compared with blue's offensive potential, and the band edges
        ' are 20, 40 and 80. For example, red 30 against blue 50 adds 1 to types 2 and 4, and red
        ' 80 or more adds nothing.
        If RedDefensivePotential < BlueOffensivePotential Then
            If RedDefensivePotential < 20 Then
                Chance(1) += 1
                Chance(2) += 1
                Chance(4) += 1
            End If
            If RedDefensivePotential >= 20 And RedDefensivePotential < 40 Then
                Chance(2) += 1
                Chance(4) += 1
            End If
            If RedDefensivePotential >= 40 And RedDefensivePotential < 80 Then
                Chance(4) += 1
            End If
        End If

        ' These are the same bands as the first potential block, but compared with blue's
        ' defensive potential. Both blocks can fire in one call. For example, red offensive 40
        ' below both blue values gives types 0, 1 and 2 a bonus of 2 each.
        If RedOffensivePotential < BlueDefensivePotential Then
            If RedOffensivePotential < 50 Then
                Chance(0) += 1
                Chance(1) += 1
                Chance(2) += 1
            End If
            If RedOffensivePotential >= 50 And RedOffensivePotential < 75 Then
                Chance(1) += 1
                Chance(2) += 1
            End If
            If RedOffensivePotential >= 75 And RedOffensivePotential < 100 Then
                Chance(2) += 1
            End If
        End If

        ' The bands below 25 and from 25 to 50 give the same bonus.
        If RedMobility < BlueMobility Then
            ' Together with the next band, any red mobility below 50 that trails blue's adds 1 to
            ' types 0, 1, 2 and 4.
            If RedMobility < 25 Then
                Chance(0) += 1
                Chance(1) += 1
                Chance(2) += 1
                Chance(4) += 1
            End If
            If RedMobility >= 25 And RedMobility < 50 Then
                Chance(0) += 1
                Chance(1) += 1
                Chance(2) += 1
                Chance(4) += 1
            End If
            ' Higher mobility bands add to fewer types. Red mobility 60 below blue's adds 1 to
            ' types 0 and 1, 80 adds only to type 0, and 100 or more adds nothing.
            If RedMobility >= 50 And RedMobility < 75 Then
                Chance(0) += 1
                Chance(1) += 1
            End If
            If RedMobility >= 75 And RedMobility < 100 Then
                Chance(0) += 1
            End If
        End If

        ' Infantry and field gun always get a base weight of 10, so the draw is not empty in
        ' normal play.
        Chance(0) += 10
        Chance(1) += 10

        ' The tank cap shrinks as bases grow. With 3 red bases, tanks get the bonus while fewer
        ' than 5 are counted.
        If CountUnits(2) < 8 - NumberOfRedBases Then
            ' Without this bonus, the tank weight is only what the bands gave. That is at most 4:
            ' one each from the two offensive blocks, the defensive block and the mobility block.
            Chance(2) += 10
        End If

        ' Each 224 red fields lowers the recon cap by one. With 0 fields the cap is 8 (1792 /
        ' 224). With 448 fields it is 6.
        If CountUnits(3) * 224 < (1792 - NumberOfRedFields) Then
            ' Recon gets no band bonus. So, outside the danger branch below, its weight stays 0
            ' once the cap is reached, and it can then only come from the neighbour checks further
            ' down.
            Chance(3) += 10
        End If

        ' Only whether the count is positive matters here: one blue attacker or twenty both add
        ' the same 10.
        If NumberOfBlueAttackers > 0 Then
            Chance(4) += 10
        End If

        ' Uses floating division. With 3 resources over 2 bases the left side is 1.5. This
        ' replaces any resource weight with 100, which far outweighs the other entries.
        If GameRound > 10 And NumberOfRedResources / NumberOfRedBases < (Resources(GetBaseNumber(Col, Row)) - 100) And Not BaseIsInDanger Then
            ' The right side is this base's own resource value less 100. For example, a base
            ' resource of 250 gives 150. With 3 red resources over 2 bases (1.5), the override
            ' then applies from round 11 onward, as long as the base is not in danger.
            Chance(6) = 100
        End If

        ' Types 5 and 6 keep their earlier values here, and both are 0 in this branch: type 5 is
        ' never weighted, and the resource override requires the base not to be in danger. The
        ' table becomes 1, 1, 1, 1, 999, 0, 0, a total of 1003, so type 4 wins about 999 draws in
        ' 1003. If the ratio test below zeroes type 4, the table is 1, 1, 1, 1 and each of those
        ' types has a 1 in 4 chance.
        If BaseIsInDanger And BaseAttribute(GetBaseNumber(Col, Row)) = 2 Then
            Chance(0) = 1
            Chance(1) = 1
            Chance(2) = 1
            Chance(3) = 1
            Chance(4) = 999

            ' Counts state-8 cells of class 4 in the 15 x 15 window centred on the base.
            Dim RedFieldGunsInDanger As Integer = 0
            ' Col - 7 and Row - 7 are used directly as indexes with no clamping, so the base must
            ' lie at least 7 cells from the low edges of the arrays.
            For Col2 = (Col - 7) To (Col + 7)
                For Row2 = (Row - 7) To (Row + 7)
                    If FieldState(Col2, Row2) = 8 And UnitClass(Col2, Row2) = 4 Then RedFieldGunsInDanger += 1
                Next
            Next

            ' Same cell tests as the danger check above, but counted, so the result is 1 to 3
            ' here.
            Dim BlueFieldGuns As Integer = 0
            Select Case GetBaseNumber(Col, Row)
                Case 0
                    If FieldState(7, 22) = 3 Or FieldState(7, 22) = 4 Or FieldState(7, 22) = 5 Or FieldState(7, 22) = 17 Then BlueFieldGuns += 1
                    If FieldState(22, 7) = 3 Or FieldState(22, 7) = 4 Or FieldState(22, 7) = 5 Or FieldState(22, 7) = 17 Then BlueFieldGuns += 1
                Case 1
                    If FieldState(7, 7) = 3 Or FieldState(7, 7) = 4 Or FieldState(7, 7) = 5 Or FieldState(7, 7) = 17 Then BlueFieldGuns += 1
                    If FieldState(22, 22) = 3 Or FieldState(22, 22) = 4 Or FieldState(22, 22) = 5 Or FieldState(22, 22) = 17 Then BlueFieldGuns += 1
                Case 2
                    If FieldState(7, 7) = 3 Or FieldState(7, 7) = 4 Or FieldState(7, 7) = 5 Or FieldState(7, 7) = 17 Then BlueFieldGuns += 1
                    If FieldState(22, 22) = 3 Or FieldState(22, 22) = 4 Or FieldState(22, 22) = 5 Or FieldState(22, 22) = 17 Then BlueFieldGuns += 1
                    If FieldState(37, 7) = 3 Or FieldState(37, 7) = 4 Or FieldState(37, 7) = 5 Or FieldState(37, 7) = 17 Then BlueFieldGuns += 1
                Case 3
                    If FieldState(7, 22) = 3 Or FieldState(7, 22) = 4 Or FieldState(7, 22) = 5 Or FieldState(7, 22) = 17 Then BlueFieldGuns += 1
                    If FieldState(22, 7) = 3 Or FieldState(22, 7) = 4 Or FieldState(22, 7) = 5 Or FieldState(22, 7) = 17 Then BlueFieldGuns += 1
                    If FieldState(37, 22) = 3 Or FieldState(37, 22) = 4 Or FieldState(37, 22) = 5 Or FieldState(37, 22) = 17 Then BlueFieldGuns += 1
                Case 4
                    If FieldState(22, 7) = 3 Or FieldState(22, 7) = 4 Or FieldState(22, 7) = 5 Or FieldState(22, 7) = 17 Then BlueFieldGuns += 1
                    If FieldState(37, 22) = 3 Or FieldState(37, 22) = 4 Or FieldState(37, 22) = 5 Or FieldState(37, 22) = 17 Then BlueFieldGuns += 1
                    If FieldState(52, 7) = 3 Or FieldState(52, 7) = 4 Or FieldState(52, 7) = 5 Or FieldState(52, 7) = 17 Then BlueFieldGuns += 1
                Case 5
                    If FieldState(22, 22) = 3 Or FieldState(22, 22) = 4 Or FieldState(22, 22) = 5 Or FieldState(22, 22) = 17 Then BlueFieldGuns += 1
                    If FieldState(37, 7) = 3 Or FieldState(37, 7) = 4 Or FieldState(37, 7) = 5 Or FieldState(37, 7) = 17 Then BlueFieldGuns += 1
                    If FieldState(52, 22) = 3 Or FieldState(52, 22) = 4 Or FieldState(52, 22) = 5 Or FieldState(52, 22) = 17 Then BlueFieldGuns += 1
                Case 6
                    If FieldState(37, 7) = 3 Or FieldState(37, 7) = 4 Or FieldState(37, 7) = 5 Or FieldState(37, 7) = 17 Then BlueFieldGuns += 1
                    If FieldState(52, 22) = 3 Or FieldState(52, 22) = 4 Or FieldState(52, 22) = 5 Or FieldState(52, 22) = 17 Then BlueFieldGuns += 1
                Case 7
                    If FieldState(37, 22) = 3 Or FieldState(37, 22) = 4 Or FieldState(37, 22) = 5 Or FieldState(37, 22) = 17 Then BlueFieldGuns += 1
                    If FieldState(52, 7) = 3 Or FieldState(52, 7) = 4 Or FieldState(52, 7) = 5 Or FieldState(52, 7) = 17 Then BlueFieldGuns += 1
            End Select

            ' With two flagged cells, 22 or more counted units stop type 4 production.
            If RedFieldGunsInDanger >= (11 * BlueFieldGuns) Then Chance(4) = 0
        Else
            ' Outside that case type 4 is excluded, whatever the weights above added to it.
            Chance(4) = 0
        End If

        ' This test runs after both branches above, so a base in danger also gets an infantry
        ' weight of 1. All other weights are left as they are.
        If ComputerAttributes = 0 Or ComputerAttributes = 1 Then
            ' Replaces the infantry weight (normally 10 or more) with 1.
            Chance(0) = 1
            ' Outside danger, the Else branch above has just set type 4 to 0. On this path, a
            ' found gain is therefore the only way type 4 gets a weight.
            If Not BaseIsInDanger Then
                Dim FieldGainFound As Boolean = False

                ' For each neighbouring base with attribute 2, checks the cells listed beyond it
                ' for states 3, 4, 5 or 17.
                Select Case GetBaseNumber(Col, Row)
                    ' For example, for base 0: if the base found at (22, 7) has attribute 2 and
                    ' cell (37, 7) reads 5, the flag is set. The flag only ever becomes True, so
                    ' one matching cell is enough and later checks cannot clear it.
                    Case 0
                        If BaseAttribute(GetBaseNumber(7, 22)) = 2 Then
                            Select Case FieldState(22, 22)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                        End If
                        If BaseAttribute(GetBaseNumber(22, 7)) = 2 Then
                            Select Case FieldState(22, 22)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                            Select Case FieldState(37, 7)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                        End If

                    Case 1
                        If BaseAttribute(GetBaseNumber(7, 7)) = 2 Then
                            Select Case FieldState(22, 7)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                        End If
                        If BaseAttribute(GetBaseNumber(22, 22)) = 2 Then
                            Select Case FieldState(22, 7)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                            Select Case FieldState(37, 22)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                        End If

                    Case 2
                        If BaseAttribute(GetBaseNumber(7, 7)) = 2 Then
                            Select Case FieldState(7, 22)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                        End If
                        If BaseAttribute(GetBaseNumber(22, 22)) = 2 Then
                            Select Case FieldState(7, 22)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                            Select Case FieldState(37, 22)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                        End If
                        If BaseAttribute(GetBaseNumber(37, 7)) = 2 Then
                            Select Case FieldState(37, 22)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                            Select Case FieldState(52, 7)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                        End If

                    Case 3
                        If BaseAttribute(GetBaseNumber(7, 22)) = 2 Then
                            Select Case FieldState(7, 7)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                        End If
                        If BaseAttribute(GetBaseNumber(22, 7)) = 2 Then
                            Select Case FieldState(7, 7)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                            Select Case FieldState(37, 7)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                        End If
                        If BaseAttribute(GetBaseNumber(37, 22)) = 2 Then
                            Select Case FieldState(37, 7)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                            Select Case FieldState(52, 22)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                        End If

                    Case 4
                        If BaseAttribute(GetBaseNumber(22, 7)) = 2 Then
                            Select Case FieldState(7, 7)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                            Select Case FieldState(22, 22)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                        End If
                        If BaseAttribute(GetBaseNumber(37, 22)) = 2 Then
                            Select Case FieldState(22, 22)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                            Select Case FieldState(52, 22)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                        End If
                        If BaseAttribute(GetBaseNumber(52, 7)) = 2 Then
                            Select Case FieldState(52, 22)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                        End If

                    Case 5
                        If BaseAttribute(GetBaseNumber(22, 22)) = 2 Then
                            Select Case FieldState(7, 22)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                            Select Case FieldState(22, 7)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                        End If
                        If BaseAttribute(GetBaseNumber(37, 7)) = 2 Then
                            Select Case FieldState(22, 7)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                            Select Case FieldState(52, 7)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                        End If
                        If BaseAttribute(GetBaseNumber(52, 22)) = 2 Then
                            Select Case FieldState(52, 7)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                        End If

                    Case 6
                        If BaseAttribute(GetBaseNumber(37, 7)) = 2 Then
                            Select Case FieldState(22, 7)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                            Select Case FieldState(37, 22)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                        End If
                        If BaseAttribute(GetBaseNumber(52, 22)) = 2 Then
                            Select Case FieldState(37, 22)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                        End If

                    Case 7
                        If BaseAttribute(GetBaseNumber(37, 22)) = 2 Then
                            Select Case FieldState(22, 22)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                            Select Case FieldState(37, 7)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                        End If
                        If BaseAttribute(GetBaseNumber(52, 7)) = 2 Then
                            Select Case FieldState(37, 7)
                                Case 3, 4, 5, 17
                                    FieldGainFound = True
                            End Select
                        End If
                End Select

                ' Math.Sqrt(1 / GameRound ^ 2) equals 1 / Abs(GameRound), so the weight is 100
                ' divided by the round number and shrinks as the game goes on. The Double result
                ' is converted to Integer on assignment, with halves rounding to the even
                ' neighbour. Round 4 gives 25, round 3 gives 33.33 and so 33, and round 8 gives
                ' 12.5 and so 12.
                If FieldGainFound Then Chance(4) = 100 * Math.Sqrt(1 / GameRound ^ 2)
            End If
        End If

        ' Clears every type except the resource weight. If that weight is also 0 the total is 0
        ' and the draw below picks nothing. Example: with BlueAdvantage 7, red needs 4 or more
        ' attackers.
        If NumberOfRedAttackers > BlueAdvantage / 2 And NumberOfRedAttackers > (NumberOfBlueAttackers + NumberOfBlueDefenders) Then
            ' Both tests must hold. For example, 5 red attackers against 2 blue attackers and 2
            ' blue defenders pass the second test, but 4 red attackers would not.
            Chance(0) = 0
            Chance(1) = 0
            Chance(2) = 0
            Chance(3) = 0
            Chance(4) = 0
            Chance(5) = 0
        End If

        ' The adjacency checks run before the random draw and take priority over it. Type 5 is
        ' tried first, then 4, then 3. Type 5 is never given a weight, so these checks are the
        ' only path to it.
        If FieldState(Col, Row) = 9 Then
            ' This block and the next three read the four orthogonal neighbours, so the base cell
            ' must not lie on the outer edge of the arrays. Only a neighbour in state 1 with
            ' positive Ammo qualifies, and any other state skips the block.
            Select Case FieldState(Col - 1, Row)
                Case 1
                    If Ammo(Col - 1, Row) > 0 Then
                        SetUnit(5)
                    End If
            End Select
        End If

        ' Every check repeats the state-9 guard, so it runs only while the base cell still reads
        ' 9.
        If FieldState(Col, Row) = 9 Then
            Select Case FieldState(Col + 1, Row)
                Case 1
                    If Ammo(Col + 1, Row) > 0 Then
                        SetUnit(5)
                    End If
            End Select
        End If

        If FieldState(Col, Row) = 9 Then
            Select Case FieldState(Col, Row - 1)
                Case 1
                    If Ammo(Col, Row - 1) > 0 Then
                        SetUnit(5)
                    End If
            End Select
        End If

        If FieldState(Col, Row) = 9 Then
            Select Case FieldState(Col, Row + 1)
                Case 1
                    If Ammo(Col, Row + 1) > 0 Then
                        SetUnit(5)
                    End If

            End Select
        End If

        ' This uses the same neighbour test as the type-5 blocks, in the same order: left, right,
        ' above, below. It takes effect only if those blocks left the base cell reading 9.
        If FieldState(Col, Row) = 9 Then
            Select Case FieldState(Col - 1, Row)
                Case 1
                    If Ammo(Col - 1, Row) > 0 Then
                        SetUnit(4)
                    End If
            End Select
        End If

        If FieldState(Col, Row) = 9 Then
            Select Case FieldState(Col + 1, Row)
                Case 1
                    If Ammo(Col + 1, Row) > 0 Then
                        SetUnit(4)
                    End If
            End Select
        End If

        If FieldState(Col, Row) = 9 Then
            Select Case FieldState(Col, Row - 1)
                Case 1
                    If Ammo(Col, Row - 1) > 0 Then
                        SetUnit(4)
                    End If
            End Select
        End If

        If FieldState(Col, Row) = 9 Then
            Select Case FieldState(Col, Row + 1)
                Case 1
                    If Ammo(Col, Row + 1) > 0 Then
                        SetUnit(4)
                    End If
            End Select
        End If

        ' This is the last forced choice, again with the identical neighbour test. If none of the
        ' twelve neighbour checks changed the base cell, the random draw below runs.
        If FieldState(Col, Row) = 9 Then
            Select Case FieldState(Col - 1, Row)
                Case 1
                    If Ammo(Col - 1, Row) > 0 Then
                        SetUnit(3)
                    End If
            End Select
        End If

        If FieldState(Col, Row) = 9 Then
            Select Case FieldState(Col + 1, Row)
                Case 1
                    If Ammo(Col + 1, Row) > 0 Then
                        SetUnit(3)
                    End If
            End Select
        End If

        If FieldState(Col, Row) = 9 Then
            Select Case FieldState(Col, Row - 1)
                Case 1
                    If Ammo(Col, Row - 1) > 0 Then
                        SetUnit(3)
                    End If
            End Select
        End If

        If FieldState(Col, Row) = 9 Then
            Select Case FieldState(Col, Row + 1)
                Case 1
                    If Ammo(Col, Row + 1) > 0 Then
                        SetUnit(3)
                    End If
            End Select
        End If

        ' With no band bonuses, both caps unreached, no field gain and ComputerAttributes not 0 or
        ' 1, a base outside danger has the table 10, 10, 10, 10, 0, 0, 0. That totals 40, so each
        ' of the first four types has a 1 in 4 chance. With ComputerAttributes 0 or 1, infantry
        ' falls to 1 and its chance to 1 in 31.
        If FieldState(Col, Row) = 9 Then
            ' Reseeds from the system timer on every call.
            Randomize()
            ' Rnd returns values from 0 up to but not including 1, so RandomNumber falls in [0,
            ' total). Each type owns the interval (sum of earlier weights, that sum plus its own
            ' weight]. The intervals do not overlap, so at most one SetUnit runs. Example: weights
            ' 10, 10, 10, 0, 0, 0, 0 and RandomNumber 14.2 select type 1. A result of exactly 0
            ' matches no branch.
            Dim RandomNumber As Single = (Chance(0) + Chance(1) + Chance(2) + Chance(3) + Chance(4) + Chance(5) + Chance(6)) * Rnd()

            ' When every weight is 0, the product is 0 and none of these branches run. The cell
            ' then still reads 9, so ActionsLeft is cleared below without any unit being placed.
            If RandomNumber > 0 And RandomNumber <= Chance(0) Then
                SetUnit(0)
            End If
            If RandomNumber > Chance(0) And RandomNumber <= Chance(0) + Chance(1) Then
                SetUnit(1)
            End If
            If RandomNumber > Chance(0) + Chance(1) And RandomNumber <= Chance(0) + Chance(1) + Chance(2) Then
                SetUnit(2)
            End If
            If RandomNumber > Chance(0) + Chance(1) + Chance(2) And RandomNumber <= Chance(0) + Chance(1) + Chance(2) + Chance(3) Then
                SetUnit(3)
            End If
            ' In the danger table 1, 1, 1, 1, 999, type 4 owns the interval (4, 1003]. So a draw
            ' of 500.7 lands here.
            If RandomNumber > Chance(0) + Chance(1) + Chance(2) + Chance(3) And RandomNumber <= Chance(0) + Chance(1) + Chance(2) + Chance(3) + Chance(4) Then
                SetUnit(4)
            End If
            If RandomNumber > Chance(0) + Chance(1) + Chance(2) + Chance(3) + Chance(4) And RandomNumber <= Chance(0) + Chance(1) + Chance(2) + Chance(3) + Chance(4) + Chance(5) Then
                SetUnit(5)
            End If
            ' When the attacker rule has left only the resource weight of 100, every positive draw
            ' falls in (0, 100] and lands here.
            If RandomNumber > Chance(0) + Chance(1) + Chance(2) + Chance(3) + Chance(4) + Chance(5) And RandomNumber <= Chance(0) + Chance(1) + Chance(2) + Chance(3) + Chance(4) + Chance(5) + Chance(6) Then
                SetUnit(6)
            End If
        End If

        ' Runs only when the base cell still reads 9 after the placement attempts. The next-player
        ' check and status refresh always run, even when nothing was produced.
        If FieldState(Col, Row) = 9 Then ActionsLeft(Col, Row) = 0
        CheckForNextPlayer()
        RefreshStatus()

    End Sub
End Module
