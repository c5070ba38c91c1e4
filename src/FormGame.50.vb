' Paints a small two-bar status strip along the bottom of 22 board picture boxes,
' PictureBoxField547 to PictureBoxField568, which show the cells in row 18, columns 6 to 27, of
' the shared script state. Every handler follows the same recipe. It checks the global
' MiniUnitInfoOn switch and reads the cell's FieldState code. For twelve listed codes it scales
' the cell's Energy and Ammo values to the tile width and fills three rectangles. The handlers
' keep no state of their own: everything they read comes from script, and they draw only when
' Windows Forms raises Paint for their box.
Option Strict On

Partial Public Class FormGame

    'События прорисовки мини-инфо на изображении юнита-----------------------------------------
    Private Sub PictureBoxField547_Paint(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.PaintEventArgs) _
                                         Handles PictureBoxField547.Paint
        ' When the switch is off the handler returns without drawing, so the tile shows only what
        ' the PictureBox painted itself; nothing in this handler forces a repaint when the switch
        ' changes.
        If script.MiniUnitInfoOn Then
            ' The box number minus 541 gives the column: box 547 reads column 6, and the same
            ' offset holds for every handler down to box 568 reading column 27. A box wired to the
            ' wrong column silently shows another cell's bars.
            Select Case script.FieldState(18, 6)
                ' Only these twelve state codes get bars; 0, 3, 6, 9, 12 to 15, anything above 19
                ' and any other value fall through, because there is no Case Else, and the tile
                ' stays undecorated.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    ' The background spans x = 1 to FieldSideLength - 2, leaving a one-pixel
                    ' margin on each side, and rows FieldSideLength - 8 to FieldSideLength - 6; it
                    ' sits only behind the energy bar, and the ammo row has no backing.
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy is read on a 0 to 200 scale: with FieldSideLength 40 the full width
                    ' is 38, so Energy 100 gives 100 / 200.0 * 38 = 19 pixels and Energy 200 fills
                    ' the background exactly. CInt is required under Option Strict On because the
                    ' product is a Double.
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 6) / 200.0 * (script.FieldSideLength - 2)), 3)
                    ' Ammo is read on a 0 to 8 scale and drawn one gap pixel below the energy row,
                    ' at rows FieldSideLength - 4 to FieldSideLength - 2. With a width of 38, Ammo
                    ' 3 gives 14.25, which CInt rounds to 14.
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 6) / 8.0 * (script.FieldSideLength - 2)), 3)
                    ' Draw order matters: maroon goes first so the lime bar paints over it and the
                    ' uncovered remainder reads as missing energy; swapping these two calls would
                    ' hide the energy bar.
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    ' Brushes members are shared stock brushes, so they are used directly and not
                    ' disposed here.
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField548_Paint(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.PaintEventArgs) _
                                         Handles PictureBoxField548.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(18, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy above 200 gives a lime bar wider than the maroon background, reaching
                    ' into the right margin and beyond; the value is not clamped before scaling.
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 7) / 200.0 * (script.FieldSideLength - 2)), 3)
                    ' CInt rounds halves to the even integer: with FieldSideLength 38 the width is
                    ' 36, so Ammo 1 gives 4.5 and rounds to 4, while Ammo 3 gives 13.5 and rounds
                    ' to 14.
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 7) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField549_Paint(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.PaintEventArgs) _
                                         Handles PictureBoxField549.Paint
        If script.MiniUnitInfoOn Then
            ' FieldState, Energy and Ammo are all indexed as (row, column), so the state check and
            ' both bar values refer to the same cell (18, 8).
            Select Case script.FieldState(18, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' At FieldSideLength 48 the full width is 46, so Energy 150 gives 150 / 200.0
                    ' * 46 = 34.5, and CInt rounds that half to the even value 34.
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 8) / 200.0 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 8) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField550_Paint(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.PaintEventArgs) _
                                         Handles PictureBoxField550.Paint
        If script.MiniUnitInfoOn Then
            ' The handlers differ only in the box they handle and the column they pass, so a
            ' change to the state list has to be repeated in all 22 Case lines of this file to
            ' keep the columns consistent.
            Select Case script.FieldState(18, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 9) / 200.0 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 0 gives a zero-width rectangle, so no yellow appears and the ammo row
                    ' stays blank, since nothing is drawn behind it.
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 9) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField551_Paint(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.PaintEventArgs) _
                                         Handles PictureBoxField551.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(18, 10)
                ' The codes come in pairs separated by a skipped value (1 and 2, 4 and 5, 7 and 8,
                ' 10 and 11), followed by the run 16 to 19; a new code that is to show bars must
                ' be added to this list.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    ' The strip's position is computed from FieldSideLength rather than from the
                    ' PictureBox's own size, so the bars sit at the bottom edge only when the box
                    ' is FieldSideLength pixels tall.
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 10) / 200.0 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 10) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField552_Paint(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.PaintEventArgs) _
                                         Handles PictureBoxField552.Paint
        ' MiniUnitInfoOn is read on every paint, so turning it on or off takes effect the next
        ' time each box repaints.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(18, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 0 gives width 0 and leaves the whole maroon background visible, which
                    ' is how an empty energy reading appears.
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 11) / 200.0 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 11) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField553_Paint(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.PaintEventArgs) _
                                         Handles PictureBoxField553.Paint
        If script.MiniUnitInfoOn Then
            ' The fixed indices need script's arrays to reach index 18 in the first dimension and,
            ' across this file, 27 in the second; an index beyond their bounds would throw inside
            ' Paint.
            Select Case script.FieldState(18, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The division happens before the multiply: at width 38, Energy 30 gives 0.15
                    ' * 38 = 5.7, which rounds to 6 pixels.
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 12) / 200.0 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 12) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField554_Paint(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.PaintEventArgs) _
                                         Handles PictureBoxField554.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(18, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' Rectangle is a value type, so these locals are fresh on each paint and
                    ' nothing carries over between calls.
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 13) / 200.0 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 8 fills the full FieldSideLength - 2 width, the same extent as the
                    ' energy background, so both bars line up at their right ends when full.
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 13) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField555_Paint(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.PaintEventArgs) _
                                         Handles PictureBoxField555.Paint
        If script.MiniUnitInfoOn Then
            ' When the cell changes to a code outside the list, bars drawn earlier vanish on the
            ' next repaint, because each paint starts from the control's own drawing and this
            ' handler adds nothing.
            Select Case script.FieldState(18, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Small tiles coarsen the bars: at FieldSideLength 20 the full width is 18, so
                    ' each step of about 11 energy units adds one pixel.
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 14) / 200.0 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 14) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField556_Paint(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.PaintEventArgs) _
                                         Handles PictureBoxField556.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(18, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' All three rectangles are built before any drawing, so every fill uses
                    ' FieldSideLength as read during this one paint.
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 15) / 200.0 * (script.FieldSideLength - 2)), 3)
                    ' Each ammo unit is worth one eighth of the width: at width 40 that is 5
                    ' pixels, so Ammo 6 gives exactly 30.
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 15) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField557_Paint(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.PaintEventArgs) _
                                         Handles PictureBoxField557.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(18, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Lime covers maroon in the same rows, so the visible maroon length is the
                    ' background width minus the energy width: at width 38 and Energy 160 that is
                    ' 30 lime pixels and 8 maroon.
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 16) / 200.0 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 16) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    ' Yellow is drawn last and in rows of its own, so it never covers the energy
                    ' bar.
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField558_Paint(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.PaintEventArgs) _
                                         Handles PictureBoxField558.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(18, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 1 at width 38 gives 0.19, which CInt rounds to 0, so very low energy
                    ' can show no lime at all.
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 17) / 200.0 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 7 at width 38 gives 33.25, rounded to 33, leaving five uncovered pixels
                    ' before the right margin.
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 17) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField559_Paint(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.PaintEventArgs) _
                                         Handles PictureBoxField559.Paint
        ' Because the switch is tested before the cell is read, turning it off hides the bars on
        ' every box whatever their FieldState.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(18, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    ' The energy row ends just above the unused row FieldSideLength - 5 and the
                    ' ammo row starts just below it, so the two bars stay visually apart.
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 18) / 200.0 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 18) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField560_Paint(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.PaintEventArgs) _
                                         Handles PictureBoxField560.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(18, 19)
                ' A listed code with no energy and no ammo still gets the full maroon background,
                ' which sets it apart from a tile with an unlisted code.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 19) / 200.0 * (script.FieldSideLength - 2)), 3)
                    ' The ammo bar ends at row FieldSideLength - 2, so the bottom row
                    ' FieldSideLength - 1 is never painted by this handler.
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 19) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField561_Paint(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.PaintEventArgs) _
                                         Handles PictureBoxField561.Paint
        If script.MiniUnitInfoOn Then
            ' The height 3 and the offset 8 are shared by rectBack and rectEnergy, which occupy
            ' one row, so any change to the bar geometry has to keep the two in step.
            Select Case script.FieldState(18, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' At width 46, Energy 75 gives 17.25, which rounds to 17 out of the 46-pixel
                    ' background.
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 20) / 200.0 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 20) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField562_Paint(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.PaintEventArgs) _
                                         Handles PictureBoxField562.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(18, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Since the scale factor is FieldSideLength - 2, resizing tiles keeps the
                    ' proportions: Energy 100 always covers half the background, within one pixel
                    ' of rounding.
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 21) / 200.0 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 21) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField563_Paint(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.PaintEventArgs) _
                                         Handles PictureBoxField563.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(18, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 22) / 200.0 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 4 is exactly half: at width 38 it gives 19 pixels, matching the width
                    ' of Energy 100 on the row above.
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 22) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField564_Paint(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.PaintEventArgs) _
                                         Handles PictureBoxField564.Paint
        If script.MiniUnitInfoOn Then
            ' State is read through script on every paint and nothing is written back, so the
            ' handler can run any number of times without side effects.
            Select Case script.FieldState(18, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 23) / 200.0 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 23) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField565_Paint(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.PaintEventArgs) _
                                         Handles PictureBoxField565.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(18, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 199 at width 38 gives 37.81, which rounds to 38, so energy just below
                    ' the maximum can already look full.
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 24) / 200.0 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 24) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField566_Paint(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.PaintEventArgs) _
                                         Handles PictureBoxField566.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(18, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 25) / 200.0 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 1 at width 38 gives 4.75, which rounds to 5 pixels.
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 25) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField567_Paint(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.PaintEventArgs) _
                                         Handles PictureBoxField567.Paint
        If script.MiniUnitInfoOn Then
            ' Column 26 is the second-to-last column drawn by this file; box 568 below handles
            ' column 27.
            Select Case script.FieldState(18, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 26) / 200.0 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 26) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField568_Paint(ByVal sender As Object, _
                                         ByVal e As System.Windows.Forms.PaintEventArgs) _
                                         Handles PictureBoxField568.Paint
        If script.MiniUnitInfoOn Then
            ' Box 568 is the last handler here and reads column 27, closing the range that starts
            ' at column 6 with box 547.
            Select Case script.FieldState(18, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectAmmo, rectEnergy As Rectangle
                    Dim rectBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectEnergy = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 27) / 200.0 * (script.FieldSideLength - 2)), 3)
                    rectAmmo = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 27) / 8.0 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
                    ' The yellow fill completes the overlay; the Graphics object belongs to the
                    ' event arguments and is not disposed here.
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

End Class
