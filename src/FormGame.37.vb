' Paints small energy and ammunition bars over grid cells of the game field, with one Paint
' handler per PictureBox for the cells (8, 20) through (9, 11). Each handler reads the shared
' script object in a fixed order: MiniUnitInfoOn decides whether anything is drawn, FieldState
' decides whether the cell gets bars, and Energy and Ammo for that same cell set the bar widths.
' Every size comes from script.FieldSideLength, so the bars scale with the cell size. The handlers
' write no state; they only paint over what the box already shows, and new values appear only when
' a box is repainted.
Partial Public Class FormGame
    Inherits Form

#Region "Field"

    ''' <summary>
    ''' Paints the energy and ammunition bars for the unit on grid cell (8, 20). Box numbers map to
    ''' cells by n - 1 = row * 30 + column, so box 261 gives 260 = 8 * 30 + 20. Each handler below
    ''' repeats this body for the next cell, so a change to the bar layout has to be made in every
    ''' copy.
    ''' </summary>
    Private Sub PictureBoxField261_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField261.Paint
        ' The option is read on every paint, so toggling it shows or hides the bars only after the
        ' box is invalidated and repainted.
        If script.MiniUnitInfoOn Then
            ' FieldState, Energy and Ammo are all read with the same (row, column) pair. A
            ' different index in any one of the three would show another cell's numbers under this
            ' unit.
            Select Case script.FieldState(8, 20)
                ' Only these state codes get bars. Every other code, including 0, 3, 6, 9 and 12
                ' to 15, falls through to Case Else, and the box keeps just its own image.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The maroon strip spans the full inner width, FieldSideLength - 2, starting
                    ' at x = 1, which leaves a one-pixel margin on each side. It starts at
                    ' FieldSideLength - 8 with height 3, so with a 40-pixel cell it covers pixel
                    ' rows 32 to 34. Both bars land inside the box only when FieldSideLength is at
                    ' least 8.
                    Dim BarZone1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy is scaled against 200 as a full bar. The / operator divides in
                    ' Double, so there is no integer truncation. CInt then rounds to the nearest
                    ' whole number, and halves go to the even number. With a 40-pixel cell the
                    ' inner width is 38, so Energy 100 gives 100 / 200 * 38 = 19 pixels. The lime
                    ' bar stays within the maroon strip only while Energy is between 0 and 200.
                    Dim BarZone2 As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 20) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo is scaled against 8 as a full bar. It is drawn at FieldSideLength - 4,
                    ' which leaves a one-pixel gap below the energy row. With a 38-pixel inner
                    ' width, Ammo 3 gives 3 / 8 * 38 = 14.25, which rounds to 14. Ammo 5 gives
                    ' 23.75, which rounds to 24. The ammunition row has no background strip, so
                    ' Ammo 0 gives width 0 and nothing shows there.
                    Dim BarZone3 As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 20) / 8 * (script.FieldSideLength - 2)), 3)

                    ' Maroon has to be filled before lime. It marks the empty part of the energy
                    ' bar, and drawing it afterwards would cover the lime fill completely.
                    e.Graphics.FillRectangle(Brushes.Maroon, BarZone1)
                    ' The stock Brushes objects are shared by the framework and must not be
                    ' disposed here.
                    e.Graphics.FillRectangle(Brushes.Lime, BarZone2)
                    ' Yellow is drawn last, but its row never overlaps the other two, so its place
                    ' in the order does not change the result.
                    e.Graphics.FillRectangle(Brushes.Yellow, BarZone3)
                ' Cells without a listed state draw nothing, so bars from an earlier paint are
                ' gone once the box repaints.
                Case Else
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same body as the handler for box 261; only the cell (8, 21) differs.
    ''' </summary>
    Private Sub PictureBoxField262_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField262.Paint
        ' Box 262 maps to 261 = 8 * 30 + 21, one column right of box 261. Nothing here triggers a
        ' repaint, so code that changes this cell's Energy or Ammo has to invalidate
        ' PictureBoxField262 before the new widths show.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(8, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarZone1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' A rounding case at a 40-pixel cell: Energy 199 gives 199 / 200 * 38 = 37.81,
                    ' which CInt rounds to 38, so the bar already looks full one point below the
                    ' maximum.
                    Dim BarZone2 As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 21) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 4 is exactly half of the 8-unit scale, so with a 38-pixel inner width
                    ' it fills 4 / 8 * 38 = 19 pixels, from x = 1 through x = 19.
                    Dim BarZone3 As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 21) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, BarZone1)
                    e.Graphics.FillRectangle(Brushes.Lime, BarZone2)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarZone3)
                Case Else
            End Select
        End If
    End Sub

    Private Sub PictureBoxField263_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField263.Paint
        ' Box 263 maps to 262 = 8 * 30 + 22.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(8, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarZone1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Low values can vanish: Energy 1 gives 1 / 200 * 38 = 0.19, which rounds to
                    ' 0, so only the maroon strip shows, while Energy 3 gives 0.57 and already
                    ' shows one lime pixel.
                    Dim BarZone2 As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 22) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim BarZone3 As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 22) / 8 * (script.FieldSideLength - 2)), 3)

                    ' Coordinates are relative to this PictureBox's own surface, because
                    ' e.Graphics belongs to the box being painted, so the same numbers work for
                    ' every cell wherever its box sits on the form.
                    e.Graphics.FillRectangle(Brushes.Maroon, BarZone1)
                    e.Graphics.FillRectangle(Brushes.Lime, BarZone2)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarZone3)
                Case Else
            End Select
        End If
    End Sub

    Private Sub PictureBoxField264_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField264.Paint
        ' Box 264 maps to 263 = 8 * 30 + 23.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(8, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' With a 32-pixel cell the strip starts at 32 - 8 = 24 and is 30 pixels wide,
                    ' so it covers pixel rows 24 to 26.
                    Dim BarZone1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim BarZone2 As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 23) / 200 * (script.FieldSideLength - 2)), 3)
                    ' At the same 32-pixel size the ammunition row starts at 28 and covers rows 28
                    ' to 30, which leaves row 31 empty at the bottom.
                    Dim BarZone3 As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 23) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, BarZone1)
                    e.Graphics.FillRectangle(Brushes.Lime, BarZone2)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarZone3)
                Case Else
            End Select
        End If
    End Sub

    Private Sub PictureBoxField265_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField265.Paint
        ' Box 265 maps to 264 = 8 * 30 + 24.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(8, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarZone1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Rounding to even shows here with a 32-pixel cell: Energy 50 gives 50 / 200 *
                    ' 30 = 7.5, which rounds up to the even 8, while Energy 150 gives 22.5, which
                    ' rounds down to the even 22.
                    Dim BarZone2 As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 24) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim BarZone3 As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 24) / 8 * (script.FieldSideLength - 2)), 3)

                    ' The strip and the lime bar share the same x, y and height, so the lime fill
                    ' starts at the strip's left edge and the maroon left visible to its right is
                    ' exactly the missing energy.
                    e.Graphics.FillRectangle(Brushes.Maroon, BarZone1)
                    e.Graphics.FillRectangle(Brushes.Lime, BarZone2)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarZone3)
                Case Else
            End Select
        End If
    End Sub

    Private Sub PictureBoxField266_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField266.Paint
        ' Box 266 maps to 265 = 8 * 30 + 25.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(8, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarZone1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim BarZone2 As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 25) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 8 fills the whole inner width, so at 38 pixels the yellow bar runs from
                    ' x = 1 to x = 38 and, like the maroon strip, stops one pixel short of the
                    ' right edge.
                    Dim BarZone3 As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 25) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, BarZone1)
                    e.Graphics.FillRectangle(Brushes.Lime, BarZone2)
                    ' A width of 0, from zero ammunition or very low energy, makes FillRectangle
                    ' paint no pixels, so the empty case needs no separate branch.
                    e.Graphics.FillRectangle(Brushes.Yellow, BarZone3)
                Case Else
            End Select
        End If
    End Sub

    Private Sub PictureBoxField267_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField267.Paint
        ' Box 267 maps to 266 = 8 * 30 + 26.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(8, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarZone1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' CInt converts the Double product to Integer, so an Energy value large enough
                    ' to push the product past the Integer range makes it throw OverflowException
                    ' instead of drawing.
                    Dim BarZone2 As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 26) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim BarZone3 As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 26) / 8 * (script.FieldSideLength - 2)), 3)

                    ' Each call only fills and draws no outline, so the bars have no border and
                    ' the one-pixel margins around them show the box's own image.
                    e.Graphics.FillRectangle(Brushes.Maroon, BarZone1)
                    e.Graphics.FillRectangle(Brushes.Lime, BarZone2)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarZone3)
                Case Else
            End Select
        End If
    End Sub

    Private Sub PictureBoxField268_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField268.Paint
        ' Box 268 maps to 267 = 8 * 30 + 27.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(8, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' At FieldSideLength 8, the smallest size that keeps both bars inside, the
                    ' strip sits at y = 0 with width 6 and the ammunition row at y = 4, so the two
                    ' rows fill pixel rows 0 to 2 and 4 to 6.
                    Dim BarZone1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim BarZone2 As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 27) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 7 at a 38-pixel width gives 7 / 8 * 38 = 33.25, which rounds to 33.
                    Dim BarZone3 As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 27) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, BarZone1)
                    e.Graphics.FillRectangle(Brushes.Lime, BarZone2)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarZone3)
                Case Else
            End Select
        End If
    End Sub

    Private Sub PictureBoxField269_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField269.Paint
        ' Box 269 maps to 268 = 8 * 30 + 28.
        If script.MiniUnitInfoOn Then
            ' When the state code is not in the listed set, Energy and Ammo for this cell are
            ' never read, so any values they still hold have no effect on this paint.
            Select Case script.FieldState(8, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarZone1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 0 gives width 0, so the maroon strip shows at full length with no
                    ' lime on it, which is how a listed cell with no energy looks different from
                    ' an unlisted cell that gets no strip at all.
                    Dim BarZone2 As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 28) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim BarZone3 As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 28) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, BarZone1)
                    e.Graphics.FillRectangle(Brushes.Lime, BarZone2)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarZone3)
                Case Else
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (8, 29) is the last column of row 8; the next box, 271, wraps to (9, 0).
    ''' </summary>
    Private Sub PictureBoxField270_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField270.Paint
        If script.MiniUnitInfoOn Then
            ' Column 29 is the highest column index among these handlers, and the same index has
            ' to appear in all three reads below.
            Select Case script.FieldState(8, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarZone1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 100 at a 32-pixel cell gives 100 / 200 * 30 = 15 pixels, exactly half
                    ' the 30-pixel strip.
                    Dim BarZone2 As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(8, 29) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim BarZone3 As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(8, 29) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, BarZone1)
                    e.Graphics.FillRectangle(Brushes.Lime, BarZone2)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarZone3)
                Case Else
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 271 starts row 9, since 270 = 9 * 30 + 0.
    ''' </summary>
    Private Sub PictureBoxField271_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField271.Paint
        If script.MiniUnitInfoOn Then
            ' Only the row index differs from the row-8 handlers, so the bar geometry stays
            ' identical and only the cell lookup moves to the next row.
            Select Case script.FieldState(9, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarZone1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 25 at a 40-pixel cell gives 25 / 200 * 38 = 4.75, which rounds to 5
                    ' pixels.
                    Dim BarZone2 As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(9, 0) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim BarZone3 As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(9, 0) / 8 * (script.FieldSideLength - 2)), 3)

                    ' The fills draw on the Graphics supplied by the event and keep no reference
                    ' to it, so there is nothing here to dispose.
                    e.Graphics.FillRectangle(Brushes.Maroon, BarZone1)
                    e.Graphics.FillRectangle(Brushes.Lime, BarZone2)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarZone3)
                Case Else
            End Select
        End If
    End Sub

    Private Sub PictureBoxField272_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField272.Paint
        ' Box 272 maps to 271 = 9 * 30 + 1.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(9, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarZone1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 175 at a 40-pixel cell gives 175 / 200 * 38 = 33.25, which rounds to
                    ' 33 and leaves 5 maroon pixels visible at the right.
                    Dim BarZone2 As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(9, 1) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim BarZone3 As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(9, 1) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, BarZone1)
                    e.Graphics.FillRectangle(Brushes.Lime, BarZone2)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarZone3)
                Case Else
            End Select
        End If
    End Sub

    Private Sub PictureBoxField273_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField273.Paint
        ' Box 273 maps to 272 = 9 * 30 + 2.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(9, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarZone1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim BarZone2 As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(9, 2) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 2 at a 32-pixel cell gives 2 / 8 * 30 = 7.5, which rounds to the even
                    ' 8, while Ammo 6 gives 22.5, which rounds to the even 22.
                    Dim BarZone3 As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(9, 2) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, BarZone1)
                    e.Graphics.FillRectangle(Brushes.Lime, BarZone2)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarZone3)
                Case Else
            End Select
        End If
    End Sub

    Private Sub PictureBoxField274_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField274.Paint
        ' Box 274 maps to 273 = 9 * 30 + 3.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(9, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarZone1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim BarZone2 As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(9, 3) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim BarZone3 As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(9, 3) / 8 * (script.FieldSideLength - 2)), 3)

                    ' Paint can run many times, for example when the box is uncovered or resized,
                    ' so all three rectangles are rebuilt from current values on each call and
                    ' nothing is kept between paints.
                    e.Graphics.FillRectangle(Brushes.Maroon, BarZone1)
                    e.Graphics.FillRectangle(Brushes.Lime, BarZone2)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarZone3)
                Case Else
            End Select
        End If
    End Sub

    Private Sub PictureBoxField275_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField275.Paint
        ' Box 275 maps to 274 = 9 * 30 + 4.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(9, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarZone1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim BarZone2 As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(9, 4) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 1 at a 38-pixel width gives 38 / 8 = 4.75, which rounds to 5 pixels, so
                    ' a single round still shows at that size.
                    Dim BarZone3 As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(9, 4) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, BarZone1)
                    e.Graphics.FillRectangle(Brushes.Lime, BarZone2)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarZone3)
                Case Else
            End Select
        End If
    End Sub

    Private Sub PictureBoxField276_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField276.Paint
        ' Box 276 maps to 275 = 9 * 30 + 5.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(9, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarZone1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a 48-pixel cell the inner width is 46, so Energy 120 gives 120 / 200 *
                    ' 46 = 27.6, which rounds to 28.
                    Dim BarZone2 As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(9, 5) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim BarZone3 As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(9, 5) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, BarZone1)
                    e.Graphics.FillRectangle(Brushes.Lime, BarZone2)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarZone3)
                Case Else
            End Select
        End If
    End Sub

    Private Sub PictureBoxField277_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField277.Paint
        ' Box 277 maps to 276 = 9 * 30 + 6.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(9, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' An x of 1 and a width of FieldSideLength - 2 put the strip's last pixel at
                    ' FieldSideLength - 2, one pixel inside the right edge, which matches the
                    ' one-pixel gap on the left.
                    Dim BarZone1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim BarZone2 As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(9, 6) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim BarZone3 As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(9, 6) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, BarZone1)
                    e.Graphics.FillRectangle(Brushes.Lime, BarZone2)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarZone3)
                Case Else
            End Select
        End If
    End Sub

    Private Sub PictureBoxField278_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField278.Paint
        ' Box 278 maps to 277 = 9 * 30 + 7.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(9, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarZone1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim BarZone2 As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(9, 7) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With a 48-pixel cell the energy strip covers rows 40 to 42 and the
                    ' ammunition row covers 44 to 46, and Ammo 3 gives 3 / 8 * 46 = 17.25, which
                    ' rounds to 17.
                    Dim BarZone3 As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(9, 7) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, BarZone1)
                    e.Graphics.FillRectangle(Brushes.Lime, BarZone2)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarZone3)
                Case Else
            End Select
        End If
    End Sub

    Private Sub PictureBoxField279_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField279.Paint
        ' Box 279 maps to 278 = 9 * 30 + 8.
        If script.MiniUnitInfoOn Then
            ' The state is compared once against the whole list and the first matching branch
            ' runs, so a listed code always gets all three fills together, never only some of
            ' them.
            Select Case script.FieldState(9, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarZone1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim BarZone2 As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(9, 8) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim BarZone3 As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(9, 8) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, BarZone1)
                    e.Graphics.FillRectangle(Brushes.Lime, BarZone2)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarZone3)
                Case Else
            End Select
        End If
    End Sub

    Private Sub PictureBoxField280_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField280.Paint
        ' Box 280 maps to 279 = 9 * 30 + 9.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(9, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarZone1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 10 at a 40-pixel cell gives 10 / 200 * 38 = 1.9, which rounds to 2
                    ' pixels.
                    Dim BarZone2 As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(9, 9) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim BarZone3 As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(9, 9) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, BarZone1)
                    e.Graphics.FillRectangle(Brushes.Lime, BarZone2)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarZone3)
                Case Else
            End Select
        End If
    End Sub

    Private Sub PictureBoxField281_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField281.Paint
        ' Box 281 maps to 280 = 9 * 30 + 10.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(9, 10)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarZone1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim BarZone2 As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(9, 10) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 5 at a 32-pixel cell gives 5 / 8 * 30 = 18.75, which rounds to 19.
                    Dim BarZone3 As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(9, 10) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, BarZone1)
                    e.Graphics.FillRectangle(Brushes.Lime, BarZone2)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarZone3)
                Case Else
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 282 follows the same mapping: 281 = 9 * 30 + 11.
    ''' </summary>
    Private Sub PictureBoxField282_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField282.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(9, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarZone1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim BarZone2 As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(9, 11) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 8 at a 32-pixel cell gives exactly 30, the full inner width, and Ammo
                    ' above 8 gives a yellow width past the inner width, beyond the strip drawn
                    ' above it.
                    Dim BarZone3 As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(9, 11) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, BarZone1)
                    e.Graphics.FillRectangle(Brushes.Lime, BarZone2)
                    ' Yellow is the last fill in this handler, so the three bars end up over the
                    ' image and nothing drawn later in the handler covers them.
                    e.Graphics.FillRectangle(Brushes.Yellow, BarZone3)
                Case Else
            End Select
        End If
    End Sub

#End Region

End Class
