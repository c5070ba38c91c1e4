' Draws small energy and ammo bars over the field picture boxes numbered 371 to 392, which cover
' cells (12, 10) through (13, 1) of a grid held by the shared script object. Each Paint handler
' first checks the mini-info switch, then the cell's FieldState code, then reads that cell's
' Energy and Ammo and fills three rectangles in the box's own client coordinates. The handlers
' keep no state of their own and need no call order, so they only show what script holds at the
' moment the box repaints. Option Strict On makes the Double-to-Integer narrowing explicit through
' CInt, and Option Infer Off makes every local carry a declared type.
Option Strict On
Option Explicit On
Option Infer Off

Partial Public Class FormGame
    Inherits Form
    'Игра

    '##### Объявления переменных #####

    '##### Описания событий #####
    Private Sub PictureBoxField371_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField371.Paint
        ' Paints the energy and ammo bars for cell (12, 10) on top of whatever the box already
        ' shows. In these handlers box N maps to cell ((N - 1) \ 30, (N - 1) Mod 30), so 371 gives
        ' 370 \ 30 = 12 and 370 Mod 30 = 10. The option flag is read at paint time, so switching
        ' it only takes effect after the box repaints.
        If script.MiniUnitInfoOn Then
            ' Only the listed FieldState values get bars. Any other value, including 0, draws
            ' nothing and leaves the cell as it was painted before.
            Select Case script.FieldState(12, 10)
                ' Codes 3, 6, 9, 12 to 15 and anything above 19 fall through, because there is no
                ' Case Else, so those cells get no bars even with the switch on. Each handler
                ' keeps its own copy of this list, so a new code has to be added in every handler.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' Rectangle is a structure, so both locals start as empty zero-size
                    ' rectangles, and both are assigned below before any fill reads them.
                    Dim rectAmmo, rectEnergy As Rectangle
                    ' Coordinates are relative to this box's client area. The strip starts one
                    ' pixel in and is FieldSideLength - 2 wide, leaving a one-pixel margin on each
                    ' side. With FieldSideLength 32 it covers x = 1 to 30 and y = 24 to 26. A
                    ' FieldSideLength below 8 puts the top of the bars above the box.
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The energy bar shares the strip's row and is scaled so that 200 energy fills
                    ' it. With FieldSideLength 32, energy 100 gives 100 / 200 * 30 = 15 pixels.
                    ' Nothing clamps the value, so energy above 200 draws past the right end of
                    ' the strip. CInt is required under Option Strict and rounds halves to even,
                    ' so 2.5 becomes 2.
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 10) / 200.0 * (script.FieldSideLength - 2)), 3)
                    ' The ammo bar starts at FieldSideLength - 4, which leaves one blank pixel row
                    ' below the strip, and it lies outside the maroon fill. An ammo value of 8
                    ' fills the full width. With FieldSideLength 32, ammo 3 gives 3 / 8 * 30 =
                    ' 11.25, drawn as 11 pixels.
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 10) / 8.0 * (script.FieldSideLength - 2)), 3)
                    ' The background must be filled before the energy bar, because filling it
                    ' afterward would cover the lime bar. Brushes members are shared system
                    ' brushes, so they are used without Dispose.
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    ' Zero energy gives a zero-width rectangle, so only the maroon strip shows.
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    ' The ammo bar does not overlap the strip, so its order relative to the other
                    ' two fills does not matter.
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars as PictureBoxField371_Paint, for cell (12, 11). The same index must be used in
    ''' FieldState, Energy and Ammo, or the bars show another cell's unit.
    ''' </summary>
    Private Sub PictureBoxField372_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField372.Paint
        ' The switch is tested before any array is read, so when it is off this handler does not
        ' touch FieldState, Energy or Ammo for the cell at all.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(12, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Worked case with FieldSideLength 32: energy 50 gives 50 / 200 * 30 = 7.5,
                    ' and CInt rounds the half to the even value 8.
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 11) / 200.0 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 1 at FieldSideLength 32 gives 1 / 8 * 30 = 3.75, which CInt rounds to 4
                    ' pixels.
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 11) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (12, 12), since 373 - 1 = 372 = 12 * 30 + 12.
    ''' </summary>
    Private Sub PictureBoxField373_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField373.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(12, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    ' With FieldSideLength 40 the strip starts at (1, 32), is 38 pixels wide and
                    ' covers rows 32 to 34.
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 12) / 200.0 * (script.FieldSideLength - 2)), 3)
                    ' With FieldSideLength 40, ammo 2 gives 2 / 8 * 38 = 9.5, rounded to the even
                    ' value 10, and the bar covers rows 36 to 38.
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 12) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (12, 13), since 374 - 1 = 12 * 30 + 13.
    ''' </summary>
    Private Sub PictureBoxField374_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField374.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(12, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 150 at FieldSideLength 32 gives 150 / 200 * 30 = 22.5, and here
                    ' half-to-even rounding goes down, to 22.
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 13) / 200.0 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 13) / 8.0 * (script.FieldSideLength - 2)), 3)
                    ' e.Graphics belongs to this Paint event and is only valid while the handler
                    ' runs, so all three fills happen here and nothing is kept for a later paint.
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (12, 14), since 375 - 1 = 12 * 30 + 14.
    ''' </summary>
    Private Sub PictureBoxField375_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField375.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(12, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    ' With FieldSideLength 24 the strip starts at y = 16 and is 22 wide, and the
                    ' ammo bar below it starts at y = 20.
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 14) / 200.0 * (script.FieldSideLength - 2)), 3)
                    ' At FieldSideLength 24, ammo 8 gives 8 / 8 * 22 = 22, exactly the strip
                    ' width, so no rounding takes place.
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 14) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (12, 15), since 376 - 1 = 12 * 30 + 15.
    ''' </summary>
    Private Sub PictureBoxField376_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField376.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(12, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    ' The strip's size depends only on FieldSideLength, never on the unit, so it
                    ' is the same for every cell, and only the two bar widths below change from
                    ' cell to cell.
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 15) / 200.0 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 4 at FieldSideLength 32 gives 4 / 8 * 30 = 15 exactly, half the strip.
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 15) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (12, 16), since 377 - 1 = 12 * 30 + 16.
    ''' </summary>
    Private Sub PictureBoxField377_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField377.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(12, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 16 the usable width is 14, and energy 200 gives 200 /
                    ' 200 * 14 = 14, the full strip.
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 16) / 200.0 * (script.FieldSideLength - 2)), 3)
                    ' At FieldSideLength 16, ammo 3 gives 3 / 8 * 14 = 5.25, drawn as 5 pixels
                    ' starting at y = 12.
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 16) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (12, 17), since 378 - 1 = 12 * 30 + 17.
    ''' </summary>
    Private Sub PictureBoxField378_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField378.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(12, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    ' Height 3 means each bar covers its start row and the two rows below. With
                    ' FieldSideLength 20 the strip spans rows 12 to 14 and the ammo bar rows 16 to
                    ' 18.
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 10 at FieldSideLength 32 gives 10 / 200 * 30 = 1.5, which rounds to
                    ' the even value 2.
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 17) / 200.0 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 17) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (12, 18), since 379 - 1 = 12 * 30 + 18.
    ''' </summary>
    Private Sub PictureBoxField379_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField379.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(12, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    ' Small energies vanish at FieldSideLength 32: energy 3 gives 0.45, which
                    ' rounds to 0, so no lime shows, while energy 4 gives 0.6 and draws 1 pixel.
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 18) / 200.0 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 7 at FieldSideLength 32 gives 7 / 8 * 30 = 26.25, drawn as 26 pixels.
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 18) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (12, 19), since 380 - 1 = 12 * 30 + 19.
    ''' </summary>
    Private Sub PictureBoxField380_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField380.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(12, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 199 at FieldSideLength 32 gives 199 / 200 * 30 = 29.85, which rounds
                    ' to 30, so a unit one point short of 200 already shows a full bar.
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 19) / 200.0 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 19) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (12, 20), since 381 - 1 = 12 * 30 + 20.
    ''' </summary>
    Private Sub PictureBoxField381_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField381.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(12, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 20) / 200.0 * (script.FieldSideLength - 2)), 3)
                    ' The ammo bar has no backing strip, so ammo 0 gives a zero-width bar and
                    ' leaves its rows showing whatever the box painted before.
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 20) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (12, 21), since 382 - 1 = 12 * 30 + 21.
    ''' </summary>
    Private Sub PictureBoxField382_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField382.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(12, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' In VB the / operator with the Double literal 200.0 yields a floating result,
                    ' so an energy below 200 becomes a fraction and not 0, and CInt then turns the
                    ' scaled value back into a pixel count.
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 21) / 200.0 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 21) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (12, 22), since 383 - 1 = 12 * 30 + 22.
    ''' </summary>
    Private Sub PictureBoxField383_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField383.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(12, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 25 at FieldSideLength 32 gives 25 / 200 * 30 = 3.75, drawn as 4
                    ' pixels.
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 22) / 200.0 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 6 at FieldSideLength 32 gives 6 / 8 * 30 = 22.5, which rounds down to
                    ' the even value 22.
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 22) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (12, 23), since 384 - 1 = 12 * 30 + 23.
    ''' </summary>
    Private Sub PictureBoxField384_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField384.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(12, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    ' With FieldSideLength 10 the strip starts at y = 2 and is 8 wide, and the
                    ' ammo bar starts at y = 6.
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' At FieldSideLength 10, energy 100 gives 100 / 200 * 8 = 4 pixels, half of
                    ' the narrower strip.
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 23) / 200.0 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 23) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (12, 24), since 385 - 1 = 12 * 30 + 24.
    ''' </summary>
    Private Sub PictureBoxField385_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField385.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(12, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 60 at FieldSideLength 32 gives 60 / 200 * 30 = 9 exactly.
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 24) / 200.0 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 24) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (12, 25), since 386 - 1 = 12 * 30 + 25.
    ''' </summary>
    Private Sub PictureBoxField386_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField386.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(12, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy and Ammo for the cell are read once per paint, so a value changed
                    ' after this read appears only when the box next repaints.
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 25) / 200.0 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 25) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (12, 26), since 387 - 1 = 12 * 30 + 26.
    ''' </summary>
    Private Sub PictureBoxField387_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField387.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(12, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 175 at FieldSideLength 32 gives 175 / 200 * 30 = 26.25, drawn as 26
                    ' pixels.
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 26) / 200.0 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 2 at FieldSideLength 32 gives 2 / 8 * 30 = 7.5, which rounds to the
                    ' even value 8.
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 26) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (12, 27), since 388 - 1 = 12 * 30 + 27.
    ''' </summary>
    Private Sub PictureBoxField388_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField388.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(12, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    ' All three rectangles come from FieldSideLength as read during this paint, so
                    ' a change to it moves and resizes the bars only on the next repaint.
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 27) / 200.0 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 27) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (12, 28), since 389 - 1 = 12 * 30 + 28.
    ''' </summary>
    Private Sub PictureBoxField389_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField389.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(12, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 120 at FieldSideLength 32 gives 120 / 200 * 30 = 18 exactly.
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 28) / 200.0 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 28) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (12, 29), the last column of row 12, since 390 - 1 = 12 * 30 + 29.
    ''' </summary>
    Private Sub PictureBoxField390_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField390.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(12, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(12, 29) / 200.0 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 5 at FieldSideLength 32 gives 5 / 8 * 30 = 18.75, drawn as 19 pixels.
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(12, 29) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (13, 0). Here 391 - 1 = 390 = 13 * 30 exactly, so the column wraps to 0
    ''' and the row advances by one.
    ''' </summary>
    Private Sub PictureBoxField391_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField391.Paint
        If script.MiniUnitInfoOn Then
            ' Of these handlers, only this one and the next read row 13. FieldState, Energy and
            ' Ammo must all use (13, 0) here.
            Select Case script.FieldState(13, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 80 at FieldSideLength 32 gives 80 / 200 * 30 = 12 exactly.
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 0) / 200.0 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 0) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (13, 1), since 392 - 1 = 13 * 30 + 1.
    ''' </summary>
    Private Sub PictureBoxField392_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField392.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(13, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 90 at FieldSideLength 32 gives 90 / 200 * 30 = 13.5, which rounds to
                    ' the even value 14.
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 1) / 200.0 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 8 at FieldSideLength 32 gives 8 / 8 * 30 = 30, the full strip width.
                    ' Both bars start at x = 1, so they are left-aligned with the maroon strip.
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 1) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    '##### Описания методов #####
End Class
