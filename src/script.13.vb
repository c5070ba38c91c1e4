' Performs a delivery from an active field to a passive field, but only if the active field has at
' least the energy that GetEnergyConsumption computes. A successful delivery changes both fields'
' states, adds 500 resources to the passive field's base, and empties the active unit.
Option Explicit On

Imports System.Media
Partial Module script

    Sub Deliver(ActiveCol, ActiveRow, PassiveCol, PassiveRow)

        EnergyConsumption = GetEnergyConsumption(ActiveCol, ActiveRow, PassiveCol, PassiveRow)
        If Energy(ActiveCol, ActiveRow) >= EnergyConsumption Then
            ' Only states 16 and 18 are remapped; any other state leaves both fields' states
            ' unchanged while the rest of the delivery still runs.
            Select Case FieldState(ActiveCol, ActiveRow)
                Case 16
                    FieldState(ActiveCol, ActiveRow) = 0
                    FieldState(PassiveCol, PassiveRow) = 3
                Case 18
                    FieldState(ActiveCol, ActiveRow) = 6
                    FieldState(PassiveCol, PassiveRow) = 9
            End Select
            Resources(GetBaseNumber(PassiveCol, PassiveRow)) += 500
            UnitClass(ActiveCol, ActiveRow) = 0
            Energy(ActiveCol, ActiveRow) = 0
            ' Both fields lose their remaining actions, and this happens before CheckForNextPlayer
            ' is called.
            ActionsLeft(PassiveCol, PassiveRow) = 0
            ActionsLeft(ActiveCol, ActiveRow) = 0
            UnitSelectedForAction = False
            DrawField(ActiveCol, ActiveRow)
            DrawField(PassiveCol, PassiveRow)
            PlaySound(My.Resources.Equip)
            PlaySound(My.Resources.Delete)
            ' Language values outside 0 to 3 leave the help label unchanged.
            Select Case Language
                Case 0
                    FormGame.LabelHelp.Text = My.Resources.Delivered0
                Case 1
                    FormGame.LabelHelp.Text = My.Resources.Delivered1
                Case 2
                    FormGame.LabelHelp.Text = My.Resources.Delivered2
                Case 3
                    FormGame.LabelHelp.Text = My.Resources.Delivered3
            End Select
            CheckForNextPlayer()
            RefreshStatus()
        Else
            ' The failure path changes no game state.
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
