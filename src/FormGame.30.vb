' Draws small status bars over field picture boxes 107 through 128 when script.MiniUnitInfoOn is
' true. Each Paint handler reads one cell of script.FieldState. Only when that cell holds a value
' from the fixed unit-present list does it draw bars, all sized from script.FieldSideLength. The
' first pair is a maroon track with a lime bar scaled from script.Energy against 200; below them
' is a yellow bar scaled from script.Ammo against 8. The handlers keep no state of their own and
' read everything from script at paint time, so the bars show the values current at the box's
' latest repaint. Box N reads cell (row, column) where N - 1 = row * 30 + column, so box 107 is
' (3, 16) and box 121 wraps to (4, 0).
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

#Region "PictureBoxField107-128.Paint"
    '実行時情報を表示する
    Private Sub PictureBoxField107_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField107.Paint

        ' The whole overlay depends on this flag; when it is off the handler adds nothing to the
        ' box's normal painting.
        If script.MiniUnitInfoOn = True Then

            ' Cell (3, 16) picks the case. Only the twelve listed values draw bars; 0, 3, 6, 9, 12
            ' to 15 and any value above 19 fall through with nothing drawn.
            Select Case script.FieldState(3, 16)
                'ユニットあり
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' Rectangle is a structure, so each of these is a fresh value built below and
                    ' dropped when the handler returns.
                    Dim red As Rectangle
                    Dim yellow As Rectangle
                    Dim green As Rectangle

                    ' Multiplication binds before subtraction, so the Y is FieldSideLength - 8,
                    ' not (FieldSideLength - 1) * 8. With a side of 40 the track spans x 1 to 38
                    ' and y 32 to 34, leaving a one-pixel margin on the left and right.
                    red = New Rectangle(1, script.FieldSideLength - 1 * 8, (script.FieldSideLength - 2), 3)

                    ' The lime bar shares the track's Y so it lies on top of it. Energy / 200 is
                    ' floating division, then CInt rounds half to even: with side 40 and energy
                    ' 150 it gives 0.75 * 38 = 28.5, which becomes 28 pixels, while energy 200
                    ' fills the whole 38-pixel track.
                    green = New Rectangle(1, script.FieldSideLength - 1 * 8, _
                                          CInt(script.Energy(3, 16) / 200 * (script.FieldSideLength - 2)), 3)

                    ' The yellow bar sits at FieldSideLength - 4, one empty row below the energy
                    ' bar (rows 36 to 38 at side 40). Ammo is scaled against 8: ammo 3 gives 3 / 8
                    ' * 38 = 14.25, which rounds to 14 pixels.
                    yellow = New Rectangle(1, script.FieldSideLength - 1 * 4, _
                                           CInt(script.Ammo(3, 16) / 8 * (script.FieldSideLength - 2)), 3)

                    ' The maroon track must be filled before the lime bar, so the lime shows the
                    ' energy held and the maroon left visible shows what is missing; in the other
                    ' order the track would cover the lime bar completely.
                    e.Graphics.FillRectangle(Brushes.Maroon, red)
                    e.Graphics.FillRectangle(Brushes.Lime, green)
                    ' No track is drawn behind the yellow bar, so zero ammo gives a zero-width
                    ' rectangle and that row keeps the box's normal contents.
                    e.Graphics.FillRectangle(Brushes.Yellow, yellow)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Box 108 reads cell (3, 17), one column right of box 107, because N - 1 = 107 = 3 * 30 + 17.
    ''' </summary>
    Private Sub PictureBoxField108_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField108.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(3, 17)
                'ユニットあり
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim red As Rectangle
                    Dim yellow As Rectangle
                    Dim green As Rectangle

                    red = New Rectangle(1, script.FieldSideLength - 1 * 8, (script.FieldSideLength - 2), 3)

                    ' With side 40, energy 50 gives 50 / 200 * 38 = 9.5, and CInt rounds half to
                    ' even, giving 10 pixels.
                    green = New Rectangle(1, script.FieldSideLength - 1 * 8, _
                                          CInt(script.Energy(3, 17) / 200 * (script.FieldSideLength - 2)), 3)

                    yellow = New Rectangle(1, script.FieldSideLength - 1 * 4, _
                                           CInt(script.Ammo(3, 17) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, red)
                    e.Graphics.FillRectangle(Brushes.Lime, green)
                    e.Graphics.FillRectangle(Brushes.Yellow, yellow)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Box 109 paints cell (3, 18) and reads FieldState, Energy and Ammo at those same indices, so
    ''' the bars describe the cell that passed the case test.
    ''' </summary>
    Private Sub PictureBoxField109_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField109.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(3, 18)
                'ユニットあり
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim red As Rectangle
                    Dim yellow As Rectangle
                    Dim green As Rectangle

                    red = New Rectangle(1, script.FieldSideLength - 1 * 8, (script.FieldSideLength - 2), 3)

                    green = New Rectangle(1, script.FieldSideLength - 1 * 8, _
                                          CInt(script.Energy(3, 18) / 200 * (script.FieldSideLength - 2)), 3)

                    ' At side 40, ammo 1 gives 38 / 8 = 4.75, which rounds to 5 pixels; each ammo
                    ' point adds 4.75 pixels before rounding.
                    yellow = New Rectangle(1, script.FieldSideLength - 1 * 4, _
                                           CInt(script.Ammo(3, 18) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, red)
                    e.Graphics.FillRectangle(Brushes.Lime, green)
                    e.Graphics.FillRectangle(Brushes.Yellow, yellow)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Box 110 reads cell (3, 19). The checks and sizes are written out again in each handler, so a
    ''' layout change has to be made in every one of them to keep the boxes alike.
    ''' </summary>
    Private Sub PictureBoxField110_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField110.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(3, 19)
                'ユニットあり
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim red As Rectangle
                    Dim yellow As Rectangle
                    Dim green As Rectangle

                    ' At side 32 the track is 30 pixels wide at y 24, so energy 200 gives 30
                    ' pixels and energy 100 gives 15.
                    red = New Rectangle(1, script.FieldSideLength - 1 * 8, (script.FieldSideLength - 2), 3)

                    green = New Rectangle(1, script.FieldSideLength - 1 * 8, _
                                          CInt(script.Energy(3, 19) / 200 * (script.FieldSideLength - 2)), 3)

                    yellow = New Rectangle(1, script.FieldSideLength - 1 * 4, _
                                           CInt(script.Ammo(3, 19) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, red)
                    e.Graphics.FillRectangle(Brushes.Lime, green)
                    e.Graphics.FillRectangle(Brushes.Yellow, yellow)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Box 111 reads cell (3, 20).
    ''' </summary>
    Private Sub PictureBoxField111_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField111.Paint

        If script.MiniUnitInfoOn = True Then

            ' A cell holding 3, 6, 9 or 12 to 15 matches no case, so no bars appear here even
            ' while the flag is on.
            Select Case script.FieldState(3, 20)
                'ユニットあり
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim red As Rectangle
                    Dim yellow As Rectangle
                    Dim green As Rectangle

                    red = New Rectangle(1, script.FieldSideLength - 1 * 8, (script.FieldSideLength - 2), 3)

                    green = New Rectangle(1, script.FieldSideLength - 1 * 8, _
                                          CInt(script.Energy(3, 20) / 200 * (script.FieldSideLength - 2)), 3)

                    yellow = New Rectangle(1, script.FieldSideLength - 1 * 4, _
                                           CInt(script.Ammo(3, 20) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, red)
                    e.Graphics.FillRectangle(Brushes.Lime, green)
                    e.Graphics.FillRectangle(Brushes.Yellow, yellow)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Box 112 reads cell (3, 21).
    ''' </summary>
    Private Sub PictureBoxField112_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField112.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(3, 21)
                'ユニットあり
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim red As Rectangle
                    Dim yellow As Rectangle
                    Dim green As Rectangle

                    red = New Rectangle(1, script.FieldSideLength - 1 * 8, (script.FieldSideLength - 2), 3)

                    green = New Rectangle(1, script.FieldSideLength - 1 * 8, _
                                          CInt(script.Energy(3, 21) / 200 * (script.FieldSideLength - 2)), 3)

                    ' Ammo 8 fills FieldSideLength - 2 pixels at any side, the same span as the
                    ' energy track four rows above.
                    yellow = New Rectangle(1, script.FieldSideLength - 1 * 4, _
                                           CInt(script.Ammo(3, 21) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, red)
                    e.Graphics.FillRectangle(Brushes.Lime, green)
                    e.Graphics.FillRectangle(Brushes.Yellow, yellow)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Box 113 reads cell (3, 22).
    ''' </summary>
    Private Sub PictureBoxField113_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField113.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(3, 22)
                'ユニットあり
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim red As Rectangle
                    Dim yellow As Rectangle
                    Dim green As Rectangle

                    ' With side 24 the track lies at y 16 to 18 and is 22 pixels wide, and the
                    ' ammo bar lies at y 20 to 22.
                    red = New Rectangle(1, script.FieldSideLength - 1 * 8, (script.FieldSideLength - 2), 3)

                    green = New Rectangle(1, script.FieldSideLength - 1 * 8, _
                                          CInt(script.Energy(3, 22) / 200 * (script.FieldSideLength - 2)), 3)

                    yellow = New Rectangle(1, script.FieldSideLength - 1 * 4, _
                                           CInt(script.Ammo(3, 22) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, red)
                    e.Graphics.FillRectangle(Brushes.Lime, green)
                    e.Graphics.FillRectangle(Brushes.Yellow, yellow)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Box 114 reads cell (3, 23).
    ''' </summary>
    Private Sub PictureBoxField114_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField114.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(3, 23)
                'ユニットあり
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim red As Rectangle
                    Dim yellow As Rectangle
                    Dim green As Rectangle

                    red = New Rectangle(1, script.FieldSideLength - 1 * 8, (script.FieldSideLength - 2), 3)

                    ' At side 40, energy 1 gives 0.19, which rounds to 0, so the track shows as
                    ' all maroon; energy 3 gives 0.57 and is the first value to show 1 pixel of
                    ' lime.
                    green = New Rectangle(1, script.FieldSideLength - 1 * 8, _
                                          CInt(script.Energy(3, 23) / 200 * (script.FieldSideLength - 2)), 3)

                    yellow = New Rectangle(1, script.FieldSideLength - 1 * 4, _
                                           CInt(script.Ammo(3, 23) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, red)
                    e.Graphics.FillRectangle(Brushes.Lime, green)
                    e.Graphics.FillRectangle(Brushes.Yellow, yellow)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Box 115 reads cell (3, 24).
    ''' </summary>
    Private Sub PictureBoxField115_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField115.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(3, 24)
                'ユニットあり
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim red As Rectangle
                    Dim yellow As Rectangle
                    Dim green As Rectangle

                    red = New Rectangle(1, script.FieldSideLength - 1 * 8, (script.FieldSideLength - 2), 3)

                    green = New Rectangle(1, script.FieldSideLength - 1 * 8, _
                                          CInt(script.Energy(3, 24) / 200 * (script.FieldSideLength - 2)), 3)

                    ' At side 40, ammo 2 gives 9.5, which rounds half to even to 10 pixels.
                    yellow = New Rectangle(1, script.FieldSideLength - 1 * 4, _
                                           CInt(script.Ammo(3, 24) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, red)
                    e.Graphics.FillRectangle(Brushes.Lime, green)
                    e.Graphics.FillRectangle(Brushes.Yellow, yellow)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Box 116 reads cell (3, 25).
    ''' </summary>
    Private Sub PictureBoxField116_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField116.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(3, 25)
                'ユニットあり
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim red As Rectangle
                    Dim yellow As Rectangle
                    Dim green As Rectangle

                    red = New Rectangle(1, script.FieldSideLength - 1 * 8, (script.FieldSideLength - 2), 3)

                    green = New Rectangle(1, script.FieldSideLength - 1 * 8, _
                                          CInt(script.Energy(3, 25) / 200 * (script.FieldSideLength - 2)), 3)

                    yellow = New Rectangle(1, script.FieldSideLength - 1 * 4, _
                                           CInt(script.Ammo(3, 25) / 8 * (script.FieldSideLength - 2)), 3)

                    ' Brushes.Maroon, Lime and Yellow are shared system brushes, so they are used
                    ' directly and not disposed here.
                    e.Graphics.FillRectangle(Brushes.Maroon, red)
                    e.Graphics.FillRectangle(Brushes.Lime, green)
                    e.Graphics.FillRectangle(Brushes.Yellow, yellow)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Box 117 reads cell (3, 26).
    ''' </summary>
    Private Sub PictureBoxField117_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField117.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(3, 26)
                'ユニットあり
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim red As Rectangle
                    Dim yellow As Rectangle
                    Dim green As Rectangle

                    red = New Rectangle(1, script.FieldSideLength - 1 * 8, (script.FieldSideLength - 2), 3)

                    ' At side 40, energy 100 gives exactly 19 pixels, half of the 38-pixel track.
                    green = New Rectangle(1, script.FieldSideLength - 1 * 8, _
                                          CInt(script.Energy(3, 26) / 200 * (script.FieldSideLength - 2)), 3)

                    yellow = New Rectangle(1, script.FieldSideLength - 1 * 4, _
                                           CInt(script.Ammo(3, 26) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, red)
                    e.Graphics.FillRectangle(Brushes.Lime, green)
                    e.Graphics.FillRectangle(Brushes.Yellow, yellow)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Box 118 reads cell (3, 27).
    ''' </summary>
    Private Sub PictureBoxField118_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField118.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(3, 27)
                'ユニットあり
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim red As Rectangle
                    Dim yellow As Rectangle
                    Dim green As Rectangle

                    ' The track depends only on FieldSideLength and not on the cell, so every
                    ' handler draws an identical track in the same place in its box.
                    red = New Rectangle(1, script.FieldSideLength - 1 * 8, (script.FieldSideLength - 2), 3)

                    green = New Rectangle(1, script.FieldSideLength - 1 * 8, _
                                          CInt(script.Energy(3, 27) / 200 * (script.FieldSideLength - 2)), 3)

                    yellow = New Rectangle(1, script.FieldSideLength - 1 * 4, _
                                           CInt(script.Ammo(3, 27) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, red)
                    e.Graphics.FillRectangle(Brushes.Lime, green)
                    e.Graphics.FillRectangle(Brushes.Yellow, yellow)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Box 119 reads cell (3, 28).
    ''' </summary>
    Private Sub PictureBoxField119_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField119.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(3, 28)
                'ユニットあり
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim red As Rectangle
                    Dim yellow As Rectangle
                    Dim green As Rectangle

                    red = New Rectangle(1, script.FieldSideLength - 1 * 8, (script.FieldSideLength - 2), 3)

                    green = New Rectangle(1, script.FieldSideLength - 1 * 8, _
                                          CInt(script.Energy(3, 28) / 200 * (script.FieldSideLength - 2)), 3)

                    ' At side 40, ammo 6 gives 0.75 * 38 = 28.5, which rounds half to even to 28
                    ' pixels.
                    yellow = New Rectangle(1, script.FieldSideLength - 1 * 4, _
                                           CInt(script.Ammo(3, 28) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, red)
                    e.Graphics.FillRectangle(Brushes.Lime, green)
                    e.Graphics.FillRectangle(Brushes.Yellow, yellow)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Box 120 reads cell (3, 29), the last column of row 3; the next box, 121, wraps to column 0
    ''' of row 4.
    ''' </summary>
    Private Sub PictureBoxField120_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField120.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(3, 29)
                'ユニットあり
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim red As Rectangle
                    Dim yellow As Rectangle
                    Dim green As Rectangle

                    red = New Rectangle(1, script.FieldSideLength - 1 * 8, (script.FieldSideLength - 2), 3)

                    ' At side 40, energy 199 gives 37.81, which rounds to 38, so the bar already
                    ' looks full one point short of 200.
                    green = New Rectangle(1, script.FieldSideLength - 1 * 8, _
                                          CInt(script.Energy(3, 29) / 200 * (script.FieldSideLength - 2)), 3)

                    yellow = New Rectangle(1, script.FieldSideLength - 1 * 4, _
                                           CInt(script.Ammo(3, 29) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, red)
                    e.Graphics.FillRectangle(Brushes.Lime, green)
                    e.Graphics.FillRectangle(Brushes.Yellow, yellow)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Box 121 starts row 4 at cell (4, 0), because N - 1 = 120 = 4 * 30 + 0.
    ''' </summary>
    Private Sub PictureBoxField121_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField121.Paint

        If script.MiniUnitInfoOn = True Then

            ' Only the row and column differ from the row-3 handlers; the case list and bar
            ' geometry are unchanged.
            Select Case script.FieldState(4, 0)
                'ユニットあり
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim red As Rectangle
                    Dim yellow As Rectangle
                    Dim green As Rectangle

                    red = New Rectangle(1, script.FieldSideLength - 1 * 8, (script.FieldSideLength - 2), 3)

                    green = New Rectangle(1, script.FieldSideLength - 1 * 8, _
                                          CInt(script.Energy(4, 0) / 200 * (script.FieldSideLength - 2)), 3)

                    yellow = New Rectangle(1, script.FieldSideLength - 1 * 4, _
                                           CInt(script.Ammo(4, 0) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, red)
                    e.Graphics.FillRectangle(Brushes.Lime, green)
                    e.Graphics.FillRectangle(Brushes.Yellow, yellow)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Box 122 reads cell (4, 1).
    ''' </summary>
    Private Sub PictureBoxField122_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField122.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(4, 1)
                'ユニットあり
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim red As Rectangle
                    Dim yellow As Rectangle
                    Dim green As Rectangle

                    red = New Rectangle(1, script.FieldSideLength - 1 * 8, (script.FieldSideLength - 2), 3)

                    ' At side 20 the track is 18 pixels wide from y 12, so energy 100 gives 9
                    ' pixels and energy 50 gives 4.5, which rounds half to even to 4.
                    green = New Rectangle(1, script.FieldSideLength - 1 * 8, _
                                          CInt(script.Energy(4, 1) / 200 * (script.FieldSideLength - 2)), 3)

                    yellow = New Rectangle(1, script.FieldSideLength - 1 * 4, _
                                           CInt(script.Ammo(4, 1) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, red)
                    e.Graphics.FillRectangle(Brushes.Lime, green)
                    e.Graphics.FillRectangle(Brushes.Yellow, yellow)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Box 123 reads cell (4, 2).
    ''' </summary>
    Private Sub PictureBoxField123_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField123.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(4, 2)
                'ユニットあり
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim red As Rectangle
                    Dim yellow As Rectangle
                    Dim green As Rectangle

                    red = New Rectangle(1, script.FieldSideLength - 1 * 8, (script.FieldSideLength - 2), 3)

                    green = New Rectangle(1, script.FieldSideLength - 1 * 8, _
                                          CInt(script.Energy(4, 2) / 200 * (script.FieldSideLength - 2)), 3)

                    ' At side 20, ammo 5 gives 5 / 8 * 18 = 11.25, which rounds to 11 pixels.
                    yellow = New Rectangle(1, script.FieldSideLength - 1 * 4, _
                                           CInt(script.Ammo(4, 2) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, red)
                    e.Graphics.FillRectangle(Brushes.Lime, green)
                    e.Graphics.FillRectangle(Brushes.Yellow, yellow)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Box 124 reads cell (4, 3).
    ''' </summary>
    Private Sub PictureBoxField124_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField124.Paint

        ' The flag is read on each repaint, so when it is turned off the bars disappear at the
        ' box's next repaint.
        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(4, 3)
                'ユニットあり
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim red As Rectangle
                    Dim yellow As Rectangle
                    Dim green As Rectangle

                    red = New Rectangle(1, script.FieldSideLength - 1 * 8, (script.FieldSideLength - 2), 3)

                    green = New Rectangle(1, script.FieldSideLength - 1 * 8, _
                                          CInt(script.Energy(4, 3) / 200 * (script.FieldSideLength - 2)), 3)

                    yellow = New Rectangle(1, script.FieldSideLength - 1 * 4, _
                                           CInt(script.Ammo(4, 3) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, red)
                    e.Graphics.FillRectangle(Brushes.Lime, green)
                    e.Graphics.FillRectangle(Brushes.Yellow, yellow)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Box 125 reads cell (4, 4).
    ''' </summary>
    Private Sub PictureBoxField125_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField125.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(4, 4)
                'ユニットあり
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim red As Rectangle
                    Dim yellow As Rectangle
                    Dim green As Rectangle

                    ' With FieldSideLength 8 the track starts at y 0; below 8 the Y becomes
                    ' negative and the top rows of the bars fall outside the box.
                    red = New Rectangle(1, script.FieldSideLength - 1 * 8, (script.FieldSideLength - 2), 3)

                    green = New Rectangle(1, script.FieldSideLength - 1 * 8, _
                                          CInt(script.Energy(4, 4) / 200 * (script.FieldSideLength - 2)), 3)

                    yellow = New Rectangle(1, script.FieldSideLength - 1 * 4, _
                                           CInt(script.Ammo(4, 4) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, red)
                    e.Graphics.FillRectangle(Brushes.Lime, green)
                    e.Graphics.FillRectangle(Brushes.Yellow, yellow)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Box 126 reads cell (4, 5).
    ''' </summary>
    Private Sub PictureBoxField126_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField126.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(4, 5)
                'ユニットあり
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim red As Rectangle
                    Dim yellow As Rectangle
                    Dim green As Rectangle

                    red = New Rectangle(1, script.FieldSideLength - 1 * 8, (script.FieldSideLength - 2), 3)

                    green = New Rectangle(1, script.FieldSideLength - 1 * 8, _
                                          CInt(script.Energy(4, 5) / 200 * (script.FieldSideLength - 2)), 3)

                    ' With height 3 from Y = FieldSideLength - 4, the yellow bar's last row is
                    ' FieldSideLength - 2 whatever the side.
                    yellow = New Rectangle(1, script.FieldSideLength - 1 * 4, _
                                           CInt(script.Ammo(4, 5) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, red)
                    e.Graphics.FillRectangle(Brushes.Lime, green)
                    e.Graphics.FillRectangle(Brushes.Yellow, yellow)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Box 127 reads cell (4, 6).
    ''' </summary>
    Private Sub PictureBoxField127_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField127.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(4, 6)
                'ユニットあり
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim red As Rectangle
                    Dim yellow As Rectangle
                    Dim green As Rectangle

                    red = New Rectangle(1, script.FieldSideLength - 1 * 8, (script.FieldSideLength - 2), 3)

                    green = New Rectangle(1, script.FieldSideLength - 1 * 8, _
                                          CInt(script.Energy(4, 6) / 200 * (script.FieldSideLength - 2)), 3)

                    yellow = New Rectangle(1, script.FieldSideLength - 1 * 4, _
                                           CInt(script.Ammo(4, 6) / 8 * (script.FieldSideLength - 2)), 3)

                    ' Drawing order matters only for the maroon and lime pair; the yellow bar
                    ' overlaps neither of them, so its place in the sequence changes nothing.
                    e.Graphics.FillRectangle(Brushes.Maroon, red)
                    e.Graphics.FillRectangle(Brushes.Lime, green)
                    e.Graphics.FillRectangle(Brushes.Yellow, yellow)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Box 128 reads cell (4, 7), because N - 1 = 127 = 4 * 30 + 7.
    ''' </summary>
    Private Sub PictureBoxField128_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField128.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(4, 7)
                'ユニットあり
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim red As Rectangle
                    Dim yellow As Rectangle
                    Dim green As Rectangle

                    red = New Rectangle(1, script.FieldSideLength - 1 * 8, (script.FieldSideLength - 2), 3)

                    ' At side 40, energy 10 gives 1.9, which rounds to 2 pixels.
                    green = New Rectangle(1, script.FieldSideLength - 1 * 8, _
                                          CInt(script.Energy(4, 7) / 200 * (script.FieldSideLength - 2)), 3)

                    yellow = New Rectangle(1, script.FieldSideLength - 1 * 4, _
                                           CInt(script.Ammo(4, 7) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, red)
                    e.Graphics.FillRectangle(Brushes.Lime, green)
                    e.Graphics.FillRectangle(Brushes.Yellow, yellow)

            End Select

        End If

    End Sub
#End Region

End Class
