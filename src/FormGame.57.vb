' Draws small status bars onto a run of board cells, from (23, 10) to (24, 1), and each cell's
' picture box has its own Paint handler. Every handler reads the same script state: the
' MiniUnitInfoOn switch, the cell's FieldState code, its Energy and Ammo values and the shared
' FieldSideLength. When the switch is on and the code is in a fixed list, the handler builds three
' rectangles from these values. It then fills them in order: a dark red background, a green energy
' bar over it and a separate yellow ammo bar below. The handlers keep no state of their own and
' differ only in the cell indices they read.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the mini unit-info bars for board cell (23, 10). Handler number N reads cell index N -
    ''' 1, counted row by row with 30 columns per row: 701 - 1 = 700, 700 \ 30 = 23, 700 Mod 30 =
    ''' 10. Every handler below follows the same rule.
    ''' </summary>
    Private Sub PictureBoxField701_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField701.Paint

        ' With the option off, nothing is drawn here and the cell shows only what the control
        ' paints itself. The bars use the values present at paint time, so they change on screen
        ' only when the control repaints.
        If script.MiniUnitInfoOn = True Then
            '16:身軽（コールオブハイブ）、17:ハイヴロード、18:輸送ポッド、19:HIVEクィーン
            Select Case script.FieldState(23, 10)
                ' Only these state codes get bars; any other value, including 0, falls through the
                ' Select and leaves the cell without bars. A code added here must be added to the
                ' same list in every handler, or those cells stay without bars.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The background starts at x = 1 and is FieldSideLength - 2 wide, leaving a 1
                    ' px margin on each side. With FieldSideLength 32 it is 30 px wide and covers
                    ' rows 24 to 26.
                    Dim rectB As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.FieldSideLength - 2, 3))
                    ' Energy 200 fills the background width. "/" is floating-point division, and
                    ' the result becomes a whole pixel width when passed to Size. With width 30,
                    ' energy 100 gives 100 / 200 * 30 = 15 px. Energy 0 gives width 0, leaving the
                    ' whole background visible.
                    Dim rectE As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.Energy(23, 10) / 200 * (script.FieldSideLength - 2), 3))
                    ' The ammo bar starts 4 px above the bottom edge, leaving one empty row under
                    ' the energy bar and one below itself. With FieldSideLength 32 it covers rows
                    ' 28 to 30. Ammo 8 fills the width, and ammo 3 gives 3 / 8 * 30 = 11.25, about
                    ' 11 px. This bar has no background of its own, so ammo 0 draws nothing.
                    Dim rectA As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 4), New Size(script.Ammo(23, 10) / 8 * (script.FieldSideLength - 2), 3))
                    ' The dark red background must be filled before the green energy bar, which is
                    ' drawn over it at the same position. Swapping these two calls would hide the
                    ' energy bar.
                    e.Graphics.FillRectangle(Brushes.Maroon, rectB)
                    ' The energy bar has the same origin and height as rectB, so it always starts
                    ' at the background's left edge and grows to the right. Its width goes through
                    ' Visual Basic's implicit Double-to-Integer conversion, which rounds halves to
                    ' the nearest even number. Energy 50 gives 50 / 200 * 30 = 7.5 and is drawn 8
                    ' px wide, while energy 150 gives 22.5 and is drawn 22 px wide.
                    e.Graphics.FillRectangle(Brushes.Lime, rectE)
                    ' The ammo bar covers rows FieldSideLength - 4 to FieldSideLength - 2, and the
                    ' other two bars cover FieldSideLength - 8 to FieldSideLength - 6. The yellow
                    ' bar therefore never overlaps them at any side length, and its place in the
                    ' call order does not change what appears.
                    e.Graphics.FillRectangle(Brushes.Yellow, rectA)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars as the (23, 10) handler, for cell (23, 11), index 701.
    ''' </summary>
    Private Sub PictureBoxField702_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField702.Paint

        ' The switch is tested before anything else, so FieldState, Energy and Ammo are not read
        ' at all while the option is off.
        If script.MiniUnitInfoOn = True Then
            '16:身軽（コールオブハイブ）、17:ハイヴロード、18:輸送ポッド、19:HIVEクィーン
            Select Case script.FieldState(23, 11)
                ' The list leaves out 3, 6, 9, 12 to 15 and every value above 19. A cell holding
                ' one of those codes keeps only its own image even when the option is on.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' Rectangle coordinates are relative to this picture box, not to the form.
                    ' That is why the same background rectangle works for every cell and only the
                    ' array indices change from handler to handler.
                    Dim rectB As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.FieldSideLength - 2, 3))
                    ' Both indices here must match the ones in the Select above. If they differed,
                    ' this cell would pass its own state check but show another cell's energy.
                    Dim rectE As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.Energy(23, 11) / 200 * (script.FieldSideLength - 2), 3))
                    ' Ammo 1 gives 1 / 8 * 30 = 3.75, which is drawn as a 4 px bar. Ammo 5 gives
                    ' 18.75, which is drawn as 19 px.
                    Dim rectA As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 4), New Size(script.Ammo(23, 11) / 8 * (script.FieldSideLength - 2), 3))
                    ' The Brushes members are shared instances, so this handler creates no brush
                    ' and has none to dispose.
                    e.Graphics.FillRectangle(Brushes.Maroon, rectB)
                    e.Graphics.FillRectangle(Brushes.Lime, rectE)
                    ' Nothing is drawn after the ammo bar, so the last fill here decides only its
                    ' own three rows.
                    e.Graphics.FillRectangle(Brushes.Yellow, rectA)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars as the (23, 10) handler, for cell (23, 12), index 702.
    ''' </summary>
    Private Sub PictureBoxField703_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField703.Paint

        ' The cell is set by the indices written in this body, and sender is never read. This
        ' handler shows (23, 12) only as long as it stays attached to that cell's picture box.
        If script.MiniUnitInfoOn = True Then
            '16:身軽（コールオブハイブ）、17:ハイヴロード、18:輸送ポッド、19:HIVEクィーン
            Select Case script.FieldState(23, 12)
                ' Select Case tests the listed values in turn and runs this branch on the first
                ' match. With no Case Else, every other code does nothing.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' With FieldSideLength 40, the background is 38 px wide and starts at row 32.
                    Dim rectB As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.FieldSideLength - 2, 3))
                    ' At side length 40, energy 100 gives 100 / 200 * 38 = 19 px, exactly half the
                    ' background.
                    Dim rectE As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.Energy(23, 12) / 200 * (script.FieldSideLength - 2), 3))
                    ' At side length 40, the ammo bar sits on rows 36 to 38, and ammo 8 fills the
                    ' full 38 px.
                    Dim rectA As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 4), New Size(script.Ammo(23, 12) / 8 * (script.FieldSideLength - 2), 3))
                    e.Graphics.FillRectangle(Brushes.Maroon, rectB)
                    ' e.Graphics belongs to this paint event, so every fill for the cell has to
                    ' happen inside this handler.
                    e.Graphics.FillRectangle(Brushes.Lime, rectE)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectA)
            End Select
        End If


    End Sub

    ''' <summary>
    ''' Same bars as the (23, 10) handler, for cell (23, 13), index 703.
    ''' </summary>
    Private Sub PictureBoxField704_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField704.Paint

        ' Comparing with True works the same as testing the Boolean directly, and False skips all
        ' drawing for this cell.
        If script.MiniUnitInfoOn = True Then
            '16:身軽（コールオブハイブ）、17:ハイヴロード、18:輸送ポッド、19:HIVEクィーン
            Select Case script.FieldState(23, 13)
                ' Same code list as every other handler. A code added in one place and not in the
                ' others would give bars on some cells and none on the rest.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectB As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.FieldSideLength - 2, 3))
                    ' Small values still show. Energy 10 gives 10 / 200 * 30 = 1.5, rounded to 2
                    ' px, and energy 5 gives 0.75, drawn as 1 px. Energy 3 gives 0.45, which
                    ' rounds to 0 and shows no green.
                    Dim rectE As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.Energy(23, 13) / 200 * (script.FieldSideLength - 2), 3))
                    ' Ammo 4 gives 4 / 8 * 30 = 15, exactly half of the 30 px width.
                    Dim rectA As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 4), New Size(script.Ammo(23, 13) / 8 * (script.FieldSideLength - 2), 3))
                    e.Graphics.FillRectangle(Brushes.Maroon, rectB)
                    e.Graphics.FillRectangle(Brushes.Lime, rectE)
                    ' The yellow fill uses no background, so the empty part of the ammo row shows
                    ' whatever the picture box already painted there.
                    e.Graphics.FillRectangle(Brushes.Yellow, rectA)
            End Select
        End If


    End Sub

    ''' <summary>
    ''' Same bars as the (23, 10) handler, for cell (23, 14), index 704.
    ''' </summary>
    Private Sub PictureBoxField705_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField705.Paint

        ' The option is checked again on every paint of this cell; no earlier result is stored
        ' between paints.
        If script.MiniUnitInfoOn = True Then
            '16:身軽（コールオブハイブ）、17:ハイヴロード、18:輸送ポッド、19:HIVEクィーン
            Select Case script.FieldState(23, 14)
                ' Code 0 is not in the list, so a cell holding 0 gets no bars.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectB As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.FieldSideLength - 2, 3))
                    ' Only column 14 of row 23 is read here, in FieldState, Energy and Ammo alike.
                    Dim rectE As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.Energy(23, 14) / 200 * (script.FieldSideLength - 2), 3))
                    ' Ammo 2 gives 2 / 8 * 30 = 7.5, which rounds half to even and is drawn as 8
                    ' px.
                    Dim rectA As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 4), New Size(script.Ammo(23, 14) / 8 * (script.FieldSideLength - 2), 3))
                    e.Graphics.FillRectangle(Brushes.Maroon, rectB)
                    e.Graphics.FillRectangle(Brushes.Lime, rectE)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectA)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars as the (23, 10) handler, for cell (23, 15), index 705.
    ''' </summary>
    Private Sub PictureBoxField706_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField706.Paint

        ' When this cell's state or values change, the bars update only after the picture box
        ' repaints. This handler only reads the state.
        If script.MiniUnitInfoOn = True Then
            '16:身軽（コールオブハイブ）、17:ハイヴロード、18:輸送ポッド、19:HIVEクィーン
            Select Case script.FieldState(23, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' rectB does not depend on the cell, so each paint rebuilds the same
                    ' background for every handler.
                    Dim rectB As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.FieldSideLength - 2, 3))
                    ' Energy 60 gives 60 / 200 * 30 = 9 px. The multiplication happens after the
                    ' division, so the ratio is kept as a fraction until the final conversion.
                    Dim rectE As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.Energy(23, 15) / 200 * (script.FieldSideLength - 2), 3))
                    Dim rectA As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 4), New Size(script.Ammo(23, 15) / 8 * (script.FieldSideLength - 2), 3))
                    e.Graphics.FillRectangle(Brushes.Maroon, rectB)
                    e.Graphics.FillRectangle(Brushes.Lime, rectE)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectA)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars as the (23, 10) handler, for cell (23, 16), index 706.
    ''' </summary>
    Private Sub PictureBoxField707_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField707.Paint

        ' As in the other handlers, the switch test wraps the whole body, so the Select never runs
        ' while the option is off.
        If script.MiniUnitInfoOn = True Then
            '16:身軽（コールオブハイブ）、17:ハイヴロード、18:輸送ポッド、19:HIVEクィーン
            Select Case script.FieldState(23, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectB As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.FieldSideLength - 2, 3))
                    ' With FieldSideLength 24, the background is 22 px wide on rows 16 to 18.
                    ' Energy 100 then gives 11 px.
                    Dim rectE As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.Energy(23, 16) / 200 * (script.FieldSideLength - 2), 3))
                    ' With FieldSideLength 24, the ammo bar covers rows 20 to 22, and ammo 6 gives
                    ' 6 / 8 * 22 = 16.5, drawn as 16 px by round-half-to-even.
                    Dim rectA As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 4), New Size(script.Ammo(23, 16) / 8 * (script.FieldSideLength - 2), 3))
                    e.Graphics.FillRectangle(Brushes.Maroon, rectB)
                    e.Graphics.FillRectangle(Brushes.Lime, rectE)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectA)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars as the (23, 10) handler, for cell (23, 17), index 707.
    ''' </summary>
    Private Sub PictureBoxField708_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField708.Paint

        ' The cell for this handler is (23, 17), and all three arrays below are read at that pair.
        If script.MiniUnitInfoOn = True Then
            '16:身軽（コールオブハイブ）、17:ハイヴロード、18:輸送ポッド、19:HIVEクィーン
            Select Case script.FieldState(23, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The background's height of 3 matches both bars, so the green bar covers the
                    ' dark red fully across the width it takes.
                    Dim rectB As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.FieldSideLength - 2, 3))
                    ' Energy 180 gives 180 / 200 * 30 = 27 px, leaving 3 px of dark red visible on
                    ' the right.
                    Dim rectE As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.Energy(23, 17) / 200 * (script.FieldSideLength - 2), 3))
                    Dim rectA As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 4), New Size(script.Ammo(23, 17) / 8 * (script.FieldSideLength - 2), 3))
                    e.Graphics.FillRectangle(Brushes.Maroon, rectB)
                    e.Graphics.FillRectangle(Brushes.Lime, rectE)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectA)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars as the (23, 10) handler, for cell (23, 18), index 708.
    ''' </summary>
    Private Sub PictureBoxField709_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField709.Paint

        ' Turning the option off does not clear bars already on screen. They disappear only when
        ' this picture box repaints with the switch off.
        If script.MiniUnitInfoOn = True Then
            '16:身軽（コールオブハイブ）、17:ハイヴロード、18:輸送ポッド、19:HIVEクィーン
            Select Case script.FieldState(23, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectB As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.FieldSideLength - 2, 3))
                    ' Energy 120 gives 120 / 200 * 30 = 18 px.
                    Dim rectE As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.Energy(23, 18) / 200 * (script.FieldSideLength - 2), 3))
                    ' Ammo 7 gives 7 / 8 * 30 = 26.25, drawn as 26 px.
                    Dim rectA As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 4), New Size(script.Ammo(23, 18) / 8 * (script.FieldSideLength - 2), 3))
                    e.Graphics.FillRectangle(Brushes.Maroon, rectB)
                    e.Graphics.FillRectangle(Brushes.Lime, rectE)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectA)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars as the (23, 10) handler, for cell (23, 19), index 709.
    ''' </summary>
    Private Sub PictureBoxField710_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField710.Paint

        ' The switch and FieldSideLength are read from script on every paint, so a size change
        ' takes effect at the next repaint.
        If script.MiniUnitInfoOn = True Then
            '16:身軽（コールオブハイブ）、17:ハイヴロード、18:輸送ポッド、19:HIVEクィーン
            Select Case script.FieldState(23, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectB As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.FieldSideLength - 2, 3))
                    ' Energy 30 gives 30 / 200 * 30 = 4.5, which rounds to the even value 4 px.
                    Dim rectE As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.Energy(23, 19) / 200 * (script.FieldSideLength - 2), 3))
                    Dim rectA As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 4), New Size(script.Ammo(23, 19) / 8 * (script.FieldSideLength - 2), 3))
                    e.Graphics.FillRectangle(Brushes.Maroon, rectB)
                    e.Graphics.FillRectangle(Brushes.Lime, rectE)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectA)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars as the (23, 10) handler, for cell (23, 20), index 710.
    ''' </summary>
    Private Sub PictureBoxField711_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField711.Paint

        ' This handler reads (23, 20), the cell at index 710 in the row-by-row count.
        If script.MiniUnitInfoOn = True Then
            '16:身軽（コールオブハイブ）、17:ハイヴロード、18:輸送ポッド、19:HIVEクィーン
            Select Case script.FieldState(23, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectB As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.FieldSideLength - 2, 3))
                    ' Energy 70 gives 70 / 200 * 30 = 10.5, drawn as 10 px because the half rounds
                    ' to the even neighbour.
                    Dim rectE As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.Energy(23, 20) / 200 * (script.FieldSideLength - 2), 3))
                    ' Ammo 3 gives 11.25, drawn as 11 px, the same as in the first handler.
                    Dim rectA As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 4), New Size(script.Ammo(23, 20) / 8 * (script.FieldSideLength - 2), 3))
                    e.Graphics.FillRectangle(Brushes.Maroon, rectB)
                    e.Graphics.FillRectangle(Brushes.Lime, rectE)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectA)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars as the (23, 10) handler, for cell (23, 21), index 711.
    ''' </summary>
    Private Sub PictureBoxField712_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField712.Paint

        ' Apart from the indices, this body is identical to its neighbours, so a change to the bar
        ' layout has to be repeated in every handler.
        If script.MiniUnitInfoOn = True Then
            '16:身軽（コールオブハイブ）、17:ハイヴロード、18:輸送ポッド、19:HIVEクィーン
            Select Case script.FieldState(23, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectB As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.FieldSideLength - 2, 3))
                    ' Energy 90 gives 90 / 200 * 30 = 13.5, which rounds to the even value 14 px.
                    Dim rectE As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.Energy(23, 21) / 200 * (script.FieldSideLength - 2), 3))
                    Dim rectA As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 4), New Size(script.Ammo(23, 21) / 8 * (script.FieldSideLength - 2), 3))
                    e.Graphics.FillRectangle(Brushes.Maroon, rectB)
                    e.Graphics.FillRectangle(Brushes.Lime, rectE)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectA)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars as the (23, 10) handler, for cell (23, 22), index 712.
    ''' </summary>
    Private Sub PictureBoxField713_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField713.Paint

        ' The option test comes first, so this cell's arrays are not read while the option is off.
        If script.MiniUnitInfoOn = True Then
            '16:身軽（コールオブハイブ）、17:ハイヴロード、18:輸送ポッド、19:HIVEクィーン
            Select Case script.FieldState(23, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectB As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.FieldSideLength - 2, 3))
                    ' Energy 40 gives 40 / 200 * 30 = 6 px.
                    Dim rectE As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.Energy(23, 22) / 200 * (script.FieldSideLength - 2), 3))
                    Dim rectA As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 4), New Size(script.Ammo(23, 22) / 8 * (script.FieldSideLength - 2), 3))
                    e.Graphics.FillRectangle(Brushes.Maroon, rectB)
                    e.Graphics.FillRectangle(Brushes.Lime, rectE)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectA)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars as the (23, 10) handler, for cell (23, 23), index 713.
    ''' </summary>
    Private Sub PictureBoxField714_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField714.Paint

        ' This handler reads (23, 23), where the row and column indices are equal.
        If script.MiniUnitInfoOn = True Then
            '16:身軽（コールオブハイブ）、17:ハイヴロード、18:輸送ポッド、19:HIVEクィーン
            Select Case script.FieldState(23, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectB As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.FieldSideLength - 2, 3))
                    ' Energy 110 gives 110 / 200 * 30 = 16.5, drawn as 16 px.
                    Dim rectE As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.Energy(23, 23) / 200 * (script.FieldSideLength - 2), 3))
                    Dim rectA As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 4), New Size(script.Ammo(23, 23) / 8 * (script.FieldSideLength - 2), 3))
                    e.Graphics.FillRectangle(Brushes.Maroon, rectB)
                    e.Graphics.FillRectangle(Brushes.Lime, rectE)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectA)
            End Select
        End If


    End Sub

    ''' <summary>
    ''' Same bars as the (23, 10) handler, for cell (23, 24), index 714.
    ''' </summary>
    Private Sub PictureBoxField715_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField715.Paint

        ' The cell is (23, 24), and each of the three array reads below must use that same pair.
        If script.MiniUnitInfoOn = True Then
            '16:身軽（コールオブハイブ）、17:ハイヴロード、18:輸送ポッド、19:HIVEクィーン
            Select Case script.FieldState(23, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectB As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.FieldSideLength - 2, 3))
                    ' Energy 170 gives 170 / 200 * 30 = 25.5, which rounds to the even value 26
                    ' px.
                    Dim rectE As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.Energy(23, 24) / 200 * (script.FieldSideLength - 2), 3))
                    Dim rectA As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 4), New Size(script.Ammo(23, 24) / 8 * (script.FieldSideLength - 2), 3))
                    e.Graphics.FillRectangle(Brushes.Maroon, rectB)
                    e.Graphics.FillRectangle(Brushes.Lime, rectE)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectA)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars as the (23, 10) handler, for cell (23, 25), index 715.
    ''' </summary>
    Private Sub PictureBoxField716_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField716.Paint

        ' Same rule as the other handlers: with the option off, this handler leaves the cell to
        ' the picture box's own painting.
        If script.MiniUnitInfoOn = True Then
            '16:身軽（コールオブハイブ）、17:ハイヴロード、18:輸送ポッド、19:HIVEクィーン
            Select Case script.FieldState(23, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectB As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.FieldSideLength - 2, 3))
                    Dim rectE As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.Energy(23, 25) / 200 * (script.FieldSideLength - 2), 3))
                    ' Ammo 6 gives 6 / 8 * 30 = 22.5, drawn as 22 px.
                    Dim rectA As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 4), New Size(script.Ammo(23, 25) / 8 * (script.FieldSideLength - 2), 3))
                    e.Graphics.FillRectangle(Brushes.Maroon, rectB)
                    e.Graphics.FillRectangle(Brushes.Lime, rectE)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectA)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars as the (23, 10) handler, for cell (23, 26), index 716.
    ''' </summary>
    Private Sub PictureBoxField717_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField717.Paint

        ' This handler reads (23, 26), index 716.
        If script.MiniUnitInfoOn = True Then
            '16:身軽（コールオブハイブ）、17:ハイヴロード、18:輸送ポッド、19:HIVEクィーン
            Select Case script.FieldState(23, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectB As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.FieldSideLength - 2, 3))
                    ' Energy 190 gives 190 / 200 * 30 = 28.5, which rounds to the even value 28
                    ' px.
                    Dim rectE As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.Energy(23, 26) / 200 * (script.FieldSideLength - 2), 3))
                    Dim rectA As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 4), New Size(script.Ammo(23, 26) / 8 * (script.FieldSideLength - 2), 3))
                    e.Graphics.FillRectangle(Brushes.Maroon, rectB)
                    e.Graphics.FillRectangle(Brushes.Lime, rectE)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectA)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars as the (23, 10) handler, for cell (23, 27), index 717.
    ''' </summary>
    Private Sub PictureBoxField718_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField718.Paint

        ' The cell is (23, 27); sender is not used to find it.
        If script.MiniUnitInfoOn = True Then
            '16:身軽（コールオブハイブ）、17:ハイヴロード、18:輸送ポッド、19:HIVEクィーン
            Select Case script.FieldState(23, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectB As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.FieldSideLength - 2, 3))
                    Dim rectE As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.Energy(23, 27) / 200 * (script.FieldSideLength - 2), 3))
                    ' Ammo 8 gives the full 30 px at side length 32, matching the background width
                    ' above it.
                    Dim rectA As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 4), New Size(script.Ammo(23, 27) / 8 * (script.FieldSideLength - 2), 3))
                    e.Graphics.FillRectangle(Brushes.Maroon, rectB)
                    e.Graphics.FillRectangle(Brushes.Lime, rectE)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectA)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars as the (23, 10) handler, for cell (23, 28), index 718.
    ''' </summary>
    Private Sub PictureBoxField719_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField719.Paint

        ' This handler reads (23, 28), the second-to-last column of row 23.
        If script.MiniUnitInfoOn = True Then
            '16:身軽（コールオブハイブ）、17:ハイヴロード、18:輸送ポッド、19:HIVEクィーン
            Select Case script.FieldState(23, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectB As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.FieldSideLength - 2, 3))
                    ' Energy 130 gives 130 / 200 * 30 = 19.5, which rounds to the even value 20
                    ' px.
                    Dim rectE As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.Energy(23, 28) / 200 * (script.FieldSideLength - 2), 3))
                    Dim rectA As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 4), New Size(script.Ammo(23, 28) / 8 * (script.FieldSideLength - 2), 3))
                    e.Graphics.FillRectangle(Brushes.Maroon, rectB)
                    e.Graphics.FillRectangle(Brushes.Lime, rectE)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectA)
            End Select
        End If


    End Sub

    ''' <summary>
    ''' Same bars as the (23, 10) handler, for cell (23, 29), index 719, the last column of row 23.
    ''' </summary>
    Private Sub PictureBoxField720_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField720.Paint

        ' This is the last cell of row 23. The next handler moves to row 24.
        If script.MiniUnitInfoOn = True Then
            '16:身軽（コールオブハイブ）、17:ハイヴロード、18:輸送ポッド、19:HIVEクィーン
            Select Case script.FieldState(23, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectB As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.FieldSideLength - 2, 3))
                    ' Column 29 is the highest column used: 719 Mod 30 = 29.
                    Dim rectE As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.Energy(23, 29) / 200 * (script.FieldSideLength - 2), 3))
                    Dim rectA As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 4), New Size(script.Ammo(23, 29) / 8 * (script.FieldSideLength - 2), 3))
                    e.Graphics.FillRectangle(Brushes.Maroon, rectB)
                    e.Graphics.FillRectangle(Brushes.Lime, rectE)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectA)
            End Select
        End If


    End Sub

    ''' <summary>
    ''' Index 720 starts a new row because each row holds columns 0 to 29: 720 \ 30 = 24, 720 Mod 30
    ''' = 0. Same bars, for cell (24, 0).
    ''' </summary>
    Private Sub PictureBoxField721_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField721.Paint

        ' From here the first index is 24 and the second restarts at 0, and all three arrays below
        ' are read at (24, 0).
        If script.MiniUnitInfoOn = True Then
            '16:身軽（コールオブハイブ）、17:ハイヴロード、18:輸送ポッド、19:HIVEクィーン
            Select Case script.FieldState(24, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The bar layout is unchanged across the row boundary, because coordinates are
                    ' local to each picture box.
                    Dim rectB As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.FieldSideLength - 2, 3))
                    ' Energy 20 gives 20 / 200 * 30 = 3 px.
                    Dim rectE As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.Energy(24, 0) / 200 * (script.FieldSideLength - 2), 3))
                    Dim rectA As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 4), New Size(script.Ammo(24, 0) / 8 * (script.FieldSideLength - 2), 3))
                    e.Graphics.FillRectangle(Brushes.Maroon, rectB)
                    e.Graphics.FillRectangle(Brushes.Lime, rectE)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectA)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Same bars as the (23, 10) handler, for cell (24, 1), index 721.
    ''' </summary>
    Private Sub PictureBoxField722_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField722.Paint

        ' This handler reads (24, 1), index 721, the last cell handled here.
        If script.MiniUnitInfoOn = True Then
            '16:身軽（コールオブハイブ）、17:ハイヴロード、18:輸送ポッド、19:HIVEクィーン
            Select Case script.FieldState(24, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectB As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.FieldSideLength - 2, 3))
                    ' Energy 160 gives 160 / 200 * 30 = 24 px.
                    Dim rectE As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 8), New Size(script.Energy(24, 1) / 200 * (script.FieldSideLength - 2), 3))
                    ' Ammo 1 at side length 32 gives 3.75, drawn as 4 px.
                    Dim rectA As Rectangle = New Rectangle(New Point(1, script.FieldSideLength - 4), New Size(script.Ammo(24, 1) / 8 * (script.FieldSideLength - 2), 3))
                    e.Graphics.FillRectangle(Brushes.Maroon, rectB)
                    e.Graphics.FillRectangle(Brushes.Lime, rectE)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectA)
            End Select
        End If

    End Sub

End Class
