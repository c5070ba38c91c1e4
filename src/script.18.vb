' Ends a turn once no actions are left anywhere on the 60 by 30 board, and passes control to the
' other player through the shared BlueTurn flag. When red's turn ends, the round counter advances.
' In that case round 11 clears some field states, odd rounds allocate resources, and the game is
' saved before the blue layout is set up. When blue's turn ends, the direction from red's center
' toward blue's center is stored in MasterDirection before the red layout is set up. Both paths
' then call CheckForActions, redraw the incoming player's field states, and either start
' TimerDelay for a one-player red turn or draw the possible fields.
Partial Module script

    'Stores the MasterDirection

    'Indicates, whether game is over or not

    'Language

    'ScaleFactor (Strecking of layout)

    'Field states

    'Possible Actions

    'ResourcesCount

    'Center fields of players

    'Names of players

    'Procedure to check for the next player
    Public Sub CheckForNextPlayer()

        'Counting left actions
        Dim ActionsPossibleCount As Integer = 0

        ' Records whether this call's round 11 clearing turned at least one state 14 field into 0.
        ' It is read only at the end of the blue branch, so the delete sound plays once per
        ' clearing rather than once per field.
        Dim Action As Boolean = False

        ' The sum of every ActionsLeft cell is the only test for the end of a turn. A single
        ' nonzero cell keeps the current turn running, and the method then changes nothing. The
        ' bounds 0 to 59 and 0 to 29 require both arrays to span at least 60 columns and 30 rows.
        For col = 0 To 59
            For row = 0 To 29
                ActionsPossibleCount += ActionsLeft(col, row)
            Next
        Next

        'If no action left
        If ActionsPossibleCount = 0 And Not GameOver Then

            'If it is blue turn
            If BlueTurn = False Then

                ' GameRound grows only when the turn passes from red to blue, so one round is a
                ' blue turn followed by a red turn.
                GameRound += 1

                'If new day comes
                If GameRound = 11 Then
                    ' The clearing needs the counter to equal 11 exactly, so it runs at most once
                    ' per game. Each changed cell is redrawn at once so the screen follows the
                    ' array.
                    For col = 0 To 59
                        For row = 0 To 29

                            'Destroy all dead parts
                            Select Case FieldState(col, row)

                                Case Is = 14
                                    FieldState(col, row) = 0
                                    DrawField(col, row)

                                    ' Only the change from 14 to 0 sets the flag, so a board that
                                    ' holds only state 15 fields changes silently.
                                    If Action = False Then
                                        Action = True
                                    End If

                                Case Is = 15
                                    FieldState(col, row) = 6
                                    DrawField(col, row)

                            End Select

                        Next
                    Next
                End If

                ' A Language value outside 0 to 3 matches no case and leaves the old text in
                ' place. The same holds for every Language switch below.
                Select Case Language
                    Case 0 : FormGame.LabelRound.Text = My.Resources.Round0 & " " & GameRound
                    Case 1 : FormGame.LabelRound.Text = My.Resources.Round1 & " " & GameRound
                    Case 2 : FormGame.LabelRound.Text = My.Resources.Round2 & " " & GameRound
                    Case 3 : FormGame.LabelRound.Text = My.Resources.Round3 & " " & GameRound
                End Select

                'If new evening comes
                If GameRound Mod 2 = 1 Then
                    ' Resources are allocated only on odd counter values, that is rounds 1, 3, 5
                    ' and so on, before the save.
                    AllocateResources()
                End If

                ' The save comes after the counter change, the round 11 clearing and the resource
                ' allocation, and before BlueTurn changes below.
                SaveGame()

                'Changes design for blue player
                FormGame.PictureBoxTurn.BackgroundImage = My.Resources.BlueTurn
                ' Every bound is scaled by sf and rounded by CInt, which rounds halves to even.
                ' With sf 1.5 the top of 39 becomes 58.5 and then 58.
                FormGame.PictureBoxTurn.SetBounds(CInt(10 * sf), CInt(39 * sf), CInt(340 * sf), CInt(10 * sf))

                Select Case Language

                    Case 0
                        FormGame.ToolTip.SetToolTip(FormGame.PictureBoxTurn, My.Resources.Turn0_1 & " " & BluePlayerName & My.Resources.Turn0_2)
                        ' While blue is to move, the finish-turn tooltip and the hand cursor go to
                        ' the red name label, and blue's own label loses both below.
                        FormGame.ToolTip.SetToolTip(FormGame.LabelRedPlayerName, My.Resources.ToolTipFinishTurn0)

                    Case 1
                        FormGame.ToolTip.SetToolTip(FormGame.PictureBoxTurn, BluePlayerName & " " & My.Resources.Turn1)
                        FormGame.ToolTip.SetToolTip(FormGame.LabelRedPlayerName, My.Resources.ToolTipFinishTurn1)

                    Case 2
                        FormGame.ToolTip.SetToolTip(FormGame.PictureBoxTurn, My.Resources.Turn2 & " " & BluePlayerName & ".")
                        FormGame.ToolTip.SetToolTip(FormGame.LabelRedPlayerName, My.Resources.ToolTipFinishTurn2)

                    Case 3
                        FormGame.ToolTip.SetToolTip(FormGame.PictureBoxTurn, My.Resources.Turn3 & " " & BluePlayerName & ".")
                        FormGame.ToolTip.SetToolTip(FormGame.LabelRedPlayerName, My.Resources.ToolTipFinishTurn3)

                End Select

                FormGame.ToolTip.SetToolTip(FormGame.LabelBluePlayerName, Nothing)

                FormGame.LabelBluePlayerName.Cursor = Cursors.Default
                FormGame.LabelRedPlayerName.Cursor = Cursors.Hand

                FormGame.LabelHelp.Image = My.Resources.InGameHelpBlue
                FormGame.LabelHelp.SetBounds(CInt(10 * sf), CInt(39 * sf), CInt(340 * sf), CInt(60 * sf))

                Select Case Language
                    Case 0 : FormGame.LabelHelp.Text = My.Resources.Turn0_1 & " " & BluePlayerName & My.Resources.Turn0_2 & vbNewLine & My.Resources.Act0 & vbNewLine & My.Resources.Finish0
                    Case 1 : FormGame.LabelHelp.Text = BluePlayerName & " " & My.Resources.Turn1 & vbNewLine & My.Resources.Act1 & vbNewLine & My.Resources.Finish1
                    Case 2 : FormGame.LabelHelp.Text = My.Resources.Turn2 & " " & BluePlayerName & "." & vbNewLine & My.Resources.Act2 & vbNewLine & My.Resources.Finish2
                    Case 3 : FormGame.LabelHelp.Text = My.Resources.Turn3 & " " & BluePlayerName & "." & vbNewLine & My.Resources.Act3 & vbNewLine & My.Resources.Finish3
                End Select

                ' BlueTurn flips only after the layout switch, so CheckForActions, the redraw loop
                ' and the final branch all work for blue.
                BlueTurn = True

                PlaySound(My.Resources.NextPlayer)

                ' Action can only become True in this call's round 11 clearing, so the sound
                ' belongs to the round in which cells were cleared.
                If GameRound = 11 And Action Then
                    PlaySound(My.Resources.Delete)
                End If
                'It is red turn
            Else
                'Getting the right way to the master player

                If BlueCenterCol - RedCenterCol >= 0 And BlueCenterRow - RedCenterRow >= 0 Then
                    'RechtsUnten
                    If Math.Abs(BlueCenterCol - RedCenterCol) > Math.Abs(BlueCenterRow - RedCenterRow) Then
                        'Nach Rechts
                        MasterDirection = "R"
                    Else
                        'Nach Unten
                        MasterDirection = "D"
                    End If
                End If

                ' The four sign tests on blue's center minus red's center cannot overlap, and a
                ' zero difference counts as positive. The axis with the strictly larger distance
                ' wins, and a tie picks the vertical one. Example: blue at column 40, row 10 and
                ' red at column 20, row 15 give differences 20 and -5, which match this block, and
                ' 20 > 5 gives R. Equal centers give 0 and 0, which match the first block and give
                ' D.
                If BlueCenterCol - RedCenterCol >= 0 And BlueCenterRow - RedCenterRow < 0 Then
                    'Oben Rechts
                    If Math.Abs(BlueCenterCol - RedCenterCol) > Math.Abs(BlueCenterRow - RedCenterRow) Then
                        'nach rechts
                        MasterDirection = "R"
                    Else
                        'Nach oben
                        MasterDirection = "U"
                    End If
                End If

                If BlueCenterCol - RedCenterCol < 0 And BlueCenterRow - RedCenterRow >= 0 Then
                    'Links unten
                    If Math.Abs(BlueCenterCol - RedCenterCol) > Math.Abs(BlueCenterRow - RedCenterRow) Then
                        'Nach links
                        MasterDirection = "L"
                    Else
                        'Nach unten
                        MasterDirection = "D"
                    End If
                End If

                If BlueCenterCol - RedCenterCol < 0 And BlueCenterRow - RedCenterRow < 0 Then
                    'Links oben
                    If Math.Abs(BlueCenterCol - RedCenterCol) > Math.Abs(BlueCenterRow - RedCenterRow) Then
                        'Nach links
                        MasterDirection = "L"
                    Else
                        'Nach oben
                        MasterDirection = "U"
                    End If
                End If

                'Changing design for red player
                FormGame.PictureBoxTurn.BackgroundImage = My.Resources.RedTurn
                ' Red's turn bar and help label use the same sizes as blue's, but start at x 450
                ' instead of x 10.
                FormGame.PictureBoxTurn.SetBounds(CInt(450 * sf), CInt(39 * sf), CInt(340 * sf), CInt(10 * sf))

                Select Case Language

                    Case 0
                        FormGame.ToolTip.SetToolTip(FormGame.PictureBoxTurn, My.Resources.Turn0_1 & " " & RedPlayerName & My.Resources.Turn0_2)
                        FormGame.ToolTip.SetToolTip(FormGame.LabelBluePlayerName, My.Resources.ToolTipFinishTurn0)

                    Case 1
                        FormGame.ToolTip.SetToolTip(FormGame.PictureBoxTurn, RedPlayerName & " " & My.Resources.Turn1)
                        FormGame.ToolTip.SetToolTip(FormGame.LabelBluePlayerName, My.Resources.ToolTipFinishTurn1)

                    Case 2
                        FormGame.ToolTip.SetToolTip(FormGame.PictureBoxTurn, My.Resources.Turn2 & " " & RedPlayerName & ".")
                        FormGame.ToolTip.SetToolTip(FormGame.LabelBluePlayerName, My.Resources.ToolTipFinishTurn2)

                    Case 3
                        FormGame.ToolTip.SetToolTip(FormGame.PictureBoxTurn, My.Resources.Turn3 & " " & RedPlayerName & ".")
                        FormGame.ToolTip.SetToolTip(FormGame.LabelBluePlayerName, My.Resources.ToolTipFinishTurn3)

                End Select

                FormGame.ToolTip.SetToolTip(FormGame.LabelRedPlayerName, Nothing)

                FormGame.LabelRedPlayerName.Cursor = Cursors.Default
                FormGame.LabelBluePlayerName.Cursor = Cursors.Hand

                FormGame.LabelHelp.Image = My.Resources.InGameHelpRed
                FormGame.LabelHelp.SetBounds(CInt(450 * sf), CInt(39 * sf), CInt(340 * sf), CInt(60 * sf))

                Select Case Language
                    Case 0
                        FormGame.LabelHelp.Text = My.Resources.Turn0_1 & " " & RedPlayerName & My.Resources.Turn0_2
                        ' In two-player mode, red's help lists turn, act and finish lines, plus a
                        ' goal line only while the counter is 1. In one-player mode the whole text
                        ' is replaced by the computer's waiting message.
                        If OnePlayerMode = False Then
                            If GameRound = 1 Then FormGame.LabelHelp.Text &= vbNewLine & My.Resources.Goal0
                            FormGame.LabelHelp.Text &= vbNewLine & My.Resources.Act0 & vbNewLine & My.Resources.Finish0
                        Else
                            FormGame.LabelHelp.Text = My.Resources.ComputerAction0 & vbNewLine & My.Resources.PleaseWait0 & "..."
                        End If
                    Case 1
                        FormGame.LabelHelp.Text = RedPlayerName & " " & My.Resources.Turn1
                        If OnePlayerMode = False Then
                            If GameRound = 1 Then FormGame.LabelHelp.Text &= vbNewLine & My.Resources.Goal1
                            FormGame.LabelHelp.Text &= vbNewLine & My.Resources.Act1 & vbNewLine & My.Resources.Finish1
                        Else
                            FormGame.LabelHelp.Text = My.Resources.ComputerAction1 & vbNewLine & My.Resources.PleaseWait1 & "..."
                        End If
                    Case 2
                        FormGame.LabelHelp.Text = My.Resources.Turn2 & " " & RedPlayerName & "."
                        If OnePlayerMode = False Then
                            If GameRound = 1 Then FormGame.LabelHelp.Text &= vbNewLine & My.Resources.Goal2
                            FormGame.LabelHelp.Text &= vbNewLine & My.Resources.Act2 & vbNewLine & My.Resources.Finish2
                        Else
                            FormGame.LabelHelp.Text = My.Resources.ComputerAction2 & vbNewLine & My.Resources.PleaseWait2 & "..."
                        End If
                    Case 3
                        FormGame.LabelHelp.Text = My.Resources.Turn3 & " " & RedPlayerName & "."
                        If OnePlayerMode = False Then
                            If GameRound = 1 Then FormGame.LabelHelp.Text &= vbNewLine & My.Resources.Goal3
                            FormGame.LabelHelp.Text &= vbNewLine & My.Resources.Act3 & vbNewLine & My.Resources.Finish3
                        Else
                            FormGame.LabelHelp.Text = My.Resources.ComputerAction3 & vbNewLine & My.Resources.PleaseWait3 & "..."
                        End If
                End Select

                ' BlueTurn flips last here as well, so the steps below work for red.
                BlueTurn = False

                PlaySound(My.Resources.NextPlayer)
            End If

            ' Runs after BlueTurn has flipped, so whatever it computes applies to the player who
            ' is now to move.
            CheckForActions()

            For col = 0 To 59
                For row = 0 To 29

                    If BlueTurn Then
                        ' On blue's turn only states 7 to 11, 18 and 19 are redrawn, and on red's
                        ' turn only states 1 to 5, 16 and 17.
                        If FieldState(col, row) = 7 Or FieldState(col, row) = 8 Or FieldState(col, row) = 9 Or FieldState(col, row) = 10 Or _
                           FieldState(col, row) = 11 Or FieldState(col, row) = 18 Or FieldState(col, row) = 19 Then
                            DrawField(col, row)
                        End If
                    Else
                        If FieldState(col, row) = 1 Or FieldState(col, row) = 2 Or FieldState(col, row) = 3 Or FieldState(col, row) = 4 Or _
                           FieldState(col, row) = 5 Or FieldState(col, row) = 16 Or FieldState(col, row) = 17 Then
                            DrawField(col, row)
                        End If
                    End If
                Next
            Next

            If BlueTurn = False And OnePlayerMode Then
                ' A one-player red turn draws no possible fields here. Only TimerDelay is enabled,
                ' matching the waiting message set above. Blue turns and two-player red turns draw
                ' the possible fields at once.
                FormGame.TimerDelay.Enabled = True
            Else
                'Drawing all possible fields
                DrawActionPossibleFields()
            End If

        End If

    End Sub

End Module
