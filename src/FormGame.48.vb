' Draws small energy and ammo strips on top of picture boxes 503 to 524, each of which shows one
' cell of the script's field grid. Every Paint handler checks script.MiniUnitInfoOn, then the
' cell's FieldState, and paints only for the twelve listed state codes. Each handler draws a
' maroon track with a lime energy bar scaled against 200, and a yellow ammo bar below it scaled
' against 8, all sized from script.FieldSideLength. Box number N reads cell ((N - 1) \ 30, (N - 1)
' Mod 30), so box 510 is cell (16, 29) and box 511 wraps to (17, 0). The handlers keep no state of
' their own and read everything from script at paint time.
Option Strict On

Partial Public Class FormGame
    Inherits Form

    ''' <summary>
    ''' Runs whenever box 503 repaints, after the picture box has drawn its own content, so the
    ''' strips sit on top of it; this box reads cell (16, 22).
    ''' </summary>
    Private Sub PictureBoxField503_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField503.Paint
        ' With the flag off the handler draws nothing, so the box shows only its own content.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(16, 22)
                ' Only these twelve state codes get strips; any other value, 0 included, matches
                ' no Case and there is no Case Else, so nothing is drawn.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The track starts 1 pixel in and spans S - 2 pixels, leaving a 1-pixel margin
                    ' on each side, and is 3 pixels high from S - 8; with S = 32 it covers x 1..30
                    ' and y 24..26.
                    Dim RectangleEmpty As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The / operator yields a floating value, and CInt, needed under Option Strict
                    ' On, rounds to nearest with halves going to even. With S = 32, Energy 100
                    ' gives 100 / 200 * 30 = 15 pixels, and Energy 200 fills all 30.
                    Dim RectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(16, 22) / 200 * (script.FieldSideLength - 2)), 3)
                    ' The ammo row starts at S - 4, one blank pixel row below the energy rows (S -
                    ' 8 to S - 6), and has no track behind it. With S = 32, Ammo 3 gives 3 / 8 *
                    ' 30 = 11.25, which CInt makes 11.
                    Dim RectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(16, 22) / 8 * (script.FieldSideLength - 2)), 3)
                    ' The track must be filled first so the lime bar covers part of it and the
                    ' maroon left showing marks the missing share of 200; filled after, it would
                    ' hide the energy bar.
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    ' Yellow goes last on its own rows, so it overlaps neither earlier fill.
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 504 reads cell (16, 23), one column right of box 503, with identical geometry.
    ''' </summary>
    Private Sub PictureBoxField504_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField504.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(16, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEmpty As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With S = 40 the track is 38 pixels, so Energy 50 gives 9.5, which CInt
                    ' rounds to the even value 10.
                    Dim RectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(16, 23) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(16, 23) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 505 reads cell (16, 24).
    ''' </summary>
    Private Sub PictureBoxField505_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField505.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(16, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEmpty As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(16, 24) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With S = 40, Ammo 4 fills 4 / 8 * 38 = 19 pixels, exactly half the track
                    ' width.
                    Dim RectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(16, 24) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 506 reads cell (16, 25); FieldState, Energy and Ammo share one index pair, so all three
    ''' describe the same cell.
    ''' </summary>
    Private Sub PictureBoxField506_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField506.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(16, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEmpty As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 0 gives a zero-width lime rectangle, leaving the whole maroon track
                    ' visible.
                    Dim RectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(16, 25) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(16, 25) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 507 reads cell (16, 26).
    ''' </summary>
    Private Sub PictureBoxField507_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField507.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(16, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEmpty As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(16, 26) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 0 gives zero width, and with no track behind the ammo row nothing shows
                    ' there.
                    Dim RectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(16, 26) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 508 reads cell (16, 27).
    ''' </summary>
    Private Sub PictureBoxField508_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField508.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(16, 27)
                ' Codes 3, 6, 9, 12 to 15 and 20 upward are absent from this list, so cells in
                ' those states get no strips.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEmpty As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(16, 27) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(16, 27) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 509 reads cell (16, 28).
    ''' </summary>
    Private Sub PictureBoxField509_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField509.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(16, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' FieldSideLength is read on every paint, so a new value rescales the strips
                    ' at the next repaint.
                    Dim RectangleEmpty As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(16, 28) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(16, 28) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 510 reads cell (16, 29), the last column before the numbering wraps to row 17.
    ''' </summary>
    Private Sub PictureBoxField510_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField510.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(16, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEmpty As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With S = 24 the track is 22 pixels; Energy 150 gives 16.5, which CInt rounds
                    ' to the even value 16.
                    Dim RectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(16, 29) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(16, 29) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 511 reads cell (17, 0), since 511 - 1 = 510 = 17 * 30 + 0.
    ''' </summary>
    Private Sub PictureBoxField511_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField511.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(17, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEmpty As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 0) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With S = 24, Ammo 1 gives 1 / 8 * 22 = 2.75, which rounds to 3.
                    Dim RectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 0) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 512 reads cell (17, 1).
    ''' </summary>
    Private Sub PictureBoxField512_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField512.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(17, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The track width S - 2 equals the full-scale width of both bars, so Energy
                    ' 200 or Ammo 8 fills it exactly.
                    Dim RectangleEmpty As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 1) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 1) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 513 reads cell (17, 2).
    ''' </summary>
    Private Sub PictureBoxField513_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField513.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(17, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEmpty As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 2) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With S = 32, Ammo 6 gives 22.5, which CInt rounds to the even value 22.
                    Dim RectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 2) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 514 reads cell (17, 3).
    ''' </summary>
    Private Sub PictureBoxField514_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField514.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(17, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' All three rectangles are rebuilt from current values on each paint, so
                    ' nothing carries over between repaints.
                    Dim RectangleEmpty As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 3) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 3) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 515 reads cell (17, 4).
    ''' </summary>
    Private Sub PictureBoxField515_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField515.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(17, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEmpty As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With S = 32, Energy 25 gives 25 / 200 * 30 = 3.75, which rounds to 4.
                    Dim RectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 4) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 4) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 516 reads cell (17, 5).
    ''' </summary>
    Private Sub PictureBoxField516_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField516.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(17, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEmpty As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 5) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 5) / 8 * (script.FieldSideLength - 2)), 3)
                    ' The Brushes members are shared system brushes, so they are used without
                    ' being created or disposed here.
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 517 reads cell (17, 6).
    ''' </summary>
    Private Sub PictureBoxField517_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField517.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(17, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEmpty As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 6) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With S = 32, Ammo 7 gives 26.25, which becomes 26, leaving 4 pixels of the
                    ' row empty.
                    Dim RectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 6) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 518 reads cell (17, 7).
    ''' </summary>
    Private Sub PictureBoxField518_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField518.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(17, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEmpty As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With S = 32, Energy 199 gives 29.85, which rounds up to the full 30 pixels,
                    ' so a nearly full cell looks full.
                    Dim RectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 7) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 7) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 519 reads cell (17, 8).
    ''' </summary>
    Private Sub PictureBoxField519_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField519.Paint
        If script.MiniUnitInfoOn Then
            ' The state only decides whether to draw; Energy and Ammo are read solely inside the
            ' matching Case.
            Select Case script.FieldState(17, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEmpty As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 8) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 8) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 520 reads cell (17, 9).
    ''' </summary>
    Private Sub PictureBoxField520_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField520.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(17, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEmpty As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 9) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With S = 48 the track is 46 pixels; Ammo 2 gives 11.5, which rounds to the
                    ' even value 12.
                    Dim RectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 9) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 521 reads cell (17, 10).
    ''' </summary>
    Private Sub PictureBoxField521_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField521.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(17, 10)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEmpty As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With S = 48, Energy 120 gives 120 / 200 * 46 = 27.6, which rounds to 28.
                    Dim RectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 10) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 10) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 522 reads cell (17, 11).
    ''' </summary>
    Private Sub PictureBoxField522_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField522.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(17, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEmpty As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 11) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 11) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Small boxes shrink the strips: with S = 10 the track is 8 pixels, so Energy
                    ' 100 shows 4 pixels and Ammo 1 shows 1.
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 523 reads cell (17, 12), since 522 = 17 * 30 + 12.
    ''' </summary>
    Private Sub PictureBoxField523_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField523.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(17, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEmpty As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With S = 32, Energy 75 gives 11.25, which becomes 11.
                    Dim RectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 12) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 12) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 524 reads cell (17, 13), the last box handled here.
    ''' </summary>
    Private Sub PictureBoxField524_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField524.Paint
        If script.MiniUnitInfoOn Then
            ' The box name and all four index pairs must change together; one mismatched pair
            ' draws another cell's values in this box.
            Select Case script.FieldState(17, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEmpty As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(17, 13) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(17, 13) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEmpty)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
            End Select
        End If
    End Sub

End Class
