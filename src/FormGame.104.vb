' Draws two thin status bars along the bottom of each of 22 grid-cell picture boxes, covering
' cells (57,24) to (57,29) and (58,0) to (58,15) of the arrays held by script. Each Paint handler
' only reads from script: the MiniUnitInfoOn switch, the cell's FieldState code, its Energy and
' Ammo values and FieldSideLength. None of them writes anything back. The handlers are identical
' apart from the fixed array indices they read, and new values appear only when the picture box is
' repainted.
Option Strict Off
Option Explicit On

Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paints the box for cell (57,24). Control numbers follow row*30 + column + 1, so 1735 = 57*30
    ''' + 24 + 1.
    ''' </summary>
    Private Sub PictureBoxField1735_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1735.Paint
        ' With the switch off, nothing is added, and the box shows only what the PictureBox drew
        ' itself before raising Paint.
        If script.MiniUnitInfoOn = True Then
            ' Only the listed state codes get bars. Any other value, such as 0, 3, 6, 9 or 12 to
            ' 15, falls through the Select silently because there is no Case Else.
            Select Case script.FieldState(57, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The maroon backing strip starts at x=1 and is FieldSideLength-2 wide,
                    ' leaving a one-pixel margin on each side. It is 3 pixels tall and starts 8
                    ' pixels above the bottom edge. For a side length of 40 it covers x 1..38 and
                    ' y 32..34.
                    Dim f1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The energy bar shares the strip's position, and 200 energy fills it. The /
                    ' operator gives a Double, which Option Strict Off lets narrow to the Integer
                    ' width with round-half-to-even. At side 40, energy 50 gives 50/200*38 = 9.5,
                    ' drawn 10 px wide, and energy 100 gives 19 px.
                    Dim f2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(57, 24) / 200 * (script.FieldSideLength - 2), 3)
                    ' The ammo bar starts at FieldSideLength-4, leaving a one-pixel gap below the
                    ' energy strip, and 8 ammo fills the full width. It has no backing strip of
                    ' its own. At side 40, ammo 3 gives 3/8*38 = 14.25, drawn 14 px.
                    Dim f3 As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(57, 24) / 8 * (script.FieldSideLength - 2), 3)
                    ' The backing must be filled before the lime bar. If the order were reversed,
                    ' the maroon strip would cover the energy reading.
                    e.Graphics.FillRectangle(Brushes.Maroon, f1)
                    e.Graphics.FillRectangle(Brushes.Lime, f2)
                    ' The ammo bar overlaps neither earlier rectangle, so drawing it last changes
                    ' nothing visually.
                    e.Graphics.FillRectangle(Brushes.Yellow, f3)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (57,25), control 57*30 + 25 + 1 = 1736. At side 32 the strips are 30 px wide, and
    ''' energy 150 gives 22.5, which rounds to the even 22.
    ''' </summary>
    Private Sub PictureBoxField1736_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1736.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(57, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim f1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim f2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(57, 25) / 200 * (script.FieldSideLength - 2), 3)
                    Dim f3 As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(57, 25) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, f1)
                    e.Graphics.FillRectangle(Brushes.Lime, f2)
                    e.Graphics.FillRectangle(Brushes.Yellow, f3)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (57,26), control 1737. Full values reach exactly the backing width: at side 40, energy
    ''' 200 and ammo 8 both give 38 px.
    ''' </summary>
    Private Sub PictureBoxField1737_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1737.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(57, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim f1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 0 yields a zero-width rectangle, so only the maroon backing stays
                    ' visible.
                    Dim f2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(57, 26) / 200 * (script.FieldSideLength - 2), 3)
                    Dim f3 As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(57, 26) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, f1)
                    e.Graphics.FillRectangle(Brushes.Lime, f2)
                    e.Graphics.FillRectangle(Brushes.Yellow, f3)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (57,27), control 1738. Each ammo unit is worth (FieldSideLength-2)/8 pixels, so at side
    ''' 40, ammo 1 gives 4.75, drawn 5 px.
    ''' </summary>
    Private Sub PictureBoxField1738_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1738.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(57, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim f1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim f2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(57, 27) / 200 * (script.FieldSideLength - 2), 3)
                    Dim f3 As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(57, 27) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, f1)
                    e.Graphics.FillRectangle(Brushes.Lime, f2)
                    e.Graphics.FillRectangle(Brushes.Yellow, f3)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (57,28), control 1739. Both strips lie inside the box only when FieldSideLength is at
    ''' least 8. At exactly 8, energy sits on rows 0..2 and ammo on rows 4..6.
    ''' </summary>
    Private Sub PictureBoxField1739_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1739.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(57, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim f1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim f2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(57, 28) / 200 * (script.FieldSideLength - 2), 3)
                    Dim f3 As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(57, 28) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, f1)
                    e.Graphics.FillRectangle(Brushes.Lime, f2)
                    e.Graphics.FillRectangle(Brushes.Yellow, f3)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (57,29), control 1740, is the last column of row 57 here. The next handler continues at
    ''' row 58, column 0.
    ''' </summary>
    Private Sub PictureBoxField1740_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1740.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(57, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim f1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim f2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(57, 29) / 200 * (script.FieldSideLength - 2), 3)
                    Dim f3 As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(57, 29) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, f1)
                    e.Graphics.FillRectangle(Brushes.Lime, f2)
                    e.Graphics.FillRectangle(Brushes.Yellow, f3)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (58,0), control 58*30 + 0 + 1 = 1741, which confirms that numbering wraps to a new row
    ''' after column 29.
    ''' </summary>
    Private Sub PictureBoxField1741_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1741.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim f1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim f2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(58, 0) / 200 * (script.FieldSideLength - 2), 3)
                    Dim f3 As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(58, 0) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, f1)
                    e.Graphics.FillRectangle(Brushes.Lime, f2)
                    e.Graphics.FillRectangle(Brushes.Yellow, f3)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (58,1), control 1742. Widths are not clamped: at side 40, energy 250 gives 47.5, drawn
    ''' 48 px and wider than the 38 px backing. The bar stays inside the strip only while Energy is
    ''' within 0..200.
    ''' </summary>
    Private Sub PictureBoxField1742_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1742.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim f1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim f2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(58, 1) / 200 * (script.FieldSideLength - 2), 3)
                    Dim f3 As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(58, 1) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, f1)
                    e.Graphics.FillRectangle(Brushes.Lime, f2)
                    e.Graphics.FillRectangle(Brushes.Yellow, f3)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (58,2), control 1743. Ammo has the same 0..8 range: a value of 10 at side 40 gives
    ''' 47.5, drawn 48 px and past the right margin.
    ''' </summary>
    Private Sub PictureBoxField1743_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1743.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim f1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim f2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(58, 2) / 200 * (script.FieldSideLength - 2), 3)
                    Dim f3 As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(58, 2) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, f1)
                    e.Graphics.FillRectangle(Brushes.Lime, f2)
                    e.Graphics.FillRectangle(Brushes.Yellow, f3)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (58,3), control 1744. Coordinates are in the picture box's own client space, so the
    ''' cell's position on the form does not move the bars.
    ''' </summary>
    Private Sub PictureBoxField1744_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1744.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim f1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim f2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(58, 3) / 200 * (script.FieldSideLength - 2), 3)
                    Dim f3 As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(58, 3) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, f1)
                    e.Graphics.FillRectangle(Brushes.Lime, f2)
                    e.Graphics.FillRectangle(Brushes.Yellow, f3)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (58,4), control 1745. Brushes.Maroon, Lime and Yellow are shared system brushes, which
    ''' is why none of these handlers creates or disposes a brush.
    ''' </summary>
    Private Sub PictureBoxField1745_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1745.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim f1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim f2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(58, 4) / 200 * (script.FieldSideLength - 2), 3)
                    Dim f3 As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(58, 4) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, f1)
                    e.Graphics.FillRectangle(Brushes.Lime, f2)
                    e.Graphics.FillRectangle(Brushes.Yellow, f3)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (58,5), control 1746. At side 40 a single energy point gives 0.19, drawn 0 px. Energy 3
    ''' is the first value that shows, at 0.57, drawn 1 px.
    ''' </summary>
    Private Sub PictureBoxField1746_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1746.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim f1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim f2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(58, 5) / 200 * (script.FieldSideLength - 2), 3)
                    Dim f3 As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(58, 5) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, f1)
                    e.Graphics.FillRectangle(Brushes.Lime, f2)
                    e.Graphics.FillRectangle(Brushes.Yellow, f3)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (58,6), control 1747. At side 24 the backing is 22 px on rows 16..18 and ammo is on
    ''' rows 20..22, leaving the bottom row 23 empty. Ammo 4 there gives 11 px.
    ''' </summary>
    Private Sub PictureBoxField1747_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1747.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim f1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim f2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(58, 6) / 200 * (script.FieldSideLength - 2), 3)
                    Dim f3 As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(58, 6) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, f1)
                    e.Graphics.FillRectangle(Brushes.Lime, f2)
                    e.Graphics.FillRectangle(Brushes.Yellow, f3)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (58,7), control 1748. The indices are literals, so FieldState, Energy and Ammo must
    ''' change together. Otherwise the bars would mix values from different cells.
    ''' </summary>
    Private Sub PictureBoxField1748_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1748.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim f1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim f2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(58, 7) / 200 * (script.FieldSideLength - 2), 3)
                    Dim f3 As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(58, 7) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, f1)
                    e.Graphics.FillRectangle(Brushes.Lime, f2)
                    e.Graphics.FillRectangle(Brushes.Yellow, f3)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (58,8), control 1749. At side 40, energy 120 gives 120/200*38 = 22.8, drawn 23 px.
    ''' </summary>
    Private Sub PictureBoxField1749_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1749.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim f1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim f2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(58, 8) / 200 * (script.FieldSideLength - 2), 3)
                    Dim f3 As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(58, 8) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, f1)
                    e.Graphics.FillRectangle(Brushes.Lime, f2)
                    e.Graphics.FillRectangle(Brushes.Yellow, f3)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (58,9), control 1750. Toggling MiniUnitInfoOn has no effect on this box until it next
    ''' repaints.
    ''' </summary>
    Private Sub PictureBoxField1750_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1750.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim f1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim f2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(58, 9) / 200 * (script.FieldSideLength - 2), 3)
                    Dim f3 As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(58, 9) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, f1)
                    e.Graphics.FillRectangle(Brushes.Lime, f2)
                    e.Graphics.FillRectangle(Brushes.Yellow, f3)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (58,10), control 1751. At side 40, ammo 6 gives 28.5, which rounds to the even 28
    ''' rather than 29.
    ''' </summary>
    Private Sub PictureBoxField1751_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1751.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 10)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim f1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim f2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(58, 10) / 200 * (script.FieldSideLength - 2), 3)
                    Dim f3 As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(58, 10) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, f1)
                    e.Graphics.FillRectangle(Brushes.Lime, f2)
                    e.Graphics.FillRectangle(Brushes.Yellow, f3)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (58,11), control 1752. The 3 px height and the 8 and 4 px offsets are fixed, so larger
    ''' cells keep equally thin bars; only their widths scale.
    ''' </summary>
    Private Sub PictureBoxField1752_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1752.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim f1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim f2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(58, 11) / 200 * (script.FieldSideLength - 2), 3)
                    Dim f3 As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(58, 11) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, f1)
                    e.Graphics.FillRectangle(Brushes.Lime, f2)
                    e.Graphics.FillRectangle(Brushes.Yellow, f3)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (58,12), control 1753. At side 40, energy 75 gives 14.25, drawn 14 px, and ammo 2 gives
    ''' 9.5, drawn 10 px.
    ''' </summary>
    Private Sub PictureBoxField1753_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1753.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim f1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim f2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(58, 12) / 200 * (script.FieldSideLength - 2), 3)
                    Dim f3 As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(58, 12) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, f1)
                    e.Graphics.FillRectangle(Brushes.Lime, f2)
                    e.Graphics.FillRectangle(Brushes.Yellow, f3)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (58,13), control 1754. Energy and Ammo are read fresh on every paint, and nothing is
    ''' cached between repaints.
    ''' </summary>
    Private Sub PictureBoxField1754_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1754.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim f1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim f2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(58, 13) / 200 * (script.FieldSideLength - 2), 3)
                    Dim f3 As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(58, 13) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, f1)
                    e.Graphics.FillRectangle(Brushes.Lime, f2)
                    e.Graphics.FillRectangle(Brushes.Yellow, f3)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (58,14), control 1755. A FieldState that is in the list draws all three rectangles even
    ''' when both Energy and Ammo are zero.
    ''' </summary>
    Private Sub PictureBoxField1755_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1755.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim f1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim f2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(58, 14) / 200 * (script.FieldSideLength - 2), 3)
                    Dim f3 As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(58, 14) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, f1)
                    e.Graphics.FillRectangle(Brushes.Lime, f2)
                    e.Graphics.FillRectangle(Brushes.Yellow, f3)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (58,15), control 1756. At side 40, ammo 7 gives 33.25, drawn 33 px. Energy 199 gives
    ''' 37.81, drawn 38 px, which is indistinguishable from full.
    ''' </summary>
    Private Sub PictureBoxField1756_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1756.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(58, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim f1 As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim f2 As New Rectangle(1, script.FieldSideLength - 8, script.Energy(58, 15) / 200 * (script.FieldSideLength - 2), 3)
                    Dim f3 As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(58, 15) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, f1)
                    e.Graphics.FillRectangle(Brushes.Lime, f2)
                    e.Graphics.FillRectangle(Brushes.Yellow, f3)
            End Select
        End If
    End Sub
End Class
