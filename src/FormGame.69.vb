' Draws small status bars on the picture boxes for rows 4 through 25 of column 32 of the game
' field, with one Paint handler for each box. Each handler reads the shared script object when the
' box paints. MiniUnitInfoOn turns every bar on or off together, FieldState decides whether a cell
' gets bars, and Energy and Ammo set the bar lengths relative to FieldSideLength. The handlers
' keep no state of their own and need no call order beyond the control raising Paint. Each handler
' builds three rectangles and fills them maroon, lime and yellow, in that order.
Option Strict On
Option Explicit On
Option Infer Off


Partial Public Class FormGame
    Inherits Form

#Region "Field"

    ''' <summary>
    ''' Paints the status bars for cell (32, 4) over the picture box. The second index is the box
    ''' number minus 961, so box 965 reads row 4 and box 986 reads row 25. Every handler below
    ''' follows this pattern and must keep that pairing.
    ''' </summary>
    Private Sub PictureBoxField965_Paint(
        ByVal sender As Object, ByVal e As PaintEventArgs) _
        Handles PictureBoxField965.Paint

        ' Each member is read through script on every repaint, so the bars always show the values
        ' current at paint time.
            ' Nothing here forces a repaint, so switching this option only takes effect once the
            ' box is next redrawn.
            If script.MiniUnitInfoOn Then
                ' Any state not listed in the Case below falls through and draws nothing, leaving
                ' the picture as it is.
                Select Case script.FieldState(32, 4)

                    ' Only these state values get bars. Values such as 0, 3, 6, 9 and 12 to 15 are
                    ' skipped, as is anything above 19.
                    Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                        ' Rectangle is a structure, so these locals are rebuilt on every paint and
                        ' no geometry is kept between repaints. That is why a new FieldSideLength
                        ' takes effect on the box's next redraw.
                        Dim RectangleEnergyBack As Rectangle
                        Dim RectangleEnergy As Rectangle
                        Dim RectangleAmmo As Rectangle
                        ' The background spans x = 1 to side - 2, keeping a 1-pixel margin on each
                        ' side. It sits three pixels tall from side - 8. With side 32 it covers
                        ' columns 1 to 30 and rows 24 to 26.
                        RectangleEnergyBack = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                        ' The "/" operator yields a Double, so CInt is needed under Option Strict.
                        ' CInt rounds to the nearest integer, with halves going to the even
                        ' neighbour. Energy 100 with side 32 gives 100 / 200 * 30 = 15 pixels, and
                        ' 200 fills the full 30. Energy 0 gives width 0, which paints nothing.
                        RectangleEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(32, 4) / 200 * (script.FieldSideLength - 2)), 3)
                        ' The ammo bar starts at side - 4, one pixel below the energy bar's last
                        ' row, which leaves a gap row at side - 5. Ammo 8 fills the width, and
                        ' ammo 3 with side 32 gives 3 / 8 * 30 = 11.25, which rounds to 11. This
                        ' bar has no background strip, so an empty ammo bar leaves no mark.
                        RectangleAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(32, 4) / 8 * (script.FieldSideLength - 2)), 3)
                        ' Brushes.Maroon and the other Brushes members are shared system brushes,
                        ' so they must not be disposed here.
                        e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyBack)
                        ' The energy bar must be painted after the maroon background. Swapping the
                        ' order would cover the lime fill and hide the energy level.
                        e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                        ' Yellow is drawn last, but its rows start at side - 4 and never overlap
                        ' the energy strip, so its order against the other two fills does not
                        ' change the picture. Ammo above 8 makes the yellow run past x = side - 2.
                        ' With side 32, ammo 9 gives 33.75, which rounds to a width of 34.
                        e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
                End Select
            End If

    End Sub

    ''' <summary>
    ''' Same bars for cell (32, 5), drawn for box 966.
    ''' </summary>
    Private Sub PictureBoxField966_Paint(
        ByVal sender As Object, ByVal e As PaintEventArgs) _
        Handles PictureBoxField966.Paint

            ' When MiniUnitInfoOn is False the handler never touches e.Graphics, so the box shows
            ' only what the PictureBox itself drew before raising Paint.
            If script.MiniUnitInfoOn Then
                ' Reads row 5, which matches 966 - 961.
                Select Case script.FieldState(32, 5)

                    ' This list must stay the same in every handler of this column. A state added
                    ' to one Case but not the others would make bars appear on some rows of column
                    ' 32 and not on others.
                    Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                        Dim RectangleEnergyBack As Rectangle
                        Dim RectangleEnergy As Rectangle
                        Dim RectangleAmmo As Rectangle
                        ' The strip is tied to the bottom of the cell, not to a fixed pixel row.
                        ' With side 24 it moves up to y = 16 and is 22 pixels wide.
                        RectangleEnergyBack = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                        ' Worked rounding with side 32: energy 50 gives 50 / 200 * 30 = 7.5, which
                        ' CInt turns into 8. Energy 150 gives 22.5, which becomes 22, because both
                        ' halves go to the even neighbour.
                        RectangleEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(32, 5) / 200 * (script.FieldSideLength - 2)), 3)
                        ' Ammo 1 with side 32 gives 30 / 8 = 3.75, so a single round already shows
                        ' a 4-pixel yellow bar. Ammo 4 gives exactly 15, half the width.
                        RectangleAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(32, 5) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyBack)
                        e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                        e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
                End Select
            End If

    End Sub

    ''' <summary>
    ''' Same bars for cell (32, 6), drawn for box 967.
    ''' </summary>
    Private Sub PictureBoxField967_Paint(
        ByVal sender As Object, ByVal e As PaintEventArgs) _
        Handles PictureBoxField967.Paint

            ' MiniUnitInfoOn is tested before anything else, so while it is False none of
            ' FieldState, Energy or Ammo is read for this cell.
            If script.MiniUnitInfoOn Then
                ' Reads row 6, which matches 967 - 961.
                Select Case script.FieldState(32, 6)

                    ' A cell in state 3 or 6, for example, keeps its plain picture even when
                    ' Energy and Ammo hold values for it.
                    Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                        Dim RectangleEnergyBack As Rectangle
                        Dim RectangleEnergy As Rectangle
                        Dim RectangleAmmo As Rectangle
                        RectangleEnergyBack = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                        ' Small energy can vanish. With side 32, energy 3 gives 0.45 and rounds to
                        ' 0, which paints nothing, while energy 4 gives 0.6 and rounds to a
                        ' 1-pixel bar.
                        RectangleEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(32, 6) / 200 * (script.FieldSideLength - 2)), 3)
                        RectangleAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(32, 6) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyBack)
                        e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                        e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
                End Select
            End If

    End Sub

    ''' <summary>
    ''' Same bars for cell (32, 7), drawn for box 968.
    ''' </summary>
    Private Sub PictureBoxField968_Paint(
        ByVal sender As Object, ByVal e As PaintEventArgs) _
        Handles PictureBoxField968.Paint

            ' The handler ignores sender and knows its cell only from the fixed indexes. A copy of
            ' this method for another box needs both indexes and the Handles clause changed
            ' together, keeping the row equal to the box number minus 961.
            If script.MiniUnitInfoOn Then
                ' Reads row 7, which matches 968 - 961.
                Select Case script.FieldState(32, 7)

                    Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                        Dim RectangleEnergyBack As Rectangle
                        Dim RectangleEnergy As Rectangle
                        Dim RectangleAmmo As Rectangle
                        RectangleEnergyBack = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                        ' Energy above 200 makes the lime wider than the maroon strip. With side
                        ' 32, energy 220 gives 220 / 200 * 30 = 33 pixels, reaching past the
                        ' strip's right end at x = 30.
                        RectangleEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(32, 7) / 200 * (script.FieldSideLength - 2)), 3)
                        RectangleAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(32, 7) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyBack)
                        e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                        e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
                End Select
            End If

    End Sub

    ''' <summary>
    ''' Same bars for cell (32, 8), drawn for box 969.
    ''' </summary>
    Private Sub PictureBoxField969_Paint(
        ByVal sender As Object, ByVal e As PaintEventArgs) _
        Handles PictureBoxField969.Paint

            ' This method is bound to the box by its Handles clause, not by its name. Renaming the
            ' control means renaming it in that clause as well.
            If script.MiniUnitInfoOn Then
                ' Reads row 8, which matches 969 - 961.
                Select Case script.FieldState(32, 8)

                    Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                        Dim RectangleEnergyBack As Rectangle
                        Dim RectangleEnergy As Rectangle
                        Dim RectangleAmmo As Rectangle
                        ' With side 48 the strip starts at y = 40 and is 46 pixels wide, so energy
                        ' 100 fills 23 of those pixels.
                        RectangleEnergyBack = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                        RectangleEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(32, 8) / 200 * (script.FieldSideLength - 2)), 3)
                        ' With side 48, ammo 3 gives 3 / 8 * 46 = 17.25, which rounds to 17. The
                        ' bar starts at y = 44.
                        RectangleAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(32, 8) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyBack)
                        e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                        e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
                End Select
            End If

    End Sub

    ''' <summary>
    ''' Same bars for cell (32, 9), drawn for box 970.
    ''' </summary>
    Private Sub PictureBoxField970_Paint(
        ByVal sender As Object, ByVal e As PaintEventArgs) _
        Handles PictureBoxField970.Paint

            If script.MiniUnitInfoOn Then
                ' Reads row 9, which matches 970 - 961.
                Select Case script.FieldState(32, 9)

                    ' The accepted states are not one contiguous range. A Case written as 1 To 19
                    ' would also draw bars for 3, 6, 9 and 12 to 15, which this list leaves bare.
                    Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                        Dim RectangleEnergyBack As Rectangle
                        Dim RectangleEnergy As Rectangle
                        Dim RectangleAmmo As Rectangle
                        RectangleEnergyBack = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                        ' Energy 200 gives 1 * (side - 2), exactly the maroon strip's width, so a
                        ' full energy bar covers all of the maroon.
                        RectangleEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(32, 9) / 200 * (script.FieldSideLength - 2)), 3)
                        RectangleAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(32, 9) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyBack)
                        e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                        e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
                End Select
            End If

    End Sub

    ''' <summary>
    ''' Same bars for cell (32, 10), drawn for box 971.
    ''' </summary>
    Private Sub PictureBoxField971_Paint(
        ByVal sender As Object, ByVal e As PaintEventArgs) _
        Handles PictureBoxField971.Paint

            If script.MiniUnitInfoOn Then
                ' Reads row 10, which matches 971 - 961.
                Select Case script.FieldState(32, 10)

                    Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                        Dim RectangleEnergyBack As Rectangle
                        Dim RectangleEnergy As Rectangle
                        Dim RectangleAmmo As Rectangle
                        RectangleEnergyBack = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                        ' With side 32, energy 10 gives 1.5, which rounds to 2, and energy 30
                        ' gives 4.5, which rounds down to the even 4.
                        RectangleEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(32, 10) / 200 * (script.FieldSideLength - 2)), 3)
                        ' With side 32, ammo 5 gives 18.75 and rounds to 19, while ammo 6 gives
                        ' 22.5 and rounds to the even 22.
                        RectangleAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(32, 10) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyBack)
                        e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                        e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
                End Select
            End If

    End Sub

    ''' <summary>
    ''' Same bars for cell (32, 11), drawn for box 972.
    ''' </summary>
    Private Sub PictureBoxField972_Paint(
        ByVal sender As Object, ByVal e As PaintEventArgs) _
        Handles PictureBoxField972.Paint

            ' FieldState, Energy and Ammo are all read with the same pair (32, 11), so the state
            ' check and both bar lengths describe one cell.
            If script.MiniUnitInfoOn Then
                ' Reads row 11, which matches 972 - 961.
                Select Case script.FieldState(32, 11)

                    Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                        Dim RectangleEnergyBack As Rectangle
                        Dim RectangleEnergy As Rectangle
                        Dim RectangleAmmo As Rectangle
                        RectangleEnergyBack = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                        RectangleEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(32, 11) / 200 * (script.FieldSideLength - 2)), 3)
                        RectangleAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(32, 11) / 8 * (script.FieldSideLength - 2)), 3)
                        ' The strip and both bars share x = 1, so every fill grows rightward from
                        ' the same left edge, and a partly filled bar always leaves its unused
                        ' part on the right.
                        e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyBack)
                        e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                        e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
                End Select
            End If

    End Sub

    ''' <summary>
    ''' Same bars for cell (32, 12), drawn for box 973.
    ''' </summary>
    Private Sub PictureBoxField973_Paint(
        ByVal sender As Object, ByVal e As PaintEventArgs) _
        Handles PictureBoxField973.Paint

            If script.MiniUnitInfoOn Then
                ' Reads row 12, which matches 973 - 961.
                Select Case script.FieldState(32, 12)

                    Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                        Dim RectangleEnergyBack As Rectangle
                        Dim RectangleEnergy As Rectangle
                        Dim RectangleAmmo As Rectangle
                        ' Only the y positions and widths depend on FieldSideLength, while the
                        ' heights stay at 3 pixels. With a side below 8 the strip's y becomes
                        ' negative and its top rows fall above the box.
                        RectangleEnergyBack = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                        RectangleEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(32, 12) / 200 * (script.FieldSideLength - 2)), 3)
                        RectangleAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(32, 12) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyBack)
                        e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                        e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
                End Select
            End If

    End Sub

    ''' <summary>
    ''' Same bars for cell (32, 13), drawn for box 974.
    ''' </summary>
    Private Sub PictureBoxField974_Paint(
        ByVal sender As Object, ByVal e As PaintEventArgs) _
        Handles PictureBoxField974.Paint

            ' Select Case evaluates FieldState(32, 13) once and compares that one value against
            ' the listed states, so the state is read only once per paint.
            If script.MiniUnitInfoOn Then
                ' Reads row 13, which matches 974 - 961.
                Select Case script.FieldState(32, 13)

                    Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                        Dim RectangleEnergyBack As Rectangle
                        Dim RectangleEnergy As Rectangle
                        Dim RectangleAmmo As Rectangle
                        RectangleEnergyBack = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                        ' Because CInt rounds instead of truncating, energy 195 with side 32 gives
                        ' 29.25 and becomes 29. Energy 197 gives 29.55 and becomes 30, which
                        ' already looks full.
                        RectangleEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(32, 13) / 200 * (script.FieldSideLength - 2)), 3)
                        RectangleAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(32, 13) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyBack)
                        e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                        e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
                End Select
            End If

    End Sub

    ''' <summary>
    ''' Same bars for cell (32, 14), drawn for box 975.
    ''' </summary>
    Private Sub PictureBoxField975_Paint(
        ByVal sender As Object, ByVal e As PaintEventArgs) _
        Handles PictureBoxField975.Paint

            If script.MiniUnitInfoOn Then
                ' Reads row 14, which matches 975 - 961.
                Select Case script.FieldState(32, 14)

                    Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                        Dim RectangleEnergyBack As Rectangle
                        Dim RectangleEnergy As Rectangle
                        Dim RectangleAmmo As Rectangle
                        RectangleEnergyBack = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                        RectangleEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(32, 14) / 200 * (script.FieldSideLength - 2)), 3)
                        ' With side 32, ammo 7 gives 26.25 and rounds to 26, four pixels short of
                        ' the 30 reached at ammo 8.
                        RectangleAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(32, 14) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyBack)
                        e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                        e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
                End Select
            End If

    End Sub

    ''' <summary>
    ''' Same bars for cell (32, 15), drawn for box 976.
    ''' </summary>
    Private Sub PictureBoxField976_Paint(
        ByVal sender As Object, ByVal e As PaintEventArgs) _
        Handles PictureBoxField976.Paint

            If script.MiniUnitInfoOn Then
                ' Reads row 15, which matches 976 - 961.
                Select Case script.FieldState(32, 15)

                    Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                        Dim RectangleEnergyBack As Rectangle
                        Dim RectangleEnergy As Rectangle
                        Dim RectangleAmmo As Rectangle
                        ' With side 32 the fills use rows 24 to 26 and 28 to 30, so row 31, the
                        ' cell's bottom row when the box matches the side, is never painted.
                        RectangleEnergyBack = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                        RectangleEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(32, 15) / 200 * (script.FieldSideLength - 2)), 3)
                        RectangleAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(32, 15) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyBack)
                        e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                        e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
                End Select
            End If

    End Sub

    ''' <summary>
    ''' Same bars for cell (32, 16), drawn for box 977.
    ''' </summary>
    Private Sub PictureBoxField977_Paint(
        ByVal sender As Object, ByVal e As PaintEventArgs) _
        Handles PictureBoxField977.Paint

            If script.MiniUnitInfoOn Then
                ' Reads row 16, which matches 977 - 961.
                Select Case script.FieldState(32, 16)

                    ' State 16 is listed while 12 to 15 are not, so a cell moving from state 15 to
                    ' state 16 gains bars on its next paint.
                    Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                        Dim RectangleEnergyBack As Rectangle
                        Dim RectangleEnergy As Rectangle
                        Dim RectangleAmmo As Rectangle
                        RectangleEnergyBack = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                        RectangleEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(32, 16) / 200 * (script.FieldSideLength - 2)), 3)
                        RectangleAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(32, 16) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyBack)
                        e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                        e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
                End Select
            End If

    End Sub

    ''' <summary>
    ''' Same bars for cell (32, 17), drawn for box 978.
    ''' </summary>
    Private Sub PictureBoxField978_Paint(
        ByVal sender As Object, ByVal e As PaintEventArgs) _
        Handles PictureBoxField978.Paint

            If script.MiniUnitInfoOn Then
                ' Reads row 17, which matches 978 - 961.
                Select Case script.FieldState(32, 17)

                    Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                        Dim RectangleEnergyBack As Rectangle
                        Dim RectangleEnergy As Rectangle
                        Dim RectangleAmmo As Rectangle
                        RectangleEnergyBack = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                        RectangleEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(32, 17) / 200 * (script.FieldSideLength - 2)), 3)
                        RectangleAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(32, 17) / 8 * (script.FieldSideLength - 2)), 3)
                        ' e.Graphics comes from the paint event and draws only onto
                        ' PictureBoxField978. This handler creates no brushes or graphics objects
                        ' of its own, so nothing here needs disposing.
                        e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyBack)
                        e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                        e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
                End Select
            End If

    End Sub

    ''' <summary>
    ''' Same bars for cell (32, 18), drawn for box 979.
    ''' </summary>
    Private Sub PictureBoxField979_Paint(
        ByVal sender As Object, ByVal e As PaintEventArgs) _
        Handles PictureBoxField979.Paint

            If script.MiniUnitInfoOn Then
                ' Reads row 18, which matches 979 - 961.
                Select Case script.FieldState(32, 18)

                    Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                        Dim RectangleEnergyBack As Rectangle
                        Dim RectangleEnergy As Rectangle
                        Dim RectangleAmmo As Rectangle
                        ' The strip's width depends on the side and not on energy, so with energy
                        ' 0 the cell still shows a full maroon strip with no lime on it.
                        RectangleEnergyBack = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                        RectangleEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(32, 18) / 200 * (script.FieldSideLength - 2)), 3)
                        RectangleAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(32, 18) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyBack)
                        e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                        e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
                End Select
            End If

    End Sub

    ''' <summary>
    ''' Same bars for cell (32, 19), drawn for box 980.
    ''' </summary>
    Private Sub PictureBoxField980_Paint(
        ByVal sender As Object, ByVal e As PaintEventArgs) _
        Handles PictureBoxField980.Paint

            If script.MiniUnitInfoOn Then
                ' Reads row 19, which matches 980 - 961.
                Select Case script.FieldState(32, 19)

                    Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                        Dim RectangleEnergyBack As Rectangle
                        Dim RectangleEnergy As Rectangle
                        Dim RectangleAmmo As Rectangle
                        RectangleEnergyBack = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                        RectangleEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(32, 19) / 200 * (script.FieldSideLength - 2)), 3)
                        ' With side 32, ammo 2 gives 7.5, which rounds to the even 8, half a pixel
                        ' longer than its exact share.
                        RectangleAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(32, 19) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyBack)
                        e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                        e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
                End Select
            End If

    End Sub

    ''' <summary>
    ''' Same bars for cell (32, 20), drawn for box 981.
    ''' </summary>
    Private Sub PictureBoxField981_Paint(
        ByVal sender As Object, ByVal e As PaintEventArgs) _
        Handles PictureBoxField981.Paint

            If script.MiniUnitInfoOn Then
                ' Reads row 20, which matches 981 - 961.
                Select Case script.FieldState(32, 20)

                    Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                        Dim RectangleEnergyBack As Rectangle
                        Dim RectangleEnergy As Rectangle
                        Dim RectangleAmmo As Rectangle
                        ' With side 32 the maroon strip is always 30 pixels, so it sets the scale
                        ' against which the lime length is read.
                        RectangleEnergyBack = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                        RectangleEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(32, 20) / 200 * (script.FieldSideLength - 2)), 3)
                        RectangleAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(32, 20) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyBack)
                        e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                        e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
                End Select
            End If

    End Sub

    ''' <summary>
    ''' Same bars for cell (32, 21), drawn for box 982.
    ''' </summary>
    Private Sub PictureBoxField982_Paint(
        ByVal sender As Object, ByVal e As PaintEventArgs) _
        Handles PictureBoxField982.Paint

            If script.MiniUnitInfoOn Then
                ' Reads row 21, which matches 982 - 961.
                Select Case script.FieldState(32, 21)

                    ' A negative state, 0, or anything from 20 upward matches none of the listed
                    ' values, so such a cell draws nothing.
                    Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                        Dim RectangleEnergyBack As Rectangle
                        Dim RectangleEnergy As Rectangle
                        Dim RectangleAmmo As Rectangle
                        RectangleEnergyBack = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                        ' With side 24, energy 100 gives 100 / 200 * 22 = 11 pixels, half of the
                        ' smaller 22-pixel strip.
                        RectangleEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(32, 21) / 200 * (script.FieldSideLength - 2)), 3)
                        RectangleAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(32, 21) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyBack)
                        e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                        e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
                End Select
            End If

    End Sub

    ''' <summary>
    ''' Same bars for cell (32, 22), drawn for box 983.
    ''' </summary>
    Private Sub PictureBoxField983_Paint(
        ByVal sender As Object, ByVal e As PaintEventArgs) _
        Handles PictureBoxField983.Paint

            If script.MiniUnitInfoOn Then
                ' Reads row 22, which matches 983 - 961.
                Select Case script.FieldState(32, 22)

                    Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                        Dim RectangleEnergyBack As Rectangle
                        Dim RectangleEnergy As Rectangle
                        Dim RectangleAmmo As Rectangle
                        RectangleEnergyBack = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                        ' With side 32, energy 120 gives 0.6 * 30 = 18 pixels of lime, leaving 12
                        ' pixels of maroon visible to its right.
                        RectangleEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(32, 22) / 200 * (script.FieldSideLength - 2)), 3)
                        RectangleAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(32, 22) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyBack)
                        e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                        e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
                End Select
            End If

    End Sub

    ''' <summary>
    ''' Same bars for cell (32, 23), drawn for box 984.
    ''' </summary>
    Private Sub PictureBoxField984_Paint(
        ByVal sender As Object, ByVal e As PaintEventArgs) _
        Handles PictureBoxField984.Paint

            If script.MiniUnitInfoOn Then
                ' Reads row 23, which matches 984 - 961.
                Select Case script.FieldState(32, 23)

                    Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                        Dim RectangleEnergyBack As Rectangle
                        Dim RectangleEnergy As Rectangle
                        Dim RectangleAmmo As Rectangle
                        RectangleEnergyBack = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                        RectangleEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(32, 23) / 200 * (script.FieldSideLength - 2)), 3)
                        ' The ammo bar has its own scale of 8, separate from energy's 200, so
                        ' equal bar lengths do not mean equal numbers. With side 32, ammo 4 and
                        ' energy 100 both give 15 pixels.
                        RectangleAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(32, 23) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyBack)
                        e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                        e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
                End Select
            End If

    End Sub

    ''' <summary>
    ''' Same bars for cell (32, 24), drawn for box 985.
    ''' </summary>
    Private Sub PictureBoxField985_Paint(
        ByVal sender As Object, ByVal e As PaintEventArgs) _
        Handles PictureBoxField985.Paint

            If script.MiniUnitInfoOn Then
                ' Reads row 24, which matches 985 - 961.
                Select Case script.FieldState(32, 24)

                    Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                        Dim RectangleEnergyBack As Rectangle
                        Dim RectangleEnergy As Rectangle
                        Dim RectangleAmmo As Rectangle
                        ' With side 10 the strip sits at y = 2 and is 8 pixels wide, with the ammo
                        ' bar at y = 6. Energy 100 then gives 4 pixels, and ammo 3 gives 3,
                        ' rounded from 3.
                        RectangleEnergyBack = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                        RectangleEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(32, 24) / 200 * (script.FieldSideLength - 2)), 3)
                        RectangleAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(32, 24) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyBack)
                        e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                        e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
                End Select
            End If

    End Sub

    ''' <summary>
    ''' Same bars for cell (32, 25), drawn for box 986, the last box of this column here.
    ''' </summary>
    Private Sub PictureBoxField986_Paint(
        ByVal sender As Object, ByVal e As PaintEventArgs) _
        Handles PictureBoxField986.Paint

            If script.MiniUnitInfoOn Then
                ' Reads row 25, which matches 986 - 961.
                Select Case script.FieldState(32, 25)

                    Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                        Dim RectangleEnergyBack As Rectangle
                        Dim RectangleEnergy As Rectangle
                        Dim RectangleAmmo As Rectangle
                        RectangleEnergyBack = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.FieldSideLength - 2), 3)
                        ' With side 32, energy 175 gives 0.875 * 30 = 26.25, which rounds to 26
                        ' and leaves 4 pixels of maroon showing.
                        RectangleEnergy = New Rectangle(1, CInt(script.FieldSideLength - 8), CInt(script.Energy(32, 25) / 200 * (script.FieldSideLength - 2)), 3)
                        RectangleAmmo = New Rectangle(1, CInt(script.FieldSideLength - 4), CInt(script.Ammo(32, 25) / 8 * (script.FieldSideLength - 2)), 3)
                        e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyBack)
                        e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergy)
                        e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmo)
                End Select
            End If

    End Sub

#End Region

End Class
