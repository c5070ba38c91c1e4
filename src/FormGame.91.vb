' Draws mini information bars over field cells in row 48, columns 8 through 29, one Paint handler
' per picture box, with each box tied to one fixed cell by its Handles clause and index pair.
' Every handler reads shared state from `script`: the MiniUnitInfoOn switch, the cell's FieldState
' code, its Energy and Ammo values, and FieldSideLength, which sets both the position and the size
' of the bars. Bars appear only when the switch is on and the cell holds one of twelve listed
' state codes. Handlers keep no state between calls, so the bars show values as they are when the
' box repaints.
Partial Public Class FormGame
    Inherits Form

    'ミニユニット情報バー描画
    Private Sub PictureBoxField1449_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1449.Paint
        ' The switch is read on every paint, so turning it on or off changes a box only when that
        ' box next repaints; this handler never clears anything it drew before.
        If script.MiniUnitInfoOn = True Then
            ' Row 48, column 8 is fixed for this box; moving the box to another cell means editing
            ' this index pair and the matching pairs in the Energy and Ammo lookups below.
            Select Case script.FieldState(48, 8)
                ' Only these twelve codes get bars; any other value, such as 0 or the codes 3, 6,
                ' 9 and 12 to 15, matches nothing, and with no Case Else the box gets no bars.
                Case Is = 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The energy track runs from x 1 to x FieldSideLength-2, a one-pixel margin on
                    ' each side, and is 3 pixels high, starting 8 above the bottom; with a side of
                    ' 32 it covers x 1..30 and y 24..26.
                    Dim rectEmpty = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy is scaled against 200 as a full bar. `/` gives a Double, so nothing
                    ' truncates early, and CInt rounds to nearest with ties to even. With side 32,
                    ' energy 100 gives 100/200*30 = 15 pixels, and energy 50 gives 7.5, which
                    ' rounds to 8.
                    Dim rectEn = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(48, 8) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo uses 8 as a full bar on a second row starting 4 above the bottom, with
                    ' a one-pixel gap below the energy row; side 32 and ammo 3 give 3/8*30 =
                    ' 11.25, which rounds to 11, on y 28..30.
                    Dim rectAm = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(48, 8) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Maroon is filled first so the lime fill covers it, and maroon stays visible
                    ' only for the missing share of energy; the ammo row has no backing fill.
                    e.Graphics.FillRectangle(Brushes.Maroon, rectEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEn)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAm)
            End Select
        End If
    End Sub


    'ミニユニット情報バー描画
    Private Sub PictureBoxField1450_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1450.Paint
        If script.MiniUnitInfoOn = True Then
            ' Column 9; across this file the box number minus 1441 gives the column index.
            Select Case script.FieldState(48, 9)
                Case Is = 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectEmpty = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy is read with the same index pair as FieldState, so both arrays must
                    ' use the same row and column layout for the bar to match the cell's state.
                    Dim rectEn = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(48, 9) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rectAm = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(48, 9) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEn)
                    ' Zero ammo gives a zero-width rectangle, so the ammo row stays empty and
                    ' there is no yellow at all.
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAm)
            End Select
        End If
    End Sub


    'ミニユニット情報バー描画
    Private Sub PictureBoxField1451_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1451.Paint
        If script.MiniUnitInfoOn = True Then
            ' Column 10 of row 48.
            Select Case script.FieldState(48, 10)
                Case Is = 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectEmpty = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Zero energy gives width 0, and the whole track then shows only maroon.
                    Dim rectEn = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(48, 10) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rectAm = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(48, 10) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEn)
                    ' These are shared stock brushes, so nothing is created or disposed per paint.
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAm)
            End Select
        End If
    End Sub


    'ミニユニット情報バー描画
    Private Sub PictureBoxField1452_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1452.Paint
        If script.MiniUnitInfoOn = True Then
            ' Column 11 of row 48.
            Select Case script.FieldState(48, 11)
                Case Is = 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectEmpty = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 200 gives exactly the track width, FieldSideLength-2, so the lime bar
                    ' fully covers the maroon.
                    Dim rectEn = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(48, 11) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 8 also fills the full width; with side 32 that is 30 pixels, ending at
                    ' x 30 like the energy track.
                    Dim rectAm = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(48, 11) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEn)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAm)
            End Select
        End If
    End Sub


    'ミニユニット情報バー描画
    Private Sub PictureBoxField1453_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1453.Paint
        If script.MiniUnitInfoOn = True Then
            ' Column 12 of row 48.
            Select Case script.FieldState(48, 12)
                Case Is = 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' All offsets come from FieldSideLength, so the bars scale with cell size;
                    ' with a side of 16 the track is 14 wide on y 8..10 and the ammo row is on y
                    ' 12..14.
                    Dim rectEmpty = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With side 22, a track of 20, energy 25 gives 2.5, and CInt rounds that tie
                    ' down to 2 because 2 is even.
                    Dim rectEn = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(48, 12) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rectAm = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(48, 12) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEn)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAm)
            End Select
        End If
    End Sub


    'ミニユニット情報バー描画
    Private Sub PictureBoxField1454_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1454.Paint
        If script.MiniUnitInfoOn = True Then
            ' Column 13 of row 48.
            Select Case script.FieldState(48, 13)
                Case Is = 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectEmpty = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectEn = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(48, 13) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With side 22, ammo 4 gives 4/8*20 = 10 pixels, exactly half the track.
                    Dim rectAm = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(48, 13) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEn)
                    ' Yellow is on its own row, so its draw order against the other two fills does
                    ' not change the result.
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAm)
            End Select
        End If
    End Sub


    'ミニユニット情報バー描画
    Private Sub PictureBoxField1455_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1455.Paint
        If script.MiniUnitInfoOn = True Then
            ' Column 14 of row 48.
            Select Case script.FieldState(48, 14)
                Case Is = 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The track is rebuilt on every paint, so a change to FieldSideLength shows on
                    ' this box's next repaint without any other update.
                    Dim rectEmpty = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectEn = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(48, 14) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rectAm = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(48, 14) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEn)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAm)
            End Select
        End If
    End Sub


    'ミニユニット情報バー描画
    Private Sub PictureBoxField1456_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1456.Paint
        If script.MiniUnitInfoOn = True Then
            ' Column 15 of row 48.
            Select Case script.FieldState(48, 15)
                Case Is = 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectEmpty = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Each 1 of energy adds 30/200 = 0.15 pixel on a side-32 cell, so the bar
                    ' grows only after several points of change.
                    Dim rectEn = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(48, 15) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rectAm = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(48, 15) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEn)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAm)
            End Select
        End If
    End Sub


    'ミニユニット情報バー描画
    Private Sub PictureBoxField1457_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1457.Paint
        If script.MiniUnitInfoOn = True Then
            ' Column 16 of row 48.
            Select Case script.FieldState(48, 16)
                Case Is = 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectEmpty = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectEn = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(48, 16) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Each round of ammo adds 30/8 = 3.75 pixels on a side-32 cell; ammo 1 shows
                    ' as 4 pixels after rounding.
                    Dim rectAm = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(48, 16) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEn)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAm)
            End Select
        End If
    End Sub


    'ミニユニット情報バー描画
    Private Sub PictureBoxField1458_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1458.Paint
        If script.MiniUnitInfoOn = True Then
            ' Column 17 of row 48.
            Select Case script.FieldState(48, 17)
                Case Is = 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectEmpty = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectEn = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(48, 17) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rectAm = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(48, 17) / 8 * (script.FieldSideLength - 2)), 3)
                    ' The maroon fill must stay before the lime fill; if the order were swapped,
                    ' maroon would cover the energy bar on every paint.
                    e.Graphics.FillRectangle(Brushes.Maroon, rectEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEn)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAm)
            End Select
        End If
    End Sub


    'ミニユニット情報バー描画
    Private Sub PictureBoxField1459_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1459.Paint
        If script.MiniUnitInfoOn = True Then
            ' Column 18 of row 48.
            Select Case script.FieldState(48, 18)
                Case Is = 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectEmpty = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The bar's left edge is fixed at x 1, so lower energy shortens it from the
                    ' right only.
                    Dim rectEn = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(48, 18) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rectAm = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(48, 18) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEn)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAm)
            End Select
        End If
    End Sub


    'ミニユニット情報バー描画
    Private Sub PictureBoxField1460_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1460.Paint
        If script.MiniUnitInfoOn = True Then
            ' Column 19 of row 48.
            Select Case script.FieldState(48, 19)
                Case Is = 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectEmpty = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The Energy lookup must use the same (48, 19) pair as the Select above, or
                    ' the bar would show another cell's value under this cell's state.
                    Dim rectEn = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(48, 19) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rectAm = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(48, 19) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEn)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAm)
            End Select
        End If
    End Sub


    'ミニユニット情報バー描画
    Private Sub PictureBoxField1461_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1461.Paint
        If script.MiniUnitInfoOn = True Then
            ' Column 20 of row 48.
            Select Case script.FieldState(48, 20)
                Case Is = 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectEmpty = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectEn = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(48, 20) / 200 * (script.FieldSideLength - 2)), 3)
                    ' The ammo row starts at FieldSideLength-4 and is 3 high, so its last row is
                    ' at FieldSideLength-2, one pixel above the bottom edge.
                    Dim rectAm = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(48, 20) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEn)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAm)
            End Select
        End If
    End Sub


    'ミニユニット情報バー描画
    Private Sub PictureBoxField1462_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1462.Paint
        If script.MiniUnitInfoOn = True Then
            ' Column 21 of row 48.
            Select Case script.FieldState(48, 21)
                Case Is = 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The track does not depend on the unit's values, so every listed state code
                    ' shows the same full-width maroon base.
                    Dim rectEmpty = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectEn = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(48, 21) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rectAm = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(48, 21) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEn)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAm)
            End Select
        End If
    End Sub


    'ミニユニット情報バー描画
    Private Sub PictureBoxField1463_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1463.Paint
        If script.MiniUnitInfoOn = True Then
            ' Column 22 of row 48.
            Select Case script.FieldState(48, 22)
                Case Is = 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectEmpty = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectEn = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(48, 22) / 200 * (script.FieldSideLength - 2)), 3)
                    ' CInt turns the Double width into a whole pixel count; ammo 5 on a side-32
                    ' cell gives 18.75, which rounds to 19.
                    Dim rectAm = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(48, 22) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEn)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAm)
            End Select
        End If
    End Sub


    'ミニユニット情報バー描画
    Private Sub PictureBoxField1464_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1464.Paint
        If script.MiniUnitInfoOn = True Then
            ' Column 23 of row 48.
            Select Case script.FieldState(48, 23)
                Case Is = 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectEmpty = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 150 on a side-32 cell gives 22.5, which CInt rounds to 22, the even
                    ' neighbour.
                    Dim rectEn = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(48, 23) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rectAm = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(48, 23) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEn)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAm)
            End Select
        End If
    End Sub


    'ミニユニット情報バー描画
    Private Sub PictureBoxField1465_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1465.Paint
        If script.MiniUnitInfoOn = True Then
            ' Column 24 of row 48.
            Select Case script.FieldState(48, 24)
                Case Is = 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectEmpty = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectEn = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(48, 24) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rectAm = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(48, 24) / 8 * (script.FieldSideLength - 2)), 3)
                    ' e.Graphics belongs to this single paint call, so all three fills must happen
                    ' inside the handler.
                    e.Graphics.FillRectangle(Brushes.Maroon, rectEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEn)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAm)
            End Select
        End If
    End Sub


    'ミニユニット情報バー描画
    Private Sub PictureBoxField1466_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1466.Paint
        If script.MiniUnitInfoOn = True Then
            ' Column 25 of row 48.
            Select Case script.FieldState(48, 25)
                Case Is = 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectEmpty = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 10 on a side-32 cell gives 1.5, which rounds to 2, so even a small
                    ' amount shows on screen.
                    Dim rectEn = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(48, 25) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rectAm = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(48, 25) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEn)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAm)
            End Select
        End If
    End Sub


    'ミニユニット情報バー描画
    Private Sub PictureBoxField1467_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1467.Paint
        If script.MiniUnitInfoOn = True Then
            ' Column 26 of row 48.
            Select Case script.FieldState(48, 26)
                Case Is = 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectEmpty = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectEn = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(48, 26) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 7 on a side-32 cell gives 26.25, which rounds to 26, four pixels short
                    ' of full.
                    Dim rectAm = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(48, 26) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEn)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAm)
            End Select
        End If
    End Sub


    'ミニユニット情報バー描画
    Private Sub PictureBoxField1468_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1468.Paint
        If script.MiniUnitInfoOn = True Then
            ' Column 27 of row 48.
            Select Case script.FieldState(48, 27)
                Case Is = 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectEmpty = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 1 on a side-32 cell gives 0.15, which rounds to 0, so very low energy
                    ' shows as pure maroon.
                    Dim rectEn = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(48, 27) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rectAm = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(48, 27) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEn)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAm)
            End Select
        End If
    End Sub


    'ミニユニット情報バー描画
    Private Sub PictureBoxField1469_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1469.Paint
        If script.MiniUnitInfoOn = True Then
            ' Column 28 of row 48.
            Select Case script.FieldState(48, 28)
                Case Is = 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectEmpty = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectEn = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(48, 28) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 2 on a side-32 cell gives exactly 7.5, and CInt rounds that tie to 8.
                    Dim rectAm = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(48, 28) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEn)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAm)
            End Select
        End If
    End Sub


    'ミニユニット情報バー描画
    Private Sub PictureBoxField1470_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1470.Paint
        ' The last handler here; like the others it draws only while the switch is on.
        If script.MiniUnitInfoOn = True Then
            ' Column 29 of row 48, the highest column covered by this file.
            Select Case script.FieldState(48, 29)
                Case Is = 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectEmpty = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 199 on a side-32 cell gives 29.85, which rounds to 30, so it already
                    ' looks identical to a full bar.
                    Dim rectEn = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(48, 29) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 6 on a side-32 cell gives 22.5, which rounds to 22.
                    Dim rectAm = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(48, 29) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEn)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAm)
            End Select
        End If
    End Sub


End Class
