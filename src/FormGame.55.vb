' Paints small status bars over twenty-two squares of the playing field, the last four columns of
' row 21 and the first eighteen of row 22, with one Paint handler per PictureBoxField box. Each
' handler is tied to one fixed (row, column) pair and takes the same path: it checks the shared
' script.MiniUnitInfoOn switch, then tests that square's FieldState against one fixed list, and
' only then builds three rectangles from script.FieldSideLength and the square's Energy and Ammo
' values. The handlers keep no state of their own and read everything from script at paint time.
' They differ only in the box they handle and the two indices they read.
Partial Public Class FormGame

    ''' <summary>
    ''' Draws the overlay for square (21, 26), matching the box number by row * 30 + column + 1: 21
    ''' * 30 + 26 + 1 = 657. This runs on every repaint of the box, so the bars show the values held
    ''' when the box was last repainted.
    ''' </summary>
    Private Sub PictureBoxField657_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField657.Paint
        'mini unit info
        If script.MiniUnitInfoOn = True Then
            ' Only states 1, 2, 4, 5, 7, 8, 10, 11 and 16 to 19 get bars. Any other value,
            ' including 0, leaves the square as it was painted. OrElse stops at the first matching
            ' value.
            If script.FieldState(21, 26) = 1 OrElse script.FieldState(21, 26) = 2 OrElse script.FieldState(21, 26) = 4 OrElse script.FieldState(21, 26) = 5 OrElse _
            script.FieldState(21, 26) = 7 OrElse script.FieldState(21, 26) = 8 OrElse script.FieldState(21, 26) = 10 OrElse script.FieldState(21, 26) = 11 OrElse _
             script.FieldState(21, 26) = 16 OrElse script.FieldState(21, 26) = 17 OrElse script.FieldState(21, 26) = 18 OrElse script.FieldState(21, 26) = 19 Then
                ' Background bar: 1 pixel in from each side, 3 pixels high, starting 8 pixels
                ' above the bottom edge. With a side length of 32 it covers columns 1 to 30 and
                ' rows 24 to 26.
                Dim maxEnergyGauge As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                ' The green bar reaches the full background width only when Energy is 200. The
                ' division is floating point and CInt rounds to the nearest whole number, halves
                ' going to the even one. Energy 100 with side 32 gives 100 / 200 * 30 = 15 pixels.
                ' Energy 0 gives width 0, which fills nothing and leaves only the maroon bar.
                Dim energyGauge As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(21, 26) / 200 * (script.FieldSideLength - 2)), 3)
                ' Ammo is scaled against 8 and drawn 4 pixels above the bottom edge, leaving a 1
                ' pixel gap under the energy rows. With side 32 it covers rows 28 to 30, and Ammo
                ' 3 gives 3 / 8 * 30 = 11.25, so 11 pixels.
                Dim ammoGauge As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(21, 26) / 8 * (script.FieldSideLength - 2)), 3)
                ' The maroon bar has to be filled before the green one. In the other order the
                ' green bar would be painted over and hidden. Brushes members are shared system
                ' brushes, so no brush is created or disposed here.
                e.Graphics.FillRectangle(Brushes.Maroon, maxEnergyGauge)
                ' The lime bar starts at the same x, y and height as the maroon one. The maroon
                ' part still visible to its right therefore shows how far Energy is below 200.
                e.Graphics.FillRectangle(Brushes.Lime, energyGauge)
                ' No background is drawn under the ammo bar, so the part past its end shows what
                ' the box painted beneath it.
                e.Graphics.FillRectangle(Brushes.Yellow, ammoGauge)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Square (21, 27): 21 * 30 + 27 + 1 = 658. The state, energy and ammo reads must all use these
    ''' same indices.
    ''' </summary>
    Private Sub PictureBoxField658_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField658.Paint
        'mini unit info
        If script.MiniUnitInfoOn = True Then
            ' Each comparison reads FieldState(21, 27) again. For a state outside the list, such
            ' as 3, 6, 9 or 12 to 15, all twelve comparisons run and fail, and the box keeps what
            ' it already painted.
            If script.FieldState(21, 27) = 1 OrElse script.FieldState(21, 27) = 2 OrElse script.FieldState(21, 27) = 4 OrElse script.FieldState(21, 27) = 5 OrElse _
            script.FieldState(21, 27) = 7 OrElse script.FieldState(21, 27) = 8 OrElse script.FieldState(21, 27) = 10 OrElse script.FieldState(21, 27) = 11 OrElse _
             script.FieldState(21, 27) = 16 OrElse script.FieldState(21, 27) = 17 OrElse script.FieldState(21, 27) = 18 OrElse script.FieldState(21, 27) = 19 Then
                ' The background strip depends only on FieldSideLength, not on the square's
                ' values, so every square with a listed state gets the same maroon strip. With
                ' side 16 it is 14 pixels wide and covers rows 8 to 10.
                Dim maxEnergyGauge As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                ' Same scale as every square: Energy 200 fills the full side length minus 2
                ' pixels.
                Dim energyGauge As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(21, 27) / 200 * (script.FieldSideLength - 2)), 3)
                ' No upper limit is applied to Ammo. With side 32, Ammo 10 gives 10 / 8 * 30 =
                ' 37.5, which CInt rounds to the even 38, wider than the 30 pixel strip used for
                ' energy.
                Dim ammoGauge As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(21, 27) / 8 * (script.FieldSideLength - 2)), 3)
                ' The energy rows (side - 8 to side - 6) and the ammo rows (side - 4 to side - 2)
                ' never overlap. Only the maroon-before-lime order matters, and the yellow fill
                ' could come at any point.
                e.Graphics.FillRectangle(Brushes.Maroon, maxEnergyGauge)
                e.Graphics.FillRectangle(Brushes.Lime, energyGauge)
                e.Graphics.FillRectangle(Brushes.Yellow, ammoGauge)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Square (21, 28): 21 * 30 + 28 + 1 = 659.
    ''' </summary>
    Private Sub PictureBoxField659_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField659.Paint
        'mini unit info
        If script.MiniUnitInfoOn = True Then
            ' The state test runs before any Energy or Ammo read, so a square whose state is not
            ' listed never has those values read during a paint.
            If script.FieldState(21, 28) = 1 OrElse script.FieldState(21, 28) = 2 OrElse script.FieldState(21, 28) = 4 OrElse script.FieldState(21, 28) = 5 OrElse _
            script.FieldState(21, 28) = 7 OrElse script.FieldState(21, 28) = 8 OrElse script.FieldState(21, 28) = 10 OrElse script.FieldState(21, 28) = 11 OrElse _
             script.FieldState(21, 28) = 16 OrElse script.FieldState(21, 28) = 17 OrElse script.FieldState(21, 28) = 18 OrElse script.FieldState(21, 28) = 19 Then
                ' Measuring y as FieldSideLength - 8 ties the bars to the bottom of the square. A
                ' larger side length moves them down with the bottom edge instead of keeping a
                ' fixed distance from the top.
                Dim maxEnergyGauge As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                ' Energy above 200 makes the lime bar wider than the maroon one. With side 32,
                ' Energy 220 gives 220 / 200 * 30 = 33 pixels, 3 pixels past the strip's right
                ' end.
                Dim energyGauge As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(21, 28) / 200 * (script.FieldSideLength - 2)), 3)
                ' Ammo 8 fills the same width as the background bar; Ammo 4 fills half of it.
                Dim ammoGauge As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(21, 28) / 8 * (script.FieldSideLength - 2)), 3)
                e.Graphics.FillRectangle(Brushes.Maroon, maxEnergyGauge)
                e.Graphics.FillRectangle(Brushes.Lime, energyGauge)
                ' With Ammo 0 the width is 0, so this fill paints nothing and the ammo rows keep
                ' whatever the box had painted there.
                e.Graphics.FillRectangle(Brushes.Yellow, ammoGauge)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Square (21, 29): 21 * 30 + 29 + 1 = 660. The next box, 661, moves on to row 22, column 0.
    ''' </summary>
    Private Sub PictureBoxField660_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField660.Paint
        'mini unit info
        If script.MiniUnitInfoOn = True Then
            ' MiniUnitInfoOn is read only while the box paints. Changing it alters this box's bars
            ' only after the box is next repainted.
            If script.FieldState(21, 29) = 1 OrElse script.FieldState(21, 29) = 2 OrElse script.FieldState(21, 29) = 4 OrElse script.FieldState(21, 29) = 5 OrElse _
            script.FieldState(21, 29) = 7 OrElse script.FieldState(21, 29) = 8 OrElse script.FieldState(21, 29) = 10 OrElse script.FieldState(21, 29) = 11 OrElse _
             script.FieldState(21, 29) = 16 OrElse script.FieldState(21, 29) = 17 OrElse script.FieldState(21, 29) = 18 OrElse script.FieldState(21, 29) = 19 Then
                ' Height 3 starting at FieldSideLength - 8 fills rows side - 8 to side - 6. The
                ' ammo bar later takes side - 4 to side - 2, and the bottom row, side - 1, is
                ' never drawn on.
                Dim maxEnergyGauge As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                ' Energy 150 with side 32 gives 150 / 200 * 30 = 22.5, which CInt rounds to the
                ' even 22, not 23.
                Dim energyGauge As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(21, 29) / 200 * (script.FieldSideLength - 2)), 3)
                ' Ammo 5 with side 32 gives 5 / 8 * 30 = 18.75, rounded to 19 pixels.
                Dim ammoGauge As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(21, 29) / 8 * (script.FieldSideLength - 2)), 3)
                e.Graphics.FillRectangle(Brushes.Maroon, maxEnergyGauge)
                e.Graphics.FillRectangle(Brushes.Lime, energyGauge)
                ' The yellow fill touches only the ammo rows. Moving it before the two energy
                ' fills would give the same picture.
                e.Graphics.FillRectangle(Brushes.Yellow, ammoGauge)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Draws the overlay for square (22, 0). The column index wraps from 29 back to 0 here, so the
    ''' box number follows row * 30 + column + 1: 22 * 30 + 0 + 1 = 661.
    ''' </summary>
    Private Sub PictureBoxField661_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField661.Paint
        'mini unit info
        If script.MiniUnitInfoOn = True Then
            ' These are the same twelve state values used by every other square. A change to which
            ' states show the overlay has to be made in each handler, or squares will disagree.
            If script.FieldState(22, 0) = 1 OrElse script.FieldState(22, 0) = 2 OrElse script.FieldState(22, 0) = 4 OrElse script.FieldState(22, 0) = 5 OrElse _
            script.FieldState(22, 0) = 7 OrElse script.FieldState(22, 0) = 8 OrElse script.FieldState(22, 0) = 10 OrElse script.FieldState(22, 0) = 11 OrElse _
             script.FieldState(22, 0) = 16 OrElse script.FieldState(22, 0) = 17 OrElse script.FieldState(22, 0) = 18 OrElse script.FieldState(22, 0) = 19 Then
                ' The bars are placed from the box's own top-left corner, so column 0 at the start
                ' of a row uses the same drawing coordinates as any other column.
                Dim maxEnergyGauge As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                ' The indices restart at column 0 for the new row. The energy for this box is read
                ' from (22, 0), the same pair as the state test above.
                Dim energyGauge As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(22, 0) / 200 * (script.FieldSideLength - 2)), 3)
                ' Ammo 2 with side 32 gives 2 / 8 * 30 = 7.5, which CInt rounds to the even 8.
                Dim ammoGauge As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(22, 0) / 8 * (script.FieldSideLength - 2)), 3)
                e.Graphics.FillRectangle(Brushes.Maroon, maxEnergyGauge)
                e.Graphics.FillRectangle(Brushes.Lime, energyGauge)
                e.Graphics.FillRectangle(Brushes.Yellow, ammoGauge)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Square (22, 1): 22 * 30 + 1 + 1 = 662. If one of the three reads here used other indices,
    ''' this box would show another square's bars.
    ''' </summary>
    Private Sub PictureBoxField662_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField662.Paint
        'mini unit info
        If script.MiniUnitInfoOn = True Then
            ' States 1 and 2 pass but 3 does not, so two neighbouring state values can differ in
            ' whether bars appear.
            If script.FieldState(22, 1) = 1 OrElse script.FieldState(22, 1) = 2 OrElse script.FieldState(22, 1) = 4 OrElse script.FieldState(22, 1) = 5 OrElse _
            script.FieldState(22, 1) = 7 OrElse script.FieldState(22, 1) = 8 OrElse script.FieldState(22, 1) = 10 OrElse script.FieldState(22, 1) = 11 OrElse _
             script.FieldState(22, 1) = 16 OrElse script.FieldState(22, 1) = 17 OrElse script.FieldState(22, 1) = 18 OrElse script.FieldState(22, 1) = 19 Then
                ' With side 24 this strip is 22 pixels wide and covers rows 16 to 18.
                Dim maxEnergyGauge As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                ' Energy 100 with side 24 gives 100 / 200 * 22 = 11 pixels, exactly half of the 22
                ' pixel strip.
                Dim energyGauge As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(22, 1) / 200 * (script.FieldSideLength - 2)), 3)
                ' Ammo 8 with side 24 gives 22 pixels, the same width as the maroon strip above
                ' it.
                Dim ammoGauge As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(22, 1) / 8 * (script.FieldSideLength - 2)), 3)
                e.Graphics.FillRectangle(Brushes.Maroon, maxEnergyGauge)
                e.Graphics.FillRectangle(Brushes.Lime, energyGauge)
                e.Graphics.FillRectangle(Brushes.Yellow, ammoGauge)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Square (22, 2): 22 * 30 + 2 + 1 = 663.
    ''' </summary>
    Private Sub PictureBoxField663_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField663.Paint
        'mini unit info
        If script.MiniUnitInfoOn = True Then
            ' A state of 16, 17, 18 or 19 is matched only on the third line of the condition,
            ' after all eight earlier comparisons have failed.
            If script.FieldState(22, 2) = 1 OrElse script.FieldState(22, 2) = 2 OrElse script.FieldState(22, 2) = 4 OrElse script.FieldState(22, 2) = 5 OrElse _
            script.FieldState(22, 2) = 7 OrElse script.FieldState(22, 2) = 8 OrElse script.FieldState(22, 2) = 10 OrElse script.FieldState(22, 2) = 11 OrElse _
             script.FieldState(22, 2) = 16 OrElse script.FieldState(22, 2) = 17 OrElse script.FieldState(22, 2) = 18 OrElse script.FieldState(22, 2) = 19 Then
                Dim maxEnergyGauge As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                ' With side 32, Energy 50 gives 50 / 200 * 30 = 7.5, which CInt rounds to the even
                ' 8.
                Dim energyGauge As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(22, 2) / 200 * (script.FieldSideLength - 2)), 3)
                ' Ammo 6 with side 32 gives 6 / 8 * 30 = 22.5, which rounds to the even 22.
                Dim ammoGauge As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(22, 2) / 8 * (script.FieldSideLength - 2)), 3)
                e.Graphics.FillRectangle(Brushes.Maroon, maxEnergyGauge)
                e.Graphics.FillRectangle(Brushes.Lime, energyGauge)
                e.Graphics.FillRectangle(Brushes.Yellow, ammoGauge)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Square (22, 3): 22 * 30 + 3 + 1 = 664.
    ''' </summary>
    Private Sub PictureBoxField664_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField664.Paint
        'mini unit info
        If script.MiniUnitInfoOn = True Then
            ' With OrElse, the first true comparison ends the test. For state 1 only one read of
            ' FieldState(22, 3) happens, and for state 19 all twelve run.
            If script.FieldState(22, 3) = 1 OrElse script.FieldState(22, 3) = 2 OrElse script.FieldState(22, 3) = 4 OrElse script.FieldState(22, 3) = 5 OrElse _
            script.FieldState(22, 3) = 7 OrElse script.FieldState(22, 3) = 8 OrElse script.FieldState(22, 3) = 10 OrElse script.FieldState(22, 3) = 11 OrElse _
             script.FieldState(22, 3) = 16 OrElse script.FieldState(22, 3) = 17 OrElse script.FieldState(22, 3) = 18 OrElse script.FieldState(22, 3) = 19 Then
                ' All three rectangles are rebuilt on every paint and nothing is kept between
                ' repaints, so a new FieldSideLength shows on the next paint of this box.
                Dim maxEnergyGauge As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                ' Energy 199 with side 32 gives 29.85, which rounds to 30, the full strip. At this
                ' side length a square one point short of 200 looks full.
                Dim energyGauge As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(22, 3) / 200 * (script.FieldSideLength - 2)), 3)
                ' Ammo 7 with side 32 gives 7 / 8 * 30 = 26.25, so 26 pixels.
                Dim ammoGauge As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(22, 3) / 8 * (script.FieldSideLength - 2)), 3)
                e.Graphics.FillRectangle(Brushes.Maroon, maxEnergyGauge)
                e.Graphics.FillRectangle(Brushes.Lime, energyGauge)
                e.Graphics.FillRectangle(Brushes.Yellow, ammoGauge)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Square (22, 4): 22 * 30 + 4 + 1 = 665.
    ''' </summary>
    Private Sub PictureBoxField665_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField665.Paint
        'mini unit info
        If script.MiniUnitInfoOn = True Then
            ' Both ends of the list, 1 and 19, are included. State 20 or any higher value gets no
            ' bars.
            If script.FieldState(22, 4) = 1 OrElse script.FieldState(22, 4) = 2 OrElse script.FieldState(22, 4) = 4 OrElse script.FieldState(22, 4) = 5 OrElse _
            script.FieldState(22, 4) = 7 OrElse script.FieldState(22, 4) = 8 OrElse script.FieldState(22, 4) = 10 OrElse script.FieldState(22, 4) = 11 OrElse _
             script.FieldState(22, 4) = 16 OrElse script.FieldState(22, 4) = 17 OrElse script.FieldState(22, 4) = 18 OrElse script.FieldState(22, 4) = 19 Then
                Dim maxEnergyGauge As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                Dim energyGauge As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(22, 4) / 200 * (script.FieldSideLength - 2)), 3)
                ' Ammo 4 with side 16 gives 4 / 8 * 14 = 7 pixels, covering columns 1 to 7.
                Dim ammoGauge As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(22, 4) / 8 * (script.FieldSideLength - 2)), 3)
                ' Maroon goes first so the lime bar ends up on top.
                e.Graphics.FillRectangle(Brushes.Maroon, maxEnergyGauge)
                ' The lime rectangle shares the maroon one's y and height, so only its width
                ' decides how much maroon stays visible.
                e.Graphics.FillRectangle(Brushes.Lime, energyGauge)
                e.Graphics.FillRectangle(Brushes.Yellow, ammoGauge)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Square (22, 5): 22 * 30 + 5 + 1 = 666.
    ''' </summary>
    Private Sub PictureBoxField666_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField666.Paint
        'mini unit info
        If script.MiniUnitInfoOn = True Then
            ' If FieldState(22, 5) is 0, every comparison fails and neither Energy(22, 5) nor
            ' Ammo(22, 5) is read.
            If script.FieldState(22, 5) = 1 OrElse script.FieldState(22, 5) = 2 OrElse script.FieldState(22, 5) = 4 OrElse script.FieldState(22, 5) = 5 OrElse _
            script.FieldState(22, 5) = 7 OrElse script.FieldState(22, 5) = 8 OrElse script.FieldState(22, 5) = 10 OrElse script.FieldState(22, 5) = 11 OrElse _
             script.FieldState(22, 5) = 16 OrElse script.FieldState(22, 5) = 17 OrElse script.FieldState(22, 5) = 18 OrElse script.FieldState(22, 5) = 19 Then
                Dim maxEnergyGauge As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                ' Energy 10 with side 32 gives 1.5, which rounds to the even 2. Energy 3 gives
                ' 0.45, which rounds to 0, so a very low but nonzero energy shows no lime at all.
                Dim energyGauge As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(22, 5) / 200 * (script.FieldSideLength - 2)), 3)
                Dim ammoGauge As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(22, 5) / 8 * (script.FieldSideLength - 2)), 3)
                e.Graphics.FillRectangle(Brushes.Maroon, maxEnergyGauge)
                e.Graphics.FillRectangle(Brushes.Lime, energyGauge)
                ' The ammo bar has no maroon or other strip of its own behind it. Its full-scale
                ' length can only be judged against the energy strip above.
                e.Graphics.FillRectangle(Brushes.Yellow, ammoGauge)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Square (22, 6): 22 * 30 + 6 + 1 = 667.
    ''' </summary>
    Private Sub PictureBoxField667_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField667.Paint
        'mini unit info
        If script.MiniUnitInfoOn = True Then
            ' This is the same twelve-value list as in the other handlers, and it is written out
            ' again here, not shared.
            If script.FieldState(22, 6) = 1 OrElse script.FieldState(22, 6) = 2 OrElse script.FieldState(22, 6) = 4 OrElse script.FieldState(22, 6) = 5 OrElse _
            script.FieldState(22, 6) = 7 OrElse script.FieldState(22, 6) = 8 OrElse script.FieldState(22, 6) = 10 OrElse script.FieldState(22, 6) = 11 OrElse _
             script.FieldState(22, 6) = 16 OrElse script.FieldState(22, 6) = 17 OrElse script.FieldState(22, 6) = 18 OrElse script.FieldState(22, 6) = 19 Then
                Dim maxEnergyGauge As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                ' Energy 250 with side 16 gives 250 / 200 * 14 = 17.5, which rounds to the even
                ' 18, four pixels past the 14 pixel strip.
                Dim energyGauge As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(22, 6) / 200 * (script.FieldSideLength - 2)), 3)
                Dim ammoGauge As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(22, 6) / 8 * (script.FieldSideLength - 2)), 3)
                e.Graphics.FillRectangle(Brushes.Maroon, maxEnergyGauge)
                e.Graphics.FillRectangle(Brushes.Lime, energyGauge)
                ' Ammo 12 with side 16 gives 12 / 8 * 14 = 21 pixels, 7 more than the strip width.
                e.Graphics.FillRectangle(Brushes.Yellow, ammoGauge)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Square (22, 7): 22 * 30 + 7 + 1 = 668.
    ''' </summary>
    Private Sub PictureBoxField668_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField668.Paint
        'mini unit info
        If script.MiniUnitInfoOn = True Then
            ' A state that passes here decides only whether bars are drawn. Which of the twelve
            ' values matched makes no difference to their size or colour.
            If script.FieldState(22, 7) = 1 OrElse script.FieldState(22, 7) = 2 OrElse script.FieldState(22, 7) = 4 OrElse script.FieldState(22, 7) = 5 OrElse _
            script.FieldState(22, 7) = 7 OrElse script.FieldState(22, 7) = 8 OrElse script.FieldState(22, 7) = 10 OrElse script.FieldState(22, 7) = 11 OrElse _
             script.FieldState(22, 7) = 16 OrElse script.FieldState(22, 7) = 17 OrElse script.FieldState(22, 7) = 18 OrElse script.FieldState(22, 7) = 19 Then
                Dim maxEnergyGauge As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                ' Energy 70 with side 32 gives 10.5, which CInt rounds to the even 10 rather than
                ' 11.
                Dim energyGauge As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(22, 7) / 200 * (script.FieldSideLength - 2)), 3)
                Dim ammoGauge As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(22, 7) / 8 * (script.FieldSideLength - 2)), 3)
                e.Graphics.FillRectangle(Brushes.Maroon, maxEnergyGauge)
                e.Graphics.FillRectangle(Brushes.Lime, energyGauge)
                ' Drawing goes straight onto e.Graphics, which belongs to this paint call, so
                ' nothing is created that this handler has to release.
                e.Graphics.FillRectangle(Brushes.Yellow, ammoGauge)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Square (22, 8): 22 * 30 + 8 + 1 = 669.
    ''' </summary>
    Private Sub PictureBoxField669_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField669.Paint
        'mini unit info
        If script.MiniUnitInfoOn = True Then
            ' The state is compared with whole numbers, and no other field of script is consulted
            ' before the bars are drawn.
            If script.FieldState(22, 8) = 1 OrElse script.FieldState(22, 8) = 2 OrElse script.FieldState(22, 8) = 4 OrElse script.FieldState(22, 8) = 5 OrElse _
            script.FieldState(22, 8) = 7 OrElse script.FieldState(22, 8) = 8 OrElse script.FieldState(22, 8) = 10 OrElse script.FieldState(22, 8) = 11 OrElse _
             script.FieldState(22, 8) = 16 OrElse script.FieldState(22, 8) = 17 OrElse script.FieldState(22, 8) = 18 OrElse script.FieldState(22, 8) = 19 Then
                ' All three rectangles start at x = 1, so every strip begins one pixel in from the
                ' box's left edge.
                Dim maxEnergyGauge As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                Dim energyGauge As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(22, 8) / 200 * (script.FieldSideLength - 2)), 3)
                ' Ammo 1 with side 16 gives 1 / 8 * 14 = 1.75, so 2 pixels.
                Dim ammoGauge As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(22, 8) / 8 * (script.FieldSideLength - 2)), 3)
                e.Graphics.FillRectangle(Brushes.Maroon, maxEnergyGauge)
                e.Graphics.FillRectangle(Brushes.Lime, energyGauge)
                e.Graphics.FillRectangle(Brushes.Yellow, ammoGauge)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Square (22, 9): 22 * 30 + 9 + 1 = 670.
    ''' </summary>
    Private Sub PictureBoxField670_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField670.Paint
        'mini unit info
        If script.MiniUnitInfoOn = True Then
            ' When MiniUnitInfoOn is False this test is never reached, so FieldState(22, 9) is not
            ' read at all during the paint.
            If script.FieldState(22, 9) = 1 OrElse script.FieldState(22, 9) = 2 OrElse script.FieldState(22, 9) = 4 OrElse script.FieldState(22, 9) = 5 OrElse _
            script.FieldState(22, 9) = 7 OrElse script.FieldState(22, 9) = 8 OrElse script.FieldState(22, 9) = 10 OrElse script.FieldState(22, 9) = 11 OrElse _
             script.FieldState(22, 9) = 16 OrElse script.FieldState(22, 9) = 17 OrElse script.FieldState(22, 9) = 18 OrElse script.FieldState(22, 9) = 19 Then
                Dim maxEnergyGauge As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                ' Energy 30 with side 32 gives 4.5, which rounds to the even 4.
                Dim energyGauge As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(22, 9) / 200 * (script.FieldSideLength - 2)), 3)
                Dim ammoGauge As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(22, 9) / 8 * (script.FieldSideLength - 2)), 3)
                e.Graphics.FillRectangle(Brushes.Maroon, maxEnergyGauge)
                e.Graphics.FillRectangle(Brushes.Lime, energyGauge)
                ' The yellow bar's right end is the only sign of the ammo count, since no strip is
                ' drawn behind it.
                e.Graphics.FillRectangle(Brushes.Yellow, ammoGauge)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Square (22, 10): 22 * 30 + 10 + 1 = 671.
    ''' </summary>
    Private Sub PictureBoxField671_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField671.Paint
        'mini unit info
        If script.MiniUnitInfoOn = True Then
            ' The test repeats FieldState(22, 10) in all twelve comparisons, so changing this
            ' square's index means editing all of them along with the Energy and Ammo reads below.
            If script.FieldState(22, 10) = 1 OrElse script.FieldState(22, 10) = 2 OrElse script.FieldState(22, 10) = 4 OrElse script.FieldState(22, 10) = 5 OrElse _
            script.FieldState(22, 10) = 7 OrElse script.FieldState(22, 10) = 8 OrElse script.FieldState(22, 10) = 10 OrElse script.FieldState(22, 10) = 11 OrElse _
             script.FieldState(22, 10) = 16 OrElse script.FieldState(22, 10) = 17 OrElse script.FieldState(22, 10) = 18 OrElse script.FieldState(22, 10) = 19 Then
                Dim maxEnergyGauge As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                ' Energy 120 with side 32 gives 120 / 200 * 30 = 18 pixels exactly, so no rounding
                ' takes place.
                Dim energyGauge As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(22, 10) / 200 * (script.FieldSideLength - 2)), 3)
                ' With side 32, Ammo 1 gives 1 / 8 * 30 = 3.75, so 4 pixels.
                Dim ammoGauge As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(22, 10) / 8 * (script.FieldSideLength - 2)), 3)
                e.Graphics.FillRectangle(Brushes.Maroon, maxEnergyGauge)
                e.Graphics.FillRectangle(Brushes.Lime, energyGauge)
                e.Graphics.FillRectangle(Brushes.Yellow, ammoGauge)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Square (22, 11): 22 * 30 + 11 + 1 = 672.
    ''' </summary>
    Private Sub PictureBoxField672_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField672.Paint
        'mini unit info
        If script.MiniUnitInfoOn = True Then
            ' A square becomes visible to this overlay only through its FieldState value. Energy
            ' and Ammo alone never cause bars to be drawn.
            If script.FieldState(22, 11) = 1 OrElse script.FieldState(22, 11) = 2 OrElse script.FieldState(22, 11) = 4 OrElse script.FieldState(22, 11) = 5 OrElse _
            script.FieldState(22, 11) = 7 OrElse script.FieldState(22, 11) = 8 OrElse script.FieldState(22, 11) = 10 OrElse script.FieldState(22, 11) = 11 OrElse _
             script.FieldState(22, 11) = 16 OrElse script.FieldState(22, 11) = 17 OrElse script.FieldState(22, 11) = 18 OrElse script.FieldState(22, 11) = 19 Then
                Dim maxEnergyGauge As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                ' A negative Energy gives a negative width. Nothing here holds Energy between 0
                ' and 200 before it is scaled.
                Dim energyGauge As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(22, 11) / 200 * (script.FieldSideLength - 2)), 3)
                ' Ammo 8 with side 32 gives 30 pixels, ending at column 30 like the maroon strip
                ' above.
                Dim ammoGauge As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(22, 11) / 8 * (script.FieldSideLength - 2)), 3)
                e.Graphics.FillRectangle(Brushes.Maroon, maxEnergyGauge)
                e.Graphics.FillRectangle(Brushes.Lime, energyGauge)
                e.Graphics.FillRectangle(Brushes.Yellow, ammoGauge)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Square (22, 12): 22 * 30 + 12 + 1 = 673.
    ''' </summary>
    Private Sub PictureBoxField673_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField673.Paint
        'mini unit info
        If script.MiniUnitInfoOn = True Then
            ' The switch is compared with True explicitly, but only a Boolean True passes, the
            ' same as testing it directly.
            If script.FieldState(22, 12) = 1 OrElse script.FieldState(22, 12) = 2 OrElse script.FieldState(22, 12) = 4 OrElse script.FieldState(22, 12) = 5 OrElse _
            script.FieldState(22, 12) = 7 OrElse script.FieldState(22, 12) = 8 OrElse script.FieldState(22, 12) = 10 OrElse script.FieldState(22, 12) = 11 OrElse _
             script.FieldState(22, 12) = 16 OrElse script.FieldState(22, 12) = 17 OrElse script.FieldState(22, 12) = 18 OrElse script.FieldState(22, 12) = 19 Then
                Dim maxEnergyGauge As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                ' Energy 200 with side 16 gives 200 / 200 * 14 = 14, the full strip width.
                Dim energyGauge As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(22, 12) / 200 * (script.FieldSideLength - 2)), 3)
                ' With side 16 the ammo bar covers rows 12 to 14, leaving row 11 between it and
                ' the energy rows and row 15 free below.
                Dim ammoGauge As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(22, 12) / 8 * (script.FieldSideLength - 2)), 3)
                e.Graphics.FillRectangle(Brushes.Maroon, maxEnergyGauge)
                e.Graphics.FillRectangle(Brushes.Lime, energyGauge)
                e.Graphics.FillRectangle(Brushes.Yellow, ammoGauge)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Square (22, 13): 22 * 30 + 13 + 1 = 674.
    ''' </summary>
    Private Sub PictureBoxField674_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField674.Paint
        'mini unit info
        If script.MiniUnitInfoOn = True Then
            ' The same condition appears in every handler of the class, so these boxes all use one
            ' rule to decide whether bars appear.
            If script.FieldState(22, 13) = 1 OrElse script.FieldState(22, 13) = 2 OrElse script.FieldState(22, 13) = 4 OrElse script.FieldState(22, 13) = 5 OrElse _
            script.FieldState(22, 13) = 7 OrElse script.FieldState(22, 13) = 8 OrElse script.FieldState(22, 13) = 10 OrElse script.FieldState(22, 13) = 11 OrElse _
             script.FieldState(22, 13) = 16 OrElse script.FieldState(22, 13) = 17 OrElse script.FieldState(22, 13) = 18 OrElse script.FieldState(22, 13) = 19 Then
                Dim maxEnergyGauge As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                ' The / operator gives a fractional result here, not integer division. Without
                ' that, Energy below 200 would scale to 0 before the multiplication.
                Dim energyGauge As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(22, 13) / 200 * (script.FieldSideLength - 2)), 3)
                Dim ammoGauge As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(22, 13) / 8 * (script.FieldSideLength - 2)), 3)
                e.Graphics.FillRectangle(Brushes.Maroon, maxEnergyGauge)
                e.Graphics.FillRectangle(Brushes.Lime, energyGauge)
                e.Graphics.FillRectangle(Brushes.Yellow, ammoGauge)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Square (22, 14): 22 * 30 + 14 + 1 = 675.
    ''' </summary>
    Private Sub PictureBoxField675_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField675.Paint
        'mini unit info
        If script.MiniUnitInfoOn = True Then
            ' sender is not used. The square is fixed by the literal indices, so attaching this
            ' method to another box would draw (22, 14)'s bars there.
            If script.FieldState(22, 14) = 1 OrElse script.FieldState(22, 14) = 2 OrElse script.FieldState(22, 14) = 4 OrElse script.FieldState(22, 14) = 5 OrElse _
            script.FieldState(22, 14) = 7 OrElse script.FieldState(22, 14) = 8 OrElse script.FieldState(22, 14) = 10 OrElse script.FieldState(22, 14) = 11 OrElse _
             script.FieldState(22, 14) = 16 OrElse script.FieldState(22, 14) = 17 OrElse script.FieldState(22, 14) = 18 OrElse script.FieldState(22, 14) = 19 Then
                Dim maxEnergyGauge As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                ' Energy 40 with side 32 gives 40 / 200 * 30 = 6 pixels exactly.
                Dim energyGauge As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(22, 14) / 200 * (script.FieldSideLength - 2)), 3)
                Dim ammoGauge As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(22, 14) / 8 * (script.FieldSideLength - 2)), 3)
                e.Graphics.FillRectangle(Brushes.Maroon, maxEnergyGauge)
                e.Graphics.FillRectangle(Brushes.Lime, energyGauge)
                e.Graphics.FillRectangle(Brushes.Yellow, ammoGauge)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Square (22, 15): 22 * 30 + 15 + 1 = 676.
    ''' </summary>
    Private Sub PictureBoxField676_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField676.Paint
        'mini unit info
        If script.MiniUnitInfoOn = True Then
            ' If MiniUnitInfoOn is True but the state is not listed, the handler exits without
            ' drawing, the same as when the switch is off.
            If script.FieldState(22, 15) = 1 OrElse script.FieldState(22, 15) = 2 OrElse script.FieldState(22, 15) = 4 OrElse script.FieldState(22, 15) = 5 OrElse _
            script.FieldState(22, 15) = 7 OrElse script.FieldState(22, 15) = 8 OrElse script.FieldState(22, 15) = 10 OrElse script.FieldState(22, 15) = 11 OrElse _
             script.FieldState(22, 15) = 16 OrElse script.FieldState(22, 15) = 17 OrElse script.FieldState(22, 15) = 18 OrElse script.FieldState(22, 15) = 19 Then
                Dim maxEnergyGauge As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                ' With side 6 the bars would start at y = -2, and only row 0 of the maroon strip
                ' would lie inside the box's coordinates.
                Dim energyGauge As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(22, 15) / 200 * (script.FieldSideLength - 2)), 3)
                Dim ammoGauge As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(22, 15) / 8 * (script.FieldSideLength - 2)), 3)
                e.Graphics.FillRectangle(Brushes.Maroon, maxEnergyGauge)
                e.Graphics.FillRectangle(Brushes.Lime, energyGauge)
                e.Graphics.FillRectangle(Brushes.Yellow, ammoGauge)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Square (22, 16): 22 * 30 + 16 + 1 = 677.
    ''' </summary>
    Private Sub PictureBoxField677_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField677.Paint
        'mini unit info
        If script.MiniUnitInfoOn = True Then
            ' Each handler runs on its own box's Paint event, so bars on neighbouring squares can
            ' be drawn from values read at different times.
            If script.FieldState(22, 16) = 1 OrElse script.FieldState(22, 16) = 2 OrElse script.FieldState(22, 16) = 4 OrElse script.FieldState(22, 16) = 5 OrElse _
            script.FieldState(22, 16) = 7 OrElse script.FieldState(22, 16) = 8 OrElse script.FieldState(22, 16) = 10 OrElse script.FieldState(22, 16) = 11 OrElse _
             script.FieldState(22, 16) = 16 OrElse script.FieldState(22, 16) = 17 OrElse script.FieldState(22, 16) = 18 OrElse script.FieldState(22, 16) = 19 Then
                Dim maxEnergyGauge As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                ' Energy 180 with side 32 gives 180 / 200 * 30 = 27 pixels, leaving 3 pixels of
                ' maroon visible.
                Dim energyGauge As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(22, 16) / 200 * (script.FieldSideLength - 2)), 3)
                Dim ammoGauge As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(22, 16) / 8 * (script.FieldSideLength - 2)), 3)
                e.Graphics.FillRectangle(Brushes.Maroon, maxEnergyGauge)
                e.Graphics.FillRectangle(Brushes.Lime, energyGauge)
                e.Graphics.FillRectangle(Brushes.Yellow, ammoGauge)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Square (22, 17): 22 * 30 + 17 + 1 = 678.
    ''' </summary>
    Private Sub PictureBoxField678_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField678.Paint
        'mini unit info
        If script.MiniUnitInfoOn = True Then
            ' This is the last handler in the class. Like the others, it reads state, energy and
            ' ammo all from the same (22, 17) pair.
            If script.FieldState(22, 17) = 1 OrElse script.FieldState(22, 17) = 2 OrElse script.FieldState(22, 17) = 4 OrElse script.FieldState(22, 17) = 5 OrElse _
            script.FieldState(22, 17) = 7 OrElse script.FieldState(22, 17) = 8 OrElse script.FieldState(22, 17) = 10 OrElse script.FieldState(22, 17) = 11 OrElse _
             script.FieldState(22, 17) = 16 OrElse script.FieldState(22, 17) = 17 OrElse script.FieldState(22, 17) = 18 OrElse script.FieldState(22, 17) = 19 Then
                Dim maxEnergyGauge As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                ' Energy 90 with side 32 gives 13.5, which rounds to the even 14.
                Dim energyGauge As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(22, 17) / 200 * (script.FieldSideLength - 2)), 3)
                Dim ammoGauge As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(22, 17) / 8 * (script.FieldSideLength - 2)), 3)
                e.Graphics.FillRectangle(Brushes.Maroon, maxEnergyGauge)
                e.Graphics.FillRectangle(Brushes.Lime, energyGauge)
                ' The ammo fill comes last, after both energy fills, as in every other handler
                ' here.
                e.Graphics.FillRectangle(Brushes.Yellow, ammoGauge)
            End If
        End If
    End Sub

End Class
