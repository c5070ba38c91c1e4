' Draws two thin status bars, energy and ammo, over single field tiles, with one Paint handler per
' PictureBox for the cells (49, 22) through (50, 13) in order. Each handler checks the shared
' script.MiniUnitInfoOn flag first, then its own cell's FieldState code. Only for the listed codes
' does it read that cell's Energy and Ammo and scale them to the tile width taken from
' script.FieldSideLength. No state is kept in the form between paints, since every value comes
' from the shared script object. The handlers repeat the same statements and differ only in their
' hard-coded cell indices, so a layout change has to be made in each of them alike.
Option Strict On

Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paints the bars for cell (49, 22). In each handler, the box number minus one equals the
    ''' first index times 30 plus the second, as 1492 = 49 * 30 + 22.
    ''' </summary>
    Private Sub PictureBoxField1493_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1493.Paint
        ' FieldState, Energy and Ammo are read only when the box paints, so a change shows only
        ' after it repaints. With the option off, the tile keeps only what the PictureBox drew
        ' itself.
        If script.MiniUnitInfoOn Then
            ' The cell indices are fixed for this box, so the handler never uses sender. Reusing
            ' it for another PictureBox would mean editing every index in it.
            Select Case script.FieldState(49, 22)
                ' Only these state codes get bars. Every other code, such as 0, 3, 6, 9 and 12 to
                ' 15, leaves the handler without drawing anything over the tile.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                ' A matching code has an empty Case body, so control falls out of End Select and
                ' on to the drawing code below.
                Case Else
                    ' Exit Sub leaves the whole handler and not only the Select, so for a skipped
                    ' state no rectangle is built and Energy and Ammo are never read.
                    Exit Sub
            End Select
            ' The three rectangles are locals rebuilt on every paint. A holds the ammo bar, B the
            ' energy bar and E the energy background, and all of them start at x = 1, so the bars
            ' grow from the left edge.
            Dim rectangleA, rectangleB, rectangleE As Rectangle
            ' The background spans the inner width, with x running from 1 to FieldSideLength - 2
            ' and a one-pixel margin on each side. The energy row covers FieldSideLength - 8 to -
            ' 6, one empty row follows, the ammo row covers - 4 to - 2, and the bottom row stays
            ' free. FieldSideLength must be at least 8 for the top row to fall inside the box.
            rectangleE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' The / operator always gives a Double in Visual Basic, so Energy / 200 is a fraction
            ' and not integer division. Option Strict requires the CInt, which rounds half to
            ' even. With FieldSideLength 32 the full width is 30, so Energy 100 gives 15 pixels,
            ' and Energy 10 gives 1.5, which rounds to 2.
            rectangleB = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(49, 22) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo is scaled against 8 the same way. With a width of 30, Ammo 3 gives 11.25 and is
            ' drawn as 11 pixels, and Ammo 8 fills the whole width. Ammo above 8, or Energy above
            ' 200, makes a bar wider than the maroon background.
            rectangleA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(49, 22) / 8 * (script.FieldSideLength - 2)), 3)
            ' The maroon background has to be filled before the lime bar. The lime then covers
            ' part of it, and the maroon left showing is the missing energy. Swapping these two
            ' calls would hide the energy bar. The ammo row has no background, so zero ammo draws
            ' nothing at all.
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            ' Brushes.Lime and the other Brushes members are shared system brushes, so they are
            ' used directly and must not be disposed here.
            e.Graphics.FillRectangle(Brushes.Lime, rectangleB)
            ' The yellow ammo bar lies on its own rows below the empty row and overlaps neither
            ' energy fill, so moving this call before or after them changes nothing on screen.
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (49, 23), since 1493 = 49 * 30 + 23.
    ''' </summary>
    Private Sub PictureBoxField1494_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1494.Paint
        ' As in every handler here, the whole body is skipped when MiniUnitInfoOn is False, and
        ' FieldState is then not read at all.
        If script.MiniUnitInfoOn Then
            ' The Select only filters. Its matching branch runs no code, and any other value of
            ' cell (49, 23) ends the handler.
            Select Case script.FieldState(49, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleA, rectangleB, rectangleE As Rectangle
            ' With FieldSideLength 20 the background is Rectangle(1, 12, 18, 3), which covers rows
            ' 12 to 14, and the ammo row then starts at y = 16.
            rectangleE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' On an 18-pixel width, Energy 50 gives 4.5, which CInt rounds to the even 4. Energy
            ' 150 gives 13.5, which rounds to 14.
            rectangleB = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(49, 23) / 200 * (script.FieldSideLength - 2)), 3)
            rectangleA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(49, 23) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleB)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (49, 24), since 1494 = 49 * 30 + 24.
    ''' </summary>
    Private Sub PictureBoxField1495_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1495.Paint
        If script.MiniUnitInfoOn Then
            ' Negative codes and codes of 20 or above also fall into Case Else, so states outside
            ' the list draw nothing.
            Select Case script.FieldState(49, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleA, rectangleB, rectangleE As Rectangle
            rectangleE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            rectangleB = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(49, 24) / 200 * (script.FieldSideLength - 2)), 3)
            ' On an 18-pixel width, Ammo 1 gives 2.25 and draws 2 pixels, and Ammo 4 gives exactly
            ' 9.
            rectangleA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(49, 24) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleB)
            ' The yellow row begins four pixels above the bottom edge, so the last row of the tile
            ' is never painted by this handler.
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (49, 25), since 1495 = 49 * 30 + 25.
    ''' </summary>
    Private Sub PictureBoxField1496_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1496.Paint
        If script.MiniUnitInfoOn Then
            ' Codes 16 to 19 pass along with the lower listed codes, while 20 and up take the Else
            ' branch like the skipped codes below them.
            Select Case script.FieldState(49, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleA, rectangleB, rectangleE As Rectangle
            rectangleE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 0 gives a width of 0, so the lime fill adds nothing and the full maroon row
            ' shows.
            rectangleB = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(49, 25) / 200 * (script.FieldSideLength - 2)), 3)
            rectangleA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(49, 25) / 8 * (script.FieldSideLength - 2)), 3)
            ' The maroon row is always the full inner width, whatever the energy, so it marks the
            ' scale that the lime bar is measured against.
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleB)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (49, 26), since 1496 = 49 * 30 + 26.
    ''' </summary>
    Private Sub PictureBoxField1497_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1497.Paint
        ' Each handler reads MiniUnitInfoOn on its own, so boxes painted at different moments can
        ' differ if the flag changes between their paints.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(49, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleA, rectangleB, rectangleE As Rectangle
            ' The Rectangle arguments are x, y, width and height. Only the widths of the two bars
            ' depend on the cell, and everything else depends on FieldSideLength alone.
            rectangleE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            rectangleB = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(49, 26) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo and energy are scaled independently of each other, so a full ammo bar can sit
            ' under an almost empty energy bar.
            rectangleA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(49, 26) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleB)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (49, 27), since 1497 = 49 * 30 + 27.
    ''' </summary>
    Private Sub PictureBoxField1498_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1498.Paint
        If script.MiniUnitInfoOn Then
            ' The same twelve codes are accepted here as in every other handler, now for cell (49,
            ' 27).
            Select Case script.FieldState(49, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleA, rectangleB, rectangleE As Rectangle
            rectangleE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' CInt throws an OverflowException when the scaled width lies outside the Integer
            ' range, so an extreme Energy value would end this paint with that exception.
            rectangleB = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(49, 27) / 200 * (script.FieldSideLength - 2)), 3)
            rectangleA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(49, 27) / 8 * (script.FieldSideLength - 2)), 3)
            ' E is filled every time the bars show, even at full energy, when the lime bar then
            ' covers it completely.
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleB)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (49, 28), since 1498 = 49 * 30 + 28.
    ''' </summary>
    Private Sub PictureBoxField1499_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1499.Paint
        If script.MiniUnitInfoOn Then
            ' Only the value at (49, 28) decides here. Neighbouring cells play no part in whether
            ' this tile gets bars.
            Select Case script.FieldState(49, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleA, rectangleB, rectangleE As Rectangle
            rectangleE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With a width of 30, Energy 200 gives 200 / 200 * 30 = 30, which exactly fills the
            ' background, so no maroon is left.
            rectangleB = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(49, 28) / 200 * (script.FieldSideLength - 2)), 3)
            rectangleA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(49, 28) / 8 * (script.FieldSideLength - 2)), 3)
            ' Maroon first, then lime on the same rows, so the visible maroon length equals the
            ' inner width minus the energy width.
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleB)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (49, 29), since 1499 = 49 * 30 + 29. The next box wraps to the next first
    ''' index.
    ''' </summary>
    Private Sub PictureBoxField1500_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1500.Paint
        If script.MiniUnitInfoOn Then
            ' The second index here is 29, the last in its run of 30, since the indices run from 0
            ' to 29.
            Select Case script.FieldState(49, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleA, rectangleB, rectangleE As Rectangle
            rectangleE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            rectangleB = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(49, 29) / 200 * (script.FieldSideLength - 2)), 3)
            ' On a width of 30, Ammo 5 gives 18.75, which is drawn as 19 pixels.
            rectangleA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(49, 29) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleB)
            ' Like every fill here, this uses the Graphics from the event arguments, which is only
            ' used inside the handler and not kept.
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (50, 0), since 1500 = 50 * 30 + 0. The second index starts again at zero here.
    ''' </summary>
    Private Sub PictureBoxField1501_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1501.Paint
        If script.MiniUnitInfoOn Then
            ' Cell (50, 0) uses the same state filter, so a tile in a skipped state keeps only the
            ' image the PictureBox painted itself.
            Select Case script.FieldState(50, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleA, rectangleB, rectangleE As Rectangle
            ' FieldSideLength is read again in each of the three rectangle lines, and all three
            ' must see the same value for the bars to line up with their background.
            rectangleE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' On a width of 30, Energy 1 gives 0.15, which rounds to 0, so a very low energy
            ' leaves the lime bar with no visible pixels.
            rectangleB = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(50, 0) / 200 * (script.FieldSideLength - 2)), 3)
            rectangleA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(50, 0) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleB)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (50, 1), since 1501 = 50 * 30 + 1.
    ''' </summary>
    Private Sub PictureBoxField1502_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1502.Paint
        If script.MiniUnitInfoOn Then
            ' Each handler reads FieldState once, so the accepted codes decide for this single
            ' paint only.
            Select Case script.FieldState(50, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleA, rectangleB, rectangleE As Rectangle
            rectangleE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            rectangleB = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(50, 1) / 200 * (script.FieldSideLength - 2)), 3)
            ' On a width of 30, Ammo 2 gives 7.5, and CInt rounds half to even, which gives 8.
            rectangleA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(50, 1) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleB)
            ' With Ammo 0 the yellow width is 0, and the ammo rows show only whatever lay under
            ' them.
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (50, 2), since 1502 = 50 * 30 + 2.
    ''' </summary>
    Private Sub PictureBoxField1503_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1503.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(50, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleA, rectangleB, rectangleE As Rectangle
            rectangleE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' On a width of 30, Energy 75 gives 11.25 and draws 11 pixels, while Energy 25 gives
            ' 3.75 and draws 4.
            rectangleB = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(50, 2) / 200 * (script.FieldSideLength - 2)), 3)
            ' On a width of 30, Ammo 7 gives 26.25 and draws 26 pixels, leaving a 4-pixel gap
            ' short of the full row.
            rectangleA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(50, 2) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleB)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (50, 3), since 1503 = 50 * 30 + 3.
    ''' </summary>
    Private Sub PictureBoxField1504_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1504.Paint
        If script.MiniUnitInfoOn Then
            ' The list skips 3, 6 and 9 among the low codes, so codes 1 to 11 do not all pass.
            Select Case script.FieldState(50, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleA, rectangleB, rectangleE As Rectangle
            ' With FieldSideLength 10 the inner width is 8, and the energy rows are 2 to 4 and the
            ' ammo rows 6 to 8.
            rectangleE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' At that width of 8, Energy 100 gives exactly 4 pixels, which is half the maroon row.
            rectangleB = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(50, 3) / 200 * (script.FieldSideLength - 2)), 3)
            rectangleA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(50, 3) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleB)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (50, 4), since 1504 = 50 * 30 + 4.
    ''' </summary>
    Private Sub PictureBoxField1505_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1505.Paint
        If script.MiniUnitInfoOn Then
            ' Reading FieldState before anything else keeps Energy and Ammo unread for tiles that
            ' would not show them.
            Select Case script.FieldState(50, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleA, rectangleB, rectangleE As Rectangle
            ' FieldSideLength 8 puts the energy row at y = 0, the smallest size whose rows all
            ' start inside the box.
            rectangleE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            rectangleB = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(50, 4) / 200 * (script.FieldSideLength - 2)), 3)
            ' At that width of 6, Ammo 8 gives 6, and Ammo 4 gives 3.
            rectangleA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(50, 4) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleB)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (50, 5), since 1505 = 50 * 30 + 5.
    ''' </summary>
    Private Sub PictureBoxField1506_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1506.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(50, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleA, rectangleB, rectangleE As Rectangle
            rectangleE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 16 the width is 14, and Energy 125 gives 8.75, which draws as 9
            ' pixels.
            rectangleB = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(50, 5) / 200 * (script.FieldSideLength - 2)), 3)
            ' At a width of 14, Ammo 6 gives 10.5, and rounding to even draws 10.
            rectangleA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(50, 5) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleB)
            ' The three fills use fixed colours, so the colour does not show which state code let
            ' the tile through.
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (50, 6), since 1506 = 50 * 30 + 6.
    ''' </summary>
    Private Sub PictureBoxField1507_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1507.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(50, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleA, rectangleB, rectangleE As Rectangle
            ' Only the height of 3 and the offsets of 8 and 4 set the row layout. Changing one of
            ' them means checking that the rows still fit inside the box.
            rectangleE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' The energy divisor of 200 and the ammo divisor of 8 are the values that map to a
            ' full-width bar.
            rectangleB = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(50, 6) / 200 * (script.FieldSideLength - 2)), 3)
            rectangleA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(50, 6) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleB)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (50, 7), since 1507 = 50 * 30 + 7.
    ''' </summary>
    Private Sub PictureBoxField1508_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1508.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(50, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleA, rectangleB, rectangleE As Rectangle
            rectangleE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' On a width of 30, Energy 180 gives 27 pixels, which leaves 3 maroon pixels visible
            ' at the right.
            rectangleB = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(50, 7) / 200 * (script.FieldSideLength - 2)), 3)
            ' On a width of 30, Ammo 6 gives 22.5, and rounding to even draws 22.
            rectangleA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(50, 7) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleB)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (50, 8), since 1508 = 50 * 30 + 8.
    ''' </summary>
    Private Sub PictureBoxField1509_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1509.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(50, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleA, rectangleB, rectangleE As Rectangle
            rectangleE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 120 on a width of 30 gives exactly 18, so no rounding is involved.
            rectangleB = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(50, 8) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 1 on a width of 30 gives 3.75 and draws 4 pixels.
            rectangleA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(50, 8) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleB)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (50, 9), since 1509 = 50 * 30 + 9.
    ''' </summary>
    Private Sub PictureBoxField1510_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1510.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(50, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleA, rectangleB, rectangleE As Rectangle
            rectangleE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' On an 18-pixel width, Energy 10 gives 0.9 and draws 1 pixel.
            rectangleB = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(50, 9) / 200 * (script.FieldSideLength - 2)), 3)
            ' On an 18-pixel width, Ammo 3 gives 6.75 and draws 7.
            rectangleA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(50, 9) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleB)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (50, 10), since 1510 = 50 * 30 + 10.
    ''' </summary>
    Private Sub PictureBoxField1511_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1511.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(50, 10)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleA, rectangleB, rectangleE As Rectangle
            rectangleE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' The energy bar shares its x, y and height with the background, so only its width
            ' tells the two apart.
            rectangleB = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(50, 10) / 200 * (script.FieldSideLength - 2)), 3)
            ' The ammo bar's y is four pixels lower than the energy rows, which leaves exactly one
            ' empty row between the two bars.
            rectangleA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(50, 10) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleB)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (50, 11), since 1511 = 50 * 30 + 11.
    ''' </summary>
    Private Sub PictureBoxField1512_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1512.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(50, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleA, rectangleB, rectangleE As Rectangle
            rectangleE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' On a width of 14, Energy 50 gives 3.5, and rounding to even draws 4.
            rectangleB = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(50, 11) / 200 * (script.FieldSideLength - 2)), 3)
            ' On a width of 14, Ammo 3 gives 5.25 and draws 5.
            rectangleA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(50, 11) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleB)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (50, 12), since 1512 = 50 * 30 + 12.
    ''' </summary>
    Private Sub PictureBoxField1513_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1513.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(50, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleA, rectangleB, rectangleE As Rectangle
            rectangleE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' The scaling is linear, so doubling Energy doubles the bar width apart from rounding:
            ' 40 and 80 on a width of 30 give 6 and 12.
            rectangleB = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(50, 12) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 8 gives the full width at any FieldSideLength, because 8 / 8 is exactly 1.
            rectangleA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(50, 12) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleB)
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (50, 13), since 1513 = 50 * 30 + 13.
    ''' </summary>
    Private Sub PictureBoxField1514_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1514.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(50, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    Exit Sub
            End Select
            Dim rectangleA, rectangleB, rectangleE As Rectangle
            rectangleE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' The rows depend only on FieldSideLength, so every tile shows its bars at the same
            ' height whatever its cell.
            rectangleB = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(50, 13) / 200 * (script.FieldSideLength - 2)), 3)
            rectangleA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(50, 13) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectangleE)
            e.Graphics.FillRectangle(Brushes.Lime, rectangleB)
            ' This is the last fill for cell (50, 13). Nothing else is drawn after it, so the ammo
            ' bar ends up topmost in its rows.
            e.Graphics.FillRectangle(Brushes.Yellow, rectangleA)
        End If
    End Sub
End Class
