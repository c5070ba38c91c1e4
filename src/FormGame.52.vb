' Paints a three-bar status overlay onto the PictureBoxes for board cells 591 to 612, which cover
' row 19 columns 20 to 29 and row 20 columns 0 to 11 of the shared script arrays. Each handler
' runs when Windows Forms repaints its box and first checks the global MiniUnitInfoOn switch. It
' then looks up its cell's FieldState, and only for a listed set of states reads that cell's
' Energy and Ammo. Those two values are scaled against fixed maxima of 200 and 8 into bar widths
' that follow script.FieldSideLength. Nothing is kept between paints, so a changed value shows
' only after the box is repainted.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every PictureBoxField handler in this file repeats the same drawing for one board cell, and
    ''' only the Handles clause and the cell indices differ. The bar positions assume
    ''' FieldSideLength is at least 8. Below that, FieldSideLength - 8 turns negative and the energy
    ''' bars start above the top of the box.
    ''' </summary>
    Private Sub PictureBoxField591_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField591.Paint
        'Mini Unit Info, EP, WP Bar
        If script.MiniUnitInfoOn = True Then
            ' Drawing goes onto the box's own Graphics, so the rectangles are in that PictureBox's
            ' client coordinates. The bars are painted over whatever the box already shows.
            Select Case script.FieldState(19, 20)
                ' Only these FieldState values get bars. Any other value, 0 included, falls
                ' through the Select and nothing is drawn.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' Rectangle is a structure, so these three are plain values rebuilt on every
                    ' paint. Declaring them inside the Case keeps them out of the branch that
                    ' draws nothing.
                    Dim RectangleWP, RectangleEP, RectangleEPMax As Rectangle
                    ' Both rows of bars start at x = 1 and are at most FieldSideLength - 2 wide,
                    ' which keeps one pixel clear on each side of the cell. With FieldSideLength
                    ' 40 the maroon bar is (1, 32, 38, 3) and fills rows 32 to 34.
                    RectangleEPMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The "/" here is floating-point division, so nothing is cut off before CInt.
                    ' With Energy 150 and FieldSideLength 40, 150 / 200 * 38 = 28.5. CInt rounds
                    ' halves to the nearest even number, so the bar is 28 pixels wide rather than
                    ' 29. Energy 200 makes the lime bar exactly as wide as the maroon one, so the
                    ' scale assumes Energy stays within 0 to 200. Energy 0 gives a zero-width
                    ' rectangle and leaves only the maroon bar visible.
                    RectangleEP = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 20) / 200 * (script.FieldSideLength - 2)), 3)
                    ' The yellow bar starts at FieldSideLength - 4. For a side length of 40 it
                    ' fills rows 36 to 38, leaving row 35 as a gap under the energy bars and row
                    ' 39 free at the bottom. Ammo is measured against 8: Ammo 3 gives 3 / 8 * 38 =
                    ' 14.25, drawn 14 pixels wide, and Ammo 8 fills the full 38 pixels.
                    RectangleWP = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 20) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Brushes.Maroon, Lime and Yellow are shared System.Drawing brushes owned by
                    ' the Brushes class. That is why they are used directly and not created or
                    ' disposed per paint.
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEPMax)
                    ' The lime bar is filled after the maroon one so that it covers the maroon
                    ' bar's left part. With the order swapped, the full-width maroon bar would
                    ' hide it completely.
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEP)
                    ' The yellow row starts four pixels below the energy row and is also 3 high,
                    ' so it never overlaps the maroon or lime bars. Ammo above 8 is not capped:
                    ' Ammo 12 with FieldSideLength 40 gives 12 / 8 * 38 = 57 pixels, 19 more than
                    ' the maroon bar, and whatever falls outside the box is not shown.
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleWP)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 592 reads cell (19, 21), the neighbour to the right of box 591. Apart from that index
    ''' pair it behaves exactly like the handler above.
    ''' </summary>
    Private Sub PictureBoxField592_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField592.Paint
        'Mini Unit Info, EP, WP Bar
        If script.MiniUnitInfoOn = True Then
            ' Energy and Ammo are read only after this state matches the Case list. A cell in
            ' state 3, 6, 9 or 12 to 15 therefore never has its values looked at or drawn.
            Select Case script.FieldState(19, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleWP, RectangleEP, RectangleEPMax As Rectangle
                    RectangleEPMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 32 the bars are at most 30 wide. Energy 100 gives 100 /
                    ' 200 * 30 = 15 pixels, exactly half of the maroon bar.
                    RectangleEP = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 21) / 200 * (script.FieldSideLength - 2)), 3)
                    ' At side length 32 the yellow bar starts at y 28 and covers rows 28 to 30.
                    ' Ammo 5 gives 5 / 8 * 30 = 18.75, which CInt rounds to 19.
                    RectangleWP = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 21) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEPMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEP)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleWP)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 593 reads cell (19, 22) in all three lookups.
    ''' </summary>
    Private Sub PictureBoxField593_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField593.Paint
        'Mini Unit Info, EP, WP Bar
        If script.MiniUnitInfoOn = True Then
            ' MiniUnitInfoOn is tested before this lookup, so with the switch off FieldState is
            ' not read at all and the box keeps only what it already shows.
            Select Case script.FieldState(19, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleWP, RectangleEP, RectangleEPMax As Rectangle
                    RectangleEPMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Small energy values can vanish. With FieldSideLength 40, Energy 1 gives 0.19
                    ' and Energy 2 gives 0.38, and both round to width 0. Energy 3 gives 0.57 and
                    ' is the first value that draws a 1-pixel lime bar.
                    RectangleEP = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 22) / 200 * (script.FieldSideLength - 2)), 3)
                    RectangleWP = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 22) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEPMax)
                    ' The lime bar uses the same y and height as the maroon one. It only changes
                    ' how much of the maroon row stays visible and never the row's height.
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEP)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleWP)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 594 reads cell (19, 23), the fourth of the row 19 columns handled here.
    ''' </summary>
    Private Sub PictureBoxField594_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField594.Paint
        'Mini Unit Info, EP, WP Bar
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(19, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleWP, RectangleEP, RectangleEPMax As Rectangle
                    RectangleEPMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 50 with FieldSideLength 48 gives 50 / 200 * 46 = 11.5. CInt rounds
                    ' that to the even neighbour 12, where 10.5 would go down to 10.
                    RectangleEP = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 23) / 200 * (script.FieldSideLength - 2)), 3)
                    ' At side length 48, Ammo 1 gives 46 / 8 = 5.75 and a 6-pixel bar. Each ammo
                    ' point adds 5.75 pixels, so after rounding, neighbouring counts differ by 5
                    ' or 6 pixels (Ammo 2 gives 12 and Ammo 3 gives 17).
                    RectangleWP = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 23) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEPMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEP)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleWP)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 595 reads cell (19, 24).
    ''' </summary>
    Private Sub PictureBoxField595_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField595.Paint
        'Mini Unit Info, EP, WP Bar
        If script.MiniUnitInfoOn = True Then
            ' Any FieldState outside the twelve listed values leaves the box untouched by this
            ' handler, and that includes negative values and anything above 19.
            Select Case script.FieldState(19, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleWP, RectangleEP, RectangleEPMax As Rectangle
                    RectangleEPMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy above 200 is not capped. With side length 40, Energy 250 gives 47.5,
                    ' rounded to 48, so the lime bar ends 10 pixels past the right end of the
                    ' 38-pixel maroon bar.
                    RectangleEP = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 24) / 200 * (script.FieldSideLength - 2)), 3)
                    ' CInt throws an OverflowException if Energy or Ammo is so large that the
                    ' scaled width no longer fits an Integer. That exception then leaves this
                    ' Paint handler.
                    RectangleWP = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 24) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEPMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEP)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleWP)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 596 reads cell (19, 25).
    ''' </summary>
    Private Sub PictureBoxField596_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField596.Paint
        'Mini Unit Info, EP, WP Bar
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(19, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleWP, RectangleEP, RectangleEPMax As Rectangle
                    RectangleEPMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Side length 20 leaves an 18-pixel bar. Energy 150 gives 150 / 200 * 18 =
                    ' 13.5, which rounds to the even 14.
                    RectangleEP = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 25) / 200 * (script.FieldSideLength - 2)), 3)
                    ' At side length 20 the energy row covers rows 12 to 14 and the ammo row
                    ' covers 16 to 18. Ammo 6 gives 6 / 8 * 18 = 13.5 and so also a 14-pixel bar.
                    RectangleWP = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 25) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEPMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEP)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleWP)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 597 reads cell (19, 26).
    ''' </summary>
    Private Sub PictureBoxField597_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField597.Paint
        'Mini Unit Info, EP, WP Bar
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(19, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleWP, RectangleEP, RectangleEPMax As Rectangle
                    RectangleEPMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With side length 40, Energy 25 gives 4.75 and a 5-pixel bar, and Energy 180
                    ' gives 34.2 and a 34-pixel bar.
                    RectangleEP = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 26) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 2 gives 2 / 8 * 38 = 9.5, which CInt rounds to the even 10. Ammo 7
                    ' gives 33.25 and a 33-pixel bar.
                    RectangleWP = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 26) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEPMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEP)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleWP)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 598 reads cell (19, 27).
    ''' </summary>
    Private Sub PictureBoxField598_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField598.Paint
        'Mini Unit Info, EP, WP Bar
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(19, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleWP, RectangleEP, RectangleEPMax As Rectangle
                    RectangleEPMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    RectangleEP = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 27) / 200 * (script.FieldSideLength - 2)), 3)
                    RectangleWP = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 27) / 8 * (script.FieldSideLength - 2)), 3)
                    ' The fills go straight to e.Graphics, which belongs to the Paint event and is
                    ' only valid while this handler runs. The bars must therefore be redrawn on
                    ' every paint rather than kept.
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEPMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEP)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleWP)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 599 reads cell (19, 28).
    ''' </summary>
    Private Sub PictureBoxField599_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField599.Paint
        'Mini Unit Info, EP, WP Bar
        If script.MiniUnitInfoOn = True Then
            ' Energy(19, 28) and Ammo(19, 28) below come from the same cell whose state passed
            ' this test, so the bars always describe an enabled cell.
            Select Case script.FieldState(19, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleWP, RectangleEP, RectangleEPMax As Rectangle
                    ' At side length 8, the smallest that keeps the bars inside the box, the
                    ' maroon bar is (1, 0, 6, 3). The yellow bar starts at y 4, so row 3 is the
                    ' only gap between them and row 7 stays free.
                    RectangleEPMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    RectangleEP = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 28) / 200 * (script.FieldSideLength - 2)), 3)
                    RectangleWP = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 28) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEPMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEP)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleWP)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 600 reads cell (19, 29), the last row 19 column handled in this file.
    ''' </summary>
    Private Sub PictureBoxField600_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField600.Paint
        'Mini Unit Info, EP, WP Bar
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(19, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleWP, RectangleEP, RectangleEPMax As Rectangle
                    ' FieldSideLength is read afresh for each rectangle, so the bar geometry
                    ' follows whatever value it holds at paint time. A new side length takes
                    ' effect on each box's next repaint.
                    RectangleEPMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    RectangleEP = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 29) / 200 * (script.FieldSideLength - 2)), 3)
                    RectangleWP = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 29) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEPMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEP)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleWP)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 601 is the first box here that reads row 20 of the arrays.
    ''' </summary>
    Private Sub PictureBoxField601_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField601.Paint
        'Mini Unit Info, EP, WP Bar
        If script.MiniUnitInfoOn = True Then
            ' Box number n reads cell ((n - 1) \ 30, (n - 1) Mod 30), so the second index wraps
            ' from 29 back to 0 here: box 600 reads (19, 29) and box 601 reads (20, 0). A copied
            ' handler must change its Handles clause and all three index pairs together, or it
            ' paints another cell's values.
            Select Case script.FieldState(20, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleWP, RectangleEP, RectangleEPMax As Rectangle
                    RectangleEPMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The Energy and Ammo lookups use the same pair as the FieldState test above.
                    ' If one pair were changed alone, the bars would show a different cell from
                    ' the one whose state allowed drawing.
                    RectangleEP = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 0) / 200 * (script.FieldSideLength - 2)), 3)
                    RectangleWP = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 0) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEPMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEP)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleWP)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 602 reads cell (20, 1).
    ''' </summary>
    Private Sub PictureBoxField602_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField602.Paint
        'Mini Unit Info, EP, WP Bar
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(20, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleWP, RectangleEP, RectangleEPMax As Rectangle
                    RectangleEPMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With side length 40, Energy 100 gives exactly 19 pixels. The lime bar then
                    ' covers half of the 38-pixel maroon bar, and the other 19 pixels stay maroon.
                    RectangleEP = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 1) / 200 * (script.FieldSideLength - 2)), 3)
                    RectangleWP = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 1) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEPMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEP)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleWP)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 603 reads cell (20, 2).
    ''' </summary>
    Private Sub PictureBoxField603_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField603.Paint
        'Mini Unit Info, EP, WP Bar
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(20, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleWP, RectangleEP, RectangleEPMax As Rectangle
                    RectangleEPMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    RectangleEP = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 2) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 0 gives a width of 0 and leaves the yellow row empty. Unlike energy,
                    ' ammo has no full-width bar behind it, so the row shows whatever the box
                    ' already held.
                    RectangleWP = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 2) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEPMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEP)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleWP)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 604 reads cell (20, 3).
    ''' </summary>
    Private Sub PictureBoxField604_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField604.Paint
        'Mini Unit Info, EP, WP Bar
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(20, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleWP, RectangleEP, RectangleEPMax As Rectangle
                    RectangleEPMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    RectangleEP = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 3) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 4 at side length 40 gives exactly 19 pixels, half the row. Ammo 1 gives
                    ' 4.75 and a 5-pixel bar.
                    RectangleWP = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 3) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEPMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEP)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleWP)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 605 reads cell (20, 4).
    ''' </summary>
    Private Sub PictureBoxField605_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField605.Paint
        'Mini Unit Info, EP, WP Bar
        If script.MiniUnitInfoOn = True Then
            ' States 16 to 19 form one unbroken block, while 1 to 11 skip every third value. Both
            ' groups draw the same three bars.
            Select Case script.FieldState(20, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleWP, RectangleEP, RectangleEPMax As Rectangle
                    RectangleEPMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    RectangleEP = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 4) / 200 * (script.FieldSideLength - 2)), 3)
                    RectangleWP = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 4) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEPMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEP)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleWP)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 606 reads cell (20, 5).
    ''' </summary>
    Private Sub PictureBoxField606_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField606.Paint
        'Mini Unit Info, EP, WP Bar
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(20, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleWP, RectangleEP, RectangleEPMax As Rectangle
                    RectangleEPMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    RectangleEP = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 5) / 200 * (script.FieldSideLength - 2)), 3)
                    RectangleWP = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 5) / 8 * (script.FieldSideLength - 2)), 3)
                    ' The maroon bar is drawn whenever the state matches, even with Energy 0. A
                    ' listed cell therefore always shows at least the full-width maroon row.
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEPMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEP)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleWP)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 607 reads cell (20, 6).
    ''' </summary>
    Private Sub PictureBoxField607_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField607.Paint
        'Mini Unit Info, EP, WP Bar
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(20, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleWP, RectangleEP, RectangleEPMax As Rectangle
                    RectangleEPMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 120 at side length 40 gives 120 / 200 * 38 = 22.8, rounded to 23,
                    ' which leaves 15 maroon pixels showing to its right.
                    RectangleEP = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 6) / 200 * (script.FieldSideLength - 2)), 3)
                    RectangleWP = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 6) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEPMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEP)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleWP)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 608 reads cell (20, 7).
    ''' </summary>
    Private Sub PictureBoxField608_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField608.Paint
        'Mini Unit Info, EP, WP Bar
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(20, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleWP, RectangleEP, RectangleEPMax As Rectangle
                    RectangleEPMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' At side length 48, Energy 200 gives 200 / 200 * 46 = 46, the full maroon
                    ' width, with no rounding involved.
                    RectangleEP = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 7) / 200 * (script.FieldSideLength - 2)), 3)
                    RectangleWP = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 7) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEPMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEP)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleWP)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 609 reads cell (20, 8).
    ''' </summary>
    Private Sub PictureBoxField609_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField609.Paint
        'Mini Unit Info, EP, WP Bar
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(20, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleWP, RectangleEP, RectangleEPMax As Rectangle
                    RectangleEPMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    RectangleEP = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 8) / 200 * (script.FieldSideLength - 2)), 3)
                    ' At side length 32, Ammo 8 gives 8 / 8 * 30 = 30, a full yellow row from x 1
                    ' to x 30.
                    RectangleWP = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 8) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEPMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEP)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleWP)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 610 reads cell (20, 9).
    ''' </summary>
    Private Sub PictureBoxField610_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField610.Paint
        'Mini Unit Info, EP, WP Bar
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(20, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleWP, RectangleEP, RectangleEPMax As Rectangle
                    RectangleEPMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 10 at side length 32 gives 10 / 200 * 30 = 1.5, which CInt rounds to
                    ' the even 2.
                    RectangleEP = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 9) / 200 * (script.FieldSideLength - 2)), 3)
                    RectangleWP = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 9) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEPMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEP)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleWP)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 611 reads cell (20, 10).
    ''' </summary>
    Private Sub PictureBoxField611_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField611.Paint
        'Mini Unit Info, EP, WP Bar
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(20, 10)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleWP, RectangleEP, RectangleEPMax As Rectangle
                    RectangleEPMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    RectangleEP = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 10) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 3 at side length 32 gives 3 / 8 * 30 = 11.25 and an 11-pixel bar.
                    RectangleWP = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 10) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEPMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEP)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleWP)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Box 612 reads cell (20, 11), the last cell painted in this file.
    ''' </summary>
    Private Sub PictureBoxField612_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField612.Paint
        'Mini Unit Info, EP, WP Bar
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(20, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleWP, RectangleEP, RectangleEPMax As Rectangle
                    RectangleEPMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    RectangleEP = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 11) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With side length 20, Ammo 8 gives 18 pixels, the full row. Ammo 3 gives
                    ' 6.75, rounded to 7.
                    RectangleWP = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 11) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEPMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEP)
                    ' The yellow bar does not depend on the energy bars and needs no particular
                    ' place in the order. Only the maroon-then-lime pair must keep its sequence.
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleWP)
            End Select
        End If
    End Sub

End Class
