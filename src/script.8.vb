Partial Module script

    'FieldState codes:
    '0 = empty field (gold background)
    '1 = command center
    '2 = silo
    '3 = empty field (silver background)
    '4 = blue worker
    '5 = red worker
    '6 = base for blue worker
    '7 = base for red worker
    '8 = blue shooter
    '9 = red shooter
    '10 = base for blue shooter
    '11 = base for red shooter
    '12 = base for small satellite
    '13 = base for big satellite
    '14 = bomb, converted into rock after explosion
    '15 = rock
    '16 = blue transporter
    '17 = red transporter
    '18 = base for blue transporter
    '19 = base for red transporters
    'If you change these numbers, you have to change other source code, too!
    Public Sub Action(ByVal Col, ByVal Row)


        'The sharp shooter of the procedure...
        'Check,
        '1. if one or no units is selected for action
        '2. if the selected field
        '   - can be selected for action (if one is selected)
        '   - on which another unit can be set or which is currently selected for setting (if none is selected)
        If UnitSelectedForAction = False Then

            'no unit selected so far
            If ActionsLeft(Col, Row) > 0 Then

                'This method will only be called if the field is somehow marked.
                If (FieldState(Col, Row) = 3 Or FieldState(Col, Row) = 9) Then
                    'Empty field (silver background) or base, selected, so look, if player wants to set a unit here
                    PlaySound(My.Resources.Click)
                    ' UnitSelectedForAction stays False here, so the next click runs through this
                    ' first branch again rather than the move/attack dispatch.
                    SelectedForActionCol = Col
                    SelectedForActionRow = Row

                    ' Language is expected to be 0 to 3. Any other value leaves the help text
                    ' unchanged because there is no Case Else.
                    Select Case Language 'Ausgabe des Hilfetextes zum Setzen einer Einheit
                        Case 0
                            FormGame.LabelHelp.Text = My.Resources.SetUnit0
                        Case 1
                            FormGame.LabelHelp.Text = My.Resources.SetUnit1
                        Case 2
                            FormGame.LabelHelp.Text = My.Resources.SetUnit2
                        Case 3
                            FormGame.LabelHelp.Text = My.Resources.SetUnit3
                    End Select
                    ' The set-unit dialog opens in two-player mode on either turn. In one-player
                    ' mode it opens only on blue's turn.
                    If BlueTurn = True Or OnePlayerMode = False Then
                        ShowSetUnitDialog(Col, Row)
                    End If

                Else

                    'field is somehow selected, so select the unit
                    PlaySound(My.Resources.Click)
                    ' Setting this flag sends the next click into the neighbour check and the
                    ' state-pair dispatch.
                    UnitSelectedForAction = True
                    SelectedForActionCol = Col
                    SelectedForActionRow = Row
                    ' Variant 2 of the state symbol marks the selected field while it waits for a
                    ' target.
                    Field(Col, Row).image = StateSymbol(FieldState(Col, Row), 2) 'mark the field where a unit might be dragged to with another symbol
                    Select Case Language 'enter the action you have to fullfill
                        Case 0
                            FormGame.LabelHelp.Text = My.Resources.SelectedForAction0
                        Case 1
                            FormGame.LabelHelp.Text = My.Resources.SelectedForAction1
                        Case 2
                            FormGame.LabelHelp.Text = My.Resources.SelectedForAction2
                        Case 3
                            FormGame.LabelHelp.Text = My.Resources.SelectedForAction3
                    End Select

                End If

            Else

                ' A field with no actions left rejects the click and leaves the current selection
                ' untouched.
                PlaySound(My.Resources.ErrorSignal)

            End If

        Else

            'One unit is selected, so check if it's selected for the selected field and if it can be set on that field
            If (Col = SelectedForActionCol - 1 And Row = SelectedForActionRow) Or (Col = SelectedForActionCol + 1 And Row = SelectedForActionRow) Or (Col = SelectedForActionCol And Row = SelectedForActionRow - 1) Or (Col = SelectedForActionCol And Row = SelectedForActionRow + 1) Then

                ' The key joins the selected field's state and the clicked field's state with ">".
                ' For example, a state 8 field selected and a state 13 field clicked gives "8>13".
                ' The separator keeps pairs like 1 and 13 apart from 11 and 3, which would both
                ' read "113" without it. This point is only reached when the clicked field is one
                ' of the four direct neighbours; diagonal and distant clicks go to the Else branch
                ' below.
                Select Case FieldState(SelectedForActionCol, SelectedForActionRow) & ">" & FieldState(Col, Row)

                    'On which fields can a unit shooter attack?
                    '1. Wahlstatt -> Kieselfeld, Feld mit blauer Basis, Feld mit roter Basis, roter Arbeiter, blauer Arbeiter, rote Basis für Arbeiter, blaue Basis für Arbeiter, rotes Geschütz, blaues Geschütz, Feld mit roter Basis für Geschütz, Feld mit blauer Basis für Geschütz, rote Basis für kleinen Satelliten, blaue Basis für kleinen Satelliten, rote Basis für großen Satelliten, blaue Basis für großen Satelliten
                    Case "1>7", "1>8", "1>10", "1>11", "1>18", "1>19", "4>7", "4>8", "4>18", "7>1", "7>2", "7>4", "7>5", "7>16", "7>17", "10>1", "10>2", "10>16"

                        ' Every handler in this Select takes the selected field first and the
                        ' clicked field second. Swapping the argument pairs would make the target
                        ' act on the selected unit.
                        Attack(SelectedForActionCol, SelectedForActionRow, Col, Row)

                    'Finally a unit shooter is able to conquer/bombard a base for satellites
                    '3. Wahlstatt -> Feld mit blauer Basis für großen Satelliten, rote Basis für großen Satelliten
                    Case "1>9", "1>13", "7>3", "7>13"

                        ' A base whose resource count is zero is conquered, and one with resources
                        ' left is attacked instead.
                        If Resources(GetBaseNumber(Col, Row)) = 0 Then

                            Conquer(SelectedForActionCol, SelectedForActionRow, Col, Row)

                        Else

                            Attack(SelectedForActionCol, SelectedForActionRow, Col, Row)

                        End If

                    'On which fields a unit can move without fighting?
                    '2. Wahlstatt -> Wahlstatt, Feld mit blauer Basis, roter Arbeiter, blauer Arbeiter,  rote Basis für Arbeiter, blaue Basis für Arbeiter, rotes Geschütz, blaues Geschütz, Feld mit roter Basis für Geschütz, Feld mit blauer Basis für Geschütz, rote Basis für kleinen Satelliten, blaue Basis für kleinen Satelliten, rote Basis für großen Satelliten, blaue Basis für großen Satelliten
                    Case "1>1", "1>2", "1>4", "1>5", "1>16", "1>17", "2>1", "2>2", "2>4", "2>5", "2>16", "2>17", "4>1", "4>2", "4>16", "5>1", "5>2", "5>16", "7>7", "7>8", "7>10", "7>11", "7>18", "7>19", "8>7", "8>8", "8>10", "8>11", "8>18", "8>19", "10>7", "10>8", "10>18", "11>7", "11>8", "11>18", "16>1", "16>2", "16>4", "16>5", "16>16", "16>17", "17>1", "17>2", "17>16", "18>7", "18>8", "18>10", "18>11", "18>18", "18>19", "19>7", "19>8", "19>18"

                        EnergyTransfer(SelectedForActionCol, SelectedForActionRow, Col, Row)

                    'units (mountain soldiers, shooters and transporters) might move to certain fields, but shooters and transporters do not attack
                    '### Mountain soldiers can gain ground
                    '4. Wahlstatt -> Feld mit blauer Basis, rote Arbeiter, blauer Arbeiter, blaues Geschütz, rotes Geschütz, rote Basis für kleinen Satelliten, blaue Basis für kleinen Satelliten
                    Case "1>0", "2>0", "4>0", "5>0", "7>6", "8>6", "10>6", "11>6", "16>0", "17>0", "18>6", "19>6"

                        Move(SelectedForActionCol, SelectedForActionRow, Col, Row)

                    'Mountains cannot be moved through
                    '5. Wahlstatt -> Feld mit blauem Bunker des roten Generals, Feld mit rotem Bunker des blauen Generals, blauer General, roter General, rotes Silo, blaues Silo, Feld mit roter Basis, Feld mit blauer Basis, Feld mit roter Basis für Transporter, Feld mit blauer Basis für Transporter
                    Case "1>14", "1>15", "2>14", "2>15", "7>14", "7>15", "8>14", "8>15", "16>14", "16>15", "18>14", "18>15"

                        ' This refusal, and the other refusal branches below, leave
                        ' UnitSelectedForAction set, so the player may click another neighbour
                        ' without selecting again.
                        PlaySound(My.Resources.ErrorSignal)
                        Select Case Language 'no map fields reachable for selected unit
                            Case 0
                                FormGame.LabelHelp.Text = My.Resources.Blocked0
                            Case 1
                                FormGame.LabelHelp.Text = My.Resources.Blocked1
                            Case 2
                                FormGame.LabelHelp.Text = My.Resources.Blocked2
                            Case 3
                                FormGame.LabelHelp.Text = My.Resources.Blocked3
                        End Select

                    'Equipping bases with bomb launchers
                    '6. Wahlstatt -> Feld mit blauer Basis für Bomber, Feld mit roter Basis für Bomber
                    Case "1>3", "2>3", "7>9", "8>9"

                        'set the bomb launcher equipment symbol
                        Equip(SelectedForActionCol, SelectedForActionRow, Col, Row)

                    'Gaining ground
                    '7. Wahlstatt -> Kieselfeld, Feld mit blauer Basis für kleinen Satelliten, Feld mit roter Basis für kleinen Satelliten, rote Basis für Bomber, blaue Basis für Bomber, Feld mit blauer Basis für Transporter, Steinfeld für Transporter
                    Case "1>6", "1>12", "2>6", "2>12", "4>6", "4>12", "5>6", "5>12", "7>0", "7>12", "8>0", "8>12", "10>0", "10>12", "11>0", "11>12", "16>6", "16>12", "17>6", "17>12", "18>0", "18>12", "19>0", "19>12"

                        GainField(SelectedForActionCol, SelectedForActionRow, Col, Row)

                    'Gaining terrain/attacking the enemy without a satellite are combined. A satellite is needed for conquering
                    '8. Wahlstatt -> Feld mit blauer Basis, roter Arbeiter, blaues Geschütz, rote Basis für Bomber, blaue Basis für Bomber
                    Case "2>7", "2>8", "2>10", "2>11", "2>18", "2>19", "5>7", "5>8", "5>18", "8>1", "8>2", "8>4", "8>5", "8>16", "8>17", "11>1", "11>2", "11>16"

                        ' These pairs are refused outright and never reach Attack, whatever the
                        ' target holds.
                        PlaySound(My.Resources.ErrorSignal)
                        Select Case Language 'No attack possible, because defender cannot be attacked this way
                            Case 0
                                FormGame.LabelHelp.Text = My.Resources.AttackImpossibleDefender0
                            Case 1
                                FormGame.LabelHelp.Text = My.Resources.AttackImpossibleDefender1
                            Case 2
                                FormGame.LabelHelp.Text = My.Resources.AttackImpossibleDefender2
                            Case 3
                                FormGame.LabelHelp.Text = My.Resources.AttackImpossibleDefender3
                        End Select

                    'Conquer/bombard a base for satellites
                    '9. Wahlstatt -> Feld mit blauer Basis für großen Satelliten, Feld mit roter Basis für großen Satelliten
                    Case "2>9", "2>13", "8>3", "8>13"

                        ' Here only an emptied base can be taken. While the base still has
                        ' resources, this attacker is refused rather than sent into an attack.
                        If Resources(GetBaseNumber(Col, Row)) = 0 Then

                            Conquer(SelectedForActionCol, SelectedForActionRow, Col, Row)

                        Else

                            PlaySound(My.Resources.ErrorSignal)
                            Select Case Language 'No attack possible, because defender cannot be attacked this way
                                Case 0
                                    FormGame.LabelHelp.Text = My.Resources.AttackImpossibleDefender0
                                Case 1
                                    FormGame.LabelHelp.Text = My.Resources.AttackImpossibleDefender1
                                Case 2
                                    FormGame.LabelHelp.Text = My.Resources.AttackImpossibleDefender2
                                Case 3
                                    FormGame.LabelHelp.Text = My.Resources.AttackImpossibleDefender3
                            End Select

                        End If

                    'Transporters may be attacked
                    '10. Wahlstatt -> Feld mit blauer Basis, Feld mit roter Basis, rote Basis für kleine Satelliten, blaue Basis für kleine Satelliten, blauer Transporter, rote Basis für Transporter, blaue Basis für Transporter
                    Case "16>7", "16>8", "16>10", "16>11", "16>18", "16>19", "17>7", "17>8", "17>18", "18>1", "18>2", "18>4", "18>5", "18>16", "18>17", "19>1", "19>2", "19>16"

                        ' The selected field here is a transporter state or transporter base
                        ' state, and none of these pairs start an attack.
                        PlaySound(My.Resources.ErrorSignal)
                        Select Case Language 'No attack possible, because transporter is no defender
                            Case 0
                                FormGame.LabelHelp.Text = My.Resources.AttackImpossibleTransporter0
                            Case 1
                                FormGame.LabelHelp.Text = My.Resources.AttackImpossibleTransporter1
                            Case 2
                                FormGame.LabelHelp.Text = My.Resources.AttackImpossibleTransporter2
                            Case 3
                                FormGame.LabelHelp.Text = My.Resources.AttackImpossibleTransporter3
                        End Select

                    'Transporters may be moved. Besides that...
                    '11. Wahlstatt -> Feld mit blauer Basis für kleine Satelliten, Feld mit roter Basis für kleine Satelliten
                    'Do so, but check for the movement route. If the route cannot be passed it might be possible, that the unit you selected for deliverance is destroyed
                    '12. Wahlstatt -> Feld mit blauer Basis für Transporter, Feld mit roter Basis für Transporter
                    Case "16>3", "18>9"

                        ' Only "16>3" and "18>9" deliver without a conquest.
                        Deliver(SelectedForActionCol, SelectedForActionRow, Col, Row)

                    'Even special field might be conquered with the help of a transporter
                    '13. Wahlstatt -> Feld mit blauer Basis für großen Satelliten, Feld mit roter Basis für großen Satelliten
                    Case "16>13", "18>13"

                        ' Conquest and delivery happen in one call, with no resource check on the
                        ' target base.
                        ConquerAndDeliver(SelectedForActionCol, SelectedForActionRow, Col, Row)

                        'With an empty transporter, though, you cannot approach a base for satellites you do not want to conquer or attack
                        '14. Wahlstatt -> Feld mit blauer Basis für großen Satelliten, Feld mit roter Basis für großen Satelliten
                    Case "16>9", "18>3"

                        'While the field is not conquered, the task is neither possible nor useful.
                        If Resources(GetBaseNumber(Col, Row)) = 0 Then

                            ' This pair checks the base's resources before conquering. The "16>13"
                            ' and "18>13" pair above conquers without this check.
                            ConquerAndDeliver(SelectedForActionCol, SelectedForActionRow, Col, Row)

                        Else

                            PlaySound(My.Resources.ErrorSignal)
                            Select Case Language 'No deliverance possible, because the transporter would have to attack the enemy to move onto that field.
                                Case 0
                                    FormGame.LabelHelp.Text = My.Resources.AttackImpossibleTransporter0
                                Case 1
                                    FormGame.LabelHelp.Text = My.Resources.AttackImpossibleTransporter1
                                Case 2
                                    FormGame.LabelHelp.Text = My.Resources.AttackImpossibleTransporter2
                                Case 3
                                    FormGame.LabelHelp.Text = My.Resources.AttackImpossibleTransporter3
                            End Select

                        End If

                    ' Any pair not listed does nothing: no sound and no help text, and the
                    ' selection stays active. VB runs only the first Case that matches, so a pair
                    ' listed under two Cases is handled by the earlier one.
                    Case Else

                        Exit Select

                End Select

            Else

                ' This branch handles every non-neighbour click: the selected field itself, a
                ' diagonal, or a distant field. Each of these ends the selection.
                PlaySound(My.Resources.ClickDouble)

                ' Only a second click on the same field uses up its remaining actions. Clicking
                ' any other non-neighbour cancels the selection but keeps the actions.
                If Col = SelectedForActionCol And Row = SelectedForActionRow Then ActionsLeft(Col, Row) = 0 'reset the current action if the user clicks twice onto the field he/she has clicked before

                ' Clearing the flag here means the next click starts a fresh selection in the
                ' first branch.
                UnitSelectedForAction = False

                Select Case Language 'Ausgabe der alle Aktionen, die das Unit durchführen kann
                    Case 0
                        FormGame.LabelHelp.Text = My.Resources.Act0 & vbNewLine & My.Resources.Finish0
                    Case 1
                        FormGame.LabelHelp.Text = My.Resources.Act1 & vbNewLine & My.Resources.Finish1
                    Case 2
                        FormGame.LabelHelp.Text = My.Resources.Act2 & vbNewLine & My.Resources.Finish2
                    Case 3
                        FormGame.LabelHelp.Text = My.Resources.Act3 & vbNewLine & My.Resources.Finish3
                End Select

                ' This checks the previously selected field, which is the one just set to zero
                ' when the same field was clicked twice.
                If ActionsLeft(SelectedForActionCol, SelectedForActionRow) = 0 Then
                    Select Case Language 'Einheit hat alle Aktionen aufgebraucht
                        Case 0
                            ' The "actions finished" line is put in front of the text written just
                            ' above, so that text must be set first.
                            FormGame.LabelHelp.Text = My.Resources.ActionsFinished0 & vbNewLine & FormGame.LabelHelp.Text
                        Case 1
                            FormGame.LabelHelp.Text = My.Resources.ActionsFinished1 & vbNewLine & FormGame.LabelHelp.Text
                        Case 2
                            FormGame.LabelHelp.Text = My.Resources.ActionsFinished2 & vbNewLine & FormGame.LabelHelp.Text
                        Case 3
                            FormGame.LabelHelp.Text = My.Resources.ActionsFinished3 & vbNewLine & FormGame.LabelHelp.Text
                    End Select
                End If

                ' The field redrawn is the previously selected one, which still shows the variant
                ' 2 marker set at selection, not the field just clicked.
                DrawField(SelectedForActionCol, SelectedForActionRow) 'Feld neu zeichnen
                ' The field is redrawn before the turn check and the status refresh.
                CheckForNextPlayer()
                RefreshStatus()

            End If

        End If

    End Sub

End Module
