' Draws a small status overlay of two horizontal bars on top of each board cell's picture box
' whenever the mini unit info display is switched on. Each Paint handler is bound to one
' PictureBoxField control and reads one fixed cell of the shared script arrays. FieldState decides
' whether anything is drawn, Energy sets the green bar's length and Ammo sets the yellow bar's
' length. The handlers keep no state of their own and only read script, so a changed value appears
' only once that box repaints. In every handler here the number in the control's name equals row
' times 30 plus column plus one, so 1075 maps to cell (35, 24) and 1081 wraps to (36, 0).
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handler for cell (35, 24). Nothing is drawn unless MiniUnitInfoOn is True, and even then
    ''' only for the twelve FieldState codes listed below. Any other code, including 0, 3, 6, 9 and
    ''' 12 through 15, leaves the box showing only what the PictureBox itself painted.
    ''' </summary>
    Private Sub PictureBoxField1075_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1075.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(35, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' Coordinates are relative to the box's own client area. With FieldSideLength
                    ' 32 the maroon track starts at x 1, y 24 and is 30 wide and 3 high, covering
                    ' rows 24 to 26. The ammo bar covers rows 28 to 30, which leaves row 27, row
                    ' 31 and columns 0 and 31 as one-pixel gaps.
                    Dim rectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy is scaled against 200, and the / operator always gives a floating
                    ' quotient. Energy 100 on a 32-pixel cell gives 100 / 200 * 30 = 15 pixels,
                    ' half the track. The Double is converted to the Integer width with Visual
                    ' Basic's rounding to nearest, halves to even.
                    Dim rectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, script.Energy(35, 24) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo is scaled against 8 instead. Ammo 3 on a 32-pixel cell gives 3 / 8 * 30
                    ' = 11.25, drawn 11 wide, and Ammo 8 fills the full 30.
                    Dim rectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(35, 24) / 8 * (script.FieldSideLength - 2), 3)
                    ' The maroon track is painted first so that the green bar drawn next covers
                    ' its left part, leaving maroon only for the missing energy. Swapping these
                    ' two calls would hide the green under the maroon.
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handler for cell (35, 25), the next column of the same row. Its state test and bar layout
    ''' match the handler above, so a change to the drawing rules must be repeated in each handler
    ''' to keep the cells consistent.
    ''' </summary>
    Private Sub PictureBoxField1076_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1076.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(35, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With Energy 0 the rectangle has width 0 and FillRectangle fills nothing, so
                    ' only the maroon track shows. Energy 200 draws green across the whole track.
                    Dim rectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, script.Energy(35, 25) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 0 also gives a zero-width rectangle. Because no background track is
                    ' drawn for ammo, the lower row then stays empty.
                    Dim rectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(35, 25) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    ' The yellow bar starts four pixels below the energy row and both bars are 3
                    ' high, so they never overlap and their paint order does not matter.
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handler for cell (35, 26): 35 * 30 + 26 + 1 = 1077, which matches the control name.
    ''' </summary>
    Private Sub PictureBoxField1077_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1077.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(35, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' On a smaller cell, say FieldSideLength 20, the track is 18 wide. Energy 150
                    ' gives 150 / 200 * 18 = 13.5, which rounds to the even value 14.
                    Dim rectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, script.Energy(35, 26) / 200 * (script.FieldSideLength - 2), 3)
                    ' On the same 20-pixel cell, Ammo 5 gives 5 / 8 * 18 = 11.25, drawn 11 wide at
                    ' y 16, while the energy bars sit at y 12.
                    Dim rectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(35, 26) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handler for cell (35, 27). One matching code in the Case list is enough to draw, and a
    ''' FieldState with no match skips drawing for this repaint only.
    ''' </summary>
    Private Sub PictureBoxField1078_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1078.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(35, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' FieldSideLength is read again on every repaint, so changing it rescales each
                    ' box's bars the next time that box paints.
                    Dim rectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, script.Energy(35, 27) / 200 * (script.FieldSideLength - 2), 3)
                    Dim rectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(35, 27) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handler for cell (35, 28). The rectangles are rebuilt on every paint pass and nothing is
    ''' cached between repaints, so the bars always follow the current array values.
    ''' </summary>
    Private Sub PictureBoxField1079_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1079.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(35, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 50 on a 32-pixel cell gives 50 / 200 * 30 = 7.5, which rounds to 8
                    ' under halves-to-even.
                    Dim rectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, script.Energy(35, 28) / 200 * (script.FieldSideLength - 2), 3)
                    Dim rectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(35, 28) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handler for cell (35, 29), the highest column index used in row 35. The next handler
    ''' continues at column 0 of row 36.
    ''' </summary>
    Private Sub PictureBoxField1080_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1080.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(35, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 10 on a 32-pixel cell gives 1.5, which rounds to 2, so a small
                    ' nonzero energy usually shows. Energy 3 gives 0.45, which rounds to 0, so no
                    ' green is drawn.
                    Dim rectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, script.Energy(35, 29) / 200 * (script.FieldSideLength - 2), 3)
                    Dim rectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(35, 29) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handler for cell (36, 0): 36 * 30 + 0 + 1 = 1081, which confirms the 30-column numbering
    ''' across the row boundary.
    ''' </summary>
    Private Sub PictureBoxField1081_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1081.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(36, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, script.Energy(36, 0) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 1 on a 32-pixel cell gives 30 / 8 = 3.75, drawn 4 wide. Each further
                    ' ammo unit adds 3.75 pixels before rounding.
                    Dim rectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(36, 0) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handler for cell (36, 1). Brushes.Maroon, Lime and Yellow are shared system brushes, so they
    ''' are used directly and are neither created nor disposed here.
    ''' </summary>
    Private Sub PictureBoxField1082_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1082.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(36, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The energy bar shares x 1 and y FieldSideLength - 8 with the track. Its left
                    ' edge therefore always lines up with the track's, and it grows only
                    ' rightward.
                    Dim rectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, script.Energy(36, 1) / 200 * (script.FieldSideLength - 2), 3)
                    Dim rectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(36, 1) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handler for cell (36, 2). Both bars start inside the box only when FieldSideLength is at
    ''' least 8; at exactly 8 the track sits at y 0 and the ammo bar at y 4.
    ''' </summary>
    Private Sub PictureBoxField1083_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1083.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(36, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 200 on a 20-pixel cell fills all 18 pixels, exactly the maroon width,
                    ' so no maroon remains visible.
                    Dim rectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, script.Energy(36, 2) / 200 * (script.FieldSideLength - 2), 3)
                    Dim rectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(36, 2) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handler for cell (36, 3). When MiniUnitInfoOn is False the whole Select is skipped, so
    ''' turning the option off clears each box's bars only as that box repaints.
    ''' </summary>
    Private Sub PictureBoxField1084_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1084.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(36, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 120 on a 32-pixel cell gives 120 / 200 * 30 = 18 pixels of green,
                    ' leaving 12 pixels of maroon.
                    Dim rectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, script.Energy(36, 3) / 200 * (script.FieldSideLength - 2), 3)
                    Dim rectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(36, 3) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handler for cell (36, 4). The accepted codes run in pairs, 1 and 2, 4 and 5, 7 and 8, 10 and
    ''' 11, followed by the run 16 to 19. A code added to one handler's list does not affect any
    ''' other cell.
    ''' </summary>
    Private Sub PictureBoxField1085_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1085.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(36, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 80 on a 20-pixel cell gives 80 / 200 * 18 = 7.2, drawn 7 wide.
                    Dim rectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, script.Energy(36, 4) / 200 * (script.FieldSideLength - 2), 3)
                    Dim rectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(36, 4) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handler for cell (36, 5). It reads Energy and Ammo only inside the Case branch, so cells
    ''' with other states never touch those arrays here.
    ''' </summary>
    Private Sub PictureBoxField1086_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1086.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(36, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The vertical positions depend only on FieldSideLength, so every cell's bars
                    ' sit at the same distance from its bottom edge whatever the unit's values.
                    Dim rectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, script.Energy(36, 5) / 200 * (script.FieldSideLength - 2), 3)
                    Dim rectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(36, 5) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handler for cell (36, 6). e.Graphics comes from the Paint event and belongs to it, so the
    ''' handler draws with it but does not dispose it.
    ''' </summary>
    Private Sub PictureBoxField1087_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1087.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(36, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 25 on a 32-pixel cell gives 25 / 200 * 30 = 3.75, drawn 4 wide.
                    Dim rectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, script.Energy(36, 6) / 200 * (script.FieldSideLength - 2), 3)
                    Dim rectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(36, 6) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handler for cell (36, 7). FieldState, Energy and Ammo are all indexed with the same (36, 7)
    ''' pair, so the three arrays must share one cell layout.
    ''' </summary>
    Private Sub PictureBoxField1088_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1088.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(36, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, script.Energy(36, 7) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 6 on a 20-pixel cell gives 6 / 8 * 18 = 13.5, which rounds to the even
                    ' value 14.
                    Dim rectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(36, 7) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handler for cell (36, 8). The track and both bars share height 3, so changing that height in
    ''' one rectangle alone would misalign the overlay.
    ''' </summary>
    Private Sub PictureBoxField1089_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1089.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(36, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, script.Energy(36, 8) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 4 on a 32-pixel cell fills exactly half the width: 4 / 8 * 30 = 15.
                    Dim rectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(36, 8) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handler for cell (36, 9): 36 * 30 + 9 + 1 = 1090, which matches the control name.
    ''' </summary>
    Private Sub PictureBoxField1090_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1090.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(36, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 175 on a 32-pixel cell gives 175 / 200 * 30 = 26.25, drawn 26 wide.
                    Dim rectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, script.Energy(36, 9) / 200 * (script.FieldSideLength - 2), 3)
                    Dim rectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(36, 9) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handler for cell (36, 10). Its Case list is the same as in the other handlers, so cells with
    ''' equal state codes show bars the same way.
    ''' </summary>
    Private Sub PictureBoxField1091_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1091.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(36, 10)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 130 on a 20-pixel cell gives 130 / 200 * 18 = 11.7, drawn 12 wide.
                    Dim rectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, script.Energy(36, 10) / 200 * (script.FieldSideLength - 2), 3)
                    Dim rectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(36, 10) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handler for cell (36, 11). The bars are drawn after the PictureBox's own painting, so they
    ''' always appear on top of the cell image.
    ''' </summary>
    Private Sub PictureBoxField1092_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1092.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(36, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 60 on a 32-pixel cell gives 60 / 200 * 30 = 9 pixels, with no
                    ' rounding needed.
                    Dim rectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, script.Energy(36, 11) / 200 * (script.FieldSideLength - 2), 3)
                    Dim rectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(36, 11) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handler for cell (36, 12). The bars are drawn only while this box is painted, so a box that
    ''' never repaints keeps its old overlay.
    ''' </summary>
    Private Sub PictureBoxField1093_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1093.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(36, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, script.Energy(36, 12) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 2 on a 20-pixel cell gives 2 / 8 * 18 = 4.5, which rounds down to the
                    ' even value 4.
                    Dim rectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(36, 12) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handler for cell (36, 13): 36 * 30 + 13 + 1 = 1094, which matches the control name.
    ''' </summary>
    Private Sub PictureBoxField1094_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1094.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(36, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, script.Energy(36, 13) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 7 on a 32-pixel cell gives 7 / 8 * 30 = 26.25, drawn 26 wide, so one
                    ' missing unit leaves a 4-pixel gap.
                    Dim rectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(36, 13) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handler for cell (36, 14). Only the FieldState code decides whether bars appear; Energy and
    ''' Ammo values of zero still draw the maroon track.
    ''' </summary>
    Private Sub PictureBoxField1095_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1095.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(36, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 190 on a 32-pixel cell gives 28.5, which rounds to the even value 28
                    ' rather than 29.
                    Dim rectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, script.Energy(36, 14) / 200 * (script.FieldSideLength - 2), 3)
                    Dim rectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(36, 14) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handler for cell (36, 15), the highest column in this group: 36 * 30 + 15 + 1 = 1096.
    ''' </summary>
    Private Sub PictureBoxField1096_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1096.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(36, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectangleEnergy As New Rectangle(1, script.FieldSideLength - 8, script.Energy(36, 15) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 8 on a 20-pixel cell gives 8 / 8 * 18 = 18, the full bar width,
                    ' matching the energy track above it.
                    Dim rectangleAmmo As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(36, 15) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectangleEnergy)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectangleAmmo)
            End Select
        End If
    End Sub

End Class
