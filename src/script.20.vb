' Holds the unit-placement, turn-ending and game-over logic of the grid game, plus two lookup
' tables of unit stats keyed by unit class 0 to 6. SetUnit works on the field picked by
' SelectedForActionCol and SelectedForActionRow. It writes the shared per-field arrays FieldState,
' UnitClass, Energy, Ammo and ActionsLeft and the per-base Resources, then redraws that one field.
' FinishTurn, BlueWin and RedWin each zero ActionsLeft across the whole 60 by 30 grid, and
' DrawActionPossibleFields reads that array to decide which of the current side's fields get the
' highlighted symbol. Text shown to the player is picked from resources by Language 0 to 3.
Partial Module script

    ''' <summary>
    ''' Maps a unit class to a defensive value on a 0 to 100 scale, rising in steps of 20 from foot
    ''' attacker to rocket defender, with the tank at 0. The parameter is untyped, so Select Case
    ''' compares whatever is passed. Any class outside 0 to 6, including 7, which SetUnit accepts,
    ''' leaves output at the Integer default of 0.
    ''' </summary>
    Public Function GetDefensivePotential(UnitClass)
        Dim output As Integer

        Select Case UnitClass
            Case 0 'foot attacker
                output = 0
            Case 1 'motorized attacker
                output = 20
            Case 2 'superfast attacker
                output = 40
            Case 3 'foot defender
                output = 60
            Case 4 'motorized defender
                output = 80
            Case 5 'rocket defender
                output = 100
            Case 6 'tank
                output = 0
        End Select
        Return output
    End Function

    ''' <summary>
    ''' Maps a unit class to a mobility value, from 100 for the foot attacker down to 25 for the
    ''' rocket defender, with the tank at 75. As in GetDefensivePotential, an unmatched class
    ''' returns 0.
    ''' </summary>
    Public Function GetMobility(UnitClass)
        Dim output As Integer

        Select Case UnitClass
            Case 0 'foot attacker
                output = 100
            Case 1 'motorized attacker
                output = 75
            Case 2 'superfast attacker
                output = 50
            Case 3 'foot defender
                output = 75
            Case 4 'motorized defender
                output = 50
            Case 5 'rocket defender
                output = 25
            Case 6 'tank
                output = 75
        End Select
        Return output
    End Function

    ''' <summary>
    ''' Places a unit of class uc on the selected field if the base owning that field can pay
    ''' UnitCosts(uc). Otherwise it only plays the error sound, changes nothing and leaves
    ''' FormSetUnit open.
    ''' </summary>
    Public Sub SetUnit(uc) 'uc = unit class to be set
        'check res!
        If Resources(GetBaseNumber(SelectedForActionCol, SelectedForActionRow)) < UnitCosts(uc) Then
            PlaySound(My.Resources.ErrorSignal)
        Else
            PlaySound(My.Resources.ClickTriple)
            FormSetUnit.Close()

            ' Only a blue field in state 3 or a red field in state 9 is converted: attackers 0 to
            ' 2 become state 4 or 10, defenders 3 to 5 become 5 or 11, and classes 6 and 7 become
            ' 17 or 19. Any other state is left as it was, while the arrays below are still
            ' written.
            Select Case FieldState(SelectedForActionCol, SelectedForActionRow)
                Case 3
                    Select Case uc 'blue
                        Case 0, 1, 2
                            FieldState(SelectedForActionCol, SelectedForActionRow) = 4
                        Case 3, 4, 5
                            FieldState(SelectedForActionCol, SelectedForActionRow) = 5
                        Case 6, 7
                            FieldState(SelectedForActionCol, SelectedForActionRow) = 17
                    End Select
                Case 9
                    Select Case uc 'red
                        Case 0, 1, 2
                            FieldState(SelectedForActionCol, SelectedForActionRow) = 10
                        Case 3, 4, 5
                            FieldState(SelectedForActionCol, SelectedForActionRow) = 11
                        Case 6, 7
                            FieldState(SelectedForActionCol, SelectedForActionRow) = 19
                    End Select
            End Select
            UnitClass(SelectedForActionCol, SelectedForActionRow) = uc

            ' Classes 0 to 5 start with 200 energy and the tank with 90. Class 7 matches neither
            ' case and keeps the field's previous Energy value.
            Select Case uc
                Case 0, 1, 2, 3, 4, 5
                    Energy(SelectedForActionCol, SelectedForActionRow) = 200
                Case 6
                    Energy(SelectedForActionCol, SelectedForActionRow) = 90
            End Select

            ' Only the three attacker classes carry ammunition. Every other class, the tank
            ' included, is set to 0, so no count from an earlier unit on this field remains.
            Select Case uc
                Case 0 'foot attacker
                    Ammo(SelectedForActionCol, SelectedForActionRow) = 4
                Case 1 'motorized attacker
                    Ammo(SelectedForActionCol, SelectedForActionRow) = 6
                Case 2 'superfast attacker
                    Ammo(SelectedForActionCol, SelectedForActionRow) = 8
                Case Else
                    Ammo(SelectedForActionCol, SelectedForActionRow) = 0
            End Select

            ' A freshly placed unit gets no actions, so DrawActionPossibleFields does not
            ' highlight it while ActionsLeft stays 0.
            ActionsLeft(SelectedForActionCol, SelectedForActionRow) = 0 'fields left

            ' Example: with 50 in the base's Resources and UnitCosts(uc) of 30, the check above
            ' passes and 20 remains. At exactly 30 the check also passes and leaves 0, because it
            ' only rejects strictly smaller amounts.
            Resources(GetBaseNumber(SelectedForActionCol, SelectedForActionRow)) -= UnitCosts(uc) 'deduct costs

            PlaySound(My.Resources.SetUnit)

            ' Stays Nothing if Language or uc falls outside the cases below. Concatenating Nothing
            ' with & yields an empty string, so the help text then starts with a space.
            Dim UnitClassDescription As String = Nothing

            Select Case Language
                Case 0
                    Select Case uc
                        Case 0
                            UnitClassDescription = My.Resources.UnitClassFA0
                        Case 1
                            UnitClassDescription = My.Resources.UnitClassMA0
                        Case 2
                            UnitClassDescription = My.Resources.UnitClassSA0
                        Case 3
                            UnitClassDescription = My.Resources.UnitClassFD0
                        Case 4
                            UnitClassDescription = My.Resources.UnitClassMD0
                        Case 5
                            UnitClassDescription = My.Resources.UnitClassRD0
                        Case 6
                            UnitClassDescription = My.Resources.UnitClassT0
                    End Select
                Case 1
                    Select Case uc
                        Case 0
                            UnitClassDescription = My.Resources.UnitClassFA1
                        Case 1
                            UnitClassDescription = My.Resources.UnitClassMA1
                        Case 2
                            UnitClassDescription = My.Resources.UnitClassSA1
                        Case 3
                            UnitClassDescription = My.Resources.UnitClassFD1
                        Case 4
                            UnitClassDescription = My.Resources.UnitClassMD1
                        Case 5
                            UnitClassDescription = My.Resources.UnitClassRD1
                        Case 6
                            UnitClassDescription = My.Resources.UnitClassT1
                    End Select
                Case 2
                    Select Case uc
                        Case 0
                            UnitClassDescription = My.Resources.UnitClassFA2
                        Case 1
                            UnitClassDescription = My.Resources.UnitClassMA2
                        Case 2
                            UnitClassDescription = My.Resources.UnitClassSA2
                        Case 3
                            UnitClassDescription = My.Resources.UnitClassFD2
                        Case 4
                            UnitClassDescription = My.Resources.UnitClassMD2
                        Case 5
                            UnitClassDescription = My.Resources.UnitClassRD2
                        Case 6
                            UnitClassDescription = My.Resources.UnitClassT2
                    End Select
                Case 3
                    Select Case uc
                        Case 0
                            UnitClassDescription = My.Resources.UnitClassFA3
                        Case 1
                            UnitClassDescription = My.Resources.UnitClassMA3
                        Case 2
                            UnitClassDescription = My.Resources.UnitClassSA3
                        Case 3
                            UnitClassDescription = My.Resources.UnitClassFD3
                        Case 4
                            UnitClassDescription = My.Resources.UnitClassMD3
                        Case 5
                            UnitClassDescription = My.Resources.UnitClassRD3
                        Case 6
                            UnitClassDescription = My.Resources.UnitClassT3
                    End Select
            End Select

            ' The help text is the class name, the localized set message, a line break and the
            ' general unit info. For a Language outside 0 to 3 the label keeps its previous text.
            Select Case Language
                Case 0
                    FormGame.LabelHelp.Text = UnitClassDescription & " " & My.Resources.UnitSet0 & vbNewLine & My.Resources.UnitInfo0
                Case 1
                    FormGame.LabelHelp.Text = UnitClassDescription & " " & My.Resources.UnitSet1 & vbNewLine & My.Resources.UnitInfo1
                Case 2
                    FormGame.LabelHelp.Text = UnitClassDescription & " " & My.Resources.UnitSet2 & vbNewLine & My.Resources.UnitInfo2
                Case 3
                    FormGame.LabelHelp.Text = UnitClassDescription & " " & My.Resources.UnitSet3 & vbNewLine & My.Resources.UnitInfo3
            End Select

            ' The redraw comes after all arrays are updated, so the field shows its new state and
            ' unit. CheckForNextPlayer and RefreshStatus then run on the post-purchase Resources
            ' and ActionsLeft.
            DrawField(SelectedForActionCol, SelectedForActionRow)

            CheckForNextPlayer()
            RefreshStatus()
        End If
    End Sub

    ''' <summary>
    ''' Ends the game with blue as winner. It zeroes ActionsLeft on every field, repaints the whole
    ''' grid, hides the turn and help indicators and fills FormGameOver in blue with right-aligned
    ''' text. It then closes the info windows and shows the game-over form modally, so this call
    ''' blocks until that form closes.
    ''' </summary>
    Public Sub BlueWin()

        FormGame.LabelCapitulate.Visible = False

        ' c1 runs over the 60 columns and c2 over the 30 rows, matching the bounds of every grid
        ' loop in this module.
        For c1 = 0 To 59
            For c2 = 0 To 29
                ActionsLeft(c1, c2) = 0
            Next
        Next

        DrawGameField()
        FormGame.PictureBoxTurn.Hide()
        FormGame.LabelHelp.Hide()

        FormGameOver.BackgroundImage = My.Resources.BlueWin
        FormGameOver.LabelWinner.ForeColor = Color.Blue
        FormGameOver.LabelWinner.TextAlign = ContentAlignment.MiddleRight

        Select Case Language
            Case 0
                FormGameOver.LabelWinner.Text = BluePlayerName & vbNewLine & My.Resources.HasWon0
            Case 1
                FormGameOver.LabelWinner.Text = BluePlayerName & vbNewLine & My.Resources.HasWon1
            Case 2
                FormGameOver.LabelWinner.Text = BluePlayerName & vbNewLine & My.Resources.HasWon2
            Case 3
                FormGameOver.LabelWinner.Text = BluePlayerName & vbNewLine & My.Resources.HasWon3
        End Select

        FormUnitInfo.Close()
        FormBaseInfo.Close()

        FormGameOver.ShowDialog()
    End Sub

    ''' <summary>
    ''' Mirror of BlueWin for the red side, with red colours and left-aligned text.
    ''' </summary>
    Public Sub RedWin()

        FormGame.LabelCapitulate.Visible = False

        For c1 = 0 To 59
            For c2 = 0 To 29
                ActionsLeft(c1, c2) = 0
            Next
        Next

        DrawGameField()
        FormGame.PictureBoxTurn.Hide()
        FormGame.LabelHelp.Hide()

        FormGameOver.BackgroundImage = My.Resources.RedWin
        FormGameOver.LabelWinner.ForeColor = Color.Red
        FormGameOver.LabelWinner.TextAlign = ContentAlignment.MiddleLeft

        Select Case Language
            Case 0
                FormGameOver.LabelWinner.Text = RedPlayerName & vbNewLine & My.Resources.HasWon0
            Case 1
                FormGameOver.LabelWinner.Text = RedPlayerName & vbNewLine & My.Resources.HasWon1
            Case 2
                FormGameOver.LabelWinner.Text = RedPlayerName & vbNewLine & My.Resources.HasWon2
            Case 3
                FormGameOver.LabelWinner.Text = RedPlayerName & vbNewLine & My.Resources.HasWon3
        End Select

        ' Both names are cleared after the label text has been built from RedPlayerName, so the
        ' form still shows the winner. BlueWin does not clear them.
        BluePlayerName = Nothing
        RedPlayerName = Nothing

        FormUnitInfo.Close()
        FormBaseInfo.Close()

        FormGameOver.ShowDialog()
    End Sub

    ''' <summary>
    ''' Ends the current side's turn by zeroing ActionsLeft on every field and dropping any unit
    ''' selection. CheckForNextPlayer runs after the clearing, so it sees no field with actions
    ''' left.
    ''' </summary>
    Public Sub FinishTurn()
        PlaySound(My.Resources.ClickTriple)

        For c1 = 0 To 59
            For c2 = 0 To 29
                ActionsLeft(c1, c2) = 0
            Next
        Next
        UnitSelectedForAction = False

        CheckForNextPlayer()
        RefreshStatus()
    End Sub

    ''' <summary>
    ''' Highlights fields of the side whose turn it is that can still act by swapping the cell's
    ''' image for column 1 of StateSymbol at its current FieldState. Blue owns states 1 to 5, 16 and
    ''' 17, and red owns 7 to 11, 18 and 19, matching the conversions in SetUnit.
    ''' </summary>
    Public Sub DrawActionPossibleFields()
        Dim DrawIt As Integer
        For c1 = 0 To 59
            For c2 = 0 To 29
                Select Case BlueTurn
                    Case True
                        If ActionsLeft(c1, c2) > 0 Then
                            If FieldState(c1, c2) = 1 Or FieldState(c1, c2) = 2 Or FieldState(c1, c2) = 3 Or FieldState(c1, c2) = 4 Or FieldState(c1, c2) = 5 _
                        Or FieldState(c1, c2) = 16 Or FieldState(c1, c2) = 17 Then

                                DrawIt = 1

                            End If
                        Else
                            ' A field with no actions left clears DrawIt, so it is not
                            ' highlighted.
                            DrawIt = 0
                        End If

                    Case False
                        If ActionsLeft(c1, c2) > 0 Then
                            If FieldState(c1, c2) = 7 Or FieldState(c1, c2) = 8 Or FieldState(c1, c2) = 9 Or FieldState(c1, c2) = 10 Or FieldState(c1, c2) = 11 _
                        Or FieldState(c1, c2) = 18 Or FieldState(c1, c2) = 19 Then

                                DrawIt = 1

                            End If
                        Else
                            DrawIt = 0
                        End If
                End Select

                If DrawIt = 1 Then
                    Field(c1, c2).image = StateSymbol(FieldState(c1, c2), 1)
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Repaints every field of the 60 by 30 grid through DrawField. BlueWin and RedWin call it
    ''' after zeroing ActionsLeft.
    ''' </summary>
    Public Sub DrawGameField()
        For c1 = 0 To 59
            For c2 = 0 To 29
                DrawField(c1, c2)
            Next
        Next
    End Sub
End Module
