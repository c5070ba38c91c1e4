' Draws small status bars over a grid of PictureBox cells, with one Paint handler per control,
' each reading one cell of the field held in script. The control number maps to its cell as row *
' 30 + column + 1, so PictureBoxField1339 reads (44, 18) and PictureBoxField1351 wraps to (45, 0).
' A handler draws only when script.MiniUnitInfoOn is set and the cell's FieldState is one of
' twelve listed values. It then paints a maroon energy track, a lime fill scaled from Energy out
' of 200, and a yellow bar scaled from Ammo out of 8, all sized from script.FieldSideLength. Every
' handler only reads script and writes nothing back.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    '#Field_Zone-->
    Private Sub PictureBoxField1339_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1339.Paint
        ' The overlay depends on script.MiniUnitInfoOn, which is read again on every paint, so
        ' turning it off leaves only the control's normal content the next time this PictureBox
        ' repaints.
        If script.MiniUnitInfoOn Then
            ' Reads cell (44, 18). With 30 columns per row in these handlers, 44 * 30 + 18 + 1
            ' gives 1339, the number in this control's name, so an edited handler must keep its
            ' indices matched to its control.
            Select Case script.FieldState(44, 18)
                ' Only these twelve FieldState values get bars. Any other value, such as 0, 3, 6,
                ' 9 or 12 to 15, falls through with no Case Else and nothing is drawn.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim greenHealthRect As Rectangle 'создали прямоугольник-имя-переменная
                    Dim blueAmmoRect As Rectangle
                    ' The maroon track spans the full inner width: it starts one pixel in from the
                    ' left and is FieldSideLength - 2 wide, which leaves a 1-pixel margin on each
                    ' side. With FieldSideLength 30 it covers x 1 to 28 on rows 22 to 24.
                    Dim usualHealthRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3) 'Придали прямоугольнику размер
                    ' Energy is scaled against 200 as full. With FieldSideLength 30 the inner
                    ' width is 28, so Energy 100 gives 100 / 200 * 28 = 14 pixels of lime, half
                    ' the track.
                    greenHealthRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(44, 18) / 200 * (script.FieldSideLength - 2)), 3) 'используя размерности клеток нарисовали необходимые прямоугольники
                    blueAmmoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(44, 18) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Painted first so that the lime fill drawn next covers it from the left; the
                    ' maroon still visible is the share of the 200 energy units that is missing.
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, usualHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, greenHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, blueAmmoRect)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField1340_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1340.Paint
        If script.MiniUnitInfoOn Then
            ' Cell (44, 19): 44 * 30 + 19 + 1 = 1340, this control's number.
            Select Case script.FieldState(44, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim greenHealthRect As Rectangle 'создали прямоугольник-имя-переменная
                    Dim blueAmmoRect As Rectangle
                    Dim usualHealthRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3) 'Придали прямоугольнику размер
                    ' VB's / gives a fractional result even for whole-number operands, so Energy /
                    ' 200 is not cut to 0 before the multiply; CInt rounds afterwards. At
                    ' FieldSideLength 30, Energy 150 gives 0.75 * 28 = 21.
                    greenHealthRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(44, 19) / 200 * (script.FieldSideLength - 2)), 3) 'используя размерности клеток нарисовали необходимые прямоугольники
                    ' The ammo bar starts at FieldSideLength - 4. That leaves one empty row
                    ' between it and the energy track, which ends at FieldSideLength - 6.
                    blueAmmoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(44, 19) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, usualHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, greenHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, blueAmmoRect)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField1341_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1341.Paint
        If script.MiniUnitInfoOn Then
            ' Cell (44, 20): 44 * 30 + 20 + 1 = 1341.
            Select Case script.FieldState(44, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim greenHealthRect As Rectangle 'создали прямоугольник-имя-переменная
                    Dim blueAmmoRect As Rectangle
                    Dim usualHealthRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3) 'Придали прямоугольнику размер
                    greenHealthRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(44, 20) / 200 * (script.FieldSideLength - 2)), 3) 'используя размерности клеток нарисовали необходимые прямоугольники
                    ' CInt rounds halves to the nearest even number. At FieldSideLength 30, Ammo 3
                    ' gives 3 / 8 * 28 = 10.5, which becomes 10, while Ammo 5 gives 17.5, which
                    ' becomes 18.
                    blueAmmoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(44, 20) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, usualHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, greenHealthRect)
                    ' No track is drawn under the yellow bar, so the rest of its row shows
                    ' whatever the PictureBox already holds.
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, blueAmmoRect)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField1342_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1342.Paint
        If script.MiniUnitInfoOn Then
            ' Cell (44, 21): 44 * 30 + 21 + 1 = 1342.
            Select Case script.FieldState(44, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim greenHealthRect As Rectangle 'создали прямоугольник-имя-переменная
                    Dim blueAmmoRect As Rectangle
                    Dim usualHealthRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3) 'Придали прямоугольнику размер
                    ' Energy 0 gives a width of 0, so no lime shows and the maroon track stays
                    ' fully visible. Energy 1 at FieldSideLength 30 gives 0.14, which CInt also
                    ' rounds to 0.
                    greenHealthRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(44, 21) / 200 * (script.FieldSideLength - 2)), 3) 'используя размерности клеток нарисовали необходимые прямоугольники
                    blueAmmoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(44, 21) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Maroon and the other System.Drawing.Brushes members are stock brushes
                    ' supplied by the library, so the handler uses them without creating or
                    ' disposing any.
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, usualHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, greenHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, blueAmmoRect)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField1343_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1343.Paint
        If script.MiniUnitInfoOn Then
            ' Cell (44, 22): 44 * 30 + 22 + 1 = 1343.
            Select Case script.FieldState(44, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim greenHealthRect As Rectangle 'создали прямоугольник-имя-переменная
                    Dim blueAmmoRect As Rectangle
                    ' All three rectangles are rebuilt from FieldSideLength on each paint, so a
                    ' new cell size takes effect on this control's next paint, with no stored
                    ' geometry to reset.
                    Dim usualHealthRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3) 'Придали прямоугольнику размер
                    ' Energy 200 exactly fills the track. A larger Energy gives a lime width
                    ' greater than FieldSideLength - 2, so the fill runs past the end of the
                    ' maroon track.
                    greenHealthRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(44, 22) / 200 * (script.FieldSideLength - 2)), 3) 'используя размерности клеток нарисовали необходимые прямоугольники
                    blueAmmoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(44, 22) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, usualHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, greenHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, blueAmmoRect)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField1344_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1344.Paint
        If script.MiniUnitInfoOn Then
            ' Cell (44, 23): 44 * 30 + 23 + 1 = 1344.
            Select Case script.FieldState(44, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim greenHealthRect As Rectangle 'создали прямоугольник-имя-переменная
                    Dim blueAmmoRect As Rectangle
                    ' The track's top edge is at FieldSideLength - 8, so it stays inside the cell
                    ' only when FieldSideLength is 8 or more; at exactly 8 it starts on row 0.
                    Dim usualHealthRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3) 'Придали прямоугольнику размер
                    greenHealthRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(44, 23) / 200 * (script.FieldSideLength - 2)), 3) 'используя размерности клеток нарисовали необходимые прямоугольники
                    ' Ammo is scaled against 8 as full. With FieldSideLength 40 the inner width is
                    ' 38, so Ammo 2 gives 9.5, which CInt rounds to the even value 10.
                    blueAmmoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(44, 23) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, usualHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, greenHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, blueAmmoRect)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField1345_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1345.Paint
        If script.MiniUnitInfoOn Then
            ' Cell (44, 24): 44 * 30 + 24 + 1 = 1345.
            Select Case script.FieldState(44, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim greenHealthRect As Rectangle 'создали прямоугольник-имя-переменная
                    Dim blueAmmoRect As Rectangle
                    Dim usualHealthRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3) 'Придали прямоугольнику размер
                    ' With FieldSideLength 40 (inner width 38), Energy 120 gives 0.6 * 38 = 22.8,
                    ' which CInt rounds up to 23 pixels.
                    greenHealthRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(44, 24) / 200 * (script.FieldSideLength - 2)), 3) 'используя размерности клеток нарисовали необходимые прямоугольники
                    blueAmmoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(44, 24) / 8 * (script.FieldSideLength - 2)), 3)
                    ' The fills run maroon, lime, yellow, and only the first two overlap. Swapping
                    ' those two would hide the lime under the full-width maroon track.
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, usualHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, greenHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, blueAmmoRect)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField1346_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1346.Paint
        If script.MiniUnitInfoOn Then
            ' Cell (44, 25): 44 * 30 + 25 + 1 = 1346.
            Select Case script.FieldState(44, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim greenHealthRect As Rectangle 'создали прямоугольник-имя-переменная
                    Dim blueAmmoRect As Rectangle
                    ' Every bar is 3 pixels high. At FieldSideLength 24 the energy track covers
                    ' rows 16 to 18, the ammo bar covers rows 20 to 22, and row 23 stays empty.
                    Dim usualHealthRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3) 'Придали прямоугольнику размер
                    greenHealthRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(44, 25) / 200 * (script.FieldSideLength - 2)), 3) 'используя размерности клеток нарисовали необходимые прямоугольники
                    ' With FieldSideLength 24 the inner width is 22, so Ammo 7 gives 7 / 8 * 22 =
                    ' 19.25, which CInt rounds to 19.
                    blueAmmoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(44, 25) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, usualHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, greenHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, blueAmmoRect)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField1347_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1347.Paint
        If script.MiniUnitInfoOn Then
            ' Cell (44, 26): 44 * 30 + 26 + 1 = 1347.
            Select Case script.FieldState(44, 26)
                ' The same twelve values appear in every handler in this file, so a change to
                ' which states get bars has to be repeated in each one.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim greenHealthRect As Rectangle 'создали прямоугольник-имя-переменная
                    Dim blueAmmoRect As Rectangle
                    Dim usualHealthRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3) 'Придали прямоугольнику размер
                    ' With FieldSideLength 50 (inner width 48), Energy 30 gives 0.15 * 48 = 7.2,
                    ' which is rounded down to 7.
                    greenHealthRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(44, 26) / 200 * (script.FieldSideLength - 2)), 3) 'используя размерности клеток нарисовали необходимые прямоугольники
                    blueAmmoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(44, 26) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, usualHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, greenHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, blueAmmoRect)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField1348_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1348.Paint
        If script.MiniUnitInfoOn Then
            ' Cell (44, 27): 44 * 30 + 27 + 1 = 1348.
            Select Case script.FieldState(44, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim greenHealthRect As Rectangle 'создали прямоугольник-имя-переменная
                    Dim blueAmmoRect As Rectangle
                    ' x is fixed at 1 for all three bars, so they share a left edge and each one
                    ' grows rightward from it as its value rises.
                    Dim usualHealthRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3) 'Придали прямоугольнику размер
                    greenHealthRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(44, 27) / 200 * (script.FieldSideLength - 2)), 3) 'используя размерности клеток нарисовали необходимые прямоугольники
                    ' Ammo 0 gives a zero-width rectangle and no yellow appears. At
                    ' FieldSideLength 30, Ammo 1 gives 3.5, which rounds to 4.
                    blueAmmoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(44, 27) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, usualHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, greenHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, blueAmmoRect)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField1349_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1349.Paint
        If script.MiniUnitInfoOn Then
            ' Cell (44, 28): 44 * 30 + 28 + 1 = 1349.
            Select Case script.FieldState(44, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim greenHealthRect As Rectangle 'создали прямоугольник-имя-переменная
                    ' Rectangle is a Structure, so this Dim holds an empty rectangle, never
                    ' Nothing, until the assignment below replaces it.
                    Dim blueAmmoRect As Rectangle
                    Dim usualHealthRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3) 'Придали прямоугольнику размер
                    ' With FieldSideLength 10 the inner width is only 8, so Energy 100 gives 4
                    ' pixels and each 25 energy units move the lime edge by one pixel.
                    greenHealthRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(44, 28) / 200 * (script.FieldSideLength - 2)), 3) 'используя размерности клеток нарисовали необходимые прямоугольники
                    blueAmmoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(44, 28) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, usualHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, greenHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, blueAmmoRect)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField1350_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1350.Paint
        If script.MiniUnitInfoOn Then
            ' (44, 29) is the last column these handlers reach in row 44: 44 * 30 + 29 + 1 = 1350.
            ' The next control moves on to row 45.
            Select Case script.FieldState(44, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim greenHealthRect As Rectangle 'создали прямоугольник-имя-переменная
                    Dim blueAmmoRect As Rectangle
                    Dim usualHealthRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3) 'Придали прямоугольнику размер
                    ' Energy 75 at FieldSideLength 30 gives 0.375 * 28 = 10.5, and CInt's
                    ' round-half-to-even makes it 10, not 11.
                    greenHealthRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(44, 29) / 200 * (script.FieldSideLength - 2)), 3) 'используя размерности клеток нарисовали необходимые прямоугольники
                    blueAmmoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(44, 29) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, usualHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, greenHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, blueAmmoRect)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField1351_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1351.Paint
        If script.MiniUnitInfoOn Then
            ' Row 45 starts again at column 0: 45 * 30 + 0 + 1 = 1351, matching this control's
            ' number.
            Select Case script.FieldState(45, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim greenHealthRect As Rectangle 'создали прямоугольник-имя-переменная
                    Dim blueAmmoRect As Rectangle
                    Dim usualHealthRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3) 'Придали прямоугольнику размер
                    ' Energy 25 at FieldSideLength 30 gives 3.5, which rounds to 4 because 4 is
                    ' even, so the lime covers 4 of the 28 pixels.
                    greenHealthRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(45, 0) / 200 * (script.FieldSideLength - 2)), 3) 'используя размерности клеток нарисовали необходимые прямоугольники
                    blueAmmoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(45, 0) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, usualHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, greenHealthRect)
                    ' The ammo bar is drawn last on its own row and never overlaps the energy
                    ' bars, so its place in the order does not change the picture.
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, blueAmmoRect)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField1352_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1352.Paint
        If script.MiniUnitInfoOn Then
            ' Cell (45, 1): 45 * 30 + 1 + 1 = 1352.
            Select Case script.FieldState(45, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim greenHealthRect As Rectangle 'создали прямоугольник-имя-переменная
                    Dim blueAmmoRect As Rectangle
                    ' The track's width does not depend on Energy, so it always shows the full
                    ' scale against which the lime fill is read.
                    Dim usualHealthRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3) 'Придали прямоугольнику размер
                    greenHealthRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(45, 1) / 200 * (script.FieldSideLength - 2)), 3) 'используя размерности клеток нарисовали необходимые прямоугольники
                    ' With FieldSideLength 40, Ammo 6 gives 6 / 8 * 38 = 28.5, which CInt rounds
                    ' to the even value 28.
                    blueAmmoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(45, 1) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, usualHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, greenHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, blueAmmoRect)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField1353_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1353.Paint
        ' The flag is checked before FieldState is read, so with the overlay off this handler
        ' reads no cell data at all.
        If script.MiniUnitInfoOn Then
            ' Cell (45, 2): 45 * 30 + 2 + 1 = 1353.
            Select Case script.FieldState(45, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim greenHealthRect As Rectangle 'создали прямоугольник-имя-переменная
                    Dim blueAmmoRect As Rectangle
                    Dim usualHealthRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3) 'Придали прямоугольнику размер
                    ' FieldSideLength 50 gives an inner width of 48, where Energy 100 draws
                    ' exactly 24 pixels of lime.
                    greenHealthRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(45, 2) / 200 * (script.FieldSideLength - 2)), 3) 'используя размерности клеток нарисовали необходимые прямоугольники
                    blueAmmoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(45, 2) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, usualHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, greenHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, blueAmmoRect)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField1354_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1354.Paint
        If script.MiniUnitInfoOn Then
            ' Cell (45, 3): 45 * 30 + 3 + 1 = 1354.
            Select Case script.FieldState(45, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim greenHealthRect As Rectangle 'создали прямоугольник-имя-переменная
                    Dim blueAmmoRect As Rectangle
                    Dim usualHealthRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3) 'Придали прямоугольнику размер
                    greenHealthRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(45, 3) / 200 * (script.FieldSideLength - 2)), 3) 'используя размерности клеток нарисовали необходимые прямоугольники
                    ' Ammo 4 is half of the 8-unit scale: 14 pixels at FieldSideLength 30 and 19
                    ' at FieldSideLength 40.
                    blueAmmoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(45, 3) / 8 * (script.FieldSideLength - 2)), 3)
                    ' These calls paint onto e.Graphics for this one control during its Paint
                    ' event, so the bars land on top of what the PictureBox has already drawn.
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, usualHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, greenHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, blueAmmoRect)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField1355_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1355.Paint
        If script.MiniUnitInfoOn Then
            ' Cell (45, 4): 45 * 30 + 4 + 1 = 1355.
            Select Case script.FieldState(45, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim greenHealthRect As Rectangle 'создали прямоугольник-имя-переменная
                    Dim blueAmmoRect As Rectangle
                    ' The 3-pixel height is fixed and does not scale with FieldSideLength, so only
                    ' the bar widths and positions follow the cell size.
                    Dim usualHealthRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3) 'Придали прямоугольнику размер
                    greenHealthRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(45, 4) / 200 * (script.FieldSideLength - 2)), 3) 'используя размерности клеток нарисовали необходимые прямоугольники
                    ' Ammo 8 fills the whole inner width. At FieldSideLength 24 that is 22 pixels,
                    ' the same span as the maroon track above it.
                    blueAmmoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(45, 4) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, usualHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, greenHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, blueAmmoRect)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField1356_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1356.Paint
        If script.MiniUnitInfoOn Then
            ' Cell (45, 5): 45 * 30 + 5 + 1 = 1356.
            Select Case script.FieldState(45, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim greenHealthRect As Rectangle 'создали прямоугольник-имя-переменная
                    Dim blueAmmoRect As Rectangle
                    Dim usualHealthRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3) 'Придали прямоугольнику размер
                    ' Energy and Ammo use the same indices as the FieldState check. Editing one
                    ' pair without the others would draw one cell's values under another cell's
                    ' state test.
                    greenHealthRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(45, 5) / 200 * (script.FieldSideLength - 2)), 3) 'используя размерности клеток нарисовали необходимые прямоугольники
                    blueAmmoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(45, 5) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, usualHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, greenHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, blueAmmoRect)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField1357_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1357.Paint
        If script.MiniUnitInfoOn Then
            ' Cell (45, 6): 45 * 30 + 6 + 1 = 1357.
            Select Case script.FieldState(45, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim greenHealthRect As Rectangle 'создали прямоугольник-имя-переменная
                    Dim blueAmmoRect As Rectangle
                    Dim usualHealthRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3) 'Придали прямоугольнику размер
                    ' Energy 50 at FieldSideLength 30 draws 0.25 * 28 = 7 pixels of lime and
                    ' leaves 21 pixels of maroon visible.
                    greenHealthRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(45, 6) / 200 * (script.FieldSideLength - 2)), 3) 'используя размерности клеток нарисовали необходимые прямоугольники
                    ' At FieldSideLength 30 the ammo bar fills rows 26 to 28, with row 25 blank
                    ' between it and the energy track.
                    blueAmmoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(45, 6) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, usualHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, greenHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, blueAmmoRect)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField1358_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1358.Paint
        If script.MiniUnitInfoOn Then
            ' Cell (45, 7): 45 * 30 + 7 + 1 = 1358.
            Select Case script.FieldState(45, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim greenHealthRect As Rectangle 'создали прямоугольник-имя-переменная
                    Dim blueAmmoRect As Rectangle
                    Dim usualHealthRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3) 'Придали прямоугольнику размер
                    ' Dividing before multiplying keeps the ratio between 0 and 1 for Energy 0 to
                    ' 200, so the result is a share of the inner width; rounding happens once, on
                    ' the final product.
                    greenHealthRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(45, 7) / 200 * (script.FieldSideLength - 2)), 3) 'используя размерности клеток нарисовали необходимые прямоугольники
                    blueAmmoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(45, 7) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, usualHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, greenHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, blueAmmoRect)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField1359_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1359.Paint
        If script.MiniUnitInfoOn Then
            ' Cell (45, 8): 45 * 30 + 8 + 1 = 1359.
            Select Case script.FieldState(45, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim greenHealthRect As Rectangle 'создали прямоугольник-имя-переменная
                    Dim blueAmmoRect As Rectangle
                    Dim usualHealthRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3) 'Придали прямоугольнику размер
                    ' With FieldSideLength 30, Energy 200 gives 1 * 28 = 28, the full track width,
                    ' and no maroon shows.
                    greenHealthRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(45, 8) / 200 * (script.FieldSideLength - 2)), 3) 'используя размерности клеток нарисовали необходимые прямоугольники
                    blueAmmoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(45, 8) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Maroon goes down first as the backdrop for the lime fill; without it,
                    ' missing energy would show only as bare cell content.
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, usualHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, greenHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, blueAmmoRect)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField1360_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1360.Paint
        If script.MiniUnitInfoOn Then
            ' Cell (45, 9): 45 * 30 + 9 + 1 = 1360, the last control handled in this file.
            Select Case script.FieldState(45, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim greenHealthRect As Rectangle 'создали прямоугольник-имя-переменная
                    Dim blueAmmoRect As Rectangle
                    Dim usualHealthRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3) 'Придали прямоугольнику размер
                    greenHealthRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(45, 9) / 200 * (script.FieldSideLength - 2)), 3) 'используя размерности клеток нарисовали необходимые прямоугольники
                    ' With FieldSideLength 50, Ammo 1 gives 48 / 8 = 6 pixels, so each unit of
                    ' ammo adds exactly 6 pixels at that size.
                    blueAmmoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(45, 9) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, usualHealthRect)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, greenHealthRect)
                    ' The bars stay on screen until the control paints again, when this handler
                    ' rebuilds them from the current script values.
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, blueAmmoRect)
            End Select
        End If
    End Sub

    '#<--Field_Zone

End Class
