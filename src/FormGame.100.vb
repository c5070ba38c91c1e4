' Draws small energy and ammunition bars over map squares (54, 26) to (55, 17), with one Paint
' handler for each square's PictureBox. Each handler reads shared state on script: the
' MiniUnitInfoOn switch, its own square's FieldState code, that square's Energy and Ammo values,
' and FieldSideLength for the pixel size. It fills a maroon frame, a lime energy bar over the
' frame and a yellow ammo bar on the row below, all in the PictureBox's own coordinates. The
' handlers share no state with each other and need no call order. Each one runs whenever Windows
' Forms repaints its box, so the bars show the values read at that moment.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paints the small unit details for map square (54, 26). Each PictureBoxField handler maps to
    ''' one square by control number = first index * 30 + second index + 1, so 54 * 30 + 26 + 1 =
    ''' 1647. The second index runs 0 to 29, so 1651 wraps to (55, 0). Any change to the bar layout
    ''' has to be repeated in every handler to keep the squares alike.
    ''' </summary>
    Private Sub PictureBoxField1647_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1647.Paint
        ' With the details switched off nothing is drawn here, and the square shows only what the
        ' PictureBox paints itself.
        If script.MiniUnitInfoOn = True Then
            ' Only the FieldState codes listed below get bars; any other code skips drawing. A new
            ' code that should show bars has to be added to this list in each handler.
            Select Case script.FieldState(54, 26)
                ' Select Case matches each listed value by equality, so codes 0, 3, 6, 9, 12 to 15
                ' and anything above 19 all fall through with nothing drawn.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' Coordinates are relative to this square's PictureBox. The rows start at y =
                    ' FieldSideLength - 8 and FieldSideLength - 4, so FieldSideLength must be at
                    ' least 8 for both to begin inside the square.
                    Dim FrameRectangle, EnergyRectangle, AmmoRectangle As Rectangle
                    ' The frame spans x = 1 to FieldSideLength - 2, leaving one pixel free on each
                    ' side. It covers only the energy row. With FieldSideLength 32 it is 30 by 3
                    ' pixels at (1, 24).
                    FrameRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy fills the frame in proportion to Energy / 200, so 200 gives the full
                    ' inner width. "/" divides as Double before the result is rounded to the
                    ' nearest Integer for the Rectangle. Integer division "\" would make every
                    ' energy below 200 an empty bar. With FieldSideLength 32, Energy 100 gives 100
                    ' / 200 * 30 = 15 pixels, and values above 200 reach past the frame's right
                    ' edge.
                    EnergyRectangle = New Rectangle(1, script.FieldSideLength - 8, script.Energy(54, 26) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammunition uses a full scale of 8 on its own row, with a one-pixel gap below
                    ' the frame. With FieldSideLength 32, Ammo 3 gives 3 / 8 * 30 = 11.25, rounded
                    ' to 11 pixels at (1, 28).
                    AmmoRectangle = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(54, 26) / 8 * (script.FieldSideLength - 2), 3)
                    ' Maroon goes down first so the lime bar paints over it, and the maroon left
                    ' showing marks the missing energy. Drawing it after the energy bar would hide
                    ' that bar. The ammo row does not overlap the frame, so its place in the order
                    ' does not matter. The Brushes members are shared stock brushes, so none is
                    ' disposed here.
                    e.Graphics.FillRectangle(Brushes.Maroon, FrameRectangle)
                    ' The lime bar has the same x, y and height as the frame and differs only in
                    ' width, so at Energy 200 it covers the maroon completely.
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    ' With FieldSideLength 32 the yellow row covers y = 28 to 30, which leaves y =
                    ' 27 as the gap under the energy row and y = 31 unpainted at the bottom.
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Square (54, 27): 54 * 30 + 27 + 1 = 1648. The layout and scales are the same as for 1647.
    ''' </summary>
    Private Sub PictureBoxField1648_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1648.Paint
        ' When the switch is off, FieldState, Energy and Ammo are not read for this square at all.
        If script.MiniUnitInfoOn = True Then
            ' FieldState, Energy and Ammo must all use the same index pair; a copied handler needs
            ' all three changed together.
            Select Case script.FieldState(54, 27)
                ' These are the same twelve codes as for 1647, so a square whose code changes from
                ' 3 to 4 gains its bars on its next repaint.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The Rectangles are locals built on every paint, so nothing carries over from
                    ' one repaint of this box to the next.
                    Dim FrameRectangle, EnergyRectangle, AmmoRectangle As Rectangle
                    FrameRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 40 the inner width is 38, and Energy 150 gives 150 /
                    ' 200 * 38 = 28.5. The implicit Integer conversion rounds that half to the
                    ' even neighbour, 28, just as CInt does.
                    EnergyRectangle = New Rectangle(1, script.FieldSideLength - 8, script.Energy(54, 27) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 8 gives a width of FieldSideLength - 2, the same as the frame above it,
                    ' while Ammo 0 gives width 0 and shows no yellow.
                    AmmoRectangle = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(54, 27) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FrameRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Square (54, 28): 54 * 30 + 28 + 1 = 1649.
    ''' </summary>
    Private Sub PictureBoxField1649_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1649.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(54, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FrameRectangle, EnergyRectangle, AmmoRectangle As Rectangle
                    FrameRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 0 gives width 0, so only the maroon frame shows, and it reads as an
                    ' empty energy bar.
                    EnergyRectangle = New Rectangle(1, script.FieldSideLength - 8, script.Energy(54, 28) / 200 * (script.FieldSideLength - 2), 3)
                    ' With FieldSideLength 24, Ammo 5 gives 5 / 8 * 22 = 13.75, which rounds to 14
                    ' pixels on the row at y = 20.
                    AmmoRectangle = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(54, 28) / 8 * (script.FieldSideLength - 2), 3)
                    ' The frame and the energy bar both start at y = FieldSideLength - 8, and
                    ' moving one without the other would leave maroon edges showing above or below
                    ' the lime.
                    e.Graphics.FillRectangle(Brushes.Maroon, FrameRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Square (54, 29), the last square of row 54: 54 * 30 + 29 + 1 = 1650.
    ''' </summary>
    Private Sub PictureBoxField1650_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1650.Paint
        If script.MiniUnitInfoOn = True Then
            ' Only these literals and the Handles clause tie the pair (54, 29) to
            ' PictureBoxField1650, and no code checks that they agree.
            Select Case script.FieldState(54, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FrameRectangle, EnergyRectangle, AmmoRectangle As Rectangle
                    FrameRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 32, Energy 300 gives 300 / 200 * 30 = 45 pixels, so the
                    ' lime runs from x = 1 to 45, far past the frame's end at x = 30. Anything
                    ' beyond the box's own edge is clipped away.
                    EnergyRectangle = New Rectangle(1, script.FieldSideLength - 8, script.Energy(54, 29) / 200 * (script.FieldSideLength - 2), 3)
                    AmmoRectangle = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(54, 29) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FrameRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Square (55, 0), the first square of row 55: 55 * 30 + 0 + 1 = 1651. The first index steps up
    ''' here because the second has passed 29.
    ''' </summary>
    Private Sub PictureBoxField1651_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1651.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(55, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FrameRectangle, EnergyRectangle, AmmoRectangle As Rectangle
                    FrameRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 32, Energy 3 gives 0.45, which rounds to 0. Energy 4
                    ' gives 0.6, which rounds to 1, so low energies show no lime at all.
                    EnergyRectangle = New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 0) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 1 gives 1 / 8 * 30 = 3.75, which rounds to 4 pixels, so at this size
                    ' each round adds 3 or 4 pixels as the fractions round.
                    AmmoRectangle = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 0) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FrameRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Square (55, 1): 55 * 30 + 1 + 1 = 1652.
    ''' </summary>
    Private Sub PictureBoxField1652_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1652.Paint
        If script.MiniUnitInfoOn = True Then
            ' sender is not used here, because the square comes only from the literal pair.
            ' Attaching this handler to another PictureBox would paint (55, 1)'s bars there.
            Select Case script.FieldState(55, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FrameRectangle, EnergyRectangle, AmmoRectangle As Rectangle
                    FrameRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 16 the inner width is 14. Energy 100 then gives 7
                    ' pixels on the row at y = 8, and the frame spans x = 1 to 14.
                    EnergyRectangle = New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 1) / 200 * (script.FieldSideLength - 2), 3)
                    AmmoRectangle = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 1) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FrameRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Square (55, 2): 55 * 30 + 2 + 1 = 1653.
    ''' </summary>
    Private Sub PictureBoxField1653_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1653.Paint
        If script.MiniUnitInfoOn = True Then
            ' Codes 16, 17, 18 and 19 match exactly as 16 To 19 would, while 12 to 15 just below
            ' them get no bars.
            Select Case script.FieldState(55, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FrameRectangle, EnergyRectangle, AmmoRectangle As Rectangle
                    FrameRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 199 with FieldSideLength 32 gives 199 / 200 * 30 = 29.85, which
                    ' rounds to 30, so the bar already looks full one point below the scale.
                    EnergyRectangle = New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 2) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 7 gives 7 / 8 * 30 = 26.25, which rounds to 26 pixels, 4 short of the
                    ' full row.
                    AmmoRectangle = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 2) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FrameRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Square (55, 3): 55 * 30 + 3 + 1 = 1654.
    ''' </summary>
    Private Sub PictureBoxField1654_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1654.Paint
        If script.MiniUnitInfoOn = True Then
            ' FieldState is read once per paint, and Energy and Ammo are read only inside the
            ' matching case, so squares with other codes never touch them.
            Select Case script.FieldState(55, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FrameRectangle, EnergyRectangle, AmmoRectangle As Rectangle
                    FrameRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 20 the inner width is 18. Energy 120 then gives 120 /
                    ' 200 * 18 = 10.8, which rounds to 11 pixels on the row at y = 12.
                    EnergyRectangle = New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 3) / 200 * (script.FieldSideLength - 2), 3)
                    AmmoRectangle = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 3) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FrameRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    ' At FieldSideLength 20 the yellow row covers y = 16 to 18, which leaves y =
                    ' 19 unpainted.
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Square (55, 4): 55 * 30 + 4 + 1 = 1655.
    ''' </summary>
    Private Sub PictureBoxField1655_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1655.Paint
        ' The switch is tested on every paint, so turning it off removes the bars only when this
        ' box is next repainted.
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(55, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FrameRectangle, EnergyRectangle, AmmoRectangle As Rectangle
                    FrameRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' A quotient beyond the Integer range cannot become a width, and the Double to
                    ' Integer conversion throws OverflowException instead of clamping.
                    EnergyRectangle = New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 4) / 200 * (script.FieldSideLength - 2), 3)
                    AmmoRectangle = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 4) / 8 * (script.FieldSideLength - 2), 3)
                    ' e.Graphics comes from the Paint event and is not created here, so this
                    ' handler does not dispose it.
                    e.Graphics.FillRectangle(Brushes.Maroon, FrameRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Square (55, 5): 55 * 30 + 5 + 1 = 1656.
    ''' </summary>
    Private Sub PictureBoxField1656_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1656.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(55, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FrameRectangle, EnergyRectangle, AmmoRectangle As Rectangle
                    FrameRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 50 with FieldSideLength 32 gives 7.5, which rounds to the even 8, and
                    ' Energy 150 gives 22.5, which rounds to the even 22.
                    EnergyRectangle = New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 5) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 4 with FieldSideLength 32 gives exactly 15 pixels, half the row, the
                    ' same as Energy 100 on the row above.
                    AmmoRectangle = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 5) / 8 * (script.FieldSideLength - 2), 3)
                    ' The bars go over the image the PictureBox has already drawn, because the
                    ' Paint event is raised after the control's own painting.
                    e.Graphics.FillRectangle(Brushes.Maroon, FrameRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Square (55, 6): 55 * 30 + 6 + 1 = 1657.
    ''' </summary>
    Private Sub PictureBoxField1657_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1657.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(55, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FrameRectangle, EnergyRectangle, AmmoRectangle As Rectangle
                    FrameRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 10 the energy row sits at y = 2 and the ammo row at y =
                    ' 6. Energy 100 then gives 100 / 200 * 8 = 4 pixels.
                    EnergyRectangle = New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 6) / 200 * (script.FieldSideLength - 2), 3)
                    ' At FieldSideLength 10 the inner width 8 equals the full ammo scale, so each
                    ' round adds exactly one pixel and Ammo 2 gives 2 pixels.
                    AmmoRectangle = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 6) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FrameRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Square (55, 7): 55 * 30 + 7 + 1 = 1658.
    ''' </summary>
    Private Sub PictureBoxField1658_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1658.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(55, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FrameRectangle, EnergyRectangle, AmmoRectangle As Rectangle
                    FrameRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 32, Energy 25 gives 3.75, which rounds to 4 pixels, and
                    ' every 20 points of energy adds exactly 3 pixels.
                    EnergyRectangle = New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 7) / 200 * (script.FieldSideLength - 2), 3)
                    AmmoRectangle = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 7) / 8 * (script.FieldSideLength - 2), 3)
                    ' All three fills start at x = 1, so the bars line up on the left and grow
                    ' only to the right.
                    e.Graphics.FillRectangle(Brushes.Maroon, FrameRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Square (55, 8): 55 * 30 + 8 + 1 = 1659.
    ''' </summary>
    Private Sub PictureBoxField1659_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1659.Paint
        If script.MiniUnitInfoOn = True Then
            ' If a handler's name and its literals disagreed, it would paint another square's
            ' state without any error.
            Select Case script.FieldState(55, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FrameRectangle, EnergyRectangle, AmmoRectangle As Rectangle
                    FrameRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyRectangle = New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 8) / 200 * (script.FieldSideLength - 2), 3)
                    ' The ammo row has no frame to stay inside: with FieldSideLength 32, Ammo 12
                    ' gives 12 / 8 * 30 = 45 pixels, past x = 32.
                    AmmoRectangle = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 8) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FrameRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Square (55, 9): 55 * 30 + 9 + 1 = 1660.
    ''' </summary>
    Private Sub PictureBoxField1660_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1660.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(55, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FrameRectangle, EnergyRectangle, AmmoRectangle As Rectangle
                    ' The frame width and the scale factor below use the same expression,
                    ' FieldSideLength - 2. Changing only one would make a full Energy 200 bar stop
                    ' short of the frame or run past it.
                    FrameRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyRectangle = New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 9) / 200 * (script.FieldSideLength - 2), 3)
                    AmmoRectangle = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 9) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FrameRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Square (55, 10): 55 * 30 + 10 + 1 = 1661.
    ''' </summary>
    Private Sub PictureBoxField1661_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1661.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(55, 10)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FrameRectangle, EnergyRectangle, AmmoRectangle As Rectangle
                    FrameRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' At FieldSideLength 64 the inner width is 62, so each point of energy is
                    ' worth 0.31 pixel before rounding and Energy 100 gives 31 pixels.
                    EnergyRectangle = New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 10) / 200 * (script.FieldSideLength - 2), 3)
                    ' At FieldSideLength 64, Ammo 1 gives 62 / 8 = 7.75, which rounds to 8 pixels
                    ' on the row at y = 60.
                    AmmoRectangle = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 10) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FrameRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Square (55, 11): 55 * 30 + 11 + 1 = 1662.
    ''' </summary>
    Private Sub PictureBoxField1662_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1662.Paint
        If script.MiniUnitInfoOn = True Then
            ' An unlisted code leaves no frame at all, so an empty maroon frame always means a
            ' listed code with zero energy.
            Select Case script.FieldState(55, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FrameRectangle, EnergyRectangle, AmmoRectangle As Rectangle
                    FrameRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyRectangle = New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 11) / 200 * (script.FieldSideLength - 2), 3)
                    AmmoRectangle = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 11) / 8 * (script.FieldSideLength - 2), 3)
                    ' Maroon shows only where the lime stops short: with FieldSideLength 32,
                    ' Energy 160 gives 24 pixels and leaves maroon from x = 25 to 30.
                    e.Graphics.FillRectangle(Brushes.Maroon, FrameRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Square (55, 12): 55 * 30 + 12 + 1 = 1663.
    ''' </summary>
    Private Sub PictureBoxField1663_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1663.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(55, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FrameRectangle, EnergyRectangle, AmmoRectangle As Rectangle
                    FrameRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 200 and Ammo 8 both end at x = FieldSideLength - 2, so two full bars
                    ' are exactly the same length.
                    EnergyRectangle = New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 12) / 200 * (script.FieldSideLength - 2), 3)
                    AmmoRectangle = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 12) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FrameRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Square (55, 13): 55 * 30 + 13 + 1 = 1664.
    ''' </summary>
    Private Sub PictureBoxField1664_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1664.Paint
        If script.MiniUnitInfoOn = True Then
            ' This handler reads no neighbouring square, so a unit's bars never span two boxes.
            Select Case script.FieldState(55, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FrameRectangle, EnergyRectangle, AmmoRectangle As Rectangle
                    FrameRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Odd sizes scale the same way: FieldSideLength 33 gives an inner width of 31,
                    ' and Energy 100 gives 15.5, which rounds to the even 16.
                    EnergyRectangle = New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 13) / 200 * (script.FieldSideLength - 2), 3)
                    AmmoRectangle = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 13) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FrameRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Square (55, 14): 55 * 30 + 14 + 1 = 1665.
    ''' </summary>
    Private Sub PictureBoxField1665_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1665.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(55, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FrameRectangle, EnergyRectangle, AmmoRectangle As Rectangle
                    FrameRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 32, Energy 10 gives 1.5, which rounds to 2 pixels,
                    ' while Energy 5 gives 0.75, which rounds to 1.
                    EnergyRectangle = New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 14) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 6 gives 6 / 8 * 30 = 22.5, which rounds down to the even 22 rather than
                    ' up to 23.
                    AmmoRectangle = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 14) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FrameRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Square (55, 15): 55 * 30 + 15 + 1 = 1666.
    ''' </summary>
    Private Sub PictureBoxField1666_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1666.Paint
        If script.MiniUnitInfoOn = True Then
            ' The Select has no Case Else, so an unlisted code needs nothing extra to skip
            ' drawing.
            Select Case script.FieldState(55, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FrameRectangle, EnergyRectangle, AmmoRectangle As Rectangle
                    FrameRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyRectangle = New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 15) / 200 * (script.FieldSideLength - 2), 3)
                    ' With FieldSideLength 32, Ammo 5 gives 5 / 8 * 30 = 18.75, which rounds to 19
                    ' pixels.
                    AmmoRectangle = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 15) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FrameRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Square (55, 16): 55 * 30 + 16 + 1 = 1667.
    ''' </summary>
    Private Sub PictureBoxField1667_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1667.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(55, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FrameRectangle, EnergyRectangle, AmmoRectangle As Rectangle
                    FrameRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 32, Energy 80 gives 12 pixels, which leaves 18 maroon
                    ' pixels visible on the right.
                    EnergyRectangle = New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 16) / 200 * (script.FieldSideLength - 2), 3)
                    AmmoRectangle = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 16) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FrameRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    ' The yellow row starts four pixels below the energy row and both are 3 pixels
                    ' tall, so the two rows never overlap, whatever their widths.
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Square (55, 17): 55 * 30 + 17 + 1 = 1668.
    ''' </summary>
    Private Sub PictureBoxField1668_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1668.Paint
        If script.MiniUnitInfoOn = True Then
            ' Like every handler here, this one reads only its own index pair, (55, 17).
            Select Case script.FieldState(55, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FrameRectangle, EnergyRectangle, AmmoRectangle As Rectangle
                    FrameRectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 40 gives 40 / 200 * 30 = 6 pixels, a fifth of the inner width for a
                    ' fifth of the 200 scale.
                    EnergyRectangle = New Rectangle(1, script.FieldSideLength - 8, script.Energy(55, 17) / 200 * (script.FieldSideLength - 2), 3)
                    AmmoRectangle = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(55, 17) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FrameRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

End Class
