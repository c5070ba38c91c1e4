' Renders board cells and adds per-turn resources for a board of at least 60 by 30 cells held in
' shared module state (FieldState, ActionsLeft, Energy, Resources). DrawField picks one cell's
' picture from its state code, whether the side whose turn it is can still act with it, and
' whether its energy is zero. AllocateResources splits the board into eight 15 by 15 blocks,
' counts the cells in each block that belong to the same group as that block's centre cell, and
' adds a squared and scaled amount to the matching Resources entry. Resources accumulate across
' calls, while the counts start from zero each time.
Partial Module script
    ''' <summary>
    ''' Col and Row are untyped, so they are Object, and the arrays are indexed through late
    ''' binding; both must be within the bounds of FieldState, ActionsLeft, Energy and Field.
    ''' </summary>
    Public Sub DrawField(ByVal Col, ByVal Row)
        'Sub that draws field cells
        Dim Ours As Boolean = True
        ' Starts at 0, so a cell keeps 0 unless it has actions left and its state belongs to the
        ' side whose turn it is.
        Dim ActionsSymbol As Integer
        ' Ours is always True here, so the second branch is effectively Case True, and the two
        ' branches cover both values of BlueTurn.
        Select Case BlueTurn
            Case False
                If ActionsLeft(Col, Row) > 0 Then
                    ' When BlueTurn is False, only cells in states 7 to 11, 18 or 19 can get the
                    ' actions marker; other states leave ActionsSymbol at 0 even if ActionsLeft is
                    ' positive.
                    If FieldState(Col, Row) = 7 Or FieldState(Col, Row) = 8 Or FieldState(Col, Row) = 9 Or FieldState(Col, Row) = 10 Or FieldState(Col, Row) = 11 Or FieldState(Col, Row) = 18 Or FieldState(Col, Row) = 19 Then
                        ActionsSymbol = 1
                    End If
                Else
                    ActionsSymbol = 0
                End If



            Case Ours
                If ActionsLeft(Col, Row) > 0 Then
                    ' When BlueTurn is True, the marker applies to states 1 to 5, 16 or 17
                    ' instead.
                    If FieldState(Col, Row) = 1 Or FieldState(Col, Row) = 2 Or FieldState(Col, Row) = 3 Or FieldState(Col, Row) = 4 Or FieldState(Col, Row) = 5 Or FieldState(Col, Row) = 16 Or FieldState(Col, Row) = 17 Then
                        ActionsSymbol = 1
                    End If
                Else
                    ActionsSymbol = 0
                End If
        End Select
        ' StateSymbol is indexed by state code and by 0 or 1 for the marker, giving the default
        ' picture before any energy override.
        Field(Col, Row).image = StateSymbol(FieldState(Col, Row), ActionsSymbol)
        ' Only states 1, 2, 7, 8, 16 and 18 have a zero-energy picture; for these it replaces the
        ' StateSymbol picture whatever the marker was, and every other state keeps the picture set
        ' above.
        Select Case FieldState(Col, Row)
            Case 1 'enabling state1 icon
                If Energy(Col, Row) = 0 Then
                    Field(Col, Row).image = My.Resources.State1e
                End If
            Case 2
                If Energy(Col, Row) = 0 Then
                    Field(Col, Row).image = My.Resources.State2e
                End If
            Case 7
                If Energy(Col, Row) = 0 Then
                    Field(Col, Row).image = My.Resources.State7e
                End If
            Case 8
                If Energy(Col, Row) = 0 Then
                    Field(Col, Row).image = My.Resources.State8e
                End If
            Case 16
                If Energy(Col, Row) = 0 Then
                    Field(Col, Row).image = My.Resources.State16e
                End If
            Case 18
                If Energy(Col, Row) = 0 Then
                    Field(Col, Row).image = My.Resources.State18e
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Each 15 by 15 block has its centre at column 7, 22, 37 or 52 and row 7 or 22, and its result
    ''' goes to index 2 times the column block plus the row block; for example, cells at columns 30
    ''' to 44 and rows 15 to 29 use centre (37, 22) and index 5.
    ''' </summary>
    Public Sub AllocateResources()
        ' Eight entries, indexes 0 to 7, one per block, freshly zeroed on each call.
        Dim Power(7) As Integer
        Dim i As Integer
        Dim y As Integer
        '---immediate actions count---
        For i = 0 To 59
            ' The eight range tests below split columns 0 to 59 and rows 0 to 29 into disjoint
            ' blocks, so each cell is counted in at most one block.
            For y = 0 To 29
                If i >= 0 And i <= 14 And y >= 0 And y <= 14 Then
                    Select Case FieldState(i, y)
                        ' A cell in the set 0, 1, 2, 14, 16 counts only when the block centre is
                        ' 3, 4, 5 or 17; a cell in 6, 7, 8, 15, 18 counts only when the centre is
                        ' 9, 10, 11 or 19. The centre cell's own state is in neither cell set, so
                        ' it never counts itself, and a block holds at most 224 countable cells.
                        Case 0, 1, 2, 14, 16
                            If FieldState(7, 7) = 3 Or FieldState(7, 7) = 4 Or FieldState(7, 7) = 5 Or FieldState(7, 7) = 17 Then
                                Power(0) += 1
                            End If
                        Case 6, 7, 8, 15, 18
                            If FieldState(7, 7) = 9 Or FieldState(7, 7) = 10 Or FieldState(7, 7) = 11 Or FieldState(7, 7) = 19 Then
                                Power(0) += 1
                            End If
                        Case Else
                    End Select
                End If
                ' Same test for the lower-left block, centre (7, 22), index 1.
                If i >= 0 And i <= 14 And y >= 15 And y <= 29 Then
                    Select Case FieldState(i, y)
                        Case 0, 1, 2, 14, 16
                            If FieldState(7, 22) = 3 Or FieldState(7, 22) = 4 Or FieldState(7, 22) = 5 Or FieldState(7, 22) = 17 Then
                                Power(1) += 1
                            End If
                        Case 6, 7, 8, 15, 18
                            If FieldState(7, 22) = 9 Or FieldState(7, 22) = 10 Or FieldState(7, 22) = 11 Or FieldState(7, 22) = 19 Then
                                Power(1) += 1
                            End If
                        Case Else
                    End Select
                End If
                If i >= 15 And i <= 29 And y >= 0 And y <= 14 Then
                    Select Case FieldState(i, y)
                        Case 0, 1, 2, 14, 16
                            If FieldState(22, 7) = 3 Or FieldState(22, 7) = 4 Or FieldState(22, 7) = 5 Or FieldState(22, 7) = 17 Then
                                Power(2) += 1
                            End If
                        Case 6, 7, 8, 15, 18
                            If FieldState(22, 7) = 9 Or FieldState(22, 7) = 10 Or FieldState(22, 7) = 11 Or FieldState(22, 7) = 19 Then
                                Power(2) += 1
                            End If
                        Case Else
                    End Select
                End If
                If i >= 15 And i <= 29 And y >= 15 And y <= 29 Then
                    Select Case FieldState(i, y)
                        Case 0, 1, 2, 14, 16
                            If FieldState(22, 22) = 3 Or FieldState(22, 22) = 4 Or FieldState(22, 22) = 5 Or FieldState(22, 22) = 17 Then
                                Power(3) += 1
                            End If
                        Case 6, 7, 8, 15, 18
                            If FieldState(22, 22) = 9 Or FieldState(22, 22) = 10 Or FieldState(22, 22) = 11 Or FieldState(22, 22) = 19 Then
                                Power(3) += 1
                            End If
                        Case Else
                    End Select
                End If
                ' Columns 30 to 44 form the third column of blocks, with centres at column 37.
                If i >= 30 And i <= 44 And y >= 0 And y <= 14 Then
                    Select Case FieldState(i, y)
                        Case 0, 1, 2, 14, 16
                            If FieldState(37, 7) = 3 Or FieldState(37, 7) = 4 Or FieldState(37, 7) = 5 Or FieldState(37, 7) = 17 Then
                                Power(4) += 1
                            End If
                        Case 6, 7, 8, 15, 18
                            If FieldState(37, 7) = 9 Or FieldState(37, 7) = 10 Or FieldState(37, 7) = 11 Or FieldState(37, 7) = 19 Then
                                Power(4) += 1
                            End If
                        Case Else
                    End Select
                End If
                If i >= 30 And i <= 44 And y >= 15 And y <= 29 Then
                    Select Case FieldState(i, y)
                        Case 0, 1, 2, 14, 16
                            If FieldState(37, 22) = 3 Or FieldState(37, 22) = 4 Or FieldState(37, 22) = 5 Or FieldState(37, 22) = 17 Then
                                Power(5) += 1
                            End If
                        Case 6, 7, 8, 15, 18
                            If FieldState(37, 22) = 9 Or FieldState(37, 22) = 10 Or FieldState(37, 22) = 11 Or FieldState(37, 22) = 19 Then
                                Power(5) += 1
                            End If
                        Case Else
                    End Select
                End If
                ' The last column of blocks, columns 45 to 59, uses centres at column 52 and
                ' indexes 6 and 7.
                If i >= 45 And i <= 59 And y >= 0 And y <= 14 Then
                    Select Case FieldState(i, y)
                        Case 0, 1, 2, 14, 16
                            If FieldState(52, 7) = 3 Or FieldState(52, 7) = 4 Or FieldState(52, 7) = 5 Or FieldState(52, 7) = 17 Then
                                Power(6) += 1
                            End If
                        Case 6, 7, 8, 15, 18
                            If FieldState(52, 7) = 9 Or FieldState(52, 7) = 10 Or FieldState(52, 7) = 11 Or FieldState(52, 7) = 19 Then
                                Power(6) += 1
                            End If
                        Case Else
                    End Select
                End If
                If i >= 45 And i <= 59 And y >= 15 And y <= 29 Then
                    Select Case FieldState(i, y)
                        Case 0, 1, 2, 14, 16
                            If FieldState(52, 22) = 3 Or FieldState(52, 22) = 4 Or FieldState(52, 22) = 5 Or FieldState(52, 22) = 17 Then
                                Power(7) += 1
                            End If
                        Case 6, 7, 8, 15, 18
                            If FieldState(52, 22) = 9 Or FieldState(52, 22) = 10 Or FieldState(52, 22) = 11 Or FieldState(52, 22) = 19 Then
                                Power(7) += 1
                            End If
                        Case Else
                    End Select
                End If
            Next
        Next
        '---end immediate actions count---

        '---resource adding---
        If OnePlayerMode = True Then
            '-one player mode-
            If FieldState(7, 7) = 9 Or FieldState(7, 7) = 10 Or FieldState(7, 7) = 11 Or FieldState(7, 7) = 19 Then
                ' Blocks whose centre is 9, 10, 11 or 19 get a bonus factor of 1 +
                ' (DifficultyLevel - 1) / 10, using floating division; level 1 gives 1.0 and level
                ' 5 gives 1.4, so 224 cells at level 5 add 140 instead of 100.
                Resources(0) += ((1 + ((DifficultyLevel - 1) / 10)) * Power(0) ^ 2) / 501.76
            Else
                ' The gain grows with the square of the count: all 224 cells gives 224^2 = 50176
                ' and 50176 / 501.76 = 100, while 112 cells gives 12544 / 501.76 = 25, only a
                ' quarter as much.
                Resources(0) += (Power(0) ^ 2) / 501.76
            End If
            If FieldState(7, 22) = 9 Or FieldState(7, 22) = 10 Or FieldState(7, 22) = 11 Or FieldState(7, 22) = 19 Then
                Resources(1) += ((1 + ((DifficultyLevel - 1) / 10)) * Power(1) ^ 2) / 501.76
            Else
                Resources(1) += (Power(1) ^ 2) / 501.76
            End If
            If FieldState(22, 7) = 9 Or FieldState(22, 7) = 10 Or FieldState(22, 7) = 11 Or FieldState(22, 7) = 19 Then
                Resources(2) += ((1 + ((DifficultyLevel - 1) / 10)) * Power(2) ^ 2) / 501.76
            Else
                Resources(2) += (Power(2) ^ 2) / 501.76
            End If
            If FieldState(22, 22) = 9 Or FieldState(22, 22) = 10 Or FieldState(22, 22) = 11 Or FieldState(22, 22) = 19 Then
                Resources(3) += ((1 + ((DifficultyLevel - 1) / 10)) * Power(3) ^ 2) / 501.76
            Else
                Resources(3) += (Power(3) ^ 2) / 501.76
            End If
            If FieldState(37, 7) = 9 Or FieldState(37, 7) = 10 Or FieldState(37, 7) = 11 Or FieldState(37, 7) = 19 Then
                Resources(4) += ((1 + ((DifficultyLevel - 1) / 10)) * Power(4) ^ 2) / 501.76
            Else
                Resources(4) += (Power(4) ^ 2) / 501.76
            End If
            If FieldState(37, 22) = 9 Or FieldState(37, 22) = 10 Or FieldState(37, 22) = 11 Or FieldState(37, 22) = 19 Then
                Resources(5) += ((1 + ((DifficultyLevel - 1) / 10)) * Power(5) ^ 2) / 501.76
            Else
                Resources(5) += (Power(5) ^ 2) / 501.76
            End If
            If FieldState(52, 7) = 9 Or FieldState(52, 7) = 10 Or FieldState(52, 7) = 11 Or FieldState(52, 7) = 19 Then
                Resources(6) += ((1 + ((DifficultyLevel - 1) / 10)) * Power(6) ^ 2) / 501.76
            Else
                Resources(6) += (Power(6) ^ 2) / 501.76
            End If
            If FieldState(52, 22) = 9 Or FieldState(52, 22) = 10 Or FieldState(52, 22) = 11 Or FieldState(52, 22) = 19 Then
                Resources(7) += ((1 + ((DifficultyLevel - 1) / 10)) * Power(7) ^ 2) / 501.76
            Else
                Resources(7) += (Power(7) ^ 2) / 501.76
            End If
        Else
            '-two player mode-
            For i = 0 To 7
                ' In two-player mode no block gets the difficulty factor, so both sides use the
                ' same squared formula.
                Resources(i) += (Power(i) ^ 2) / 501.76
            Next
        End If
        '---end resource adding---
    End Sub
End Module
