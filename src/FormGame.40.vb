' Draws small health and ammo bars on top of board cells, with one Paint handler per PictureBox
' for the cells from (10, 26) through (11, 17). Each handler only reads shared game state from
' script: the MiniUnitInfoOn switch, the cell's FieldState, its Energy and Ammo, and
' FieldSideLength. None of the handlers writes to that state, so they need no call order among
' themselves and each runs whenever its own control repaints. Within a handler the steps are
' fixed: check the switch, check that the cell holds one of the twelve listed unit kinds, build
' three rectangles, then fill the background before the health bar.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form


#Region " Controls "

#Region " Files "

    ''' <summary>
    ''' Paints the small health and ammo bars over the cell for board position (10, 26). For every
    ''' handler here, the control number minus one equals the first index times 30 plus the second:
    ''' 10 * 30 + 26 + 1 = 327. The coordinates are relative to this control's own surface, so the
    ''' bars land inside the cell wherever it sits on the form.
    ''' </summary>
    Private Sub PictureBoxField327_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField327.Paint
        ' With the option off nothing extra is drawn, and the cell shows only its normal image.
        If script.MiniUnitInfoOn Then

            ' Values are read at paint time, so a change to energy or ammo appears only once this
            ' control repaints.
            Select Case script.FieldState(10, 26)
                ' Only these unit kinds get bars. Any other field state, including an empty cell,
                ' falls through and draws nothing.
                Case eUnit.BlueAttacker, eUnit.BlueDefender, eUnit.BlueAttackerOnBase, _
                     eUnit.BlueDefenderOnBase, eUnit.RedAttacker, eUnit.RedDefender, _
                     eUnit.RedAttackerOnBase, eUnit.RedDefenderOnBase, eUnit.BlueTransporter, _
                     eUnit.BlueTransporterOnBase, eUnit.RedTransporter, eUnit.RedTransporterOnBase
                    'Miniunit infobars
                    Dim MiniHealthBackground As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Health scales energy against 200 across side - 2 pixels. That is the width
                    ' of the maroon background, which starts at x 1 to leave a one-pixel margin on
                    ' each side. With a side of 50, energy 100 gives 100 / 200 * 48 = 24 pixels,
                    ' and 200 fills the background exactly. The / operator yields a Double, which
                    ' is rounded to the nearest Integer, ties to even, when passed as the width.
                    Dim MiniHealth As New Rectangle(1, script.FieldSideLength - 8, script.Energy(10, 26) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo scales against 8 over the same width, so a side of 50 and ammo 3 give 3
                    ' / 8 * 48 = 18 pixels. Health covers rows side - 8 to side - 6 and ammo
                    ' covers side - 4 to side - 2. That leaves one empty row between the bars and
                    ' the bottom row of the cell clear. Zero ammo gives a zero-width rectangle,
                    ' which fills nothing.
                    Dim MiniAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(10, 26) / 8 * (script.FieldSideLength - 2), 3)

                    ' The background must be filled before the health bar, because the reverse
                    ' order would paint maroon over the green. The ammo bar has no background, so
                    ' a low count shows only a shorter yellow strip. The Brushes members are
                    ' shared system brushes and are not disposed here.
                    e.Graphics.FillRectangle(Brushes.Maroon, MiniHealthBackground)
                    ' The lime bar has the same x, y and height as the maroon background, so it
                    ' covers the background from the left and the maroon that remains shows the
                    ' missing share. With a side of 50 and energy 150, lime takes 150 / 200 * 48 =
                    ' 36 pixels and 12 pixels of maroon remain.
                    e.Graphics.FillRectangle(Brushes.Lime, MiniHealth)
                    ' The yellow bar sits on rows below the health rows and never overlaps them,
                    ' so filling it before or after the lime bar gives the same result.
                    e.Graphics.FillRectangle(Brushes.Yellow, MiniAmmo)
            End Select

        End If

    End Sub
    ''' <summary>
    ''' Same bars as PictureBoxField327, for position (10, 27): 10 * 30 + 27 + 1 = 328.
    ''' </summary>
    Private Sub PictureBoxField328_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField328.Paint
        ' The switch is read on every paint, so turning it on or off changes this cell only after
        ' the control repaints, for example after Invalidate.
        If script.MiniUnitInfoOn Then

            ' The control number gives back the index pair by integer division and remainder by
            ' 30: (328 - 1) \ 30 = 10 and (328 - 1) Mod 30 = 27.
            Select Case script.FieldState(10, 27)
                ' The twelve listed states are blue and red, each as attacker, defender and
                ' transporter, each both off and on a base, so a unit standing on a base still
                ' gets its bars.
                Case eUnit.BlueAttacker, eUnit.BlueDefender, eUnit.BlueAttackerOnBase, _
                     eUnit.BlueDefenderOnBase, eUnit.RedAttacker, eUnit.RedDefender, _
                     eUnit.RedAttackerOnBase, eUnit.RedDefenderOnBase, eUnit.BlueTransporter, _
                     eUnit.BlueTransporterOnBase, eUnit.RedTransporter, eUnit.RedTransporterOnBase
                    'Miniunit infobars
                    Dim MiniHealthBackground As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 50 and energy 50, the width is 50 / 200 * 48 = 12 pixels, a
                    ' quarter of the background.
                    Dim MiniHealth As New Rectangle(1, script.FieldSideLength - 8, script.Energy(10, 27) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 8 with a side of 50 gives 8 / 8 * 48 = 48 pixels, the same width as the
                    ' health background, so a full load spans the whole bar area.
                    Dim MiniAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(10, 27) / 8 * (script.FieldSideLength - 2), 3)

                    ' The maroon background is three pixels tall like both bars and is always
                    ' filled at full width whatever the energy, so it marks where a full health
                    ' bar would end.
                    e.Graphics.FillRectangle(Brushes.Maroon, MiniHealthBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, MiniHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, MiniAmmo)
            End Select

        End If

    End Sub
    ''' <summary>
    ''' Same bars as PictureBoxField327, for position (10, 28): 10 * 30 + 28 + 1 = 329.
    ''' </summary>
    Private Sub PictureBoxField329_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField329.Paint
        ' MiniUnitInfoOn applies to every cell, but each cell checks it in its own handler, so
        ' bars across the board appear or vanish only as each cell repaints.
        If script.MiniUnitInfoOn Then

            ' Select Case evaluates FieldState(10, 28) a single time and tests that one value
            ' against each listed state, so the array is read once per paint.
            Select Case script.FieldState(10, 28)
                Case eUnit.BlueAttacker, eUnit.BlueDefender, eUnit.BlueAttackerOnBase, _
                     eUnit.BlueDefenderOnBase, eUnit.RedAttacker, eUnit.RedDefender, _
                     eUnit.RedAttackerOnBase, eUnit.RedDefenderOnBase, eUnit.BlueTransporter, _
                     eUnit.BlueTransporterOnBase, eUnit.RedTransporter, eUnit.RedTransporterOnBase
                    'Miniunit infobars
                    Dim MiniHealthBackground As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Rounding can split a half pixel. With a side of 44 and energy 50, 50 / 200 *
                    ' 42 = 10.5, which rounds to the even 10, while energy 150 gives 31.5, which
                    ' rounds to 32.
                    Dim MiniHealth As New Rectangle(1, script.FieldSideLength - 8, script.Energy(10, 28) / 200 * (script.FieldSideLength - 2), 3)
                    ' With a side of 46 and ammo 1, 1 / 8 * 44 = 5.5 rounds to 6, while ammo 3
                    ' gives 16.5, which rounds down to 16.
                    Dim MiniAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(10, 28) / 8 * (script.FieldSideLength - 2), 3)

                    ' The Graphics object belongs to the paint event that supplied it; the handler
                    ' only draws on it and leaves its lifetime to that event.
                    e.Graphics.FillRectangle(Brushes.Maroon, MiniHealthBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, MiniHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, MiniAmmo)
            End Select

        End If

    End Sub
    ''' <summary>
    ''' Same bars as PictureBoxField327, for position (10, 29): 10 * 30 + 29 + 1 = 330. This is the
    ''' highest second index shown for the first index 10.
    ''' </summary>
    Private Sub PictureBoxField330_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField330.Paint
        ' Nothing is cached between paints: the switch, the state and the values are all fetched
        ' fresh each time this handler runs.
        If script.MiniUnitInfoOn Then

            ' After (10, 29) the next control, 331, reads (11, 0), so the first index grows by one
            ' each time the second index passes 29.
            Select Case script.FieldState(10, 29)
                Case eUnit.BlueAttacker, eUnit.BlueDefender, eUnit.BlueAttackerOnBase, _
                     eUnit.BlueDefenderOnBase, eUnit.RedAttacker, eUnit.RedDefender, _
                     eUnit.RedAttackerOnBase, eUnit.RedDefenderOnBase, eUnit.BlueTransporter, _
                     eUnit.BlueTransporterOnBase, eUnit.RedTransporter, eUnit.RedTransporterOnBase
                    'Miniunit infobars
                    Dim MiniHealthBackground As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 40 the usable width is 38, and energy 100 gives 100 / 200 *
                    ' 38 = 19 pixels.
                    Dim MiniHealth As New Rectangle(1, script.FieldSideLength - 8, script.Energy(10, 29) / 200 * (script.FieldSideLength - 2), 3)
                    ' With a side of 40 and ammo 4, 4 / 8 * 38 = 19 pixels, so half a load and
                    ' half the energy scale give bars of equal length.
                    Dim MiniAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(10, 29) / 8 * (script.FieldSideLength - 2), 3)

                    ' These fills land on top of the image the PictureBox has already drawn for
                    ' the cell, because the Paint event is raised after the control's own
                    ' painting.
                    e.Graphics.FillRectangle(Brushes.Maroon, MiniHealthBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, MiniHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, MiniAmmo)
            End Select

        End If
    End Sub
    ''' <summary>
    ''' Same bars as PictureBoxField327, for position (11, 0). The second index wraps to 0 after 29:
    ''' 11 * 30 + 0 + 1 = 331.
    ''' </summary>
    Private Sub PictureBoxField331_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField331.Paint
        If script.MiniUnitInfoOn Then

            ' Working back from the control number, (331 - 1) \ 30 = 11 and (331 - 1) Mod 30 = 0,
            ' which matches the pair read here and in the two rectangle lines below.
            Select Case script.FieldState(11, 0)
                Case eUnit.BlueAttacker, eUnit.BlueDefender, eUnit.BlueAttackerOnBase, _
                     eUnit.BlueDefenderOnBase, eUnit.RedAttacker, eUnit.RedDefender, _
                     eUnit.RedAttackerOnBase, eUnit.RedDefenderOnBase, eUnit.BlueTransporter, _
                     eUnit.BlueTransporterOnBase, eUnit.RedTransporter, eUnit.RedTransporterOnBase
                    'Miniunit infobars
                    Dim MiniHealthBackground As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 0 gives a green bar of width 0, so only the full maroon background
                    ' shows.
                    Dim MiniHealth As New Rectangle(1, script.FieldSideLength - 8, script.Energy(11, 0) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 2 with a side of 50 gives 2 / 8 * 48 = 12 pixels; at that side each
                    ' round adds 6 pixels.
                    Dim MiniAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(11, 0) / 8 * (script.FieldSideLength - 2), 3)

                    ' The maroon strip runs from x 1 to x side - 2, so column 0 and column side -
                    ' 1 stay uncovered at the two edges of the cell.
                    e.Graphics.FillRectangle(Brushes.Maroon, MiniHealthBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, MiniHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, MiniAmmo)
            End Select

        End If
    End Sub
    ''' <summary>
    ''' Same bars as PictureBoxField327, for position (11, 1): 11 * 30 + 1 + 1 = 332.
    ''' </summary>
    Private Sub PictureBoxField332_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField332.Paint
        ' When the switch is off the handler leaves before reading FieldState, Energy or Ammo, so
        ' a disabled option costs only this one check per paint.
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(11, 1)
                Case eUnit.BlueAttacker, eUnit.BlueDefender, eUnit.BlueAttackerOnBase, _
                     eUnit.BlueDefenderOnBase, eUnit.RedAttacker, eUnit.RedDefender, _
                     eUnit.RedAttackerOnBase, eUnit.RedDefenderOnBase, eUnit.BlueTransporter, _
                     eUnit.BlueTransporterOnBase, eUnit.RedTransporter, eUnit.RedTransporterOnBase
                    'Miniunit infobars
                    Dim MiniHealthBackground As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 200 with a side of 60 gives 200 / 200 * 58 = 58 pixels, exactly the
                    ' background width, so no maroon stays visible.
                    Dim MiniHealth As New Rectangle(1, script.FieldSideLength - 8, script.Energy(11, 1) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 6 with a side of 60 gives 6 / 8 * 58 = 43.5, which rounds to the even
                    ' 44.
                    Dim MiniAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(11, 1) / 8 * (script.FieldSideLength - 2), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, MiniHealthBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, MiniHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, MiniAmmo)
            End Select

        End If
    End Sub
    ''' <summary>
    ''' Same bars as PictureBoxField327, for position (11, 2): 11 * 30 + 2 + 1 = 333.
    ''' </summary>
    Private Sub PictureBoxField333_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField333.Paint
        ' The handler returns nothing and changes no state; its only effect is what it draws on
        ' e.Graphics.
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(11, 2)
                Case eUnit.BlueAttacker, eUnit.BlueDefender, eUnit.BlueAttackerOnBase, _
                     eUnit.BlueDefenderOnBase, eUnit.RedAttacker, eUnit.RedDefender, _
                     eUnit.RedAttackerOnBase, eUnit.RedDefenderOnBase, eUnit.BlueTransporter, _
                     eUnit.BlueTransporterOnBase, eUnit.RedTransporter, eUnit.RedTransporterOnBase
                    'Miniunit infobars
                    Dim MiniHealthBackground As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 50, energy 125 gives 125 / 200 * 48 = 30 pixels.
                    Dim MiniHealth As New Rectangle(1, script.FieldSideLength - 8, script.Energy(11, 2) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 5 at the same side gives 5 / 8 * 48 = 30 pixels, so both bars then
                    ' cover x 1 to x 30 and end in line.
                    Dim MiniAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(11, 2) / 8 * (script.FieldSideLength - 2), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, MiniHealthBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, MiniHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, MiniAmmo)
            End Select

        End If
    End Sub
    ''' <summary>
    ''' Same bars as PictureBoxField327, for position (11, 3): 11 * 30 + 3 + 1 = 334.
    ''' </summary>
    Private Sub PictureBoxField334_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField334.Paint
        ' The sender argument is not used; the handler knows its cell only through the indices
        ' written into its body.
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(11, 3)
                Case eUnit.BlueAttacker, eUnit.BlueDefender, eUnit.BlueAttackerOnBase, _
                     eUnit.BlueDefenderOnBase, eUnit.RedAttacker, eUnit.RedDefender, _
                     eUnit.RedAttackerOnBase, eUnit.RedDefenderOnBase, eUnit.BlueTransporter, _
                     eUnit.BlueTransporterOnBase, eUnit.RedTransporter, eUnit.RedTransporterOnBase
                    'Miniunit infobars
                    Dim MiniHealthBackground As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 50, energy 10 gives 10 / 200 * 48 = 2.4, which rounds to 2
                    ' pixels.
                    Dim MiniHealth As New Rectangle(1, script.FieldSideLength - 8, script.Energy(11, 3) / 200 * (script.FieldSideLength - 2), 3)
                    ' At a side of 50 every round is worth 48 / 8 = 6 pixels, so ammo 1 draws 6
                    ' and ammo 7 draws 42.
                    Dim MiniAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(11, 3) / 8 * (script.FieldSideLength - 2), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, MiniHealthBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, MiniHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, MiniAmmo)
            End Select

        End If
    End Sub
    ''' <summary>
    ''' Same bars as PictureBoxField327, for position (11, 4): 11 * 30 + 4 + 1 = 335.
    ''' </summary>
    Private Sub PictureBoxField335_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField335.Paint
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(11, 4)
                Case eUnit.BlueAttacker, eUnit.BlueDefender, eUnit.BlueAttackerOnBase, _
                     eUnit.BlueDefenderOnBase, eUnit.RedAttacker, eUnit.RedDefender, _
                     eUnit.RedAttackerOnBase, eUnit.RedDefenderOnBase, eUnit.BlueTransporter, _
                     eUnit.BlueTransporterOnBase, eUnit.RedTransporter, eUnit.RedTransporterOnBase
                    'Miniunit infobars
                    Dim MiniHealthBackground As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Small energies can round away: at a side of 50, energy 2 gives 0.48 and
                    ' rounds to 0, so no green shows, while energy 3 gives 0.72 and rounds to 1.
                    Dim MiniHealth As New Rectangle(1, script.FieldSideLength - 8, script.Energy(11, 4) / 200 * (script.FieldSideLength - 2), 3)
                    ' With a side of 10 the usable width is 8, so each round of ammo is one pixel:
                    ' ammo 1 gives 1 / 8 * 8 = 1.
                    Dim MiniAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(11, 4) / 8 * (script.FieldSideLength - 2), 3)

                    ' FillRectangle fills the rectangle's area, so a width w starting at x 1
                    ' covers the pixels from x 1 to x w.
                    e.Graphics.FillRectangle(Brushes.Maroon, MiniHealthBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, MiniHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, MiniAmmo)
            End Select

        End If
    End Sub
    ''' <summary>
    ''' Same bars as PictureBoxField327, for position (11, 5): 11 * 30 + 5 + 1 = 336.
    ''' </summary>
    Private Sub PictureBoxField336_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField336.Paint
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(11, 5)
                Case eUnit.BlueAttacker, eUnit.BlueDefender, eUnit.BlueAttackerOnBase, _
                     eUnit.BlueDefenderOnBase, eUnit.RedAttacker, eUnit.RedDefender, _
                     eUnit.RedAttackerOnBase, eUnit.RedDefenderOnBase, eUnit.BlueTransporter, _
                     eUnit.BlueTransporterOnBase, eUnit.RedTransporter, eUnit.RedTransporterOnBase
                    'Miniunit infobars
                    Dim MiniHealthBackground As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Rows are counted up from the bottom edge. With a side of 50 the health bar
                    ' fills rows 42 to 44 and the ammo bar rows 46 to 48, leaving rows 45 and 49
                    ' empty.
                    Dim MiniHealth As New Rectangle(1, script.FieldSideLength - 8, script.Energy(11, 5) / 200 * (script.FieldSideLength - 2), 3)
                    ' The y values stay at or above 0 only while FieldSideLength is at least 8; at
                    ' 8 the health bar starts on the top row of the cell.
                    Dim MiniAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(11, 5) / 8 * (script.FieldSideLength - 2), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, MiniHealthBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, MiniHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, MiniAmmo)
            End Select

        End If
    End Sub
    ''' <summary>
    ''' Same bars as PictureBoxField327, for position (11, 6): 11 * 30 + 6 + 1 = 337.
    ''' </summary>
    Private Sub PictureBoxField337_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField337.Paint
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(11, 6)
                ' Transporters are listed beside attackers and defenders, and all three kinds get
                ' identical bars, because nothing below changes the scales by kind.
                Case eUnit.BlueAttacker, eUnit.BlueDefender, eUnit.BlueAttackerOnBase, _
                     eUnit.BlueDefenderOnBase, eUnit.RedAttacker, eUnit.RedDefender, _
                     eUnit.RedAttackerOnBase, eUnit.RedDefenderOnBase, eUnit.BlueTransporter, _
                     eUnit.BlueTransporterOnBase, eUnit.RedTransporter, eUnit.RedTransporterOnBase
                    'Miniunit infobars
                    Dim MiniHealthBackground As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 30 the usable width is 28, and energy 100 gives 100 / 200 *
                    ' 28 = 14 pixels.
                    Dim MiniHealth As New Rectangle(1, script.FieldSideLength - 8, script.Energy(11, 6) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 3 at a side of 30 gives 3 / 8 * 28 = 10.5, which rounds to the even 10.
                    Dim MiniAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(11, 6) / 8 * (script.FieldSideLength - 2), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, MiniHealthBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, MiniHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, MiniAmmo)
            End Select

        End If
    End Sub
    ''' <summary>
    ''' Same bars as PictureBoxField327, for position (11, 7): 11 * 30 + 7 + 1 = 338.
    ''' </summary>
    Private Sub PictureBoxField338_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField338.Paint
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(11, 7)
                ' Blue and red units share the same 200 and 8 scales and the same colours, so the
                ' side a unit belongs to does not change its bars.
                Case eUnit.BlueAttacker, eUnit.BlueDefender, eUnit.BlueAttackerOnBase, _
                     eUnit.BlueDefenderOnBase, eUnit.RedAttacker, eUnit.RedDefender, _
                     eUnit.RedAttackerOnBase, eUnit.RedDefenderOnBase, eUnit.BlueTransporter, _
                     eUnit.BlueTransporterOnBase, eUnit.RedTransporter, eUnit.RedTransporterOnBase
                    'Miniunit infobars
                    Dim MiniHealthBackground As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 34, energy 80 gives 80 / 200 * 32 = 12.8, which rounds to 13.
                    Dim MiniHealth As New Rectangle(1, script.FieldSideLength - 8, script.Energy(11, 7) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 5 at a side of 34 gives 5 / 8 * 32 = 20 pixels.
                    Dim MiniAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(11, 7) / 8 * (script.FieldSideLength - 2), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, MiniHealthBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, MiniHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, MiniAmmo)
            End Select

        End If
    End Sub
    ''' <summary>
    ''' Same bars as PictureBoxField327, for position (11, 8): 11 * 30 + 8 + 1 = 339.
    ''' </summary>
    Private Sub PictureBoxField339_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField339.Paint
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(11, 8)
                Case eUnit.BlueAttacker, eUnit.BlueDefender, eUnit.BlueAttackerOnBase, _
                     eUnit.BlueDefenderOnBase, eUnit.RedAttacker, eUnit.RedDefender, _
                     eUnit.RedAttackerOnBase, eUnit.RedDefenderOnBase, eUnit.BlueTransporter, _
                     eUnit.BlueTransporterOnBase, eUnit.RedTransporter, eUnit.RedTransporterOnBase
                    'Miniunit infobars
                    Dim MiniHealthBackground As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 175 with a side of 50 gives 175 / 200 * 48 = 42 pixels, leaving 6
                    ' pixels of maroon at the right.
                    Dim MiniHealth As New Rectangle(1, script.FieldSideLength - 8, script.Energy(11, 8) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 4 with a side of 50 gives half the usable width, 4 / 8 * 48 = 24
                    ' pixels.
                    Dim MiniAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(11, 8) / 8 * (script.FieldSideLength - 2), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, MiniHealthBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, MiniHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, MiniAmmo)
            End Select

        End If
    End Sub
    ''' <summary>
    ''' Same bars as PictureBoxField327, for position (11, 9): 11 * 30 + 9 + 1 = 340.
    ''' </summary>
    Private Sub PictureBoxField340_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField340.Paint
        If script.MiniUnitInfoOn Then

            ' Reading back from the control number, (340 - 1) \ 30 = 11 and (340 - 1) Mod 30 = 9,
            ' the pair used here and in the rectangle lines below.
            Select Case script.FieldState(11, 9)
                Case eUnit.BlueAttacker, eUnit.BlueDefender, eUnit.BlueAttackerOnBase, _
                     eUnit.BlueDefenderOnBase, eUnit.RedAttacker, eUnit.RedDefender, _
                     eUnit.RedAttackerOnBase, eUnit.RedDefenderOnBase, eUnit.BlueTransporter, _
                     eUnit.BlueTransporterOnBase, eUnit.RedTransporter, eUnit.RedTransporterOnBase
                    'Miniunit infobars
                    Dim MiniHealthBackground As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 26 the usable width is 24, and energy 60 gives 60 / 200 * 24
                    ' = 7.2, which rounds to 7.
                    Dim MiniHealth As New Rectangle(1, script.FieldSideLength - 8, script.Energy(11, 9) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 3 at a side of 26 gives 3 / 8 * 24 = 9 pixels.
                    Dim MiniAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(11, 9) / 8 * (script.FieldSideLength - 2), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, MiniHealthBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, MiniHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, MiniAmmo)
            End Select

        End If
    End Sub
    ''' <summary>
    ''' Same bars as PictureBoxField327, for position (11, 10): 11 * 30 + 10 + 1 = 341.
    ''' </summary>
    Private Sub PictureBoxField341_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField341.Paint
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(11, 10)
                Case eUnit.BlueAttacker, eUnit.BlueDefender, eUnit.BlueAttackerOnBase, _
                     eUnit.BlueDefenderOnBase, eUnit.RedAttacker, eUnit.RedDefender, _
                     eUnit.RedAttackerOnBase, eUnit.RedDefenderOnBase, eUnit.BlueTransporter, _
                     eUnit.BlueTransporterOnBase, eUnit.RedTransporter, eUnit.RedTransporterOnBase
                    'Miniunit infobars
                    Dim MiniHealthBackground As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 40 with a side of 50 gives 40 / 200 * 48 = 9.6, which rounds to 10.
                    Dim MiniHealth As New Rectangle(1, script.FieldSideLength - 8, script.Energy(11, 10) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 2 with a side of 30 gives 2 / 8 * 28 = 7 pixels.
                    Dim MiniAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(11, 10) / 8 * (script.FieldSideLength - 2), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, MiniHealthBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, MiniHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, MiniAmmo)
            End Select

        End If
    End Sub
    ''' <summary>
    ''' Same bars as PictureBoxField327, for position (11, 11): 11 * 30 + 11 + 1 = 342.
    ''' </summary>
    Private Sub PictureBoxField342_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField342.Paint
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(11, 11)
                Case eUnit.BlueAttacker, eUnit.BlueDefender, eUnit.BlueAttackerOnBase, _
                     eUnit.BlueDefenderOnBase, eUnit.RedAttacker, eUnit.RedDefender, _
                     eUnit.RedAttackerOnBase, eUnit.RedDefenderOnBase, eUnit.BlueTransporter, _
                     eUnit.BlueTransporterOnBase, eUnit.RedTransporter, eUnit.RedTransporterOnBase
                    'Miniunit infobars
                    Dim MiniHealthBackground As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 40, energy 180 gives 180 / 200 * 38 = 34.2, which rounds to
                    ' 34.
                    Dim MiniHealth As New Rectangle(1, script.FieldSideLength - 8, script.Energy(11, 11) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 6 at a side of 40 gives 6 / 8 * 38 = 28.5, which rounds to the even 28.
                    Dim MiniAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(11, 11) / 8 * (script.FieldSideLength - 2), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, MiniHealthBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, MiniHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, MiniAmmo)
            End Select

        End If
    End Sub
    ''' <summary>
    ''' Same bars as PictureBoxField327, for position (11, 12): 11 * 30 + 12 + 1 = 343.
    ''' </summary>
    Private Sub PictureBoxField343_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField343.Paint
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(11, 12)
                Case eUnit.BlueAttacker, eUnit.BlueDefender, eUnit.BlueAttackerOnBase, _
                     eUnit.BlueDefenderOnBase, eUnit.RedAttacker, eUnit.RedDefender, _
                     eUnit.RedAttackerOnBase, eUnit.RedDefenderOnBase, eUnit.BlueTransporter, _
                     eUnit.BlueTransporterOnBase, eUnit.RedTransporter, eUnit.RedTransporterOnBase
                    'Miniunit infobars
                    Dim MiniHealthBackground As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 90 with a side of 50 gives 90 / 200 * 48 = 21.6, which rounds to 22.
                    Dim MiniHealth As New Rectangle(1, script.FieldSideLength - 8, script.Energy(11, 12) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 1 with a side of 34 gives 1 / 8 * 32 = 4 pixels.
                    Dim MiniAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(11, 12) / 8 * (script.FieldSideLength - 2), 3)

                    ' Rectangle is a structure, so the three values are built anew on each paint
                    ' and need no cleanup.
                    e.Graphics.FillRectangle(Brushes.Maroon, MiniHealthBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, MiniHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, MiniAmmo)
            End Select

        End If
    End Sub
    ''' <summary>
    ''' Same bars as PictureBoxField327, for position (11, 13): 11 * 30 + 13 + 1 = 344.
    ''' </summary>
    Private Sub PictureBoxField344_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField344.Paint
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(11, 13)
                Case eUnit.BlueAttacker, eUnit.BlueDefender, eUnit.BlueAttackerOnBase, _
                     eUnit.BlueDefenderOnBase, eUnit.RedAttacker, eUnit.RedDefender, _
                     eUnit.RedAttackerOnBase, eUnit.RedDefenderOnBase, eUnit.BlueTransporter, _
                     eUnit.BlueTransporterOnBase, eUnit.RedTransporter, eUnit.RedTransporterOnBase
                    'Miniunit infobars
                    Dim MiniHealthBackground As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 60, energy 20 gives 20 / 200 * 58 = 5.8, which rounds to 6.
                    Dim MiniHealth As New Rectangle(1, script.FieldSideLength - 8, script.Energy(11, 13) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 8 at a side of 60 gives the full 58 pixels, the same width as the
                    ' health background.
                    Dim MiniAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(11, 13) / 8 * (script.FieldSideLength - 2), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, MiniHealthBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, MiniHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, MiniAmmo)
            End Select

        End If
    End Sub
    ''' <summary>
    ''' Same bars as PictureBoxField327, for position (11, 14): 11 * 30 + 14 + 1 = 345.
    ''' </summary>
    Private Sub PictureBoxField345_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField345.Paint
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(11, 14)
                Case eUnit.BlueAttacker, eUnit.BlueDefender, eUnit.BlueAttackerOnBase, _
                     eUnit.BlueDefenderOnBase, eUnit.RedAttacker, eUnit.RedDefender, _
                     eUnit.RedAttackerOnBase, eUnit.RedDefenderOnBase, eUnit.BlueTransporter, _
                     eUnit.BlueTransporterOnBase, eUnit.RedTransporter, eUnit.RedTransporterOnBase
                    'Miniunit infobars
                    Dim MiniHealthBackground As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 44, energy 120 gives 120 / 200 * 42 = 25.2, which rounds to
                    ' 25.
                    Dim MiniHealth As New Rectangle(1, script.FieldSideLength - 8, script.Energy(11, 14) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 5 at a side of 44 gives 5 / 8 * 42 = 26.25, which rounds to 26.
                    Dim MiniAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(11, 14) / 8 * (script.FieldSideLength - 2), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, MiniHealthBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, MiniHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, MiniAmmo)
            End Select

        End If
    End Sub
    ''' <summary>
    ''' Same bars as PictureBoxField327, for position (11, 15): 11 * 30 + 15 + 1 = 346.
    ''' </summary>
    Private Sub PictureBoxField346_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField346.Paint
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(11, 15)
                Case eUnit.BlueAttacker, eUnit.BlueDefender, eUnit.BlueAttackerOnBase, _
                     eUnit.BlueDefenderOnBase, eUnit.RedAttacker, eUnit.RedDefender, _
                     eUnit.RedAttackerOnBase, eUnit.RedDefenderOnBase, eUnit.BlueTransporter, _
                     eUnit.BlueTransporterOnBase, eUnit.RedTransporter, eUnit.RedTransporterOnBase
                    'Miniunit infobars
                    Dim MiniHealthBackground As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 70 with a side of 50 gives 70 / 200 * 48 = 16.8, which rounds to 17.
                    Dim MiniHealth As New Rectangle(1, script.FieldSideLength - 8, script.Energy(11, 15) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 3 with a side of 60 gives 3 / 8 * 58 = 21.75, which rounds to 22.
                    Dim MiniAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(11, 15) / 8 * (script.FieldSideLength - 2), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, MiniHealthBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, MiniHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, MiniAmmo)
            End Select

        End If
    End Sub
    ''' <summary>
    ''' Same bars as PictureBoxField327, for position (11, 16): 11 * 30 + 16 + 1 = 347.
    ''' </summary>
    Private Sub PictureBoxField347_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField347.Paint
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(11, 16)
                Case eUnit.BlueAttacker, eUnit.BlueDefender, eUnit.BlueAttackerOnBase, _
                     eUnit.BlueDefenderOnBase, eUnit.RedAttacker, eUnit.RedDefender, _
                     eUnit.RedAttackerOnBase, eUnit.RedDefenderOnBase, eUnit.BlueTransporter, _
                     eUnit.BlueTransporterOnBase, eUnit.RedTransporter, eUnit.RedTransporterOnBase
                    'Miniunit infobars
                    Dim MiniHealthBackground As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 30, energy 30 gives 30 / 200 * 28 = 4.2, which rounds to 4.
                    Dim MiniHealth As New Rectangle(1, script.FieldSideLength - 8, script.Energy(11, 16) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 7 at a side of 30 gives 7 / 8 * 28 = 24.5, which rounds to the even 24.
                    Dim MiniAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(11, 16) / 8 * (script.FieldSideLength - 2), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, MiniHealthBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, MiniHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, MiniAmmo)
            End Select

        End If
    End Sub
    ''' <summary>
    ''' Same bars as PictureBoxField327, for position (11, 17): 11 * 30 + 17 + 1 = 348. The index
    ''' pair in FieldState, Energy and Ammo must all match within one method, or the bars would show
    ''' another cell's values.
    ''' </summary>
    Private Sub PictureBoxField348_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField348.Paint
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(11, 17)
                Case eUnit.BlueAttacker, eUnit.BlueDefender, eUnit.BlueAttackerOnBase, _
                     eUnit.BlueDefenderOnBase, eUnit.RedAttacker, eUnit.RedDefender, _
                     eUnit.RedAttackerOnBase, eUnit.RedDefenderOnBase, eUnit.BlueTransporter, _
                     eUnit.BlueTransporterOnBase, eUnit.RedTransporter, eUnit.RedTransporterOnBase
                    'Miniunit infobars
                    Dim MiniHealthBackground As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 160 with a side of 50 gives 160 / 200 * 48 = 38.4, which rounds to
                    ' 38.
                    Dim MiniHealth As New Rectangle(1, script.FieldSideLength - 8, script.Energy(11, 17) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 4 with a side of 60 gives 4 / 8 * 58 = 29 pixels, exactly half the
                    ' usable width.
                    Dim MiniAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(11, 17) / 8 * (script.FieldSideLength - 2), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, MiniHealthBackground)
                    e.Graphics.FillRectangle(Brushes.Lime, MiniHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, MiniAmmo)
            End Select

        End If
    End Sub

#End Region

#End Region

End Class
