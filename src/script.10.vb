' Resolves two unit actions on the shared game grid: an attack and an even split of energy between
' two units. Both take the acting and target cells as column/row pairs and read and write the
' module-wide per-cell arrays (FieldState, UnitClass, Energy, Ammo, ActionsLeft, Resources). Each
' updates the grid, redraws the affected cells, plays a sound and writes a message in the language
' chosen by Language. Both then clear the unit selection and call CheckForNextPlayer and
' RefreshStatus, and Attack also calls CheckForGameOver.
Option Explicit On
Imports System.Math
Imports System.Media

Partial Module script

    Public Sub Attack(ByVal ActiveCol, ByVal ActiveRow, ByVal PassiveCol, ByVal PassiveRow)

        ' Multiplies all damage dealt to the target. Classes 0 and 6 take full damage and classes
        ' 1 to 5 take 0.9 down to 0.5. Any other class leaves this at the Single default of 0, so
        ' the target takes no damage.
        Dim Defensebonus As Single

        'Defensebonus
        Select Case UnitClass(PassiveCol, PassiveRow)
            Case 0
                Defensebonus = 1
            Case 1
                Defensebonus = 0.9
            Case 2
                Defensebonus = 0.8
            Case 3
                Defensebonus = 0.7
            Case 4
                Defensebonus = 0.6
            Case 5
                Defensebonus = 0.5
            Case 6
                Defensebonus = 1
        End Select

        'Ammo depletion for active unit, establishment of active / inactive using array "FieldState"
        If Ammo(ActiveCol, ActiveRow) > 0 Then
            ActionsLeft(ActiveCol, ActiveRow) = 0

            'Passive unit is base
            If FieldState(PassiveCol, PassiveRow) = 3 Or FieldState(PassiveCol, PassiveRow) = 9 Then 'base in { }-field when unoccupied
                Randomize()
                ' Damage to a base scales with all the attacker's ammo. For example, Ammo 4,
                ' Defensebonus 0.8 and Rnd 0.5 give (15 + 5) * 0.8 * 4 = 64 resources removed.
                Resources(GetBaseNumber(PassiveCol, PassiveRow)) -= (15 + Rnd() * 10) * Defensebonus * Ammo(ActiveCol, ActiveRow)

                'avoid neg. base values
                If Resources(GetBaseNumber(PassiveCol, PassiveRow)) < 0 Then
                    Resources(GetBaseNumber(PassiveCol, PassiveRow)) = 0
                End If

                'Messages
                Select Case Language
                    Case 0
                        FormGame.LabelHelp.Text = My.Resources.AttackedBase0 & " " & Resources(GetBaseNumber(PassiveCol, PassiveRow)) & "."

                    Case 1
                        FormGame.LabelHelp.Text = My.Resources.AttackedBase1_1 & " " & Resources(GetBaseNumber(PassiveCol, PassiveRow)) & " " & My.Resources.AttackedBase1_2

                    Case 2
                        FormGame.LabelHelp.Text = My.Resources.AttackedBase2 & " " & Resources(GetBaseNumber(PassiveCol, PassiveRow)) & "."

                    Case 3
                        FormGame.LabelHelp.Text = My.Resources.AttackedBase3 & " " & Resources(GetBaseNumber(PassiveCol, PassiveRow)) & "."

                End Select

                'Check if base is conquered
                If Resources(GetBaseNumber(PassiveCol, PassiveRow)) = 0 Then
                    Select Case Language
                        Case 0
                            FormGame.LabelHelp.Text &= " " & My.Resources.ConquerPossible0
                        Case 1
                            FormGame.LabelHelp.Text &= " " & My.Resources.ConquerPossible1
                        Case 2
                            FormGame.LabelHelp.Text &= " " & My.Resources.ConquerPossible2
                        Case 3
                            FormGame.LabelHelp.Text &= " " & My.Resources.ConquerPossible3
                    End Select
                Else
                    Select Case Language
                        Case 0
                            FormGame.LabelHelp.Text &= " " & My.Resources.AttackedBaseConquer0
                        Case 1
                            FormGame.LabelHelp.Text &= " " & My.Resources.AttackedBaseConquer1
                        Case 2
                            FormGame.LabelHelp.Text &= " " & My.Resources.AttackedBaseConquer2
                        Case 3
                            FormGame.LabelHelp.Text &= " " & My.Resources.AttackedBaseConquer3
                    End Select
                End If
            Else

                Randomize()
                'passive unit is mobile unit
                Energy(PassiveCol, PassiveRow) -= (30 + Rnd() * 20) * Defensebonus

                Ammo(ActiveCol, ActiveRow) -= 1

                Select Case Language
                    Case 0
                        ' Energy is shown as half its truncated value. For example, 150.7 gives
                        ' Int 150, shown as 75 %.
                        FormGame.LabelHelp.Text = My.Resources.AttackedUnit0 & " " & Int(Energy(PassiveCol, PassiveRow)) / 2 & " %."
                    Case 1
                        FormGame.LabelHelp.Text = My.Resources.AttackedUnit1_1 & " " & Int(Energy(PassiveCol, PassiveRow)) / 2 & " % " & My.Resources.AttackedUnit1_2
                    Case 2
                        FormGame.LabelHelp.Text = My.Resources.AttackedUnit2 & " " & Int(Energy(PassiveCol, PassiveRow)) / 2 & " %."
                    Case 3
                        FormGame.LabelHelp.Text = My.Resources.AttackedUnit3 & " " & Int(Energy(PassiveCol, PassiveRow)) / 2 & " %."
                End Select
            End If

            ' Destruction of injured unit
            If Energy(PassiveCol, PassiveRow) < 0 Then
                Select Case FieldState(PassiveCol, PassiveRow)
                    Case 1
                        Field(PassiveCol, PassiveRow).image = My.Resources.State0_1
                        FieldState(PassiveCol, PassiveRow) = 0
                    Case 2
                        Field(PassiveCol, PassiveRow).image = My.Resources.State0_2
                        FieldState(PassiveCol, PassiveRow) = 0
                    Case 4
                        Field(PassiveCol, PassiveRow).image = My.Resources.State3
                        FieldState(PassiveCol, PassiveRow) = 3
                    Case 5
                        Field(PassiveCol, PassiveRow).image = My.Resources.State3
                        FieldState(PassiveCol, PassiveRow) = 3
                    Case 7
                        Field(PassiveCol, PassiveRow).image = My.Resources.State6_7
                        FieldState(PassiveCol, PassiveRow) = 6
                    Case 8
                        Field(PassiveCol, PassiveRow).image = My.Resources.State6_8
                        FieldState(PassiveCol, PassiveRow) = 6
                    Case 10
                        Field(PassiveCol, PassiveRow).image = My.Resources.State9
                        FieldState(PassiveCol, PassiveRow) = 9
                    Case 11
                        Field(PassiveCol, PassiveRow).image = My.Resources.State9
                        FieldState(PassiveCol, PassiveRow) = 9
                    Case 16
                        Field(PassiveCol, PassiveRow).image = My.Resources.State0_16
                        FieldState(PassiveCol, PassiveRow) = 0
                    Case 17
                        Field(PassiveCol, PassiveRow).image = My.Resources.State3
                        FieldState(PassiveCol, PassiveRow) = 3
                    Case 18
                        Field(PassiveCol, PassiveRow).image = My.Resources.State6_18
                        FieldState(PassiveCol, PassiveRow) = 6
                    Case 19
                        Field(PassiveCol, PassiveRow).image = My.Resources.State9
                        FieldState(PassiveCol, PassiveRow) = 9
                End Select

                ' Assigning Nothing resets the numeric per-cell entries to their defaults, so no
                ' unit data stays on the now-empty cell.
                UnitClass(PassiveCol, PassiveRow) = Nothing
                Energy(PassiveCol, PassiveRow) = Nothing
                Ammo(PassiveCol, PassiveRow) = Nothing

                ' The counter that goes up belongs to the side whose turn it is, which is the
                ' attacker.
                If BlueTurn = True Then
                    BlueDestroyed += 1
                Else
                    RedDestroyed += 1
                End If

                PlaySound(My.Resources.Destroyed)

                ' This replaces the damage message written above, so only the destruction text is
                ' shown.
                Select Case Language
                    Case 0
                        FormGame.LabelHelp.Text = My.Resources.Destroyed0
                    Case 1
                        FormGame.LabelHelp.Text = My.Resources.Destroyed1
                    Case 2
                        FormGame.LabelHelp.Text = My.Resources.Destroyed2
                    Case 3
                        FormGame.LabelHelp.Text = My.Resources.Destroyed3

                End Select
            Else
                If FieldState(PassiveCol, PassiveRow) = 3 Or FieldState(PassiveCol, PassiveRow) = 9 Then
                    ' The shot sound is chosen from the ammo count before the next step zeroes it.
                    ' Reversing the two steps would always pick no sound. Counts outside 1 to 8
                    ' play nothing.
                    Select Case Ammo(ActiveCol, ActiveRow)
                        Case 1
                            PlaySound(My.Resources.AttackedBase1Shot)
                        Case 2
                            PlaySound(My.Resources.AttackedBase2Shots)
                        Case 3
                            PlaySound(My.Resources.AttackedBase3Shots)
                        Case 4
                            PlaySound(My.Resources.AttackedBase4Shots)
                        Case 5
                            PlaySound(My.Resources.AttackedBase5Shots)
                        Case 6
                            PlaySound(My.Resources.AttackedBase6Shots)
                        Case 7
                            PlaySound(My.Resources.AttackedBase7Shots)
                        Case 8
                            PlaySound(My.Resources.AttackedBase8Shots)
                    End Select
                    ' An attack on a base spends the attacker's entire ammo, matching the damage
                    ' formula that multiplied by it.
                    Ammo(ActiveCol, ActiveRow) = 0
                Else
                    PlaySound(My.Resources.AttackedUnit)
                End If

                ' A destroyed unit's cell was already given its new image above, so only a
                ' surviving target is redrawn here.
                DrawField(PassiveCol, PassiveRow)
            End If

            ' Clearing the selection before the turn checks means the next click starts a new
            ' action. The game-over check runs last so it sees the updated counters and field.
            UnitSelectedForAction = False
            DrawField(ActiveCol, ActiveRow)
            CheckForNextPlayer()
            RefreshStatus()
            CheckForGameOver()

        Else
            PlaySound(My.Resources.OutOfAmmo)
            Select Case Language
                Case 0
                    FormGame.LabelHelp.Text = My.Resources.OutOfAmmo0
                Case 1
                    FormGame.LabelHelp.Text = My.Resources.OutOfAmmo1
                Case 2
                    FormGame.LabelHelp.Text = My.Resources.OutOfAmmo2
                Case 3
                    FormGame.LabelHelp.Text = My.Resources.OutOfAmmo3
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Splits the combined energy of two units evenly and spends both units' remaining actions. It
    ''' does not call CheckForGameOver.
    ''' </summary>
    Public Sub EnergyTransfer(ByVal ActiveCol, ByVal ActiveRow, ByVal PassiveCol, ByVal PassiveRow)

        ' The active cell gets the average first and the passive cell copies it. For example, 80
        ' and 40 both become 60, and the total stays the same.
        Energy(ActiveCol, ActiveRow) = (Energy(ActiveCol, ActiveRow) + Energy(PassiveCol, PassiveRow)) / 2
        Energy(PassiveCol, PassiveRow) = Energy(ActiveCol, ActiveRow)
        ActionsLeft(ActiveCol, ActiveRow) = 0
        ' The receiving unit also loses its actions, so neither unit can act again this turn after
        ' the transfer.
        ActionsLeft(PassiveCol, PassiveRow) = 0
        UnitSelectedForAction = False
        DrawField(ActiveCol, ActiveRow)
        DrawField(PassiveCol, PassiveRow)

        PlaySound(My.Resources.EnergyTransfer)

        ' A Language value outside 0 to 3 leaves the help label's text unchanged, both here and in
        ' Attack.
        Select Case Language
            Case 0
                FormGame.LabelHelp.Text = My.Resources.SharedEnergy0
            Case 1
                FormGame.LabelHelp.Text = My.Resources.SharedEnergy1
            Case 2
                FormGame.LabelHelp.Text = My.Resources.SharedEnergy2
            Case 3
                FormGame.LabelHelp.Text = My.Resources.SharedEnergy3
        End Select


        CheckForNextPlayer()
        RefreshStatus()

    End Sub

End Module
