' Overlays small status bars on the board squares whose PictureBoxes are numbered 1361 to 1382,
' which cover field indices (45, 10) through (46, 1), as part of the FormGame form. Each of the 22
' handlers is wired by Handles to one box's Paint event. It reads the display flag, the square's
' state, energy and ammo, and the square size from the shared object script, then paints three
' rectangles with the event's Graphics. Nothing here writes to script, so the bars show whatever
' values script holds when the box repaints. Option Strict On is why every width goes through
' CInt: Round returns a Double, and the implicit narrowing to the Integer that Rectangle takes
' would not compile.
Option Strict On
Option Explicit On
Option Infer Off

Imports System.Math

Partial Public Class FormGame
    Inherits Form


    ''' <summary>
    ''' Draws the mini unit info bars for the square read through FieldState(45, 10), Energy(45, 10)
    ''' and Ammo(45, 10). Every handler below repeats this body with only those indices changed, and
    ''' all three pairs in one handler must match or the bars describe a different square than the
    ''' one tested. In the names shown, the number after PictureBoxField equals first index × 30 +
    ''' second index + 1, here 45 × 30 + 10 + 1 = 1361. A PictureBox raises Paint after drawing its
    ''' image, so the bars lie over the square's picture.
    ''' </summary>
    Private Sub PictureBoxField1361_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1361.Paint

        ' The flag is read on every Paint, so switching mini unit info on or off shows here only
        ' after this box is repainted.
        If script.MiniUnitInfoOn = True Then

            ' Only the twelve states listed draw bars. Any other value of FieldState draws nothing
            ' and leaves the square's picture as it is.
            Select Case script.FieldState(45, 10)
                ' Attacker, defender and transporter states are each listed for both colours, on
                ' and off a base, which makes the twelve values. A square gets bars only if its
                ' state is one of them. A new unit state would have to be added to this list in
                ' every handler before it got bars on any square.
                Case IDs.State.BlueAttacker, IDs.State.BlueDefender, IDs.State.BlueAttackerOnBase, IDs.State.BlueDefenderOnBase, IDs.State.RedAttacker, IDs.State.RedDefender, IDs.State.RedAttackerOnBase, IDs.State.RedDefenderOnBase, IDs.State.BlueTransporter, IDs.State.BlueTransporterOnBase, IDs.State.RedTransporter, IDs.State.RedTransporterOnBase

                    ' Coordinates are relative to this PictureBox's client area, so the bars stay
                    ' inside the square wherever the box sits on the form. x = 1 and width
                    ' FieldSideLength − 2 leave one free pixel at each side. With FieldSideLength
                    ' 40, the scale covers x 1 to 38 and rows 32 to 34.
                    Dim RedRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' VB's "/" is floating-point division, so partial energy gives a fractional
                    ' width. Integer division "\" would keep the bar at 0 until Energy reached
                    ' 200. An Energy of 200 fills the whole scale. With FieldSideLength 40, Energy
                    ' 100 gives 100 / 200 × 38 = 19 pixels. Math.Round rounds halves to even by
                    ' default, so Energy 50 gives 9.5, which becomes 10, but Energy 150 gives
                    ' 28.5, which becomes 28. Energy 0 gives width 0, and only the maroon scale
                    ' shows.
                    Dim GreenRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(Round(script.Energy(45, 10) / 200 * (script.FieldSideLength - 2))), 3)
                    ' The ammo row runs from FieldSideLength − 4 to FieldSideLength − 2. That
                    ' leaves one blank row between the two bars and one blank row at the bottom
                    ' edge. Ammo 8 fills the full width. With FieldSideLength 40, Ammo 3 gives 3 /
                    ' 8 × 38 = 14.25, which becomes 14 pixels. Ammo 0 draws no yellow at all. Only
                    ' the energy row has a maroon scale behind it, so the ammo row shows the
                    ' yellow alone.
                    Dim YellowRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(Round(script.Ammo(45, 10) / 8 * (script.FieldSideLength - 2))), 3)

                    ' The order matters. The maroon scale is painted first and the lime bar goes
                    ' over it from the same left edge, so the maroon still visible on the right is
                    ' the missing energy. Painting maroon last would hide the green. The Brushes
                    ' members are shared framework brushes, so they are used here without being
                    ' created or disposed.
                    e.Graphics.FillRectangle(Brushes.Maroon, RedRect)
                    ' The lime width is not capped at the scale. With FieldSideLength 40, Energy
                    ' 210 gives 210 / 200 × 38 = 39.9, rounded to 40, so the lime reaches two
                    ' pixels further right than the maroon, which ends at x 38.
                    e.Graphics.FillRectangle(Brushes.Lime, GreenRect)
                    ' The yellow row overlaps neither of the other two, so its place in the
                    ' drawing order does not change the result.
                    e.Graphics.FillRectangle(Brushes.Yellow, YellowRect)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars as PictureBoxField1361_Paint, for 45 × 30 + 11 + 1 = 1362.
    ''' </summary>
    Private Sub PictureBoxField1362_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1362.Paint

        ' Turning the flag off hides the bars only because the next repaint first redraws the
        ' picture, and this handler then adds nothing. No bars are erased here.
        If script.MiniUnitInfoOn = True Then

            ' This box uses index pair (45, 11), and the Energy and Ammo reads below use the same
            ' pair, so a copied handler has to change all three.
            Select Case script.FieldState(45, 11)
                Case IDs.State.BlueAttacker, IDs.State.BlueDefender, IDs.State.BlueAttackerOnBase, IDs.State.BlueDefenderOnBase, IDs.State.RedAttacker, IDs.State.RedDefender, IDs.State.RedAttackerOnBase, IDs.State.RedDefenderOnBase, IDs.State.BlueTransporter, IDs.State.BlueTransporterOnBase, IDs.State.RedTransporter, IDs.State.RedTransporterOnBase

                    Dim RedRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 30 the scale is 28 pixels wide, so Energy 100 gives 100
                    ' / 200 × 28 = 14 pixels and Energy 200 fills all 28.
                    Dim GreenRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(Round(script.Energy(45, 11) / 200 * (script.FieldSideLength - 2))), 3)
                    ' Ammo 8 and Energy 200 both map to the full width. With FieldSideLength 30,
                    ' Ammo 4 gives 4 / 8 × 28 = 14 pixels, the same length as Energy 100 above.
                    Dim YellowRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(Round(script.Ammo(45, 11) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RedRect)
                    e.Graphics.FillRectangle(Brushes.Lime, GreenRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, YellowRect)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars, for 45 × 30 + 12 + 1 = 1363.
    ''' </summary>
    Private Sub PictureBoxField1363_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1363.Paint

        ' The sender argument is not read. The square is fixed by the indices written into this
        ' handler, not by which box raised the event.
        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(45, 12)
                Case IDs.State.BlueAttacker, IDs.State.BlueDefender, IDs.State.BlueAttackerOnBase, IDs.State.BlueDefenderOnBase, IDs.State.RedAttacker, IDs.State.RedDefender, IDs.State.RedAttackerOnBase, IDs.State.RedDefenderOnBase, IDs.State.BlueTransporter, IDs.State.BlueTransporterOnBase, IDs.State.RedTransporter, IDs.State.RedTransporterOnBase

                    ' The maroon scale depends only on FieldSideLength, so it is the same size on
                    ' every square that shows bars, whatever the unit's values are.
                    Dim RedRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 40, Energy 1 gives 1 / 200 × 38 = 0.19, which rounds to
                    ' 0, so a unit with a little energy left can show no lime at all.
                    Dim GreenRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(Round(script.Energy(45, 12) / 200 * (script.FieldSideLength - 2))), 3)
                    ' Ammo is also rounded half to even. With FieldSideLength 40, Ammo 2 gives
                    ' 9.5, which becomes 10, while Ammo 6 gives 28.5, which becomes 28.
                    Dim YellowRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(Round(script.Ammo(45, 12) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RedRect)
                    e.Graphics.FillRectangle(Brushes.Lime, GreenRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, YellowRect)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars, for 45 × 30 + 13 + 1 = 1364.
    ''' </summary>
    Private Sub PictureBoxField1364_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1364.Paint

        ' Comparing with True gives the same result as testing MiniUnitInfoOn directly. The flag
        ' comes from script, so every box in this range follows the same setting on its next
        ' paint.
        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(45, 13)
                Case IDs.State.BlueAttacker, IDs.State.BlueDefender, IDs.State.BlueAttackerOnBase, IDs.State.BlueDefenderOnBase, IDs.State.RedAttacker, IDs.State.RedDefender, IDs.State.RedAttackerOnBase, IDs.State.RedDefenderOnBase, IDs.State.BlueTransporter, IDs.State.BlueTransporterOnBase, IDs.State.RedTransporter, IDs.State.RedTransporterOnBase

                    ' With FieldSideLength 30 the energy bar takes rows 22 to 24 and row 25 stays
                    ' blank. The ammo bar takes rows 26 to 28, and row 29 is left free.
                    Dim RedRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 40, Energy 10 gives 1.9, rounded to 2 pixels, and
                    ' Energy 75 gives 14.25, rounded to 14.
                    Dim GreenRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(Round(script.Energy(45, 13) / 200 * (script.FieldSideLength - 2))), 3)
                    ' With FieldSideLength 40, Ammo 1 gives 1 / 8 × 38 = 4.75, so the smallest
                    ' nonzero ammo still shows as a 5-pixel strip.
                    Dim YellowRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(Round(script.Ammo(45, 13) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RedRect)
                    e.Graphics.FillRectangle(Brushes.Lime, GreenRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, YellowRect)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars, for 45 × 30 + 14 + 1 = 1365.
    ''' </summary>
    Private Sub PictureBoxField1365_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1365.Paint

        If script.MiniUnitInfoOn = True Then

            ' Energy and Ammo are also read during the paint, so after they change in script the
            ' bars here keep their old lengths until this box repaints.
            Select Case script.FieldState(45, 14)
                Case IDs.State.BlueAttacker, IDs.State.BlueDefender, IDs.State.BlueAttackerOnBase, IDs.State.BlueDefenderOnBase, IDs.State.RedAttacker, IDs.State.RedDefender, IDs.State.RedAttackerOnBase, IDs.State.RedDefenderOnBase, IDs.State.BlueTransporter, IDs.State.BlueTransporterOnBase, IDs.State.RedTransporter, IDs.State.RedTransporterOnBase

                    Dim RedRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 40, Energy 198 and 199 give 37.62 and 37.81. Both round
                    ' to 38, so at that size they look the same as a full 200.
                    Dim GreenRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(Round(script.Energy(45, 14) / 200 * (script.FieldSideLength - 2))), 3)
                    ' With FieldSideLength 40, Ammo 7 gives 7 / 8 × 38 = 33.25, so the bar ends 5
                    ' pixels short of the full 38.
                    Dim YellowRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(Round(script.Ammo(45, 14) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RedRect)
                    e.Graphics.FillRectangle(Brushes.Lime, GreenRect)
                    ' The yellow is drawn on the same e.Graphics as the other two bars. That
                    ' Graphics belongs to the Paint event and is not disposed here.
                    e.Graphics.FillRectangle(Brushes.Yellow, YellowRect)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars, for 45 × 30 + 15 + 1 = 1366.
    ''' </summary>
    Private Sub PictureBoxField1366_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1366.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(45, 15)
                Case IDs.State.BlueAttacker, IDs.State.BlueDefender, IDs.State.BlueAttackerOnBase, IDs.State.BlueDefenderOnBase, IDs.State.RedAttacker, IDs.State.RedDefender, IDs.State.RedAttackerOnBase, IDs.State.RedDefenderOnBase, IDs.State.BlueTransporter, IDs.State.BlueTransporterOnBase, IDs.State.RedTransporter, IDs.State.RedTransporterOnBase

                    ' If FieldSideLength were 6, this row would start at y −2, and its top two
                    ' rows would lie above the client area and be clipped away.
                    Dim RedRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy / 200 is worked out first and then multiplied by the width, so the
                    ' value becomes a fraction of the full scale before it becomes pixels.
                    Dim GreenRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(Round(script.Energy(45, 15) / 200 * (script.FieldSideLength - 2))), 3)
                    ' Ammo 9 would give 9 / 8 × 38 = 42.75, rounded to 43. That is wider than the
                    ' 38 pixels a full Ammo 8 covers.
                    Dim YellowRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(Round(script.Ammo(45, 15) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RedRect)
                    e.Graphics.FillRectangle(Brushes.Lime, GreenRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, YellowRect)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars, for 45 × 30 + 16 + 1 = 1367.
    ''' </summary>
    Private Sub PictureBoxField1367_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1367.Paint

        ' The flag test comes before the state check, so with bars off FieldState is not read for
        ' this square at all.
        If script.MiniUnitInfoOn = True Then

            ' FieldState, Energy and Ammo are indexed the same way, so the pair (45, 16) addresses
            ' the same square in all three.
            Select Case script.FieldState(45, 16)
                Case IDs.State.BlueAttacker, IDs.State.BlueDefender, IDs.State.BlueAttackerOnBase, IDs.State.BlueDefenderOnBase, IDs.State.RedAttacker, IDs.State.RedDefender, IDs.State.RedAttackerOnBase, IDs.State.RedDefenderOnBase, IDs.State.BlueTransporter, IDs.State.BlueTransporterOnBase, IDs.State.RedTransporter, IDs.State.RedTransporterOnBase

                    ' With FieldSideLength 50 the scale is 48 pixels wide, covering x 1 to 48, and
                    ' its rows are 42 to 44.
                    Dim RedRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 50, Energy 100 gives 24 pixels, and Energy 120 gives
                    ' 120 / 200 × 48 = 28.8, rounded to 29.
                    Dim GreenRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(Round(script.Energy(45, 16) / 200 * (script.FieldSideLength - 2))), 3)
                    ' With FieldSideLength 50, Ammo 3 gives 3 / 8 × 48 = 18 pixels exactly, so
                    ' rounding changes nothing.
                    Dim YellowRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(Round(script.Ammo(45, 16) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RedRect)
                    ' The lime uses the same y and height as the maroon. Where it is drawn it
                    ' covers the maroon exactly, so no maroon line shows above or below it.
                    e.Graphics.FillRectangle(Brushes.Lime, GreenRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, YellowRect)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars, for 45 × 30 + 17 + 1 = 1368.
    ''' </summary>
    Private Sub PictureBoxField1368_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1368.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(45, 17)
                ' Units on a base go through the same case list, so standing on a base does not
                ' change how the bars are drawn.
                Case IDs.State.BlueAttacker, IDs.State.BlueDefender, IDs.State.BlueAttackerOnBase, IDs.State.BlueDefenderOnBase, IDs.State.RedAttacker, IDs.State.RedDefender, IDs.State.RedAttackerOnBase, IDs.State.RedDefenderOnBase, IDs.State.BlueTransporter, IDs.State.BlueTransporterOnBase, IDs.State.RedTransporter, IDs.State.RedTransporterOnBase

                    ' With FieldSideLength 20 the scale is 18 pixels wide at rows 12 to 14, and
                    ' the ammo row sits at rows 16 to 18.
                    Dim RedRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 20, Energy 100 gives 9 pixels, and Energy 30 gives 30 /
                    ' 200 × 18 = 2.7, rounded to 3.
                    Dim GreenRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(Round(script.Energy(45, 17) / 200 * (script.FieldSideLength - 2))), 3)
                    ' With FieldSideLength 20, Ammo 4 gives 9 pixels, and Ammo 1 gives 2.25,
                    ' rounded to 2.
                    Dim YellowRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(Round(script.Ammo(45, 17) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RedRect)
                    ' The lime is filled over the maroon on the same rows, so the visible maroon
                    ' is the scale width minus the lime width. For Energy 100 at FieldSideLength
                    ' 40 that is 38 − 19 = 19 pixels.
                    e.Graphics.FillRectangle(Brushes.Lime, GreenRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, YellowRect)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars, for 45 × 30 + 18 + 1 = 1369.
    ''' </summary>
    Private Sub PictureBoxField1369_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1369.Paint

        If script.MiniUnitInfoOn = True Then

            ' Select Case compares this one value against the list on the next line and runs the
            ' block if it equals any of them.
            Select Case script.FieldState(45, 18)
                Case IDs.State.BlueAttacker, IDs.State.BlueDefender, IDs.State.BlueAttackerOnBase, IDs.State.BlueDefenderOnBase, IDs.State.RedAttacker, IDs.State.RedDefender, IDs.State.RedAttackerOnBase, IDs.State.RedDefenderOnBase, IDs.State.BlueTransporter, IDs.State.BlueTransporterOnBase, IDs.State.RedTransporter, IDs.State.RedTransporterOnBase

                    Dim RedRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Round is Math.Round, reachable without qualification through Imports
                    ' System.Math. It returns a Double, and CInt then turns that whole number into
                    ' the Integer width without changing it.
                    Dim GreenRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(Round(script.Energy(45, 18) / 200 * (script.FieldSideLength - 2))), 3)
                    ' A unit with Energy 100 and Ammo 4 gets two bars of the same length, 19
                    ' pixels each at FieldSideLength 40, because both values are half of their
                    ' full amounts.
                    Dim YellowRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(Round(script.Ammo(45, 18) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RedRect)
                    e.Graphics.FillRectangle(Brushes.Lime, GreenRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, YellowRect)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars, for 45 × 30 + 19 + 1 = 1370.
    ''' </summary>
    Private Sub PictureBoxField1370_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1370.Paint

        ' Only this box's Paint event reaches this handler, through its Handles clause. Each other
        ' box has its own copy of this body.
        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(45, 19)
                Case IDs.State.BlueAttacker, IDs.State.BlueDefender, IDs.State.BlueAttackerOnBase, IDs.State.BlueDefenderOnBase, IDs.State.RedAttacker, IDs.State.RedDefender, IDs.State.RedAttackerOnBase, IDs.State.RedDefenderOnBase, IDs.State.BlueTransporter, IDs.State.BlueTransporterOnBase, IDs.State.RedTransporter, IDs.State.RedTransporterOnBase

                    ' The maroon width is FieldSideLength − 2, and every lime width is scaled from
                    ' the same number, so a full bar matches the scale exactly at any square size.
                    Dim RedRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 40, Energy 160 gives 160 / 200 × 38 = 30.4, so the lime
                    ' covers 30 pixels and 8 pixels of maroon remain.
                    Dim GreenRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(Round(script.Energy(45, 19) / 200 * (script.FieldSideLength - 2))), 3)
                    ' With FieldSideLength 40, Ammo 5 gives 23.75, rounded to 24 pixels, a little
                    ' over half the 38-pixel width.
                    Dim YellowRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(Round(script.Ammo(45, 19) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RedRect)
                    e.Graphics.FillRectangle(Brushes.Lime, GreenRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, YellowRect)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars, for 45 × 30 + 20 + 1 = 1371.
    ''' </summary>
    Private Sub PictureBoxField1371_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1371.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(45, 20)
                ' All twelve states share one body, so the bars themselves look the same for blue
                ' and red units. Only the square's picture tells them apart.
                Case IDs.State.BlueAttacker, IDs.State.BlueDefender, IDs.State.BlueAttackerOnBase, IDs.State.BlueDefenderOnBase, IDs.State.RedAttacker, IDs.State.RedDefender, IDs.State.RedAttackerOnBase, IDs.State.RedDefenderOnBase, IDs.State.BlueTransporter, IDs.State.BlueTransporterOnBase, IDs.State.RedTransporter, IDs.State.RedTransporterOnBase

                    Dim RedRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 40, Energy 40 gives 40 / 200 × 38 = 7.6, rounded to 8
                    ' pixels of lime.
                    Dim GreenRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(Round(script.Energy(45, 20) / 200 * (script.FieldSideLength - 2))), 3)
                    ' With FieldSideLength 30, Ammo 3 gives 3 / 8 × 28 = 10.5. Rounding half to
                    ' even turns it into 10, not 11.
                    Dim YellowRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(Round(script.Ammo(45, 20) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RedRect)
                    e.Graphics.FillRectangle(Brushes.Lime, GreenRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, YellowRect)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars, for 45 × 30 + 21 + 1 = 1372.
    ''' </summary>
    Private Sub PictureBoxField1372_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1372.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(45, 21)
                Case IDs.State.BlueAttacker, IDs.State.BlueDefender, IDs.State.BlueAttackerOnBase, IDs.State.BlueDefenderOnBase, IDs.State.RedAttacker, IDs.State.RedDefender, IDs.State.RedAttackerOnBase, IDs.State.RedDefenderOnBase, IDs.State.BlueTransporter, IDs.State.BlueTransporterOnBase, IDs.State.RedTransporter, IDs.State.RedTransporterOnBase

                    ' The three rectangles are built anew on each paint from the current
                    ' FieldSideLength, so a change of square size takes effect at the next repaint
                    ' with nothing else to update here.
                    Dim RedRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 30, Energy 180 gives 180 / 200 × 28 = 25.2, rounded to
                    ' 25 pixels.
                    Dim GreenRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(Round(script.Energy(45, 21) / 200 * (script.FieldSideLength - 2))), 3)
                    ' With FieldSideLength 30, Ammo 6 gives 21 pixels, leaving 7 of the 28 without
                    ' yellow.
                    Dim YellowRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(Round(script.Ammo(45, 21) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RedRect)
                    e.Graphics.FillRectangle(Brushes.Lime, GreenRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, YellowRect)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars, for 45 × 30 + 22 + 1 = 1373.
    ''' </summary>
    Private Sub PictureBoxField1373_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1373.Paint

        ' script is used without a Nothing check, so it has to be set before any of these boxes
        ' first paints.
        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(45, 22)
                Case IDs.State.BlueAttacker, IDs.State.BlueDefender, IDs.State.BlueAttackerOnBase, IDs.State.BlueDefenderOnBase, IDs.State.RedAttacker, IDs.State.RedDefender, IDs.State.RedAttackerOnBase, IDs.State.RedDefenderOnBase, IDs.State.BlueTransporter, IDs.State.BlueTransporterOnBase, IDs.State.RedTransporter, IDs.State.RedTransporterOnBase

                    ' With y at FieldSideLength − 8 and a height of 3, the energy bar covers rows
                    ' FieldSideLength − 8 to FieldSideLength − 6.
                    Dim RedRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 40, Energy 20 gives 3.8, rounded to 4 pixels.
                    Dim GreenRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(Round(script.Energy(45, 22) / 200 * (script.FieldSideLength - 2))), 3)
                    ' Ammo is scaled against a full value of 8 and energy against 200. At
                    ' FieldSideLength 40 each point of ammo is worth 4.75 pixels, against 0.19 per
                    ' point of energy.
                    Dim YellowRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(Round(script.Ammo(45, 22) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RedRect)
                    e.Graphics.FillRectangle(Brushes.Lime, GreenRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, YellowRect)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars, for 45 × 30 + 23 + 1 = 1374.
    ''' </summary>
    Private Sub PictureBoxField1374_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1374.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(45, 23)
                Case IDs.State.BlueAttacker, IDs.State.BlueDefender, IDs.State.BlueAttackerOnBase, IDs.State.BlueDefenderOnBase, IDs.State.RedAttacker, IDs.State.RedDefender, IDs.State.RedAttackerOnBase, IDs.State.RedDefenderOnBase, IDs.State.BlueTransporter, IDs.State.BlueTransporterOnBase, IDs.State.RedTransporter, IDs.State.RedTransporterOnBase

                    Dim RedRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 50, Energy 90 gives 90 / 200 × 48 = 21.6, rounded to 22
                    ' pixels.
                    Dim GreenRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(Round(script.Energy(45, 23) / 200 * (script.FieldSideLength - 2))), 3)
                    ' With FieldSideLength 50, Ammo 7 gives 42 of the 48 pixels.
                    Dim YellowRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(Round(script.Ammo(45, 23) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RedRect)
                    e.Graphics.FillRectangle(Brushes.Lime, GreenRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, YellowRect)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars, for 45 × 30 + 24 + 1 = 1375.
    ''' </summary>
    Private Sub PictureBoxField1375_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1375.Paint

        ' Each handler tests the flag itself, so with the flag off no square in this range draws
        ' bars, whatever its state.
        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(45, 24)
                Case IDs.State.BlueAttacker, IDs.State.BlueDefender, IDs.State.BlueAttackerOnBase, IDs.State.BlueDefenderOnBase, IDs.State.RedAttacker, IDs.State.RedDefender, IDs.State.RedAttackerOnBase, IDs.State.RedDefenderOnBase, IDs.State.BlueTransporter, IDs.State.BlueTransporterOnBase, IDs.State.RedTransporter, IDs.State.RedTransporterOnBase

                    Dim RedRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 20, Energy 130 gives 130 / 200 × 18 = 11.7, rounded to
                    ' 12 of 18 pixels.
                    Dim GreenRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(Round(script.Energy(45, 24) / 200 * (script.FieldSideLength - 2))), 3)
                    ' With FieldSideLength 20, Ammo 5 gives 11.25, rounded to 11 pixels.
                    Dim YellowRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(Round(script.Ammo(45, 24) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RedRect)
                    e.Graphics.FillRectangle(Brushes.Lime, GreenRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, YellowRect)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars, for 45 × 30 + 25 + 1 = 1376.
    ''' </summary>
    Private Sub PictureBoxField1376_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1376.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(45, 25)
                Case IDs.State.BlueAttacker, IDs.State.BlueDefender, IDs.State.BlueAttackerOnBase, IDs.State.BlueDefenderOnBase, IDs.State.RedAttacker, IDs.State.RedDefender, IDs.State.RedAttackerOnBase, IDs.State.RedDefenderOnBase, IDs.State.BlueTransporter, IDs.State.BlueTransporterOnBase, IDs.State.RedTransporter, IDs.State.RedTransporterOnBase

                    Dim RedRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 40, Energy 250 gives 47.5, which rounds to 48 under the
                    ' half-to-even rule, ten pixels wider than the 38-pixel scale.
                    Dim GreenRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(Round(script.Energy(45, 25) / 200 * (script.FieldSideLength - 2))), 3)
                    ' With FieldSideLength 20, Ammo 8 gives 8 / 8 × 18 = 18, the full width.
                    Dim YellowRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(Round(script.Ammo(45, 25) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RedRect)
                    e.Graphics.FillRectangle(Brushes.Lime, GreenRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, YellowRect)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars, for 45 × 30 + 26 + 1 = 1377.
    ''' </summary>
    Private Sub PictureBoxField1377_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1377.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(45, 26)
                Case IDs.State.BlueAttacker, IDs.State.BlueDefender, IDs.State.BlueAttackerOnBase, IDs.State.BlueDefenderOnBase, IDs.State.RedAttacker, IDs.State.RedDefender, IDs.State.RedAttackerOnBase, IDs.State.RedDefenderOnBase, IDs.State.BlueTransporter, IDs.State.BlueTransporterOnBase, IDs.State.RedTransporter, IDs.State.RedTransporterOnBase

                    Dim RedRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 30, Energy 60 gives 60 / 200 × 28 = 8.4, rounded to 8.
                    Dim GreenRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(Round(script.Energy(45, 26) / 200 * (script.FieldSideLength - 2))), 3)
                    ' With FieldSideLength 50, Ammo 2 gives 12 pixels, a quarter of 48.
                    Dim YellowRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(Round(script.Ammo(45, 26) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RedRect)
                    e.Graphics.FillRectangle(Brushes.Lime, GreenRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, YellowRect)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars, for 45 × 30 + 27 + 1 = 1378.
    ''' </summary>
    Private Sub PictureBoxField1378_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1378.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(45, 27)
                Case IDs.State.BlueAttacker, IDs.State.BlueDefender, IDs.State.BlueAttackerOnBase, IDs.State.BlueDefenderOnBase, IDs.State.RedAttacker, IDs.State.RedDefender, IDs.State.RedAttackerOnBase, IDs.State.RedDefenderOnBase, IDs.State.BlueTransporter, IDs.State.BlueTransporterOnBase, IDs.State.RedTransporter, IDs.State.RedTransporterOnBase

                    Dim RedRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 50, Energy 190 gives 45.6, rounded to 46 of 48 pixels.
                    Dim GreenRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(Round(script.Energy(45, 27) / 200 * (script.FieldSideLength - 2))), 3)
                    ' With FieldSideLength 20, Ammo 1 gives 2.25, rounded to 2 pixels.
                    Dim YellowRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(Round(script.Ammo(45, 27) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RedRect)
                    e.Graphics.FillRectangle(Brushes.Lime, GreenRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, YellowRect)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars, for 45 × 30 + 28 + 1 = 1379.
    ''' </summary>
    Private Sub PictureBoxField1379_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1379.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(45, 28)
                Case IDs.State.BlueAttacker, IDs.State.BlueDefender, IDs.State.BlueAttackerOnBase, IDs.State.BlueDefenderOnBase, IDs.State.RedAttacker, IDs.State.RedDefender, IDs.State.RedAttackerOnBase, IDs.State.RedDefenderOnBase, IDs.State.BlueTransporter, IDs.State.BlueTransporterOnBase, IDs.State.RedTransporter, IDs.State.RedTransporterOnBase

                    Dim RedRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' At FieldSideLength 40, Energy 3 gives 0.57, rounded to 1 pixel, while Energy
                    ' 2 gives 0.38, rounded to 0. Energy 3 is therefore the lowest whole value
                    ' that shows any lime at that size.
                    Dim GreenRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(Round(script.Energy(45, 28) / 200 * (script.FieldSideLength - 2))), 3)
                    ' With FieldSideLength 50, Ammo 3 gives 18 pixels.
                    Dim YellowRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(Round(script.Ammo(45, 28) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RedRect)
                    e.Graphics.FillRectangle(Brushes.Lime, GreenRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, YellowRect)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' This is the last second index for first index 45: 45 × 30 + 29 + 1 = 1380.
    ''' </summary>
    Private Sub PictureBoxField1380_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1380.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(45, 29)
                Case IDs.State.BlueAttacker, IDs.State.BlueDefender, IDs.State.BlueAttackerOnBase, IDs.State.BlueDefenderOnBase, IDs.State.RedAttacker, IDs.State.RedDefender, IDs.State.RedAttackerOnBase, IDs.State.RedDefenderOnBase, IDs.State.BlueTransporter, IDs.State.BlueTransporterOnBase, IDs.State.RedTransporter, IDs.State.RedTransporterOnBase

                    Dim RedRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 30, Energy 140 gives 19.6, rounded to 20 of 28 pixels.
                    Dim GreenRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(Round(script.Energy(45, 29) / 200 * (script.FieldSideLength - 2))), 3)
                    ' With FieldSideLength 20, Ammo 6 gives 13.5, which rounds to 14 because 14 is
                    ' even.
                    Dim YellowRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(Round(script.Ammo(45, 29) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RedRect)
                    ' The lime starts at x 1 like the maroon, so the two bars line up at their
                    ' left ends and the remaining energy reads from left to right.
                    e.Graphics.FillRectangle(Brushes.Lime, GreenRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, YellowRect)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Here the name number continues at (46, 0), not (45, 30): 46 × 30 + 0 + 1 = 1381. The second
    ''' index wraps after 29.
    ''' </summary>
    Private Sub PictureBoxField1381_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1381.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(46, 0)
                Case IDs.State.BlueAttacker, IDs.State.BlueDefender, IDs.State.BlueAttackerOnBase, IDs.State.BlueDefenderOnBase, IDs.State.RedAttacker, IDs.State.RedDefender, IDs.State.RedAttackerOnBase, IDs.State.RedDefenderOnBase, IDs.State.BlueTransporter, IDs.State.BlueTransporterOnBase, IDs.State.RedTransporter, IDs.State.RedTransporterOnBase

                    Dim RedRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 40, Energy 110 gives 20.9, rounded to 21 pixels.
                    Dim GreenRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(Round(script.Energy(46, 0) / 200 * (script.FieldSideLength - 2))), 3)
                    ' With FieldSideLength 20, Ammo 4 gives 9 pixels, exactly half of 18.
                    Dim YellowRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(Round(script.Ammo(46, 0) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RedRect)
                    e.Graphics.FillRectangle(Brushes.Lime, GreenRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, YellowRect)

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars for (46, 1): 46 × 30 + 1 + 1 = 1382.
    ''' </summary>
    Private Sub PictureBoxField1382_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1382.Paint

        If script.MiniUnitInfoOn = True Then

            Select Case script.FieldState(46, 1)
                Case IDs.State.BlueAttacker, IDs.State.BlueDefender, IDs.State.BlueAttackerOnBase, IDs.State.BlueDefenderOnBase, IDs.State.RedAttacker, IDs.State.RedDefender, IDs.State.RedAttackerOnBase, IDs.State.RedDefenderOnBase, IDs.State.BlueTransporter, IDs.State.BlueTransporterOnBase, IDs.State.RedTransporter, IDs.State.RedTransporterOnBase

                    Dim RedRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 50, Energy 70 gives 16.8, rounded to 17 pixels.
                    Dim GreenRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(Round(script.Energy(46, 1) / 200 * (script.FieldSideLength - 2))), 3)
                    ' With FieldSideLength 30, Ammo 5 gives 17.5, which rounds to 18 under the
                    ' half-to-even rule.
                    Dim YellowRect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(Round(script.Ammo(46, 1) / 8 * (script.FieldSideLength - 2))), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RedRect)
                    e.Graphics.FillRectangle(Brushes.Lime, GreenRect)
                    ' With FieldSideLength 40, Ammo 8 makes the yellow row span x 1 to 38, the
                    ' same span as the maroon scale above it.
                    e.Graphics.FillRectangle(Brushes.Yellow, YellowRect)

            End Select
        End If

    End Sub

End Class
