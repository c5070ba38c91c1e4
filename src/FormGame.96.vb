' Paint handlers for a run of square PictureBox controls on the game form. Each is bound by its
' Handles clause to one control and reads one fixed cell of the grid held by script, from (51, 28)
' through (52, 19). When script.MiniUnitInfoOn is set and the cell's FieldState is one of twelve
' listed values, a handler draws two thin strips along the bottom of its square: energy as lime
' over a maroon background, and ammunition in yellow below it, both scaled to
' script.FieldSideLength. The handlers only read the option, state, energy, ammunition and side
' length; they write none of them and keep nothing between calls, so a square shows new values
' only after it repaints. Every handler has the same body and differs only in the control it
' handles and the cell indices it reads.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the status bars for cell (51, 28) on top of this square's picture. The PictureBox
    ''' paints its image before raising Paint, so anything drawn here lies over the unit graphic. It
    ''' is redrawn on every repaint rather than kept.
    ''' </summary>
    Private Sub PictureBoxField1559_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1559.Paint
        ' With the option off nothing is drawn, so the square shows only its image. A change of
        ' the option shows only after the control repaints.
        If script.MiniUnitInfoOn Then
            ' Select Case evaluates FieldState(51, 28) once and compares that single value against
            ' the list below. Within 0 to 19 the values 0, 3, 6, 9 and 12 to 15 are among those
            ' left out, so a cell in one of those states keeps its plain image even with the
            ' option on.
            Select Case script.FieldState(51, 28)
                ' Only these field states get bars. Any other state falls through, since there is
                ' no Case Else, and draws nothing. The list is repeated in every handler, so a
                ' change must be made in all of them.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' Coordinates are relative to this square, because e.Graphics belongs to the
                    ' control. The bar starts at x = 1 and is FieldSideLength - 2 wide, leaving
                    ' one pixel free at each side. With a side of 40 it covers x 1 to 38 and rows
                    ' 32 to 34.
                    Dim RectLifeMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' In Visual Basic "/" always divides as floating point, so 100 / 200 gives 0.5
                    ' rather than 0. An energy of 200 fills the full background width. The Double
                    ' width is narrowed to Integer when passed to Rectangle, and that rounds half
                    ' to even. With a side of 40, energy 150 gives 0.75 * 38 = 28.5, drawn 28
                    ' wide, and energy 100 gives 19. The divisor 200 is repeated in every handler.
                    Dim RectLifeNow As New Rectangle(1, script.FieldSideLength - 8, (script.Energy(51, 28) / 200) * (script.FieldSideLength - 2), 3)
                    ' The ammunition bar starts four pixels above the bottom edge, one row below
                    ' the energy bar. With a side of 40 it covers rows 36 to 38, leaving row 35
                    ' empty between the bars and row 39 empty at the bottom. Ammunition 8 fills
                    ' the width, and ammunition 3 gives 3 / 8 * 38 = 14.25, drawn 14 wide. The
                    ' divisor 8 is repeated in every handler.
                    Dim RectAmmo As New Rectangle(1, script.FieldSideLength - 4, ((script.Ammo(51, 28) / 8)) * (script.FieldSideLength - 2), 3)
                    ' The maroon background must be filled before the green bar, because the green
                    ' bar overwrites it from the left. The maroon left showing is the energy
                    ' already lost. Filling maroon last would cover the green bar completely.
                    e.Graphics.FillRectangle(Brushes.Maroon, RectLifeMax)
                    ' An energy of 0 gives a width of 0, so only the maroon background remains.
                    e.Graphics.FillRectangle(Brushes.Lime, RectLifeNow)
                    ' The yellow bar shares no rows with the other two, so its place in the
                    ' drawing order does not matter. With no ammunition its width is 0 and the row
                    ' stays empty. The Brushes objects are shared instances and are not disposed
                    ' here.
                    e.Graphics.FillRectangle(Brushes.Yellow, RectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same drawing as the handler above, for cell (51, 29). Control number n reads cell ((n - 1) \
    ''' 30, (n - 1) Mod 30), for example 1560 - 1 = 1559 = 51 * 30 + 29.
    ''' </summary>
    Private Sub PictureBoxField1560_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1560.Paint
        ' MiniUnitInfoOn is tested before the cell is read, so with the option off FieldState,
        ' Energy and Ammo are not read for this square at all.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(51, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' RectLifeMax depends only on the side length, not on the cell. With a side of
                    ' 50 it covers x 1 to 48 on rows 42 to 44, and it is the same strip in every
                    ' square of that size.
                    Dim RectLifeMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 50, energy 50 gives 50 / 200 = 0.25, and 0.25 * 48 = 12, so
                    ' the lime part ends at x 12 and the maroon shows from x 13 to 48.
                    Dim RectLifeNow As New Rectangle(1, script.FieldSideLength - 8, (script.Energy(51, 29) / 200) * (script.FieldSideLength - 2), 3)
                    ' With a side of 50 the ammunition strip starts at y 46 and covers rows 46 to
                    ' 48, leaving row 49 free. Ammunition 4 gives 0.5 * 48 = 24 pixels.
                    Dim RectAmmo As New Rectangle(1, script.FieldSideLength - 4, ((script.Ammo(51, 29) / 8)) * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectLifeMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectLifeNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The second index wraps here. After 29 in row 51 comes 0 in row 52, so control 1561 reads
    ''' (52, 0) because 1560 = 52 * 30 + 0.
    ''' </summary>
    Private Sub PictureBoxField1561_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1561.Paint
        If script.MiniUnitInfoOn Then
            ' The indices are written by hand in each handler and are not derived from the
            ' control. A control that is renamed or renumbered needs both its Handles clause and
            ' these indices changed together.
            Select Case script.FieldState(52, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectLifeMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy is not capped at 200. With a side of 40, energy 250 gives 1.25 * 38 =
                    ' 47.5, which rounds to the even 48, so the lime strip runs from x 1 to 48.
                    ' That passes the maroon end at 38 and the square's own 40-pixel edge, and the
                    ' part outside the control does not appear.
                    Dim RectLifeNow As New Rectangle(1, script.FieldSideLength - 8, (script.Energy(52, 0) / 200) * (script.FieldSideLength - 2), 3)
                    ' Ammunition above 8 likewise widens the yellow strip past the maroon width.
                    ' With a side of 40, ammunition 9 gives 1.125 * 38 = 42.75, drawn 43 wide.
                    Dim RectAmmo As New Rectangle(1, script.FieldSideLength - 4, ((script.Ammo(52, 0) / 8)) * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectLifeMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectLifeNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Reads cell (52, 1), since 1562 - 1 = 1561 = 52 * 30 + 1.
    ''' </summary>
    Private Sub PictureBoxField1562_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1562.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(52, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' With a side of 30 the energy strip lies on rows 22 to 24 and runs from x 1
                    ' to 28.
                    Dim RectLifeMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 30, energy 100 gives 0.5 * 28 = 14, so exactly half of the
                    ' 28-pixel background turns lime.
                    Dim RectLifeNow As New Rectangle(1, script.FieldSideLength - 8, (script.Energy(52, 1) / 200) * (script.FieldSideLength - 2), 3)
                    Dim RectAmmo As New Rectangle(1, script.FieldSideLength - 4, ((script.Ammo(52, 1) / 8)) * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectLifeMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectLifeNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Reads cell (52, 2), since 1562 = 52 * 30 + 2.
    ''' </summary>
    Private Sub PictureBoxField1563_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1563.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(52, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectLifeMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Small energies can round to nothing. With a side of 40, energy 2 gives 0.01
                    ' * 38 = 0.38, drawn 0 wide, so only maroon shows. Energy 3 gives 0.57 and
                    ' draws 1 pixel.
                    Dim RectLifeNow As New Rectangle(1, script.FieldSideLength - 8, (script.Energy(52, 2) / 200) * (script.FieldSideLength - 2), 3)
                    Dim RectAmmo As New Rectangle(1, script.FieldSideLength - 4, ((script.Ammo(52, 2) / 8)) * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectLifeMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectLifeNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Reads cell (52, 3), since 1563 = 52 * 30 + 3.
    ''' </summary>
    Private Sub PictureBoxField1564_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1564.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(52, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectLifeMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectLifeNow As New Rectangle(1, script.FieldSideLength - 8, (script.Energy(52, 3) / 200) * (script.FieldSideLength - 2), 3)
                    ' With a side of 40, ammunition 1 gives 0.125 * 38 = 4.75, drawn 5 wide.
                    ' Ammunition 2 gives 9.5, which rounds half to even as 10.
                    Dim RectAmmo As New Rectangle(1, script.FieldSideLength - 4, ((script.Ammo(52, 3) / 8)) * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectLifeMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectLifeNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Reads cell (52, 4), since 1564 = 52 * 30 + 4.
    ''' </summary>
    Private Sub PictureBoxField1565_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1565.Paint
        If script.MiniUnitInfoOn Then
            ' The listed states come in pairs within 1 to 11 (1 and 2, 4 and 5, 7 and 8, 10 and
            ' 11), followed by the block 16 to 19. A new state that should get bars has to be
            ' added to this list here and in every other handler.
            Select Case script.FieldState(52, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectLifeMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectLifeNow As New Rectangle(1, script.FieldSideLength - 8, (script.Energy(52, 4) / 200) * (script.FieldSideLength - 2), 3)
                    Dim RectAmmo As New Rectangle(1, script.FieldSideLength - 4, ((script.Ammo(52, 4) / 8)) * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectLifeMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectLifeNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Reads cell (52, 5), since 1565 = 52 * 30 + 5.
    ''' </summary>
    Private Sub PictureBoxField1566_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1566.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(52, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectLifeMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectLifeNow As New Rectangle(1, script.FieldSideLength - 8, (script.Energy(52, 5) / 200) * (script.FieldSideLength - 2), 3)
                    Dim RectAmmo As New Rectangle(1, script.FieldSideLength - 4, ((script.Ammo(52, 5) / 8)) * (script.FieldSideLength - 2), 3)
                    ' The maroon strip is the full width every time, so the amount of maroon left
                    ' visible is the background width minus the rounded lime width. With a side of
                    ' 40 and energy 120 that is 38 - 23 = 15 pixels, since 0.6 * 38 = 22.8 rounds
                    ' to 23.
                    e.Graphics.FillRectangle(Brushes.Maroon, RectLifeMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectLifeNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Reads cell (52, 6), since 1566 = 52 * 30 + 6.
    ''' </summary>
    Private Sub PictureBoxField1567_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1567.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(52, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectLifeMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectLifeNow As New Rectangle(1, script.FieldSideLength - 8, (script.Energy(52, 6) / 200) * (script.FieldSideLength - 2), 3)
                    ' With a side of 50, full ammunition 8 gives exactly 48, the same width as the
                    ' maroon strip above, so both strips end at x 48.
                    Dim RectAmmo As New Rectangle(1, script.FieldSideLength - 4, ((script.Ammo(52, 6) / 8)) * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectLifeMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectLifeNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Reads cell (52, 7), since 1567 = 52 * 30 + 7.
    ''' </summary>
    Private Sub PictureBoxField1568_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1568.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(52, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' Every offset is measured from the bottom edge, so a small side pushes the
                    ' strips toward the top. With a side of 8 the energy strip covers rows 0 to 2
                    ' and the ammunition strip rows 4 to 6, each 6 pixels wide.
                    Dim RectLifeMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectLifeNow As New Rectangle(1, script.FieldSideLength - 8, (script.Energy(52, 7) / 200) * (script.FieldSideLength - 2), 3)
                    Dim RectAmmo As New Rectangle(1, script.FieldSideLength - 4, ((script.Ammo(52, 7) / 8)) * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectLifeMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectLifeNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Reads cell (52, 8), since 1568 = 52 * 30 + 8.
    ''' </summary>
    Private Sub PictureBoxField1569_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1569.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(52, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectLifeMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy is read during the same paint as the state. After Energy(52, 8)
                    ' changes, the square keeps its old lime width until the control is
                    ' invalidated or repainted for some other reason.
                    Dim RectLifeNow As New Rectangle(1, script.FieldSideLength - 8, (script.Energy(52, 8) / 200) * (script.FieldSideLength - 2), 3)
                    Dim RectAmmo As New Rectangle(1, script.FieldSideLength - 4, ((script.Ammo(52, 8) / 8)) * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectLifeMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectLifeNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Reads cell (52, 9), since 1569 = 52 * 30 + 9.
    ''' </summary>
    Private Sub PictureBoxField1570_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1570.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(52, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectLifeMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectLifeNow As New Rectangle(1, script.FieldSideLength - 8, (script.Energy(52, 9) / 200) * (script.FieldSideLength - 2), 3)
                    Dim RectAmmo As New Rectangle(1, script.FieldSideLength - 4, ((script.Ammo(52, 9) / 8)) * (script.FieldSideLength - 2), 3)
                    ' e.Graphics is supplied by the Paint event and is used only for the length of
                    ' this call. It is not disposed here, and nothing drawn on it is stored.
                    e.Graphics.FillRectangle(Brushes.Maroon, RectLifeMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectLifeNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Reads cell (52, 10), since 1570 = 52 * 30 + 10.
    ''' </summary>
    Private Sub PictureBoxField1571_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1571.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(52, 10)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectLifeMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 40, energy 190 gives 0.95 * 38 = 36.1, drawn 36 wide, so 2
                    ' maroon pixels still show at x 37 and 38.
                    Dim RectLifeNow As New Rectangle(1, script.FieldSideLength - 8, (script.Energy(52, 10) / 200) * (script.FieldSideLength - 2), 3)
                    Dim RectAmmo As New Rectangle(1, script.FieldSideLength - 4, ((script.Ammo(52, 10) / 8)) * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectLifeMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectLifeNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Reads cell (52, 11), since 1571 = 52 * 30 + 11.
    ''' </summary>
    Private Sub PictureBoxField1572_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1572.Paint
        If script.MiniUnitInfoOn Then
            ' A state of 12 reaches no Case here, so the square keeps only its image even if
            ' Energy and Ammo hold values for that cell.
            Select Case script.FieldState(52, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectLifeMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectLifeNow As New Rectangle(1, script.FieldSideLength - 8, (script.Energy(52, 11) / 200) * (script.FieldSideLength - 2), 3)
                    Dim RectAmmo As New Rectangle(1, script.FieldSideLength - 4, ((script.Ammo(52, 11) / 8)) * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectLifeMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectLifeNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Reads cell (52, 12), since 1572 = 52 * 30 + 12.
    ''' </summary>
    Private Sub PictureBoxField1573_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1573.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(52, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectLifeMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectLifeNow As New Rectangle(1, script.FieldSideLength - 8, (script.Energy(52, 12) / 200) * (script.FieldSideLength - 2), 3)
                    ' With a side of 30, ammunition 5 gives 0.625 * 28 = 17.5, which rounds half
                    ' to even as 18, on rows 26 to 28.
                    Dim RectAmmo As New Rectangle(1, script.FieldSideLength - 4, ((script.Ammo(52, 12) / 8)) * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectLifeMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectLifeNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Reads cell (52, 13), since 1573 = 52 * 30 + 13.
    ''' </summary>
    Private Sub PictureBoxField1574_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1574.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(52, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectLifeMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectLifeNow As New Rectangle(1, script.FieldSideLength - 8, (script.Energy(52, 13) / 200) * (script.FieldSideLength - 2), 3)
                    Dim RectAmmo As New Rectangle(1, script.FieldSideLength - 4, ((script.Ammo(52, 13) / 8)) * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectLifeMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectLifeNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Reads cell (52, 14), since 1574 = 52 * 30 + 14.
    ''' </summary>
    Private Sub PictureBoxField1575_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1575.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(52, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectLifeMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 50, energy 175 gives 0.875 * 48 = 42, an exact width with no
                    ' rounding.
                    Dim RectLifeNow As New Rectangle(1, script.FieldSideLength - 8, (script.Energy(52, 14) / 200) * (script.FieldSideLength - 2), 3)
                    Dim RectAmmo As New Rectangle(1, script.FieldSideLength - 4, ((script.Ammo(52, 14) / 8)) * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectLifeMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectLifeNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Reads cell (52, 15), since 1575 = 52 * 30 + 15.
    ''' </summary>
    Private Sub PictureBoxField1576_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1576.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(52, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectLifeMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectLifeNow As New Rectangle(1, script.FieldSideLength - 8, (script.Energy(52, 15) / 200) * (script.FieldSideLength - 2), 3)
                    Dim RectAmmo As New Rectangle(1, script.FieldSideLength - 4, ((script.Ammo(52, 15) / 8)) * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectLifeMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectLifeNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Reads cell (52, 16), since 1576 = 52 * 30 + 16.
    ''' </summary>
    Private Sub PictureBoxField1577_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1577.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(52, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectLifeMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectLifeNow As New Rectangle(1, script.FieldSideLength - 8, (script.Energy(52, 16) / 200) * (script.FieldSideLength - 2), 3)
                    Dim RectAmmo As New Rectangle(1, script.FieldSideLength - 4, ((script.Ammo(52, 16) / 8)) * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectLifeMax)
                    ' Lime is drawn second so that it lands on top of the maroon. Both strips
                    ' start at x 1 on the same rows, so only their widths decide how much of each
                    ' shows.
                    e.Graphics.FillRectangle(Brushes.Lime, RectLifeNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Reads cell (52, 17), since 1577 = 52 * 30 + 17.
    ''' </summary>
    Private Sub PictureBoxField1578_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1578.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(52, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectLifeMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectLifeNow As New Rectangle(1, script.FieldSideLength - 8, (script.Energy(52, 17) / 200) * (script.FieldSideLength - 2), 3)
                    Dim RectAmmo As New Rectangle(1, script.FieldSideLength - 4, ((script.Ammo(52, 17) / 8)) * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectLifeMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectLifeNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Reads cell (52, 18), since 1578 = 52 * 30 + 18.
    ''' </summary>
    Private Sub PictureBoxField1579_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1579.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(52, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectLifeMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectLifeNow As New Rectangle(1, script.FieldSideLength - 8, (script.Energy(52, 18) / 200) * (script.FieldSideLength - 2), 3)
                    Dim RectAmmo As New Rectangle(1, script.FieldSideLength - 4, ((script.Ammo(52, 18) / 8)) * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectLifeMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectLifeNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The last handler in this file reads (52, 19), because 1579 = 52 * 30 + 19.
    ''' </summary>
    Private Sub PictureBoxField1580_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1580.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(52, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectLifeMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectLifeNow As New Rectangle(1, script.FieldSideLength - 8, (script.Energy(52, 19) / 200) * (script.FieldSideLength - 2), 3)
                    ' With a side of 40, ammunition 5 gives 0.625 * 38 = 23.75, drawn 24 wide on
                    ' rows 36 to 38.
                    Dim RectAmmo As New Rectangle(1, script.FieldSideLength - 4, ((script.Ammo(52, 19) / 8)) * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectLifeMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectLifeNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectAmmo)
            End Select
        End If
    End Sub

End Class
