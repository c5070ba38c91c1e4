' Draws small status bars along the bottom of twenty-two picture boxes, numbered 855 to 876, which
' show cells (28, 14) to (28, 29) and (29, 0) to (29, 5) of the playing field. Each Paint handler
' only reads the shared Script values and writes nothing back. The MiniUnitInfoOn flag gates all
' drawing, FieldState decides whether the cell gets bars, and Energy and Ammo set the bar widths,
' scaled to FieldSideLength. The handlers do not call one another, and each runs whenever Windows
' Forms repaints its own box, so they can fire in any order. Inside a handler the maroon strip
' must be filled before the lime energy bar.
Imports System.Drawing.Drawing2D 'LineCap

Imports System.Runtime.Serialization.Formatters.Binary

Imports System.Math


Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paints the mini unit bars for box 855, which shows cell (28, 14). Box numbers run row by
    ''' row, 30 to a row, counting from one, so 855 = 28 * 30 + 14 + 1. The bars are drawn over the
    ''' box's image on every repaint, and nothing is kept between paints.
    ''' </summary>
    Private Sub PictureBoxField855_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField855.Paint
        ' The flag is read only when this box repaints, so switching it shows on a square only
        ' once that square is repainted. With the flag off the square keeps just its image.
        If Script.MiniUnitInfoOn Then
            ' Only the listed states get bars. Every other value, including 0, 3, 6, 9 and 12
            ' through 15, leaves the square bare.
            Select Case Script.FieldState(28, 14)
                ' This list is repeated in every handler below. A state added or removed here has
                ' to change in all of them, or squares will disagree.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' Background strip. x from 1 with width side - 2 leaves one pixel clear at
                    ' each edge, and it fills rows side - 8 to side - 6. With FieldSideLength 40
                    ' it covers x 1 to 38 and y 32 to 34. All three bars stay inside the square
                    ' only while FieldSideLength is at least 8.
                    Dim RectangleView As Rectangle = New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)

                    ' Uses the same rows as the background, so the energy bar covers its left
                    ' part. The / operator divides in floating point, so an Energy below 200 is
                    ' not cut to zero before scaling. The result is then rounded to a whole pixel,
                    ' with halves going to even. Energy 100 on a side of 40 gives 100 / 200 * 38 =
                    ' 19 pixels, and 150 gives 28.5, drawn as 28. The bar is exactly as wide as
                    ' the background only at Energy 200.
                    Dim RectangleEnergy As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 8, _
                            Script.Energy(28, 14) / 200 * (Script.FieldSideLength - 2), 3 _
                        )

                    ' Starts at side - 4, which leaves row side - 5 empty between the two bars,
                    ' and ends at side - 2, which keeps the bottom row clear. Full width is Ammo
                    ' 8. Ammo 3 on a side of 40 gives 3 / 8 * 38 = 14.25, drawn 14 pixels wide,
                    ' and Ammo 0 gives a width of 0.
                    Dim RectangleAmmo As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 4, _
                            Script.Ammo(28, 14) / 8 * (Script.FieldSideLength - 2), 3 _
                        )

                    ' Maroon has to be filled before lime. Both cover the same rows and the later
                    ' fill wins, so swapping them would hide the energy bar. Whatever lies right
                    ' of the energy bar's end stays maroon.
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleView)
                    ' Energy 0 gives a width of 0, so no lime is drawn and the whole strip stays
                    ' maroon. Energy 1 on a side of 40 gives 1 / 200 * 38 = 0.19, which also
                    ' rounds to 0, so a very small Energy looks the same as none.
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    ' The ammo bar shares no pixels with the other two, so its place in the order
                    ' does not change the result. The Brushes members are shared brushes and are
                    ' not disposed here.
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 856, cell (28, 15). The drawing is the same as for box 855, so any change to the bars
    ''' has to be made in every handler to keep the squares alike.
    ''' </summary>
    Private Sub PictureBoxField856_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField856.Paint
        ' The flag is tested before anything else, so while the bars are off this handler never
        ' reads FieldState, Energy or Ammo for the cell.
        If Script.MiniUnitInfoOn Then
            ' The state is read once and matched against the single Case below. There is no Case
            ' Else, so a value that is not listed drops out of the Select and nothing is drawn.
            Select Case Script.FieldState(28, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' With a side of 32 this strip runs from x 1 to 30 and covers rows 24 to 26.
                    Dim RectangleView As Rectangle = New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)

                    ' Energy 50 on a side of 40 gives 50 / 200 * 38 = 9.5. That is a tie, and it
                    ' rounds to the even 10 pixels.
                    Dim RectangleEnergy As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 8, _
                            Script.Energy(28, 15) / 200 * (Script.FieldSideLength - 2), 3 _
                        )

                    ' On a side of 32 the ammo bar fills rows 28 to 30, and each unit of Ammo adds
                    ' 30 / 8 = 3.75 pixels. Ammo 2 gives 7.5, a tie drawn as 8.
                    Dim RectangleAmmo As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 4, _
                            Script.Ammo(28, 15) / 8 * (Script.FieldSideLength - 2), 3 _
                        )

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleView)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 857, cell (28, 16). Same drawing as box 855.
    ''' </summary>
    Private Sub PictureBoxField857_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField857.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(28, 16)
                ' Each value in the list is a separate match. A state such as 20, or a negative
                ' state, is not listed and leaves the square bare.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleView As Rectangle = New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)

                    ' Energy 25 on a side of 40 gives 25 / 200 * 38 = 4.75, drawn as 5 pixels.
                    Dim RectangleEnergy As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 8, _
                            Script.Energy(28, 16) / 200 * (Script.FieldSideLength - 2), 3 _
                        )

                    Dim RectangleAmmo As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 4, _
                            Script.Ammo(28, 16) / 8 * (Script.FieldSideLength - 2), 3 _
                        )

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleView)
                    ' The lime bar starts at x 1, the same as the strip, so it always grows
                    ' rightwards from the strip's left end.
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 858, cell (28, 17). Same drawing as box 855.
    ''' </summary>
    Private Sub PictureBoxField858_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField858.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(28, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' With a side of 48 the strip is 46 pixels wide, from x 1 to 46, and covers
                    ' rows 40 to 42.
                    Dim RectangleView As Rectangle = New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)

                    Dim RectangleEnergy As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 8, _
                            Script.Energy(28, 17) / 200 * (Script.FieldSideLength - 2), 3 _
                        )

                    ' On a side of 48 the ammo rows are 44 to 46. Ammo 5 gives 5 / 8 * 46 = 28.75,
                    ' drawn as 29.
                    Dim RectangleAmmo As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 4, _
                            Script.Ammo(28, 17) / 8 * (Script.FieldSideLength - 2), 3 _
                        )

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleView)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 859, cell (28, 18). Same drawing as box 855.
    ''' </summary>
    Private Sub PictureBoxField859_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField859.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(28, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleView As Rectangle = New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)

                    ' Energy above 200 makes this bar wider than the maroon strip. Energy 220 on a
                    ' side of 40 gives 41.8, drawn 42 wide. The lime then runs past the strip's
                    ' end and over the square's right edge, and painting on the box is clipped
                    ' there.
                    Dim RectangleEnergy As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 8, _
                            Script.Energy(28, 18) / 200 * (Script.FieldSideLength - 2), 3 _
                        )

                    ' Ammo above 8 overruns in the same way. Ammo 9 on a side of 40 gives 9 / 8 *
                    ' 38 = 42.75, drawn 43 wide.
                    Dim RectangleAmmo As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 4, _
                            Script.Ammo(28, 18) / 8 * (Script.FieldSideLength - 2), 3 _
                        )

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleView)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 860, cell (28, 19). Same drawing as box 855.
    ''' </summary>
    Private Sub PictureBoxField860_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField860.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(28, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' At a side of 8, the smallest that keeps every bar inside the box, the strip
                    ' starts at row 0 and is 6 pixels wide. The ammo bar then sits on rows 4 to 6.
                    Dim RectangleView As Rectangle = New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)

                    ' On a side of 8 the whole energy scale is only 6 pixels. Energy 100 gives 100
                    ' / 200 * 6 = 3 pixels.
                    Dim RectangleEnergy As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 8, _
                            Script.Energy(28, 19) / 200 * (Script.FieldSideLength - 2), 3 _
                        )

                    Dim RectangleAmmo As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 4, _
                            Script.Ammo(28, 19) / 8 * (Script.FieldSideLength - 2), 3 _
                        )

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleView)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 861, cell (28, 20). Same drawing as box 855.
    ''' </summary>
    Private Sub PictureBoxField861_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField861.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(28, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' A side of 6 puts the strip at rows -2 to 0. Its top two rows fall above the
                    ' box, so only row 0 shows.
                    Dim RectangleView As Rectangle = New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)

                    Dim RectangleEnergy As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 8, _
                            Script.Energy(28, 20) / 200 * (Script.FieldSideLength - 2), 3 _
                        )

                    ' At a side of 6 the ammo bar covers rows 2 to 4, so it still shares no row
                    ' with the strip at rows -2 to 0.
                    Dim RectangleAmmo As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 4, _
                            Script.Ammo(28, 20) / 8 * (Script.FieldSideLength - 2), 3 _
                        )

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleView)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 862, cell (28, 21). Same drawing as box 855.
    ''' </summary>
    Private Sub PictureBoxField862_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField862.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(28, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleView As Rectangle = New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)

                    ' The expression is worked left to right: the fraction Energy / 200 comes
                    ' first and is then scaled by side - 2. Energy 199 on a side of 40 gives
                    ' 37.81, drawn as 38, which already looks full.
                    Dim RectangleEnergy As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 8, _
                            Script.Energy(28, 21) / 200 * (Script.FieldSideLength - 2), 3 _
                        )

                    ' Ammo 7 on a side of 40 gives 33.25, drawn as 33, which leaves x 34 to 38 of
                    ' the ammo rows uncovered. No dark strip is drawn behind the ammo bar, so the
                    ' box's image shows through that gap.
                    Dim RectangleAmmo As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 4, _
                            Script.Ammo(28, 21) / 8 * (Script.FieldSideLength - 2), 3 _
                        )

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleView)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 863, cell (28, 22). Same drawing as box 855.
    ''' </summary>
    Private Sub PictureBoxField863_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField863.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(28, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleView As Rectangle = New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)

                    Dim RectangleEnergy As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 8, _
                            Script.Energy(28, 22) / 200 * (Script.FieldSideLength - 2), 3 _
                        )

                    Dim RectangleAmmo As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 4, _
                            Script.Ammo(28, 22) / 8 * (Script.FieldSideLength - 2), 3 _
                        )

                    ' This strip depends only on FieldSideLength and not on the cell, so every
                    ' square with a listed state shows a strip of the same size.
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleView)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    ' Ammo 4 on a side of 40 gives exactly 19 pixels, half of the 38-pixel width.
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 864, cell (28, 23). Same drawing as box 855.
    ''' </summary>
    Private Sub PictureBoxField864_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField864.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(28, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleView As Rectangle = New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)

                    ' The scaled value is narrowed to an Integer for the Rectangle. A result
                    ' outside the Integer range would throw an OverflowException in that
                    ' conversion, and this paint would stop before any fill.
                    Dim RectangleEnergy As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 8, _
                            Script.Energy(28, 23) / 200 * (Script.FieldSideLength - 2), 3 _
                        )

                    Dim RectangleAmmo As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 4, _
                            Script.Ammo(28, 23) / 8 * (Script.FieldSideLength - 2), 3 _
                        )

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleView)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 865, cell (28, 24). Same drawing as box 855.
    ''' </summary>
    Private Sub PictureBoxField865_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField865.Paint
        If Script.MiniUnitInfoOn Then
            ' The row comes first and the column second, as in the box number: 865 = 28 * 30 + 24
            ' + 1.
            Select Case Script.FieldState(28, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleView As Rectangle = New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)

                    Dim RectangleEnergy As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 8, _
                            Script.Energy(28, 24) / 200 * (Script.FieldSideLength - 2), 3 _
                        )

                    ' Ammo 6 on a side of 40 gives 28.5, a tie that rounds to the even 28 rather
                    ' than 29.
                    Dim RectangleAmmo As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 4, _
                            Script.Ammo(28, 24) / 8 * (Script.FieldSideLength - 2), 3 _
                        )

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleView)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 866, cell (28, 25). Same drawing as box 855.
    ''' </summary>
    Private Sub PictureBoxField866_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField866.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(28, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The height of 3 is fixed and does not scale with FieldSideLength. On a side
                    ' of 80 the bars are still three rows tall, at rows 72 to 74 and 76 to 78.
                    Dim RectangleView As Rectangle = New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)

                    ' On a side of 80, Energy 150 gives 150 / 200 * 78 = 58.5, a tie drawn as 58.
                    Dim RectangleEnergy As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 8, _
                            Script.Energy(28, 25) / 200 * (Script.FieldSideLength - 2), 3 _
                        )

                    Dim RectangleAmmo As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 4, _
                            Script.Ammo(28, 25) / 8 * (Script.FieldSideLength - 2), 3 _
                        )

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleView)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 867, cell (28, 26). Same drawing as box 855.
    ''' </summary>
    Private Sub PictureBoxField867_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField867.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(28, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleView As Rectangle = New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)

                    Dim RectangleEnergy As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 8, _
                            Script.Energy(28, 26) / 200 * (Script.FieldSideLength - 2), 3 _
                        )

                    Dim RectangleAmmo As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 4, _
                            Script.Ammo(28, 26) / 8 * (Script.FieldSideLength - 2), 3 _
                        )

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleView)
                    ' The lime fill paints over the left part of the maroon strip rather than next
                    ' to it, so the width of the remaining maroon part never has to be worked out.
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 868, cell (28, 27). Same drawing as box 855.
    ''' </summary>
    Private Sub PictureBoxField868_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField868.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(28, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleView As Rectangle = New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)

                    ' Energy 10 on a side of 40 gives 1.9, drawn as 2 pixels.
                    Dim RectangleEnergy As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 8, _
                            Script.Energy(28, 27) / 200 * (Script.FieldSideLength - 2), 3 _
                        )

                    ' Ammo 1 on a side of 40 gives 4.75, drawn as 5 pixels.
                    Dim RectangleAmmo As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 4, _
                            Script.Ammo(28, 27) / 8 * (Script.FieldSideLength - 2), 3 _
                        )

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleView)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 869, cell (28, 28). Same drawing as box 855.
    ''' </summary>
    Private Sub PictureBoxField869_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField869.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(28, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleView As Rectangle = New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)

                    Dim RectangleEnergy As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 8, _
                            Script.Energy(28, 28) / 200 * (Script.FieldSideLength - 2), 3 _
                        )

                    Dim RectangleAmmo As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 4, _
                            Script.Ammo(28, 28) / 8 * (Script.FieldSideLength - 2), 3 _
                        )

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleView)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    ' The yellow fill covers only rows side - 4 to side - 2. With a side of 40
                    ' that is rows 36 to 38, so rows 35 and 39 stay untouched.
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 870, cell (28, 29), the last column of row 28: 28 * 30 + 29 + 1 = 870.
    ''' </summary>
    Private Sub PictureBoxField870_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField870.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(28, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleView As Rectangle = New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)

                    ' Energy 75 on a side of 40 gives 14.25, drawn as 14.
                    Dim RectangleEnergy As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 8, _
                            Script.Energy(28, 29) / 200 * (Script.FieldSideLength - 2), 3 _
                        )

                    Dim RectangleAmmo As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 4, _
                            Script.Ammo(28, 29) / 8 * (Script.FieldSideLength - 2), 3 _
                        )

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleView)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 871, cell (29, 0). After column 29 the numbering moves to the start of the next row, so
    ''' 871 = 29 * 30 + 0 + 1. The cell indices in the FieldState, Energy and Ammo calls must all
    ''' match this pair, or the bars will show another square's values.
    ''' </summary>
    Private Sub PictureBoxField871_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField871.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(29, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleView As Rectangle = New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)

                    Dim RectangleEnergy As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 8, _
                            Script.Energy(29, 0) / 200 * (Script.FieldSideLength - 2), 3 _
                        )

                    ' Ammo 8 on a side of 40 gives the full 38 pixels, from x 1 to 38, so it lines
                    ' up with the end of the maroon strip above it.
                    Dim RectangleAmmo As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 4, _
                            Script.Ammo(29, 0) / 8 * (Script.FieldSideLength - 2), 3 _
                        )

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleView)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 872, cell (29, 1). Same drawing as box 855.
    ''' </summary>
    Private Sub PictureBoxField872_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField872.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(29, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' With a side of 16 the strip covers x 1 to 14 on rows 8 to 10. The ammo bar
                    ' covers rows 12 to 14, which leaves rows 11 and 15 clear.
                    Dim RectangleView As Rectangle = New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)

                    ' Energy 100 on a side of 16 gives 100 / 200 * 14 = 7 pixels.
                    Dim RectangleEnergy As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 8, _
                            Script.Energy(29, 1) / 200 * (Script.FieldSideLength - 2), 3 _
                        )

                    Dim RectangleAmmo As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 4, _
                            Script.Ammo(29, 1) / 8 * (Script.FieldSideLength - 2), 3 _
                        )

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleView)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 873, cell (29, 2). Same drawing as box 855.
    ''' </summary>
    Private Sub PictureBoxField873_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField873.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(29, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleView As Rectangle = New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)

                    ' Energy and Ammo are read only inside the matching Case, so a square whose
                    ' state is not listed never reads them on a paint.
                    Dim RectangleEnergy As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 8, _
                            Script.Energy(29, 2) / 200 * (Script.FieldSideLength - 2), 3 _
                        )

                    ' Ammo 3 on a side of 16 gives 3 / 8 * 14 = 5.25, drawn as 5.
                    Dim RectangleAmmo As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 4, _
                            Script.Ammo(29, 2) / 8 * (Script.FieldSideLength - 2), 3 _
                        )

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleView)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 874, cell (29, 3). Same drawing as box 855.
    ''' </summary>
    Private Sub PictureBoxField874_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField874.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(29, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleView As Rectangle = New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)

                    Dim RectangleEnergy As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 8, _
                            Script.Energy(29, 3) / 200 * (Script.FieldSideLength - 2), 3 _
                        )

                    Dim RectangleAmmo As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 4, _
                            Script.Ammo(29, 3) / 8 * (Script.FieldSideLength - 2), 3 _
                        )

                    ' The fills use the Graphics passed in with the event, so their coordinates
                    ' are measured from this box's top-left corner and not from the form's.
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleView)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 875, cell (29, 4). Same drawing as box 855.
    ''' </summary>
    Private Sub PictureBoxField875_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField875.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(29, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleView As Rectangle = New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)

                    ' Energy 250 on a side of 40 gives 47.5, a tie drawn as the even 48. That
                    ' reaches well past the square's last column at x 39, and the extra part is
                    ' clipped.
                    Dim RectangleEnergy As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 8, _
                            Script.Energy(29, 4) / 200 * (Script.FieldSideLength - 2), 3 _
                        )

                    Dim RectangleAmmo As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 4, _
                            Script.Ammo(29, 4) / 8 * (Script.FieldSideLength - 2), 3 _
                        )

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleView)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 876, cell (29, 5). Same drawing as box 855.
    ''' </summary>
    Private Sub PictureBoxField876_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField876.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(29, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleView As Rectangle = New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)

                    Dim RectangleEnergy As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 8, _
                            Script.Energy(29, 5) / 200 * (Script.FieldSideLength - 2), 3 _
                        )

                    ' Ammo 0 leaves the yellow rows empty, so at zero Ammo only the image shows
                    ' beneath the strip.
                    Dim RectangleAmmo As Rectangle = _
                        New Rectangle( _
                            1, _
                            Script.FieldSideLength - 4, _
                            Script.Ammo(29, 5) / 8 * (Script.FieldSideLength - 2), 3 _
                        )

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleView)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    ' The three Rectangle values are local structures and nothing is stored, so
                    ' the next repaint builds them again from the current Script values.
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub


End Class
