' Draws small energy and ammo bars over 22 board cells, those whose first FieldState index is 5,
' each in its own PictureBox numbered 151 to 172. Each Paint handler reads the shared script
' object. It checks MiniUnitInfoOn and tests the cell's FieldState value against twelve unit
' states. It then scales that cell's Energy against 200 and its Ammo against 8 to the width
' FieldSideLength - 2, and fills three rectangles. The handlers keep no state of their own and
' only read from script. Option Strict On is why every scaled width goes through CInt before it
' reaches the Integer-based Rectangle constructor.
Option Strict On
Option Explicit On

Partial Public Class FormGame
    Inherits System.Windows.Forms.Form
#Region "描画処理などのイベント"


    ''' <summary>
    ''' Paint handler for the board cell stored at FieldState(5, 0). Every handler in this region
    ''' has the same body. The box number minus 151 gives the second index, so PictureBoxField172
    ''' reads (5, 21). A change to the layout, the unit list or the scaling has to be made in all 22
    ''' copies. The Paint event is raised after the PictureBox has drawn its image, so the bars land
    ''' on top of it. They are redrawn only when the box repaints, so new Energy or Ammo values
    ''' appear only after the box is invalidated.
    ''' </summary>
    Private Sub PictureBoxField151_Paint(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.PaintEventArgs) _
            Handles PictureBoxField151.Paint
        ' With the option off nothing is drawn here, and the cell shows only its own image.
        If script.MiniUnitInfoOn Then
            ' Only the twelve unit states below get bars. There is no Case Else, so any other
            ' value of FieldState draws nothing. A new unit state has to be added to this list in
            ' every handler, or its bars never appear.
            Select Case script.FieldState(5, 0)
                ' Select Case reads FieldState(5, 0) once and compares it with each listed value;
                ' a match on any one of them enters this branch. Base and non-base variants of the
                ' same unit therefore draw the same bars.
                Case UnitState.BlueAttacker, _
                     UnitState.BlueDefender, _
                     UnitState.BlueAttackerOnBase, _
                     UnitState.BlueDefenderOnBase, _
                     UnitState.RedAttacker, _
                     UnitState.RedDefender, _
                     UnitState.RedAttackerOnBase, _
                     UnitState.RedDefenderOnBase, _
                     UnitState.BlueTransporter, _
                     UnitState.BlueTransporterOnBase, _
                     UnitState.RedTransporter, _
                     UnitState.RedTransporterOnBase

                    ' All three rectangles are in pixels relative to the box's top-left corner.
                    ' Their size comes from script.FieldSideLength, not from the box's own Width
                    ' or Height, so the bars sit at the bottom edge only while the box is
                    ' FieldSideLength pixels tall.
                    Dim rectting, rectEnergy, rectBullet As Rectangle

                    ' Background strip: inset one pixel from the left, FieldSideLength - 2 wide
                    ' and three pixels high, at rows S - 8 to S - 6. With S = 32 it covers x 1 to
                    ' 30 and y 24 to 26. The top is non-negative only when FieldSideLength is at
                    ' least 8. It lies behind the energy row only; the ammo row below has no strip
                    ' of its own.
                    rectting = New Rectangle(1, _
                                            script.FieldSideLength - 8, _
                                            script.FieldSideLength - 2, 3)
                    ' The energy bar shares the strip's top and left edge, so a full bar exactly
                    ' covers it. Its width scales Energy against 200. "/" is not integer division,
                    ' so the fraction survives until CInt rounds to the nearest integer, with
                    ' halves going to the even one. With S = 32 the full width is 30. Energy 100
                    ' gives 15 pixels, 150 gives 22.5 which rounds to 22, and 0 gives an empty
                    ' rectangle. Energy above 200 gives a bar longer than the strip.
                    rectEnergy = New Rectangle(1, _
                                              script.FieldSideLength - 8, _
                                              CInt((script.Energy(5, 0) / 200 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' The ammo bar starts at row S - 4, which leaves row S - 5 blank between the
                    ' two bars, and ends at row S - 2, one pixel above the bottom edge. Its width
                    ' scales Ammo against 8 in the same way. With S = 32, Ammo 8 fills all 30
                    ' pixels, 3 gives 11.25 which rounds to 11, and 5 gives 18.75 which rounds to
                    ' 19.
                    rectBullet = New Rectangle(1, _
                                              script.FieldSideLength - 4, _
                                              CInt((script.Ammo(5, 0) / 8 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' These are the shared stock brushes from System.Drawing.Brushes, so they are
                    ' not disposed here.
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, rectting)
                    ' This fill must come after the maroon one. In the other order the strip would
                    ' paint over the energy bar. Maroon left visible to the right of the green is
                    ' the missing energy.
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, rectEnergy)
                    ' This bar does not overlap the other two, so its place in the drawing order
                    ' does not matter.
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, rectBullet)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same drawing as PictureBoxField151_Paint, but for FieldState(5, 1). Layout, unit list and
    ''' scaling must stay in step with the other 21 handlers.
    ''' </summary>
    Private Sub PictureBoxField152_Paint(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.PaintEventArgs) _
            Handles PictureBoxField152.Paint
        ' MiniUnitInfoOn is read again on each paint. Turning it off hides the bars only as each
        ' box is repainted; until then the bars already drawn stay on screen.
        If script.MiniUnitInfoOn Then
            ' The first index is 5 in all 22 handlers. Only the second index changes, from 0 to
            ' 21, and it is 1 here for PictureBoxField152.
            Select Case script.FieldState(5, 1)
                Case UnitState.BlueAttacker, _
                     UnitState.BlueDefender, _
                     UnitState.BlueAttackerOnBase, _
                     UnitState.BlueDefenderOnBase, _
                     UnitState.RedAttacker, _
                     UnitState.RedDefender, _
                     UnitState.RedAttackerOnBase, _
                     UnitState.RedDefenderOnBase, _
                     UnitState.BlueTransporter, _
                     UnitState.BlueTransporterOnBase, _
                     UnitState.RedTransporter, _
                     UnitState.RedTransporterOnBase

                    ' Option Explicit On requires this declaration. The single As clause gives all
                    ' three names the Rectangle structure type, so none of them can be Nothing,
                    ' and each is assigned before it is filled.
                    Dim rectting, rectEnergy, rectBullet As Rectangle

                    ' The strip's right edge is 1 + (S - 2) = S - 1, which is exclusive. With S =
                    ' 40 it covers x 1 to 38 and leaves column 39 blank, matching the one-pixel
                    ' inset on the left.
                    rectting = New Rectangle(1, _
                                            script.FieldSideLength - 8, _
                                            script.FieldSideLength - 2, 3)
                    ' Scaling example with FieldSideLength 40: the full width is 38, and Energy 50
                    ' gives 9.5, which CInt rounds to the even 10.
                    rectEnergy = New Rectangle(1, _
                                              script.FieldSideLength - 8, _
                                              CInt((script.Energy(5, 1) / 200 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' With S = 40, Ammo 8 gives 38 pixels, the same width as the strip, and Ammo 2
                    ' gives 9.5, which CInt rounds to the even 10.
                    rectBullet = New Rectangle(1, _
                                              script.FieldSideLength - 4, _
                                              CInt((script.Ammo(5, 1) / 8 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' Maroon is filled as soon as a listed unit is found, even at Energy 0, so a
                    ' unit with no energy still shows a full maroon strip and no green.
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, rectting)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, rectEnergy)
                    ' The yellow bar has no maroon strip behind it, so with Ammo 0 the cell's own
                    ' image shows through rows S - 4 to S - 2.
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, rectBullet)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Draws the cell at FieldState(5, 2) on PictureBoxField153. Energy and Ammo are read at that
    ''' same index, so all three indexes must stay equal or the bars would show another cell's
    ''' values.
    ''' </summary>
    Private Sub PictureBoxField153_Paint(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.PaintEventArgs) _
            Handles PictureBoxField153.Paint
        ' With the option off the handler returns at once, and Energy, Ammo and FieldSideLength
        ' are not read at all.
        If script.MiniUnitInfoOn Then
            ' The handler never looks at sender. Attaching this method to another box would still
            ' draw the bars for cell (5, 2).
            Select Case script.FieldState(5, 2)
                Case UnitState.BlueAttacker, _
                     UnitState.BlueDefender, _
                     UnitState.BlueAttackerOnBase, _
                     UnitState.BlueDefenderOnBase, _
                     UnitState.RedAttacker, _
                     UnitState.RedDefender, _
                     UnitState.RedAttackerOnBase, _
                     UnitState.RedDefenderOnBase, _
                     UnitState.BlueTransporter, _
                     UnitState.BlueTransporterOnBase, _
                     UnitState.RedTransporter, _
                     UnitState.RedTransporterOnBase

                    Dim rectting, rectEnergy, rectBullet As Rectangle

                    ' With S = 16 the strip is 14 pixels wide on rows 8 to 10. The ammo bar then
                    ' sits on rows 12 to 14, leaving row 11 and row 15 clear.
                    rectting = New Rectangle(1, _
                                            script.FieldSideLength - 8, _
                                            script.FieldSideLength - 2, 3)
                    ' With S = 16, Energy 50 gives 3.5, which rounds to the even 4, and Energy 150
                    ' gives 10.5, which rounds to the even 10.
                    rectEnergy = New Rectangle(1, _
                                              script.FieldSideLength - 8, _
                                              CInt((script.Energy(5, 2) / 200 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' With FieldSideLength 40, Ammo 1 gives 4.75 and rounds to 5 pixels, and Ammo
                    ' 4 gives exactly half, 19.
                    rectBullet = New Rectangle(1, _
                                              script.FieldSideLength - 4, _
                                              CInt((script.Ammo(5, 2) / 8 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' e.Graphics belongs to the paint event; this handler neither creates nor
                    ' disposes it.
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, rectting)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, rectBullet)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handler for FieldState(5, 3) on PictureBoxField154. Nothing is drawn unless the option is on
    ''' and the cell holds one of the twelve listed unit states.
    ''' </summary>
    Private Sub PictureBoxField154_Paint(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.PaintEventArgs) _
            Handles PictureBoxField154.Paint
        ' This method runs only through its Handles clause, which requires PictureBoxField154 to
        ' be declared WithEvents. If that box is renamed or replaced, the clause must change with
        ' it, or the handler is never called.
        If script.MiniUnitInfoOn Then
            ' Each base variant, such as BlueAttackerOnBase, is listed as its own entry, and a
            ' unit standing on a base gets the same bars as one that is not.
            Select Case script.FieldState(5, 3)
                Case UnitState.BlueAttacker, _
                     UnitState.BlueDefender, _
                     UnitState.BlueAttackerOnBase, _
                     UnitState.BlueDefenderOnBase, _
                     UnitState.RedAttacker, _
                     UnitState.RedDefender, _
                     UnitState.RedAttackerOnBase, _
                     UnitState.RedDefenderOnBase, _
                     UnitState.BlueTransporter, _
                     UnitState.BlueTransporterOnBase, _
                     UnitState.RedTransporter, _
                     UnitState.RedTransporterOnBase

                    Dim rectting, rectEnergy, rectBullet As Rectangle

                    ' With S = 20 the strip spans x 1 to 18 on rows 12 to 14.
                    rectting = New Rectangle(1, _
                                            script.FieldSideLength - 8, _
                                            script.FieldSideLength - 2, 3)
                    ' Widths are computed on every paint, so they follow the Energy and Ammo
                    ' values current at the moment the box repaints.
                    rectEnergy = New Rectangle(1, _
                                              script.FieldSideLength - 8, _
                                              CInt((script.Energy(5, 3) / 200 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' With S = 20, Ammo 2 gives 4.5, rounded to the even 4, and Ammo 6 gives 13.5,
                    ' rounded to the even 14. Ammo 5 gives 11.25, so 11.
                    rectBullet = New Rectangle(1, _
                                              script.FieldSideLength - 4, _
                                              CInt((script.Ammo(5, 3) / 8 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' FillRectangle fills the interior of the rectangle. A height of 3 means rows
                    ' top, top + 1 and top + 2, so the strip's last row is S - 6.
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, rectting)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, rectBullet)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handler for FieldState(5, 4) on PictureBoxField155. Its body is identical to the other
    ''' handlers apart from the index.
    ''' </summary>
    Private Sub PictureBoxField155_Paint(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.PaintEventArgs) _
            Handles PictureBoxField155.Paint
        ' Nothing is carried from one paint to the next. Every value comes from script at the
        ' moment the event fires.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(5, 4)
                Case UnitState.BlueAttacker, _
                     UnitState.BlueDefender, _
                     UnitState.BlueAttackerOnBase, _
                     UnitState.BlueDefenderOnBase, _
                     UnitState.RedAttacker, _
                     UnitState.RedDefender, _
                     UnitState.RedAttackerOnBase, _
                     UnitState.RedDefenderOnBase, _
                     UnitState.BlueTransporter, _
                     UnitState.BlueTransporterOnBase, _
                     UnitState.RedTransporter, _
                     UnitState.RedTransporterOnBase

                    Dim rectting, rectEnergy, rectBullet As Rectangle

                    ' At S = 24 the strip covers x 1 to 22 on rows 16 to 18.
                    rectting = New Rectangle(1, _
                                            script.FieldSideLength - 8, _
                                            script.FieldSideLength - 2, 3)
                    ' At S = 24, Energy 175 gives 0.875 of 22, which is 19.25, so 19 pixels. That
                    ' leaves maroon showing at x 20 to 22.
                    rectEnergy = New Rectangle(1, _
                                              script.FieldSideLength - 8, _
                                              CInt((script.Energy(5, 4) / 200 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' With FieldSideLength 24 the full width is 22. Ammo 6 gives 16.5, which
                    ' rounds to the even 16, and Ammo 2 gives 5.5, which rounds to 6.
                    rectBullet = New Rectangle(1, _
                                              script.FieldSideLength - 4, _
                                              CInt((script.Ammo(5, 4) / 8 _
                                              * (script.FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, rectting)
                    ' Energy above 200 runs the lime bar past the strip. At S = 24, Energy 220
                    ' gives 24.2, so 24 pixels spanning x 1 to 24. If the box is also 24 pixels
                    ' wide, its last column is 23, and the final lime column is clipped away.
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, rectBullet)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handler for FieldState(5, 5) on PictureBoxField156, with the same layout, unit list and
    ''' scaling as the others.
    ''' </summary>
    Private Sub PictureBoxField156_Paint(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.PaintEventArgs) _
            Handles PictureBoxField156.Paint
        ' Without this check, bars would be drawn on every cell holding a listed unit, whatever
        ' the setting.
        If script.MiniUnitInfoOn Then
            ' Any value outside the twelve listed ones leaves the Select Case without drawing, so
            ' the box shows only its image.
            Select Case script.FieldState(5, 5)
                Case UnitState.BlueAttacker, _
                     UnitState.BlueDefender, _
                     UnitState.BlueAttackerOnBase, _
                     UnitState.BlueDefenderOnBase, _
                     UnitState.RedAttacker, _
                     UnitState.RedDefender, _
                     UnitState.RedAttackerOnBase, _
                     UnitState.RedDefenderOnBase, _
                     UnitState.BlueTransporter, _
                     UnitState.BlueTransporterOnBase, _
                     UnitState.RedTransporter, _
                     UnitState.RedTransporterOnBase

                    Dim rectting, rectEnergy, rectBullet As Rectangle

                    ' Below S = 8 the strip's top turns negative. At S = 6 it starts at row -2;
                    ' the two rows above the box are clipped and only row 0 remains visible.
                    rectting = New Rectangle(1, _
                                            script.FieldSideLength - 8, _
                                            script.FieldSideLength - 2, 3)
                    ' At FieldSideLength 24, Energy 200 fills all 22 pixels, and Energy 10 gives
                    ' 1.1, so 1 pixel.
                    rectEnergy = New Rectangle(1, _
                                              script.FieldSideLength - 8, _
                                              CInt((script.Energy(5, 5) / 200 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' At S = 24, Ammo 1 gives 2.75, so 3 pixels, and Ammo 3 gives 8.25, so 8
                    ' pixels.
                    rectBullet = New Rectangle(1, _
                                              script.FieldSideLength - 4, _
                                              CInt((script.Ammo(5, 5) / 8 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' The maroon strip is always full width whatever the Energy value, so its
                    ' right end marks where a full energy bar would stop.
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, rectting)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, rectBullet)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handler for FieldState(5, 6) on PictureBoxField157. The Energy and Ammo indexes must match
    ''' the FieldState index.
    ''' </summary>
    Private Sub PictureBoxField157_Paint(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.PaintEventArgs) _
            Handles PictureBoxField157.Paint
        ' sender is not used. The target box is fixed by the Handles clause, and the cell is fixed
        ' by the indexes inside.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(5, 6)
                Case UnitState.BlueAttacker, _
                     UnitState.BlueDefender, _
                     UnitState.BlueAttackerOnBase, _
                     UnitState.BlueDefenderOnBase, _
                     UnitState.RedAttacker, _
                     UnitState.RedDefender, _
                     UnitState.RedAttackerOnBase, _
                     UnitState.RedDefenderOnBase, _
                     UnitState.BlueTransporter, _
                     UnitState.BlueTransporterOnBase, _
                     UnitState.RedTransporter, _
                     UnitState.RedTransporterOnBase

                    Dim rectting, rectEnergy, rectBullet As Rectangle

                    ' The strip width depends only on FieldSideLength. At S = 2 it is 0 pixels
                    ' wide, and below 2 it is negative.
                    rectting = New Rectangle(1, _
                                            script.FieldSideLength - 8, _
                                            script.FieldSideLength - 2, 3)
                    ' The quotient keeps its fraction, so small values can still vanish in
                    ' rounding. At S = 32, Energy 3 gives 0.45, which rounds to 0 and shows no
                    ' green; Energy 4 gives 0.6, the first value that shows a pixel.
                    rectEnergy = New Rectangle(1, _
                                              script.FieldSideLength - 8, _
                                              CInt((script.Energy(5, 6) / 200 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' Ammo above 8 overruns in the same way as Energy above 200. At S = 32, Ammo
                    ' 10 gives 37.5, which rounds to the even 38.
                    rectBullet = New Rectangle(1, _
                                              script.FieldSideLength - 4, _
                                              CInt((script.Ammo(5, 6) / 8 _
                                              * (script.FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, rectting)
                    ' Keep this fill after the maroon one so the strip does not cover it.
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, rectEnergy)
                    ' The yellow bar ends at row S - 2, so the bottom row, S - 1, is left
                    ' untouched in every handler.
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, rectBullet)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handler for FieldState(5, 7) on PictureBoxField158.
    ''' </summary>
    Private Sub PictureBoxField158_Paint(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.PaintEventArgs) _
            Handles PictureBoxField158.Paint
        If script.MiniUnitInfoOn Then
            ' The twelve entries are Attacker, Defender and Transporter, each for blue and red,
            ' each on a base or not.
            Select Case script.FieldState(5, 7)
                Case UnitState.BlueAttacker, _
                     UnitState.BlueDefender, _
                     UnitState.BlueAttackerOnBase, _
                     UnitState.BlueDefenderOnBase, _
                     UnitState.RedAttacker, _
                     UnitState.RedDefender, _
                     UnitState.RedAttackerOnBase, _
                     UnitState.RedDefenderOnBase, _
                     UnitState.BlueTransporter, _
                     UnitState.BlueTransporterOnBase, _
                     UnitState.RedTransporter, _
                     UnitState.RedTransporterOnBase

                    ' Rectangle is a value type. These three locals are built afresh on each
                    ' paint, and nothing carries over to the next one.
                    Dim rectting, rectEnergy, rectBullet As Rectangle

                    ' At S = 48 the strip spans x 1 to 46 on rows 40 to 42, and the ammo bar sits
                    ' on rows 44 to 46.
                    rectting = New Rectangle(1, _
                                            script.FieldSideLength - 8, _
                                            script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 48 the full width is 46, and Energy 100 gives exactly
                    ' 23.
                    rectEnergy = New Rectangle(1, _
                                              script.FieldSideLength - 8, _
                                              CInt((script.Energy(5, 7) / 200 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' At the same size, Ammo 7 gives 40.25 and rounds to 40.
                    rectBullet = New Rectangle(1, _
                                              script.FieldSideLength - 4, _
                                              CInt((script.Ammo(5, 7) / 8 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' If an Energy or Ammo value scales to a width beyond the Integer range, CInt
                    ' throws an OverflowException inside this Paint handler.
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, rectting)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, rectBullet)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handler for FieldState(5, 8) on PictureBoxField159.
    ''' </summary>
    Private Sub PictureBoxField159_Paint(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.PaintEventArgs) _
            Handles PictureBoxField159.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(5, 8)
                Case UnitState.BlueAttacker, _
                     UnitState.BlueDefender, _
                     UnitState.BlueAttackerOnBase, _
                     UnitState.BlueDefenderOnBase, _
                     UnitState.RedAttacker, _
                     UnitState.RedDefender, _
                     UnitState.RedAttackerOnBase, _
                     UnitState.RedDefenderOnBase, _
                     UnitState.BlueTransporter, _
                     UnitState.BlueTransporterOnBase, _
                     UnitState.RedTransporter, _
                     UnitState.RedTransporterOnBase

                    ' The strip and the energy bar share the same position and height and differ
                    ' only in width. The ammo bar keeps the same left edge but sits four rows
                    ' lower.
                    Dim rectting, rectEnergy, rectBullet As Rectangle

                    ' At FieldSideLength 8, the smallest size that keeps the top at 0 or below the
                    ' top edge, the strip occupies rows 0 to 2 and the ammo bar rows 4 to 6, each
                    ' 6 pixels wide at full value.
                    rectting = New Rectangle(1, _
                                            script.FieldSideLength - 8, _
                                            script.FieldSideLength - 2, 3)
                    ' At S = 8, Energy 100 fills 3 of the 6 strip pixels, and Energy 50 gives 1.5,
                    ' which rounds to the even 2.
                    rectEnergy = New Rectangle(1, _
                                              script.FieldSideLength - 8, _
                                              CInt((script.Energy(5, 8) / 200 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' At S = 8, Ammo 4 gives 3 pixels, and Ammo 1 gives 0.75, which rounds to 1.
                    rectBullet = New Rectangle(1, _
                                              script.FieldSideLength - 4, _
                                              CInt((script.Ammo(5, 8) / 8 _
                                              * (script.FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, rectting)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, rectBullet)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handler for FieldState(5, 9) on PictureBoxField160.
    ''' </summary>
    Private Sub PictureBoxField160_Paint(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.PaintEventArgs) _
            Handles PictureBoxField160.Paint
        ' All 22 handlers use the same gate, so the setting shows or hides bars for the whole
        ' group at once as the boxes repaint.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(5, 9)
                Case UnitState.BlueAttacker, _
                     UnitState.BlueDefender, _
                     UnitState.BlueAttackerOnBase, _
                     UnitState.BlueDefenderOnBase, _
                     UnitState.RedAttacker, _
                     UnitState.RedDefender, _
                     UnitState.RedAttackerOnBase, _
                     UnitState.RedDefenderOnBase, _
                     UnitState.BlueTransporter, _
                     UnitState.BlueTransporterOnBase, _
                     UnitState.RedTransporter, _
                     UnitState.RedTransporterOnBase

                    Dim rectting, rectEnergy, rectBullet As Rectangle

                    ' With S = 28 the strip covers x 1 to 26 on rows 20 to 22.
                    rectting = New Rectangle(1, _
                                            script.FieldSideLength - 8, _
                                            script.FieldSideLength - 2, 3)
                    ' At S = 28, Energy 100 gives 13 pixels, and Energy 60 gives 7.8, which rounds
                    ' to 8.
                    rectEnergy = New Rectangle(1, _
                                              script.FieldSideLength - 8, _
                                              CInt((script.Energy(5, 9) / 200 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' At S = 28, Ammo 3 gives 9.75, so 10, and Ammo 1 gives 3.25, so 3.
                    rectBullet = New Rectangle(1, _
                                              script.FieldSideLength - 4, _
                                              CInt((script.Ammo(5, 9) / 8 _
                                              * (script.FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, rectting)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, rectEnergy)
                    ' Nothing in this handler changes the transform or clip of e.Graphics, so the
                    ' rectangle coordinates map straight to the box's pixels.
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, rectBullet)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handler for FieldState(5, 10) on PictureBoxField161.
    ''' </summary>
    Private Sub PictureBoxField161_Paint(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.PaintEventArgs) _
            Handles PictureBoxField161.Paint
        ' When the option is on but the cell holds no listed unit, the handler still runs the
        ' Select Case and then exits without drawing.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(5, 10)
                Case UnitState.BlueAttacker, _
                     UnitState.BlueDefender, _
                     UnitState.BlueAttackerOnBase, _
                     UnitState.BlueDefenderOnBase, _
                     UnitState.RedAttacker, _
                     UnitState.RedDefender, _
                     UnitState.RedAttackerOnBase, _
                     UnitState.RedDefenderOnBase, _
                     UnitState.BlueTransporter, _
                     UnitState.BlueTransporterOnBase, _
                     UnitState.RedTransporter, _
                     UnitState.RedTransporterOnBase

                    Dim rectting, rectEnergy, rectBullet As Rectangle

                    ' With S = 36 the strip covers rows 28 to 30 and the ammo bar rows 32 to 34.
                    rectting = New Rectangle(1, _
                                            script.FieldSideLength - 8, _
                                            script.FieldSideLength - 2, 3)
                    ' At S = 36 the full width is 34. Energy 20 gives 3.4, so 3 pixels, and Energy
                    ' 100 gives 17.
                    rectEnergy = New Rectangle(1, _
                                              script.FieldSideLength - 8, _
                                              CInt((script.Energy(5, 10) / 200 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' At S = 36, Ammo 2 gives 8.5, rounded to the even 8, while Ammo 6 gives 25.5,
                    ' rounded to the even 26.
                    rectBullet = New Rectangle(1, _
                                              script.FieldSideLength - 4, _
                                              CInt((script.Ammo(5, 10) / 8 _
                                              * (script.FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, rectting)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, rectBullet)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handler for FieldState(5, 11) on PictureBoxField162.
    ''' </summary>
    Private Sub PictureBoxField162_Paint(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.PaintEventArgs) _
            Handles PictureBoxField162.Paint
        ' FieldSideLength is read on every paint. Changing it moves and resizes the bars on the
        ' next repaint, but it does not change the size of the box itself.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(5, 11)
                Case UnitState.BlueAttacker, _
                     UnitState.BlueDefender, _
                     UnitState.BlueAttackerOnBase, _
                     UnitState.BlueDefenderOnBase, _
                     UnitState.RedAttacker, _
                     UnitState.RedDefender, _
                     UnitState.RedAttackerOnBase, _
                     UnitState.RedDefenderOnBase, _
                     UnitState.BlueTransporter, _
                     UnitState.BlueTransporterOnBase, _
                     UnitState.RedTransporter, _
                     UnitState.RedTransporterOnBase

                    Dim rectting, rectEnergy, rectBullet As Rectangle

                    rectting = New Rectangle(1, _
                                            script.FieldSideLength - 8, _
                                            script.FieldSideLength - 2, 3)
                    ' At S = 44, Energy 50 gives 10.5, which rounds to the even 10, while Energy
                    ' 150 gives 31.5, which rounds to the even 32.
                    rectEnergy = New Rectangle(1, _
                                              script.FieldSideLength - 8, _
                                              CInt((script.Energy(5, 11) / 200 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' At S = 44, Ammo 4 gives 21 pixels, half of the 42-pixel span, and Ammo 1
                    ' gives 5.25, so 5.
                    rectBullet = New Rectangle(1, _
                                              script.FieldSideLength - 4, _
                                              CInt((script.Ammo(5, 11) / 8 _
                                              * (script.FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, rectting)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, rectBullet)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handler for FieldState(5, 12) on PictureBoxField163.
    ''' </summary>
    Private Sub PictureBoxField163_Paint(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.PaintEventArgs) _
            Handles PictureBoxField163.Paint
        If script.MiniUnitInfoOn Then
            ' Neighbouring handlers differ only in this index, the Energy and Ammo indexes, and
            ' the Handles target. When copying one handler to make another, all of these must
            ' change together.
            Select Case script.FieldState(5, 12)
                Case UnitState.BlueAttacker, _
                     UnitState.BlueDefender, _
                     UnitState.BlueAttackerOnBase, _
                     UnitState.BlueDefenderOnBase, _
                     UnitState.RedAttacker, _
                     UnitState.RedDefender, _
                     UnitState.RedAttackerOnBase, _
                     UnitState.RedDefenderOnBase, _
                     UnitState.BlueTransporter, _
                     UnitState.BlueTransporterOnBase, _
                     UnitState.RedTransporter, _
                     UnitState.RedTransporterOnBase

                    Dim rectting, rectEnergy, rectBullet As Rectangle

                    ' At S = 64 the strip spans x 1 to 62 on rows 56 to 58. The ammo bar takes
                    ' rows 60 to 62, and row 63 stays clear.
                    rectting = New Rectangle(1, _
                                            script.FieldSideLength - 8, _
                                            script.FieldSideLength - 2, 3)
                    ' At S = 64, Energy 75 gives 23.25, so 23 pixels, with maroon showing from x
                    ' 24 to 62.
                    rectEnergy = New Rectangle(1, _
                                              script.FieldSideLength - 8, _
                                              CInt((script.Energy(5, 12) / 200 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' At S = 64, Ammo 7 gives 54.25, so 54, and Ammo 3 gives 23.25, so 23.
                    rectBullet = New Rectangle(1, _
                                              script.FieldSideLength - 4, _
                                              CInt((script.Ammo(5, 12) / 8 _
                                              * (script.FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, rectting)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, rectBullet)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handler for FieldState(5, 13) on PictureBoxField164.
    ''' </summary>
    Private Sub PictureBoxField164_Paint(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.PaintEventArgs) _
            Handles PictureBoxField164.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(5, 13)
                Case UnitState.BlueAttacker, _
                     UnitState.BlueDefender, _
                     UnitState.BlueAttackerOnBase, _
                     UnitState.BlueDefenderOnBase, _
                     UnitState.RedAttacker, _
                     UnitState.RedDefender, _
                     UnitState.RedAttackerOnBase, _
                     UnitState.RedDefenderOnBase, _
                     UnitState.BlueTransporter, _
                     UnitState.BlueTransporterOnBase, _
                     UnitState.RedTransporter, _
                     UnitState.RedTransporterOnBase

                    ' These locals are scoped to the Case branch, so they exist only when a listed
                    ' unit state is found.
                    Dim rectting, rectEnergy, rectBullet As Rectangle

                    rectting = New Rectangle(1, _
                                            script.FieldSideLength - 8, _
                                            script.FieldSideLength - 2, 3)
                    ' At S = 50, Energy 1 and 2 round to 0 and draw no green. Energy 3 gives 0.72,
                    ' the first value that shows a pixel.
                    rectEnergy = New Rectangle(1, _
                                              script.FieldSideLength - 8, _
                                              CInt((script.Energy(5, 13) / 200 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' At S = 50, Ammo 5 gives exactly 30 of 48 pixels, and Ammo 1 gives 6.
                    rectBullet = New Rectangle(1, _
                                              script.FieldSideLength - 4, _
                                              CInt((script.Ammo(5, 13) / 8 _
                                              * (script.FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, rectting)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, rectBullet)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handler for FieldState(5, 14) on PictureBoxField165.
    ''' </summary>
    Private Sub PictureBoxField165_Paint(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.PaintEventArgs) _
            Handles PictureBoxField165.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(5, 14)
                Case UnitState.BlueAttacker, _
                     UnitState.BlueDefender, _
                     UnitState.BlueAttackerOnBase, _
                     UnitState.BlueDefenderOnBase, _
                     UnitState.RedAttacker, _
                     UnitState.RedDefender, _
                     UnitState.RedAttackerOnBase, _
                     UnitState.RedDefenderOnBase, _
                     UnitState.BlueTransporter, _
                     UnitState.BlueTransporterOnBase, _
                     UnitState.RedTransporter, _
                     UnitState.RedTransporterOnBase

                    Dim rectting, rectEnergy, rectBullet As Rectangle

                    rectting = New Rectangle(1, _
                                            script.FieldSideLength - 8, _
                                            script.FieldSideLength - 2, 3)
                    ' At S = 20, Energy 25 gives 2.25, so 2, and Energy 175 gives 15.75, so 16.
                    rectEnergy = New Rectangle(1, _
                                              script.FieldSideLength - 8, _
                                              CInt((script.Energy(5, 14) / 200 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' At S = 20, Ammo 5 gives 11.25, so 11 pixels out of 18.
                    rectBullet = New Rectangle(1, _
                                              script.FieldSideLength - 4, _
                                              CInt((script.Ammo(5, 14) / 8 _
                                              * (script.FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, rectting)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, rectBullet)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handler for FieldState(5, 15) on PictureBoxField166.
    ''' </summary>
    Private Sub PictureBoxField166_Paint(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.PaintEventArgs) _
            Handles PictureBoxField166.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(5, 15)
                Case UnitState.BlueAttacker, _
                     UnitState.BlueDefender, _
                     UnitState.BlueAttackerOnBase, _
                     UnitState.BlueDefenderOnBase, _
                     UnitState.RedAttacker, _
                     UnitState.RedDefender, _
                     UnitState.RedAttackerOnBase, _
                     UnitState.RedDefenderOnBase, _
                     UnitState.BlueTransporter, _
                     UnitState.BlueTransporterOnBase, _
                     UnitState.RedTransporter, _
                     UnitState.RedTransporterOnBase

                    Dim rectting, rectEnergy, rectBullet As Rectangle

                    ' The height is fixed at 3. A larger FieldSideLength widens the bars but never
                    ' makes them thicker.
                    rectting = New Rectangle(1, _
                                            script.FieldSideLength - 8, _
                                            script.FieldSideLength - 2, 3)
                    ' At S = 16, Energy 25 gives 1.75, so 2 pixels, and Energy 200 fills all 14.
                    rectEnergy = New Rectangle(1, _
                                              script.FieldSideLength - 8, _
                                              CInt((script.Energy(5, 15) / 200 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' At S = 16, Ammo 1 gives 1.75, so 2, and Ammo 3 gives 5.25, so 5.
                    rectBullet = New Rectangle(1, _
                                              script.FieldSideLength - 4, _
                                              CInt((script.Ammo(5, 15) / 8 _
                                              * (script.FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, rectting)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, rectBullet)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handler for FieldState(5, 16) on PictureBoxField167.
    ''' </summary>
    Private Sub PictureBoxField167_Paint(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.PaintEventArgs) _
            Handles PictureBoxField167.Paint
        ' Paint can fire many times, for example when the box is resized or uncovered. Each time,
        ' the bars are rebuilt from the current values.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(5, 16)
                Case UnitState.BlueAttacker, _
                     UnitState.BlueDefender, _
                     UnitState.BlueAttackerOnBase, _
                     UnitState.BlueDefenderOnBase, _
                     UnitState.RedAttacker, _
                     UnitState.RedDefender, _
                     UnitState.RedAttackerOnBase, _
                     UnitState.RedDefenderOnBase, _
                     UnitState.BlueTransporter, _
                     UnitState.BlueTransporterOnBase, _
                     UnitState.RedTransporter, _
                     UnitState.RedTransporterOnBase

                    Dim rectting, rectEnergy, rectBullet As Rectangle

                    rectting = New Rectangle(1, _
                                            script.FieldSideLength - 8, _
                                            script.FieldSideLength - 2, 3)
                    ' The value is not clamped. Energy below 0 gives a negative width, and Energy
                    ' above 200 gives a width beyond the strip.
                    rectEnergy = New Rectangle(1, _
                                              script.FieldSideLength - 8, _
                                              CInt((script.Energy(5, 16) / 200 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' At S = 32, Ammo 1 gives 3.75, so 4, and Ammo 6 gives 22.5, rounded to the
                    ' even 22.
                    rectBullet = New Rectangle(1, _
                                              script.FieldSideLength - 4, _
                                              CInt((script.Ammo(5, 16) / 8 _
                                              * (script.FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, rectting)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, rectBullet)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handler for FieldState(5, 17) on PictureBoxField168.
    ''' </summary>
    Private Sub PictureBoxField168_Paint(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.PaintEventArgs) _
            Handles PictureBoxField168.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(5, 17)
                Case UnitState.BlueAttacker, _
                     UnitState.BlueDefender, _
                     UnitState.BlueAttackerOnBase, _
                     UnitState.BlueDefenderOnBase, _
                     UnitState.RedAttacker, _
                     UnitState.RedDefender, _
                     UnitState.RedAttackerOnBase, _
                     UnitState.RedDefenderOnBase, _
                     UnitState.BlueTransporter, _
                     UnitState.BlueTransporterOnBase, _
                     UnitState.RedTransporter, _
                     UnitState.RedTransporterOnBase

                    Dim rectting, rectEnergy, rectBullet As Rectangle

                    rectting = New Rectangle(1, _
                                            script.FieldSideLength - 8, _
                                            script.FieldSideLength - 2, 3)
                    ' At S = 40, Energy 25 gives 4.75, so 5, and Energy 175 gives 33.25, so 33.
                    rectEnergy = New Rectangle(1, _
                                              script.FieldSideLength - 8, _
                                              CInt((script.Energy(5, 17) / 200 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' At S = 40, Ammo 6 gives 28.5, rounded to the even 28.
                    rectBullet = New Rectangle(1, _
                                              script.FieldSideLength - 4, _
                                              CInt((script.Ammo(5, 17) / 8 _
                                              * (script.FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, rectting)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, rectBullet)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handler for FieldState(5, 18) on PictureBoxField169.
    ''' </summary>
    Private Sub PictureBoxField169_Paint(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.PaintEventArgs) _
            Handles PictureBoxField169.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(5, 18)
                Case UnitState.BlueAttacker, _
                     UnitState.BlueDefender, _
                     UnitState.BlueAttackerOnBase, _
                     UnitState.BlueDefenderOnBase, _
                     UnitState.RedAttacker, _
                     UnitState.RedDefender, _
                     UnitState.RedAttackerOnBase, _
                     UnitState.RedDefenderOnBase, _
                     UnitState.BlueTransporter, _
                     UnitState.BlueTransporterOnBase, _
                     UnitState.RedTransporter, _
                     UnitState.RedTransporterOnBase

                    Dim rectting, rectEnergy, rectBullet As Rectangle

                    ' With S = 12 the strip is 10 pixels wide on rows 4 to 6, and the ammo bar
                    ' takes rows 8 to 10.
                    rectting = New Rectangle(1, _
                                            script.FieldSideLength - 8, _
                                            script.FieldSideLength - 2, 3)
                    ' At S = 12, Energy 50 gives 2.5, rounded to the even 2, and Energy 150 gives
                    ' 7.5, rounded to the even 8.
                    rectEnergy = New Rectangle(1, _
                                              script.FieldSideLength - 8, _
                                              CInt((script.Energy(5, 18) / 200 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' At S = 12, Ammo 4 gives 5, and Ammo 3 gives 3.75, so 4.
                    rectBullet = New Rectangle(1, _
                                              script.FieldSideLength - 4, _
                                              CInt((script.Ammo(5, 18) / 8 _
                                              * (script.FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, rectting)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, rectBullet)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handler for FieldState(5, 19) on PictureBoxField170.
    ''' </summary>
    Private Sub PictureBoxField170_Paint(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.PaintEventArgs) _
            Handles PictureBoxField170.Paint
        ' This handler only reads from script and assigns nothing to it.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(5, 19)
                Case UnitState.BlueAttacker, _
                     UnitState.BlueDefender, _
                     UnitState.BlueAttackerOnBase, _
                     UnitState.BlueDefenderOnBase, _
                     UnitState.RedAttacker, _
                     UnitState.RedDefender, _
                     UnitState.RedAttackerOnBase, _
                     UnitState.RedDefenderOnBase, _
                     UnitState.BlueTransporter, _
                     UnitState.BlueTransporterOnBase, _
                     UnitState.RedTransporter, _
                     UnitState.RedTransporterOnBase

                    Dim rectting, rectEnergy, rectBullet As Rectangle

                    rectting = New Rectangle(1, _
                                            script.FieldSideLength - 8, _
                                            script.FieldSideLength - 2, 3)
                    ' At S = 60 the full width is 58. Energy 100 gives 29, and Energy 50 gives
                    ' 14.5, which rounds to the even 14.
                    rectEnergy = New Rectangle(1, _
                                              script.FieldSideLength - 8, _
                                              CInt((script.Energy(5, 19) / 200 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' At S = 60, Ammo 2 gives 14.5, rounded to the even 14, and Ammo 6 gives 43.5,
                    ' rounded to the even 44.
                    rectBullet = New Rectangle(1, _
                                              script.FieldSideLength - 4, _
                                              CInt((script.Ammo(5, 19) / 8 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' Transporters get the same strip and bars as Attackers and Defenders. All
                    ' twelve states share one layout.
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, rectting)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, rectBullet)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handler for FieldState(5, 20) on PictureBoxField171.
    ''' </summary>
    Private Sub PictureBoxField171_Paint(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.PaintEventArgs) _
            Handles PictureBoxField171.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(5, 20)
                Case UnitState.BlueAttacker, _
                     UnitState.BlueDefender, _
                     UnitState.BlueAttackerOnBase, _
                     UnitState.BlueDefenderOnBase, _
                     UnitState.RedAttacker, _
                     UnitState.RedDefender, _
                     UnitState.RedAttackerOnBase, _
                     UnitState.RedDefenderOnBase, _
                     UnitState.BlueTransporter, _
                     UnitState.BlueTransporterOnBase, _
                     UnitState.RedTransporter, _
                     UnitState.RedTransporterOnBase

                    Dim rectting, rectEnergy, rectBullet As Rectangle

                    rectting = New Rectangle(1, _
                                            script.FieldSideLength - 8, _
                                            script.FieldSideLength - 2, 3)
                    ' At S = 26 the width is 24, which divides evenly at quarter steps. Energy 50
                    ' gives 6 and Energy 150 gives 18, with no rounding.
                    rectEnergy = New Rectangle(1, _
                                              script.FieldSideLength - 8, _
                                              CInt((script.Energy(5, 20) / 200 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' At S = 26, Ammo 1 gives 3 and Ammo 5 gives 15, with no rounding.
                    rectBullet = New Rectangle(1, _
                                              script.FieldSideLength - 4, _
                                              CInt((script.Ammo(5, 20) / 8 _
                                              * (script.FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, rectting)
                    ' Both bars start at x 1, so an Energy and an Ammo at the same fraction of
                    ' their maximums end at the same column. At S = 32, Energy 100 and Ammo 4 both
                    ' give 15 pixels.
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, rectEnergy)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, rectBullet)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handler for FieldState(5, 21) on PictureBoxField172, the last of the 22 handlers; 172 minus
    ''' 151 gives index 21.
    ''' </summary>
    Private Sub PictureBoxField172_Paint(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.PaintEventArgs) _
            Handles PictureBoxField172.Paint
        ' The region has no shared helper. Every handler from PictureBoxField151 to this one
        ' carries its own copy of the layout.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(5, 21)
                Case UnitState.BlueAttacker, _
                     UnitState.BlueDefender, _
                     UnitState.BlueAttackerOnBase, _
                     UnitState.BlueDefenderOnBase, _
                     UnitState.RedAttacker, _
                     UnitState.RedDefender, _
                     UnitState.RedAttackerOnBase, _
                     UnitState.RedDefenderOnBase, _
                     UnitState.BlueTransporter, _
                     UnitState.BlueTransporterOnBase, _
                     UnitState.RedTransporter, _
                     UnitState.RedTransporterOnBase

                    Dim rectting, rectEnergy, rectBullet As Rectangle

                    ' At S = 56 the strip spans x 1 to 54 on rows 48 to 50, and the ammo bar takes
                    ' rows 52 to 54.
                    rectting = New Rectangle(1, _
                                            script.FieldSideLength - 8, _
                                            script.FieldSideLength - 2, 3)
                    ' At S = 56, Energy 100 gives 27, and Energy 25 gives 6.75, which rounds to 7.
                    rectEnergy = New Rectangle(1, _
                                              script.FieldSideLength - 8, _
                                              CInt((script.Energy(5, 21) / 200 _
                                              * (script.FieldSideLength - 2))), 3)
                    ' At S = 56, Ammo 4 gives 27, and Ammo 7 gives 47.25, which rounds to 47.
                    rectBullet = New Rectangle(1, _
                                              script.FieldSideLength - 4, _
                                              CInt((script.Ammo(5, 21) / 8 _
                                              * (script.FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Maroon, rectting)
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Lime, rectEnergy)
                    ' After this fill the box shows its image with the maroon strip, the lime
                    ' energy bar and the yellow ammo bar layered over it in that order.
                    e.Graphics.FillRectangle(System.Drawing.Brushes.Yellow, rectBullet)
            End Select
        End If
    End Sub

#End Region

End Class
