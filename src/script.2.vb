' Marks, for the unit at Col and Row, straight 11-cell lines on the board in PointOfDefense, and
' flags up to two cells on each line in PointOfDefenseToGo. BuildDefenseLines first clears both
' grids, then visits eight key cells at columns 7, 22, 37 and 52 of rows 7 and 22. A key cell
' qualifies when its FieldState is 9, 10, 11 or 19. Each neighbouring key cell in the same row or
' column whose FieldState is 3, 4, 5 or 17 then yields a line on the qualifying cell's side of the
' gap between them, but only when UnitClass(Col, Row) is 4. Nothing is returned, and later code
' reads both grids, which hold only the latest call's result.
Partial Module script
    ''' <summary>
    ''' Col and Row are declared without a type and serve only to read UnitClass(Col, Row), so they
    ''' must be valid indexes into that array. When that value is not 4, no Select Case below has a
    ''' matching Case, and everything the reset cleared stays False. The eight key-cell blocks only
    ''' ever set flags to True, so their order does not change the outcome. One call can flag
    ''' several lines when several key-cell pairs qualify.
    ''' </summary>
    Public Sub BuildDefenseLines(Col, Row)
        ' Under VB.NET rules the trailing As Integer types all three names. CntX and CntY drive
        ' the reset, and Cnt is reused as the moving coordinate of every line loop.
        Dim Cnt, CntX, CntY As Integer

        ' The reset covers columns 0 to 59 and rows 0 to 29, a range that holds every coordinate
        ' written later (columns up to 57, rows up to 27). The rest of the method never writes
        ' False, so without this step, flags from an earlier call would carry over into this one.
        For CntX = 0 To 59
            For CntY = 0 To 29
                PointOfDefense(CntX, CntY) = False
                PointOfDefenseToGo(CntX, CntY) = False
            Next
        Next

        '城1
        If FieldState(7, 7) = 9 Or FieldState(7, 7) = 10 Or FieldState(7, 7) = 11 Or FieldState(7, 7) = 19 Then

            '南北
            If FieldState(7, 22) = 3 Or FieldState(7, 22) = 4 Or FieldState(7, 22) = 5 Or FieldState(7, 22) = 17 Then
                ' Runs when key cell (7,7) has FieldState 9, 10, 11 or 19 and key cell (7,22) in
                ' its column has 3, 4, 5 or 17. The gap between rows 7 and 22 is split between
                ' rows 14 and 15. This block uses row 14, on the side of (7,7), while the block
                ' for (7,22) uses row 15. The two FieldState sets share no value, so at most one
                ' of those two blocks can fire for this pair in one call.
                Select Case UnitClass(Col, Row)

                    Case 4
                        ' Columns 2 to 12 run from 7 minus 5 to 7 plus 5, which gives the 11
                        ' columns centred on the key cell's column.
                        For Cnt = 2 To 12
                            PointOfDefense(Cnt, 14) = True
                        Next

                        ' The centre cell (7,14) is tried first. If its UnitClass is not 4, it
                        ' becomes the only flagged target of this line and the outward search is
                        ' skipped.
                        If UnitClass(7, 14) <> 4 Then
                            PointOfDefenseToGo(7, 14) = True
                        Else
                            ' With the centre at UnitClass 4, the chain walks outward through
                            ' distances 1 to 5. At each distance it tests the lower column before
                            ' the higher one, and the first branch that matches ends the chain, so
                            ' no farther cell is flagged once a nearer one is free.
                            If UnitClass(6, 14) <> 4 Then
                                PointOfDefenseToGo(6, 14) = True
                                ' A free lower cell also lets the higher cell at the same distance
                                ' be flagged, which gives two targets. Example: (7,14) is at 4
                                ' while (6,14) and (8,14) are not, so both (6,14) and (8,14) are
                                ' flagged.
                                If UnitClass(8, 14) <> 4 Then PointOfDefenseToGo(8, 14) = True
                            ElseIf UnitClass(8, 14) <> 4 Then
                                ' Reached only when (6,14) has UnitClass 4. Example: (7,14) and
                                ' (6,14) are at 4 but (8,14) is at another value, so (8,14) is
                                ' flagged alone and distance 2 is never examined.
                                PointOfDefenseToGo(8, 14) = True
                            ElseIf UnitClass(5, 14) <> 4 Then
                                PointOfDefenseToGo(5, 14) = True
                                If UnitClass(9, 14) <> 4 Then PointOfDefenseToGo(9, 14) = True
                            ElseIf UnitClass(9, 14) <> 4 Then
                                PointOfDefenseToGo(9, 14) = True
                            ElseIf UnitClass(4, 14) <> 4 Then
                                PointOfDefenseToGo(4, 14) = True
                                If UnitClass(10, 14) <> 4 Then PointOfDefenseToGo(10, 14) = True
                            ElseIf UnitClass(10, 14) <> 4 Then
                                PointOfDefenseToGo(10, 14) = True
                            ElseIf UnitClass(3, 14) <> 4 Then
                                PointOfDefenseToGo(3, 14) = True
                                If UnitClass(11, 14) <> 4 Then PointOfDefenseToGo(11, 14) = True
                            ElseIf UnitClass(11, 14) <> 4 Then
                                PointOfDefenseToGo(11, 14) = True
                            ElseIf UnitClass(2, 14) <> 4 Then
                                PointOfDefenseToGo(2, 14) = True
                                If UnitClass(12, 14) <> 4 Then PointOfDefenseToGo(12, 14) = True
                            ElseIf UnitClass(12, 14) <> 4 Then
                                ' When all 11 cells from (2,14) to (12,14) have UnitClass 4, no
                                ' branch matches. The line stays set in PointOfDefense but gets no
                                ' target.
                                PointOfDefenseToGo(12, 14) = True
                            End If
                        End If

                End Select
            End If

            '東西
            If FieldState(22, 7) = 3 Or FieldState(22, 7) = 4 Or FieldState(22, 7) = 5 Or FieldState(22, 7) = 17 Then
                ' The same rule applies to key cell (22,7) in the row of (7,7). The gap between
                ' columns 7 and 22 is split between columns 14 and 15, and this block uses column
                ' 14, so the line runs along a column and the target search moves through rows.
                ' Row and column lines never share a cell: row 14 here spans columns 2 to 12, and
                ' column 14 spans rows 2 to 12.
                Select Case UnitClass(Col, Row)

                    Case 4
                        ' Rows 2 to 12 are the 11 rows centred on row 7.
                        For Cnt = 2 To 12
                            PointOfDefense(14, Cnt) = True
                        Next

                        ' The centre of this line is (14,7), and a free centre is flagged alone.
                        If UnitClass(14, 7) <> 4 Then
                            PointOfDefenseToGo(14, 7) = True
                        Else
                            If UnitClass(14, 6) <> 4 Then
                                PointOfDefenseToGo(14, 6) = True
                                ' Example: (14,7) is at 4, (14,6) is not, and (14,8) is at 4. Only
                                ' (14,6) is flagged, because this test on (14,8) fails and the
                                ' rest of the ElseIf chain has already been skipped.
                                If UnitClass(14, 8) <> 4 Then PointOfDefenseToGo(14, 8) = True
                            ElseIf UnitClass(14, 8) <> 4 Then
                                PointOfDefenseToGo(14, 8) = True
                            ElseIf UnitClass(14, 5) <> 4 Then
                                PointOfDefenseToGo(14, 5) = True
                                ' Reached once distance 1 is fully at UnitClass 4. Example:
                                ' (14,6), (14,7) and (14,8) are all at 4 while (14,5) and (14,9)
                                ' are both free, so the pair (14,5) and (14,9) is flagged.
                                If UnitClass(14, 9) <> 4 Then PointOfDefenseToGo(14, 9) = True
                            ElseIf UnitClass(14, 9) <> 4 Then
                                PointOfDefenseToGo(14, 9) = True
                            ElseIf UnitClass(14, 4) <> 4 Then
                                PointOfDefenseToGo(14, 4) = True
                                If UnitClass(14, 10) <> 4 Then PointOfDefenseToGo(14, 10) = True
                            ElseIf UnitClass(14, 10) <> 4 Then
                                PointOfDefenseToGo(14, 10) = True
                            ElseIf UnitClass(14, 3) <> 4 Then
                                PointOfDefenseToGo(14, 3) = True
                                If UnitClass(14, 11) <> 4 Then PointOfDefenseToGo(14, 11) = True
                            ElseIf UnitClass(14, 11) <> 4 Then
                                PointOfDefenseToGo(14, 11) = True
                            ElseIf UnitClass(14, 2) <> 4 Then
                                PointOfDefenseToGo(14, 2) = True
                                If UnitClass(14, 12) <> 4 Then PointOfDefenseToGo(14, 12) = True
                            ElseIf UnitClass(14, 12) <> 4 Then
                                ' This is the last cell tested. It is reached only when rows 2 to
                                ' 11 of column 14 all have UnitClass 4, and then (14,12) is the
                                ' only possible target.
                                PointOfDefenseToGo(14, 12) = True
                            End If
                        End If

                End Select
            End If

        End If


        '城2
        If FieldState(7, 22) = 9 Or FieldState(7, 22) = 10 Or FieldState(7, 22) = 11 Or FieldState(7, 22) = 19 Then

            '南北
            If FieldState(7, 7) = 3 Or FieldState(7, 7) = 4 Or FieldState(7, 7) = 5 Or FieldState(7, 7) = 17 Then
                ' Runs when key cell (7,22) qualifies and (7,7) in its column holds 3, 4, 5 or 17.
                ' The line is row 15, right next to row 14, which the block for (7,7) would use.
                ' Each key cell therefore keeps its own line on its side of the shared gap, and
                ' the two lines never coincide.
                Select Case UnitClass(Col, Row)

                    Case 4
                        ' These are the same 11 columns, 2 to 12, as the line for (7,7), moved to
                        ' row 15.
                        For Cnt = 2 To 12
                            PointOfDefense(Cnt, 15) = True
                        Next

                        ' The centre (7,15) is the first choice.
                        If UnitClass(7, 15) <> 4 Then
                            PointOfDefenseToGo(7, 15) = True
                        Else
                            If UnitClass(6, 15) <> 4 Then
                                PointOfDefenseToGo(6, 15) = True
                                ' Example: (7,15) is at 4 while (6,15) and (8,15) are not, so both
                                ' (6,15) and (8,15) are flagged. If (8,15) were at 4, only (6,15)
                                ' would be flagged.
                                If UnitClass(8, 15) <> 4 Then PointOfDefenseToGo(8, 15) = True
                            ElseIf UnitClass(8, 15) <> 4 Then
                                ' Here the higher side at distance 1 is flagged alone. Control
                                ' gets here only when (6,15) has UnitClass 4.
                                PointOfDefenseToGo(8, 15) = True
                            ElseIf UnitClass(5, 15) <> 4 Then
                                PointOfDefenseToGo(5, 15) = True
                                If UnitClass(9, 15) <> 4 Then PointOfDefenseToGo(9, 15) = True
                            ElseIf UnitClass(9, 15) <> 4 Then
                                PointOfDefenseToGo(9, 15) = True
                            ElseIf UnitClass(4, 15) <> 4 Then
                                PointOfDefenseToGo(4, 15) = True
                                If UnitClass(10, 15) <> 4 Then PointOfDefenseToGo(10, 15) = True
                            ElseIf UnitClass(10, 15) <> 4 Then
                                PointOfDefenseToGo(10, 15) = True
                            ElseIf UnitClass(3, 15) <> 4 Then
                                PointOfDefenseToGo(3, 15) = True
                                If UnitClass(11, 15) <> 4 Then PointOfDefenseToGo(11, 15) = True
                            ElseIf UnitClass(11, 15) <> 4 Then
                                PointOfDefenseToGo(11, 15) = True
                            ElseIf UnitClass(2, 15) <> 4 Then
                                PointOfDefenseToGo(2, 15) = True
                                If UnitClass(12, 15) <> 4 Then PointOfDefenseToGo(12, 15) = True
                            ElseIf UnitClass(12, 15) <> 4 Then
                                PointOfDefenseToGo(12, 15) = True
                            End If
                        End If

                End Select
            End If

            '東西
            If FieldState(22, 22) = 3 Or FieldState(22, 22) = 4 Or FieldState(22, 22) = 5 Or FieldState(22, 22) = 17 Then
                ' Runs for key cell (7,22) with (22,22) in its row. The gap between columns 7 and
                ' 22 again goes to column 14, but this time over rows 17 to 27 around row 22. This
                ' line cannot overlap column 14 rows 2 to 12 from the block for (7,7), because
                ' their row ranges are disjoint.
                Select Case UnitClass(Col, Row)

                    Case 4
                        ' Rows 17 to 27 run from 22 minus 5 to 22 plus 5.
                        For Cnt = 17 To 27
                            PointOfDefense(14, Cnt) = True
                        Next

                        ' The centre (14,22) is tried first, as in every block.
                        If UnitClass(14, 22) <> 4 Then
                            PointOfDefenseToGo(14, 22) = True
                        Else
                            If UnitClass(14, 21) <> 4 Then
                                PointOfDefenseToGo(14, 21) = True
                                If UnitClass(14, 23) <> 4 Then PointOfDefenseToGo(14, 23) = True
                            ElseIf UnitClass(14, 23) <> 4 Then
                                PointOfDefenseToGo(14, 23) = True
                            ElseIf UnitClass(14, 20) <> 4 Then
                                ' Example: (14,22), (14,21) and (14,23) are all at 4 while (14,20)
                                ' is free. (14,20) is flagged, and (14,24) is flagged as well when
                                ' its UnitClass is not 4.
                                PointOfDefenseToGo(14, 20) = True
                                If UnitClass(14, 24) <> 4 Then PointOfDefenseToGo(14, 24) = True
                            ElseIf UnitClass(14, 24) <> 4 Then
                                PointOfDefenseToGo(14, 24) = True
                            ElseIf UnitClass(14, 19) <> 4 Then
                                PointOfDefenseToGo(14, 19) = True
                                If UnitClass(14, 25) <> 4 Then PointOfDefenseToGo(14, 25) = True
                            ElseIf UnitClass(14, 25) <> 4 Then
                                PointOfDefenseToGo(14, 25) = True
                            ElseIf UnitClass(14, 18) <> 4 Then
                                PointOfDefenseToGo(14, 18) = True
                                If UnitClass(14, 26) <> 4 Then PointOfDefenseToGo(14, 26) = True
                            ElseIf UnitClass(14, 26) <> 4 Then
                                PointOfDefenseToGo(14, 26) = True
                            ElseIf UnitClass(14, 17) <> 4 Then
                                PointOfDefenseToGo(14, 17) = True
                                If UnitClass(14, 27) <> 4 Then PointOfDefenseToGo(14, 27) = True
                            ElseIf UnitClass(14, 27) <> 4 Then
                                ' Reached only when every cell from (14,17) to (14,26) is at
                                ' UnitClass 4. Otherwise an earlier branch has already made the
                                ' choice.
                                PointOfDefenseToGo(14, 27) = True
                            End If
                        End If

                End Select
            End If

        End If

        '城3
        If FieldState(22, 7) = 9 Or FieldState(22, 7) = 10 Or FieldState(22, 7) = 11 Or FieldState(22, 7) = 19 Then

            '南北
            If FieldState(7, 7) = 3 Or FieldState(7, 7) = 4 Or FieldState(7, 7) = 5 Or FieldState(7, 7) = 17 Then
                ' Runs for key cell (22,7) with (7,7) in its row. The line is column 15, on the
                ' side of (22,7) in the 7-to-22 gap, facing column 14, which the block for (7,7)
                ' uses. Rows 2 to 12 are centred on row 7.
                Select Case UnitClass(Col, Row)

                    Case 4
                        For Cnt = 2 To 12
                            PointOfDefense(15, Cnt) = True
                        Next

                        ' The centre (15,7) is flagged alone when its UnitClass is not 4.
                        If UnitClass(15, 7) <> 4 Then
                            PointOfDefenseToGo(15, 7) = True
                        Else
                            If UnitClass(15, 6) <> 4 Then
                                PointOfDefenseToGo(15, 6) = True
                                ' Example: (15,7) is at 4 and both (15,6) and (15,8) are free,
                                ' which gives two targets. If (15,6) were at 4 instead, the next
                                ' ElseIf would flag (15,8) alone.
                                If UnitClass(15, 8) <> 4 Then PointOfDefenseToGo(15, 8) = True
                            ElseIf UnitClass(15, 8) <> 4 Then
                                PointOfDefenseToGo(15, 8) = True
                            ElseIf UnitClass(15, 5) <> 4 Then
                                PointOfDefenseToGo(15, 5) = True
                                If UnitClass(15, 9) <> 4 Then PointOfDefenseToGo(15, 9) = True
                            ElseIf UnitClass(15, 9) <> 4 Then
                                PointOfDefenseToGo(15, 9) = True
                            ElseIf UnitClass(15, 4) <> 4 Then
                                PointOfDefenseToGo(15, 4) = True
                                If UnitClass(15, 10) <> 4 Then PointOfDefenseToGo(15, 10) = True
                            ElseIf UnitClass(15, 10) <> 4 Then
                                PointOfDefenseToGo(15, 10) = True
                            ElseIf UnitClass(15, 3) <> 4 Then
                                PointOfDefenseToGo(15, 3) = True
                                If UnitClass(15, 11) <> 4 Then PointOfDefenseToGo(15, 11) = True
                            ElseIf UnitClass(15, 11) <> 4 Then
                                PointOfDefenseToGo(15, 11) = True
                            ElseIf UnitClass(15, 2) <> 4 Then
                                PointOfDefenseToGo(15, 2) = True
                                If UnitClass(15, 12) <> 4 Then PointOfDefenseToGo(15, 12) = True
                            ElseIf UnitClass(15, 12) <> 4 Then
                                PointOfDefenseToGo(15, 12) = True
                            End If
                        End If

                End Select
            End If

            '東西
            If FieldState(22, 22) = 3 Or FieldState(22, 22) = 4 Or FieldState(22, 22) = 5 Or FieldState(22, 22) = 17 Then
                ' Runs for key cell (22,7) with (22,22) in its column. The line is row 14 over
                ' columns 17 to 27, the row on the side of (22,7) in the rows 7-to-22 gap. The
                ' block for (22,22) would use row 15 over the same columns.
                Select Case UnitClass(Col, Row)

                    Case 4
                        ' Columns 17 to 27 are 22 plus or minus 5.
                        For Cnt = 17 To 27
                            PointOfDefense(Cnt, 14) = True
                        Next

                        ' The centre (22,14) is tried first.
                        If UnitClass(22, 14) <> 4 Then
                            PointOfDefenseToGo(22, 14) = True
                        Else
                            If UnitClass(21, 14) <> 4 Then
                                PointOfDefenseToGo(21, 14) = True
                                If UnitClass(23, 14) <> 4 Then PointOfDefenseToGo(23, 14) = True
                            ElseIf UnitClass(23, 14) <> 4 Then
                                PointOfDefenseToGo(23, 14) = True
                            ElseIf UnitClass(20, 14) <> 4 Then
                                PointOfDefenseToGo(20, 14) = True
                                ' Example: the centre and both cells at distance 1 are at 4,
                                ' (20,14) is free and (24,14) is at 4. Only (20,14) is flagged.
                                If UnitClass(24, 14) <> 4 Then PointOfDefenseToGo(24, 14) = True
                            ElseIf UnitClass(24, 14) <> 4 Then
                                PointOfDefenseToGo(24, 14) = True
                            ElseIf UnitClass(19, 14) <> 4 Then
                                PointOfDefenseToGo(19, 14) = True
                                If UnitClass(25, 14) <> 4 Then PointOfDefenseToGo(25, 14) = True
                            ElseIf UnitClass(25, 14) <> 4 Then
                                PointOfDefenseToGo(25, 14) = True
                            ElseIf UnitClass(18, 14) <> 4 Then
                                PointOfDefenseToGo(18, 14) = True
                                If UnitClass(26, 14) <> 4 Then PointOfDefenseToGo(26, 14) = True
                            ElseIf UnitClass(26, 14) <> 4 Then
                                PointOfDefenseToGo(26, 14) = True
                            ElseIf UnitClass(17, 14) <> 4 Then
                                PointOfDefenseToGo(17, 14) = True
                                If UnitClass(27, 14) <> 4 Then PointOfDefenseToGo(27, 14) = True
                            ElseIf UnitClass(27, 14) <> 4 Then
                                PointOfDefenseToGo(27, 14) = True
                            End If
                        End If

                End Select
            End If

            '東西
            If FieldState(37, 7) = 3 Or FieldState(37, 7) = 4 Or FieldState(37, 7) = 5 Or FieldState(37, 7) = 17 Then
                ' Runs for key cell (22,7) with (37,7) farther along its row. The gap between
                ' columns 22 and 37 is split between columns 29 and 30, and this block takes 29,
                ' the one nearer 22. The block for (37,7) uses column 30 for this pair.
                Select Case UnitClass(Col, Row)

                    Case 4
                        ' Rows 2 to 12 are centred on row 7.
                        For Cnt = 2 To 12
                            PointOfDefense(29, Cnt) = True
                        Next

                        ' The centre (29,7) is tried first.
                        If UnitClass(29, 7) <> 4 Then
                            PointOfDefenseToGo(29, 7) = True
                        Else
                            If UnitClass(29, 6) <> 4 Then
                                PointOfDefenseToGo(29, 6) = True
                                If UnitClass(29, 8) <> 4 Then PointOfDefenseToGo(29, 8) = True
                            ElseIf UnitClass(29, 8) <> 4 Then
                                PointOfDefenseToGo(29, 8) = True
                            ElseIf UnitClass(29, 5) <> 4 Then
                                PointOfDefenseToGo(29, 5) = True
                                ' Example: (29,6), (29,7) and (29,8) are at 4 while (29,5) and
                                ' (29,9) are both free, so both (29,5) and (29,9) are flagged.
                                If UnitClass(29, 9) <> 4 Then PointOfDefenseToGo(29, 9) = True
                            ElseIf UnitClass(29, 9) <> 4 Then
                                PointOfDefenseToGo(29, 9) = True
                            ElseIf UnitClass(29, 4) <> 4 Then
                                PointOfDefenseToGo(29, 4) = True
                                If UnitClass(29, 10) <> 4 Then PointOfDefenseToGo(29, 10) = True
                            ElseIf UnitClass(29, 10) <> 4 Then
                                PointOfDefenseToGo(29, 10) = True
                            ElseIf UnitClass(29, 3) <> 4 Then
                                PointOfDefenseToGo(29, 3) = True
                                If UnitClass(29, 11) <> 4 Then PointOfDefenseToGo(29, 11) = True
                            ElseIf UnitClass(29, 11) <> 4 Then
                                PointOfDefenseToGo(29, 11) = True
                            ElseIf UnitClass(29, 2) <> 4 Then
                                PointOfDefenseToGo(29, 2) = True
                                If UnitClass(29, 12) <> 4 Then PointOfDefenseToGo(29, 12) = True
                            ElseIf UnitClass(29, 12) <> 4 Then
                                ' This is the final fallback along column 29. It is reached only
                                ' when rows 2 to 11 all have UnitClass 4.
                                PointOfDefenseToGo(29, 12) = True
                            End If
                        End If

                End Select
            End If

        End If

        '城4
        If FieldState(22, 22) = 9 Or FieldState(22, 22) = 10 Or FieldState(22, 22) = 11 Or FieldState(22, 22) = 19 Then

            '南北
            If FieldState(7, 22) = 3 Or FieldState(7, 22) = 4 Or FieldState(7, 22) = 5 Or FieldState(7, 22) = 17 Then
                ' Runs for key cell (22,22) with (7,22) in its row. The line is column 15 over
                ' rows 17 to 27, on the side of (22,22) in the 7-to-22 gap, next to column 14,
                ' which the block for (7,22) uses.
                Select Case UnitClass(Col, Row)

                    Case 4
                        For Cnt = 17 To 27
                            PointOfDefense(15, Cnt) = True
                        Next

                        ' The centre (15,22) is tried first.
                        If UnitClass(15, 22) <> 4 Then
                            PointOfDefenseToGo(15, 22) = True
                        Else
                            If UnitClass(15, 21) <> 4 Then
                                PointOfDefenseToGo(15, 21) = True
                                ' Example: (15,22) is at 4 while (15,21) and (15,23) are free, so
                                ' both are flagged and this line gets two targets.
                                If UnitClass(15, 23) <> 4 Then PointOfDefenseToGo(15, 23) = True
                            ElseIf UnitClass(15, 23) <> 4 Then
                                PointOfDefenseToGo(15, 23) = True
                            ElseIf UnitClass(15, 20) <> 4 Then
                                PointOfDefenseToGo(15, 20) = True
                                If UnitClass(15, 24) <> 4 Then PointOfDefenseToGo(15, 24) = True
                            ElseIf UnitClass(15, 24) <> 4 Then
                                PointOfDefenseToGo(15, 24) = True
                            ElseIf UnitClass(15, 19) <> 4 Then
                                PointOfDefenseToGo(15, 19) = True
                                If UnitClass(15, 25) <> 4 Then PointOfDefenseToGo(15, 25) = True
                            ElseIf UnitClass(15, 25) <> 4 Then
                                PointOfDefenseToGo(15, 25) = True
                            ElseIf UnitClass(15, 18) <> 4 Then
                                PointOfDefenseToGo(15, 18) = True
                                If UnitClass(15, 26) <> 4 Then PointOfDefenseToGo(15, 26) = True
                            ElseIf UnitClass(15, 26) <> 4 Then
                                PointOfDefenseToGo(15, 26) = True
                            ElseIf UnitClass(15, 17) <> 4 Then
                                PointOfDefenseToGo(15, 17) = True
                                If UnitClass(15, 27) <> 4 Then PointOfDefenseToGo(15, 27) = True
                            ElseIf UnitClass(15, 27) <> 4 Then
                                PointOfDefenseToGo(15, 27) = True
                            End If
                        End If

                End Select
            End If

            '東西
            If FieldState(22, 7) = 3 Or FieldState(22, 7) = 4 Or FieldState(22, 7) = 5 Or FieldState(22, 7) = 17 Then
                ' Runs for key cell (22,22) with (22,7) in its column. The line is row 15 over
                ' columns 17 to 27, next to row 14, which the block for (22,7) uses for the same
                ' gap. (22,22) has three neighbouring key cells, so up to three lines can come
                ' from it in one call.
                Select Case UnitClass(Col, Row)

                    Case 4
                        ' Columns 17 to 27 are centred on column 22.
                        For Cnt = 17 To 27
                            PointOfDefense(Cnt, 15) = True
                        Next

                        ' The centre (22,15) is tried first.
                        If UnitClass(22, 15) <> 4 Then
                            PointOfDefenseToGo(22, 15) = True
                        Else
                            If UnitClass(21, 15) <> 4 Then
                                PointOfDefenseToGo(21, 15) = True
                                If UnitClass(23, 15) <> 4 Then PointOfDefenseToGo(23, 15) = True
                            ElseIf UnitClass(23, 15) <> 4 Then
                                PointOfDefenseToGo(23, 15) = True
                            ElseIf UnitClass(20, 15) <> 4 Then
                                PointOfDefenseToGo(20, 15) = True
                                If UnitClass(24, 15) <> 4 Then PointOfDefenseToGo(24, 15) = True
                            ElseIf UnitClass(24, 15) <> 4 Then
                                PointOfDefenseToGo(24, 15) = True
                            ElseIf UnitClass(19, 15) <> 4 Then
                                ' Example: the centre and the cells at distances 1 and 2 are all
                                ' at 4, (19,15) is free and (25,15) is at 4. (19,15) is flagged
                                ' alone.
                                PointOfDefenseToGo(19, 15) = True
                                If UnitClass(25, 15) <> 4 Then PointOfDefenseToGo(25, 15) = True
                            ElseIf UnitClass(25, 15) <> 4 Then
                                PointOfDefenseToGo(25, 15) = True
                            ElseIf UnitClass(18, 15) <> 4 Then
                                PointOfDefenseToGo(18, 15) = True
                                If UnitClass(26, 15) <> 4 Then PointOfDefenseToGo(26, 15) = True
                            ElseIf UnitClass(26, 15) <> 4 Then
                                PointOfDefenseToGo(26, 15) = True
                            ElseIf UnitClass(17, 15) <> 4 Then
                                PointOfDefenseToGo(17, 15) = True
                                If UnitClass(27, 15) <> 4 Then PointOfDefenseToGo(27, 15) = True
                            ElseIf UnitClass(27, 15) <> 4 Then
                                PointOfDefenseToGo(27, 15) = True
                            End If
                        End If

                End Select
            End If

            '東西
            If FieldState(37, 22) = 3 Or FieldState(37, 22) = 4 Or FieldState(37, 22) = 5 Or FieldState(37, 22) = 17 Then
                ' Runs for key cell (22,22) with (37,22) in its row. The line is column 29 over
                ' rows 17 to 27, the column on the side of (22,22) in the 22-to-37 gap.
                Select Case UnitClass(Col, Row)

                    Case 4
                        For Cnt = 17 To 27
                            PointOfDefense(29, Cnt) = True
                        Next

                        ' The centre (29,22) is tried first.
                        If UnitClass(29, 22) <> 4 Then
                            PointOfDefenseToGo(29, 22) = True
                        Else
                            If UnitClass(29, 21) <> 4 Then
                                PointOfDefenseToGo(29, 21) = True
                                ' Example: (29,22) is at 4 while (29,21) and (29,23) are free, so
                                ' both are flagged.
                                If UnitClass(29, 23) <> 4 Then PointOfDefenseToGo(29, 23) = True
                            ElseIf UnitClass(29, 23) <> 4 Then
                                PointOfDefenseToGo(29, 23) = True
                            ElseIf UnitClass(29, 20) <> 4 Then
                                PointOfDefenseToGo(29, 20) = True
                                If UnitClass(29, 24) <> 4 Then PointOfDefenseToGo(29, 24) = True
                            ElseIf UnitClass(29, 24) <> 4 Then
                                PointOfDefenseToGo(29, 24) = True
                            ElseIf UnitClass(29, 19) <> 4 Then
                                PointOfDefenseToGo(29, 19) = True
                                If UnitClass(29, 25) <> 4 Then PointOfDefenseToGo(29, 25) = True
                            ElseIf UnitClass(29, 25) <> 4 Then
                                PointOfDefenseToGo(29, 25) = True
                            ElseIf UnitClass(29, 18) <> 4 Then
                                PointOfDefenseToGo(29, 18) = True
                                If UnitClass(29, 26) <> 4 Then PointOfDefenseToGo(29, 26) = True
                            ElseIf UnitClass(29, 26) <> 4 Then
                                PointOfDefenseToGo(29, 26) = True
                            ElseIf UnitClass(29, 17) <> 4 Then
                                PointOfDefenseToGo(29, 17) = True
                                If UnitClass(29, 27) <> 4 Then PointOfDefenseToGo(29, 27) = True
                            ElseIf UnitClass(29, 27) <> 4 Then
                                ' Reached only when (29,17) through (29,26) all have UnitClass 4.
                                PointOfDefenseToGo(29, 27) = True
                            End If
                        End If

                End Select
            End If

        End If

        '城5
        If FieldState(37, 7) = 9 Or FieldState(37, 7) = 10 Or FieldState(37, 7) = 11 Or FieldState(37, 7) = 19 Then

            '南北
            If FieldState(22, 7) = 3 Or FieldState(22, 7) = 4 Or FieldState(22, 7) = 5 Or FieldState(22, 7) = 17 Then
                ' Runs for key cell (37,7) with (22,7) in its row. The line is column 30 over rows
                ' 2 to 12, on the side of (37,7), next to column 29, which the block for (22,7)
                ' uses for the same gap. (37,7) has three neighbouring key cells, which allows up
                ' to three lines.
                Select Case UnitClass(Col, Row)

                    Case 4
                        For Cnt = 2 To 12
                            PointOfDefense(30, Cnt) = True
                        Next

                        ' The centre (30,7) is tried first.
                        If UnitClass(30, 7) <> 4 Then
                            PointOfDefenseToGo(30, 7) = True
                        Else
                            If UnitClass(30, 6) <> 4 Then
                                PointOfDefenseToGo(30, 6) = True
                                If UnitClass(30, 8) <> 4 Then PointOfDefenseToGo(30, 8) = True
                            ElseIf UnitClass(30, 8) <> 4 Then
                                PointOfDefenseToGo(30, 8) = True
                            ElseIf UnitClass(30, 5) <> 4 Then
                                PointOfDefenseToGo(30, 5) = True
                                ' Example: (30,6), (30,7) and (30,8) are at 4, (30,5) is free and
                                ' (30,9) is at 4. Only (30,5) is flagged.
                                If UnitClass(30, 9) <> 4 Then PointOfDefenseToGo(30, 9) = True
                            ElseIf UnitClass(30, 9) <> 4 Then
                                PointOfDefenseToGo(30, 9) = True
                            ElseIf UnitClass(30, 4) <> 4 Then
                                PointOfDefenseToGo(30, 4) = True
                                If UnitClass(30, 10) <> 4 Then PointOfDefenseToGo(30, 10) = True
                            ElseIf UnitClass(30, 10) <> 4 Then
                                PointOfDefenseToGo(30, 10) = True
                            ElseIf UnitClass(30, 3) <> 4 Then
                                PointOfDefenseToGo(30, 3) = True
                                If UnitClass(30, 11) <> 4 Then PointOfDefenseToGo(30, 11) = True
                            ElseIf UnitClass(30, 11) <> 4 Then
                                PointOfDefenseToGo(30, 11) = True
                            ElseIf UnitClass(30, 2) <> 4 Then
                                PointOfDefenseToGo(30, 2) = True
                                If UnitClass(30, 12) <> 4 Then PointOfDefenseToGo(30, 12) = True
                            ElseIf UnitClass(30, 12) <> 4 Then
                                PointOfDefenseToGo(30, 12) = True
                            End If
                        End If

                End Select
            End If

            '東西
            If FieldState(37, 22) = 3 Or FieldState(37, 22) = 4 Or FieldState(37, 22) = 5 Or FieldState(37, 22) = 17 Then
                ' Runs for key cell (37,7) with (37,22) in its column. The line is row 14 over
                ' columns 32 to 42, the row on the side of (37,7) in the rows 7-to-22 gap.
                Select Case UnitClass(Col, Row)

                    Case 4
                        ' Columns 32 to 42 are 37 plus or minus 5.
                        For Cnt = 32 To 42
                            PointOfDefense(Cnt, 14) = True
                        Next

                        ' The centre (37,14) is tried first.
                        If UnitClass(37, 14) <> 4 Then
                            PointOfDefenseToGo(37, 14) = True
                        Else
                            If UnitClass(36, 14) <> 4 Then
                                PointOfDefenseToGo(36, 14) = True
                                ' Example: (37,14) is at 4, (36,14) is free and (38,14) is at 4.
                                ' (36,14) is flagged alone.
                                If UnitClass(38, 14) <> 4 Then PointOfDefenseToGo(38, 14) = True
                            ElseIf UnitClass(38, 14) <> 4 Then
                                PointOfDefenseToGo(38, 14) = True
                            ElseIf UnitClass(35, 14) <> 4 Then
                                PointOfDefenseToGo(35, 14) = True
                                If UnitClass(39, 14) <> 4 Then PointOfDefenseToGo(39, 14) = True
                            ElseIf UnitClass(39, 14) <> 4 Then
                                PointOfDefenseToGo(39, 14) = True
                            ElseIf UnitClass(34, 14) <> 4 Then
                                PointOfDefenseToGo(34, 14) = True
                                If UnitClass(40, 14) <> 4 Then PointOfDefenseToGo(40, 14) = True
                            ElseIf UnitClass(40, 14) <> 4 Then
                                PointOfDefenseToGo(40, 14) = True
                            ElseIf UnitClass(33, 14) <> 4 Then
                                PointOfDefenseToGo(33, 14) = True
                                If UnitClass(41, 14) <> 4 Then PointOfDefenseToGo(41, 14) = True
                            ElseIf UnitClass(41, 14) <> 4 Then
                                PointOfDefenseToGo(41, 14) = True
                            ElseIf UnitClass(32, 14) <> 4 Then
                                PointOfDefenseToGo(32, 14) = True
                                If UnitClass(42, 14) <> 4 Then PointOfDefenseToGo(42, 14) = True
                            ElseIf UnitClass(42, 14) <> 4 Then
                                PointOfDefenseToGo(42, 14) = True
                            End If
                        End If

                End Select
            End If

            '東西
            If FieldState(52, 7) = 3 Or FieldState(52, 7) = 4 Or FieldState(52, 7) = 5 Or FieldState(52, 7) = 17 Then
                ' Runs for key cell (37,7) with (52,7) in its row. The gap between columns 37 and
                ' 52 is split between columns 44 and 45. This block uses 44, and the block for
                ' (52,7) uses 45.
                Select Case UnitClass(Col, Row)

                    Case 4
                        For Cnt = 2 To 12
                            PointOfDefense(44, Cnt) = True
                        Next

                        ' The centre (44,7) is tried first.
                        If UnitClass(44, 7) <> 4 Then
                            PointOfDefenseToGo(44, 7) = True
                        Else
                            If UnitClass(44, 6) <> 4 Then
                                PointOfDefenseToGo(44, 6) = True
                                If UnitClass(44, 8) <> 4 Then PointOfDefenseToGo(44, 8) = True
                            ElseIf UnitClass(44, 8) <> 4 Then
                                PointOfDefenseToGo(44, 8) = True
                            ElseIf UnitClass(44, 5) <> 4 Then
                                PointOfDefenseToGo(44, 5) = True
                                If UnitClass(44, 9) <> 4 Then PointOfDefenseToGo(44, 9) = True
                            ElseIf UnitClass(44, 9) <> 4 Then
                                PointOfDefenseToGo(44, 9) = True
                            ElseIf UnitClass(44, 4) <> 4 Then
                                PointOfDefenseToGo(44, 4) = True
                                If UnitClass(44, 10) <> 4 Then PointOfDefenseToGo(44, 10) = True
                            ElseIf UnitClass(44, 10) <> 4 Then
                                PointOfDefenseToGo(44, 10) = True
                            ElseIf UnitClass(44, 3) <> 4 Then
                                PointOfDefenseToGo(44, 3) = True
                                If UnitClass(44, 11) <> 4 Then PointOfDefenseToGo(44, 11) = True
                            ElseIf UnitClass(44, 11) <> 4 Then
                                PointOfDefenseToGo(44, 11) = True
                            ElseIf UnitClass(44, 2) <> 4 Then
                                PointOfDefenseToGo(44, 2) = True
                                If UnitClass(44, 12) <> 4 Then PointOfDefenseToGo(44, 12) = True
                            ElseIf UnitClass(44, 12) <> 4 Then
                                ' This is the last cell tested on column 44. It is reached only
                                ' when rows 2 to 11 are all at UnitClass 4.
                                PointOfDefenseToGo(44, 12) = True
                            End If
                        End If

                End Select
            End If

        End If


        '城6
        If FieldState(37, 22) = 9 Or FieldState(37, 22) = 10 Or FieldState(37, 22) = 11 Or FieldState(37, 22) = 19 Then

            '南北
            If FieldState(22, 22) = 3 Or FieldState(22, 22) = 4 Or FieldState(22, 22) = 5 Or FieldState(22, 22) = 17 Then
                ' Runs for key cell (37,22) with (22,22) in its row. The line is column 30 over
                ' rows 17 to 27, facing column 29 from the block for (22,22).
                Select Case UnitClass(Col, Row)

                    Case 4
                        For Cnt = 17 To 27
                            PointOfDefense(30, Cnt) = True
                        Next

                        ' The centre (30,22) is tried first.
                        If UnitClass(30, 22) <> 4 Then
                            PointOfDefenseToGo(30, 22) = True
                        Else
                            If UnitClass(30, 21) <> 4 Then
                                PointOfDefenseToGo(30, 21) = True
                                If UnitClass(30, 23) <> 4 Then PointOfDefenseToGo(30, 23) = True
                            ElseIf UnitClass(30, 23) <> 4 Then
                                PointOfDefenseToGo(30, 23) = True
                            ElseIf UnitClass(30, 20) <> 4 Then
                                PointOfDefenseToGo(30, 20) = True
                                ' Example: (30,21), (30,22) and (30,23) are at 4 while (30,20) and
                                ' (30,24) are free. Both cells at distance 2 become targets.
                                If UnitClass(30, 24) <> 4 Then PointOfDefenseToGo(30, 24) = True
                            ElseIf UnitClass(30, 24) <> 4 Then
                                PointOfDefenseToGo(30, 24) = True
                            ElseIf UnitClass(30, 19) <> 4 Then
                                PointOfDefenseToGo(30, 19) = True
                                If UnitClass(30, 25) <> 4 Then PointOfDefenseToGo(30, 25) = True
                            ElseIf UnitClass(30, 25) <> 4 Then
                                PointOfDefenseToGo(30, 25) = True
                            ElseIf UnitClass(30, 18) <> 4 Then
                                PointOfDefenseToGo(30, 18) = True
                                If UnitClass(30, 26) <> 4 Then PointOfDefenseToGo(30, 26) = True
                            ElseIf UnitClass(30, 26) <> 4 Then
                                PointOfDefenseToGo(30, 26) = True
                            ElseIf UnitClass(30, 17) <> 4 Then
                                PointOfDefenseToGo(30, 17) = True
                                If UnitClass(30, 27) <> 4 Then PointOfDefenseToGo(30, 27) = True
                            ElseIf UnitClass(30, 27) <> 4 Then
                                PointOfDefenseToGo(30, 27) = True
                            End If
                        End If

                End Select
            End If

            '東西
            If FieldState(37, 7) = 3 Or FieldState(37, 7) = 4 Or FieldState(37, 7) = 5 Or FieldState(37, 7) = 17 Then
                ' Runs for key cell (37,22) with (37,7) in its column. The line is row 15 over
                ' columns 32 to 42, facing row 14 from the block for (37,7).
                Select Case UnitClass(Col, Row)

                    Case 4
                        For Cnt = 32 To 42
                            PointOfDefense(Cnt, 15) = True
                        Next

                        ' The centre (37,15) is tried first.
                        If UnitClass(37, 15) <> 4 Then
                            PointOfDefenseToGo(37, 15) = True
                        Else
                            If UnitClass(36, 15) <> 4 Then
                                PointOfDefenseToGo(36, 15) = True
                                If UnitClass(38, 15) <> 4 Then PointOfDefenseToGo(38, 15) = True
                            ElseIf UnitClass(38, 15) <> 4 Then
                                PointOfDefenseToGo(38, 15) = True
                            ElseIf UnitClass(35, 15) <> 4 Then
                                PointOfDefenseToGo(35, 15) = True
                                If UnitClass(39, 15) <> 4 Then PointOfDefenseToGo(39, 15) = True
                            ElseIf UnitClass(39, 15) <> 4 Then
                                PointOfDefenseToGo(39, 15) = True
                            ElseIf UnitClass(34, 15) <> 4 Then
                                PointOfDefenseToGo(34, 15) = True
                                If UnitClass(40, 15) <> 4 Then PointOfDefenseToGo(40, 15) = True
                            ElseIf UnitClass(40, 15) <> 4 Then
                                PointOfDefenseToGo(40, 15) = True
                            ElseIf UnitClass(33, 15) <> 4 Then
                                PointOfDefenseToGo(33, 15) = True
                                If UnitClass(41, 15) <> 4 Then PointOfDefenseToGo(41, 15) = True
                            ElseIf UnitClass(41, 15) <> 4 Then
                                PointOfDefenseToGo(41, 15) = True
                            ElseIf UnitClass(32, 15) <> 4 Then
                                PointOfDefenseToGo(32, 15) = True
                                If UnitClass(42, 15) <> 4 Then PointOfDefenseToGo(42, 15) = True
                            ElseIf UnitClass(42, 15) <> 4 Then
                                ' Reached only when (32,15) through (41,15) are all at UnitClass
                                ' 4.
                                PointOfDefenseToGo(42, 15) = True
                            End If
                        End If

                End Select
            End If

            '東西
            If FieldState(52, 22) = 3 Or FieldState(52, 22) = 4 Or FieldState(52, 22) = 5 Or FieldState(52, 22) = 17 Then
                ' Runs for key cell (37,22) with (52,22) in its row. The line is column 44 over
                ' rows 17 to 27, on the side of (37,22) in the 37-to-52 gap.
                Select Case UnitClass(Col, Row)

                    Case 4
                        For Cnt = 17 To 27
                            PointOfDefense(44, Cnt) = True
                        Next

                        ' The centre (44,22) is tried first.
                        If UnitClass(44, 22) <> 4 Then
                            PointOfDefenseToGo(44, 22) = True
                        Else
                            If UnitClass(44, 21) <> 4 Then
                                PointOfDefenseToGo(44, 21) = True
                                If UnitClass(44, 23) <> 4 Then PointOfDefenseToGo(44, 23) = True
                            ElseIf UnitClass(44, 23) <> 4 Then
                                PointOfDefenseToGo(44, 23) = True
                            ElseIf UnitClass(44, 20) <> 4 Then
                                PointOfDefenseToGo(44, 20) = True
                                ' Example: (44,21), (44,22) and (44,23) are at 4 while (44,20) and
                                ' (44,24) are free, so both are flagged.
                                If UnitClass(44, 24) <> 4 Then PointOfDefenseToGo(44, 24) = True
                            ElseIf UnitClass(44, 24) <> 4 Then
                                PointOfDefenseToGo(44, 24) = True
                            ElseIf UnitClass(44, 19) <> 4 Then
                                PointOfDefenseToGo(44, 19) = True
                                If UnitClass(44, 25) <> 4 Then PointOfDefenseToGo(44, 25) = True
                            ElseIf UnitClass(44, 25) <> 4 Then
                                PointOfDefenseToGo(44, 25) = True
                            ElseIf UnitClass(44, 18) <> 4 Then
                                PointOfDefenseToGo(44, 18) = True
                                If UnitClass(44, 26) <> 4 Then PointOfDefenseToGo(44, 26) = True
                            ElseIf UnitClass(44, 26) <> 4 Then
                                PointOfDefenseToGo(44, 26) = True
                            ElseIf UnitClass(44, 17) <> 4 Then
                                PointOfDefenseToGo(44, 17) = True
                                If UnitClass(44, 27) <> 4 Then PointOfDefenseToGo(44, 27) = True
                            ElseIf UnitClass(44, 27) <> 4 Then
                                PointOfDefenseToGo(44, 27) = True
                            End If
                        End If

                End Select
            End If

        End If
        '城7
        If FieldState(52, 7) = 9 Or FieldState(52, 7) = 10 Or FieldState(52, 7) = 11 Or FieldState(52, 7) = 19 Then

            '南北
            If FieldState(37, 7) = 3 Or FieldState(37, 7) = 4 Or FieldState(37, 7) = 5 Or FieldState(37, 7) = 17 Then
                ' Key cell (52,7) is at the end of the row of key cells and has only two
                ' neighbours, (37,7) and (52,22), so it has two blocks. With (37,7), the line is
                ' column 45 over rows 2 to 12, next to column 44 from the block for (37,7).
                Select Case UnitClass(Col, Row)

                    Case 4
                        For Cnt = 2 To 12
                            PointOfDefense(45, Cnt) = True
                        Next

                        ' The centre (45,7) is tried first.
                        If UnitClass(45, 7) <> 4 Then
                            PointOfDefenseToGo(45, 7) = True
                        Else
                            If UnitClass(45, 6) <> 4 Then
                                PointOfDefenseToGo(45, 6) = True
                                If UnitClass(45, 8) <> 4 Then PointOfDefenseToGo(45, 8) = True
                            ElseIf UnitClass(45, 8) <> 4 Then
                                PointOfDefenseToGo(45, 8) = True
                            ElseIf UnitClass(45, 5) <> 4 Then
                                PointOfDefenseToGo(45, 5) = True
                                ' Example: (45,6), (45,7) and (45,8) are at 4 while (45,5) and
                                ' (45,9) are free, so both are flagged.
                                If UnitClass(45, 9) <> 4 Then PointOfDefenseToGo(45, 9) = True
                            ElseIf UnitClass(45, 9) <> 4 Then
                                PointOfDefenseToGo(45, 9) = True
                            ElseIf UnitClass(45, 4) <> 4 Then
                                PointOfDefenseToGo(45, 4) = True
                                If UnitClass(45, 10) <> 4 Then PointOfDefenseToGo(45, 10) = True
                            ElseIf UnitClass(45, 10) <> 4 Then
                                PointOfDefenseToGo(45, 10) = True
                            ElseIf UnitClass(45, 3) <> 4 Then
                                PointOfDefenseToGo(45, 3) = True
                                If UnitClass(45, 11) <> 4 Then PointOfDefenseToGo(45, 11) = True
                            ElseIf UnitClass(45, 11) <> 4 Then
                                PointOfDefenseToGo(45, 11) = True
                            ElseIf UnitClass(45, 2) <> 4 Then
                                PointOfDefenseToGo(45, 2) = True
                                If UnitClass(45, 12) <> 4 Then PointOfDefenseToGo(45, 12) = True
                            ElseIf UnitClass(45, 12) <> 4 Then
                                PointOfDefenseToGo(45, 12) = True
                            End If
                        End If

                End Select
            End If

            '東西
            If FieldState(52, 22) = 3 Or FieldState(52, 22) = 4 Or FieldState(52, 22) = 5 Or FieldState(52, 22) = 17 Then
                ' Runs for key cell (52,7) with (52,22) in its column. The line is row 14 over
                ' columns 47 to 57, on the side of (52,7) in the rows 7-to-22 gap.
                Select Case UnitClass(Col, Row)

                    Case 4
                        ' Columns 47 to 57 are 52 plus or minus 5. These are the farthest columns
                        ' any line reaches, and they stay inside the 0-to-59 reset.
                        For Cnt = 47 To 57
                            PointOfDefense(Cnt, 14) = True
                        Next

                        ' The centre (52,14) is tried first.
                        If UnitClass(52, 14) <> 4 Then
                            PointOfDefenseToGo(52, 14) = True
                        Else
                            If UnitClass(51, 14) <> 4 Then
                                PointOfDefenseToGo(51, 14) = True
                                If UnitClass(53, 14) <> 4 Then PointOfDefenseToGo(53, 14) = True
                            ElseIf UnitClass(53, 14) <> 4 Then
                                PointOfDefenseToGo(53, 14) = True
                            ElseIf UnitClass(50, 14) <> 4 Then
                                PointOfDefenseToGo(50, 14) = True
                                ' Example: the centre and both cells at distance 1 are at 4,
                                ' (50,14) is free and (54,14) is at 4. Only (50,14) is flagged.
                                If UnitClass(54, 14) <> 4 Then PointOfDefenseToGo(54, 14) = True
                            ElseIf UnitClass(54, 14) <> 4 Then
                                PointOfDefenseToGo(54, 14) = True
                            ElseIf UnitClass(49, 14) <> 4 Then
                                PointOfDefenseToGo(49, 14) = True
                                If UnitClass(55, 14) <> 4 Then PointOfDefenseToGo(55, 14) = True
                            ElseIf UnitClass(55, 14) <> 4 Then
                                PointOfDefenseToGo(55, 14) = True
                            ElseIf UnitClass(48, 14) <> 4 Then
                                PointOfDefenseToGo(48, 14) = True
                                If UnitClass(56, 14) <> 4 Then PointOfDefenseToGo(56, 14) = True
                            ElseIf UnitClass(56, 14) <> 4 Then
                                PointOfDefenseToGo(56, 14) = True
                            ElseIf UnitClass(47, 14) <> 4 Then
                                PointOfDefenseToGo(47, 14) = True
                                If UnitClass(57, 14) <> 4 Then PointOfDefenseToGo(57, 14) = True
                            ElseIf UnitClass(57, 14) <> 4 Then
                                PointOfDefenseToGo(57, 14) = True
                            End If
                        End If

                End Select
            End If

        End If

        '城8
        If FieldState(52, 22) = 9 Or FieldState(52, 22) = 10 Or FieldState(52, 22) = 11 Or FieldState(52, 22) = 19 Then

            '南北
            If FieldState(37, 22) = 3 Or FieldState(37, 22) = 4 Or FieldState(37, 22) = 5 Or FieldState(37, 22) = 17 Then
                ' Key cell (52,22) also has just two neighbouring key cells. With (37,22), the
                ' line is column 45 over rows 17 to 27, next to column 44 from the block for
                ' (37,22).
                Select Case UnitClass(Col, Row)

                    Case 4
                        For Cnt = 17 To 27
                            PointOfDefense(45, Cnt) = True
                        Next

                        ' The centre (45,22) is tried first.
                        If UnitClass(45, 22) <> 4 Then
                            PointOfDefenseToGo(45, 22) = True
                        Else
                            If UnitClass(45, 21) <> 4 Then
                                PointOfDefenseToGo(45, 21) = True
                                If UnitClass(45, 23) <> 4 Then PointOfDefenseToGo(45, 23) = True
                            ElseIf UnitClass(45, 23) <> 4 Then
                                PointOfDefenseToGo(45, 23) = True
                            ElseIf UnitClass(45, 20) <> 4 Then
                                PointOfDefenseToGo(45, 20) = True
                                If UnitClass(45, 24) <> 4 Then PointOfDefenseToGo(45, 24) = True
                            ElseIf UnitClass(45, 24) <> 4 Then
                                PointOfDefenseToGo(45, 24) = True
                            ElseIf UnitClass(45, 19) <> 4 Then
                                PointOfDefenseToGo(45, 19) = True
                                ' Example: the cells from (45,20) to (45,24) are all at 4, (45,19)
                                ' is free and (45,25) is at 4. (45,19) alone is flagged.
                                If UnitClass(45, 25) <> 4 Then PointOfDefenseToGo(45, 25) = True
                            ElseIf UnitClass(45, 25) <> 4 Then
                                PointOfDefenseToGo(45, 25) = True
                            ElseIf UnitClass(45, 18) <> 4 Then
                                PointOfDefenseToGo(45, 18) = True
                                If UnitClass(45, 26) <> 4 Then PointOfDefenseToGo(45, 26) = True
                            ElseIf UnitClass(45, 26) <> 4 Then
                                PointOfDefenseToGo(45, 26) = True
                            ElseIf UnitClass(45, 17) <> 4 Then
                                PointOfDefenseToGo(45, 17) = True
                                If UnitClass(45, 27) <> 4 Then PointOfDefenseToGo(45, 27) = True
                            ElseIf UnitClass(45, 27) <> 4 Then
                                PointOfDefenseToGo(45, 27) = True
                            End If
                        End If

                End Select
            End If

            '東西
            If FieldState(52, 7) = 3 Or FieldState(52, 7) = 4 Or FieldState(52, 7) = 5 Or FieldState(52, 7) = 17 Then
                ' Runs for key cell (52,22) with (52,7) in its column. The line is row 15 over
                ' columns 47 to 57, next to row 14 from the block for (52,7).
                Select Case UnitClass(Col, Row)

                    Case 4
                        For Cnt = 47 To 57
                            PointOfDefense(Cnt, 15) = True
                        Next

                        ' The centre (52,15) is tried first.
                        If UnitClass(52, 15) <> 4 Then
                            PointOfDefenseToGo(52, 15) = True
                        Else
                            If UnitClass(51, 15) <> 4 Then
                                PointOfDefenseToGo(51, 15) = True
                                If UnitClass(53, 15) <> 4 Then PointOfDefenseToGo(53, 15) = True
                            ElseIf UnitClass(53, 15) <> 4 Then
                                PointOfDefenseToGo(53, 15) = True
                            ElseIf UnitClass(50, 15) <> 4 Then
                                PointOfDefenseToGo(50, 15) = True
                                If UnitClass(54, 15) <> 4 Then PointOfDefenseToGo(54, 15) = True
                            ElseIf UnitClass(54, 15) <> 4 Then
                                PointOfDefenseToGo(54, 15) = True
                            ElseIf UnitClass(49, 15) <> 4 Then
                                PointOfDefenseToGo(49, 15) = True
                                If UnitClass(55, 15) <> 4 Then PointOfDefenseToGo(55, 15) = True
                            ElseIf UnitClass(55, 15) <> 4 Then
                                PointOfDefenseToGo(55, 15) = True
                            ElseIf UnitClass(48, 15) <> 4 Then
                                PointOfDefenseToGo(48, 15) = True
                                If UnitClass(56, 15) <> 4 Then PointOfDefenseToGo(56, 15) = True
                            ElseIf UnitClass(56, 15) <> 4 Then
                                PointOfDefenseToGo(56, 15) = True
                            ElseIf UnitClass(47, 15) <> 4 Then
                                PointOfDefenseToGo(47, 15) = True
                                If UnitClass(57, 15) <> 4 Then PointOfDefenseToGo(57, 15) = True
                            ElseIf UnitClass(57, 15) <> 4 Then
                                ' This is the final fallback of the method. It is reached only
                                ' when (47,15) through (56,15) are all at UnitClass 4.
                                PointOfDefenseToGo(57, 15) = True
                            End If
                        End If

                End Select
            End If

        End If

    End Sub

End Module
