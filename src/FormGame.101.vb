' Draws status bars over map tiles, with one Paint handler per PictureBox, each tied to a fixed
' cell pair from (55, 18) to (56, 9) across 22 handlers. MiniUnitInfoOn on the shared script
' object gates drawing. FieldState decides whether the cell holds one of twelve unit kinds, and
' Energy, Ammo and FieldSideLength size a lime energy bar over a maroon strip plus a yellow ammo
' bar near the tile's bottom. The handlers only read that state and never request a repaint. They
' share nothing and need no call order, and their bodies differ only in the cell pair, so layout,
' colour or unit-kind changes must be repeated in each.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the energy and ammo bars for the cell (55, 18) on top of this tile's own image, since
    ''' a PictureBox raises Paint after drawing its image. The bars change only when this control
    ''' repaints, so a new Energy or Ammo value shows after the next Paint. Switching MiniUnitInfoOn
    ''' off likewise clears the bars only on the next Paint.
    ''' </summary>
    Private Sub PictureBoxField1669_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1669.Paint

        ' The flag is tested before any cell lookup, so with it off the handler ends without
        ' calling FieldState, Energy or Ammo, and the tile shows only its own image.
        If script.MiniUnitInfoOn Then
            ' The same index pair must appear in FieldState, Energy and Ammo. If one call is
            ' copied with a different pair, this tile shows another cell's data. Per the mapping
            ' above, 55 × 30 + 18 + 1 = 1669 matches this control.
            Select Case script.FieldState(55, 18)
                ' Only these unit kinds get bars. Any other FieldState value, including an empty
                ' or terrain tile, matches no Case, and because there is no Case Else nothing is
                ' drawn. A new unit kind needs adding to this list in every handler to get bars.
                Case eGround.BlueAttacker, eGround.BlueDefender, eGround.BlueAttackerOnBase, eGround.BlueDefenderOnBase, eGround.RedAttacker, eGround.RedDefender, eGround.RedAttackerOnBase, eGround.RedDefenderOnBase, eGround.BlueTransporter, eGround.BlueTransporterOnBase, eGround.RedTransporter, eGround.RedTransporterOnBase
                    ' Layout for a side of S px: both bars start at x = 1 and the background spans
                    ' S − 2, leaving a one-pixel margin on each side. The energy bar covers rows S
                    ' − 8 to S − 6, row S − 5 stays empty as a gap, and the ammo bar covers rows S
                    ' − 4 to S − 2. For S = 30 that is rows 22–24 for energy, row 25 empty, rows
                    ' 26–28 for ammo, and row 29 free.
                    Dim Rect0A As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' VB's "/" always divides in floating point, so Energy / 200 keeps its
                    ' fraction even for whole-number values. The Double result goes to the Integer
                    ' width parameter by implicit narrowing, which compiles only with Option
                    ' Strict Off. That conversion rounds to the nearest integer and sends ties to
                    ' the even one. Example with FieldSideLength = 30: energy 100 gives 100 / 200
                    ' * 28 = 14 px, and energy 150 gives 21 px.
                    Dim Rect0B As New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 18) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo uses the same scaling with a full scale of 8, which the divisor fixes.
                    ' With FieldSideLength = 30, ammo 3 gives 3 / 8 * 28 = 10.5, which rounds to
                    ' 10. Ammo 5 gives 17.5, which rounds to 18, and ammo 8 fills all 28 px.
                    ' Neither bar is clamped here, so the drawn width follows whatever Ammo or
                    ' Energy returns.
                    Dim Rect0C As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 18) / 8 * (script.FieldSideLength - 2), 3)
                    ' The maroon background must be filled before the lime bar, which then paints
                    ' over it from the left. Swapping the two lines would cover the energy bar
                    ' completely. The yellow bar lies in its own rows, so its place in the order
                    ' does not matter.
                    e.Graphics.FillRectangle(Brushes.Maroon, Rect0A)
                    ' Maroon, Lime and Yellow come from the shared system Brushes, so they are not
                    ' disposed here.
                    e.Graphics.FillRectangle(Brushes.Lime, Rect0B)
                    ' Only the energy row has a maroon backing, and the ammo bar has none. Ammo 0
                    ' gives 0 / 8 × 28 = 0 px, a zero-width rectangle that fills nothing, so rows
                    ' S − 4 to S − 2 then show the tile image unchanged.
                    e.Graphics.FillRectangle(Brushes.Yellow, Rect0C)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same drawing as the first handler, for cell (55, 19). 55 × 30 + 19 + 1 = 1670.
    ''' </summary>
    Private Sub PictureBoxField1670_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1670.Paint

        ' Each handler reads the flag on its own. After the flag changes, tiles that have
        ' repainted and tiles that have not can disagree until every tile has had its next Paint.
        If script.MiniUnitInfoOn Then
            ' This index pair must match the one used in the Energy and Ammo calls below.
            Select Case script.FieldState(55, 19)
                ' On-base kinds sit beside the plain ones in the same branch, so a unit standing
                ' on a base gets exactly the same bars as one off it.
                Case eGround.BlueAttacker, eGround.BlueDefender, eGround.BlueAttackerOnBase, eGround.BlueDefenderOnBase, eGround.RedAttacker, eGround.RedDefender, eGround.RedAttackerOnBase, eGround.RedDefenderOnBase, eGround.BlueTransporter, eGround.BlueTransporterOnBase, eGround.RedTransporter, eGround.RedTransporterOnBase
                    ' With FieldSideLength = 20 this strip starts at (1, 12) and is 18 px wide, so
                    ' energy takes rows 12–14 and ammo takes rows 16–18.
                    Dim Rect0A As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 50 with a side of 30 gives 50 / 200 × 28 = 7 px, a quarter of the
                    ' maroon strip.
                    Dim Rect0B As New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 19) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 1 with a side of 30 gives 3.5, a tie that rounds to the even 4. Ammo 7
                    ' gives 24.5, which rounds down to the even 24.
                    Dim Rect0C As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 19) / 8 * (script.FieldSideLength - 2), 3)
                    ' Rect0A depends only on FieldSideLength, so every unit tile of one size gets
                    ' the same maroon strip whatever its energy.
                    e.Graphics.FillRectangle(Brushes.Maroon, Rect0A)
                    ' Energy 200 with a side of 30 makes Rect0B 28 px wide, the same as Rect0A, so
                    ' no maroon stays visible.
                    e.Graphics.FillRectangle(Brushes.Lime, Rect0B)
                    ' e.Graphics is valid only for the duration of this Paint call. These handlers
                    ' keep no reference to it, and each repaint supplies a fresh Graphics clipped
                    ' to the control's area.
                    e.Graphics.FillRectangle(Brushes.Yellow, Rect0C)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same drawing for cell (55, 20), from 55 × 30 + 20 + 1 = 1671. The Handles clause ties this
    ''' method to the control by name, so renaming PictureBoxField1671 requires editing the clause
    ''' as well.
    ''' </summary>
    Private Sub PictureBoxField1671_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1671.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(55, 20)
                Case eGround.BlueAttacker, eGround.BlueDefender, eGround.BlueAttackerOnBase, eGround.BlueDefenderOnBase, eGround.RedAttacker, eGround.RedDefender, eGround.RedAttackerOnBase, eGround.RedDefenderOnBase, eGround.BlueTransporter, eGround.BlueTransporterOnBase, eGround.RedTransporter, eGround.RedTransporterOnBase
                    Dim Rect0A As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 25 with a side of 30 gives 25 / 200 = 0.125, and 0.125 × 28 = 3.5,
                    ' which rounds to the even 4 px.
                    Dim Rect0B As New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 20) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 2 with a side of 30 gives 2 / 8 × 28 = 7 px, a quarter of the 28 px
                    ' span.
                    Dim Rect0C As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 20) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rect0A)
                    e.Graphics.FillRectangle(Brushes.Lime, Rect0B)
                    e.Graphics.FillRectangle(Brushes.Yellow, Rect0C)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same drawing for cell (55, 21), from 55 × 30 + 21 + 1 = 1672. The sender argument is
    ''' ignored, and the cell comes from the constants in the body, not from the control that raised
    ''' the event.
    ''' </summary>
    Private Sub PictureBoxField1672_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1672.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(55, 21)
                Case eGround.BlueAttacker, eGround.BlueDefender, eGround.BlueAttackerOnBase, eGround.BlueDefenderOnBase, eGround.RedAttacker, eGround.RedDefender, eGround.RedAttackerOnBase, eGround.RedDefenderOnBase, eGround.BlueTransporter, eGround.BlueTransporterOnBase, eGround.RedTransporter, eGround.RedTransporterOnBase
                    Dim Rect0A As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 75 with a side of 30 gives 10.5, which rounds to the even 10. Energy
                    ' 76 gives 10.64 and rounds to 11.
                    Dim Rect0B As New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 21) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 4 with a side of 30 gives 14 px, exactly half the span.
                    Dim Rect0C As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 21) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rect0A)
                    e.Graphics.FillRectangle(Brushes.Lime, Rect0B)
                    e.Graphics.FillRectangle(Brushes.Yellow, Rect0C)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same drawing for cell (55, 22), from 55 × 30 + 22 + 1 = 1673.
    ''' </summary>
    Private Sub PictureBoxField1673_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1673.Paint

        If script.MiniUnitInfoOn Then
            ' Select Case evaluates FieldState once and compares that single result against each
            ' listed kind in turn, so the twelve comparisons do not repeat the lookup.
            Select Case script.FieldState(55, 22)
                Case eGround.BlueAttacker, eGround.BlueDefender, eGround.BlueAttackerOnBase, eGround.BlueDefenderOnBase, eGround.RedAttacker, eGround.RedDefender, eGround.RedAttackerOnBase, eGround.RedDefenderOnBase, eGround.BlueTransporter, eGround.BlueTransporterOnBase, eGround.RedTransporter, eGround.RedTransporterOnBase
                    ' For FieldSideLength below 8 the top y turns negative. With a side of 6 the
                    ' strip covers rows −2 to 0, so only row 0 can appear on the tile.
                    Dim Rect0A As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy above 200 widens the bar past the strip. Energy 250 with a side of 30
                    ' gives 35 px, covering x = 1 to 35, well past the strip's last column at x =
                    ' 28.
                    Dim Rect0B As New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 22) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo above 8 overruns the same way: ammo 10 with a side of 30 gives 10 / 8 ×
                    ' 28 = 35 px.
                    Dim Rect0C As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 22) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rect0A)
                    e.Graphics.FillRectangle(Brushes.Lime, Rect0B)
                    e.Graphics.FillRectangle(Brushes.Yellow, Rect0C)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same drawing for cell (55, 23), from 55 × 30 + 23 + 1 = 1674. The Handles clause compiles
    ''' only while PictureBoxField1674 is declared WithEvents in this class.
    ''' </summary>
    Private Sub PictureBoxField1674_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1674.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(55, 23)
                Case eGround.BlueAttacker, eGround.BlueDefender, eGround.BlueAttackerOnBase, eGround.BlueDefenderOnBase, eGround.RedAttacker, eGround.RedDefender, eGround.RedAttackerOnBase, eGround.RedDefenderOnBase, eGround.BlueTransporter, eGround.BlueTransporterOnBase, eGround.RedTransporter, eGround.RedTransporterOnBase
                    ' Rectangle is a structure, so these three locals need no disposal and are
                    ' rebuilt from the current FieldSideLength on every Paint.
                    Dim Rect0A As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 40 the span is 38 px. Energy 100 gives 19 px, and energy 150
                    ' gives 28.5, which rounds to the even 28.
                    Dim Rect0B As New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 23) / 200 * (script.FieldSideLength - 2), 3)
                    ' With a side of 40, ammo 5 gives 5 / 8 × 38 = 23.75, which rounds to 24.
                    Dim Rect0C As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 23) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rect0A)
                    e.Graphics.FillRectangle(Brushes.Lime, Rect0B)
                    e.Graphics.FillRectangle(Brushes.Yellow, Rect0C)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same drawing for cell (55, 24), from 55 × 30 + 24 + 1 = 1675.
    ''' </summary>
    Private Sub PictureBoxField1675_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1675.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(55, 24)
                Case eGround.BlueAttacker, eGround.BlueDefender, eGround.BlueAttackerOnBase, eGround.BlueDefenderOnBase, eGround.RedAttacker, eGround.RedDefender, eGround.RedAttackerOnBase, eGround.RedDefenderOnBase, eGround.BlueTransporter, eGround.BlueTransporterOnBase, eGround.RedTransporter, eGround.RedTransporterOnBase
                    Dim Rect0A As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Small energy values can vanish. With a side of 30, energy 3 gives 0.42 and
                    ' rounds to 0 px, while energy 4 gives 0.56 and rounds to one visible pixel.
                    Dim Rect0B As New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 24) / 200 * (script.FieldSideLength - 2), 3)
                    ' Each ammo step adds 28 / 8 = 3.5 px at a side of 30, so ammo 1 to 8 draw 4,
                    ' 7, 10, 14, 18, 21, 24 and 28 px after rounding.
                    Dim Rect0C As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 24) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rect0A)
                    e.Graphics.FillRectangle(Brushes.Lime, Rect0B)
                    e.Graphics.FillRectangle(Brushes.Yellow, Rect0C)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same drawing for cell (55, 25), from 55 × 30 + 25 + 1 = 1676.
    ''' </summary>
    Private Sub PictureBoxField1676_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1676.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(55, 25)
                ' Transporter kinds of both colours share this branch, so transporters show energy
                ' and ammo bars with the same full scales of 200 and 8 as the other listed kinds.
                Case eGround.BlueAttacker, eGround.BlueDefender, eGround.BlueAttackerOnBase, eGround.BlueDefenderOnBase, eGround.RedAttacker, eGround.RedDefender, eGround.RedAttackerOnBase, eGround.RedDefenderOnBase, eGround.BlueTransporter, eGround.BlueTransporterOnBase, eGround.RedTransporter, eGround.RedTransporterOnBase
                    ' Both bar widths scale with FieldSideLength − 2, so changing the tile size
                    ' rescales them while the full-scale values 200 and 8 stay the same.
                    Dim Rect0A As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim Rect0B As New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 25) / 200 * (script.FieldSideLength - 2), 3)
                    Dim Rect0C As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 25) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rect0A)
                    e.Graphics.FillRectangle(Brushes.Lime, Rect0B)
                    e.Graphics.FillRectangle(Brushes.Yellow, Rect0C)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same drawing for cell (55, 26), from 55 × 30 + 26 + 1 = 1677.
    ''' </summary>
    Private Sub PictureBoxField1677_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1677.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(55, 26)
                Case eGround.BlueAttacker, eGround.BlueDefender, eGround.BlueAttackerOnBase, eGround.BlueDefenderOnBase, eGround.RedAttacker, eGround.RedDefender, eGround.RedAttackerOnBase, eGround.RedDefenderOnBase, eGround.BlueTransporter, eGround.BlueTransporterOnBase, eGround.RedTransporter, eGround.RedTransporterOnBase
                    Dim Rect0A As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' At a side of 20 the span is 18 px, and energy 100 gives 9 px.
                    Dim Rect0B As New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 26) / 200 * (script.FieldSideLength - 2), 3)
                    ' At a side of 20, ammo 3 gives 3 / 8 × 18 = 6.75, which rounds to 7.
                    Dim Rect0C As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 26) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rect0A)
                    e.Graphics.FillRectangle(Brushes.Lime, Rect0B)
                    e.Graphics.FillRectangle(Brushes.Yellow, Rect0C)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same drawing for cell (55, 27), from 55 × 30 + 27 + 1 = 1678.
    ''' </summary>
    Private Sub PictureBoxField1678_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1678.Paint

        If script.MiniUnitInfoOn Then
            ' Blue and red kinds share this branch and the same brushes, so the bars look the same
            ' for both sides.
            Select Case script.FieldState(55, 27)
                Case eGround.BlueAttacker, eGround.BlueDefender, eGround.BlueAttackerOnBase, eGround.BlueDefenderOnBase, eGround.RedAttacker, eGround.RedDefender, eGround.RedAttackerOnBase, eGround.RedDefenderOnBase, eGround.BlueTransporter, eGround.BlueTransporterOnBase, eGround.RedTransporter, eGround.RedTransporterOnBase
                    Dim Rect0A As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim Rect0B As New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 27) / 200 * (script.FieldSideLength - 2), 3)
                    Dim Rect0C As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 27) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rect0A)
                    e.Graphics.FillRectangle(Brushes.Lime, Rect0B)
                    e.Graphics.FillRectangle(Brushes.Yellow, Rect0C)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same drawing for cell (55, 28), from 55 × 30 + 28 + 1 = 1679.
    ''' </summary>
    Private Sub PictureBoxField1679_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1679.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(55, 28)
                Case eGround.BlueAttacker, eGround.BlueDefender, eGround.BlueAttackerOnBase, eGround.BlueDefenderOnBase, eGround.RedAttacker, eGround.RedDefender, eGround.RedAttackerOnBase, eGround.RedDefenderOnBase, eGround.BlueTransporter, eGround.BlueTransporterOnBase, eGround.RedTransporter, eGround.RedTransporterOnBase
                    Dim Rect0A As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 175 with a side of 30 gives 24.5, which rounds to the even 24, the
                    ' same width that ammo 7 draws in the row below.
                    Dim Rect0B As New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 28) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 6 with a side of 30 gives 21 px, three quarters of the span.
                    Dim Rect0C As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 28) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rect0A)
                    e.Graphics.FillRectangle(Brushes.Lime, Rect0B)
                    e.Graphics.FillRectangle(Brushes.Yellow, Rect0C)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same drawing for cell (55, 29), the highest second index in this run. The next control,
    ''' 1681, moves on to (56, 0).
    ''' </summary>
    Private Sub PictureBoxField1680_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1680.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(55, 29)
                Case eGround.BlueAttacker, eGround.BlueDefender, eGround.BlueAttackerOnBase, eGround.BlueDefenderOnBase, eGround.RedAttacker, eGround.RedDefender, eGround.RedAttackerOnBase, eGround.RedDefenderOnBase, eGround.BlueTransporter, eGround.BlueTransporterOnBase, eGround.RedTransporter, eGround.RedTransporterOnBase
                    Dim Rect0A As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 100 gives 14 px at a side of 30, so a half-full unit shows lime over
                    ' x = 1 to 14 and maroon over x = 15 to 28.
                    Dim Rect0B As New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 29) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 8 at a side of 30 fills 28 px and ends at x = 28, the same last column
                    ' as the maroon strip above it.
                    Dim Rect0C As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 29) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rect0A)
                    e.Graphics.FillRectangle(Brushes.Lime, Rect0B)
                    e.Graphics.FillRectangle(Brushes.Yellow, Rect0C)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' In this set of handlers the control number equals 30 × first index + second index + 1. For
    ''' example, 56 × 30 + 0 + 1 = 1681, right after 55 × 30 + 29 + 1 = 1680. Here the second index
    ''' wraps from 29 back to 0 while the first index steps from 55 to 56.
    ''' </summary>
    Private Sub PictureBoxField1681_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1681.Paint

        If script.MiniUnitInfoOn Then
            ' The first index changes here from 55 to 56. The Energy and Ammo calls below have to
            ' follow the same pair.
            Select Case script.FieldState(56, 0)
                ' The list is the same twelve kinds as in the handlers for first index 55. Nothing
                ' in the branch depends on which first index the cell has.
                Case eGround.BlueAttacker, eGround.BlueDefender, eGround.BlueAttackerOnBase, eGround.BlueDefenderOnBase, eGround.RedAttacker, eGround.RedDefender, eGround.RedAttackerOnBase, eGround.RedDefenderOnBase, eGround.BlueTransporter, eGround.BlueTransporterOnBase, eGround.RedTransporter, eGround.RedTransporterOnBase
                    Dim Rect0A As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 0 gives a zero-width lime rectangle, so a listed unit with no energy
                    ' shows the whole maroon strip.
                    Dim Rect0B As New Rectangle(1, script.FieldSideLength - 8, script.Energy(56, 0) / 200 * (script.FieldSideLength - 2), 3)
                    ' Energy and Ammo are called only inside this branch, so for a cell that
                    ' matches no listed kind neither value is read.
                    Dim Rect0C As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(56, 0) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rect0A)
                    e.Graphics.FillRectangle(Brushes.Lime, Rect0B)
                    e.Graphics.FillRectangle(Brushes.Yellow, Rect0C)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same drawing for cell (56, 1), from 56 × 30 + 1 + 1 = 1682.
    ''' </summary>
    Private Sub PictureBoxField1682_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1682.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(56, 1)
                Case eGround.BlueAttacker, eGround.BlueDefender, eGround.BlueAttackerOnBase, eGround.BlueDefenderOnBase, eGround.RedAttacker, eGround.RedDefender, eGround.RedAttackerOnBase, eGround.RedDefenderOnBase, eGround.BlueTransporter, eGround.BlueTransporterOnBase, eGround.RedTransporter, eGround.RedTransporterOnBase
                    Dim Rect0A As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 120 with a side of 30 gives 0.6 × 28 = 16.8, which rounds to 17.
                    Dim Rect0B As New Rectangle(1, script.FieldSideLength - 8, script.Energy(56, 1) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 3 at a side of 40 gives 3 / 8 × 38 = 14.25, which rounds to 14.
                    Dim Rect0C As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(56, 1) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rect0A)
                    e.Graphics.FillRectangle(Brushes.Lime, Rect0B)
                    e.Graphics.FillRectangle(Brushes.Yellow, Rect0C)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same drawing for cell (56, 2), from 56 × 30 + 2 + 1 = 1683.
    ''' </summary>
    Private Sub PictureBoxField1683_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1683.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(56, 2)
                Case eGround.BlueAttacker, eGround.BlueDefender, eGround.BlueAttackerOnBase, eGround.BlueDefenderOnBase, eGround.RedAttacker, eGround.RedDefender, eGround.RedAttackerOnBase, eGround.RedDefenderOnBase, eGround.BlueTransporter, eGround.BlueTransporterOnBase, eGround.RedTransporter, eGround.RedTransporterOnBase
                    Dim Rect0A As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' At a side of 8 the strip starts at y = 0 and is 6 px wide. Energy 100 then
                    ' gives 3 px of lime in the tile's top rows 0–2.
                    Dim Rect0B As New Rectangle(1, script.FieldSideLength - 8, script.Energy(56, 2) / 200 * (script.FieldSideLength - 2), 3)
                    ' At a side of 8 the ammo bar covers rows 4–6, and ammo 4 gives 4 / 8 × 6 = 3
                    ' px.
                    Dim Rect0C As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(56, 2) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rect0A)
                    e.Graphics.FillRectangle(Brushes.Lime, Rect0B)
                    e.Graphics.FillRectangle(Brushes.Yellow, Rect0C)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same drawing for cell (56, 3), from 56 × 30 + 3 + 1 = 1684.
    ''' </summary>
    Private Sub PictureBoxField1684_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1684.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(56, 3)
                Case eGround.BlueAttacker, eGround.BlueDefender, eGround.BlueAttackerOnBase, eGround.BlueDefenderOnBase, eGround.RedAttacker, eGround.RedDefender, eGround.RedAttackerOnBase, eGround.RedDefenderOnBase, eGround.BlueTransporter, eGround.BlueTransporterOnBase, eGround.RedTransporter, eGround.RedTransporterOnBase
                    Dim Rect0A As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 10 with a side of 30 gives 1.4 and rounds to 1 px, so low energy
                    ' shows as a single lime column.
                    Dim Rect0B As New Rectangle(1, script.FieldSideLength - 8, script.Energy(56, 3) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 5 with a side of 20 gives 5 / 8 × 18 = 11.25, which rounds to 11.
                    Dim Rect0C As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(56, 3) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rect0A)
                    e.Graphics.FillRectangle(Brushes.Lime, Rect0B)
                    e.Graphics.FillRectangle(Brushes.Yellow, Rect0C)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same drawing for cell (56, 4), from 56 × 30 + 4 + 1 = 1685.
    ''' </summary>
    Private Sub PictureBoxField1685_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1685.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(56, 4)
                Case eGround.BlueAttacker, eGround.BlueDefender, eGround.BlueAttackerOnBase, eGround.BlueDefenderOnBase, eGround.RedAttacker, eGround.RedDefender, eGround.RedAttackerOnBase, eGround.RedDefenderOnBase, eGround.BlueTransporter, eGround.BlueTransporterOnBase, eGround.RedTransporter, eGround.RedTransporterOnBase
                    Dim Rect0A As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 190 with a side of 30 gives 26.6, which rounds to 27, leaving one
                    ' maroon column at x = 28.
                    Dim Rect0B As New Rectangle(1, script.FieldSideLength - 8, script.Energy(56, 4) / 200 * (script.FieldSideLength - 2), 3)
                    Dim Rect0C As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(56, 4) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rect0A)
                    e.Graphics.FillRectangle(Brushes.Lime, Rect0B)
                    e.Graphics.FillRectangle(Brushes.Yellow, Rect0C)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same drawing for cell (56, 5), from 56 × 30 + 5 + 1 = 1686.
    ''' </summary>
    Private Sub PictureBoxField1686_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1686.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(56, 5)
                Case eGround.BlueAttacker, eGround.BlueDefender, eGround.BlueAttackerOnBase, eGround.BlueDefenderOnBase, eGround.RedAttacker, eGround.RedDefender, eGround.RedAttackerOnBase, eGround.RedDefenderOnBase, eGround.BlueTransporter, eGround.BlueTransporterOnBase, eGround.RedTransporter, eGround.RedTransporterOnBase
                    ' The bars keep a fixed height of 3 px at any FieldSideLength. Only their
                    ' widths and their distance from the top edge follow the side length.
                    Dim Rect0A As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim Rect0B As New Rectangle(1, script.FieldSideLength - 8, script.Energy(56, 5) / 200 * (script.FieldSideLength - 2), 3)
                    Dim Rect0C As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(56, 5) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rect0A)
                    e.Graphics.FillRectangle(Brushes.Lime, Rect0B)
                    e.Graphics.FillRectangle(Brushes.Yellow, Rect0C)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same drawing for cell (56, 6), from 56 × 30 + 6 + 1 = 1687.
    ''' </summary>
    Private Sub PictureBoxField1687_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1687.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(56, 6)
                Case eGround.BlueAttacker, eGround.BlueDefender, eGround.BlueAttackerOnBase, eGround.BlueDefenderOnBase, eGround.RedAttacker, eGround.RedDefender, eGround.RedAttackerOnBase, eGround.RedDefenderOnBase, eGround.BlueTransporter, eGround.BlueTransporterOnBase, eGround.RedTransporter, eGround.RedTransporterOnBase
                    Dim Rect0A As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 140 with a side of 20 gives 0.7 × 18 = 12.6, which rounds to 13.
                    Dim Rect0B As New Rectangle(1, script.FieldSideLength - 8, script.Energy(56, 6) / 200 * (script.FieldSideLength - 2), 3)
                    Dim Rect0C As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(56, 6) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rect0A)
                    e.Graphics.FillRectangle(Brushes.Lime, Rect0B)
                    e.Graphics.FillRectangle(Brushes.Yellow, Rect0C)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same drawing for cell (56, 7), from 56 × 30 + 7 + 1 = 1688.
    ''' </summary>
    Private Sub PictureBoxField1688_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1688.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(56, 7)
                Case eGround.BlueAttacker, eGround.BlueDefender, eGround.BlueAttackerOnBase, eGround.BlueDefenderOnBase, eGround.RedAttacker, eGround.RedDefender, eGround.RedAttackerOnBase, eGround.RedDefenderOnBase, eGround.BlueTransporter, eGround.BlueTransporterOnBase, eGround.RedTransporter, eGround.RedTransporterOnBase
                    Dim Rect0A As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim Rect0B As New Rectangle(1, script.FieldSideLength - 8, script.Energy(56, 7) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 7 with a side of 20 gives 7 / 8 × 18 = 15.75, which rounds to 16.
                    Dim Rect0C As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(56, 7) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rect0A)
                    e.Graphics.FillRectangle(Brushes.Lime, Rect0B)
                    e.Graphics.FillRectangle(Brushes.Yellow, Rect0C)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same drawing for cell (56, 8), from 56 × 30 + 8 + 1 = 1689.
    ''' </summary>
    Private Sub PictureBoxField1689_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1689.Paint

        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(56, 8)
                Case eGround.BlueAttacker, eGround.BlueDefender, eGround.BlueAttackerOnBase, eGround.BlueDefenderOnBase, eGround.RedAttacker, eGround.RedDefender, eGround.RedAttackerOnBase, eGround.RedDefenderOnBase, eGround.BlueTransporter, eGround.BlueTransporterOnBase, eGround.RedTransporter, eGround.RedTransporterOnBase
                    Dim Rect0A As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 60 with a side of 40 gives 0.3 × 38 = 11.4, which rounds to 11.
                    Dim Rect0B As New Rectangle(1, script.FieldSideLength - 8, script.Energy(56, 8) / 200 * (script.FieldSideLength - 2), 3)
                    Dim Rect0C As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(56, 8) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rect0A)
                    e.Graphics.FillRectangle(Brushes.Lime, Rect0B)
                    e.Graphics.FillRectangle(Brushes.Yellow, Rect0C)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same drawing for cell (56, 9), from 56 × 30 + 9 + 1 = 1690.
    ''' </summary>
    Private Sub PictureBoxField1690_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1690.Paint

        If script.MiniUnitInfoOn Then
            ' This index pair must match the one used in the Energy and Ammo calls below.
            Select Case script.FieldState(56, 9)
                Case eGround.BlueAttacker, eGround.BlueDefender, eGround.BlueAttackerOnBase, eGround.BlueDefenderOnBase, eGround.RedAttacker, eGround.RedDefender, eGround.RedAttackerOnBase, eGround.RedDefenderOnBase, eGround.BlueTransporter, eGround.BlueTransporterOnBase, eGround.RedTransporter, eGround.RedTransporterOnBase
                    Dim Rect0A As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 30 with a side of 30 gives 0.15 × 28 = 4.2, which rounds to 4.
                    Dim Rect0B As New Rectangle(1, script.FieldSideLength - 8, script.Energy(56, 9) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 8 with a side of 20 fills all 18 px, the full strip width.
                    Dim Rect0C As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(56, 9) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, Rect0A)
                    e.Graphics.FillRectangle(Brushes.Lime, Rect0B)
                    e.Graphics.FillRectangle(Brushes.Yellow, Rect0C)
            End Select
        End If

    End Sub

End Class
