' Paints small status bars over the field cells in row 27, columns 0 through 21, with one Paint
' handler per PictureBox. Each handler reads the shared script object. MiniUnitInfoOn turns all
' drawing on or off, FieldState at the handler's cell decides whether the cell gets bars, and
' Energy and Ammo at that same cell set the bar lengths. All sizes come from
' script.FieldSideLength, so the bars follow the cell size. Nothing is stored between calls, so a
' cell shows new values only after its control is repainted.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Media
Imports System.Runtime.Serialization.Formatters.Binary
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    'Отрисовка мини-инфобара юнита на позиции X=27 Y=0
    Private Sub PictureBoxField811_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField811.Paint
        ' Checked on every repaint. When the option is off, the handler returns without drawing,
        ' so the control shows only what it paints itself.
        If script.MiniUnitInfoOn = True Then
            ' Only the listed state codes get bars. Every other value, including 0, matches no
            ' Case, and with no Case Else nothing is drawn.
            Select Case script.FieldState(27, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectair, rectStr1 As Rectangle
                    ' The backing bar spans x 1 to FieldSideLength-2, leaving one pixel free on
                    ' each side, and covers rows FieldSideLength-8 to FieldSideLength-6. With a
                    ' side of 40 it is 38 pixels wide and starts at y 32.
                    Dim recMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy is scaled so that 200 fills the backing bar. With side 40 and Energy
                    ' 100 the width is 100/200*38 = 19 pixels. The VB / operator divides in
                    ' floating point, so values under 200 are not truncated to zero before
                    ' scaling.
                    rectair = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 0) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo has a full scale of 8 and sits at FieldSideLength-4, leaving row
                    ' FieldSideLength-5 empty between the two bars. With side 40 and Ammo 4 the
                    ' bar is 4/8*38 = 19 pixels wide at y 36.
                    rectStr1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 0) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Maroon must be painted before lime so the lime lies on top of it. The maroon
                    ' still visible to the right of the lime is the unfilled part of the energy
                    ' scale.
                    e.Graphics.FillRectangle(Brushes.Maroon, recMax)
                    ' Energy above 200 makes the lime wider than the maroon backing, so the lime
                    ' runs past its right edge.
                    e.Graphics.FillRectangle(Brushes.Lime, rectair)
                    ' The ammo bar has no backing rectangle, so zero ammo leaves that row blank.
                    e.Graphics.FillRectangle(Brushes.Yellow, rectStr1)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField812_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField812.Paint
        ' Cell (27, 1). The control number follows 27*30 + column + 1, here 27*30+1+1 = 812, and
        ' the same rule holds for every handler in this row.
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(27, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectair, rectStr1 As Rectangle
                    Dim recMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' CInt rounds halves to the even neighbour. With side 40 and Energy 150,
                    ' 0.75*38 = 28.5 becomes 28, not 29.
                    rectair = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 1) / 200 * (script.FieldSideLength - 2)), 3)
                    rectStr1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 1) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Brushes.Maroon and the other brushes used here are shared system brushes, so
                    ' they are not disposed in this handler.
                    e.Graphics.FillRectangle(Brushes.Maroon, recMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectair)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectStr1)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField813_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField813.Paint
        ' Matches the handlers around it except for column 2 in every array index. A change to the
        ' bar layout has to be made in each of these handlers to keep the row consistent.
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(27, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectair, rectStr1 As Rectangle
                    Dim recMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 0 gives a zero-width rectangle that fills nothing, so only the maroon
                    ' backing shows.
                    rectair = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 2) / 200 * (script.FieldSideLength - 2)), 3)
                    rectStr1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 2) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, recMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectair)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectStr1)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField814_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField814.Paint
        If script.MiniUnitInfoOn = True Then
            ' FieldState, Energy and Ammo are all read at (27, 3). Keeping the three index pairs
            ' equal is what ties the bars to the unit in this cell.
            Select Case script.FieldState(27, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectair, rectStr1 As Rectangle
                    Dim recMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectair = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 3) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 8 fills FieldSideLength-2 pixels, the same width as the backing. Ammo 2
                    ' with side 40 gives 2/8*38 = 9.5, which CInt rounds to the even 10.
                    rectStr1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 3) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, recMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectair)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectStr1)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField815_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField815.Paint
        ' Coordinates are relative to this PictureBox, because e.Graphics comes from its own Paint
        ' event. That is why the same rectangles serve every cell.
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(27, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectair, rectStr1 As Rectangle
                    Dim recMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectair = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 4) / 200 * (script.FieldSideLength - 2)), 3)
                    rectStr1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 4) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, recMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectair)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectStr1)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField816_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField816.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(27, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectair, rectStr1 As Rectangle
                    ' The layout needs FieldSideLength above 8. Below that, the backing bar's y
                    ' turns negative and part of it falls outside the control.
                    Dim recMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectair = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 5) / 200 * (script.FieldSideLength - 2)), 3)
                    rectStr1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 5) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, recMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectair)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectStr1)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField817_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField817.Paint
        If script.MiniUnitInfoOn = True Then
            ' Column 6 shows bars only for the same state list used across the row. A new state
            ' that should show bars must be added to the list in each handler.
            Select Case script.FieldState(27, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectair, rectStr1 As Rectangle
                    Dim recMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectair = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 6) / 200 * (script.FieldSideLength - 2)), 3)
                    rectStr1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 6) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, recMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectair)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectStr1)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField818_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField818.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(27, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectair, rectStr1 As Rectangle
                    ' The lime bar shares x, y and height with this backing rectangle, so only its
                    ' width differs and the two line up exactly.
                    Dim recMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectair = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 7) / 200 * (script.FieldSideLength - 2)), 3)
                    rectStr1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 7) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, recMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectair)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectStr1)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField819_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField819.Paint
        If script.MiniUnitInfoOn = True Then
            ' Energy, Ammo and FieldState are only read here. The handler changes no game state,
            ' so the order in which cells repaint does not matter.
            Select Case script.FieldState(27, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectair, rectStr1 As Rectangle
                    Dim recMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectair = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 8) / 200 * (script.FieldSideLength - 2)), 3)
                    rectStr1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 8) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, recMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectair)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectStr1)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField820_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField820.Paint
        ' MiniUnitInfoOn is read on each paint, so switching it takes effect on each cell's next
        ' repaint, not immediately.
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(27, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectair, rectStr1 As Rectangle
                    Dim recMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectair = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 9) / 200 * (script.FieldSideLength - 2)), 3)
                    rectStr1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 9) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, recMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectair)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectStr1)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField821_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField821.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(27, 10)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectair, rectStr1 As Rectangle
                    Dim recMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With side 30 the scale is 28 pixels, so Energy 50 gives 50/200*28 = 7 pixels
                    ' of lime.
                    rectair = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 10) / 200 * (script.FieldSideLength - 2)), 3)
                    rectStr1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 10) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, recMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectair)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectStr1)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField822_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField822.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(27, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectair, rectStr1 As Rectangle
                    Dim recMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectair = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 11) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With side 30 and Ammo 3 the width is 3/8*28 = 10.5, which CInt rounds to the
                    ' even 10.
                    rectStr1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 11) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, recMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectair)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectStr1)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField823_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField823.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(27, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectair, rectStr1 As Rectangle
                    ' Rows FieldSideLength-5 and FieldSideLength-1 stay unpainted, because the
                    ' backing covers side-8 to side-6 and the ammo bar covers side-4 to side-2.
                    Dim recMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectair = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 12) / 200 * (script.FieldSideLength - 2)), 3)
                    rectStr1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 12) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, recMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectair)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectStr1)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField824_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField824.Paint
        If script.MiniUnitInfoOn = True Then
            ' The rectangles are local to this Case branch and rebuilt on every paint, so a new
            ' FieldSideLength shows on the next repaint.
            Select Case script.FieldState(27, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectair, rectStr1 As Rectangle
                    Dim recMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectair = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 13) / 200 * (script.FieldSideLength - 2)), 3)
                    rectStr1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 13) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, recMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectair)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectStr1)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField825_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField825.Paint
        If script.MiniUnitInfoOn = True Then
            ' States such as 3, 6, 9 and 12 to 15 are not in the list, so cells holding them get
            ' no bars.
            Select Case script.FieldState(27, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectair, rectStr1 As Rectangle
                    Dim recMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectair = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 14) / 200 * (script.FieldSideLength - 2)), 3)
                    rectStr1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 14) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, recMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectair)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectStr1)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField826_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField826.Paint
        If script.MiniUnitInfoOn = True Then
            ' Only the first two FillRectangle calls overlap, so their order matters. The yellow
            ' bar touches neither of them.
            Select Case script.FieldState(27, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectair, rectStr1 As Rectangle
                    Dim recMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectair = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 15) / 200 * (script.FieldSideLength - 2)), 3)
                    rectStr1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 15) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, recMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectair)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectStr1)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField827_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField827.Paint
        If script.MiniUnitInfoOn = True Then
            ' Energy and Ammo use different full scales, 200 and 8, so bars of equal length stand
            ' for different amounts. With side 40, Energy 100 and Ammo 4 both give 19 pixels.
            Select Case script.FieldState(27, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectair, rectStr1 As Rectangle
                    Dim recMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectair = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 16) / 200 * (script.FieldSideLength - 2)), 3)
                    rectStr1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 16) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, recMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectair)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectStr1)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField828_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField828.Paint
        If script.MiniUnitInfoOn = True Then
            ' Ammo above 8 stretches the yellow bar past x FieldSideLength-2 toward the control's
            ' right edge, where drawing is clipped.
            Select Case script.FieldState(27, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectair, rectStr1 As Rectangle
                    Dim recMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectair = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 17) / 200 * (script.FieldSideLength - 2)), 3)
                    rectStr1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 17) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, recMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectair)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectStr1)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField829_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField829.Paint
        If script.MiniUnitInfoOn = True Then
            ' FieldState is read first. For a state outside the list, Energy and Ammo at this cell
            ' are never read.
            Select Case script.FieldState(27, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectair, rectStr1 As Rectangle
                    Dim recMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectair = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 18) / 200 * (script.FieldSideLength - 2)), 3)
                    rectStr1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 18) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, recMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectair)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectStr1)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField830_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField830.Paint
        If script.MiniUnitInfoOn = True Then
            ' Each cell has its own handler, so repainting one PictureBox redraws only that cell's
            ' bars.
            Select Case script.FieldState(27, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectair, rectStr1 As Rectangle
                    Dim recMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectair = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 19) / 200 * (script.FieldSideLength - 2)), 3)
                    rectStr1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 19) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, recMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectair)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectStr1)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField831_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField831.Paint
        If script.MiniUnitInfoOn = True Then
            ' Paint can be raised by overlaps, resizes or Invalidate calls, and each time the bars
            ' are rebuilt from the current arrays.
            Select Case script.FieldState(27, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectair, rectStr1 As Rectangle
                    Dim recMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectair = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 20) / 200 * (script.FieldSideLength - 2)), 3)
                    rectStr1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 20) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, recMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectair)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectStr1)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField832_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField832.Paint
        If script.MiniUnitInfoOn = True Then
            ' Last cell of this row, column 21, control 832 = 27*30+21+1. It closes the run that
            ' began with 811 at column 0.
            Select Case script.FieldState(27, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectair, rectStr1 As Rectangle
                    Dim recMax = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    rectair = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 21) / 200 * (script.FieldSideLength - 2)), 3)
                    rectStr1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 21) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, recMax)
                    e.Graphics.FillRectangle(Brushes.Lime, rectair)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectStr1)
            End Select
        End If
    End Sub

End Class
