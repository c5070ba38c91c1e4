' Paint handlers for picture boxes 1009 to 1030 of the game field, each drawing an energy strip
' and an ammunition strip over one field cell after the box has drawn its own image. A box number
' n maps to the cell ((n - 1) \ 30, (n - 1) Mod 30), so these handlers cover cells (33, 18) to
' (33, 29) and then (34, 0) to (34, 9). Every handler does the same steps: check MiniUnitInfoOn,
' check that FieldState holds one of twelve unit types, size three rectangles from FieldSideLength
' and that cell's Energy and Ammo, then fill maroon, lime and yellow in that order. The handlers
' share the form's MiniUnitInfoOn, FieldState, Energy, Ammo and FieldSideLength and only read
' them. No handler depends on another, so the order in which the boxes paint does not matter.
Partial Public Class FormGame
    Inherits Form

    ''' <summary>
    ''' Paints the energy and ammunition bars for the cell at FieldState(33, 18). It runs after the
    ''' picture box has drawn its own image, so the bars lie on top of it. Each box number maps to
    ''' its cell by subtracting one and splitting by 30. Here 1009 - 1 = 1008, and 1008 = 33 * 30 +
    ''' 18, which gives first index 33 and second index 18.
    ''' </summary>
    Private Sub PictureBoxField1009_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1009.Paint
        ' Nothing extra is drawn while the option is off. A change to the option, Energy or Ammo
        ' shows only after the box paints again.
        If MiniUnitInfoOn = True Then
            ' Only these twelve unit types get bars, and any other value in the cell leaves the
            ' picture as it is. Or evaluates all twelve comparisons, but the result is the same as
            ' a membership test on the list. The first index is written as 32 + 1, and it must
            ' stay equal to the 33 used for Energy and Ammo below, or the bars would show another
            ' cell's values.
            If FieldState(32 + 1, 18) = UnitType.BlueAttacker _
               Or FieldState(32 + 1, 18) = UnitType.BlueDefender _
               Or FieldState(32 + 1, 18) = UnitType.BlueAttackerOnBase _
               Or FieldState(32 + 1, 18) = UnitType.BlueDefenderOnBase _
               Or FieldState(32 + 1, 18) = UnitType.RedAttacker _
               Or FieldState(32 + 1, 18) = UnitType.RedDefender _
               Or FieldState(32 + 1, 18) = UnitType.RedAttackerOnBase _
               Or FieldState(32 + 1, 18) = UnitType.RedDefenderOnBase _
               Or FieldState(32 + 1, 18) = UnitType.BlueTransporter _
               Or FieldState(32 + 1, 18) = UnitType.BlueTransporterOnBase _
               Or FieldState(32 + 1, 18) = UnitType.RedTransporter _
               Or FieldState(32 + 1, 18) = UnitType.RedTransporterOnBase Then

                ' The background covers the full usable width, because x = 1 and width
                ' FieldSideLength - 2 leave one pixel clear on each side. It fills rows
                ' FieldSideLength - 8 to FieldSideLength - 6, the same rows as the energy bar, so
                ' the maroon shows only where energy is missing. With FieldSideLength 40 it spans
                ' x 1 to 38 and y 32 to 34.
                Dim Bar1 As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                ' The ratio Energy / 200 is fractional. The product is rounded to whole pixels
                ' when it becomes the Integer width, and halves go to the even number. With
                ' FieldSideLength 40 and Energy 100 the width is 0.5 * 38 = 19 pixels. Energy 200
                ' fills the whole 38-pixel background, and the bar stays inside it only while
                ' energy is between 0 and 200.
                Dim Bar2 As Rectangle = New Rectangle(1, FieldSideLength - 8, (Energy(33, 18) / 200) * (FieldSideLength - 2), 3)
                ' Ammunition is scaled against 8, so Ammo 8 fills the width. With FieldSideLength
                ' 40 and Ammo 3 the width is 3 / 8 * 38 = 14.25, which rounds to 14 pixels. This
                ' bar starts at FieldSideLength - 4, which leaves one clear row below the energy
                ' bar. It has no background of its own, so zero ammunition draws nothing.
                Dim Bar3 As Rectangle = New Rectangle(1, FieldSideLength - 4, (Ammo(33, 18) / 8) * (FieldSideLength - 2), 3)

                ' The maroon background must be filled before the lime energy bar. Swapping these
                ' two calls would cover the energy bar completely. The brushes are the shared
                ' system ones, so they are not disposed here.
                e.Graphics.FillRectangle(Brushes.Maroon, Bar1)
                ' Energy 0 gives a zero-width rectangle, so only the maroon strip shows. With
                ' FieldSideLength 40, Energy 1 and 2 also round to 0 pixels (0.19 and 0.38).
                ' Energy 3 is the first value to show a lime pixel, because 0.57 rounds to 1.
                e.Graphics.FillRectangle(Brushes.Lime, Bar2)
                ' The yellow bar uses its own rows, so its place in the drawing order does not
                ' change the result.
                e.Graphics.FillRectangle(Brushes.Yellow, Bar3)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (33, 19), because 1010 - 1 = 1009 = 33 * 30 + 19.
    ''' </summary>
    Private Sub PictureBoxField1010_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1010.Paint
        ' MiniUnitInfoOn is read each time the box paints, so the bars follow whatever value the
        ' form holds at that moment. Comparing it to True behaves the same as testing the Boolean
        ' directly. FieldState is not read at all while the option is off.
        If MiniUnitInfoOn = True Then
            ' All twelve reads address cell (33, 19). When this handler is copied for another box,
            ' all twelve indices here and the two in Energy and Ammo below must be changed
            ' together. Otherwise the test and the bars refer to different cells.
            If FieldState(32 + 1, 19) = UnitType.BlueAttacker _
               Or FieldState(32 + 1, 19) = UnitType.BlueDefender _
               Or FieldState(32 + 1, 19) = UnitType.BlueAttackerOnBase _
               Or FieldState(32 + 1, 19) = UnitType.BlueDefenderOnBase _
               Or FieldState(32 + 1, 19) = UnitType.RedAttacker _
               Or FieldState(32 + 1, 19) = UnitType.RedDefender _
               Or FieldState(32 + 1, 19) = UnitType.RedAttackerOnBase _
               Or FieldState(32 + 1, 19) = UnitType.RedDefenderOnBase _
               Or FieldState(32 + 1, 19) = UnitType.BlueTransporter _
               Or FieldState(32 + 1, 19) = UnitType.BlueTransporterOnBase _
               Or FieldState(32 + 1, 19) = UnitType.RedTransporter _
               Or FieldState(32 + 1, 19) = UnitType.RedTransporterOnBase Then

                ' The background depends only on FieldSideLength, never on the unit. Every
                ' qualifying cell therefore gets the same full-width maroon strip, and the lime
                ' bar is measured against it.
                Dim Bar1 As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                ' Energy 150 in a 40-pixel cell gives 0.75 * 38 = 28.5, which rounds to the even
                ' 28, not 29.
                Dim Bar2 As Rectangle = New Rectangle(1, FieldSideLength - 8, (Energy(33, 19) / 200) * (FieldSideLength - 2), 3)
                ' Ammo 4 gives 4 / 8 * 38 = 19 pixels exactly, half of the usable width.
                Dim Bar3 As Rectangle = New Rectangle(1, FieldSideLength - 4, (Ammo(33, 19) / 8) * (FieldSideLength - 2), 3)

                e.Graphics.FillRectangle(Brushes.Maroon, Bar1)
                e.Graphics.FillRectangle(Brushes.Lime, Bar2)
                ' Only the parts of the ammunition rows that the yellow bar covers change. Past
                ' its end, the cell's own image stays visible.
                e.Graphics.FillRectangle(Brushes.Yellow, Bar3)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (33, 20), because 1011 - 1 = 1010 = 33 * 30 + 20.
    ''' </summary>
    Private Sub PictureBoxField1011_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1011.Paint
        ' While the option is off, the handler returns without touching e.Graphics, so the box
        ' looks exactly as its own image draws it.
        If MiniUnitInfoOn = True Then
            If FieldState(32 + 1, 20) = UnitType.BlueAttacker _
               Or FieldState(32 + 1, 20) = UnitType.BlueDefender _
               Or FieldState(32 + 1, 20) = UnitType.BlueAttackerOnBase _
               Or FieldState(32 + 1, 20) = UnitType.BlueDefenderOnBase _
               Or FieldState(32 + 1, 20) = UnitType.RedAttacker _
               Or FieldState(32 + 1, 20) = UnitType.RedDefender _
               Or FieldState(32 + 1, 20) = UnitType.RedAttackerOnBase _
               Or FieldState(32 + 1, 20) = UnitType.RedDefenderOnBase _
               Or FieldState(32 + 1, 20) = UnitType.BlueTransporter _
               Or FieldState(32 + 1, 20) = UnitType.BlueTransporterOnBase _
               Or FieldState(32 + 1, 20) = UnitType.RedTransporter _
               Or FieldState(32 + 1, 20) = UnitType.RedTransporterOnBase Then

                Dim Bar1 As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                ' In Visual Basic the / operator always returns a Double. With the integer
                ' division operator \ instead, every Energy below 200 would become 0 and the lime
                ' bar would vanish for those values.
                Dim Bar2 As Rectangle = New Rectangle(1, FieldSideLength - 8, (Energy(33, 20) / 200) * (FieldSideLength - 2), 3)
                ' The same applies here. With \, Ammo 3 \ 8 would be 0, and only Ammo of 8 or more
                ' would draw anything.
                Dim Bar3 As Rectangle = New Rectangle(1, FieldSideLength - 4, (Ammo(33, 20) / 8) * (FieldSideLength - 2), 3)

                ' With FieldSideLength 32 the background spans x 1 to 30 and rows 24 to 26. The
                ' strips scale with the cell, and only the offsets 1, 8 and 4 and the height 3 are
                ' fixed.
                e.Graphics.FillRectangle(Brushes.Maroon, Bar1)
                e.Graphics.FillRectangle(Brushes.Lime, Bar2)
                e.Graphics.FillRectangle(Brushes.Yellow, Bar3)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (33, 21), because 1012 - 1 = 1011 = 33 * 30 + 21.
    ''' </summary>
    Private Sub PictureBoxField1012_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1012.Paint
        If MiniUnitInfoOn = True Then
            ' The pair (33, 21) comes from box 1012 as (1012 - 1) \ 30 = 33 and (1012 - 1) Mod 30
            ' = 21. Use the same two steps to check any handler's indices.
            If FieldState(32 + 1, 21) = UnitType.BlueAttacker _
               Or FieldState(32 + 1, 21) = UnitType.BlueDefender _
               Or FieldState(32 + 1, 21) = UnitType.BlueAttackerOnBase _
               Or FieldState(32 + 1, 21) = UnitType.BlueDefenderOnBase _
               Or FieldState(32 + 1, 21) = UnitType.RedAttacker _
               Or FieldState(32 + 1, 21) = UnitType.RedDefender _
               Or FieldState(32 + 1, 21) = UnitType.RedAttackerOnBase _
               Or FieldState(32 + 1, 21) = UnitType.RedDefenderOnBase _
               Or FieldState(32 + 1, 21) = UnitType.BlueTransporter _
               Or FieldState(32 + 1, 21) = UnitType.BlueTransporterOnBase _
               Or FieldState(32 + 1, 21) = UnitType.RedTransporter _
               Or FieldState(32 + 1, 21) = UnitType.RedTransporterOnBase Then

                ' The strips start at rows FieldSideLength - 8 and FieldSideLength - 4, each 3
                ' high. Row FieldSideLength - 5 between them and the last row FieldSideLength - 1
                ' stay clear. A height of 4 here would close the gap between the two strips.
                Dim Bar1 As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                ' Energy 25 gives 0.125 * 38 = 4.75, which rounds to 5 pixels.
                Dim Bar2 As Rectangle = New Rectangle(1, FieldSideLength - 8, (Energy(33, 21) / 200) * (FieldSideLength - 2), 3)
                ' Ammo 1 gives 4.75 as well, so it also rounds to 5 pixels. One round of
                ' ammunition and 25 energy therefore draw bars of equal length.
                Dim Bar3 As Rectangle = New Rectangle(1, FieldSideLength - 4, (Ammo(33, 21) / 8) * (FieldSideLength - 2), 3)

                e.Graphics.FillRectangle(Brushes.Maroon, Bar1)
                e.Graphics.FillRectangle(Brushes.Lime, Bar2)
                ' Where ammunition falls short of 8, the yellow ends and the cell image shows
                ' through. The energy bar differs because it has the maroon behind it.
                e.Graphics.FillRectangle(Brushes.Yellow, Bar3)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (33, 22), because 1013 - 1 = 1012 = 33 * 30 + 22.
    ''' </summary>
    Private Sub PictureBoxField1013_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1013.Paint
        If MiniUnitInfoOn = True Then
            ' The twelve accepted values are the attacker, defender and transporter types of both
            ' colours, each plain and on a base. A new unit type that should show bars has to be
            ' added to this list in every handler.
            If FieldState(32 + 1, 22) = UnitType.BlueAttacker _
               Or FieldState(32 + 1, 22) = UnitType.BlueDefender _
               Or FieldState(32 + 1, 22) = UnitType.BlueAttackerOnBase _
               Or FieldState(32 + 1, 22) = UnitType.BlueDefenderOnBase _
               Or FieldState(32 + 1, 22) = UnitType.RedAttacker _
               Or FieldState(32 + 1, 22) = UnitType.RedDefender _
               Or FieldState(32 + 1, 22) = UnitType.RedAttackerOnBase _
               Or FieldState(32 + 1, 22) = UnitType.RedDefenderOnBase _
               Or FieldState(32 + 1, 22) = UnitType.BlueTransporter _
               Or FieldState(32 + 1, 22) = UnitType.BlueTransporterOnBase _
               Or FieldState(32 + 1, 22) = UnitType.RedTransporter _
               Or FieldState(32 + 1, 22) = UnitType.RedTransporterOnBase Then

                Dim Bar1 As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                ' The width is not clamped. Energy 250 gives 1.25 * 38 = 47.5, which rounds to the
                ' even 48, so the lime runs past the 38-pixel background. Anything beyond the
                ' box's edge is clipped, because drawing through the paint event is limited to the
                ' control.
                Dim Bar2 As Rectangle = New Rectangle(1, FieldSideLength - 8, (Energy(33, 22) / 200) * (FieldSideLength - 2), 3)
                ' Ammo 9 gives 9 / 8 * 38 = 42.75, which rounds to 43 pixels and likewise runs
                ' past the right edge of the strip.
                Dim Bar3 As Rectangle = New Rectangle(1, FieldSideLength - 4, (Ammo(33, 22) / 8) * (FieldSideLength - 2), 3)

                ' Bar1 is filled first in every handler. Energy values above 200 therefore still
                ' show lime over the whole maroon strip and beyond it.
                e.Graphics.FillRectangle(Brushes.Maroon, Bar1)
                e.Graphics.FillRectangle(Brushes.Lime, Bar2)
                e.Graphics.FillRectangle(Brushes.Yellow, Bar3)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (33, 23), because 1014 - 1 = 1013 = 33 * 30 + 23.
    ''' </summary>
    Private Sub PictureBoxField1014_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1014.Paint
        If MiniUnitInfoOn = True Then
            ' The test reads cell (34 - 1, 23), written as 32 + 1. The constant folds to 33 and
            ' must match Energy(33, 23) and Ammo(33, 23).
            If FieldState(32 + 1, 23) = UnitType.BlueAttacker _
               Or FieldState(32 + 1, 23) = UnitType.BlueDefender _
               Or FieldState(32 + 1, 23) = UnitType.BlueAttackerOnBase _
               Or FieldState(32 + 1, 23) = UnitType.BlueDefenderOnBase _
               Or FieldState(32 + 1, 23) = UnitType.RedAttacker _
               Or FieldState(32 + 1, 23) = UnitType.RedDefender _
               Or FieldState(32 + 1, 23) = UnitType.RedAttackerOnBase _
               Or FieldState(32 + 1, 23) = UnitType.RedDefenderOnBase _
               Or FieldState(32 + 1, 23) = UnitType.BlueTransporter _
               Or FieldState(32 + 1, 23) = UnitType.BlueTransporterOnBase _
               Or FieldState(32 + 1, 23) = UnitType.RedTransporter _
               Or FieldState(32 + 1, 23) = UnitType.RedTransporterOnBase Then

                Dim Bar1 As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                ' The Double width is narrowed to Integer implicitly when it is passed to the
                ' Rectangle constructor, which compiles only with Option Strict Off. With Option
                ' Strict On, an explicit CInt would be needed, and it rounds to even in the same
                ' way.
                Dim Bar2 As Rectangle = New Rectangle(1, FieldSideLength - 8, (Energy(33, 23) / 200) * (FieldSideLength - 2), 3)
                ' Ammo 2 gives 0.25 * 38 = 9.5, which rounds to the even 10.
                Dim Bar3 As Rectangle = New Rectangle(1, FieldSideLength - 4, (Ammo(33, 23) / 8) * (FieldSideLength - 2), 3)

                ' e.Graphics belongs to this paint pass only. The bars are rebuilt from the
                ' current arrays on every paint, and nothing about them is kept between passes.
                e.Graphics.FillRectangle(Brushes.Maroon, Bar1)
                e.Graphics.FillRectangle(Brushes.Lime, Bar2)
                e.Graphics.FillRectangle(Brushes.Yellow, Bar3)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (33, 24), because 1015 - 1 = 1014 = 33 * 30 + 24.
    ''' </summary>
    Private Sub PictureBoxField1015_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1015.Paint
        If MiniUnitInfoOn = True Then
            ' Any value not among the twelve leaves the cell without bars, so Energy and Ammo for
            ' that cell are not read either.
            If FieldState(32 + 1, 24) = UnitType.BlueAttacker _
               Or FieldState(32 + 1, 24) = UnitType.BlueDefender _
               Or FieldState(32 + 1, 24) = UnitType.BlueAttackerOnBase _
               Or FieldState(32 + 1, 24) = UnitType.BlueDefenderOnBase _
               Or FieldState(32 + 1, 24) = UnitType.RedAttacker _
               Or FieldState(32 + 1, 24) = UnitType.RedDefender _
               Or FieldState(32 + 1, 24) = UnitType.RedAttackerOnBase _
               Or FieldState(32 + 1, 24) = UnitType.RedDefenderOnBase _
               Or FieldState(32 + 1, 24) = UnitType.BlueTransporter _
               Or FieldState(32 + 1, 24) = UnitType.BlueTransporterOnBase _
               Or FieldState(32 + 1, 24) = UnitType.RedTransporter _
               Or FieldState(32 + 1, 24) = UnitType.RedTransporterOnBase Then

                Dim Bar1 As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                ' Energy 175 gives 0.875 * 38 = 33.25, which rounds to 33. That leaves 5 maroon
                ' pixels at the right end of the strip.
                Dim Bar2 As Rectangle = New Rectangle(1, FieldSideLength - 8, (Energy(33, 24) / 200) * (FieldSideLength - 2), 3)
                ' Ammo 5 gives 5 / 8 * 38 = 23.75, which rounds to 24.
                Dim Bar3 As Rectangle = New Rectangle(1, FieldSideLength - 4, (Ammo(33, 24) / 8) * (FieldSideLength - 2), 3)

                e.Graphics.FillRectangle(Brushes.Maroon, Bar1)
                e.Graphics.FillRectangle(Brushes.Lime, Bar2)
                ' The three fills share the left edge x = 1. Both bars grow rightward from the
                ' same column, so their lengths can be compared by eye.
                e.Graphics.FillRectangle(Brushes.Yellow, Bar3)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (33, 25), because 1016 - 1 = 1015 = 33 * 30 + 25.
    ''' </summary>
    Private Sub PictureBoxField1016_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1016.Paint
        If MiniUnitInfoOn = True Then
            ' The cell here is (33, 25), from (1016 - 1) \ 30 = 33 and (1016 - 1) Mod 30 = 25.
            If FieldState(32 + 1, 25) = UnitType.BlueAttacker _
               Or FieldState(32 + 1, 25) = UnitType.BlueDefender _
               Or FieldState(32 + 1, 25) = UnitType.BlueAttackerOnBase _
               Or FieldState(32 + 1, 25) = UnitType.BlueDefenderOnBase _
               Or FieldState(32 + 1, 25) = UnitType.RedAttacker _
               Or FieldState(32 + 1, 25) = UnitType.RedDefender _
               Or FieldState(32 + 1, 25) = UnitType.RedAttackerOnBase _
               Or FieldState(32 + 1, 25) = UnitType.RedDefenderOnBase _
               Or FieldState(32 + 1, 25) = UnitType.BlueTransporter _
               Or FieldState(32 + 1, 25) = UnitType.BlueTransporterOnBase _
               Or FieldState(32 + 1, 25) = UnitType.RedTransporter _
               Or FieldState(32 + 1, 25) = UnitType.RedTransporterOnBase Then

                Dim Bar1 As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                ' With FieldSideLength 50 the usable width is 48. Energy 100 then gives 24 pixels,
                ' and the strip lies in rows 42 to 44.
                Dim Bar2 As Rectangle = New Rectangle(1, FieldSideLength - 8, (Energy(33, 25) / 200) * (FieldSideLength - 2), 3)
                ' At FieldSideLength 50 the ammunition strip lies in rows 46 to 48, and Ammo 3
                ' gives 3 / 8 * 48 = 18 pixels.
                Dim Bar3 As Rectangle = New Rectangle(1, FieldSideLength - 4, (Ammo(33, 25) / 8) * (FieldSideLength - 2), 3)

                e.Graphics.FillRectangle(Brushes.Maroon, Bar1)
                e.Graphics.FillRectangle(Brushes.Lime, Bar2)
                e.Graphics.FillRectangle(Brushes.Yellow, Bar3)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (33, 26), because 1017 - 1 = 1016 = 33 * 30 + 26.
    ''' </summary>
    Private Sub PictureBoxField1017_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1017.Paint
        ' With the option on, the check below decides alone whether anything is drawn. No other
        ' flag or player state is consulted.
        If MiniUnitInfoOn = True Then
            If FieldState(32 + 1, 26) = UnitType.BlueAttacker _
               Or FieldState(32 + 1, 26) = UnitType.BlueDefender _
               Or FieldState(32 + 1, 26) = UnitType.BlueAttackerOnBase _
               Or FieldState(32 + 1, 26) = UnitType.BlueDefenderOnBase _
               Or FieldState(32 + 1, 26) = UnitType.RedAttacker _
               Or FieldState(32 + 1, 26) = UnitType.RedDefender _
               Or FieldState(32 + 1, 26) = UnitType.RedAttackerOnBase _
               Or FieldState(32 + 1, 26) = UnitType.RedDefenderOnBase _
               Or FieldState(32 + 1, 26) = UnitType.BlueTransporter _
               Or FieldState(32 + 1, 26) = UnitType.BlueTransporterOnBase _
               Or FieldState(32 + 1, 26) = UnitType.RedTransporter _
               Or FieldState(32 + 1, 26) = UnitType.RedTransporterOnBase Then

                Dim Bar1 As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                ' Energy 10 gives 0.05 * 38 = 1.9, which rounds to 2 pixels, so low energy still
                ' shows a thin sliver.
                Dim Bar2 As Rectangle = New Rectangle(1, FieldSideLength - 8, (Energy(33, 26) / 200) * (FieldSideLength - 2), 3)
                ' Ammo 8 gives 8 / 8 * 38 = 38, the full usable width, matching the background's
                ' width above.
                Dim Bar3 As Rectangle = New Rectangle(1, FieldSideLength - 4, (Ammo(33, 26) / 8) * (FieldSideLength - 2), 3)

                e.Graphics.FillRectangle(Brushes.Maroon, Bar1)
                e.Graphics.FillRectangle(Brushes.Lime, Bar2)
                e.Graphics.FillRectangle(Brushes.Yellow, Bar3)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (33, 27), because 1018 - 1 = 1017 = 33 * 30 + 27.
    ''' </summary>
    Private Sub PictureBoxField1018_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1018.Paint
        If MiniUnitInfoOn = True Then
            ' Cell (33, 27) is read twelve times here. Because the handler only reads, repeating
            ' the read changes nothing but the amount of work.
            If FieldState(32 + 1, 27) = UnitType.BlueAttacker _
               Or FieldState(32 + 1, 27) = UnitType.BlueDefender _
               Or FieldState(32 + 1, 27) = UnitType.BlueAttackerOnBase _
               Or FieldState(32 + 1, 27) = UnitType.BlueDefenderOnBase _
               Or FieldState(32 + 1, 27) = UnitType.RedAttacker _
               Or FieldState(32 + 1, 27) = UnitType.RedDefender _
               Or FieldState(32 + 1, 27) = UnitType.RedAttackerOnBase _
               Or FieldState(32 + 1, 27) = UnitType.RedDefenderOnBase _
               Or FieldState(32 + 1, 27) = UnitType.BlueTransporter _
               Or FieldState(32 + 1, 27) = UnitType.BlueTransporterOnBase _
               Or FieldState(32 + 1, 27) = UnitType.RedTransporter _
               Or FieldState(32 + 1, 27) = UnitType.RedTransporterOnBase Then

                Dim Bar1 As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                ' Energy 160 gives 0.8 * 38 = 30.4, which rounds to 30.
                Dim Bar2 As Rectangle = New Rectangle(1, FieldSideLength - 8, (Energy(33, 27) / 200) * (FieldSideLength - 2), 3)
                ' Ammo 6 gives 0.75 * 38 = 28.5, which rounds to the even 28.
                Dim Bar3 As Rectangle = New Rectangle(1, FieldSideLength - 4, (Ammo(33, 27) / 8) * (FieldSideLength - 2), 3)

                e.Graphics.FillRectangle(Brushes.Maroon, Bar1)
                e.Graphics.FillRectangle(Brushes.Lime, Bar2)
                ' Yellow is drawn last, but it shares no rows with the other two rectangles. It
                ' neither covers them nor is covered by them.
                e.Graphics.FillRectangle(Brushes.Yellow, Bar3)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (33, 28), because 1019 - 1 = 1018 = 33 * 30 + 28.
    ''' </summary>
    Private Sub PictureBoxField1019_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1019.Paint
        If MiniUnitInfoOn = True Then
            ' The pair (33, 28) follows from box 1019 as (1019 - 1) \ 30 = 33 and (1019 - 1) Mod
            ' 30 = 28.
            If FieldState(32 + 1, 28) = UnitType.BlueAttacker _
               Or FieldState(32 + 1, 28) = UnitType.BlueDefender _
               Or FieldState(32 + 1, 28) = UnitType.BlueAttackerOnBase _
               Or FieldState(32 + 1, 28) = UnitType.BlueDefenderOnBase _
               Or FieldState(32 + 1, 28) = UnitType.RedAttacker _
               Or FieldState(32 + 1, 28) = UnitType.RedDefender _
               Or FieldState(32 + 1, 28) = UnitType.RedAttackerOnBase _
               Or FieldState(32 + 1, 28) = UnitType.RedDefenderOnBase _
               Or FieldState(32 + 1, 28) = UnitType.BlueTransporter _
               Or FieldState(32 + 1, 28) = UnitType.BlueTransporterOnBase _
               Or FieldState(32 + 1, 28) = UnitType.RedTransporter _
               Or FieldState(32 + 1, 28) = UnitType.RedTransporterOnBase Then

                Dim Bar1 As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                ' Energy 60 gives 0.3 * 38 = 11.4, which rounds to 11.
                Dim Bar2 As Rectangle = New Rectangle(1, FieldSideLength - 8, (Energy(33, 28) / 200) * (FieldSideLength - 2), 3)
                ' Ammo 7 gives 0.875 * 38 = 33.25, which rounds to 33.
                Dim Bar3 As Rectangle = New Rectangle(1, FieldSideLength - 4, (Ammo(33, 28) / 8) * (FieldSideLength - 2), 3)

                e.Graphics.FillRectangle(Brushes.Maroon, Bar1)
                e.Graphics.FillRectangle(Brushes.Lime, Bar2)
                e.Graphics.FillRectangle(Brushes.Yellow, Bar3)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (33, 29), because 1020 - 1 = 1019 = 33 * 30 + 29. This is the last second
    ''' index before the wrap to 0 in box 1021.
    ''' </summary>
    Private Sub PictureBoxField1020_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1020.Paint
        If MiniUnitInfoOn = True Then
            ' This is the last cell read with first index 33. The handler for box 1021 switches
            ' both the test and the Energy and Ammo reads to 34.
            If FieldState(32 + 1, 29) = UnitType.BlueAttacker _
               Or FieldState(32 + 1, 29) = UnitType.BlueDefender _
               Or FieldState(32 + 1, 29) = UnitType.BlueAttackerOnBase _
               Or FieldState(32 + 1, 29) = UnitType.BlueDefenderOnBase _
               Or FieldState(32 + 1, 29) = UnitType.RedAttacker _
               Or FieldState(32 + 1, 29) = UnitType.RedDefender _
               Or FieldState(32 + 1, 29) = UnitType.RedAttackerOnBase _
               Or FieldState(32 + 1, 29) = UnitType.RedDefenderOnBase _
               Or FieldState(32 + 1, 29) = UnitType.BlueTransporter _
               Or FieldState(32 + 1, 29) = UnitType.BlueTransporterOnBase _
               Or FieldState(32 + 1, 29) = UnitType.RedTransporter _
               Or FieldState(32 + 1, 29) = UnitType.RedTransporterOnBase Then

                Dim Bar1 As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                ' Energy 199 gives 0.995 * 38 = 37.81, which rounds to 38, the full width. The bar
                ' can therefore look full one point short of 200.
                Dim Bar2 As Rectangle = New Rectangle(1, FieldSideLength - 8, (Energy(33, 29) / 200) * (FieldSideLength - 2), 3)
                ' Ammo 7.5 cannot occur only if Ammo holds whole numbers. In any case, the scale
                ' maps each unit of ammunition to 38 / 8 = 4.75 pixels before rounding.
                Dim Bar3 As Rectangle = New Rectangle(1, FieldSideLength - 4, (Ammo(33, 29) / 8) * (FieldSideLength - 2), 3)

                e.Graphics.FillRectangle(Brushes.Maroon, Bar1)
                e.Graphics.FillRectangle(Brushes.Lime, Bar2)
                e.Graphics.FillRectangle(Brushes.Yellow, Bar3)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Box 1021 is the first one with first index 34, because 1020 = 34 * 30 + 0. The second index
    ''' wraps from 29 back to 0 here.
    ''' </summary>
    Private Sub PictureBoxField1021_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1021.Paint
        If MiniUnitInfoOn = True Then
            ' The 33 + 1 here must equal the 34 in Energy(34, 0) and Ammo(34, 0) below.
            If FieldState(33 + 1, 0) = UnitType.BlueAttacker _
               Or FieldState(33 + 1, 0) = UnitType.BlueDefender _
               Or FieldState(33 + 1, 0) = UnitType.BlueAttackerOnBase _
               Or FieldState(33 + 1, 0) = UnitType.BlueDefenderOnBase _
               Or FieldState(33 + 1, 0) = UnitType.RedAttacker _
               Or FieldState(33 + 1, 0) = UnitType.RedDefender _
               Or FieldState(33 + 1, 0) = UnitType.RedAttackerOnBase _
               Or FieldState(33 + 1, 0) = UnitType.RedDefenderOnBase _
               Or FieldState(33 + 1, 0) = UnitType.BlueTransporter _
               Or FieldState(33 + 1, 0) = UnitType.BlueTransporterOnBase _
               Or FieldState(33 + 1, 0) = UnitType.RedTransporter _
               Or FieldState(33 + 1, 0) = UnitType.RedTransporterOnBase Then

                ' The background here is built the same way as in the other handlers. Its y and
                ' height must match the lime bar below, so the maroon shows only beside the lime.
                Dim Bar1 As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                ' The energy width follows the same scale as above. Energy 50 in a 40-pixel cell
                ' gives 50 / 200 * 38 = 9.5, which rounds to the even 10 pixels.
                Dim Bar2 As Rectangle = New Rectangle(1, FieldSideLength - 8, (Energy(34, 0) / 200) * (FieldSideLength - 2), 3)
                ' Ammo 1 in a 40-pixel cell gives 1 / 8 * 38 = 4.75, which rounds to 5 pixels.
                Dim Bar3 As Rectangle = New Rectangle(1, FieldSideLength - 4, (Ammo(34, 0) / 8) * (FieldSideLength - 2), 3)

                ' If the order of these three fills changes, the maroon must still precede the
                ' lime, because the two rectangles share the same rows.
                e.Graphics.FillRectangle(Brushes.Maroon, Bar1)
                e.Graphics.FillRectangle(Brushes.Lime, Bar2)
                e.Graphics.FillRectangle(Brushes.Yellow, Bar3)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (34, 1), because 1022 - 1 = 1021 = 34 * 30 + 1.
    ''' </summary>
    Private Sub PictureBoxField1022_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1022.Paint
        If MiniUnitInfoOn = True Then
            ' The first index is again written as 33 + 1, which folds to 34 and has to agree with
            ' Energy(34, 1) and Ammo(34, 1).
            If FieldState(33 + 1, 1) = UnitType.BlueAttacker _
               Or FieldState(33 + 1, 1) = UnitType.BlueDefender _
               Or FieldState(33 + 1, 1) = UnitType.BlueAttackerOnBase _
               Or FieldState(33 + 1, 1) = UnitType.BlueDefenderOnBase _
               Or FieldState(33 + 1, 1) = UnitType.RedAttacker _
               Or FieldState(33 + 1, 1) = UnitType.RedDefender _
               Or FieldState(33 + 1, 1) = UnitType.RedAttackerOnBase _
               Or FieldState(33 + 1, 1) = UnitType.RedDefenderOnBase _
               Or FieldState(33 + 1, 1) = UnitType.BlueTransporter _
               Or FieldState(33 + 1, 1) = UnitType.BlueTransporterOnBase _
               Or FieldState(33 + 1, 1) = UnitType.RedTransporter _
               Or FieldState(33 + 1, 1) = UnitType.RedTransporterOnBase Then

                Dim Bar1 As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                ' Energy 90 gives 0.45 * 38 = 17.1, which rounds to 17.
                Dim Bar2 As Rectangle = New Rectangle(1, FieldSideLength - 8, (Energy(34, 1) / 200) * (FieldSideLength - 2), 3)
                ' Ammo 0 yields width 0, so no yellow is drawn and those rows show the box's own
                ' image.
                Dim Bar3 As Rectangle = New Rectangle(1, FieldSideLength - 4, (Ammo(34, 1) / 8) * (FieldSideLength - 2), 3)

                e.Graphics.FillRectangle(Brushes.Maroon, Bar1)
                e.Graphics.FillRectangle(Brushes.Lime, Bar2)
                e.Graphics.FillRectangle(Brushes.Yellow, Bar3)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (34, 2), because 1023 - 1 = 1022 = 34 * 30 + 2.
    ''' </summary>
    Private Sub PictureBoxField1023_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1023.Paint
        If MiniUnitInfoOn = True Then
            ' The cell here is (34, 2), from (1023 - 1) \ 30 = 34 and (1023 - 1) Mod 30 = 2.
            If FieldState(33 + 1, 2) = UnitType.BlueAttacker _
               Or FieldState(33 + 1, 2) = UnitType.BlueDefender _
               Or FieldState(33 + 1, 2) = UnitType.BlueAttackerOnBase _
               Or FieldState(33 + 1, 2) = UnitType.BlueDefenderOnBase _
               Or FieldState(33 + 1, 2) = UnitType.RedAttacker _
               Or FieldState(33 + 1, 2) = UnitType.RedDefender _
               Or FieldState(33 + 1, 2) = UnitType.RedAttackerOnBase _
               Or FieldState(33 + 1, 2) = UnitType.RedDefenderOnBase _
               Or FieldState(33 + 1, 2) = UnitType.BlueTransporter _
               Or FieldState(33 + 1, 2) = UnitType.BlueTransporterOnBase _
               Or FieldState(33 + 1, 2) = UnitType.RedTransporter _
               Or FieldState(33 + 1, 2) = UnitType.RedTransporterOnBase Then

                Dim Bar1 As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                ' Energy 5 gives 0.025 * 38 = 0.95, which rounds to 1 pixel.
                Dim Bar2 As Rectangle = New Rectangle(1, FieldSideLength - 8, (Energy(34, 2) / 200) * (FieldSideLength - 2), 3)
                ' In a 32-pixel cell, Ammo 3 gives 3 / 8 * 30 = 11.25, which rounds to 11.
                Dim Bar3 As Rectangle = New Rectangle(1, FieldSideLength - 4, (Ammo(34, 2) / 8) * (FieldSideLength - 2), 3)

                e.Graphics.FillRectangle(Brushes.Maroon, Bar1)
                e.Graphics.FillRectangle(Brushes.Lime, Bar2)
                e.Graphics.FillRectangle(Brushes.Yellow, Bar3)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (34, 3), because 1024 - 1 = 1023 = 34 * 30 + 3.
    ''' </summary>
    Private Sub PictureBoxField1024_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1024.Paint
        ' Only MiniUnitInfoOn gates the drawing. The bars appear for units of both colours alike.
        If MiniUnitInfoOn = True Then
            If FieldState(33 + 1, 3) = UnitType.BlueAttacker _
               Or FieldState(33 + 1, 3) = UnitType.BlueDefender _
               Or FieldState(33 + 1, 3) = UnitType.BlueAttackerOnBase _
               Or FieldState(33 + 1, 3) = UnitType.BlueDefenderOnBase _
               Or FieldState(33 + 1, 3) = UnitType.RedAttacker _
               Or FieldState(33 + 1, 3) = UnitType.RedDefender _
               Or FieldState(33 + 1, 3) = UnitType.RedAttackerOnBase _
               Or FieldState(33 + 1, 3) = UnitType.RedDefenderOnBase _
               Or FieldState(33 + 1, 3) = UnitType.BlueTransporter _
               Or FieldState(33 + 1, 3) = UnitType.BlueTransporterOnBase _
               Or FieldState(33 + 1, 3) = UnitType.RedTransporter _
               Or FieldState(33 + 1, 3) = UnitType.RedTransporterOnBase Then

                Dim Bar1 As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                ' Energy 120 gives 0.6 * 38 = 22.8, which rounds to 23.
                Dim Bar2 As Rectangle = New Rectangle(1, FieldSideLength - 8, (Energy(34, 3) / 200) * (FieldSideLength - 2), 3)
                ' In a 32-pixel cell, Ammo 1 gives 1 / 8 * 30 = 3.75, which rounds to 4.
                Dim Bar3 As Rectangle = New Rectangle(1, FieldSideLength - 4, (Ammo(34, 3) / 8) * (FieldSideLength - 2), 3)

                e.Graphics.FillRectangle(Brushes.Maroon, Bar1)
                e.Graphics.FillRectangle(Brushes.Lime, Bar2)
                e.Graphics.FillRectangle(Brushes.Yellow, Bar3)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (34, 4), because 1025 - 1 = 1024 = 34 * 30 + 4.
    ''' </summary>
    Private Sub PictureBoxField1025_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1025.Paint
        If MiniUnitInfoOn = True Then
            ' The cell here is (34, 4), from (1025 - 1) \ 30 = 34 and (1025 - 1) Mod 30 = 4.
            If FieldState(33 + 1, 4) = UnitType.BlueAttacker _
               Or FieldState(33 + 1, 4) = UnitType.BlueDefender _
               Or FieldState(33 + 1, 4) = UnitType.BlueAttackerOnBase _
               Or FieldState(33 + 1, 4) = UnitType.BlueDefenderOnBase _
               Or FieldState(33 + 1, 4) = UnitType.RedAttacker _
               Or FieldState(33 + 1, 4) = UnitType.RedDefender _
               Or FieldState(33 + 1, 4) = UnitType.RedAttackerOnBase _
               Or FieldState(33 + 1, 4) = UnitType.RedDefenderOnBase _
               Or FieldState(33 + 1, 4) = UnitType.BlueTransporter _
               Or FieldState(33 + 1, 4) = UnitType.BlueTransporterOnBase _
               Or FieldState(33 + 1, 4) = UnitType.RedTransporter _
               Or FieldState(33 + 1, 4) = UnitType.RedTransporterOnBase Then

                ' With FieldSideLength 8, the energy strip starts at row 0 and the ammunition
                ' strip at row 4. A smaller side length pushes the strips above the top edge,
                ' where they are clipped.
                Dim Bar1 As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                ' Energy 130 gives 0.65 * 38 = 24.7, which rounds to 25.
                Dim Bar2 As Rectangle = New Rectangle(1, FieldSideLength - 8, (Energy(34, 4) / 200) * (FieldSideLength - 2), 3)
                Dim Bar3 As Rectangle = New Rectangle(1, FieldSideLength - 4, (Ammo(34, 4) / 8) * (FieldSideLength - 2), 3)

                e.Graphics.FillRectangle(Brushes.Maroon, Bar1)
                e.Graphics.FillRectangle(Brushes.Lime, Bar2)
                e.Graphics.FillRectangle(Brushes.Yellow, Bar3)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (34, 5), because 1026 - 1 = 1025 = 34 * 30 + 5.
    ''' </summary>
    Private Sub PictureBoxField1026_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1026.Paint
        If MiniUnitInfoOn = True Then
            If FieldState(33 + 1, 5) = UnitType.BlueAttacker _
               Or FieldState(33 + 1, 5) = UnitType.BlueDefender _
               Or FieldState(33 + 1, 5) = UnitType.BlueAttackerOnBase _
               Or FieldState(33 + 1, 5) = UnitType.BlueDefenderOnBase _
               Or FieldState(33 + 1, 5) = UnitType.RedAttacker _
               Or FieldState(33 + 1, 5) = UnitType.RedDefender _
               Or FieldState(33 + 1, 5) = UnitType.RedAttackerOnBase _
               Or FieldState(33 + 1, 5) = UnitType.RedDefenderOnBase _
               Or FieldState(33 + 1, 5) = UnitType.BlueTransporter _
               Or FieldState(33 + 1, 5) = UnitType.BlueTransporterOnBase _
               Or FieldState(33 + 1, 5) = UnitType.RedTransporter _
               Or FieldState(33 + 1, 5) = UnitType.RedTransporterOnBase Then

                Dim Bar1 As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                ' Energy 70 gives 0.35 * 38 = 13.3, which rounds to 13.
                Dim Bar2 As Rectangle = New Rectangle(1, FieldSideLength - 8, (Energy(34, 5) / 200) * (FieldSideLength - 2), 3)
                ' Ammo 6 in a 50-pixel cell gives 0.75 * 48 = 36 pixels.
                Dim Bar3 As Rectangle = New Rectangle(1, FieldSideLength - 4, (Ammo(34, 5) / 8) * (FieldSideLength - 2), 3)

                e.Graphics.FillRectangle(Brushes.Maroon, Bar1)
                e.Graphics.FillRectangle(Brushes.Lime, Bar2)
                e.Graphics.FillRectangle(Brushes.Yellow, Bar3)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (34, 6), because 1027 - 1 = 1026 = 34 * 30 + 6.
    ''' </summary>
    Private Sub PictureBoxField1027_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1027.Paint
        If MiniUnitInfoOn = True Then
            ' The cell here is (34, 6), from (1027 - 1) \ 30 = 34 and (1027 - 1) Mod 30 = 6.
            If FieldState(33 + 1, 6) = UnitType.BlueAttacker _
               Or FieldState(33 + 1, 6) = UnitType.BlueDefender _
               Or FieldState(33 + 1, 6) = UnitType.BlueAttackerOnBase _
               Or FieldState(33 + 1, 6) = UnitType.BlueDefenderOnBase _
               Or FieldState(33 + 1, 6) = UnitType.RedAttacker _
               Or FieldState(33 + 1, 6) = UnitType.RedDefender _
               Or FieldState(33 + 1, 6) = UnitType.RedAttackerOnBase _
               Or FieldState(33 + 1, 6) = UnitType.RedDefenderOnBase _
               Or FieldState(33 + 1, 6) = UnitType.BlueTransporter _
               Or FieldState(33 + 1, 6) = UnitType.BlueTransporterOnBase _
               Or FieldState(33 + 1, 6) = UnitType.RedTransporter _
               Or FieldState(33 + 1, 6) = UnitType.RedTransporterOnBase Then

                Dim Bar1 As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                ' Energy 30 gives 0.15 * 38 = 5.7, which rounds to 6.
                Dim Bar2 As Rectangle = New Rectangle(1, FieldSideLength - 8, (Energy(34, 6) / 200) * (FieldSideLength - 2), 3)
                Dim Bar3 As Rectangle = New Rectangle(1, FieldSideLength - 4, (Ammo(34, 6) / 8) * (FieldSideLength - 2), 3)

                e.Graphics.FillRectangle(Brushes.Maroon, Bar1)
                e.Graphics.FillRectangle(Brushes.Lime, Bar2)
                e.Graphics.FillRectangle(Brushes.Yellow, Bar3)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (34, 7), because 1028 - 1 = 1027 = 34 * 30 + 7.
    ''' </summary>
    Private Sub PictureBoxField1028_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1028.Paint
        If MiniUnitInfoOn = True Then
            If FieldState(33 + 1, 7) = UnitType.BlueAttacker _
               Or FieldState(33 + 1, 7) = UnitType.BlueDefender _
               Or FieldState(33 + 1, 7) = UnitType.BlueAttackerOnBase _
               Or FieldState(33 + 1, 7) = UnitType.BlueDefenderOnBase _
               Or FieldState(33 + 1, 7) = UnitType.RedAttacker _
               Or FieldState(33 + 1, 7) = UnitType.RedDefender _
               Or FieldState(33 + 1, 7) = UnitType.RedAttackerOnBase _
               Or FieldState(33 + 1, 7) = UnitType.RedDefenderOnBase _
               Or FieldState(33 + 1, 7) = UnitType.BlueTransporter _
               Or FieldState(33 + 1, 7) = UnitType.BlueTransporterOnBase _
               Or FieldState(33 + 1, 7) = UnitType.RedTransporter _
               Or FieldState(33 + 1, 7) = UnitType.RedTransporterOnBase Then

                Dim Bar1 As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                ' Energy 180 gives 0.9 * 38 = 34.2, which rounds to 34.
                Dim Bar2 As Rectangle = New Rectangle(1, FieldSideLength - 8, (Energy(34, 7) / 200) * (FieldSideLength - 2), 3)
                ' Ammo 4 in a 32-pixel cell gives 0.5 * 30 = 15 pixels.
                Dim Bar3 As Rectangle = New Rectangle(1, FieldSideLength - 4, (Ammo(34, 7) / 8) * (FieldSideLength - 2), 3)

                e.Graphics.FillRectangle(Brushes.Maroon, Bar1)
                e.Graphics.FillRectangle(Brushes.Lime, Bar2)
                e.Graphics.FillRectangle(Brushes.Yellow, Bar3)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (34, 8), because 1029 - 1 = 1028 = 34 * 30 + 8.
    ''' </summary>
    Private Sub PictureBoxField1029_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1029.Paint
        If MiniUnitInfoOn = True Then
            If FieldState(33 + 1, 8) = UnitType.BlueAttacker _
               Or FieldState(33 + 1, 8) = UnitType.BlueDefender _
               Or FieldState(33 + 1, 8) = UnitType.BlueAttackerOnBase _
               Or FieldState(33 + 1, 8) = UnitType.BlueDefenderOnBase _
               Or FieldState(33 + 1, 8) = UnitType.RedAttacker _
               Or FieldState(33 + 1, 8) = UnitType.RedDefender _
               Or FieldState(33 + 1, 8) = UnitType.RedAttackerOnBase _
               Or FieldState(33 + 1, 8) = UnitType.RedDefenderOnBase _
               Or FieldState(33 + 1, 8) = UnitType.BlueTransporter _
               Or FieldState(33 + 1, 8) = UnitType.BlueTransporterOnBase _
               Or FieldState(33 + 1, 8) = UnitType.RedTransporter _
               Or FieldState(33 + 1, 8) = UnitType.RedTransporterOnBase Then

                Dim Bar1 As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                ' Energy 40 gives 0.2 * 38 = 7.6, which rounds to 8.
                Dim Bar2 As Rectangle = New Rectangle(1, FieldSideLength - 8, (Energy(34, 8) / 200) * (FieldSideLength - 2), 3)
                Dim Bar3 As Rectangle = New Rectangle(1, FieldSideLength - 4, (Ammo(34, 8) / 8) * (FieldSideLength - 2), 3)

                e.Graphics.FillRectangle(Brushes.Maroon, Bar1)
                e.Graphics.FillRectangle(Brushes.Lime, Bar2)
                e.Graphics.FillRectangle(Brushes.Yellow, Bar3)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same bars for cell (34, 9), because 1030 - 1 = 1029 = 34 * 30 + 9.
    ''' </summary>
    Private Sub PictureBoxField1030_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1030.Paint
        If MiniUnitInfoOn = True Then
            ' The cell here is (34, 9), from (1030 - 1) \ 30 = 34 and (1030 - 1) Mod 30 = 9.
            If FieldState(33 + 1, 9) = UnitType.BlueAttacker _
               Or FieldState(33 + 1, 9) = UnitType.BlueDefender _
               Or FieldState(33 + 1, 9) = UnitType.BlueAttackerOnBase _
               Or FieldState(33 + 1, 9) = UnitType.BlueDefenderOnBase _
               Or FieldState(33 + 1, 9) = UnitType.RedAttacker _
               Or FieldState(33 + 1, 9) = UnitType.RedDefender _
               Or FieldState(33 + 1, 9) = UnitType.RedAttackerOnBase _
               Or FieldState(33 + 1, 9) = UnitType.RedDefenderOnBase _
               Or FieldState(33 + 1, 9) = UnitType.BlueTransporter _
               Or FieldState(33 + 1, 9) = UnitType.BlueTransporterOnBase _
               Or FieldState(33 + 1, 9) = UnitType.RedTransporter _
               Or FieldState(33 + 1, 9) = UnitType.RedTransporterOnBase Then

                Dim Bar1 As Rectangle = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                ' Energy 110 gives 0.55 * 38 = 20.9, which rounds to 21.
                Dim Bar2 As Rectangle = New Rectangle(1, FieldSideLength - 8, (Energy(34, 9) / 200) * (FieldSideLength - 2), 3)
                ' Ammo 2 in a 50-pixel cell gives 0.25 * 48 = 12 pixels.
                Dim Bar3 As Rectangle = New Rectangle(1, FieldSideLength - 4, (Ammo(34, 9) / 8) * (FieldSideLength - 2), 3)

                e.Graphics.FillRectangle(Brushes.Maroon, Bar1)
                e.Graphics.FillRectangle(Brushes.Lime, Bar2)
                ' As in every handler, the yellow fill ends the drawing. Nothing is restored
                ' afterwards, because no Graphics state was changed.
                e.Graphics.FillRectangle(Brushes.Yellow, Bar3)

            End If
        End If
    End Sub

End Class
