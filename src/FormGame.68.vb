' Paints small status bars over map cells, with one Paint handler per PictureBox, for cells
' (31,12) through (32,3), which is 22 handlers in all. Each handler first reads the shared script
' object's MiniUnitInfoOn flag, then the FieldState entry for its own fixed cell. Only when that
' state is one of the twelve listed unit states does it also read Energy and Ammo for the same
' cell and draw three bars sized from script.FieldSideLength. The handlers share one layout and
' differ only in the index pair they pass. None of them stores anything or invalidates a control,
' so changes in script show up only on a repaint that something else triggers. Option Strict On
' makes implicit narrowing and late binding compile errors, and Option Explicit On requires every
' variable to be declared.
Option Strict On
Option Explicit On
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler is tied to one cell by the fixed indexes it passes to script. Across these
    ''' handlers the control number equals row * 30 + column + 1, so PictureBoxField943 reads
    ''' (31,12) and PictureBoxField961 reads (32,0). A copied handler with the wrong pair silently
    ''' shows another cell's unit, so the FieldState, Energy and Ammo indexes must all match.
    ''' </summary>
    Private Sub PictureBoxField943_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField943.Paint
        ' The bars are drawn on every Paint and never stored. Changing MiniUnitInfoOn therefore
        ' shows or hides them only when the control is next repainted. Paint is raised after the
        ' PictureBox has drawn its own image, so the bars lie on top of it.
        If script.MiniUnitInfoOn = true Then
            ' Select Case in Visual Basic never falls through, so the empty Case lines are a
            ' deliberate list and not missing code. Each listed state leaves the Select and goes
            ' on to draw the bars, and only Case Else exits. A state added to eFightState gets no
            ' bars until it is listed here and in every other handler below.
            Select Case script.FieldState(31,12)
                ' The first four cases are the blue combat states, both off and on a base, so a
                ' blue unit standing on its base keeps its bars.
                Case eFightState.BlueAttacker
                Case eFightState.BlueDefender
                Case eFightState.BlueAttackerOnBase
                Case eFightState.BlueDefenderOnBase

                ' The red group mirrors the blue one case for case, and both sides are drawn with
                ' the same colours, so the bars themselves carry no team information.
                Case eFightState.RedAttacker
                Case eFightState.RedDefender
                Case eFightState.RedAttackerOnBase
                Case eFightState.RedDefenderOnBase

                ' Transporters of both sides are listed as well, so they get the same energy and
                ' ammo bars as combat units, scaled by the same 200 and 8.
                Case eFightState.BlueTransporter
                Case eFightState.BlueTransporterOnBase
                Case eFightState.RedTransporter
                Case eFightState.RedTransporterOnBase
                ' Every unlisted state ends up here, and the cell keeps whatever the PictureBox
                ' itself drew.
                Case Else
                    Exit Sub
            End Select
            ' The background spans the full inner width, with one pixel left free at each side.
            ' The energy bar shares its top edge and height, so it overlays exactly these rows.
            ' With FieldSideLength 40, the energy rows are 32 to 34, row 35 is a gap, the ammo
            ' rows are 36 to 38, and row 39 stays empty.
            Dim RecArmor As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' The / operator returns a Double even for whole-number operands, so the fraction is
            ' not truncated to 0 before scaling. Under Option Strict, CInt is required for the
            ' narrowing to Integer, and it rounds half to even. With FieldSideLength 40 and Energy
            ' 150, the width is 150 / 200 * 38 = 28.5, drawn 28 pixels wide. At Energy 200 the bar
            ' exactly covers the background.
            Dim RecEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31,12) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo scales against 8 the way energy scales against 200. With FieldSideLength 40 and
            ' Ammo 5, the width is 5 / 8 * 38 = 23.75, rounded to 24 pixels, and Ammo 8 fills the
            ' full 38. This bar has no background of its own, so Ammo 0 gives a width of 0 and
            ' nothing shows on that row.
            Dim RecAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31,12) / 8 * (script.FieldSideLength - 2)), 3)
            ' The maroon bar must be filled before the lime one, because later fills paint over
            ' earlier ones. If the order were swapped, the background would hide the energy.
            e.Graphics.FillRectangle(Brushes.Maroon, RecArmor)
            ' Low energy can round to nothing. With FieldSideLength 40, Energy 2 gives 2 / 200 *
            ' 38 = 0.38, which rounds to 0, so only maroon shows, while Energy 3 gives 0.57 and a
            ' 1-pixel lime sliver.
            e.Graphics.FillRectangle(Brushes.Lime, RecEnergy)
            ' Brushes.Maroon, Brushes.Lime and Brushes.Yellow are shared system brushes and must
            ' not be disposed here.
            e.Graphics.FillRectangle(Brushes.Yellow, RecAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Same checks and drawing as PictureBoxField943_Paint, for cell (31,13).
    ''' </summary>
    Private Sub PictureBoxField944_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField944.Paint
        ' The flag is tested before FieldState, so while the mini info is off no per-cell value is
        ' read at all.
        If script.MiniUnitInfoOn = true Then
            ' The index pair agrees with the control number: 31 * 30 + 13 + 1 = 944.
            Select Case script.FieldState(31,13)
                Case eFightState.BlueAttacker
                Case eFightState.BlueDefender
                Case eFightState.BlueAttackerOnBase
                Case eFightState.BlueDefenderOnBase

                Case eFightState.RedAttacker
                Case eFightState.RedDefender
                Case eFightState.RedAttackerOnBase
                Case eFightState.RedDefenderOnBase

                Case eFightState.BlueTransporter
                Case eFightState.BlueTransporterOnBase
                Case eFightState.RedTransporter
                Case eFightState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim RecArmor As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 40, Energy 100 gives 100 / 200 * 38 = 19 pixels, exactly half
            ' of the 38-pixel background.
            Dim RecEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31,13) / 200 * (script.FieldSideLength - 2)), 3)
            ' With FieldSideLength 40, Ammo 4 gives 4 / 8 * 38 = 19 pixels, the same half width
            ' that Energy 100 reaches.
            Dim RecAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31,13) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, RecArmor)
            e.Graphics.FillRectangle(Brushes.Lime, RecEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, RecAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Same checks and drawing as PictureBoxField943_Paint, for cell (31,14).
    ''' </summary>
    Private Sub PictureBoxField945_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField945.Paint
        If script.MiniUnitInfoOn = true Then
            ' The pair must give 31 * 30 + 14 + 1 = 945. A copy that kept 13 here would show cell
            ' 944's unit in this box.
            Select Case script.FieldState(31,14)
                Case eFightState.BlueAttacker
                Case eFightState.BlueDefender
                Case eFightState.BlueAttackerOnBase
                Case eFightState.BlueDefenderOnBase

                Case eFightState.RedAttacker
                Case eFightState.RedDefender
                Case eFightState.RedAttackerOnBase
                Case eFightState.RedDefenderOnBase

                Case eFightState.BlueTransporter
                Case eFightState.BlueTransporterOnBase
                Case eFightState.RedTransporter
                Case eFightState.RedTransporterOnBase
                ' Case Else also catches any FieldState value that matches none of the twelve
                ' listed members, including a value that has no named member.
                Case Else
                    Exit Sub
            End Select
            Dim RecArmor As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Half-to-even rounding goes both ways. With FieldSideLength 40, Energy 50 gives 9.5
            ' and rounds up to 10, while Energy 150 gives 28.5 and rounds down to 28, each to its
            ' even neighbour.
            Dim RecEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31,14) / 200 * (script.FieldSideLength - 2)), 3)
            ' With FieldSideLength 20, the full width is 18, and Ammo 5 gives 5 / 8 * 18 = 11.25,
            ' drawn 11 pixels wide.
            Dim RecAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31,14) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, RecArmor)
            e.Graphics.FillRectangle(Brushes.Lime, RecEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, RecAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Same checks and drawing as PictureBoxField943_Paint, for cell (31,15).
    ''' </summary>
    Private Sub PictureBoxField946_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField946.Paint
        If script.MiniUnitInfoOn = true Then
            ' The pair must give 31 * 30 + 15 + 1 = 946.
            Select Case script.FieldState(31,15)
                Case eFightState.BlueAttacker
                Case eFightState.BlueDefender
                Case eFightState.BlueAttackerOnBase
                Case eFightState.BlueDefenderOnBase

                Case eFightState.RedAttacker
                Case eFightState.RedDefender
                Case eFightState.RedAttackerOnBase
                Case eFightState.RedDefenderOnBase

                Case eFightState.BlueTransporter
                Case eFightState.BlueTransporterOnBase
                Case eFightState.RedTransporter
                Case eFightState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' All rectangles are in the PictureBox's own client coordinates, because e.Graphics
            ' belongs to that control. The same numbers therefore work for every cell, wherever
            ' the box sits on the form.
            Dim RecArmor As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy above 200 makes the lime bar wider than the maroon one. With FieldSideLength
            ' 40, Energy 220 gives 41.8, rounded to 42, which reaches past the 40-pixel box, and
            ' drawing is clipped at the control's edge.
            Dim RecEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31,15) / 200 * (script.FieldSideLength - 2)), 3)
            Dim RecAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31,15) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, RecArmor)
            e.Graphics.FillRectangle(Brushes.Lime, RecEnergy)
            ' e.Graphics belongs to this Paint event and is valid only during the call, so it must
            ' not be kept for drawing later.
            e.Graphics.FillRectangle(Brushes.Yellow, RecAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Same checks and drawing as PictureBoxField943_Paint, for cell (31,16).
    ''' </summary>
    Private Sub PictureBoxField947_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField947.Paint
        If script.MiniUnitInfoOn = true Then
            ' The pair must give 31 * 30 + 16 + 1 = 947.
            Select Case script.FieldState(31,16)
                Case eFightState.BlueAttacker
                Case eFightState.BlueDefender
                Case eFightState.BlueAttackerOnBase
                Case eFightState.BlueDefenderOnBase

                Case eFightState.RedAttacker
                Case eFightState.RedDefender
                Case eFightState.RedAttackerOnBase
                Case eFightState.RedDefenderOnBase

                Case eFightState.BlueTransporter
                Case eFightState.BlueTransporterOnBase
                Case eFightState.RedTransporter
                Case eFightState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' FieldSideLength is read afresh for every rectangle on every paint, so a new side
            ' length resizes the bars on the next repaint with no other step.
            Dim RecArmor As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim RecEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31,16) / 200 * (script.FieldSideLength - 2)), 3)
            ' With FieldSideLength 50, the full width is 48, and Ammo 3 gives 3 / 8 * 48 = 18
            ' exactly, so no rounding happens.
            Dim RecAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31,16) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, RecArmor)
            e.Graphics.FillRectangle(Brushes.Lime, RecEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, RecAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Same checks and drawing as PictureBoxField943_Paint, for cell (31,17).
    ''' </summary>
    Private Sub PictureBoxField948_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField948.Paint
        If script.MiniUnitInfoOn = true Then
            ' The pair must give 31 * 30 + 17 + 1 = 948.
            Select Case script.FieldState(31,17)
                Case eFightState.BlueAttacker
                Case eFightState.BlueDefender
                Case eFightState.BlueAttackerOnBase
                Case eFightState.BlueDefenderOnBase

                Case eFightState.RedAttacker
                Case eFightState.RedDefender
                Case eFightState.RedAttackerOnBase
                Case eFightState.RedDefenderOnBase

                Case eFightState.BlueTransporter
                Case eFightState.BlueTransporterOnBase
                Case eFightState.RedTransporter
                Case eFightState.RedTransporterOnBase
                Case Else
                    ' Returning here comes before any rectangle is built, so Energy and Ammo are
                    ' read only for the twelve listed unit states.
                    Exit Sub
            End Select
            ' With FieldSideLength 30, the background is 28 pixels wide on rows 22 to 24, and the
            ' ammo bar sits on rows 26 to 28.
            Dim RecArmor As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 30 and Energy 150, the width is 150 / 200 * 28 = 21 pixels
            ' exactly.
            Dim RecEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31,17) / 200 * (script.FieldSideLength - 2)), 3)
            Dim RecAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31,17) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, RecArmor)
            e.Graphics.FillRectangle(Brushes.Lime, RecEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, RecAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Same checks and drawing as PictureBoxField943_Paint, for cell (31,18).
    ''' </summary>
    Private Sub PictureBoxField949_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField949.Paint
        If script.MiniUnitInfoOn = true Then
            ' The pair must give 31 * 30 + 18 + 1 = 949.
            Select Case script.FieldState(31,18)
                Case eFightState.BlueAttacker
                Case eFightState.BlueDefender
                Case eFightState.BlueAttackerOnBase
                Case eFightState.BlueDefenderOnBase

                Case eFightState.RedAttacker
                Case eFightState.RedDefender
                Case eFightState.RedAttackerOnBase
                Case eFightState.RedDefenderOnBase

                Case eFightState.BlueTransporter
                Case eFightState.BlueTransporterOnBase
                Case eFightState.RedTransporter
                Case eFightState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' The one-pixel gap between the bars comes from the height 3 together with the offsets
            ' 8 and 4. A height of 4 would make the two bars touch, and a larger height would let
            ' the later ammo fill cover the bottom row of the energy bar.
            Dim RecArmor As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim RecEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31,18) / 200 * (script.FieldSideLength - 2)), 3)
            ' With FieldSideLength 30, Ammo 7 gives 7 / 8 * 28 = 24.5, which rounds to the even
            ' 24.
            Dim RecAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31,18) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, RecArmor)
            e.Graphics.FillRectangle(Brushes.Lime, RecEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, RecAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Same checks and drawing as PictureBoxField943_Paint, for cell (31,19).
    ''' </summary>
    Private Sub PictureBoxField950_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField950.Paint
        If script.MiniUnitInfoOn = true Then
            ' The pair must give 31 * 30 + 19 + 1 = 950.
            Select Case script.FieldState(31,19)
                Case eFightState.BlueAttacker
                Case eFightState.BlueDefender
                Case eFightState.BlueAttackerOnBase
                Case eFightState.BlueDefenderOnBase

                Case eFightState.RedAttacker
                Case eFightState.RedDefender
                Case eFightState.RedAttackerOnBase
                Case eFightState.RedDefenderOnBase

                Case eFightState.BlueTransporter
                Case eFightState.BlueTransporterOnBase
                Case eFightState.RedTransporter
                Case eFightState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim RecArmor As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' CInt throws an OverflowException when the scaled Double lies outside the Integer
            ' range. An extreme Energy value would therefore raise an error inside Paint instead
            ' of drawing a bar.
            Dim RecEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31,19) / 200 * (script.FieldSideLength - 2)), 3)
            Dim RecAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31,19) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, RecArmor)
            e.Graphics.FillRectangle(Brushes.Lime, RecEnergy)
            ' The yellow fill shares no rows with the maroon or lime fills, so its place in the
            ' order of fills does not change the picture.
            e.Graphics.FillRectangle(Brushes.Yellow, RecAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Same checks and drawing as PictureBoxField943_Paint, for cell (31,20).
    ''' </summary>
    Private Sub PictureBoxField951_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField951.Paint
        If script.MiniUnitInfoOn = true Then
            ' The pair must give 31 * 30 + 20 + 1 = 951.
            Select Case script.FieldState(31,20)
                Case eFightState.BlueAttacker
                Case eFightState.BlueDefender
                Case eFightState.BlueAttackerOnBase
                Case eFightState.BlueDefenderOnBase

                Case eFightState.RedAttacker
                Case eFightState.RedDefender
                Case eFightState.RedAttackerOnBase
                Case eFightState.RedDefenderOnBase

                Case eFightState.BlueTransporter
                Case eFightState.BlueTransporterOnBase
                Case eFightState.RedTransporter
                Case eFightState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' FieldSideLength - 2 is both the background width and the full-scale width of both
            ' bars. That is why Energy 200 and Ammo 8 each end flush with the maroon's last
            ' column, at x = FieldSideLength - 2.
            Dim RecArmor As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim RecEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31,20) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo above 8 overshoots just as energy above 200 does. With FieldSideLength 40, Ammo
            ' 9 gives 42.75, which becomes 43 pixels and is clipped at the box edge.
            Dim RecAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31,20) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, RecArmor)
            e.Graphics.FillRectangle(Brushes.Lime, RecEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, RecAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Same checks and drawing as PictureBoxField943_Paint, for cell (31,21).
    ''' </summary>
    Private Sub PictureBoxField952_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField952.Paint
        If script.MiniUnitInfoOn = true Then
            ' The pair must give 31 * 30 + 21 + 1 = 952.
            Select Case script.FieldState(31,21)
                Case eFightState.BlueAttacker
                Case eFightState.BlueDefender
                Case eFightState.BlueAttackerOnBase
                Case eFightState.BlueDefenderOnBase

                Case eFightState.RedAttacker
                Case eFightState.RedDefender
                Case eFightState.RedAttackerOnBase
                Case eFightState.RedDefenderOnBase

                Case eFightState.BlueTransporter
                Case eFightState.BlueTransporterOnBase
                Case eFightState.RedTransporter
                Case eFightState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' Each handler rebuilds the same three rectangles on its own, so any change to the
            ' layout has to be made in every handler, or some cells will be drawn differently.
            Dim RecArmor As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 0 gives a width of 0, the lime fill adds nothing, and the whole maroon
            ' background stays visible as an empty bar.
            Dim RecEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31,21) / 200 * (script.FieldSideLength - 2)), 3)
            Dim RecAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31,21) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, RecArmor)
            e.Graphics.FillRectangle(Brushes.Lime, RecEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, RecAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Same checks and drawing as PictureBoxField943_Paint, for cell (31,22).
    ''' </summary>
    Private Sub PictureBoxField953_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField953.Paint
        If script.MiniUnitInfoOn = true Then
            ' The pair must give 31 * 30 + 22 + 1 = 953.
            Select Case script.FieldState(31,22)
                Case eFightState.BlueAttacker
                Case eFightState.BlueDefender
                Case eFightState.BlueAttackerOnBase
                Case eFightState.BlueDefenderOnBase

                Case eFightState.RedAttacker
                Case eFightState.RedDefender
                Case eFightState.RedAttackerOnBase
                Case eFightState.RedDefenderOnBase

                Case eFightState.BlueTransporter
                Case eFightState.BlueTransporterOnBase
                Case eFightState.RedTransporter
                Case eFightState.RedTransporterOnBase
                Case Else
                    ' An empty cell, or any other unlisted state, leaves here on every repaint
                    ' after a single FieldState lookup, and the fills below are skipped.
                    Exit Sub
            End Select
            Dim RecArmor As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 50 and Energy 150, the width is 150 / 200 * 48 = 36 pixels, on
            ' rows 42 to 44.
            Dim RecEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31,22) / 200 * (script.FieldSideLength - 2)), 3)
            ' With FieldSideLength 50 and Ammo 5, the width is 5 / 8 * 48 = 30 pixels, on rows 46
            ' to 48.
            Dim RecAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31,22) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, RecArmor)
            e.Graphics.FillRectangle(Brushes.Lime, RecEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, RecAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Same checks and drawing as PictureBoxField943_Paint, for cell (31,23).
    ''' </summary>
    Private Sub PictureBoxField954_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField954.Paint
        If script.MiniUnitInfoOn = true Then
            ' The pair must give 31 * 30 + 23 + 1 = 954.
            Select Case script.FieldState(31,23)
                Case eFightState.BlueAttacker
                Case eFightState.BlueDefender
                Case eFightState.BlueAttackerOnBase
                Case eFightState.BlueDefenderOnBase

                Case eFightState.RedAttacker
                Case eFightState.RedDefender
                Case eFightState.RedAttackerOnBase
                Case eFightState.RedDefenderOnBase

                Case eFightState.BlueTransporter
                Case eFightState.BlueTransporterOnBase
                Case eFightState.RedTransporter
                Case eFightState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' The maroon background always spans the full width, so the missing share of energy
            ' shows as maroon. With FieldSideLength 40 and Energy 150, pixels 1 to 28 are lime and
            ' 29 to 38 stay maroon.
            Dim RecArmor As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim RecEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31,23) / 200 * (script.FieldSideLength - 2)), 3)
            ' With FieldSideLength 40, Ammo 8 spans pixels 1 to 38, the same columns as the maroon
            ' background, so full ammo and full energy bars end at the same column.
            Dim RecAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31,23) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, RecArmor)
            e.Graphics.FillRectangle(Brushes.Lime, RecEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, RecAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Same checks and drawing as PictureBoxField943_Paint, for cell (31,24).
    ''' </summary>
    Private Sub PictureBoxField955_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField955.Paint
        If script.MiniUnitInfoOn = true Then
            ' The pair must give 31 * 30 + 24 + 1 = 955.
            Select Case script.FieldState(31,24)
                Case eFightState.BlueAttacker
                Case eFightState.BlueDefender
                Case eFightState.BlueAttackerOnBase
                Case eFightState.BlueDefenderOnBase

                Case eFightState.RedAttacker
                Case eFightState.RedDefender
                Case eFightState.RedAttackerOnBase
                Case eFightState.RedDefenderOnBase

                Case eFightState.BlueTransporter
                Case eFightState.BlueTransporterOnBase
                Case eFightState.RedTransporter
                Case eFightState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim RecArmor As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Near-full energy can look full. With FieldSideLength 40, Energy 199 gives 37.81,
            ' which rounds to 38, while Energy 197 gives 37.43, which rounds to 37.
            Dim RecEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31,24) / 200 * (script.FieldSideLength - 2)), 3)
            Dim RecAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31,24) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, RecArmor)
            e.Graphics.FillRectangle(Brushes.Lime, RecEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, RecAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Same checks and drawing as PictureBoxField943_Paint, for cell (31,25).
    ''' </summary>
    Private Sub PictureBoxField956_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField956.Paint
        If script.MiniUnitInfoOn = true Then
            ' The pair must give 31 * 30 + 25 + 1 = 956.
            Select Case script.FieldState(31,25)
                Case eFightState.BlueAttacker
                Case eFightState.BlueDefender
                Case eFightState.BlueAttackerOnBase
                Case eFightState.BlueDefenderOnBase

                Case eFightState.RedAttacker
                Case eFightState.RedDefender
                Case eFightState.RedAttackerOnBase
                Case eFightState.RedDefenderOnBase

                Case eFightState.BlueTransporter
                Case eFightState.BlueTransporterOnBase
                Case eFightState.RedTransporter
                Case eFightState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim RecArmor As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 40, one pixel of lime stands for about 200 / 38 = 5.26 energy,
            ' so Energy 10 gives 1.9, drawn 2 pixels wide.
            Dim RecEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31,25) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo steps are coarse. Each round is worth 38 / 8 = 4.75 pixels at FieldSideLength
            ' 40, so Ammo 0 to 8 give widths 0, 5, 10, 14, 19, 24, 28, 33 and 38.
            Dim RecAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31,25) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, RecArmor)
            e.Graphics.FillRectangle(Brushes.Lime, RecEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, RecAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Same checks and drawing as PictureBoxField943_Paint, for cell (31,26).
    ''' </summary>
    Private Sub PictureBoxField957_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField957.Paint
        If script.MiniUnitInfoOn = true Then
            ' The pair must give 31 * 30 + 26 + 1 = 957.
            Select Case script.FieldState(31,26)
                Case eFightState.BlueAttacker
                Case eFightState.BlueDefender
                Case eFightState.BlueAttackerOnBase
                Case eFightState.BlueDefenderOnBase

                Case eFightState.RedAttacker
                Case eFightState.RedDefender
                Case eFightState.RedAttackerOnBase
                Case eFightState.RedDefenderOnBase

                Case eFightState.BlueTransporter
                Case eFightState.BlueTransporterOnBase
                Case eFightState.RedTransporter
                Case eFightState.RedTransporterOnBase
                Case Else
                    ' Leaving here also skips all three fills, so the PictureBox image of an
                    ' unlisted cell is never covered by maroon.
                    Exit Sub
            End Select
            Dim RecArmor As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 20, the full width is 18, and Energy 150 gives 13.5, which
            ' rounds up to the even 14.
            Dim RecEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31,26) / 200 * (script.FieldSideLength - 2)), 3)
            Dim RecAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31,26) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, RecArmor)
            e.Graphics.FillRectangle(Brushes.Lime, RecEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, RecAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Same checks and drawing as PictureBoxField943_Paint, for cell (31,27).
    ''' </summary>
    Private Sub PictureBoxField958_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField958.Paint
        If script.MiniUnitInfoOn = true Then
            ' The pair must give 31 * 30 + 27 + 1 = 958.
            Select Case script.FieldState(31,27)
                Case eFightState.BlueAttacker
                Case eFightState.BlueDefender
                Case eFightState.BlueAttackerOnBase
                Case eFightState.BlueDefenderOnBase

                Case eFightState.RedAttacker
                Case eFightState.RedDefender
                Case eFightState.RedAttackerOnBase
                Case eFightState.RedDefenderOnBase

                Case eFightState.BlueTransporter
                Case eFightState.BlueTransporterOnBase
                Case eFightState.RedTransporter
                Case eFightState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim RecArmor As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Rounding breaks strict proportion between sizes. The same Energy 150 gives 14 pixels
            ' at FieldSideLength 20 (13.5 rounded up) but 28 at FieldSideLength 40 (28.5 rounded
            ' down), not twice 14.
            Dim RecEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31,27) / 200 * (script.FieldSideLength - 2)), 3)
            Dim RecAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31,27) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, RecArmor)
            e.Graphics.FillRectangle(Brushes.Lime, RecEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, RecAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Same checks and drawing as PictureBoxField943_Paint, for cell (31,28).
    ''' </summary>
    Private Sub PictureBoxField959_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField959.Paint
        If script.MiniUnitInfoOn = true Then
            ' The pair must give 31 * 30 + 28 + 1 = 959.
            Select Case script.FieldState(31,28)
                Case eFightState.BlueAttacker
                Case eFightState.BlueDefender
                Case eFightState.BlueAttackerOnBase
                Case eFightState.BlueDefenderOnBase

                Case eFightState.RedAttacker
                Case eFightState.RedDefender
                Case eFightState.RedAttackerOnBase
                Case eFightState.RedDefenderOnBase

                Case eFightState.BlueTransporter
                Case eFightState.BlueTransporterOnBase
                Case eFightState.RedTransporter
                Case eFightState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim RecArmor As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 40, Energy 75 gives 75 / 200 * 38 = 14.25, drawn 14 pixels
            ' wide.
            Dim RecEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31,28) / 200 * (script.FieldSideLength - 2)), 3)
            ' With FieldSideLength 20, Ammo 1 gives 1 / 8 * 18 = 2.25, drawn 2 pixels wide.
            Dim RecAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31,28) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, RecArmor)
            e.Graphics.FillRectangle(Brushes.Lime, RecEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, RecAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Same checks and drawing as PictureBoxField943_Paint, for cell (31,29), the last column read
    ''' in row 31.
    ''' </summary>
    Private Sub PictureBoxField960_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField960.Paint
        If script.MiniUnitInfoOn = true Then
            ' The pair gives 31 * 30 + 29 + 1 = 960. The next handler can only keep the formula by
            ' moving to row 32 and column 0.
            Select Case script.FieldState(31,29)
                Case eFightState.BlueAttacker
                Case eFightState.BlueDefender
                Case eFightState.BlueAttackerOnBase
                Case eFightState.BlueDefenderOnBase

                Case eFightState.RedAttacker
                Case eFightState.RedDefender
                Case eFightState.RedAttackerOnBase
                Case eFightState.RedDefenderOnBase

                Case eFightState.BlueTransporter
                Case eFightState.BlueTransporterOnBase
                Case eFightState.RedTransporter
                Case eFightState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' Rows above FieldSideLength - 8 are never filled. With FieldSideLength 40, the unit
            ' picture in rows 0 to 31 stays uncovered.
            Dim RecArmor As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim RecEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(31,29) / 200 * (script.FieldSideLength - 2)), 3)
            Dim RecAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(31,29) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, RecArmor)
            e.Graphics.FillRectangle(Brushes.Lime, RecEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, RecAmmo)
        End If
    End Sub

    ''' <summary>
    ''' The column wraps to 0 and the row steps to 32 here, which keeps row * 30 + column + 1 equal
    ''' to 961. All three script lookups in this handler use (32,0).
    ''' </summary>
    Private Sub PictureBoxField961_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField961.Paint
        If script.MiniUnitInfoOn = true Then
            Select Case script.FieldState(32,0)
                Case eFightState.BlueAttacker
                Case eFightState.BlueDefender
                Case eFightState.BlueAttackerOnBase
                Case eFightState.BlueDefenderOnBase

                Case eFightState.RedAttacker
                Case eFightState.RedDefender
                Case eFightState.RedAttackerOnBase
                Case eFightState.RedDefenderOnBase

                Case eFightState.BlueTransporter
                Case eFightState.BlueTransporterOnBase
                Case eFightState.RedTransporter
                Case eFightState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' The geometry does not depend on the row or column, so row 32 gets exactly the same
            ' bar positions as row 31, and only the data lookups change.
            Dim RecArmor As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim RecEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(32,0) / 200 * (script.FieldSideLength - 2)), 3)
            ' With FieldSideLength 30, Ammo 5 gives 5 / 8 * 28 = 17.5, which rounds to the even
            ' 18.
            Dim RecAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(32,0) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, RecArmor)
            e.Graphics.FillRectangle(Brushes.Lime, RecEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, RecAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Same checks and drawing as PictureBoxField943_Paint, for cell (32,1).
    ''' </summary>
    Private Sub PictureBoxField962_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField962.Paint
        If script.MiniUnitInfoOn = true Then
            ' The pair must give 32 * 30 + 1 + 1 = 962.
            Select Case script.FieldState(32,1)
                Case eFightState.BlueAttacker
                Case eFightState.BlueDefender
                Case eFightState.BlueAttackerOnBase
                Case eFightState.BlueDefenderOnBase

                Case eFightState.RedAttacker
                Case eFightState.RedDefender
                Case eFightState.RedAttackerOnBase
                Case eFightState.RedDefenderOnBase

                Case eFightState.BlueTransporter
                Case eFightState.BlueTransporterOnBase
                Case eFightState.RedTransporter
                Case eFightState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim RecArmor As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 30, Energy 50 gives 50 / 200 * 28 = 7 pixels exactly.
            Dim RecEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(32,1) / 200 * (script.FieldSideLength - 2)), 3)
            Dim RecAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(32,1) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, RecArmor)
            e.Graphics.FillRectangle(Brushes.Lime, RecEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, RecAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Same checks and drawing as PictureBoxField943_Paint, for cell (32,2).
    ''' </summary>
    Private Sub PictureBoxField963_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField963.Paint
        If script.MiniUnitInfoOn = true Then
            ' The pair must give 32 * 30 + 2 + 1 = 963.
            Select Case script.FieldState(32,2)
                Case eFightState.BlueAttacker
                Case eFightState.BlueDefender
                Case eFightState.BlueAttackerOnBase
                Case eFightState.BlueDefenderOnBase

                Case eFightState.RedAttacker
                Case eFightState.RedDefender
                Case eFightState.RedAttackerOnBase
                Case eFightState.RedDefenderOnBase

                Case eFightState.BlueTransporter
                Case eFightState.BlueTransporterOnBase
                Case eFightState.RedTransporter
                Case eFightState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim RecArmor As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim RecEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(32,2) / 200 * (script.FieldSideLength - 2)), 3)
            ' With FieldSideLength 30, Ammo 3 gives 3 / 8 * 28 = 10.5, which rounds down to the
            ' even 10.
            Dim RecAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(32,2) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, RecArmor)
            e.Graphics.FillRectangle(Brushes.Lime, RecEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, RecAmmo)
        End If
    End Sub

    ''' <summary>
    ''' Same checks and drawing as PictureBoxField943_Paint, for cell (32,3).
    ''' </summary>
    Private Sub PictureBoxField964_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField964.Paint
        If script.MiniUnitInfoOn = true Then
            ' The pair must give 32 * 30 + 3 + 1 = 964.
            Select Case script.FieldState(32,3)
                Case eFightState.BlueAttacker
                Case eFightState.BlueDefender
                Case eFightState.BlueAttackerOnBase
                Case eFightState.BlueDefenderOnBase

                Case eFightState.RedAttacker
                Case eFightState.RedDefender
                Case eFightState.RedAttackerOnBase
                Case eFightState.RedDefenderOnBase

                Case eFightState.BlueTransporter
                Case eFightState.BlueTransporterOnBase
                Case eFightState.RedTransporter
                Case eFightState.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim RecArmor As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 40, Energy 25 gives 25 / 200 * 38 = 4.75, drawn 5 pixels wide.
            Dim RecEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(32,3) / 200 * (script.FieldSideLength - 2)), 3)
            Dim RecAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(32,3) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, RecArmor)
            e.Graphics.FillRectangle(Brushes.Lime, RecEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, RecAmmo)
        End If
    End Sub

End Class
