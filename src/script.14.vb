' Carries out a unit's move from one cell to another and checks whether either side has run out of
' units. It works entirely on shared module-level grids indexed (column, row) over a 60 by 30
' board. GainField first asks GetEnergyConsumption for the cost. Only if the mover's Energy covers
' it does it rewrite both cells' FieldState codes and transfer UnitClass, LastDodgeDirection,
' Energy, Ammo and ActionsLeft from the source cell to the destination. It then builds the help
' label text in one of four languages and either ends the unit's actions, handing on to
' CheckForNextPlayer and RefreshStatus, or keeps the unit selected at its new cell.
' CheckForGameOver rescans the whole grid and calls RedWin or BlueWin when a side's count of cells
' in its state range reaches zero.
Option Explicit On

Partial Module script

    ''' <summary>
    ''' ActiveCol and ActiveRow give the cell the unit leaves, and PassiveCol and PassiveRow the
    ''' cell it enters. The parameters carry no type, so they are Object values used directly as
    ''' array indexes. Every per-cell array is read at both positions, so both pairs must lie within
    ''' the grid bounds.
    ''' </summary>
    Public Sub GainField(ByVal ActiveCol, ByVal ActiveRow, ByVal PassiveCol, ByVal PassiveRow)

        ' Records whether the destination held state 12 before the move. It must be read first
        ' because the Select below overwrites the destination's state.
        Dim NearCity As Boolean
        ' Starts as False and stays False when the destination's block centre holds none of the
        ' listed states, which leads to the not-effective message.
        Dim EffectiveFieldBlueTurn As Boolean

        NearCity = False

        If FieldState(PassiveCol, PassiveRow) = 12 Then
            NearCity = True
        End If

        ' EnergyConsumption is not declared in this procedure, and Option Explicit On requires a
        ' declaration, so this writes a shared variable whose value other code can still read
        ' after the call.
        EnergyConsumption = GetEnergyConsumption(ActiveCol, ActiveRow, PassiveCol, PassiveRow)

        ' An equal value is enough: with Energy 5 and a cost of 5 the move goes ahead and the unit
        ' arrives with 0. Otherwise no grid value changes, and only the out-of-energy sound and
        ' message follow.
        If Energy(ActiveCol, ActiveRow) >= EnergyConsumption Then

            ' Each source state maps to a pair of what stays behind and what arrives. States 1, 2
            ' and 16 leave 0; 4, 5 and 17 leave 3; 7, 8 and 18 leave 6; 10, 11 and 19 leave 9. The
            ' arriving code drops the leftover part, so 4 arrives as 1 and 19 arrives as 18. A
            ' source state not listed here leaves both cells' states unchanged, while the unit
            ' data below still moves.
            Select Case FieldState(ActiveCol, ActiveRow)

                Case Is = 1
                    FieldState(ActiveCol, ActiveRow) = 0
                    FieldState(PassiveCol, PassiveRow) = 1

                Case Is = 2
                    FieldState(ActiveCol, ActiveRow) = 0
                    FieldState(PassiveCol, PassiveRow) = 2

                Case Is = 4
                    FieldState(ActiveCol, ActiveRow) = 3
                    FieldState(PassiveCol, PassiveRow) = 1

                Case Is = 5
                    FieldState(ActiveCol, ActiveRow) = 3
                    FieldState(PassiveCol, PassiveRow) = 2

                Case Is = 7
                    FieldState(ActiveCol, ActiveRow) = 6
                    FieldState(PassiveCol, PassiveRow) = 7

                Case Is = 8
                    FieldState(ActiveCol, ActiveRow) = 6
                    FieldState(PassiveCol, PassiveRow) = 8

                Case Is = 10
                    FieldState(ActiveCol, ActiveRow) = 9
                    FieldState(PassiveCol, PassiveRow) = 7

                Case Is = 11
                    FieldState(ActiveCol, ActiveRow) = 9
                    FieldState(PassiveCol, PassiveRow) = 8

                Case Is = 16
                    FieldState(ActiveCol, ActiveRow) = 0
                    FieldState(PassiveCol, PassiveRow) = 16

                Case Is = 17
                    FieldState(ActiveCol, ActiveRow) = 3
                    FieldState(PassiveCol, PassiveRow) = 16

                Case Is = 18
                    FieldState(ActiveCol, ActiveRow) = 6
                    FieldState(PassiveCol, PassiveRow) = 18

                Case Is = 19
                    FieldState(ActiveCol, ActiveRow) = 9
                    FieldState(PassiveCol, PassiveRow) = 18

            End Select


            ' Each per-cell value is copied to the destination before the source is reset.
            ' Reversing either pair would copy the reset value instead of the unit's data.
            UnitClass(PassiveCol, PassiveRow) = UnitClass(ActiveCol, ActiveRow)
            UnitClass(ActiveCol, ActiveRow) = 0

            LastDodgeDirection(PassiveCol, PassiveRow) = LastDodgeDirection(ActiveCol, ActiveRow)
            LastDodgeDirection(ActiveCol, ActiveRow) = Chr(0)


            ' The cost is taken from what moves: Energy 12 with a cost of 4 arrives as 8, and the
            ' vacated cell is left at 0.
            Energy(PassiveCol, PassiveRow) = Energy(ActiveCol, ActiveRow) - EnergyConsumption
            Energy(ActiveCol, ActiveRow) = 0

            Ammo(PassiveCol, PassiveRow) = Ammo(ActiveCol, ActiveRow)
            Ammo(ActiveCol, ActiveRow) = 0
            ' Each successful move uses one action. With 1 action left the destination gets 0,
            ' which is the test below that ends the unit's actions.
            ActionsLeft(PassiveCol, PassiveRow) = ActionsLeft(ActiveCol, ActiveRow) - 1
            ActionsLeft(ActiveCol, ActiveRow) = 0

            ' A move onto a state-12 cell gets its own message and skips the block-centre check
            ' that follows. Any Language outside 0 to 3 leaves the label text as it was.
            Select Case NearCity

                Case Is = True
                    Select Case Language
                        Case 0
                            FormGame.LabelHelp.Text = My.Resources.GainedUnassociatedField0
                        Case 1
                            FormGame.LabelHelp.Text = My.Resources.GainedUnassociatedField1
                        Case 2
                            FormGame.LabelHelp.Text = My.Resources.GainedUnassociatedField2
                        Case 3
                            FormGame.LabelHelp.Text = My.Resources.GainedUnassociatedField3
                    End Select

            End Select

            If NearCity = False Then
                Select Case Language
                    Case 0
                        FormGame.LabelHelp.Text = My.Resources.GainedField0
                    Case 1
                        FormGame.LabelHelp.Text = My.Resources.GainedField1
                    Case 2
                        FormGame.LabelHelp.Text = My.Resources.GainedField2
                    Case 3
                        FormGame.LabelHelp.Text = My.Resources.GainedField3
                End Select

            End If


            ' The board is split into eight 15 by 15 blocks, four across and two down. The
            ' destination's block is judged by the state at its centre, which is the block's start
            ' plus 7 in each direction. For example, PassiveCol 33 and PassiveRow 20 fall in
            ' columns 30 to 44 and rows 15 to 29, so FieldState(37, 22) is read. If that state is
            ' 10 while BlueTurn is False, the field counts as effective.
            If NearCity = False Then


                ' The ranges of the eight tests do not overlap, so at most one block test matches
                ' a given destination and sets EffectiveFieldBlueTurn.
                If PassiveCol >= 0 And PassiveCol <= 14 _
                And PassiveRow >= 0 And PassiveRow <= 14 Then
                    Select Case FieldState(7, 7)

                        ' Centre states 3, 4, 5 and 17 make the field effective only while
                        ' BlueTurn is True. The second case, 9, 10, 11 and 19, mirrors this and
                        ' makes it effective only while BlueTurn is False.
                        Case Is = 3, _
                                  4, _
                                  5, _
                                  17
                            If BlueTurn = True Then
                                EffectiveFieldBlueTurn = True
                            Else
                                EffectiveFieldBlueTurn = False
                            End If

                        Case Is = 9, _
                                  10, _
                                  11, _
                                  19
                            If BlueTurn = True Then
                                EffectiveFieldBlueTurn = False
                            Else
                                EffectiveFieldBlueTurn = True
                            End If

                    End Select

                End If


                If PassiveCol >= 0 And PassiveCol <= 14 _
                And PassiveRow >= 15 And PassiveRow <= 29 Then
                    Select Case FieldState(7, 22)

                        Case Is = 3, _
                                  4, _
                                  5, _
                                  17
                            If BlueTurn = True Then
                                EffectiveFieldBlueTurn = True
                            Else
                                EffectiveFieldBlueTurn = False
                            End If

                        Case Is = 9, _
                                  10, _
                                  11, _
                                  19
                            If BlueTurn = True Then
                                EffectiveFieldBlueTurn = False
                            Else
                                EffectiveFieldBlueTurn = True
                            End If

                    End Select

                End If


                If PassiveCol >= 15 And PassiveCol <= 29 _
                And PassiveRow >= 0 And PassiveRow <= 14 Then
                    Select Case FieldState(22, 7)

                        Case Is = 3, _
                                  4, _
                                  5, _
                                  17
                            If BlueTurn = True Then
                                EffectiveFieldBlueTurn = True
                            Else
                                EffectiveFieldBlueTurn = False
                            End If

                        Case Is = 9, _
                                  10, _
                                  11, _
                                  19
                            If BlueTurn = True Then
                                EffectiveFieldBlueTurn = False
                            Else
                                EffectiveFieldBlueTurn = True
                            End If

                    End Select

                End If


                If PassiveCol >= 15 And PassiveCol <= 29 _
                And PassiveRow >= 15 And PassiveRow <= 29 Then
                    Select Case FieldState(22, 22)

                        Case Is = 3, _
                                  4, _
                                  5, _
                                  17
                            If BlueTurn = True Then
                                EffectiveFieldBlueTurn = True
                            Else
                                EffectiveFieldBlueTurn = False
                            End If

                        Case Is = 9, _
                                  10, _
                                  11, _
                                  19
                            If BlueTurn = True Then
                                EffectiveFieldBlueTurn = False
                            Else
                                EffectiveFieldBlueTurn = True
                            End If

                    End Select

                End If


                If PassiveCol >= 30 And PassiveCol <= 44 _
                And PassiveRow >= 0 And PassiveRow <= 14 Then
                    Select Case FieldState(37, 7)

                        Case Is = 3, _
                                  4, _
                                  5, _
                                  17
                            If BlueTurn = True Then
                                EffectiveFieldBlueTurn = True
                            Else
                                EffectiveFieldBlueTurn = False
                            End If

                        Case Is = 9, _
                                  10, _
                                  11, _
                                  19
                            If BlueTurn = True Then
                                EffectiveFieldBlueTurn = False
                            Else
                                EffectiveFieldBlueTurn = True
                            End If

                    End Select

                End If


                If PassiveCol >= 30 And PassiveCol <= 44 _
                And PassiveRow >= 15 And PassiveRow <= 29 Then
                    Select Case FieldState(37, 22)

                        Case Is = 3, _
                                  4, _
                                  5, _
                                  17
                            If BlueTurn = True Then
                                EffectiveFieldBlueTurn = True
                            Else
                                EffectiveFieldBlueTurn = False
                            End If

                        Case Is = 9, _
                                  10, _
                                  11, _
                                  19
                            If BlueTurn = True Then
                                EffectiveFieldBlueTurn = False
                            Else
                                EffectiveFieldBlueTurn = True
                            End If

                    End Select

                End If


                If PassiveCol >= 45 And PassiveCol <= 59 _
                And PassiveRow >= 0 And PassiveRow <= 14 Then
                    Select Case FieldState(52, 7)

                        Case Is = 3, _
                                  4, _
                                  5, _
                                  17
                            If BlueTurn = True Then
                                EffectiveFieldBlueTurn = True
                            Else
                                EffectiveFieldBlueTurn = False
                            End If

                        Case Is = 9, _
                                  10, _
                                  11, _
                                  19
                            If BlueTurn = True Then
                                EffectiveFieldBlueTurn = False
                            Else
                                EffectiveFieldBlueTurn = True
                            End If

                    End Select

                End If


                If PassiveCol >= 45 And PassiveCol <= 59 _
                And PassiveRow >= 15 And PassiveRow <= 29 Then
                    Select Case FieldState(52, 22)

                        Case Is = 3, _
                                  4, _
                                  5, _
                                  17
                            If BlueTurn = True Then
                                EffectiveFieldBlueTurn = True
                            Else
                                EffectiveFieldBlueTurn = False
                            End If

                        Case Is = 9, _
                                  10, _
                                  11, _
                                  19
                            If BlueTurn = True Then
                                EffectiveFieldBlueTurn = False
                            Else
                                EffectiveFieldBlueTurn = True
                            End If

                    End Select

                End If

                ' The effectiveness text is appended after a space to the Gained message set just
                ' above, so both read as one help line.
                Select Case Language

                    Case Is = 0

                        If EffectiveFieldBlueTurn = True Then
                            FormGame.LabelHelp.Text _
                            = FormGame.LabelHelp.Text _
                            & " " _
                            & My.Resources.GainedEffectiveField0

                        Else
                            FormGame.LabelHelp.Text _
                            = FormGame.LabelHelp.Text _
                            & " " _
                            & My.Resources.GainedNotEffectiveField0

                        End If

                    Case Is = 1

                        If EffectiveFieldBlueTurn = True Then
                            FormGame.LabelHelp.Text _
                            = FormGame.LabelHelp.Text _
                            & " " _
                            & My.Resources.GainedEffectiveField1

                        Else
                            FormGame.LabelHelp.Text _
                            = FormGame.LabelHelp.Text _
                            & " " _
                            & My.Resources.GainedNotEffectiveField1

                        End If

                    Case Is = 2

                        If EffectiveFieldBlueTurn = True Then
                            FormGame.LabelHelp.Text _
                            = FormGame.LabelHelp.Text _
                            & " " _
                            & My.Resources.GainedEffectiveField2

                        Else
                            FormGame.LabelHelp.Text _
                            = FormGame.LabelHelp.Text _
                            & " " _
                            & My.Resources.GainedNotEffectiveField2

                        End If

                    Case Is = 3

                        If EffectiveFieldBlueTurn = True Then
                            FormGame.LabelHelp.Text _
                            = FormGame.LabelHelp.Text _
                            & " " _
                            & My.Resources.GainedEffectiveField3

                        Else
                            FormGame.LabelHelp.Text _
                            = FormGame.LabelHelp.Text _
                            & " " _
                            & My.Resources.GainedNotEffectiveField3

                        End If

                End Select

            End If

            ' When the move used the last action, the unit is deselected and the help text built
            ' above is replaced entirely by the actions-finished text. Play then passes to
            ' CheckForNextPlayer and the status is refreshed.
            If ActionsLeft(PassiveCol, PassiveRow) = 0 Then
                UnitSelectedForAction = False
                DrawField(ActiveCol, ActiveRow)
                DrawField(PassiveCol, PassiveRow)
                PlaySound(My.Resources.GainFinished)
                Select Case Language
                    Case Is = 0
                        FormGame.LabelHelp.Text = My.Resources.ActionsFinished0 _
                            & vbNewLine _
                            & My.Resources.Act0 _
                            & vbNewLine _
                            & My.Resources.Finish0
                    Case Is = 1
                        FormGame.LabelHelp.Text = My.Resources.ActionsFinished1 _
                            & vbNewLine _
                            & My.Resources.Act1 _
                            & vbNewLine _
                            & My.Resources.Finish1
                    Case Is = 2
                        FormGame.LabelHelp.Text = My.Resources.ActionsFinished2 _
                            & vbNewLine _
                            & My.Resources.Act2 _
                            & vbNewLine _
                            & My.Resources.Finish2
                    Case Is = 3
                        FormGame.LabelHelp.Text = My.Resources.ActionsFinished3 _
                            & vbNewLine _
                            & My.Resources.Act3 _
                            & vbNewLine _
                            & My.Resources.Finish3
                End Select
                ' RefreshStatus comes after CheckForNextPlayer, so the refresh follows whatever
                ' that call changes.
                CheckForNextPlayer()
                RefreshStatus()

            Else
                ' The unit stays selected, and the selection follows it to the cell it entered, so
                ' its next action starts from there.
                SelectedForActionCol = PassiveCol
                SelectedForActionRow = PassiveRow
                DrawField(ActiveCol, ActiveRow)
                DrawField(PassiveCol, PassiveRow)
                PlaySound(My.Resources.Gain)
                RefreshStatus()
                ' Set after both redraws and RefreshStatus, so this symbol, taken from StateSymbol
                ' for the cell's new state with index 2, is the image left on the selected cell.
                Field(SelectedForActionCol, SelectedForActionRow).image = StateSymbol(FieldState(SelectedForActionCol, SelectedForActionRow), 2)
            End If

        Else
            ' Energy, states and selection are untouched on this path, so the same unit stays
            ' selected for another attempt.
            PlaySound(My.Resources.OutOfEnergy)
            Select Case Language
                Case Is = 0
                    FormGame.LabelHelp.Text = My.Resources.OutOfEnergy0
                Case Is = 1
                    FormGame.LabelHelp.Text = My.Resources.OutOfEnergy1
                Case Is = 2
                    FormGame.LabelHelp.Text = My.Resources.OutOfEnergy2
                Case Is = 3
                    FormGame.LabelHelp.Text = My.Resources.OutOfEnergy3
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Counts cells in states 1 to 5 for blue and 7 to 11 for red. Every other code, including 0,
    ''' 6, 12 and 16 to 19, counts for neither side. A side with no counted cell loses: GameOver is
    ''' set and the other side's win routine is called.
    ''' </summary>
    Public Sub CheckForGameOver()

        Dim StillBlueUnits As Integer = 0
        Dim StillRedUnits As Integer = 0
        Dim col As Integer = 0
        Dim row As Integer = 0

        ' Walks all 60 columns (0 to 59) and, inside each, all 30 rows (0 to 29), giving 1800
        ' cells per call.
        Do Until col > 59
            Do Until row > 29
                Select Case FieldState(col, row)

                    Case Is = 1 _
                            , 2 _
                            , 3 _
                            , 4 _
                            , 5
                        StillBlueUnits = StillBlueUnits + 1

                    Case Is = 7 _
                            , 8 _
                            , 9 _
                            , 10 _
                            , 11
                        StillRedUnits = StillRedUnits + 1

                End Select
                row = row + 1
            Loop
            col = col + 1
            ' Row must return to 0 here. Otherwise the inner loop's condition would already be met
            ' for every later column, and only column 0 would be scanned.
            row = 0
        Loop

        ' GameOver is set before the win routine is called, so that routine already runs with the
        ' game marked as over.
        If StillBlueUnits = 0 Then
            GameOver = True
            RedWin()
        End If

        If StillRedUnits = 0 Then
            GameOver = True
            BlueWin()
        End If

    End Sub

End Module
