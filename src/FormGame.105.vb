' Draws a small energy bar and ammunition bar over 22 PictureBox cells of the game field. These
' are controls 1757 to 1778, which cover indices (58, 16) to (58, 29) and then (59, 0) to (59, 7).
' Each handler runs through its Handles clause whenever its control raises Paint. Nothing in this
' block calls the handlers directly. The handlers only read the shared script values
' MiniUnitInfoOn, FieldState, Energy, Ammo and FieldSideLength and write nothing back. So no
' handler depends on another, and the order in which cells repaint does not change what any of
' them shows.
Option Strict On
Option Explicit On
Option Infer Off

Partial Public Class FormGame
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each handler paints one fixed cell. In this block the control number equals first index × 30
    ''' + second index + 1. For example, PictureBoxField1757 reads (58, 16) because 58 × 30 + 16 + 1
    ''' = 1757. The bars are drawn over whatever the PictureBox has already painted for the cell,
    ''' and they show the values as they stand when the paint runs.
    ''' </summary>
    Private Sub PictureBoxField1757_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1757.Paint
        ' When the overlay is off nothing extra is drawn, so the cell shows only what the control
        ' itself paints.
        If script.MiniUnitInfoOn = True Then
            ' The indices here must match the ones passed to Energy and Ammo below. If they
            ' differ, the cell shows another cell's energy and ammunition whenever its own state
            ' allows bars.
            Select Case script.FieldState(58, 16)
                ' Bars are drawn only for these FieldState values. Any other value leaves the cell
                ' without bars, including 0, 3, 6, 9 and 12 to 15. Every handler repeats this
                ' list, so a state added here must be added to all of them.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The outer rectangle spans x from 1 to FieldSideLength - 2, which leaves a
                    ' one-pixel margin on each side. It covers rows FieldSideLength - 8 to
                    ' FieldSideLength - 6. With FieldSideLength 34 that is x 1 to 32 and rows 26
                    ' to 28. The ammo bar then takes rows 30 to 32, and row 33 stays clear. Both
                    ' bars start inside the cell only when FieldSideLength is at least 8.
                    Dim EnergyBarOuter As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The / operator divides in floating point even when both operands are whole
                    ' numbers, so partial energy is kept until CInt rounds the width. CInt rounds
                    ' halves to the even number. With FieldSideLength 33 the inner width is 31,
                    ' and energy 100 gives 100 / 200 × 31 = 15.5, drawn as 16 pixels. Energy 200
                    ' fills the whole inner width. Energy 0 gives a zero-width rectangle that
                    ' paints nothing, so only the maroon background shows.
                    Dim EnergyBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(58, 16) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammunition is scaled against 8 in the same way. With FieldSideLength 34 the
                    ' inner width is 32, so ammo 3 gives 0.375 × 32 = 12 pixels and ammo 8 fills
                    ' the bar. This bar starts at FieldSideLength - 4, which leaves one blank row
                    ' under the energy bar. It has no background, so zero ammunition draws nothing
                    ' visible.
                    Dim AmmoBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(58, 16) / 8 * (script.FieldSideLength - 2)), 3)
                    ' The maroon background has to be filled before the lime value because each
                    ' later fill covers the earlier one. The maroon still visible to the right
                    ' shows the missing share of energy. Swapping the two calls would hide the
                    ' value bar under the background.
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarOuter)
                    ' The lime rectangle shares its left edge, top row and height with the maroon
                    ' one. It therefore always grows from the left inside the strip and never
                    ' leaves maroon showing above or below it.
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBarValue)
                    ' Brushes.Maroon, Brushes.Lime and Brushes.Yellow are shared system brushes,
                    ' so they are used directly and not disposed after drawing.
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBarValue)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints cell (58, 17), because 58 × 30 + 17 + 1 = 1758. The body is the 1757 handler with
    ''' different indices. A change to bar position, height or colour has to be copied into every
    ''' handler, or cells will draw their bars differently.
    ''' </summary>
    Private Sub PictureBoxField1758_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1758.Paint
        ' The sender argument is never used. Each handler finds its cell through the fixed indices
        ' written in its body, not through the control that raised the event.
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBarOuter As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Option Strict On forbids passing the Double produced by / as an Integer
                    ' width without an explicit conversion, which is why CInt wraps the
                    ' expression. With FieldSideLength 34 the inner width is 32, so energy 50
                    ' gives 8 pixels and energy 150 gives 24.
                    Dim EnergyBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(58, 17) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With FieldSideLength 33 the inner width is 31. Ammo 5 gives 5 / 8 × 31 =
                    ' 19.375, which rounds to 19 pixels, and ammo 1 gives 3.875, which rounds to
                    ' 4.
                    Dim AmmoBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(58, 17) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarOuter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBarValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBarValue)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints cell (58, 18): 58 × 30 + 18 + 1 = 1759.
    ''' </summary>
    Private Sub PictureBoxField1759_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1759.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBarOuter As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Small energy values can round to nothing. With an inner width of 32, energy
                    ' 3 gives 0.48 and energy 4 gives 0.64, so energy 3 draws 0 pixels, the same
                    ' as energy 0, while energy 4 draws 1 pixel.
                    Dim EnergyBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(58, 18) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(58, 18) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarOuter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBarValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBarValue)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints cell (58, 19): 58 × 30 + 19 + 1 = 1760.
    ''' </summary>
    Private Sub PictureBoxField1760_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1760.Paint
        If script.MiniUnitInfoOn = True Then
            ' Select Case compares the state with each listed constant and runs the branch on the
            ' first match. Since 16, 17, 18 and 19 form a contiguous run, writing them as 16 To 19
            ' would select the same states.
            Select Case script.FieldState(58, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBarOuter As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim EnergyBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(58, 19) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo above 8 makes the bar wider than the inner width. With a width of 32,
                    ' ammo 10 gives 40 pixels, which runs past the right margin. Drawing through
                    ' the Paint event's Graphics is clipped to the control, so only the part
                    ' inside the cell appears.
                    Dim AmmoBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(58, 19) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarOuter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBarValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBarValue)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints cell (58, 20): 58 × 30 + 20 + 1 = 1761.
    ''' </summary>
    Private Sub PictureBoxField1761_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1761.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The outer rectangle does not depend on the cell's values. Every cell whose
                    ' state qualifies gets the same full-width maroon strip, and only the lime and
                    ' yellow widths change from cell to cell.
                    Dim EnergyBarOuter As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim EnergyBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(58, 20) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(58, 20) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarOuter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBarValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBarValue)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints cell (58, 21): 58 × 30 + 21 + 1 = 1762.
    ''' </summary>
    Private Sub PictureBoxField1762_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1762.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBarOuter As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 20 the inner width is 18. Energy 100 gives exactly 9
                    ' pixels, and energy 190 gives 17.1, which rounds to 17, so one pixel of
                    ' maroon remains.
                    Dim EnergyBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(58, 21) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(58, 21) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarOuter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBarValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBarValue)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints cell (58, 22): 58 × 30 + 22 + 1 = 1763.
    ''' </summary>
    Private Sub PictureBoxField1763_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1763.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBarOuter As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim EnergyBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(58, 22) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With FieldSideLength 20 the energy strip covers rows 12 to 14, row 15 stays
                    ' blank, and the ammo bar covers rows 16 to 18. The ammo bar's position
                    ' depends only on FieldSideLength and not on the energy bar.
                    Dim AmmoBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(58, 22) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarOuter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBarValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBarValue)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints cell (58, 23): 58 × 30 + 23 + 1 = 1764.
    ''' </summary>
    Private Sub PictureBoxField1764_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1764.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBarOuter As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The Rectangle arguments are x, y, width and height, so the third value is a
                    ' width, not a right edge. A bar of width w starting at x 1 covers columns 1
                    ' to w. Full energy therefore ends at column FieldSideLength - 2, just like
                    ' the maroon strip.
                    Dim EnergyBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(58, 23) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(58, 23) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarOuter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBarValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBarValue)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints cell (58, 24): 58 × 30 + 24 + 1 = 1765.
    ''' </summary>
    Private Sub PictureBoxField1765_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1765.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBarOuter As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The scale of 200 is written into the expression. Changing FieldSideLength
                    ' changes how many pixels a bar has, but not how much energy it takes to fill
                    ' it.
                    Dim EnergyBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(58, 24) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(58, 24) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarOuter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBarValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBarValue)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints cell (58, 25): 58 × 30 + 25 + 1 = 1766.
    ''' </summary>
    Private Sub PictureBoxField1766_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1766.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBarOuter As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim EnergyBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(58, 25) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With an inner width of 32, each unit of ammunition is exactly 4 pixels. Ammo
                    ' 6 gives 24 and ammo 7 gives 28, so no rounding happens at that size.
                    Dim AmmoBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(58, 25) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarOuter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBarValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBarValue)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints cell (58, 26): 58 × 30 + 26 + 1 = 1767.
    ''' </summary>
    Private Sub PictureBoxField1767_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1767.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBarOuter As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy and Ammo are read only inside this Case branch. For a cell whose
                    ' state is not listed, neither value is looked at during the paint.
                    Dim EnergyBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(58, 26) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(58, 26) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarOuter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBarValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBarValue)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints cell (58, 27): 58 × 30 + 27 + 1 = 1768.
    ''' </summary>
    Private Sub PictureBoxField1768_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1768.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBarOuter As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' CInt rounds halves to even. With FieldSideLength 30 the inner width is 28.
                    ' Energy 25 gives 3.5, drawn as 4 pixels, while energy 75 gives 10.5, drawn as
                    ' 10.
                    Dim EnergyBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(58, 27) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(58, 27) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarOuter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBarValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBarValue)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints cell (58, 28): 58 × 30 + 28 + 1 = 1769.
    ''' </summary>
    Private Sub PictureBoxField1769_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1769.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBarOuter As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim EnergyBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(58, 28) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With an inner width of 28, ammo 1 gives 3.5, which rounds to 4 pixels, and
                    ' ammo 2 gives exactly 7. The second unit therefore adds only 3 pixels on
                    ' screen.
                    Dim AmmoBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(58, 28) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarOuter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBarValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBarValue)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints cell (58, 29), the last second index before the wrap to (59, 0): 58 × 30 + 29 + 1 =
    ''' 1770.
    ''' </summary>
    Private Sub PictureBoxField1770_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1770.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBarOuter As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim EnergyBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(58, 29) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(58, 29) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarOuter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBarValue)
                    ' The Graphics object belongs to the PaintEventArgs that the control passes
                    ' in. The handler draws on it and leaves it undisposed, so the control still
                    ' controls its lifetime.
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBarValue)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' The second index wraps to 0 after 29. This control therefore reads the first cell of index
    ''' 59, because 59 × 30 + 0 + 1 = 1771, and not (58, 30).
    ''' </summary>
    Private Sub PictureBoxField1771_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1771.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(59, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBarOuter As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The Energy index must also wrap to (59, 0). Writing (58, 30) here would not
                    ' match this control's number under the first index × 30 + second index + 1
                    ' scheme.
                    Dim EnergyBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(59, 0) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(59, 0) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarOuter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBarValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBarValue)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints cell (59, 1): 59 × 30 + 1 + 1 = 1772.
    ''' </summary>
    Private Sub PictureBoxField1772_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1772.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(59, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBarOuter As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim EnergyBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(59, 1) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(59, 1) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarOuter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBarValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBarValue)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints cell (59, 2): 59 × 30 + 2 + 1 = 1773.
    ''' </summary>
    Private Sub PictureBoxField1773_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1773.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(59, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBarOuter As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim EnergyBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(59, 2) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(59, 2) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarOuter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBarValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBarValue)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints cell (59, 3): 59 × 30 + 3 + 1 = 1774.
    ''' </summary>
    Private Sub PictureBoxField1774_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1774.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(59, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBarOuter As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim EnergyBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(59, 3) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(59, 3) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarOuter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBarValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBarValue)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints cell (59, 4): 59 × 30 + 4 + 1 = 1775.
    ''' </summary>
    Private Sub PictureBoxField1775_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1775.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(59, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBarOuter As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' At the minimum FieldSideLength of 8, the inner width is 6. Energy 100 gives
                    ' exactly 3 pixels, and energy 50 gives 1.5, which rounds to 2, the even
                    ' neighbour.
                    Dim EnergyBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(59, 4) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(59, 4) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarOuter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBarValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBarValue)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints cell (59, 5): 59 × 30 + 5 + 1 = 1776.
    ''' </summary>
    Private Sub PictureBoxField1776_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1776.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(59, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBarOuter As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim EnergyBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(59, 5) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(59, 5) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarOuter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBarValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBarValue)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints cell (59, 6): 59 × 30 + 6 + 1 = 1777.
    ''' </summary>
    Private Sub PictureBoxField1777_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1777.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(59, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBarOuter As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim EnergyBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(59, 6) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(59, 6) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarOuter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBarValue)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBarValue)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Paints cell (59, 7), the last control in this block: 59 × 30 + 7 + 1 = 1778.
    ''' </summary>
    Private Sub PictureBoxField1778_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1778.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(59, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBarOuter As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim EnergyBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(59, 7) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoBarValue As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(59, 7) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarOuter)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBarValue)
                    ' The yellow bar uses rows FieldSideLength - 4 to FieldSideLength - 2, and
                    ' these never overlap the energy rows. Unlike the maroon and lime pair, its
                    ' position in the drawing order does not change the result.
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBarValue)
            End Select
        End If
    End Sub
End Class
