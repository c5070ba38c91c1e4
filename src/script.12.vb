' Carries out two unit actions on the game grid: moving a unit to another cell, and moving it into
' a cell where it is re-equipped. Both work on shared two-dimensional per-cell arrays indexed by
' column and row. Each action first prices itself through GetEnergyConsumption into the
' module-level EnergyConsumption. It then rewrites the FieldState codes of both cells and shifts
' the unit's class, dodge direction, energy, ammo and remaining actions from the active cell to
' the passive one. Afterwards it redraws both cells, plays a sound and sets the localized help
' text, and when the unit has no actions left it calls CheckForNextPlayer and RefreshStatus.
Partial Module script

    ''' <summary>
    ''' Moves the unit at the active cell to the passive cell if it has enough energy, using up one
    ''' action, and the unit stays selected at its new cell while actions remain.
    ''' </summary>
    Public Sub Move(ActiveCol, ActiveRow, PassiveCol, PassiveRow)

        ' The cost is kept in the shared EnergyConsumption field and compared against the active
        ' cell's own energy, so a unit with exactly the cost may still move and arrives with zero
        ' energy.
        EnergyConsumption = GetEnergyConsumption(ActiveCol, ActiveRow, PassiveCol, PassiveRow)
        If Energy(ActiveCol, ActiveRow) >= EnergyConsumption Then
            ' Each listed state splits into a residual code left on the vacated cell (0, 3, 6 or
            ' 9) and the code carried to the target; for example state 4 leaves 3 behind and
            ' places 1 at the target, and state 17 leaves 3 and places 16.
            Select Case FieldState(ActiveCol, ActiveRow)
                Case 1
                    FieldState(ActiveCol, ActiveRow) = 0
                    FieldState(PassiveCol, PassiveRow) = 1
                Case 2
                    FieldState(ActiveCol, ActiveRow) = 0
                    FieldState(PassiveCol, PassiveRow) = 2
                Case 4
                    FieldState(ActiveCol, ActiveRow) = 3
                    FieldState(PassiveCol, PassiveRow) = 1
                Case 5
                    FieldState(ActiveCol, ActiveRow) = 3
                    FieldState(PassiveCol, PassiveRow) = 2
                Case 7
                    FieldState(ActiveCol, ActiveRow) = 6
                    FieldState(PassiveCol, PassiveRow) = 7
                Case 8
                    FieldState(ActiveCol, ActiveRow) = 6
                    FieldState(PassiveCol, PassiveRow) = 8
                Case 10
                    FieldState(ActiveCol, ActiveRow) = 9
                    FieldState(PassiveCol, PassiveRow) = 7
                Case 11
                    FieldState(ActiveCol, ActiveRow) = 9
                    FieldState(PassiveCol, PassiveRow) = 8
                Case 16
                    FieldState(ActiveCol, ActiveRow) = 0
                    FieldState(PassiveCol, PassiveRow) = 16
                Case 17
                    FieldState(ActiveCol, ActiveRow) = 3
                    FieldState(PassiveCol, PassiveRow) = 16
                Case 18
                    FieldState(ActiveCol, ActiveRow) = 6
                    FieldState(PassiveCol, PassiveRow) = 18
                Case 19
                    FieldState(ActiveCol, ActiveRow) = 9
                    FieldState(PassiveCol, PassiveRow) = 18
            End Select

            ' Each per-cell value is copied before its source is cleared, and reversing a pair
            ' would carry the cleared value instead.
            UnitClass(PassiveCol, PassiveRow) = UnitClass(ActiveCol, ActiveRow)
            UnitClass(ActiveCol, ActiveRow) = 0
            LastDodgeDirection(PassiveCol, PassiveRow) = LastDodgeDirection(ActiveCol, ActiveRow)
            LastDodgeDirection(ActiveCol, ActiveRow) = Nothing
            ' The cost is deducted on arrival: energy 120 with a cost of 30 leaves 90 on the
            ' target cell.
            Energy(PassiveCol, PassiveRow) = Energy(ActiveCol, ActiveRow) - EnergyConsumption
            Energy(ActiveCol, ActiveRow) = 0
            Ammo(PassiveCol, PassiveRow) = Ammo(ActiveCol, ActiveRow)
            Ammo(ActiveCol, ActiveRow) = 0
            ' One action is spent per move, so 2 left before the move becomes 1, which keeps the
            ' unit selected below.
            ActionsLeft(PassiveCol, PassiveRow) = ActionsLeft(ActiveCol, ActiveRow) - 1
            ActionsLeft(ActiveCol, ActiveRow) = 0

            ' Language selects one of four localized resource strings, and any other value leaves
            ' the label text unchanged.
            Select Case Language
                Case 0
                    FormGame.LabelHelp.Text = My.Resources.Moved0
                Case 1
                    FormGame.LabelHelp.Text = My.Resources.Moved1
                Case 2
                    FormGame.LabelHelp.Text = My.Resources.Moved2
                Case 3
                    FormGame.LabelHelp.Text = My.Resources.Moved3
            End Select

            ' With no actions left the unit's turn ends: the selection is cleared before the
            ' redraw, and CheckForNextPlayer runs before RefreshStatus.
            If ActionsLeft(PassiveCol, PassiveRow) = 0 Then
                UnitSelectedForAction = False
                DrawField(ActiveCol, ActiveRow)
                DrawField(PassiveCol, PassiveRow)
                PlaySound(My.Resources.MoveFinished)

                Select Case Language
                    Case 0
                        FormGame.LabelHelp.Text = My.Resources.ActionsFinished0 + vbCrLf + My.Resources.Act0 + vbCrLf + My.Resources.Finish0
                    Case 1
                        FormGame.LabelHelp.Text = My.Resources.ActionsFinished1 + vbCrLf + My.Resources.Act1 + vbCrLf + My.Resources.Finish1
                    Case 2
                        FormGame.LabelHelp.Text = My.Resources.ActionsFinished2 + vbCrLf + My.Resources.Act2 + vbCrLf + My.Resources.Finish2
                    Case 3
                        FormGame.LabelHelp.Text = My.Resources.ActionsFinished3 + vbCrLf + My.Resources.Act3 + vbCrLf + My.Resources.Finish3
                End Select

                CheckForNextPlayer()
                RefreshStatus()
            Else
                ' The selection follows the unit so that the next action starts from its new cell.
                SelectedForActionCol = PassiveCol
                SelectedForActionRow = PassiveRow
                DrawField(ActiveCol, ActiveRow)
                DrawField(PassiveCol, PassiveRow)
                PlaySound(My.Resources.Move)
                RefreshStatus()
                ' This is set after DrawField and RefreshStatus, so symbol variant 2 for the new
                ' cell's state replaces the image just drawn.
                Field(SelectedForActionCol, SelectedForActionRow).image = StateSymbol(FieldState(SelectedForActionCol, SelectedForActionRow), 2)
            End If
        Else
            ' Too little energy changes no state, and only a sound and the localized message are
            ' produced.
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
    ''' <summary>
    ''' Moves the unit into the passive cell, refills energy and ammo from the resources of the base
    ''' that GetBaseNumber returns for that cell, and ends all of the unit's actions.
    ''' </summary>
    Public Sub Equip(ActiveCol, ActiveRow, PassiveCol, PassiveRow)

        EnergyConsumption = GetEnergyConsumption(ActiveCol, ActiveRow, PassiveCol, PassiveRow)
        If Energy(ActiveCol, ActiveRow) >= EnergyConsumption Then
            ' Only states 1, 2, 7 and 8 are mapped here, each placing its counterpart (4, 5, 10 or
            ' 11) on the target and leaving 0 or 6 behind.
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

            UnitClass(PassiveCol, PassiveRow) = UnitClass(ActiveCol, ActiveRow)
            UnitClass(ActiveCol, ActiveRow) = 0
            LastDodgeDirection(PassiveCol, PassiveRow) = LastDodgeDirection(ActiveCol, ActiveRow)
            LastDodgeDirection(ActiveCol, ActiveRow) = Nothing
            Energy(PassiveCol, PassiveRow) = Energy(ActiveCol, ActiveRow) - EnergyConsumption
            Energy(ActiveCol, ActiveRow) = 0
            Ammo(PassiveCol, PassiveRow) = Ammo(ActiveCol, ActiveRow)
            Ammo(ActiveCol, ActiveRow) = 0
            ' s is the shortfall from the 200 energy cap after the move cost, and each resource
            ' buys two energy. For example, 150 energy gives s = 50, costing 25 resources: with 40
            ' resources energy becomes 200 and 15 remain, while with 10 resources energy becomes
            ' 170 and resources drop to 0. s / 2 is floating-point division, so an odd shortfall
            ' compares against a half value.
            Dim s As Integer = 200 - Energy(PassiveCol, PassiveRow)
            If Resources(GetBaseNumber(PassiveCol, PassiveRow)) >= s / 2 Then
                Energy(PassiveCol, PassiveRow) = 200
                Resources(GetBaseNumber(PassiveCol, PassiveRow)) = Resources(GetBaseNumber(PassiveCol, PassiveRow)) - (s / 2)
            Else
                Energy(PassiveCol, PassiveRow) = Energy(PassiveCol, PassiveRow) + Resources(GetBaseNumber(PassiveCol, PassiveRow)) * 2
                Resources(GetBaseNumber(PassiveCol, PassiveRow)) = 0
            End If

            Dim a As Integer
            ' Ammo capacity depends on class, 4, 6 or 8 for classes 0 to 2, and any other class
            ' gets no refill.
            Select Case UnitClass(PassiveCol, PassiveRow)
                Case 0
                    a = 4 - Ammo(PassiveCol, PassiveRow)
                Case 1
                    a = 6 - Ammo(PassiveCol, PassiveRow)
                Case 2
                    a = 8 - Ammo(PassiveCol, PassiveRow)
                Case Else
                    a = 0
            End Select
            ' Each round costs 10 resources. If the base cannot pay for all of a, Int buys as many
            ' whole rounds as it can and keeps the remainder; for example a = 4 with 15 resources
            ' adds 1 round and leaves 5.
            If Resources(GetBaseNumber(PassiveCol, PassiveRow)) >= 10 * a Then
                Ammo(PassiveCol, PassiveRow) = Ammo(PassiveCol, PassiveRow) + a
                Resources(GetBaseNumber(PassiveCol, PassiveRow)) = Resources(GetBaseNumber(PassiveCol, PassiveRow)) - (10 * a)
            Else
                Ammo(PassiveCol, PassiveRow) = Ammo(PassiveCol, PassiveRow) + Int(Resources(GetBaseNumber(PassiveCol, PassiveRow)) / 10)
                Resources(GetBaseNumber(PassiveCol, PassiveRow)) = Resources(GetBaseNumber(PassiveCol, PassiveRow)) - (10 * Int(Resources(GetBaseNumber(PassiveCol, PassiveRow)) / 10))
            End If

            ' Equipping ends the unit's actions outright, so unlike Move it always deselects and
            ' checks for the next player.
            ActionsLeft(PassiveCol, PassiveRow) = 0
            ActionsLeft(ActiveCol, ActiveRow) = 0

            UnitSelectedForAction = False
            DrawField(ActiveCol, ActiveRow)
            DrawField(PassiveCol, PassiveRow)
            PlaySound(My.Resources.Equip)

            Select Case Language
                Case 0
                    FormGame.LabelHelp.Text = My.Resources.Equip0
                Case 1
                    FormGame.LabelHelp.Text = My.Resources.Equip1
                Case 2
                    FormGame.LabelHelp.Text = My.Resources.Equip2
                Case 3
                    FormGame.LabelHelp.Text = My.Resources.Equip3
            End Select

            CheckForNextPlayer()
            RefreshStatus()
        Else
            ' As in Move, insufficient energy leaves the grid untouched and only reports the
            ' shortage.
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
