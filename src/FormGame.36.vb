' Paints small energy and ammunition bars over the board cells shown by picture boxes 239 to 260,
' which cover grid cells (7, 28) through (8, 19). Each Paint handler reads shared state on script:
' the MiniUnitInfoOn toggle, the FieldState code of its one cell, the Energy and Ammo values for
' that same cell, and FieldSideLength for the cell size. A handler draws only when the toggle is
' on and the cell's code is in the accepted list. It then builds a maroon energy frame, a lime
' energy bar and a yellow ammunition bar along the bottom of the box and fills them in that order.
' The handlers only read this state, so the bars change only when a box is repainted.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the energy and ammunition bars for board cell (7, 28). The boxes are numbered row by
    ''' row from 1, with 30 cells per row, so box N reads row (N - 1) \ 30 and column (N - 1) Mod
    ''' 30. For box 239 that is 238 \ 30 = 7 and 238 Mod 30 = 28. The handlers below repeat this
    ''' body with only those two indices changed, so any change to the bar layout, the scale or the
    ''' unit list has to be made in every copy.
    ''' </summary>
    Private Sub PictureBoxField239_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField239.Paint
        ' With the small unit display off, this handler draws nothing and the cell keeps only what
        ' the box itself painted.
        If script.MiniUnitInfoOn = True Then
            ' The code is read again on every paint. A cell whose code moves outside the list
            ' loses its bars the next time its box repaints, and a cell whose code enters the list
            ' gains them.
            Select Case script.FieldState(7, 28)
                ' Only these FieldState codes get bars. Every other code leaves through Case Else
                ' without drawing anything, and the same list appears in each handler.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' Exit Select only leaves the Select block, so matching codes carry on to the
                    ' drawing below.
                    Exit Select
                Case Else
                    ' Leaving here also skips the Energy and Ammo reads, so those arrays are never
                    ' looked at for a cell whose code is outside the list.
                    Exit Sub
            End Select
            ' The frame leaves one pixel free on the left and the right (x = 1, width side - 2)
            ' and covers rows side - 8 to side - 6 of the cell. With a side of 40 it is 38 pixels
            ' wide and starts at y = 32.
            Dim EnergyFrame As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Division with / is floating point, so the ratio is not truncated before scaling, and
            ' CInt then rounds to the nearest whole pixel, with halves going to the even number.
            ' Energy 200 fills the frame exactly. With a side of 40, energy 100 gives 100 / 200 *
            ' 38 = 19 pixels, and energy 1 gives 0.19, which rounds to 0 and draws no bar.
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(7, 28) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammunition is scaled against 8 instead of 200 and covers rows side - 4 to side - 2.
            ' That leaves one blank row (side - 5) between the two bars and one at the bottom
            ' edge. With a side of 40, ammo 3 gives 3 / 8 * 38 = 14.25, which rounds to 14 pixels.
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(7, 28) / 8 * (script.FieldSideLength - 2)), 3)

            ' The frame has to be filled before the energy bar, because the lime bar paints over
            ' it. The maroon still showing to the right of the bar marks energy already lost.
            ' Swapping these two calls would hide the energy bar behind the frame.
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyFrame)
            ' The Brushes members are shared framework objects and are used here without disposal.
            ' A brush created in this handler would need disposing after the fills.
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            ' The ammunition bar has no frame of its own, so whatever the box painted before this
            ' handler shows through beside it.
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub

    ''' <summary>
    ''' Box 240 is the last column of row 7: 239 \ 30 = 7 and 239 Mod 30 = 29.
    ''' </summary>
    Private Sub PictureBoxField240_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField240.Paint
        ' The toggle is tested before the cell is examined. Turning it off hides the bars in every
        ' handler here, but each box shows that change only when it is next repainted.
        If script.MiniUnitInfoOn = True Then
            ' Column 29 is the highest index the 30-per-row numbering reaches, so (7, 29) is the
            ' right-hand end of row 7.
            Select Case script.FieldState(7, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Exit Select
                Case Else
                    Exit Sub
            End Select
            ' The frame and both bars start at x = 1 and use side - 2 as their full length. A full
            ' bar therefore ends on the same last pixel as the frame, x = side - 2.
            Dim EnergyFrame As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With a side of 40, energy 50 gives 0.25 * 38 = 9.5, which CInt rounds to 10. Energy
            ' 150 gives 28.5, which rounds down to 28, because halves go to the even number.
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(7, 29) / 200 * (script.FieldSideLength - 2)), 3)
            ' With a side of 40, ammo 8 gives 8 / 8 * 38 = 38 pixels, the full frame width. Ammo 2
            ' gives 9.5, which rounds to 10.
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(7, 29) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, EnergyFrame)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            ' The yellow fill comes last but overlaps neither of the other two. Its rows, side - 4
            ' to side - 2, lie below the frame's rows, side - 8 to side - 6, so its place in the
            ' order matters only against what the box itself drew.
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub

    ''' <summary>
    ''' Box 241 starts row 8: 240 \ 30 = 8 and 240 Mod 30 = 0, so the column index wraps back to 0
    ''' here.
    ''' </summary>
    Private Sub PictureBoxField241_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField241.Paint
        If script.MiniUnitInfoOn = True Then
            ' FieldState, Energy and Ammo must all be read with the same (row, column) pair.
            ' Otherwise the bars would describe a different cell from the one whose code was
            ' tested.
            Select Case script.FieldState(8, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Exit Select
                Case Else
                    Exit Sub
            End Select
            ' The frame's size and position do not depend on the cell's values. It appears in full
            ' in every box with an accepted code, even when energy is 0 and the bar width comes
            ' out as 0.
            Dim EnergyFrame As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy from 0 to 200 keeps the lime bar within the frame. A larger value gives a
            ' width above side - 2, and the bar then reaches past the frame's right end.
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 0) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo likewise stays within the frame's width only for values from 0 to 8. With a
            ' side of 40, ammo 4 gives exactly half, 19 pixels.
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 0) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, EnergyFrame)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub

    ''' <summary>
    ''' Box 242 reads cell (8, 1): 241 \ 30 = 8 and 241 Mod 30 = 1.
    ''' </summary>
    Private Sub PictureBoxField242_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField242.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(8, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Exit Select
                Case Else
                    Exit Sub
            End Select
            ' With a smaller side such as 20, the frame is 18 pixels wide on rows 12 to 14 and the
            ' ammo bar sits on rows 16 to 18. The bars keep the same offsets from the bottom edge
            ' whatever the cell size.
            Dim EnergyFrame As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 1) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 1) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, EnergyFrame)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub

    ''' <summary>
    ''' Box 243 reads cell (8, 2): 242 \ 30 = 8 and 242 Mod 30 = 2.
    ''' </summary>
    Private Sub PictureBoxField243_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField243.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(8, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Exit Select
                Case Else
                    Exit Sub
            End Select
            Dim EnergyFrame As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With a side of 20, energy 100 gives 100 / 200 * 18 = 9 pixels, half of the frame.
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 2) / 200 * (script.FieldSideLength - 2)), 3)
            ' With a side of 20, ammo 3 gives 3 / 8 * 18 = 6.75, which rounds to 7 pixels.
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 2) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, EnergyFrame)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub

    ''' <summary>
    ''' Box 244 reads cell (8, 3): 243 \ 30 = 8 and 243 Mod 30 = 3.
    ''' </summary>
    Private Sub PictureBoxField244_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField244.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(8, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Exit Select
                Case Else
                    Exit Sub
            End Select
            Dim EnergyFrame As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' The expression is evaluated left to right as (energy / 200) * width. With energy 40
            ' and a side of 40 that is 0.2 * 38 = 7.6, which CInt rounds to 8 pixels.
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 3) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 3) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, EnergyFrame)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub

    ''' <summary>
    ''' Box 245 reads cell (8, 4): 244 \ 30 = 8 and 244 Mod 30 = 4.
    ''' </summary>
    Private Sub PictureBoxField245_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField245.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(8, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Exit Select
                Case Else
                    Exit Sub
            End Select
            Dim EnergyFrame As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 4) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 4) / 8 * (script.FieldSideLength - 2)), 3)

            ' e.Graphics draws in the box's own client coordinates. Every handler can therefore
            ' use the same numbers wherever its box sits on the form.
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyFrame)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub

    ''' <summary>
    ''' Box 246 reads cell (8, 5): 245 \ 30 = 8 and 245 Mod 30 = 5.
    ''' </summary>
    Private Sub PictureBoxField246_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField246.Paint
        ' Each handler tests the toggle on its own, with no shared helper. A change to when bars
        ' appear has to be repeated in every handler, just as for the layout.
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(8, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Exit Select
                Case Else
                    Exit Sub
            End Select
            Dim EnergyFrame As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 5) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 5) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, EnergyFrame)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub

    ''' <summary>
    ''' Box 247 reads cell (8, 6): 246 \ 30 = 8 and 246 Mod 30 = 6.
    ''' </summary>
    Private Sub PictureBoxField247_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField247.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(8, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Exit Select
                Case Else
                    Exit Sub
            End Select
            ' For a given FieldSideLength, every handler builds the same frame rectangle. Only the
            ' two bar widths differ from cell to cell.
            Dim EnergyFrame As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 6) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 6) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, EnergyFrame)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub

    ''' <summary>
    ''' Box 248 reads cell (8, 7): 247 \ 30 = 8 and 247 Mod 30 = 7.
    ''' </summary>
    Private Sub PictureBoxField248_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField248.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(8, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Exit Select
                Case Else
                    Exit Sub
            End Select
            Dim EnergyFrame As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 7) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 7) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, EnergyFrame)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub

    ''' <summary>
    ''' Box 249 reads cell (8, 8). Here the row and column indices are equal, so this is the one
    ''' handler where swapping the two would not change the cell that is read.
    ''' </summary>
    Private Sub PictureBoxField249_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField249.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(8, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Exit Select
                Case Else
                    Exit Sub
            End Select
            Dim EnergyFrame As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 8) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 8) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, EnergyFrame)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub

    ''' <summary>
    ''' Box 250 reads cell (8, 9): 249 \ 30 = 8 and 249 Mod 30 = 9.
    ''' </summary>
    Private Sub PictureBoxField250_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField250.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(8, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Exit Select
                Case Else
                    Exit Sub
            End Select
            Dim EnergyFrame As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 9) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 9) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, EnergyFrame)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub

    ''' <summary>
    ''' Box 251 reads cell (8, 10): 250 \ 30 = 8 and 250 Mod 30 = 10.
    ''' </summary>
    Private Sub PictureBoxField251_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField251.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(8, 10)
                ' Codes 16 to 19 form an unbroken run, while the run from 1 to 11 skips 3, 6 and
                ' 9. Cells with those skipped codes, with 0, with 12 to 15, or with anything above
                ' 19 get no bars.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Exit Select
                Case Else
                    Exit Sub
            End Select
            Dim EnergyFrame As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 10) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 10) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, EnergyFrame)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub

    ''' <summary>
    ''' Box 252 reads cell (8, 11): 251 \ 30 = 8 and 251 Mod 30 = 11.
    ''' </summary>
    Private Sub PictureBoxField252_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField252.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(8, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Exit Select
                Case Else
                    Exit Sub
            End Select
            Dim EnergyFrame As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 11) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 11) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, EnergyFrame)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub

    ''' <summary>
    ''' Box 253 reads cell (8, 12): 252 \ 30 = 8 and 252 Mod 30 = 12.
    ''' </summary>
    Private Sub PictureBoxField253_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField253.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(8, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Exit Select
                Case Else
                    Exit Sub
            End Select
            Dim EnergyFrame As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 12) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 12) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, EnergyFrame)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub

    ''' <summary>
    ''' Box 254 reads cell (8, 13): 253 \ 30 = 8 and 253 Mod 30 = 13.
    ''' </summary>
    Private Sub PictureBoxField254_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField254.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(8, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Exit Select
                Case Else
                    Exit Sub
            End Select
            Dim EnergyFrame As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 13) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 13) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, EnergyFrame)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub

    ''' <summary>
    ''' Box 255 reads cell (8, 14): 254 \ 30 = 8 and 254 Mod 30 = 14.
    ''' </summary>
    Private Sub PictureBoxField255_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField255.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(8, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Exit Select
                Case Else
                    Exit Sub
            End Select
            Dim EnergyFrame As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 14) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 14) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, EnergyFrame)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub

    ''' <summary>
    ''' Box 256 reads cell (8, 15): 255 \ 30 = 8 and 255 Mod 30 = 15, halfway along the 30 columns
    ''' of row 8.
    ''' </summary>
    Private Sub PictureBoxField256_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField256.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(8, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Exit Select
                Case Else
                    Exit Sub
            End Select
            Dim EnergyFrame As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 15) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 15) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, EnergyFrame)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub

    ''' <summary>
    ''' Box 257 reads cell (8, 16): 256 \ 30 = 8 and 256 Mod 30 = 16.
    ''' </summary>
    Private Sub PictureBoxField257_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField257.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(8, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Exit Select
                Case Else
                    Exit Sub
            End Select
            Dim EnergyFrame As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 16) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 16) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, EnergyFrame)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub

    ''' <summary>
    ''' Box 258 reads cell (8, 17): 257 \ 30 = 8 and 257 Mod 30 = 17.
    ''' </summary>
    Private Sub PictureBoxField258_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField258.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(8, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Exit Select
                Case Else
                    Exit Sub
            End Select
            Dim EnergyFrame As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 17) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 17) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, EnergyFrame)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub

    ''' <summary>
    ''' Box 259 reads cell (8, 18): 258 \ 30 = 8 and 258 Mod 30 = 18.
    ''' </summary>
    Private Sub PictureBoxField259_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField259.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(8, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Exit Select
                Case Else
                    Exit Sub
            End Select
            Dim EnergyFrame As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 18) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 18) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, EnergyFrame)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub

    ''' <summary>
    ''' Box 260 reads cell (8, 19): 259 \ 30 = 8 and 259 Mod 30 = 19.
    ''' </summary>
    Private Sub PictureBoxField260_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField260.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(8, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Exit Select
                Case Else
                    Exit Sub
            End Select
            Dim EnergyFrame As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 19) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 19) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, EnergyFrame)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            ' Nothing drawn here is stored. Each repaint of the box builds the three rectangles
            ' again from the current values, so the bars always follow the latest Energy and Ammo
            ' for this cell.
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
    End Sub

End Class
