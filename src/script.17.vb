' Resets the shared game state for a new match and then draws it. SetValues clears the per-cell
' unit arrays and fills FieldState in eight 15-by-15 blocks whose values depend on FieldNumber. It
' derives the eight Resources entries from each block's centre cell, overlays pairs of divider
' lines for some layouts, and picks BaseAttribute values when ComputerAttributes is 0 or 1. It
' then updates the name, difficulty, attribute, round and help labels on FormGame. RefreshStatus
' and CheckForActions run after GameRound and BlueTurn are set, and DrawGameField runs last, once
' the board is finished.
Partial Module script

    Public Sub SetValues()

        ' Cleared first so a match that ended earlier does not carry its finished state into the
        ' new one.
        GameOver = False

        ' Resets every unit slot with first index 0 to 59 and second index 0 to 29, the same
        ' extent the field blocks below cover.
        For p As Integer = 0 To 59
            For q As Integer = 0 To 29
                UnitClass(p, q) = 0
                Energy(p, q) = 0
                Ammo(p, q) = 0
                ActionsLeft(p, q) = 0
                ' Nothing gives the default value of whatever type LastDodgeDirection holds, so no
                ' dodge direction survives from the previous match.
                LastDodgeDirection(p, q) = Nothing
            Next
        Next
        ' The per-side destroyed counters restart at zero together with the unit arrays, so the
        ' new match starts its counts fresh.
        BlueDestroyed = 0
        RedDestroyed = 0

        ' Block with first index 0 to 14 and second index 0 to 14, centre (7,7). Every block is
        ' filled with 0, 6 or 12, and its centre gets the paired value 3, 9 or 13. Here layouts 6,
        ' 8, 10 and 11 use 12/13 and the other layouts use 0/3.
        For p As Integer = 0 To 14
            For q As Integer = 0 To 14
                ' If FieldNumber is outside 1 to 12, no case matches and this block keeps whatever
                ' FieldState held before, which then also drives the Resources check further down.
                Select Case FieldNumber
                    Case 1
                        FieldState(p, q) = 0
                        ' The centre is written after the fill in the same pass, so when the loop
                        ' reaches (7,7) its fill value is overwritten straight away and the centre
                        ' ends as 3 or 13. Swapping these two lines would let the fill win at that
                        ' cell.
                        FieldState(7, 7) = 3
                    Case 2
                        FieldState(p, q) = 0
                        FieldState(7, 7) = 3
                    Case 3
                        FieldState(p, q) = 0
                        FieldState(7, 7) = 3
                    Case 4
                        FieldState(p, q) = 0
                        FieldState(7, 7) = 3
                    Case 5
                        FieldState(p, q) = 0
                        FieldState(7, 7) = 3
                    Case 6
                        FieldState(p, q) = 12
                        FieldState(7, 7) = 13
                    Case 7
                        FieldState(p, q) = 0
                        FieldState(7, 7) = 3
                    Case 8
                        FieldState(p, q) = 12
                        FieldState(7, 7) = 13
                    Case 9
                        FieldState(p, q) = 0
                        FieldState(7, 7) = 3
                    Case 10
                        FieldState(p, q) = 12
                        FieldState(7, 7) = 13
                    Case 11
                        FieldState(p, q) = 12
                        FieldState(7, 7) = 13
                    Case 12
                        FieldState(p, q) = 0
                        FieldState(7, 7) = 3
                End Select
            Next
        Next

        ' Block with first index 0 to 14 and second index 15 to 29, centre (7,22): layouts 2 and 3
        ' use 6/9, layouts 1, 4 and 7 use 0/3, all others 12/13.
        For p As Integer = 0 To 14
            For q As Integer = 15 To 29
                Select Case FieldNumber
                    Case 1
                        FieldState(p, q) = 0
                        FieldState(7, 22) = 3
                    Case 2
                        FieldState(p, q) = 6
                        FieldState(7, 22) = 9
                    Case 3
                        FieldState(p, q) = 6
                        FieldState(7, 22) = 9
                    Case 4
                        FieldState(p, q) = 0
                        FieldState(7, 22) = 3
                    Case 5
                        FieldState(p, q) = 12
                        FieldState(7, 22) = 13
                    Case 6
                        FieldState(p, q) = 12
                        FieldState(7, 22) = 13
                    Case 7
                        FieldState(p, q) = 0
                        FieldState(7, 22) = 3
                    Case 8
                        FieldState(p, q) = 12
                        FieldState(7, 22) = 13
                    Case 9
                        FieldState(p, q) = 12
                        FieldState(7, 22) = 13
                    Case 10
                        FieldState(p, q) = 12
                        FieldState(7, 22) = 13
                    Case 11
                        FieldState(p, q) = 12
                        FieldState(7, 22) = 13
                    Case 12
                        FieldState(p, q) = 12
                        FieldState(7, 22) = 13
                End Select
            Next
        Next

        ' Block with first index 15 to 29 and second index 0 to 14, centre (22,7): layout 3 uses
        ' 6/9, layouts 7, 10 and 12 use 12/13, all others 0/3.
        For p As Integer = 15 To 29
            For q As Integer = 0 To 14
                Select Case FieldNumber
                    Case 1
                        FieldState(p, q) = 0
                        FieldState(22, 7) = 3
                    Case 2
                        FieldState(p, q) = 0
                        FieldState(22, 7) = 3
                    Case 3
                        FieldState(p, q) = 6
                        FieldState(22, 7) = 9
                    Case 4
                        FieldState(p, q) = 0
                        FieldState(22, 7) = 3
                    Case 5
                        FieldState(p, q) = 0
                        FieldState(22, 7) = 3
                    Case 6
                        FieldState(p, q) = 0
                        FieldState(22, 7) = 3
                    Case 7
                        FieldState(p, q) = 12
                        FieldState(22, 7) = 13
                    Case 8
                        FieldState(p, q) = 0
                        FieldState(22, 7) = 3
                    Case 9
                        FieldState(p, q) = 0
                        FieldState(22, 7) = 3
                    Case 10
                        FieldState(p, q) = 12
                        FieldState(22, 7) = 13
                    Case 11
                        FieldState(p, q) = 0
                        FieldState(22, 7) = 3
                    Case 12
                        FieldState(p, q) = 12
                        FieldState(22, 7) = 13
                End Select
            Next
        Next

        ' Block (15-29, 15-29), centre (22,22): 0/3 for layouts 1, 3, 6 and 10, 6/9 for layouts 2,
        ' 5 and 8, and 12/13 for layouts 4, 7, 9, 11 and 12.
        For p As Integer = 15 To 29
            For q As Integer = 15 To 29
                Select Case FieldNumber
                    Case 1
                        FieldState(p, q) = 0
                        FieldState(22, 22) = 3
                    Case 2
                        FieldState(p, q) = 6
                        FieldState(22, 22) = 9
                    Case 3
                        FieldState(p, q) = 0
                        FieldState(22, 22) = 3
                    Case 4
                        FieldState(p, q) = 12
                        FieldState(22, 22) = 13
                    Case 5
                        FieldState(p, q) = 6
                        FieldState(22, 22) = 9
                    Case 6
                        FieldState(p, q) = 0
                        FieldState(22, 22) = 3
                    Case 7
                        FieldState(p, q) = 12
                        FieldState(22, 22) = 13
                    Case 8
                        FieldState(p, q) = 6
                        FieldState(22, 22) = 9
                    Case 9
                        FieldState(p, q) = 12
                        FieldState(22, 22) = 13
                    Case 10
                        FieldState(p, q) = 0
                        FieldState(22, 22) = 3
                    Case 11
                        FieldState(p, q) = 12
                        FieldState(22, 22) = 13
                    Case 12
                        FieldState(p, q) = 12
                        FieldState(22, 22) = 13
                End Select
            Next
        Next

        ' Block (30-44, 0-14), centre (37,7): 0/3 for layouts 2, 3, 5 and 8, 6/9 for layouts 1 and
        ' 6, and 12/13 for layouts 4, 7 and 9 to 12.
        For p As Integer = 30 To 44
            For q As Integer = 0 To 14
                Select Case FieldNumber
                    Case 1
                        FieldState(p, q) = 6
                        FieldState(37, 7) = 9
                    Case 2
                        FieldState(p, q) = 0
                        FieldState(37, 7) = 3
                    Case 3
                        FieldState(p, q) = 0
                        FieldState(37, 7) = 3
                    Case 4
                        FieldState(p, q) = 12
                        FieldState(37, 7) = 13
                    Case 5
                        FieldState(p, q) = 0
                        FieldState(37, 7) = 3
                    Case 6
                        FieldState(p, q) = 6
                        FieldState(37, 7) = 9
                    Case 7
                        FieldState(p, q) = 12
                        FieldState(37, 7) = 13
                    Case 8
                        FieldState(p, q) = 0
                        FieldState(37, 7) = 3
                    Case 9
                        FieldState(p, q) = 12
                        FieldState(37, 7) = 13
                    Case 10
                        FieldState(p, q) = 12
                        FieldState(37, 7) = 13
                    Case 11
                        FieldState(p, q) = 12
                        FieldState(37, 7) = 13
                    Case 12
                        FieldState(p, q) = 12
                        FieldState(37, 7) = 13
                End Select
            Next
        Next

        ' Block (30-44, 15-29), centre (37,22): 12/13 only for layouts 7 and 12, 6/9 for all the
        ' rest.
        For p As Integer = 30 To 44
            For q As Integer = 15 To 29
                Select Case FieldNumber
                    Case 1
                        FieldState(p, q) = 6
                        FieldState(37, 22) = 9
                    Case 2
                        FieldState(p, q) = 6
                        FieldState(37, 22) = 9
                    Case 3
                        FieldState(p, q) = 6
                        FieldState(37, 22) = 9
                    Case 4
                        FieldState(p, q) = 6
                        FieldState(37, 22) = 9
                    Case 5
                        FieldState(p, q) = 6
                        FieldState(37, 22) = 9
                    Case 6
                        FieldState(p, q) = 6
                        FieldState(37, 22) = 9
                    Case 7
                        FieldState(p, q) = 12
                        FieldState(37, 22) = 13
                    Case 8
                        FieldState(p, q) = 6
                        FieldState(37, 22) = 9
                    Case 9
                        FieldState(p, q) = 6
                        FieldState(37, 22) = 9
                    Case 10
                        FieldState(p, q) = 6
                        FieldState(37, 22) = 9
                    Case 11
                        FieldState(p, q) = 6
                        FieldState(37, 22) = 9
                    Case 12
                        FieldState(p, q) = 12
                        FieldState(37, 22) = 13
                End Select
            Next
        Next

        ' Block (45-59, 0-14), centre (52,7): 0/3 only for layout 2, 6/9 for layouts 1, 3, 4 and
        ' 7, and 12/13 for layouts 5, 6 and 8 to 12.
        For p As Integer = 45 To 59
            For q As Integer = 0 To 14
                Select Case FieldNumber
                    Case 1
                        FieldState(p, q) = 6
                        FieldState(52, 7) = 9
                    Case 2
                        FieldState(p, q) = 0
                        FieldState(52, 7) = 3
                    Case 3
                        FieldState(p, q) = 6
                        FieldState(52, 7) = 9
                    Case 4
                        FieldState(p, q) = 6
                        FieldState(52, 7) = 9
                    Case 5
                        FieldState(p, q) = 12
                        FieldState(52, 7) = 13
                    Case 6
                        FieldState(p, q) = 12
                        FieldState(52, 7) = 13
                    Case 7
                        FieldState(p, q) = 6
                        FieldState(52, 7) = 9
                    Case 8
                        FieldState(p, q) = 12
                        FieldState(52, 7) = 13
                    Case 9
                        FieldState(p, q) = 12
                        FieldState(52, 7) = 13
                    Case 10
                        FieldState(p, q) = 12
                        FieldState(52, 7) = 13
                    Case 11
                        FieldState(p, q) = 12
                        FieldState(52, 7) = 13
                    Case 12
                        FieldState(p, q) = 12
                        FieldState(52, 7) = 13
                End Select
            Next
        Next

        ' Block (45-59, 15-29), centre (52,22): 0/3 only for layout 3, 12/13 for layouts 6, 8, 10
        ' and 11, and 6/9 for the rest.
        For p As Integer = 45 To 59
            For q As Integer = 15 To 29
                Select Case FieldNumber
                    Case 1
                        FieldState(p, q) = 6
                        FieldState(52, 22) = 9
                    Case 2
                        FieldState(p, q) = 6
                        FieldState(52, 22) = 9
                    Case 3
                        FieldState(p, q) = 0
                        FieldState(52, 22) = 3
                    Case 4
                        FieldState(p, q) = 6
                        FieldState(52, 22) = 9
                    Case 5
                        FieldState(p, q) = 6
                        FieldState(52, 22) = 9
                    Case 6
                        FieldState(p, q) = 12
                        FieldState(52, 22) = 13
                    Case 7
                        FieldState(p, q) = 6
                        FieldState(52, 22) = 9
                    Case 8
                        FieldState(p, q) = 12
                        FieldState(52, 22) = 13
                    Case 9
                        FieldState(p, q) = 6
                        FieldState(52, 22) = 9
                    Case 10
                        FieldState(p, q) = 12
                        FieldState(52, 22) = 13
                    Case 11
                        FieldState(p, q) = 12
                        FieldState(52, 22) = 13
                    Case 12
                        FieldState(p, q) = 6
                        FieldState(52, 22) = 9
                End Select
            Next
        Next

        ' Each Resources slot gets 500 when its block centre is 3 or 9, that is when the block was
        ' filled with 0 or 6, and 0 when it holds 13. The slot index runs over the first-index
        ' bands first and the two second-index bands within each. Layout 1 has centres
        ' 3,3,3,3,9,9,9,9, so all eight slots get 500. Layout 11 leaves only Resources(2) and
        ' Resources(5) at 500.
        Select Case FieldState(7, 7)
            Case 3, 9
                Resources(0) = 500
            Case Else
                Resources(0) = 0
        End Select

        Select Case FieldState(7, 22)
            Case 3, 9
                Resources(1) = 500
            Case Else
                Resources(1) = 0
        End Select

        Select Case FieldState(22, 7)
            Case 3, 9
                Resources(2) = 500
            Case Else
                Resources(2) = 0
        End Select

        Select Case FieldState(22, 22)
            Case 3, 9
                Resources(3) = 500
            Case Else
                Resources(3) = 0
        End Select

        Select Case FieldState(37, 7)
            Case 3, 9
                Resources(4) = 500
            Case Else
                Resources(4) = 0
        End Select

        Select Case FieldState(37, 22)
            Case 3, 9
                Resources(5) = 500
            Case Else
                Resources(5) = 0
        End Select

        Select Case FieldState(52, 7)
            Case 3, 9
                Resources(6) = 500
            Case Else
                Resources(6) = 0
        End Select

        Select Case FieldState(52, 22)
            Case 3, 9
                Resources(7) = 500
            Case Else
                Resources(7) = 0
        End Select

        ' Divider lines are written as adjacent 14/15 pairs. They never touch a block centre
        ' (first index 7, 22, 37 or 52; second index 7 or 22), so the Resources values read above
        ' stay valid. Layouts 4, 7, 9, 11 and 12 get no dividers.
        Select Case FieldNumber
            ' One line pair at first index 29/30 across the whole second dimension, splitting the
            ' field into two halves of 30 by 30.
            Case 1, 6
                For p As Integer = 0 To 29
                    FieldState(29, p) = 14
                    FieldState(30, p) = 15
                Next
            ' One line pair at second index 14/15 along the full first dimension, 0 to 59.
            Case 2
                For p As Integer = 0 To 59
                    FieldState(p, 14) = 14
                    FieldState(p, 15) = 15
                Next
            ' Dividers around every block: the vertical pairs come first, then the horizontal
            ' pairs, which overwrite the crossings. The 14/15 order flips between neighbouring
            ' segments. For example, (29,14) is first set to 15 by the vertical loop and again to
            ' 15 by the horizontal loop, and (29,15) ends as 14.
            Case 3
                For p As Integer = 0 To 14
                    FieldState(14, p) = 14
                    FieldState(15, p) = 15
                Next
                For p As Integer = 0 To 14
                    FieldState(29, p) = 15
                    FieldState(30, p) = 14
                Next
                For p As Integer = 0 To 14
                    FieldState(44, p) = 14
                    FieldState(45, p) = 15
                Next
                ' For the second-index band 15 to 29, the vertical pairs use the opposite order to
                ' the band 0 to 14 at the same first index.
                For p As Integer = 15 To 29
                    FieldState(14, p) = 15
                    FieldState(15, p) = 14
                Next
                For p As Integer = 15 To 29
                    FieldState(29, p) = 14
                    FieldState(30, p) = 15
                Next
                For p As Integer = 15 To 29
                    FieldState(44, p) = 15
                    FieldState(45, p) = 14
                Next
                ' The horizontal pairs also alternate per 15-wide band of the first index, 14/15
                ' then 15/14. Because these loops run last, their values stand wherever they cross
                ' a vertical pair.
                For p As Integer = 0 To 14
                    FieldState(p, 14) = 14
                    FieldState(p, 15) = 15
                Next
                For p As Integer = 15 To 29
                    FieldState(p, 14) = 15
                    FieldState(p, 15) = 14
                Next
                For p As Integer = 30 To 44
                    FieldState(p, 14) = 14
                    FieldState(p, 15) = 15
                Next
                For p As Integer = 45 To 59
                    FieldState(p, 14) = 15
                    FieldState(p, 15) = 14
                Next
            ' Only the middle bands get a divider: first index 15 to 44 at second index 14/15,
            ' leaving the outer bands joined across that line.
            Case 5, 8
                For p As Integer = 15 To 44
                    FieldState(p, 14) = 14
                    FieldState(p, 15) = 15
                Next
            ' A half-length line at first index 29/30 that covers only the second-index band 15 to
            ' 29.
            Case 10
                For p As Integer = 15 To 29
                    FieldState(29, p) = 14
                    FieldState(30, p) = 15
                Next
        End Select

        ' All eight BaseAttribute entries are zeroed first. Zero marks a slot the layout-specific
        ' code below has not fixed yet.
        For p As Integer = 0 To 7
            BaseAttribute(p) = 0
        Next
        ' For ComputerAttributes 2 or 3 nothing below runs, so BaseAttribute stays all zero for
        ' the match.
        If ComputerAttributes = 0 Or ComputerAttributes = 1 Then
            Dim AttributeValue As Single
            ' Randomize reseeds Rnd from the system timer, so each new match draws a different
            ' AttributeValue in the range 0 to just under 1.
            Randomize()
            AttributeValue = Rnd()
            ' A single draw picks one pattern per layout. The If bounds split 0 to 1 into equal
            ' slices, so each pattern is equally likely. Layouts with no case here get all eight
            ' values from the coin flips below.
            Select Case FieldNumber
                ' Layouts 1 and 6 always give entries 4 and 5 one value of 1 and one of 2. A draw
                ' below 0.5 gives entry 4 the 2.
                Case 1, 6
                    If AttributeValue < 1 / 2 Then
                        BaseAttribute(4) = 2
                        BaseAttribute(5) = 1
                    Else
                        BaseAttribute(4) = 1
                        BaseAttribute(5) = 2
                    End If
                ' The six slices cover all six ways to give two of entries 1, 3, 5 and 7 the value
                ' 1 and the other two the value 2. For example, a draw of 0.4 lies in 2/6 to 1/2,
                ' so entries 1, 3, 5 and 7 become 1, 2, 2, 1.
                Case 2
                    If AttributeValue < 1 / 6 Then
                        BaseAttribute(1) = 1
                        BaseAttribute(3) = 1
                        BaseAttribute(5) = 2
                        BaseAttribute(7) = 2
                    End If
                    If AttributeValue >= 1 / 6 And AttributeValue < 2 / 6 Then
                        BaseAttribute(1) = 1
                        BaseAttribute(3) = 2
                        BaseAttribute(5) = 1
                        BaseAttribute(7) = 2
                    End If
                    If AttributeValue >= 2 / 6 And AttributeValue < 1 / 2 Then
                        BaseAttribute(1) = 1
                        BaseAttribute(3) = 2
                        BaseAttribute(5) = 2
                        BaseAttribute(7) = 1
                    End If
                    If AttributeValue >= 1 / 2 And AttributeValue < 4 / 6 Then
                        BaseAttribute(1) = 2
                        BaseAttribute(3) = 1
                        BaseAttribute(5) = 1
                        BaseAttribute(7) = 2
                    End If
                    If AttributeValue >= 4 / 6 And AttributeValue < 5 / 6 Then
                        BaseAttribute(1) = 2
                        BaseAttribute(3) = 1
                        BaseAttribute(5) = 2
                        BaseAttribute(7) = 1
                    End If
                    If AttributeValue >= 5 / 6 Then
                        BaseAttribute(1) = 2
                        BaseAttribute(3) = 2
                        BaseAttribute(5) = 1
                        BaseAttribute(7) = 1
                    End If
                ' Same six-way split over entries 1, 2, 5 and 6. For example, a draw of 0.9 is at
                ' or above 5/6, so entries 1 and 2 become 2 and entries 5 and 6 become 1.
                Case 3
                    If AttributeValue < 1 / 6 Then
                        BaseAttribute(1) = 1
                        BaseAttribute(2) = 1
                        BaseAttribute(5) = 2
                        BaseAttribute(6) = 2
                    End If
                    If AttributeValue >= 1 / 6 And AttributeValue < 2 / 6 Then
                        BaseAttribute(1) = 1
                        BaseAttribute(2) = 2
                        BaseAttribute(5) = 1
                        BaseAttribute(6) = 2
                    End If
                    If AttributeValue >= 2 / 6 And AttributeValue < 3 / 6 Then
                        BaseAttribute(1) = 1
                        BaseAttribute(2) = 2
                        BaseAttribute(5) = 2
                        BaseAttribute(6) = 1
                    End If
                    If AttributeValue >= 3 / 6 And AttributeValue < 4 / 6 Then
                        BaseAttribute(1) = 2
                        BaseAttribute(2) = 1
                        BaseAttribute(5) = 1
                        BaseAttribute(6) = 2
                    End If
                    If AttributeValue >= 4 / 6 And AttributeValue < 5 / 6 Then
                        BaseAttribute(1) = 2
                        BaseAttribute(2) = 1
                        BaseAttribute(5) = 2
                        BaseAttribute(6) = 1
                    End If
                    If AttributeValue >= 5 / 6 Then
                        BaseAttribute(1) = 2
                        BaseAttribute(2) = 2
                        BaseAttribute(5) = 1
                        BaseAttribute(6) = 1
                    End If
                ' Layouts 5 and 8 share this: entries 3 and 5 get one 1 and one 2, with a draw
                ' below 0.5 giving entry 3 the 2.
                Case 5, 8
                    If AttributeValue < 1 / 2 Then
                        BaseAttribute(3) = 2
                        BaseAttribute(5) = 1
                    Else
                        BaseAttribute(3) = 1
                        BaseAttribute(5) = 2
                    End If
                ' Layout 10 fixes only entry 5, always at 1, and leaves the rest to the coin
                ' flips.
                Case 10
                    BaseAttribute(5) = 1
            End Select
            ' Every entry still at 0 gets its own coin flip, 1 or 2 with even odds. After this
            ' loop no entry is 0 on this branch, and entries set above are kept.
            For p As Integer = 0 To 7
                If BaseAttribute(p) = 0 Then
                    Randomize()
                    If Rnd() < 1 / 2 Then
                        BaseAttribute(p) = 1
                    Else
                        BaseAttribute(p) = 2
                    End If
                End If
            Next
        End If

        ' The blue name label is placed after its text is set, so that its right edge sits at 355
        ' * sf.
        FormGame.LabelBluePlayerName.Text = BluePlayerName
        ' BoundsSpecified.Location means only the position changes, and the zero width and height
        ' are ignored. CInt rounds halves to even: with sf 1.5 and width 120, the left edge is
        ' CInt(532.5 - 120) = 412.
        FormGame.LabelBluePlayerName.SetBounds(CInt(355 * sf - FormGame.LabelBluePlayerName.Width), 0, 0, 0, BoundsSpecified.Location)
        FormGame.LabelRedPlayerName.Text = RedPlayerName

        ' The difficulty and attribute labels are shown only in one-player mode and are hidden
        ' otherwise, so a two-player match never shows values left from an earlier game.
        If OnePlayerMode Then
            FormGame.LabelDifficultyLevel.Text = CStr(DifficultyLevel)
            ' ComputerAttributes 0 and 1 choose the Defensive text for the first label and 2 and 3
            ' choose Offensive. Even values choose Cautious for the second label and odd values
            ' choose Courageous. The Language value picks the resource suffix, and a value outside
            ' 0 to 3 leaves the label text unchanged.
            Select Case Language
                Case 0
                    If ComputerAttributes = 0 Or ComputerAttributes = 1 Then FormGame.LabelAttribute1.Text = My.Resources.Defensive0
                    If ComputerAttributes = 2 Or ComputerAttributes = 3 Then FormGame.LabelAttribute1.Text = My.Resources.Offensive0
                    If ComputerAttributes = 0 Or ComputerAttributes = 2 Then FormGame.LabelAttribute2.Text = My.Resources.Cautious0
                    If ComputerAttributes = 1 Or ComputerAttributes = 3 Then FormGame.LabelAttribute2.Text = My.Resources.Courageous0
                Case 1
                    If ComputerAttributes = 0 Or ComputerAttributes = 1 Then FormGame.LabelAttribute1.Text = My.Resources.Defensive1
                    If ComputerAttributes = 2 Or ComputerAttributes = 3 Then FormGame.LabelAttribute1.Text = My.Resources.Offensive1
                    If ComputerAttributes = 0 Or ComputerAttributes = 2 Then FormGame.LabelAttribute2.Text = My.Resources.Cautious1
                    If ComputerAttributes = 1 Or ComputerAttributes = 3 Then FormGame.LabelAttribute2.Text = My.Resources.Courageous1
                Case 2
                    If ComputerAttributes = 0 Or ComputerAttributes = 1 Then FormGame.LabelAttribute1.Text = My.Resources.Defensive2
                    If ComputerAttributes = 2 Or ComputerAttributes = 3 Then FormGame.LabelAttribute1.Text = My.Resources.Offensive2
                    If ComputerAttributes = 0 Or ComputerAttributes = 2 Then FormGame.LabelAttribute2.Text = My.Resources.Cautious2
                    If ComputerAttributes = 1 Or ComputerAttributes = 3 Then FormGame.LabelAttribute2.Text = My.Resources.Courageous2
                Case 3
                    If ComputerAttributes = 0 Or ComputerAttributes = 1 Then FormGame.LabelAttribute1.Text = My.Resources.Defensive3
                    If ComputerAttributes = 2 Or ComputerAttributes = 3 Then FormGame.LabelAttribute1.Text = My.Resources.Offensive3
                    If ComputerAttributes = 0 Or ComputerAttributes = 2 Then FormGame.LabelAttribute2.Text = My.Resources.Cautious3
                    If ComputerAttributes = 1 Or ComputerAttributes = 3 Then FormGame.LabelAttribute2.Text = My.Resources.Courageous3
            End Select
            FormGame.LabelDifficultyLevel.Show()
            FormGame.LabelAttribute1.Show()
            FormGame.LabelAttribute2.Show()
        Else
            FormGame.LabelDifficultyLevel.Hide()
            FormGame.LabelAttribute1.Hide()
            FormGame.LabelAttribute2.Hide()
        End If

        ' The round counter and turn flag are set before RefreshStatus and CheckForActions, so
        ' both calls run with round 1 and blue to move on the board built above.
        GameRound = 1
        BlueTurn = True
        RefreshStatus()
        CheckForActions()

        ' With FirstRun the help label is shown and the help button image is set to HelpOn.
        ' Otherwise only the image switches to HelpOff, and the label's visibility is left as it
        ' was.
        If FirstRun Then
            FormGame.LabelHelp.Show()
            FormGame.PictureBoxHelp.Image = My.Resources.HelpOn
        Else
            FormGame.PictureBoxHelp.Image = My.Resources.HelpOff
        End If

        ' The round text hard-codes 1 to match GameRound. The help text joins the turn, goal,
        ' action and finish lines with vbCrLf, and only the placement of BluePlayerName differs by
        ' language.
        Select Case Language
            Case 0
                FormGame.LabelRound.Text = My.Resources.Round0 + " " + CStr(1)
                ' Language 0 wraps the name between two turn fragments instead of appending it.
                FormGame.LabelHelp.Text = My.Resources.Turn0_1 + " " + BluePlayerName + My.Resources.Turn0_2 + vbCrLf + My.Resources.Goal0 + vbCrLf + My.Resources.Act0 + vbCrLf + My.Resources.Finish0
            Case 1
                FormGame.LabelRound.Text = My.Resources.Round1 + " " + CStr(1)
                ' Language 1 puts the player name before the turn text.
                FormGame.LabelHelp.Text = BluePlayerName + " " + My.Resources.Turn1 + vbCrLf + My.Resources.Goal1 + vbCrLf + My.Resources.Act1 + vbCrLf + My.Resources.Finish1
            Case 2
                FormGame.LabelRound.Text = My.Resources.Round2 + " " + CStr(1)
                ' Languages 2 and 3 append the name after the turn text and end it with a period.
                FormGame.LabelHelp.Text = My.Resources.Turn2 + " " + BluePlayerName + "." + vbCrLf + My.Resources.Goal2 + vbCrLf + My.Resources.Act2 + vbCrLf + My.Resources.Finish2
            Case 3
                FormGame.LabelRound.Text = My.Resources.Round3 + " " + CStr(1)
                FormGame.LabelHelp.Text = My.Resources.Turn3 + " " + BluePlayerName + "." + vbCrLf + My.Resources.Goal3 + vbCrLf + My.Resources.Act3 + vbCrLf + My.Resources.Finish3
        End Select

        ' Drawing comes last, after FieldState, the counters and the labels are all set, so the
        ' first frame shows the new match.
        DrawGameField()

    End Sub

End Module
