' Draws small energy and ammunition bars over a run of game-field PictureBoxes, one Paint handler
' per field, covering fields (17, 14) through (18, 5) of a 30-column grid. Each handler reads
' shared state from script: MiniUnitInfoOn gates all drawing, FieldState decides which fields
' qualify, Energy and Ammo set the bar widths, and FieldSideLength fixes the bars' size and rows.
' Nothing here writes that state, so the bars show whatever values hold at the moment the control
' repaints. Within a handler, the maroon backdrop must be filled before the lime energy bar, and
' all three lookups must use the grid pair that the control's number maps to.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the unit bars for field (17, 14) on top of the image, because Paint runs after the
    ''' PictureBox has drawn its own image. Each handler hard-codes its grid position:
    ''' PictureBoxFieldN reads ((N - 1) \ 30, (N - 1) Mod 30), so 525 gives (17, 14) and 541 gives
    ''' (18, 0).
    ''' </summary>
    Private Sub PictureBoxField525_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField525.Paint

        ' With the overlay off, the field stays exactly as the PictureBox drew it.
        If script.MiniUnitInfoOn Then
            ' Only the listed states get bars, and any other value leaves the field untouched.
            ' Every handler keeps its own copy of this list, so a state that should show bars must
            ' be added to each of them.
            Select Case script.FieldState(17, 14)
                ' The state is read fresh on each paint, so a change to FieldState shows only once
                ' this PictureBox repaints. Values not in the list, such as 0, 3, 6, 9 or 12 to
                ' 15, fall through, and those fields get no bars even with the overlay on.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' Every bar starts at x = 1 and spans at most FieldSideLength - 2 pixels,
                    ' which leaves a 1-pixel margin at each side. Energy covers rows
                    ' FieldSideLength - 8 to - 6 and ammunition rows - 4 to - 2, so one row lies
                    ' between them and the bottom row stays clear. On a 40-pixel field that puts
                    ' energy at rows 32 to 34 and ammunition at 36 to 38.
                    Dim rcMaxEnergy As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Because "/" returns a Double, the ratio is not cut to an integer before
                    ' scaling. CInt then rounds to the nearest whole number, with ties going to
                    ' the even one. On a 40-pixel field the full width is 38: energy 150 gives
                    ' 28.5 and draws 28 pixels. Energy 0 gives a zero-width rectangle, which
                    ' paints nothing.
                    Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 14) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammunition is scaled out of 8 the same way. Ammunition 3 gives 3 / 8 * 38 =
                    ' 14.25 and draws 14 pixels, and 8 fills all 38. Nothing is drawn behind this
                    ' bar, so its unused part shows the field image.
                    Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 14) / 8 * (script.FieldSideLength - 2)), 3)

                    ' The maroon backdrop has to be drawn before the green bar. The lime fill then
                    ' covers it from the left, so maroon shows only for missing energy. Drawing
                    ' them the other way round would hide the energy bar.
                    e.Graphics.FillRectangle(Brushes.Maroon, rcMaxEnergy)
                    ' The lime bar uses the same x, rows and height as the maroon backdrop, so the
                    ' two line up exactly. Their widths match only at energy 200, where 200 / 200
                    ' * 38 gives the full 38 on a 40-pixel field.
                    e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
                    ' The Brushes members are shared brushes owned by the library, so they are not
                    ' disposed here.
                    e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars as above, for field (17, 15), since 526 - 1 = 17 * 30 + 15.
    ''' </summary>
    Private Sub PictureBoxField526_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField526.Paint

        ' The overlay test is repeated in every handler. A field that already shows bars keeps
        ' them until its own PictureBox repaints, because only Paint draws or removes them.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(17, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rcMaxEnergy As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' On a 40-pixel field, energy 1 and 2 round to zero width, since 2 / 200 * 38
                    ' = 0.38. The smallest energy that shows any lime is therefore 3, which gives
                    ' 0.57 and rounds to 1 pixel.
                    Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 15) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 15) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rcMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for field (17, 16).
    ''' </summary>
    Private Sub PictureBoxField527_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField527.Paint

        If script.MiniUnitInfoOn Then
            ' FieldState, Energy and Ammo are all indexed with the same (row, column) pair. Using
            ' a different pair in any of the three lookups would decide this field's bars from
            ' another field's state or values.
            Select Case script.FieldState(17, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rcMaxEnergy As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 16) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammunition 1 gives 38 / 8 = 4.75 and draws 5 pixels. Because of rounding,
                    ' the bar grows in uneven steps of 5, 5, 4, 5, 5, 4, 5 and 5 pixels as
                    ' ammunition goes from 1 to 8.
                    Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 16) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rcMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for field (17, 17).
    ''' </summary>
    Private Sub PictureBoxField528_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField528.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(17, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rcMaxEnergy As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 50 on a 40-pixel field gives 9.5, which CInt rounds up to the even
                    ' 10, while energy 150 gives 28.5 and rounds down to 28. A half pixel can
                    ' therefore round either way.
                    Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 17) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 17) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rcMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
                    ' The yellow bar overlaps neither of the other two. Its rows start four pixels
                    ' below the energy rows and each bar is three rows tall, so its place among
                    ' the three fills does not change the result.
                    e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for field (17, 18).
    ''' </summary>
    Private Sub PictureBoxField529_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField529.Paint

        If script.MiniUnitInfoOn Then
            ' The rectangles are in this PictureBox's own client coordinates, because e.Graphics
            ' belongs to that control. The same numbers therefore place the bars identically in
            ' every field, wherever the control sits on the form.
            Select Case script.FieldState(17, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' FieldSideLength is read again on each paint, so the bars rescale when it
                    ' changes. On a 30-pixel field the backdrop is 28 pixels wide and covers rows
                    ' 22 to 24.
                    Dim rcMaxEnergy As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 18) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 18) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rcMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for field (17, 19).
    ''' </summary>
    Private Sub PictureBoxField530_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField530.Paint

        If script.MiniUnitInfoOn Then
            ' Leaving a value out of this list in just one handler would make that field alone
            ' ignore that state. The lists must stay identical for every field to behave the same.
            Select Case script.FieldState(17, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rcMaxEnergy As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' On a 30-pixel field the full width is 28. Energy 100 gives 100 / 200 * 28 =
                    ' 14 pixels, exactly half.
                    Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 19) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 19) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rcMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for field (17, 20).
    ''' </summary>
    Private Sub PictureBoxField531_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField531.Paint

        If script.MiniUnitInfoOn Then
            ' Only the rows and widths depend on FieldSideLength. The bar height of 3 and the
            ' start at x = 1 are fixed, so a smaller field keeps full-height bars while the image
            ' area above them shrinks.
            Select Case script.FieldState(17, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rcMaxEnergy As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 20) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammunition 5 on a 30-pixel field gives 5 / 8 * 28 = 17.5, which rounds to
                    ' the even 18.
                    Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 20) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rcMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for field (17, 21).
    ''' </summary>
    Private Sub PictureBoxField532_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField532.Paint

        If script.MiniUnitInfoOn Then
            ' The bars fit inside the field only while FieldSideLength is at least 8, because the
            ' energy rows start at FieldSideLength - 8. At exactly 8 they begin at row 0.
            Select Case script.FieldState(17, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rcMaxEnergy As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 199 on a 40-pixel field gives 37.81, which rounds to the full 38. The
                    ' last points below 200 therefore look the same as a full bar.
                    Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 21) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 21) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rcMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for field (17, 22).
    ''' </summary>
    Private Sub PictureBoxField533_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField533.Paint

        If script.MiniUnitInfoOn Then
            ' Here 533 - 1 = 532 = 17 * 30 + 22, which gives the pair passed to FieldState. The
            ' Energy and Ammo lookups below must use the same pair.
            Select Case script.FieldState(17, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rcMaxEnergy As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 25 on a 40-pixel field gives 25 / 200 * 38 = 4.75 and draws 5 pixels,
                    ' about one eighth of the bar.
                    Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 22) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 22) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rcMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for field (17, 23).
    ''' </summary>
    Private Sub PictureBoxField534_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField534.Paint

        If script.MiniUnitInfoOn Then
            ' The overlay flag is checked before FieldState is read. With the overlay off, none of
            ' the per-field values are read during painting.
            Select Case script.FieldState(17, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rcMaxEnergy As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 23) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammunition 0 gives a zero-width yellow bar. Because there is no backdrop
                    ' behind this bar, rows FieldSideLength - 4 to - 2 then show only the field
                    ' image.
                    Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 23) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rcMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for field (17, 24).
    ''' </summary>
    Private Sub PictureBoxField535_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField535.Paint

        If script.MiniUnitInfoOn Then
            ' The PictureBox draws its image again before this handler runs. Bars from an earlier
            ' paint are therefore gone once the state falls out of the list and the control
            ' repaints.
            Select Case script.FieldState(17, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rcMaxEnergy As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 100 gives half of FieldSideLength - 2, which is 19 on a 40-pixel
                    ' field, so the lime and maroon parts are equal.
                    Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 24) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 24) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rcMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for field (17, 25).
    ''' </summary>
    Private Sub PictureBoxField536_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField536.Paint

        ' Every handler reads the same script object, so toggling MiniUnitInfoOn affects all
        ' fields at once, as each one repaints.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(17, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rcMaxEnergy As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 5 on a 40-pixel field gives 0.95 and draws 1 pixel, the same width as
                    ' energy 3.
                    Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 25) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 25) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rcMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for field (17, 26).
    ''' </summary>
    Private Sub PictureBoxField537_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField537.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(17, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rcMaxEnergy As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 75 on a 30-pixel field gives 75 / 200 * 28 = 10.5, which rounds to
                    ' the even 10.
                    Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 26) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 26) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rcMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for field (17, 27).
    ''' </summary>
    Private Sub PictureBoxField538_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField538.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(17, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rcMaxEnergy As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 27) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammunition 7 gives 7 / 8 * 38 = 33.25 and draws 33 pixels, leaving 5 pixels
                    ' of field image at the right end of the bar.
                    Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 27) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rcMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for field (17, 28).
    ''' </summary>
    Private Sub PictureBoxField539_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField539.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(17, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rcMaxEnergy As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 10 on a 40-pixel field gives 1.9 and draws 2 pixels, so each 10
                    ' points of energy is close to 2 pixels.
                    Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 28) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 28) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rcMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for field (17, 29), the last column of row 17, because 540 - 1 = 17 * 30 + 29.
    ''' </summary>
    Private Sub PictureBoxField540_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField540.Paint

        If script.MiniUnitInfoOn Then
            ' Column 29 is the highest index a row can have, since (N - 1) Mod 30 never exceeds
            ' 29. The next number therefore moves to row 18.
            Select Case script.FieldState(17, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rcMaxEnergy As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 29) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammunition 6 on a 40-pixel field gives 28.5 and rounds to the even 28, the
                    ' same width that energy 150 draws.
                    Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 29) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rcMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for field (18, 0). The numbering wraps to the next row here, since 541 - 1 = 18 *
    ''' 30.
    ''' </summary>
    Private Sub PictureBoxField541_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField541.Paint

        If script.MiniUnitInfoOn Then
            ' The row index goes from 17 to 18 and the column resets to 0. The Energy and Ammo
            ' lookups below must use the same (18, 0) pair.
            Select Case script.FieldState(18, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rcMaxEnergy As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 0) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammunition 2 gives 2 / 8 * 38 = 9.5, which rounds to the even 10.
                    Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 0) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rcMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for field (18, 1).
    ''' </summary>
    Private Sub PictureBoxField542_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField542.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(18, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rcMaxEnergy As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 40 on a 40-pixel field gives 7.6 and draws 8 pixels.
                    Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 1) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 1) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rcMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for field (18, 2).
    ''' </summary>
    Private Sub PictureBoxField543_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField543.Paint

        If script.MiniUnitInfoOn Then
            ' This handler draws only on its own PictureBox's Graphics. Any part of a rectangle
            ' beyond that control's edge is clipped and never reaches a neighbouring field.
            Select Case script.FieldState(18, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rcMaxEnergy As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 2) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 2) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rcMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for field (18, 3).
    ''' </summary>
    Private Sub PictureBoxField544_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField544.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(18, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rcMaxEnergy As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 3) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammunition 4 gives exactly half the full width: 19 pixels on a 40-pixel
                    ' field and 14 on a 30-pixel one.
                    Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 3) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rcMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for field (18, 4).
    ''' </summary>
    Private Sub PictureBoxField545_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField545.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(18, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rcMaxEnergy As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 180 on a 40-pixel field gives 34.2 and draws 34 pixels, leaving 4
                    ' maroon pixels at the right.
                    Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 4) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 4) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rcMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for field (18, 5), since 546 - 1 = 18 * 30 + 5.
    ''' </summary>
    Private Sub PictureBoxField546_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField546.Paint

        If script.MiniUnitInfoOn Then
            ' For 546, (546 - 1) \ 30 = 18 and (546 - 1) Mod 30 = 5, which gives this pair. Its
            ' state list matches the other handlers, so it shows bars for the same states.
            Select Case script.FieldState(18, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rcMaxEnergy As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rcEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 5) / 200 * (script.FieldSideLength - 2)), 3)
                    ' The yellow bar stays within FieldSideLength - 2 pixels only for ammunition 0
                    ' to 8, because its width is scaled here without being limited. Ammunition 8
                    ' fills all 38 pixels on a 40-pixel field.
                    Dim rcAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 5) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, rcMaxEnergy)
                    e.Graphics.FillRectangle(Brushes.Lime, rcEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rcAmmo)
            End Select
        End If
    End Sub


End Class
