' Draws an energy and ammunition overlay on a run of board tiles, cells (38, 22) to (39, 13), and
' each tile has its own Paint handler bound by Handles. Every handler only reads the shared script
' object. MiniUnitInfoOn decides whether anything is drawn, FieldState picks which cells get the
' overlay, Energy and Ammo set the two bar lengths, and FieldSideLength sets the tile geometry.
' Nothing here writes to script, so the handlers can run in any order and as often as the tiles
' repaint. Each call fills up to three rectangles on the Graphics passed in the event, on top of
' what the PictureBox has already drawn.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

#Region "Event Procedures"

    ''' <summary>
    ''' Paints the small unit info bar for board cell (38, 22). The control number follows row * 30
    ''' + column + 1, so 38 * 30 + 22 + 1 = 1163. Every handler below uses the same formula and the
    ''' same drawing steps, so a change to one has to be copied to all of them.
    ''' </summary>
    Private Sub PictureBoxField1163_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1163.Paint
        ' With small unit info switched off, the handler draws nothing and the tile stays as the
        ' PictureBox painted it.
        If script.MiniUnitInfoOn Then
            ' The state is read once here and matched against exact values. States 3, 6, 9 and 12
            ' to 15 sit between listed ones, yet they show no bar even though their neighbours do.
            Select Case script.FieldState(38, 22)
                ' Only these field states get a bar, and any other state leaves the tile without
                ' one. The list is repeated in every handler, so a new state that should show a
                ' bar has to be added to each copy.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The background starts one pixel in from the left and is FieldSideLength - 2
                    ' wide, which leaves a one-pixel margin on both sides. It covers the three
                    ' rows from FieldSideLength - 8 to FieldSideLength - 6, so the tile must be at
                    ' least 8 pixels high for the bar to start inside it.
                    Dim BarBlackRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy is scaled so that 200 fills the whole background width. "/" divides
                    ' as Double, so nothing is truncated before CInt rounds to the nearest whole
                    ' pixel, with halves going to the even number. With a side of 32 the width is
                    ' 30: energy 100 gives 15 pixels, and energy 150 gives 22.5, which becomes 22.
                    ' Energy above 200 makes the green part longer than the background.
                    Dim BarEnergyRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(38, 22) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammunition is scaled so that 8 fills the whole width. With a width of 30,
                    ' ammo 3 gives 11.25, which becomes 11 pixels, and ammo 8 gives 30. It takes
                    ' the rows FieldSideLength - 4 to FieldSideLength - 2, below the energy rows
                    ' with one empty row between them.
                    Dim BarAmmoRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(38, 22) / 8 * (script.FieldSideLength - 2)), 3)
                    ' The background has to be filled first because the later fills paint over it;
                    ' in the other order the maroon would hide the green part. The Brushes members
                    ' are shared system brushes, so they are not disposed here.
                    e.Graphics.FillRectangle(Brushes.Maroon, BarBlackRectangle)
                    ' The green part shares the background's rows and left edge, so the maroon
                    ' shows only to the right of it.
                    e.Graphics.FillRectangle(Brushes.Lime, BarEnergyRectangle)
                    ' The yellow part shares no row with the green one, so the order of these two
                    ' fills does not change the result.
                    e.Graphics.FillRectangle(Brushes.Yellow, BarAmmoRectangle)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Cell (38, 23): 38 * 30 + 23 + 1 = 1164.
    ''' </summary>
    Private Sub PictureBoxField1164_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1164.Paint
        ' MiniUnitInfoOn is read again on every paint. Toggling it changes a tile only when that
        ' tile next repaints, and this handler never requests a repaint itself.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(38, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarBlackRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Worked case with a side of 32, so the width is 30: energy 25 gives 25 / 200
                    ' * 30 = 3.75. CInt rounds that up to 4 pixels of green, where truncation
                    ' would have given 3.
                    Dim BarEnergyRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(38, 23) / 200 * (script.FieldSideLength - 2)), 3)
                    ' The ammunition bar has no maroon background behind it. Past the yellow part,
                    ' the tile's own picture shows through, while the energy rows show maroon for
                    ' the missing part.
                    Dim BarAmmoRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(38, 23) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BarBlackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, BarEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarAmmoRectangle)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Cell (38, 24): 38 * 30 + 24 + 1 = 1165.
    ''' </summary>
    Private Sub PictureBoxField1165_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1165.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(38, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' Rectangle is a structure that is built fresh on every paint from the current
                    ' FieldSideLength. A change to the side length reshapes the bar on the next
                    ' repaint without any other step.
                    Dim BarBlackRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Small energies can vanish entirely. With a width of 30, energy 3 gives 0.45,
                    ' which rounds to 0 and leaves no green at all. Energy 4 gives 0.6, which
                    ' rounds to 1 pixel.
                    Dim BarEnergyRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(38, 24) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim BarAmmoRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(38, 24) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BarBlackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, BarEnergyRectangle)
                    ' The ammunition rows end at FieldSideLength - 2. The last row,
                    ' FieldSideLength - 1, is never painted, so it gives the same one-pixel margin
                    ' at the bottom as on the sides.
                    e.Graphics.FillRectangle(Brushes.Yellow, BarAmmoRectangle)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Cell (38, 25): 38 * 30 + 25 + 1 = 1166.
    ''' </summary>
    Private Sub PictureBoxField1166_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1166.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(38, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarBlackRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim BarEnergyRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(38, 25) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammunition above 8 overruns the margin. With a width of 30, ammo 10 gives
                    ' 37.5, which rounds to the even 38. That is wider than a 32-pixel tile, and
                    ' only the part inside the control's area appears.
                    Dim BarAmmoRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(38, 25) / 8 * (script.FieldSideLength - 2)), 3)
                    ' The PictureBox raises Paint after drawing its background and image. These
                    ' fills therefore land on top of the tile picture, and a shorter bar after a
                    ' value drop replaces the old one once the tile repaints.
                    e.Graphics.FillRectangle(Brushes.Maroon, BarBlackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, BarEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarAmmoRectangle)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Cell (38, 26): 38 * 30 + 26 + 1 = 1167.
    ''' </summary>
    Private Sub PictureBoxField1167_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1167.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(38, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' With a side of 22 the background spans columns 1 to 20. Columns 0 and 21 of
                    ' the tile stay free on both sides.
                    Dim BarBlackRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim BarEnergyRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(38, 26) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Rounding halves to even shows up here. With a width of 20, ammo 1 gives 2.5,
                    ' which becomes 2, and ammo 3 gives 7.5, which becomes 8. Steps of one
                    ' ammunition unit can therefore differ by a pixel.
                    Dim BarAmmoRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(38, 26) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BarBlackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, BarEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarAmmoRectangle)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Cell (38, 27): 38 * 30 + 27 + 1 = 1168.
    ''' </summary>
    Private Sub PictureBoxField1168_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1168.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(38, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarBlackRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 24 the width is 22. Energy 50 gives 5.5, which rounds to the
                    ' even 6, and energy 150 gives 16.5, which rounds down to the even 16.
                    Dim BarEnergyRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(38, 27) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim BarAmmoRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(38, 27) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BarBlackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, BarEnergyRectangle)
                    ' Zero ammunition makes a rectangle of width 0, which covers no pixels. The
                    ' ammunition rows then show only the tile picture.
                    e.Graphics.FillRectangle(Brushes.Yellow, BarAmmoRectangle)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Cell (38, 28): 38 * 30 + 28 + 1 = 1169.
    ''' </summary>
    Private Sub PictureBoxField1169_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1169.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(38, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarBlackRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' If the scaled energy width falls outside the Integer range, CInt throws an
                    ' OverflowException, and it does so inside this Paint handler.
                    Dim BarEnergyRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(38, 28) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With a width of 30, ammo 4 gives exactly 15 pixels, half the bar, because 4
                    ' / 8 is 0.5 and needs no rounding.
                    Dim BarAmmoRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(38, 28) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BarBlackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, BarEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarAmmoRectangle)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Cell (38, 29), the last column of row 38, since a row has 30 columns numbered from 0: 38 *
    ''' 30 + 29 + 1 = 1170.
    ''' </summary>
    Private Sub PictureBoxField1170_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1170.Paint
        If script.MiniUnitInfoOn Then
            ' Row 38, column 29 is the right-hand end of the row. The handler for the next control
            ' number reads row 39 instead.
            Select Case script.FieldState(38, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarBlackRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 16 the width is 14. Energy 100 gives 7 pixels, energy 200
                    ' gives the full 14, and energy 75 gives 0.375 * 14 = 5.25, which becomes 5.
                    Dim BarEnergyRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(38, 29) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With the same width of 14, ammo 2 gives 0.25 * 14 = 3.5, which rounds to the
                    ' even 4 rather than 3.
                    Dim BarAmmoRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(38, 29) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BarBlackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, BarEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarAmmoRectangle)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Cell (39, 0): after column 29 of row 38 the column wraps back to 0 on the next row, so 39 *
    ''' 30 + 0 + 1 = 1171 directly follows 1170.
    ''' </summary>
    Private Sub PictureBoxField1171_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1171.Paint
        If script.MiniUnitInfoOn Then
            ' Here the first index moves from 38 to 39 and the second restarts at 0. A handler
            ' copied from row 38 needs both indices changed in the FieldState, Energy and Ammo
            ' reads alike.
            Select Case script.FieldState(39, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarBlackRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Both bars start at x = 1, so their right ends can be compared directly.
                    ' Energy 200 and ammo 8 end on the same column, FieldSideLength - 2.
                    Dim BarEnergyRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(39, 0) / 200 * (script.FieldSideLength - 2)), 3)
                    ' One ammunition unit is worth width / 8 pixels, while one energy unit is
                    ' worth width / 200. With a width of 30 that is 3.75 pixels against 0.15, so
                    ' ammunition changes are far more visible.
                    Dim BarAmmoRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(39, 0) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BarBlackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, BarEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarAmmoRectangle)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Cell (39, 1): 39 * 30 + 1 + 1 = 1172.
    ''' </summary>
    Private Sub PictureBoxField1172_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1172.Paint
        If script.MiniUnitInfoOn Then
            ' The sender argument is never read. The cell is fixed by the indices written here, so
            ' the same method cannot serve another PictureBox without giving wrong values.
            Select Case script.FieldState(39, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarBlackRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim BarEnergyRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(39, 1) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim BarAmmoRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(39, 1) / 8 * (script.FieldSideLength - 2)), 3)
                    ' The maroon fill covers only the energy rows. The gap row FieldSideLength - 5
                    ' is not painted by any fill, so the tile picture shows between the two bars.
                    e.Graphics.FillRectangle(Brushes.Maroon, BarBlackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, BarEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarAmmoRectangle)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Cell (39, 2): 39 * 30 + 2 + 1 = 1173.
    ''' </summary>
    Private Sub PictureBoxField1173_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1173.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(39, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarBlackRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 40 the width is 38. Energy 50 gives 0.25 * 38 = 9.5, which
                    ' rounds to the even 10.
                    Dim BarEnergyRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(39, 2) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With a width of 38, ammo 5 gives 0.625 * 38 = 23.75, which becomes 24
                    ' pixels.
                    Dim BarAmmoRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(39, 2) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BarBlackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, BarEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarAmmoRectangle)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Cell (39, 3): 39 * 30 + 3 + 1 = 1174.
    ''' </summary>
    Private Sub PictureBoxField1174_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1174.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(39, 3)
                ' The handler draws only when both conditions hold: the switch is on and the state
                ' is listed. When either fails, the event ends without touching e.Graphics.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarBlackRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim BarEnergyRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(39, 3) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim BarAmmoRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(39, 3) / 8 * (script.FieldSideLength - 2)), 3)
                    ' The three fills use e.Graphics as passed, with its origin at the tile's
                    ' top-left corner. No transform or clip is set here, so the coordinates are
                    ' tile pixels.
                    e.Graphics.FillRectangle(Brushes.Maroon, BarBlackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, BarEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarAmmoRectangle)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Cell (39, 4): 39 * 30 + 4 + 1 = 1175.
    ''' </summary>
    Private Sub PictureBoxField1175_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1175.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(39, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarBlackRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' At a width of 30, energy 190 gives 28.5, which rounds to the even 28, and
                    ' energy 195 gives 29.25, which becomes 29. Near-full energy still leaves
                    ' maroon showing on the right.
                    Dim BarEnergyRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(39, 4) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 7 at a width of 30 gives 26.25, which becomes 26 pixels. That leaves 4
                    ' columns of tile picture before the right margin.
                    Dim BarAmmoRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(39, 4) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BarBlackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, BarEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarAmmoRectangle)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Cell (39, 5): 39 * 30 + 5 + 1 = 1176.
    ''' </summary>
    Private Sub PictureBoxField1176_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1176.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(39, 5)
                ' The case list is written out again in full. Changing it here alone would make
                ' this one tile disagree with its neighbours about which states get a bar.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarBlackRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 0 produces a green rectangle of width 0. The maroon background is
                    ' then fully visible, which reads as an empty energy bar.
                    Dim BarEnergyRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(39, 5) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim BarAmmoRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(39, 5) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BarBlackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, BarEnergyRectangle)
                    ' The Brushes members used here are shared static brushes. That makes it cheap
                    ' to draw them on every paint with no allocation.
                    e.Graphics.FillRectangle(Brushes.Yellow, BarAmmoRectangle)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Cell (39, 6): 39 * 30 + 6 + 1 = 1177.
    ''' </summary>
    Private Sub PictureBoxField1177_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1177.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(39, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarBlackRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 32, energy 125 gives 0.625 * 30 = 18.75, which becomes 19
                    ' pixels of green beside 11 pixels of maroon.
                    Dim BarEnergyRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(39, 6) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim BarAmmoRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(39, 6) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BarBlackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, BarEnergyRectangle)
                    ' The energy and ammunition bars occupy separate rows. Swapping the order of
                    ' the Lime and Yellow fills would not change the image, but moving Maroon
                    ' after Lime would.
                    e.Graphics.FillRectangle(Brushes.Yellow, BarAmmoRectangle)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Cell (39, 7): 39 * 30 + 7 + 1 = 1178.
    ''' </summary>
    Private Sub PictureBoxField1178_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1178.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(39, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarBlackRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The "/" is evaluated before the multiplication. The fraction of 200 is
                    ' therefore formed first and then scaled to the width, so the width need not
                    ' divide evenly by 200.
                    Dim BarEnergyRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(39, 7) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim BarAmmoRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(39, 7) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BarBlackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, BarEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarAmmoRectangle)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Cell (39, 8): 39 * 30 + 8 + 1 = 1179.
    ''' </summary>
    Private Sub PictureBoxField1179_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1179.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(39, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarBlackRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 26 the width is 24. Energy 100 gives exactly 12, and energy
                    ' 25 gives 0.125 * 24 = 3 with no rounding.
                    Dim BarEnergyRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(39, 8) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With a width of 24, every whole ammunition count maps exactly, since 24 / 8
                    ' = 3. Ammo 5 gives 15 pixels, with no rounding at all.
                    Dim BarAmmoRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(39, 8) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BarBlackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, BarEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarAmmoRectangle)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Cell (39, 9): 39 * 30 + 9 + 1 = 1180.
    ''' </summary>
    Private Sub PictureBoxField1180_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1180.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(39, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarBlackRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Side lengths where FieldSideLength - 2 is a multiple of 8, such as 26 or 34,
                    ' give whole pixel widths for every whole ammunition count. Other sides mix
                    ' rounded and exact widths.
                    Dim BarEnergyRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(39, 9) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim BarAmmoRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(39, 9) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BarBlackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, BarEnergyRectangle)
                    ' Nothing outlines the bars. Their edges show only by the contrast of the
                    ' fills against each other and against the tile picture.
                    e.Graphics.FillRectangle(Brushes.Yellow, BarAmmoRectangle)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Cell (39, 10): 39 * 30 + 10 + 1 = 1181.
    ''' </summary>
    Private Sub PictureBoxField1181_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1181.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(39, 10)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarBlackRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 34 the width is 32. Energy 75 gives 0.375 * 32 = 12 exactly,
                    ' and energy 150 gives 24.
                    Dim BarEnergyRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(39, 10) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With a width of 32, ammo 6 gives 0.75 * 32 = 24 pixels, the same length as
                    ' energy 150 on this tile.
                    Dim BarAmmoRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(39, 10) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BarBlackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, BarEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarAmmoRectangle)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Cell (39, 11): 39 * 30 + 11 + 1 = 1182.
    ''' </summary>
    Private Sub PictureBoxField1182_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1182.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(39, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarBlackRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The Energy read uses the same index pair as the FieldState test above. A
                    ' unit listed in one cell but valued in another would draw mismatched bars.
                    Dim BarEnergyRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(39, 11) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With a side of 10 the width is 8, and each ammunition unit is exactly 1
                    ' pixel wide. Ammo 3 gives 3 pixels.
                    Dim BarAmmoRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(39, 11) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BarBlackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, BarEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarAmmoRectangle)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Cell (39, 12): 39 * 30 + 12 + 1 = 1183.
    ''' </summary>
    Private Sub PictureBoxField1183_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1183.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(39, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim BarBlackRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' On a tile of side 10, energy 100 gives 4 pixels, and energy 30 gives 0.15 *
                    ' 8 = 1.2, which becomes 1.
                    Dim BarEnergyRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(39, 12) / 200 * (script.FieldSideLength - 2)), 3)
                    ' On the same side of 10, the ammunition rows are 6 to 8 and the energy rows 2
                    ' to 4. Row 5 is the gap and row 9 the bottom margin.
                    Dim BarAmmoRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(39, 12) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BarBlackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, BarEnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, BarAmmoRectangle)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Cell (39, 13): 39 * 30 + 13 + 1 = 1184. The control number, the FieldState index and the
    ''' Energy and Ammo indices in a handler must all name the same cell, or the bar shows another
    ''' unit's values.
    ''' </summary>
    Private Sub PictureBoxField1184_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1184.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(39, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' A side of exactly 8 places the background at y = 0, the top row of the tile.
                    ' Any smaller side would start it above the tile and hide part of it.
                    Dim BarBlackRectangle As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 10 at a width of 30 gives 1.5, which rounds to the even 2, while
                    ' energy 9 gives 1.35, which becomes 1.
                    Dim BarEnergyRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(39, 13) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim BarAmmoRectangle As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(39, 13) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BarBlackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, BarEnergyRectangle)
                    ' This is the last fill, so the yellow is the topmost layer. Anything the
                    ' ammunition bar overlaps at its right end, such as an overrun past the
                    ' margin, is drawn over.
                    e.Graphics.FillRectangle(Brushes.Yellow, BarAmmoRectangle)
            End Select
        End If
    End Sub

#End Region

End Class
