' Draws small health and ammunition bars over single map cells of the game form, with one Paint
' handler per PictureBox control and each handler tied to one fixed cell of the script's grid.
' Every handler reads the same shared state from script when it paints: the MiniUnitInfoOn switch,
' the cell's FieldState code, its Energy and Ammo values, and FieldSideLength for the bar
' geometry. A handler draws only when the switch is on and the cell holds one of twelve listed
' unit codes. It then fills a maroon backdrop, lays a lime HP bar over it and adds a yellow ammo
' bar lower in the cell. The handlers cover controls 899 through 920, which the index arithmetic
' places at the end of row 29 and the start of row 30.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    'COMMENT: パネル描画イベント(マップ画面)

    Private Sub PictureBoxField899_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField899.Paint
        ' The Paint event runs after the PictureBox has drawn its own image, so the bars sit on
        ' top of the unit picture. State is read at paint time, so a change to MiniUnitInfoOn,
        ' FieldState, Energy or Ammo appears only after the control repaints, for example after
        ' Invalidate.
        If script.MiniUnitInfoOn Then
            ' Cell indices follow the control number. Control N reads cell (row, col) where N - 1
            ' = row * 30 + col; for 899 that is 898 = 29 * 30 + 28. When copying a handler, change
            ' the index pair in FieldState, Energy and Ammo together, or the bars will describe a
            ' different cell from the one tested here.
            Select Case script.FieldState(29, 28)
                ' Empty Case bodies are deliberate. Visual Basic never falls through, so a
                ' matching unit code leaves the Select and goes on to the drawing code below.
                ' Listing the codes comma-separated in one Case would behave the same way.
                Case FieldStateCode.BlueAttacker
                ' Each colour has an attacker code and a defender code, and each of those has a
                ' separate OnBase code. A unit standing on a base therefore needs its own entry
                ' here; its plain code does not cover it.
                Case FieldStateCode.BlueDefender
                Case FieldStateCode.BlueAttackerOnBase
                Case FieldStateCode.BlueDefenderOnBase
                ' The red codes mirror the blue ones entry for entry. Both sides get the same bar
                ' colours, because nothing after the Select depends on which code matched.
                Case FieldStateCode.RedAttacker
                Case FieldStateCode.RedDefender
                Case FieldStateCode.RedAttackerOnBase
                Case FieldStateCode.RedDefenderOnBase
                ' Transporter codes also come in plain and OnBase forms. Dropping either form
                ' would hide the bars for that unit only while it is on a base, or only while it
                ' is off one.
                Case FieldStateCode.BlueTransporter
                Case FieldStateCode.BlueTransporterOnBase
                Case FieldStateCode.RedTransporter
                Case FieldStateCode.RedTransporterOnBase
                ' Any other state returns without drawing, and that includes an empty cell. A
                ' FieldStateCode value missing from this list gets no bars, so a new unit code has
                ' to be added to the list in every handler.
                Case Else
                    ' Leaving here also skips the backdrop, so an empty cell never shows a maroon
                    ' strip. The test comes before any rectangle is built, so FieldSideLength,
                    ' Energy and Ammo are never read for such a cell.
                    Exit Sub
            End Select
            ' Backdrop for the HP bar. It has a 1-pixel margin on the left and right (x = 1, width
            ' FieldSideLength - 2) and covers rows FieldSideLength - 8 through FieldSideLength -
            ' 6. FieldSideLength must be at least 8 for y to stay inside the cell.
            Dim FullHPRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' The "/" operator divides as Double, so Energy is not truncated before scaling, and
            ' 200 fills the whole backdrop. With FieldSideLength 32 the bar is 30 wide: Energy 100
            ' gives 15, and Energy 5 gives 0.75, which CInt rounds to 1. CInt rounds halves to
            ' even, so 0.5 becomes 0 and 1.5 becomes 2. Nothing here clamps the width, so it grows
            ' in proportion to Energy past 200 as well.
            Dim HPRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(29, 28) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo uses the same scaling against 8. With a 30-pixel bar, Ammo 8 gives 30, Ammo 3
            ' gives 11.25, which rounds to 11, and Ammo 1 gives 3.75, which rounds to 4. It starts
            ' at FieldSideLength - 4, leaving one empty row under the HP bar. It has no backdrop,
            ' so spent ammunition shows as bare cell.
            Dim APRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(29, 28) / 8 * (script.FieldSideLength - 2)), 3)
            ' Order matters: maroon is filled first and lime is painted over it, so the maroon
            ' left visible is the health already lost. Swapping these two calls would hide the
            ' lime bar completely.
            e.Graphics.FillRectangle(Brushes.Maroon, FullHPRect)
            ' A zero width, from Energy 0, fills nothing and leaves the whole backdrop maroon.
            e.Graphics.FillRectangle(Brushes.Lime, HPRect)
            ' Brushes members are shared system brushes, so they are used without Using or
            ' Dispose.
            e.Graphics.FillRectangle(Brushes.Yellow, APRect)
        End If
    End Sub

    ''' <summary>
    ''' Same drawing for cell (29, 29), the last column of row 29 (899 = 29 * 30 + 29). Only the
    ''' index pair differs from the handler above.
    ''' </summary>
    Private Sub PictureBoxField900_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField900.Paint
        ' With MiniUnitInfoOn False the handler reads nothing else from script and draws nothing,
        ' so the cell shows only the PictureBox's own image.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(29, 29)
                Case FieldStateCode.BlueAttacker
                Case FieldStateCode.BlueDefender
                Case FieldStateCode.BlueAttackerOnBase
                Case FieldStateCode.BlueDefenderOnBase
                Case FieldStateCode.RedAttacker
                Case FieldStateCode.RedDefender
                Case FieldStateCode.RedAttackerOnBase
                Case FieldStateCode.RedDefenderOnBase
                Case FieldStateCode.BlueTransporter
                Case FieldStateCode.BlueTransporterOnBase
                Case FieldStateCode.RedTransporter
                Case FieldStateCode.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' With FieldSideLength 24 the backdrop spans x = 1 to 22 on rows 16 to 18, leaving
            ' columns 0 and 23 untouched on either side.
            Dim FullHPRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With that 22-pixel bar, Energy 150 gives 150 / 200 * 22 = 16.5, which CInt turns
            ' into 16 because 16 is the even neighbour.
            Dim HPRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(29, 29) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 5 gives 5 / 8 * 22 = 13.75, which rounds to 14. The ammo rows are 20 to 22, so
            ' row 19 is the gap and row 23, the last row of the cell, stays bare.
            Dim APRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(29, 29) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, FullHPRect)
            e.Graphics.FillRectangle(Brushes.Lime, HPRect)
            ' The yellow bar shares no rows with the maroon and lime ones, so its place in the
            ' drawing order has no effect on what is seen.
            e.Graphics.FillRectangle(Brushes.Yellow, APRect)
        End If
    End Sub

    ''' <summary>
    ''' Row 30 starts here at column 0 (900 = 30 * 30 + 0), right after control 900 showed (29, 29).
    ''' The body matches the other handlers apart from the indices.
    ''' </summary>
    Private Sub PictureBoxField901_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField901.Paint
        ' Nothing drawn here persists between paints, so switching the flag off and repainting
        ' removes the bars from this cell.
        If script.MiniUnitInfoOn Then
            ' Row 30 begins here. The first index is the row and the second is the column, the
            ' same order the Energy and Ammo reads below use.
            Select Case script.FieldState(30, 0)
                Case FieldStateCode.BlueAttacker
                Case FieldStateCode.BlueDefender
                Case FieldStateCode.BlueAttackerOnBase
                Case FieldStateCode.BlueDefenderOnBase
                Case FieldStateCode.RedAttacker
                Case FieldStateCode.RedDefender
                Case FieldStateCode.RedAttackerOnBase
                Case FieldStateCode.RedDefenderOnBase
                Case FieldStateCode.BlueTransporter
                Case FieldStateCode.BlueTransporterOnBase
                Case FieldStateCode.RedTransporter
                Case FieldStateCode.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim FullHPRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 40 the bar is 38 pixels. Energy 60 gives 0.3 * 38 = 11.4, which
            ' becomes 11.
            Dim HPRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 0) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 2 gives 0.25 * 38 = 9.5 and Ammo 6 gives 28.5. Rounding to even makes these 10
            ' and 28, so one more round does not always add the same number of pixels.
            Dim APRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 0) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, FullHPRect)
            e.Graphics.FillRectangle(Brushes.Lime, HPRect)
            e.Graphics.FillRectangle(Brushes.Yellow, APRect)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (30, 1). Keep the three index pairs in step with each other.
    ''' </summary>
    Private Sub PictureBoxField902_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField902.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(30, 1)
                Case FieldStateCode.BlueAttacker
                Case FieldStateCode.BlueDefender
                Case FieldStateCode.BlueAttackerOnBase
                Case FieldStateCode.BlueDefenderOnBase
                Case FieldStateCode.RedAttacker
                Case FieldStateCode.RedDefender
                Case FieldStateCode.RedAttackerOnBase
                Case FieldStateCode.RedDefenderOnBase
                Case FieldStateCode.BlueTransporter
                Case FieldStateCode.BlueTransporterOnBase
                Case FieldStateCode.RedTransporter
                Case FieldStateCode.RedTransporterOnBase
                ' Exit Sub leaves the handler directly, so End If is never reached and nothing
                ' after the Select runs for a cell without a unit.
                Case Else
                    Exit Sub
            End Select
            Dim FullHPRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 16 the bar is 14 pixels, and Energy 100 gives exactly 7. Energy
            ' 250 gives 17.5, which rounds to 18, so the lime runs past the 14-pixel backdrop to x
            ' = 18, beyond the 16-pixel width of the cell.
            Dim HPRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 1) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 1 gives 14 / 8 = 1.75, drawn 2 pixels wide, so even a single round stays
            ' visible at this cell size.
            Dim APRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 1) / 8 * (script.FieldSideLength - 2)), 3)
            ' The backdrop width does not depend on Energy, so at this size the maroon strip is 14
            ' pixels wide whenever a unit code matched.
            e.Graphics.FillRectangle(Brushes.Maroon, FullHPRect)
            e.Graphics.FillRectangle(Brushes.Lime, HPRect)
            e.Graphics.FillRectangle(Brushes.Yellow, APRect)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (30, 2). The scaling constants 200 and 8 are repeated in every handler, so
    ''' changing one means changing all of them.
    ''' </summary>
    Private Sub PictureBoxField903_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField903.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(30, 2)
                Case FieldStateCode.BlueAttacker
                Case FieldStateCode.BlueDefender
                Case FieldStateCode.BlueAttackerOnBase
                Case FieldStateCode.BlueDefenderOnBase
                Case FieldStateCode.RedAttacker
                Case FieldStateCode.RedDefender
                Case FieldStateCode.RedAttackerOnBase
                Case FieldStateCode.RedDefenderOnBase
                Case FieldStateCode.BlueTransporter
                Case FieldStateCode.BlueTransporterOnBase
                Case FieldStateCode.RedTransporter
                Case FieldStateCode.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim FullHPRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 48 the bar is 46 pixels. Energy 199 gives 45.77, which rounds
            ' to 46 and looks the same as a full 200. Energy 1 gives 0.23, which rounds to 0 and
            ' shows no lime at all.
            Dim HPRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 2) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 7 gives 0.875 * 46 = 40.25, drawn 40 wide, which leaves 6 pixels of bare cell
            ' at the right end of the ammo row.
            Dim APRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 2) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, FullHPRect)
            ' Both rectangles start at x = 1 and share y and height, so the lime covers the left
            ' part of the maroon and the maroon shows only to the right of it.
            e.Graphics.FillRectangle(Brushes.Lime, HPRect)
            e.Graphics.FillRectangle(Brushes.Yellow, APRect)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (30, 3). The layout rows and widths come only from FieldSideLength.
    ''' </summary>
    Private Sub PictureBoxField904_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField904.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(30, 3)
                Case FieldStateCode.BlueAttacker
                Case FieldStateCode.BlueDefender
                Case FieldStateCode.BlueAttackerOnBase
                Case FieldStateCode.BlueDefenderOnBase
                Case FieldStateCode.RedAttacker
                Case FieldStateCode.RedDefender
                Case FieldStateCode.RedAttackerOnBase
                Case FieldStateCode.RedDefenderOnBase
                Case FieldStateCode.BlueTransporter
                Case FieldStateCode.BlueTransporterOnBase
                Case FieldStateCode.RedTransporter
                Case FieldStateCode.RedTransporterOnBase
                ' Case Else also catches any stored value that is not a named member of the
                ' enumeration, because Select compares the value as it is and does not check that
                ' it is defined.
                Case Else
                    Exit Sub
            End Select
            ' With FieldSideLength 20 the backdrop is 18 pixels wide and sits on rows 12 to 14.
            Dim FullHPRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 50 gives 50 / 200 * 18 = 4.5, and CInt makes that 4, the even neighbour,
            ' rather than 5.
            Dim HPRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 3) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 4, half of 8, gives 9 pixels, exactly half of the 18-pixel row.
            Dim APRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 3) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, FullHPRect)
            e.Graphics.FillRectangle(Brushes.Lime, HPRect)
            e.Graphics.FillRectangle(Brushes.Yellow, APRect)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (30, 4). The unit-code list must match the other handlers, or this cell alone
    ''' will show or hide bars differently.
    ''' </summary>
    Private Sub PictureBoxField905_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField905.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(30, 4)
                Case FieldStateCode.BlueAttacker
                Case FieldStateCode.BlueDefender
                Case FieldStateCode.BlueAttackerOnBase
                Case FieldStateCode.BlueDefenderOnBase
                Case FieldStateCode.RedAttacker
                Case FieldStateCode.RedDefender
                Case FieldStateCode.RedAttackerOnBase
                Case FieldStateCode.RedDefenderOnBase
                Case FieldStateCode.BlueTransporter
                Case FieldStateCode.BlueTransporterOnBase
                Case FieldStateCode.RedTransporter
                Case FieldStateCode.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' With FieldSideLength 64 the bar is 62 pixels and the HP rows are 56 to 58. The bars
            ' stay 3 pixels high however large the cell is.
            Dim FullHPRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 120 gives 0.6 * 62 = 37.2, which becomes 37.
            Dim HPRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 4) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 3 gives 0.375 * 62 = 23.25, drawn 23 wide.
            Dim APRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 4) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, FullHPRect)
            e.Graphics.FillRectangle(Brushes.Lime, HPRect)
            ' Only the widths scale with the cell. The heights, the 1-pixel side margins and the
            ' row offsets from the bottom of the cell are fixed numbers.
            e.Graphics.FillRectangle(Brushes.Yellow, APRect)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (30, 5). The body is otherwise the same as the handlers above.
    ''' </summary>
    Private Sub PictureBoxField906_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField906.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(30, 5)
                Case FieldStateCode.BlueAttacker
                Case FieldStateCode.BlueDefender
                Case FieldStateCode.BlueAttackerOnBase
                Case FieldStateCode.BlueDefenderOnBase
                Case FieldStateCode.RedAttacker
                Case FieldStateCode.RedDefender
                Case FieldStateCode.RedAttackerOnBase
                Case FieldStateCode.RedDefenderOnBase
                Case FieldStateCode.BlueTransporter
                Case FieldStateCode.BlueTransporterOnBase
                Case FieldStateCode.RedTransporter
                Case FieldStateCode.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' With FieldSideLength 8, the smallest size that keeps y at 0 or more, the HP rows are
            ' 0 to 2, row 3 is the gap, the ammo rows are 4 to 6 and row 7 is bare, so the bars
            ' fill almost the whole cell.
            Dim FullHPRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' At that size the bar is 6 pixels, so Energy 100 gives 3 and each pixel stands for
            ' about 33 points of Energy.
            Dim HPRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 5) / 200 * (script.FieldSideLength - 2)), 3)
            ' Each round is worth 0.75 of a pixel here, so some counts share a width: Ammo 2 gives
            ' 1.5 and Ammo 3 gives 2.25, and both draw 2 pixels.
            Dim APRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 5) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, FullHPRect)
            e.Graphics.FillRectangle(Brushes.Lime, HPRect)
            e.Graphics.FillRectangle(Brushes.Yellow, APRect)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (30, 6). The index pair is the only difference from the neighbouring handlers.
    ''' </summary>
    Private Sub PictureBoxField907_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField907.Paint
        ' The Energy and Ammo values used below are whatever script holds at the moment this
        ' handler runs, read fresh on each paint.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(30, 6)
                Case FieldStateCode.BlueAttacker
                Case FieldStateCode.BlueDefender
                Case FieldStateCode.BlueAttackerOnBase
                Case FieldStateCode.BlueDefenderOnBase
                Case FieldStateCode.RedAttacker
                Case FieldStateCode.RedDefender
                Case FieldStateCode.RedAttackerOnBase
                Case FieldStateCode.RedDefenderOnBase
                Case FieldStateCode.BlueTransporter
                Case FieldStateCode.BlueTransporterOnBase
                Case FieldStateCode.RedTransporter
                Case FieldStateCode.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' With FieldSideLength 32 the backdrop covers x = 1 to 30 on rows 24 to 26, leaving
            ' columns 0 and 31 bare.
            Dim FullHPRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 170 gives 0.85 * 30 = 25.5, which rounds to 26, the even neighbour, so 4
            ' pixels of maroon remain.
            Dim HPRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 6) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 5 gives 18.75, drawn 19 wide.
            Dim APRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 6) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, FullHPRect)
            e.Graphics.FillRectangle(Brushes.Lime, HPRect)
            e.Graphics.FillRectangle(Brushes.Yellow, APRect)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (30, 7). The same unit-code test, layout and scaling are used.
    ''' </summary>
    Private Sub PictureBoxField908_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField908.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(30, 7)
                Case FieldStateCode.BlueAttacker
                Case FieldStateCode.BlueDefender
                Case FieldStateCode.BlueAttackerOnBase
                Case FieldStateCode.BlueDefenderOnBase
                Case FieldStateCode.RedAttacker
                Case FieldStateCode.RedDefender
                Case FieldStateCode.RedAttackerOnBase
                Case FieldStateCode.RedDefenderOnBase
                Case FieldStateCode.BlueTransporter
                Case FieldStateCode.BlueTransporterOnBase
                Case FieldStateCode.RedTransporter
                Case FieldStateCode.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' With FieldSideLength 10 the bar is 8 pixels wide on rows 2 to 4.
            Dim FullHPRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 25 gives exactly 1 pixel, while Energy 12 gives 0.48 and draws nothing.
            Dim HPRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 7) / 200 * (script.FieldSideLength - 2)), 3)
            ' At this size one round of ammo maps to one pixel, so Ammo 5 draws 5 pixels.
            Dim APRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 7) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, FullHPRect)
            e.Graphics.FillRectangle(Brushes.Lime, HPRect)
            e.Graphics.FillRectangle(Brushes.Yellow, APRect)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (30, 8). Control 909 maps to 908 = 30 * 30 + 8.
    ''' </summary>
    Private Sub PictureBoxField909_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField909.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(30, 8)
                Case FieldStateCode.BlueAttacker
                Case FieldStateCode.BlueDefender
                Case FieldStateCode.BlueAttackerOnBase
                Case FieldStateCode.BlueDefenderOnBase
                Case FieldStateCode.RedAttacker
                Case FieldStateCode.RedDefender
                Case FieldStateCode.RedAttackerOnBase
                Case FieldStateCode.RedDefenderOnBase
                Case FieldStateCode.BlueTransporter
                Case FieldStateCode.BlueTransporterOnBase
                Case FieldStateCode.RedTransporter
                Case FieldStateCode.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' The right edge of the backdrop is at x = FieldSideLength - 2 inclusive, the same
            ' edge a full HP bar reaches, so Energy 200 covers the maroon completely.
            Dim FullHPRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' CInt throws OverflowException if the product exceeds the Integer range, which ends
            ' this paint with an exception instead of drawing.
            Dim HPRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 8) / 200 * (script.FieldSideLength - 2)), 3)
            ' An Ammo value above 8 draws past the right edge of the HP bar, just as Energy above
            ' 200 does. Ammo 10 at FieldSideLength 32 gives 37.5, drawn 38 wide.
            Dim APRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 8) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, FullHPRect)
            e.Graphics.FillRectangle(Brushes.Lime, HPRect)
            e.Graphics.FillRectangle(Brushes.Yellow, APRect)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (30, 9). The body is identical apart from the indices.
    ''' </summary>
    Private Sub PictureBoxField910_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField910.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(30, 9)
                Case FieldStateCode.BlueAttacker
                Case FieldStateCode.BlueDefender
                Case FieldStateCode.BlueAttackerOnBase
                Case FieldStateCode.BlueDefenderOnBase
                Case FieldStateCode.RedAttacker
                Case FieldStateCode.RedDefender
                Case FieldStateCode.RedAttackerOnBase
                Case FieldStateCode.RedDefenderOnBase
                Case FieldStateCode.BlueTransporter
                Case FieldStateCode.BlueTransporterOnBase
                Case FieldStateCode.RedTransporter
                Case FieldStateCode.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' With FieldSideLength 12 the bar is 10 pixels, with HP on rows 4 to 6 and ammo on
            ' rows 8 to 10.
            Dim FullHPRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 130 gives 6.5, which rounds down to 6 because 6 is even.
            Dim HPRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 9) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 6 gives 7.5, which rounds up to 8 for the same reason, so halves round up or
            ' down depending on the neighbour.
            Dim APRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 9) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, FullHPRect)
            e.Graphics.FillRectangle(Brushes.Lime, HPRect)
            e.Graphics.FillRectangle(Brushes.Yellow, APRect)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (30, 10). The index pair is the only part that varies.
    ''' </summary>
    Private Sub PictureBoxField911_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField911.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(30, 10)
                Case FieldStateCode.BlueAttacker
                Case FieldStateCode.BlueDefender
                Case FieldStateCode.BlueAttackerOnBase
                Case FieldStateCode.BlueDefenderOnBase
                Case FieldStateCode.RedAttacker
                Case FieldStateCode.RedDefender
                Case FieldStateCode.RedAttackerOnBase
                Case FieldStateCode.RedDefenderOnBase
                Case FieldStateCode.BlueTransporter
                Case FieldStateCode.BlueTransporterOnBase
                Case FieldStateCode.RedTransporter
                Case FieldStateCode.RedTransporterOnBase
                Case Else
                    ' This Exit Sub is the only early return. With the flag on, every other path
                    ' through the handler draws all three rectangles.
                    Exit Sub
            End Select
            ' With FieldSideLength 36 the bar is 34 pixels wide.
            Dim FullHPRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 80 gives 0.4 * 34 = 13.6, drawn 14 wide.
            Dim HPRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 10) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 4 gives 17, exactly half the row.
            Dim APRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 10) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, FullHPRect)
            e.Graphics.FillRectangle(Brushes.Lime, HPRect)
            e.Graphics.FillRectangle(Brushes.Yellow, APRect)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (30, 11). The FieldState, Energy and Ammo indices must agree.
    ''' </summary>
    Private Sub PictureBoxField912_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField912.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(30, 11)
                Case FieldStateCode.BlueAttacker
                Case FieldStateCode.BlueDefender
                Case FieldStateCode.BlueAttackerOnBase
                Case FieldStateCode.BlueDefenderOnBase
                Case FieldStateCode.RedAttacker
                Case FieldStateCode.RedDefender
                Case FieldStateCode.RedAttackerOnBase
                Case FieldStateCode.RedDefenderOnBase
                Case FieldStateCode.BlueTransporter
                Case FieldStateCode.BlueTransporterOnBase
                Case FieldStateCode.RedTransporter
                Case FieldStateCode.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' With FieldSideLength 28 the bar is 26 pixels wide on rows 20 to 22.
            Dim FullHPRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 180 gives 23.4, drawn 23 wide.
            Dim HPRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 11) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 7 gives 22.75, also drawn 23 wide. The two bars end at the same x even though
            ' one stands for 90 percent and the other for 87.5 percent.
            Dim APRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 11) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, FullHPRect)
            e.Graphics.FillRectangle(Brushes.Lime, HPRect)
            e.Graphics.FillRectangle(Brushes.Yellow, APRect)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (30, 12). The same drawing order applies: backdrop, then HP, then ammo.
    ''' </summary>
    Private Sub PictureBoxField913_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField913.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(30, 12)
                Case FieldStateCode.BlueAttacker
                Case FieldStateCode.BlueDefender
                Case FieldStateCode.BlueAttackerOnBase
                Case FieldStateCode.BlueDefenderOnBase
                Case FieldStateCode.RedAttacker
                Case FieldStateCode.RedDefender
                Case FieldStateCode.RedAttackerOnBase
                Case FieldStateCode.RedDefenderOnBase
                Case FieldStateCode.BlueTransporter
                Case FieldStateCode.BlueTransporterOnBase
                Case FieldStateCode.RedTransporter
                Case FieldStateCode.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            Dim FullHPRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 30 the bar is 28 pixels, and Energy 75 gives 10.5, drawn 10
            ' wide.
            Dim HPRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 12) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 0 gives a width of 0 and no yellow at all. The HP row above is then the only
            ' sign that a unit occupies the cell.
            Dim APRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 12) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, FullHPRect)
            e.Graphics.FillRectangle(Brushes.Lime, HPRect)
            e.Graphics.FillRectangle(Brushes.Yellow, APRect)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (30, 13). The body is identical apart from the indices.
    ''' </summary>
    Private Sub PictureBoxField914_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField914.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(30, 13)
                Case FieldStateCode.BlueAttacker
                Case FieldStateCode.BlueDefender
                Case FieldStateCode.BlueAttackerOnBase
                Case FieldStateCode.BlueDefenderOnBase
                Case FieldStateCode.RedAttacker
                Case FieldStateCode.RedDefender
                Case FieldStateCode.RedAttackerOnBase
                Case FieldStateCode.RedDefenderOnBase
                Case FieldStateCode.BlueTransporter
                Case FieldStateCode.BlueTransporterOnBase
                Case FieldStateCode.RedTransporter
                Case FieldStateCode.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' With FieldSideLength 26 each pixel of the 24-pixel bar stands for about 8.3 points
            ' of Energy, and Energy 40 gives 4.8, drawn 5 wide.
            Dim FullHPRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim HPRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 13) / 200 * (script.FieldSideLength - 2)), 3)
            ' At this size each round of ammo is worth exactly 3 pixels, so Ammo 1 draws 3 and
            ' Ammo 8 draws 24.
            Dim APRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 13) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, FullHPRect)
            e.Graphics.FillRectangle(Brushes.Lime, HPRect)
            e.Graphics.FillRectangle(Brushes.Yellow, APRect)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (30, 14). Control 915 maps to 914 = 30 * 30 + 14.
    ''' </summary>
    Private Sub PictureBoxField915_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField915.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(30, 14)
                Case FieldStateCode.BlueAttacker
                Case FieldStateCode.BlueDefender
                Case FieldStateCode.BlueAttackerOnBase
                Case FieldStateCode.BlueDefenderOnBase
                Case FieldStateCode.RedAttacker
                Case FieldStateCode.RedDefender
                Case FieldStateCode.RedAttackerOnBase
                Case FieldStateCode.RedDefenderOnBase
                Case FieldStateCode.BlueTransporter
                Case FieldStateCode.BlueTransporterOnBase
                Case FieldStateCode.RedTransporter
                Case FieldStateCode.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' With FieldSideLength 18 the bar is 16 pixels, with HP on rows 10 to 12, ammo on rows
            ' 14 to 16 and row 17 bare.
            Dim FullHPRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 110 gives 0.55 * 16 = 8.8, drawn 9 wide.
            Dim HPRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 14) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 5 gives 10 pixels, since each round is exactly 2 pixels at this size.
            Dim APRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 14) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, FullHPRect)
            e.Graphics.FillRectangle(Brushes.Lime, HPRect)
            e.Graphics.FillRectangle(Brushes.Yellow, APRect)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (30, 15). The index pair is the only difference.
    ''' </summary>
    Private Sub PictureBoxField916_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField916.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(30, 15)
                Case FieldStateCode.BlueAttacker
                Case FieldStateCode.BlueDefender
                Case FieldStateCode.BlueAttackerOnBase
                Case FieldStateCode.BlueDefenderOnBase
                Case FieldStateCode.RedAttacker
                Case FieldStateCode.RedDefender
                Case FieldStateCode.RedAttackerOnBase
                Case FieldStateCode.RedDefenderOnBase
                Case FieldStateCode.BlueTransporter
                Case FieldStateCode.BlueTransporterOnBase
                Case FieldStateCode.RedTransporter
                Case FieldStateCode.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' With FieldSideLength 50 the bar is 48 pixels wide.
            Dim FullHPRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 10 gives 2.4, drawn 2 wide.
            Dim HPRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 15) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 2 gives 12, a quarter of the row.
            Dim APRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 15) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, FullHPRect)
            e.Graphics.FillRectangle(Brushes.Lime, HPRect)
            e.Graphics.FillRectangle(Brushes.Yellow, APRect)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (30, 16). The same unit-code list and scaling are used.
    ''' </summary>
    Private Sub PictureBoxField917_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField917.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(30, 16)
                Case FieldStateCode.BlueAttacker
                Case FieldStateCode.BlueDefender
                Case FieldStateCode.BlueAttackerOnBase
                Case FieldStateCode.BlueDefenderOnBase
                Case FieldStateCode.RedAttacker
                Case FieldStateCode.RedDefender
                Case FieldStateCode.RedAttackerOnBase
                Case FieldStateCode.RedDefenderOnBase
                Case FieldStateCode.BlueTransporter
                Case FieldStateCode.BlueTransporterOnBase
                Case FieldStateCode.RedTransporter
                Case FieldStateCode.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' Rectangle is a structure, so these three locals are plain values that need no
            ' disposal once the paint ends.
            Dim FullHPRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With FieldSideLength 34 the bar is 32 pixels, and Energy 90 gives 14.4, drawn 14
            ' wide.
            Dim HPRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 16) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 3 gives exactly 12, since each round is worth 4 pixels at this size.
            Dim APRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 16) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, FullHPRect)
            e.Graphics.FillRectangle(Brushes.Lime, HPRect)
            e.Graphics.FillRectangle(Brushes.Yellow, APRect)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (30, 17). The body is identical apart from the indices.
    ''' </summary>
    Private Sub PictureBoxField918_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField918.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(30, 17)
                Case FieldStateCode.BlueAttacker
                Case FieldStateCode.BlueDefender
                Case FieldStateCode.BlueAttackerOnBase
                Case FieldStateCode.BlueDefenderOnBase
                Case FieldStateCode.RedAttacker
                Case FieldStateCode.RedDefender
                Case FieldStateCode.RedAttackerOnBase
                Case FieldStateCode.RedDefenderOnBase
                Case FieldStateCode.BlueTransporter
                Case FieldStateCode.BlueTransporterOnBase
                Case FieldStateCode.RedTransporter
                Case FieldStateCode.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' With FieldSideLength 22 the bar is 20 pixels wide on rows 14 to 16.
            Dim FullHPRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 30 gives exactly 3 pixels, one pixel for every 10 points.
            Dim HPRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 17) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 7 gives 17.5, which rounds up to 18 because 18 is even.
            Dim APRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 17) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, FullHPRect)
            e.Graphics.FillRectangle(Brushes.Lime, HPRect)
            e.Graphics.FillRectangle(Brushes.Yellow, APRect)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (30, 18). The FieldState, Energy and Ammo indices must agree.
    ''' </summary>
    Private Sub PictureBoxField919_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField919.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(30, 18)
                Case FieldStateCode.BlueAttacker
                Case FieldStateCode.BlueDefender
                Case FieldStateCode.BlueAttackerOnBase
                Case FieldStateCode.BlueDefenderOnBase
                Case FieldStateCode.RedAttacker
                Case FieldStateCode.RedDefender
                Case FieldStateCode.RedAttackerOnBase
                Case FieldStateCode.RedDefenderOnBase
                Case FieldStateCode.BlueTransporter
                Case FieldStateCode.BlueTransporterOnBase
                Case FieldStateCode.RedTransporter
                Case FieldStateCode.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' With FieldSideLength 44 the bar is 42 pixels wide.
            Dim FullHPRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 140 gives 0.7 * 42 = 29.4, drawn 29 wide.
            Dim HPRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 18) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 1 gives 5.25, drawn 5 wide.
            Dim APRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 18) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, FullHPRect)
            e.Graphics.FillRectangle(Brushes.Lime, HPRect)
            e.Graphics.FillRectangle(Brushes.Yellow, APRect)
        End If
    End Sub

    ''' <summary>
    ''' Bars for cell (30, 19). Control 920 maps to 919 = 30 * 30 + 19.
    ''' </summary>
    Private Sub PictureBoxField920_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField920.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(30, 19)
                Case FieldStateCode.BlueAttacker
                Case FieldStateCode.BlueDefender
                Case FieldStateCode.BlueAttackerOnBase
                Case FieldStateCode.BlueDefenderOnBase
                Case FieldStateCode.RedAttacker
                Case FieldStateCode.RedDefender
                Case FieldStateCode.RedAttackerOnBase
                Case FieldStateCode.RedDefenderOnBase
                Case FieldStateCode.BlueTransporter
                Case FieldStateCode.BlueTransporterOnBase
                Case FieldStateCode.RedTransporter
                Case FieldStateCode.RedTransporterOnBase
                Case Else
                    Exit Sub
            End Select
            ' With FieldSideLength 32 the bar is 30 pixels, so each pixel stands for about 6.7
            ' points of Energy.
            Dim FullHPRect As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 3 gives 0.45, which rounds to 0 and shows no lime. Energy 4 gives 0.6, which
            ' rounds to 1, so the lime first appears at 4.
            Dim HPRect As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(30, 19) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 8 gives the full 30 pixels, so a unit with full ammunition fills the yellow row
            ' from x = 1 to 30.
            Dim APRect As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(30, 19) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, FullHPRect)
            e.Graphics.FillRectangle(Brushes.Lime, HPRect)
            e.Graphics.FillRectangle(Brushes.Yellow, APRect)
        End If
    End Sub

End Class
