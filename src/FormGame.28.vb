' Draws small energy and ammo bars along the bottom of each field cell's picture box in one row of
' the board, but only while the mini unit info display is on. Each Paint handler is bound to one
' PictureBox, PictureBoxField63 through PictureBoxField84. Each reads the shared script state at
' row index 2, columns 2 through 23, so the box number minus 61 gives the column. The handlers
' only read script.MiniUnitInfoOn, FieldState, Energy, Ammo and FieldSideLength and write nothing
' back. The bars therefore show those values as they stand when WinForms repaints the box. Cells
' whose FieldState is outside the listed set get no bars at all.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

#Region "Field.Paint-Events"
    ''' <summary>
    ''' Paints the bars for the cell at FieldState(2, 2). PictureBox raises Paint after drawing its
    ''' own image, so the bars lie over the cell picture, in the box's own client coordinates.
    ''' </summary>
    Private Sub PictureBoxField63_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField63.Paint
        ' With the display off the handler draws nothing and the box shows only its image. A
        ' change to the flag appears only once the box is invalidated and repainted.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(2, 2)
                ' Only these twelve state codes get bars. Any other value, such as 0, 3, 6, 9 or
                ' 12 through 15, leaves the Select with nothing drawn.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' Energy track: it starts one pixel in from the left and is FieldSideLength -
                    ' 2 wide, leaving a pixel at each side, and it is 3 pixels tall. With a side
                    ' length of 40 it covers x 1 to 38 and y 32 to 34.
                    Dim EnergyRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, (script.FieldSideLength - 2), 3)
                    ' Filled width is the energy as a fraction of 200 times the track width. VB's
                    ' / is floating-point division, so an integer energy is not truncated before
                    ' scaling. For side 40 and energy 150, 150 / 200 * 38 = 28.5, and CInt rounds
                    ' half to even, giving 28. No clamp is applied, so energy above 200 gives a
                    ' fill wider than the track.
                    Dim EnergyActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(((script.Energy(2, 2)) / 200) * (script.FieldSideLength - 2)), 3)
                    ' The ammo bar sits 4 pixels above the bottom, with a one-pixel gap below the
                    ' energy track, and scales against 8 instead of 200. For ammo 3 and side 40, 3
                    ' / 8 * 38 = 14.25, which is drawn 14 wide. It has no background strip, so
                    ' zero ammo leaves that band showing the image.
                    Dim AmmoActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(((script.Ammo(2, 2)) / 8) * (script.FieldSideLength - 2)), 3)
                    ' The maroon track must be drawn before the lime fill so the fill covers its
                    ' left part; reversing the two calls would hide the fill. The Brushes members
                    ' are framework-owned shared brushes and are not disposed here.
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyActualRect)
                    ' The ammo rectangle does not overlap the energy rectangles, so its place in
                    ' the drawing order does not change the picture.
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoActualRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same bars for PictureBoxField64, reading column 3 of row 2. The Energy and Ammo indices must
    ''' match the FieldState index, or the bars would describe a different cell than the one tested.
    ''' </summary>
    Private Sub PictureBoxField64_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField64.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(2, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, (script.FieldSideLength - 2), 3)
                    ' With side 30 the track is 28 wide, and energy 200 gives 200 / 200 * 28 = 28,
                    ' so a full energy value exactly fills the maroon track.
                    Dim EnergyActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(((script.Energy(2, 3)) / 200) * (script.FieldSideLength - 2)), 3)
                    Dim AmmoActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(((script.Ammo(2, 3)) / 8) * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyActualRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoActualRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' PictureBoxField65 draws for the cell at FieldState(2, 4), with the same state filter and bar
    ''' layout as the handlers above.
    ''' </summary>
    Private Sub PictureBoxField65_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField65.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(2, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, (script.FieldSideLength - 2), 3)
                    Dim EnergyActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(((script.Energy(2, 4)) / 200) * (script.FieldSideLength - 2)), 3)
                    ' With side 50 the track is 48 wide. Ammo 8 fills all 48 pixels and ammo 4
                    ' gives 4 / 8 * 48 = 24, half the width.
                    Dim AmmoActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(((script.Ammo(2, 4)) / 8) * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyActualRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoActualRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' PictureBoxField66 shows the cell at column 5 of row 2.
    ''' </summary>
    Private Sub PictureBoxField66_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField66.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(2, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' Vertical placement depends only on FieldSideLength. For side 20 the energy
                    ' strip covers y 12 to 14 and the ammo strip y 16 to 18, ending one pixel
                    ' above the bottom edge.
                    Dim EnergyRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, (script.FieldSideLength - 2), 3)
                    Dim EnergyActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(((script.Energy(2, 5)) / 200) * (script.FieldSideLength - 2)), 3)
                    Dim AmmoActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(((script.Ammo(2, 5)) / 8) * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyActualRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoActualRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' PictureBoxField67 shows the cell at column 6 of row 2.
    ''' </summary>
    Private Sub PictureBoxField67_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField67.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(2, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, (script.FieldSideLength - 2), 3)
                    ' Small values can round to nothing. Energy 1 with side 40 gives 1 / 200 * 38
                    ' = 0.19, CInt makes that 0, and no lime appears even though the energy is
                    ' positive.
                    Dim EnergyActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(((script.Energy(2, 6)) / 200) * (script.FieldSideLength - 2)), 3)
                    Dim AmmoActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(((script.Ammo(2, 6)) / 8) * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyActualRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoActualRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' PictureBoxField68 shows the cell at column 7 of row 2.
    ''' </summary>
    Private Sub PictureBoxField68_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField68.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(2, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, (script.FieldSideLength - 2), 3)
                    Dim EnergyActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(((script.Energy(2, 7)) / 200) * (script.FieldSideLength - 2)), 3)
                    ' Because CInt rounds half to even, side 22 gives a track of 20. Ammo 1 gives
                    ' 2.5, drawn 2 wide, while ammo 3 gives 7.5, drawn 8 wide.
                    Dim AmmoActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(((script.Ammo(2, 7)) / 8) * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyActualRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoActualRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' PictureBoxField69 shows the cell at column 8 of row 2.
    ''' </summary>
    Private Sub PictureBoxField69_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField69.Paint
        If script.MiniUnitInfoOn Then
            ' FieldState is read afresh on every paint. If the cell's state leaves the listed set,
            ' the next repaint drops the bars without any other cleanup.
            Select Case script.FieldState(2, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, (script.FieldSideLength - 2), 3)
                    Dim EnergyActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(((script.Energy(2, 8)) / 200) * (script.FieldSideLength - 2)), 3)
                    Dim AmmoActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(((script.Ammo(2, 8)) / 8) * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyActualRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoActualRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' PictureBoxField70 shows the cell at column 9 of row 2.
    ''' </summary>
    Private Sub PictureBoxField70_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField70.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(2, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, (script.FieldSideLength - 2), 3)
                    Dim EnergyActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(((script.Energy(2, 9)) / 200) * (script.FieldSideLength - 2)), 3)
                    Dim AmmoActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(((script.Ammo(2, 9)) / 8) * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyActualRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoActualRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' PictureBoxField71 shows the cell at column 10 of row 2.
    ''' </summary>
    Private Sub PictureBoxField71_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField71.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(2, 10)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, (script.FieldSideLength - 2), 3)
                    ' For side 40 and energy 100 the fill is 100 / 200 * 38 = 19 pixels, exactly
                    ' half the track.
                    Dim EnergyActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(((script.Energy(2, 10)) / 200) * (script.FieldSideLength - 2)), 3)
                    Dim AmmoActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(((script.Ammo(2, 10)) / 8) * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyActualRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoActualRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' PictureBoxField72 shows the cell at column 11 of row 2.
    ''' </summary>
    Private Sub PictureBoxField72_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField72.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(2, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, (script.FieldSideLength - 2), 3)
                    Dim EnergyActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(((script.Energy(2, 11)) / 200) * (script.FieldSideLength - 2)), 3)
                    Dim AmmoActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(((script.Ammo(2, 11)) / 8) * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyActualRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoActualRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' PictureBoxField73 shows the cell at column 12 of row 2.
    ''' </summary>
    Private Sub PictureBoxField73_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField73.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(2, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, (script.FieldSideLength - 2), 3)
                    Dim EnergyActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(((script.Energy(2, 12)) / 200) * (script.FieldSideLength - 2)), 3)
                    ' For side 40 and ammo 6, 6 / 8 * 38 = 28.5 rounds half to even to 28.
                    Dim AmmoActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(((script.Ammo(2, 12)) / 8) * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyActualRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoActualRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' PictureBoxField74 shows the cell at column 13 of row 2.
    ''' </summary>
    Private Sub PictureBoxField74_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField74.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(2, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, (script.FieldSideLength - 2), 3)
                    Dim EnergyActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(((script.Energy(2, 13)) / 200) * (script.FieldSideLength - 2)), 3)
                    Dim AmmoActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(((script.Ammo(2, 13)) / 8) * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyActualRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoActualRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' PictureBoxField75 shows the cell at column 14 of row 2.
    ''' </summary>
    Private Sub PictureBoxField75_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField75.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(2, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, (script.FieldSideLength - 2), 3)
                    Dim EnergyActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(((script.Energy(2, 14)) / 200) * (script.FieldSideLength - 2)), 3)
                    Dim AmmoActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(((script.Ammo(2, 14)) / 8) * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyActualRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoActualRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' PictureBoxField76 shows the cell at column 15 of row 2.
    ''' </summary>
    Private Sub PictureBoxField76_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField76.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(2, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, (script.FieldSideLength - 2), 3)
                    Dim EnergyActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(((script.Energy(2, 15)) / 200) * (script.FieldSideLength - 2)), 3)
                    Dim AmmoActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(((script.Ammo(2, 15)) / 8) * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyActualRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoActualRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' PictureBoxField77 shows the cell at column 16 of row 2.
    ''' </summary>
    Private Sub PictureBoxField77_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField77.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(2, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, (script.FieldSideLength - 2), 3)
                    Dim EnergyActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(((script.Energy(2, 16)) / 200) * (script.FieldSideLength - 2)), 3)
                    Dim AmmoActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(((script.Ammo(2, 16)) / 8) * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyActualRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoActualRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' PictureBoxField78 shows the cell at column 17 of row 2.
    ''' </summary>
    Private Sub PictureBoxField78_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField78.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(2, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, (script.FieldSideLength - 2), 3)
                    Dim EnergyActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(((script.Energy(2, 17)) / 200) * (script.FieldSideLength - 2)), 3)
                    Dim AmmoActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(((script.Ammo(2, 17)) / 8) * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyActualRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoActualRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' PictureBoxField79 shows the cell at column 18 of row 2.
    ''' </summary>
    Private Sub PictureBoxField79_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField79.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(2, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, (script.FieldSideLength - 2), 3)
                    Dim EnergyActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(((script.Energy(2, 18)) / 200) * (script.FieldSideLength - 2)), 3)
                    Dim AmmoActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(((script.Ammo(2, 18)) / 8) * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyActualRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoActualRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' PictureBoxField80 shows the cell at column 19 of row 2.
    ''' </summary>
    Private Sub PictureBoxField80_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField80.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(2, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, (script.FieldSideLength - 2), 3)
                    Dim EnergyActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(((script.Energy(2, 19)) / 200) * (script.FieldSideLength - 2)), 3)
                    Dim AmmoActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(((script.Ammo(2, 19)) / 8) * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyActualRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoActualRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' PictureBoxField81 shows the cell at column 20 of row 2.
    ''' </summary>
    Private Sub PictureBoxField81_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField81.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(2, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, (script.FieldSideLength - 2), 3)
                    Dim EnergyActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(((script.Energy(2, 20)) / 200) * (script.FieldSideLength - 2)), 3)
                    Dim AmmoActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(((script.Ammo(2, 20)) / 8) * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyActualRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoActualRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' PictureBoxField82 shows the cell at column 21 of row 2.
    ''' </summary>
    Private Sub PictureBoxField82_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField82.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(2, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, (script.FieldSideLength - 2), 3)
                    Dim EnergyActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(((script.Energy(2, 21)) / 200) * (script.FieldSideLength - 2)), 3)
                    Dim AmmoActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(((script.Ammo(2, 21)) / 8) * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyActualRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoActualRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' PictureBoxField83 shows the cell at column 22 of row 2.
    ''' </summary>
    Private Sub PictureBoxField83_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField83.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(2, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, (script.FieldSideLength - 2), 3)
                    Dim EnergyActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(((script.Energy(2, 22)) / 200) * (script.FieldSideLength - 2)), 3)
                    Dim AmmoActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(((script.Ammo(2, 22)) / 8) * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyActualRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoActualRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' PictureBoxField84 shows the cell at column 23 of row 2, the highest column handled in this
    ''' group. Its layout, filter and scaling match every handler above, so a change to the bar
    ''' design has to be repeated in each of them.
    ''' </summary>
    Private Sub PictureBoxField84_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField84.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(2, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, (script.FieldSideLength - 2), 3)
                    Dim EnergyActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(((script.Energy(2, 23)) / 200) * (script.FieldSideLength - 2)), 3)
                    Dim AmmoActualRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(((script.Ammo(2, 23)) / 8) * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyActualRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoActualRect)
            End Select
        End If
    End Sub
#End Region

End Class
