' Handles a selected unit taking over a target cell on the 60×30 board. Conquer moves the unit
' into the target cell. ConquerAndDeliver uses up the unit and adds 500 to the Resources entry
' that GetBaseNumber returns for the target cell. Both methods work on the shared module arrays
' and the Language setting, and both charge GetEnergyConsumption against the source cell's energy.
' When energy is short they change no board state and only show a warning. On success they rewrite
' both cells, redraw them and a fixed set of cells, build a localized message in
' FormGame.LabelHelp, and then call CheckForNextPlayer, RefreshStatus and CheckForGameOver in that
' order.
Partial Module script

    Public Sub Conquer(ByVal ActiveCol, ByVal ActiveRow, ByVal PassiveCol, ByVal PassiveRow)

        ' The target's state has to be read here, before the Select below overwrites it. After
        ' that the cell holds the attacker's new state, so a test for 13 could no longer match.
        Dim MissionIsVictory As Boolean = False
        If FieldState(PassiveCol, PassiveRow) = 13 Then MissionIsVictory = True

        ' EnergyConsumption is a shared module field, so it keeps this value after the call
        ' returns. The move goes ahead only if the source has at least that much energy. For
        ' example, energy 10 against cost 4 passes and leaves 6 on the target cell. Energy 3
        ' against cost 4 goes to the Else branch and changes nothing on the board.
        EnergyConsumption = GetEnergyConsumption(ActiveCol, ActiveRow, PassiveCol, PassiveRow)
        If Energy(ActiveCol, ActiveRow) >= EnergyConsumption Then

            ' Each source state maps to a fixed pair. States 1 and 2 leave 0 behind and become 4
            ' and 5. States 7 and 8 leave 6 behind and become 10 and 11. Any other source state
            ' leaves both FieldState values as they were, but the unit data below is still moved.
            Select Case FieldState(ActiveCol, ActiveRow)
                Case 1
                    FieldState(ActiveCol, ActiveRow) = 0
                    FieldState(PassiveCol, PassiveRow) = 4
                Case 2
                    FieldState(ActiveCol, ActiveRow) = 0
                    FieldState(PassiveCol, PassiveRow) = 5
                Case 7
                    FieldState(ActiveCol, ActiveRow) = 6
                    FieldState(PassiveCol, PassiveRow) = 10
                Case 8
                    FieldState(ActiveCol, ActiveRow) = 6
                    FieldState(PassiveCol, PassiveRow) = 11
            End Select

            ' The unit's data moves with it. In each pair the value is copied to the target first
            ' and only then cleared on the source. Swapping the two lines of a pair would copy the
            ' cleared value instead.
            UnitClass(PassiveCol, PassiveRow) = UnitClass(ActiveCol, ActiveRow)
            UnitClass(ActiveCol, ActiveRow) = 0
            LastDodgeDirection(PassiveCol, PassiveRow) = LastDodgeDirection(ActiveCol, ActiveRow)
            LastDodgeDirection(ActiveCol, ActiveRow) = Nothing

            ' Remaining energy is the source energy minus the cost. It cannot go negative because
            ' of the check above.
            Energy(PassiveCol, PassiveRow) = Energy(ActiveCol, ActiveRow) - EnergyConsumption
            Energy(ActiveCol, ActiveRow) = 0

            Ammo(PassiveCol, PassiveRow) = Ammo(ActiveCol, ActiveRow)
            Ammo(ActiveCol, ActiveRow) = 0

            ' Both cells are set to zero actions, and UnitSelectedForAction is then cleared, so no
            ' unit stays selected after the move.
            ActionsLeft(PassiveCol, PassiveRow) = 0
            ActionsLeft(ActiveCol, ActiveRow) = 0

            UnitSelectedForAction = False

            ' Besides the two changed cells, 32 fixed cells are redrawn on every conquest. They
            ' are columns 0, 14, 15, 29, 30, 44, 45 and 59 crossed with rows 0, 14, 15 and 29,
            ' which are the edge cells of each 15×15 block of the board.
            DrawField(ActiveCol, ActiveRow)
            DrawField(PassiveCol, PassiveRow)
            DrawField(0, 0)
            DrawField(0, 14)
            DrawField(0, 15)
            DrawField(0, 29)
            DrawField(14, 0)
            DrawField(14, 14)
            DrawField(14, 15)
            DrawField(14, 29)
            DrawField(15, 0)
            DrawField(15, 14)
            DrawField(15, 15)
            DrawField(15, 29)
            DrawField(29, 0)
            DrawField(29, 14)
            DrawField(29, 15)
            DrawField(29, 29)
            DrawField(30, 0)
            DrawField(30, 14)
            DrawField(30, 15)
            DrawField(30, 29)
            DrawField(44, 0)
            DrawField(44, 14)
            DrawField(44, 15)
            DrawField(44, 29)
            DrawField(45, 0)
            DrawField(45, 14)
            DrawField(45, 15)
            DrawField(45, 29)
            DrawField(59, 0)
            DrawField(59, 14)
            DrawField(59, 15)
            DrawField(59, 29)

            PlaySound(My.Resources.Conquer)

            ' The message starts with the congratulation text. It uses the
            ' ConqueredUnassociatedBase resource when the target was in state 13, and
            ' ConqueredOpposingBase otherwise. A Language outside 0 to 3 leaves the label text as
            ' it was.
            Select Case MissionIsVictory
                Case True
                    Select Case Language
                        Case 0
                            FormGame.LabelHelp.Text = My.Resources.Congratulations0 & vbNewLine & My.Resources.ConqueredUnassociatedBase0
                        Case 1
                            FormGame.LabelHelp.Text = My.Resources.Congratulations1 & vbNewLine & My.Resources.ConqueredUnassociatedBase1
                        Case 2
                            FormGame.LabelHelp.Text = My.Resources.Congratulations2 & vbNewLine & My.Resources.ConqueredUnassociatedBase2
                        Case 3
                            FormGame.LabelHelp.Text = My.Resources.Congratulations3 & vbNewLine & My.Resources.ConqueredUnassociatedBase3
                    End Select
                Case False
                    Select Case Language
                        Case 0
                            FormGame.LabelHelp.Text = My.Resources.Congratulations0 & vbNewLine & My.Resources.ConqueredOpposingBase0
                        Case 1
                            FormGame.LabelHelp.Text = My.Resources.Congratulations1 & vbNewLine & My.Resources.ConqueredOpposingBase1
                        Case 2
                            FormGame.LabelHelp.Text = My.Resources.Congratulations2 & vbNewLine & My.Resources.ConqueredOpposingBase2
                        Case 3
                            FormGame.LabelHelp.Text = My.Resources.Congratulations3 & vbNewLine & My.Resources.ConqueredOpposingBase3
                    End Select
            End Select

            ' Counts cells within 7 columns and 7 rows of the target. That window holds at most
            ' 15×15 = 225 cells and is clipped at the board edge. Which states are counted depends
            ' on the target's new state: 4, 5 or 17 counts cells in states 0, 1, 2, 14 and 16,
            ' while 10, 11 or 19 counts cells in states 6, 7, 8, 15 and 18. Any other target state
            ' counts nothing.
            Dim Counter As Integer = 0
            For Col As Integer = 0 To 59
                For Row As Integer = 0 To 29
                    If Col >= PassiveCol - 7 And Col <= PassiveCol + 7 And Row >= PassiveRow - 7 And Row <= PassiveRow + 7 Then
                        If FieldState(PassiveCol, PassiveRow) = 4 Or FieldState(PassiveCol, PassiveRow) = 5 Or FieldState(PassiveCol, PassiveRow) = 17 Then
                            Select Case FieldState(Col, Row)
                                Case 0, 1, 2, 14, 16
                                    Counter = Counter + 1
                            End Select
                        ElseIf FieldState(PassiveCol, PassiveRow) = 10 Or FieldState(PassiveCol, PassiveRow) = 11 Or FieldState(PassiveCol, PassiveRow) = 19 Then
                            Select Case FieldState(Col, Row)
                                Case 6, 7, 8, 15, 18
                                    Counter = Counter + 1
                            End Select
                        End If
                    End If
                Next
            Next
            ' The gain line is appended when fewer than 159 cells matched. Near an edge the window
            ' shrinks. For example, a target at (3, 3) covers columns and rows 0 to 10, only 121
            ' cells, so the line is always added there.
            If Counter < 159 Then
                Select Case Language
                    Case 0
                        FormGame.LabelHelp.Text = FormGame.LabelHelp.Text & vbNewLine & My.Resources.ConqueredGain0
                    Case 1
                        FormGame.LabelHelp.Text = FormGame.LabelHelp.Text & vbNewLine & My.Resources.ConqueredGain1
                    Case 2
                        FormGame.LabelHelp.Text = FormGame.LabelHelp.Text & vbNewLine & My.Resources.ConqueredGain2
                    Case 3
                        FormGame.LabelHelp.Text = FormGame.LabelHelp.Text & vbNewLine & My.Resources.ConqueredGain3
                End Select
            End If

            ' These calls run only after the board, the unit data and the message are all final.
            CheckForNextPlayer()
            RefreshStatus()
            CheckForGameOver()

        Else
            ' Nothing on the board or in the unit arrays changes on this path. The label text is
            ' replaced, not appended to.
            PlaySound(My.Resources.OutOfEnergy)
            Select Case Language
                Case 0
                    FormGame.LabelHelp.Text = My.Resources.OutOfEnergy0
                Case 1
                    FormGame.LabelHelp.Text = My.Resources.OutOfEnergy1
                Case 2
                    FormGame.LabelHelp.Text = My.Resources.OutOfEnergy2
                Case 3
                    FormGame.LabelHelp.Text = My.Resources.OutOfEnergy3
            End Select
        End If

    End Sub

    Public Sub ConquerAndDeliver(ByVal ActiveCol, ByVal ActiveRow, ByVal PassiveCol, ByVal PassiveRow)

        ' As in Conquer, the target state is captured here, before it is overwritten.
        Dim MissionIsVictory As Boolean = False
        If FieldState(PassiveCol, PassiveRow) = 13 Then MissionIsVictory = True

        ' This is the same energy check as in Conquer, but the cost is never subtracted. On
        ' success the source's energy is simply set to 0.
        EnergyConsumption = GetEnergyConsumption(ActiveCol, ActiveRow, PassiveCol, PassiveRow)
        If Energy(ActiveCol, ActiveRow) >= EnergyConsumption Then

            ' Source state 16 leaves 0 behind and turns the target into 3. Source state 18 leaves
            ' 6 behind and turns the target into 9. Any other source state changes neither cell.
            Select Case FieldState(ActiveCol, ActiveRow)
                Case 16
                    FieldState(ActiveCol, ActiveRow) = 0
                    FieldState(PassiveCol, PassiveRow) = 3
                Case 18
                    FieldState(ActiveCol, ActiveRow) = 6
                    FieldState(PassiveCol, PassiveRow) = 9
            End Select
            ' GetBaseNumber is called with the target after its state has changed. The Resources
            ' entry it selects grows by 500, so 1200 becomes 1700.
            Resources(GetBaseNumber(PassiveCol, PassiveRow)) = Resources(GetBaseNumber(PassiveCol, PassiveRow)) + 500

            ' The unit is used up rather than moved. The target receives no UnitClass, Energy,
            ' Ammo or LastDodgeDirection from it. On the source, only UnitClass and Energy are
            ' reset here.
            UnitClass(ActiveCol, ActiveRow) = 0
            Energy(ActiveCol, ActiveRow) = 0

            ActionsLeft(PassiveCol, PassiveRow) = 0
            ActionsLeft(ActiveCol, ActiveRow) = 0

            UnitSelectedForAction = False

            ' This is the same redraw set as in Conquer: both changed cells, then the 32 fixed
            ' block-edge cells.
            DrawField(ActiveCol, ActiveRow)
            DrawField(PassiveCol, PassiveRow)
            DrawField(0, 0)
            DrawField(0, 14)
            DrawField(0, 15)
            DrawField(0, 29)
            DrawField(14, 0)
            DrawField(14, 14)
            DrawField(14, 15)
            DrawField(14, 29)
            DrawField(15, 0)
            DrawField(15, 14)
            DrawField(15, 15)
            DrawField(15, 29)
            DrawField(29, 0)
            DrawField(29, 14)
            DrawField(29, 15)
            DrawField(29, 29)
            DrawField(30, 0)
            DrawField(30, 14)
            DrawField(30, 15)
            DrawField(30, 29)
            DrawField(44, 0)
            DrawField(44, 14)
            DrawField(44, 15)
            DrawField(44, 29)
            DrawField(45, 0)
            DrawField(45, 14)
            DrawField(45, 15)
            DrawField(45, 29)
            DrawField(59, 0)
            DrawField(59, 14)
            DrawField(59, 15)
            DrawField(59, 29)

            ' Plays the conquest sound and then the Delete sound, one call after the other.
            PlaySound(My.Resources.Conquer)
            PlaySound(My.Resources.Delete)

            ' Message selection works the same way as in Conquer, including leaving the label
            ' unchanged for a Language outside 0 to 3.
            Select Case MissionIsVictory
                Case True
                    Select Case Language
                        Case 0
                            FormGame.LabelHelp.Text = My.Resources.Congratulations0 & vbNewLine & My.Resources.ConqueredUnassociatedBase0
                        Case 1
                            FormGame.LabelHelp.Text = My.Resources.Congratulations1 & vbNewLine & My.Resources.ConqueredUnassociatedBase1
                        Case 2
                            FormGame.LabelHelp.Text = My.Resources.Congratulations2 & vbNewLine & My.Resources.ConqueredUnassociatedBase2
                        Case 3
                            FormGame.LabelHelp.Text = My.Resources.Congratulations3 & vbNewLine & My.Resources.ConqueredUnassociatedBase3
                    End Select
                Case False
                    Select Case Language
                        Case 0
                            FormGame.LabelHelp.Text = My.Resources.Congratulations0 & vbNewLine & My.Resources.ConqueredOpposingBase0
                        Case 1
                            FormGame.LabelHelp.Text = My.Resources.Congratulations1 & vbNewLine & My.Resources.ConqueredOpposingBase1
                        Case 2
                            FormGame.LabelHelp.Text = My.Resources.Congratulations2 & vbNewLine & My.Resources.ConqueredOpposingBase2
                        Case 3
                            FormGame.LabelHelp.Text = My.Resources.Congratulations3 & vbNewLine & My.Resources.ConqueredOpposingBase3
                    End Select
            End Select

            ' When the target now holds 3 or 9, neither state group matches. Counter stays 0, so
            ' the gain line below is always appended.
            Dim Counter As Integer = 0
            For Col As Integer = 0 To 59
                For Row As Integer = 0 To 29
                    If Col >= PassiveCol - 7 And Col <= PassiveCol + 7 And Row >= PassiveRow - 7 And Row <= PassiveRow + 7 Then
                        If FieldState(PassiveCol, PassiveRow) = 4 Or FieldState(PassiveCol, PassiveRow) = 5 Or FieldState(PassiveCol, PassiveRow) = 17 Then
                            Select Case FieldState(Col, Row)
                                Case 0, 1, 2, 14, 16
                                    Counter = Counter + 1
                            End Select
                        ElseIf FieldState(PassiveCol, PassiveRow) = 10 Or FieldState(PassiveCol, PassiveRow) = 11 Or FieldState(PassiveCol, PassiveRow) = 19 Then
                            Select Case FieldState(Col, Row)
                                Case 6, 7, 8, 15, 18
                                    Counter = Counter + 1
                            End Select
                        End If
                    End If
                Next
            Next
            If Counter < 159 Then
                Select Case Language
                    Case 0
                        FormGame.LabelHelp.Text = FormGame.LabelHelp.Text & vbNewLine & My.Resources.ConqueredGain0
                    Case 1
                        FormGame.LabelHelp.Text = FormGame.LabelHelp.Text & vbNewLine & My.Resources.ConqueredGain1
                    Case 2
                        FormGame.LabelHelp.Text = FormGame.LabelHelp.Text & vbNewLine & My.Resources.ConqueredGain2
                    Case 3
                        FormGame.LabelHelp.Text = FormGame.LabelHelp.Text & vbNewLine & My.Resources.ConqueredGain3
                End Select
            End If

            ' These calls close the method in the same order as in Conquer, after all state and
            ' the message are final.
            CheckForNextPlayer()
            RefreshStatus()
            CheckForGameOver()

        Else
            ' The failure path is the same as in Conquer: a sound, and the label text replaced
            ' with the out-of-energy message.
            PlaySound(My.Resources.OutOfEnergy)
            Select Case Language
                Case 0
                    FormGame.LabelHelp.Text = My.Resources.OutOfEnergy0
                Case 1
                    FormGame.LabelHelp.Text = My.Resources.OutOfEnergy1
                Case 2
                    FormGame.LabelHelp.Text = My.Resources.OutOfEnergy2
                Case 3
                    FormGame.LabelHelp.Text = My.Resources.OutOfEnergy3
            End Select
        End If

    End Sub

End Module
