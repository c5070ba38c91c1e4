Partial Module script

    ''' <summary>
    ''' Plays red's turn for the computer. One random number picks one of eight scan orders
    ''' (column-major or row-major, each axis forward or backward), so the board is not always
    ''' worked from the same corner. Up to four passes then let each cell with actions left act, and
    ''' the turn ends here only when no cell has actions left.
    ''' </summary>
    Public Sub ComputerChecksForAction()
        ' Randomize without an argument seeds from the system timer, so the scan order is not the
        ' same sequence on every program run.
        Randomize()
        Dim x As Single
        x = Rnd()

        ' Rnd returns a value in [0, 1), which is split into eight equal bands of 0.125. The bands
        ' do not overlap and x is not changed afterwards, so exactly one of the eight blocks runs
        ' per call. For example, x = 0.3 falls in the 0.25 to 0.375 band, which scans columns from
        ' 59 down to 0 with rows ascending.
        If x < 0.125 Then
            For cCol = 0 To 59
                For cRow = 0 To 29
                    ' BlueTurn is tested on every cell, so once the turn is blue's, no further red
                    ' cell acts, although the loops still run to the end. VB's And evaluates both
                    ' sides, so ActionsLeft is read even then. The bounds require these arrays to
                    ' be at least 60 by 30.
                    If ActionsLeft(cCol, cRow) > 0 And BlueTurn = False Then
                        ' Only this first pass treats cells with FieldState 9 differently and
                        ' sends them to ComputerSetsUnit. The three later passes call
                        ' ComputerAction for every cell that still has actions left, whatever its
                        ' state.
                        Select Case FieldState(cCol, cRow)
                            Case 9
                                Action(cCol, cRow)
                                ComputerSetsUnit(cCol, cRow)
                            Case Else
                                Action(cCol, cRow)
                                ' The target is stored in module fields as well as passed as
                                ' arguments, so after the scan these fields hold the last cell the
                                ' computer acted on.
                                ComputerActionCol = cCol
                                ComputerActionRow = cRow
                                ComputerAction(ComputerActionCol, ComputerActionRow)
                                ' This is cleared after every action, so a selection never carries
                                ' over from one cell to the next.
                                UnitSelectedForAction = False
                        End Select
                    End If
                Next cRow
            Next cCol

            ' The repeat passes use the same order and pick up cells whose actions were not used
            ' up in the previous pass. A cell that still has actions after the fourth pass keeps
            ' the turn open.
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

        ' Skipped when blue holds the turn, whether that was so on entry or became so during the
        ' scan.
        If BlueTurn = False Then
            Dim n As Integer
            n = 0
            For cCol = 0 To 59
                For cRow = 0 To 29
                    If ActionsLeft(cCol, cRow) > 0 Then
                        n = n + 1
                    End If
                Next cRow
            Next cCol

            ' Only an empty count finishes red's turn. If any cell still has actions after the
            ' four passes, the turn stays with red. GameOver keeps FinishTurn from running once
            ' the game has ended.
            If n = 0 And GameOver = False Then
                FinishTurn()
            End If
        End If

        ' Reset on every path through the method, including when the turn was not finished.
        FormGame.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Energy for the unit at (ac, ar), from its UnitClass and ActionsLeft. The cost is 1 when the
    ''' unit has all its actions and grows by 2 for each action already used: 2 × (max − left) + 1.
    ''' Here max is 4 for class 0, 3 for classes 1, 3 and 6, 2 for classes 2 and 4, and 1 for class
    ''' 5. Example: class 1 with 2 actions left costs 2 × (3 − 2) + 1 = 3.
    ''' </summary>
    Public Function GetEnergyConsumption(ac, ar, pc, pr)
        ' This stays 0 for any class or ActionsLeft value not listed, including 0 actions left or
        ' more than the class maximum, so such a unit costs nothing.
        Dim consumption As Integer

        Select Case UnitClass(ac, ar)
            Case 0
                Select Case ActionsLeft(ac, ar)
                    Case 1 : consumption = 7
                    Case 2 : consumption = 5
                    Case 3 : consumption = 3
                    Case 4 : consumption = 1
                End Select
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

        ' The function declares no return type, so this Integer is returned as Object.
        Return consumption
    End Function

    ''' <summary>
    ''' Makes red the computer player: a fixed localized name, the computer picture, a read-only
    ''' name box, and the difficulty and attribute labels shown.
    ''' </summary>
    Public Sub SwitchToOnePlayerMode()

        ' Language picks one of four resource strings. Any other value leaves the current text
        ' unchanged.
        Select Case Language
            Case 0 : FormMenu.TextBoxRedPlayerName.Text = My.Resources.Computer0
            Case 1 : FormMenu.TextBoxRedPlayerName.Text = My.Resources.Computer1
            Case 2 : FormMenu.TextBoxRedPlayerName.Text = My.Resources.Computer2
            Case 3 : FormMenu.TextBoxRedPlayerName.Text = My.Resources.Computer3
        End Select

        OnePlayerMode = True

        ' As above, a Language outside 0 to 3 leaves the mode label as it was.
        Select Case Language
            Case 0 : FormMenu.LabelGameMode.Text = My.Resources.OnePlayerMode0
            Case 1 : FormMenu.LabelGameMode.Text = My.Resources.OnePlayerMode1
            Case 2 : FormMenu.LabelGameMode.Text = My.Resources.OnePlayerMode2
            Case 3 : FormMenu.LabelGameMode.Text = My.Resources.OnePlayerMode3
        End Select

        FormMenu.LabelDifficultyLevel.Visible = True
        FormMenu.LabelDifficultyLevel1.Visible = True
        FormMenu.LabelDifficultyLevel2.Visible = True
        FormMenu.LabelDifficultyLevel3.Visible = True
        FormMenu.LabelDifficultyLevel4.Visible = True
        FormMenu.LabelDifficultyLevel5.Visible = True
        FormMenu.LabelComputerAttributes.Visible = True
        FormMenu.LabelAttributes.Visible = True
        FormMenu.PictureBoxRedPlayer.Image = My.Resources.Computer
        ' Red's name cannot be edited while it is the computer. Focus moves to the blue box, the
        ' only name left to type.
        FormMenu.TextBoxRedPlayerName.ReadOnly = True
        FormMenu.TextBoxBluePlayerName.Focus()
    End Sub

    ''' <summary>
    ''' Undoes SwitchToOnePlayerMode for the red side: hides the computer labels, restores the human
    ''' picture and makes the red name editable again.
    ''' </summary>
    Public Sub SwitchToTwoPlayersMode()

        OnePlayerMode = False

        ' A Language outside 0 to 3 leaves the mode label as it was.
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
        ' Removes the computer's name so red starts blank for a second human. Unlike the
        ' one-player switch, focus is not moved.
        FormMenu.TextBoxRedPlayerName.Text = Nothing
    End Sub

End Module
