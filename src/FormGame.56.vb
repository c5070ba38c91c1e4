' Draws a small status overlay on twenty-two map-cell picture boxes, one Paint handler per box,
' each reading one fixed cell of the shared FieldState, Energy and Ammo arrays. The control number
' maps to the cell as row * 30 + column + 1, so PictureBoxField679 is cell (22, 18) and
' PictureBoxField691 wraps to (23, 0). A handler draws only while MiniUnitInfoOn is True and only
' when its cell's FieldState is one of twelve listed codes. It then paints an energy bar over a
' maroon backing and an ammo bar beneath it, both scaled to FieldSideLength.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the box for cell (22, 18), since 22 * 30 + 18 + 1 = 679; the handler runs only when
    ''' WinForms repaints the control, so changes to the arrays show up after the box is
    ''' invalidated.
    ''' </summary>
    Private Sub PictureBoxField679_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField679.Paint
        ' When the flag is off, the handler returns without drawing, and the box shows only its
        ' normal image.
        If MiniUnitInfoOn = True Then
            Select Case FieldState(22, 18)
                ' Any FieldState code not in this list, for example 0, 3, 6, 9, 12 to 15 or 20 and
                ' above, falls through the Select without a Case Else, so no bars are drawn for
                ' that cell.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The backing bar starts at x = 1 and is FieldSideLength - 2 wide, leaving a
                    ' one-pixel margin on each side; it covers rows FieldSideLength - 8 to
                    ' FieldSideLength - 6.
                    Dim FullEnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' In VB, "/" is floating-point division, so Energy / 200 is a fraction and is
                    ' not truncated before scaling; with FieldSideLength 30 and Energy 100 the
                    ' width is 0.5 * 28 = 14 pixels.
                    Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, CInt(Energy(22, 18) / 200 * (FieldSideLength - 2)), 3)
                    ' Ammo is scaled against 8 in the same way, and CInt rounds halves to even:
                    ' with FieldSideLength 30 and Ammo 3, 3 / 8 * 28 = 10.5 becomes 10 pixels, not
                    ' 11.
                    Dim AmmoRect As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(22, 18) / 8 * (FieldSideLength - 2)), 3)
                    ' Maroon is filled first so that the lime bar drawn next covers it from the
                    ' left, and the part not covered shows how much energy is missing.
                    e.Graphics.FillRectangle(Brushes.Maroon, FullEnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRect)
                    ' The ammo bar has no backing fill, so an empty ammo value leaves the strip
                    ' showing the box's own image.
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles cell (22, 19), using the same bar layout as the other handlers, so any change to the
    ''' layout has to be made in every handler of the file.
    ''' </summary>
    Private Sub PictureBoxField680_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField680.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(22, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FullEnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' At Energy 200 the lime width equals FieldSideLength - 2 and hides the maroon
                    ' completely; a value above 200 gives a lime bar wider than its backing.
                    Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, CInt(Energy(22, 19) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoRect As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(22, 19) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FullEnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles cell (22, 20); FieldSideLength is read on every paint, so a changed cell size takes
    ''' effect at the next repaint.
    ''' </summary>
    Private Sub PictureBoxField681_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField681.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(22, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FullEnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' With Energy 0 the lime width is CInt(0) = 0, so FillRectangle gets an empty
                    ' rectangle and only the maroon backing is seen.
                    Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, CInt(Energy(22, 20) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoRect As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(22, 20) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FullEnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles cell (22, 21), reading that cell's state, energy and ammo at paint time, not from a
    ''' cached copy.
    ''' </summary>
    Private Sub PictureBoxField682_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField682.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(22, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FullEnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, CInt(Energy(22, 21) / 200 * (FieldSideLength - 2)), 3)
                    ' The ammo strip occupies rows FieldSideLength - 4 to FieldSideLength - 2,
                    ' leaving one empty row, FieldSideLength - 5, between it and the energy bar
                    ' and one row at the bottom edge.
                    Dim AmmoRect As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(22, 21) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FullEnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles cell (22, 22), the only cell in this file whose row and column indices are equal.
    ''' </summary>
    Private Sub PictureBoxField683_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField683.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(22, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FullEnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Rounding example: with FieldSideLength 30 and Energy 25, 0.125 * 28 = 3.5
                    ' rounds to even, which gives 4 pixels.
                    Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, CInt(Energy(22, 22) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoRect As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(22, 22) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FullEnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles cell (22, 23).
    ''' </summary>
    Private Sub PictureBoxField684_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField684.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(22, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FullEnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' The rectangle sizes come from e.Graphics coordinates of this box alone, so
                    ' each bar is positioned relative to the box's top-left corner, not the
                    ' form's.
                    Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, CInt(Energy(22, 23) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoRect As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(22, 23) / 8 * (FieldSideLength - 2)), 3)
                    ' Brushes.Maroon, Lime and Yellow are shared stock brushes from
                    ' System.Drawing, so they are used without being created or disposed here.
                    e.Graphics.FillRectangle(Brushes.Maroon, FullEnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles cell (22, 24).
    ''' </summary>
    Private Sub PictureBoxField685_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField685.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(22, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FullEnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, CInt(Energy(22, 24) / 200 * (FieldSideLength - 2)), 3)
                    ' A full magazine of 8 gives 8 / 8 = 1, so the yellow bar reaches the full
                    ' FieldSideLength - 2 width, matching the energy backing.
                    Dim AmmoRect As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(22, 24) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FullEnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles cell (22, 25).
    ''' </summary>
    Private Sub PictureBoxField686_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField686.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(22, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FullEnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy is divided by 200 in every handler, so 200 is the value that fills
                    ' the bar; a different maximum would need the same change in all of them.
                    Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, CInt(Energy(22, 25) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoRect As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(22, 25) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FullEnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles cell (22, 26).
    ''' </summary>
    Private Sub PictureBoxField687_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField687.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(22, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FullEnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, CInt(Energy(22, 26) / 200 * (FieldSideLength - 2)), 3)
                    ' Example with FieldSideLength 40: Ammo 4 gives 4 / 8 * 38 = 19 pixels of
                    ' yellow.
                    Dim AmmoRect As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(22, 26) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FullEnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles cell (22, 27).
    ''' </summary>
    Private Sub PictureBoxField688_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField688.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(22, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FullEnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Example with FieldSideLength 40: Energy 150 gives 0.75 * 38 = 28.5, which
                    ' CInt rounds to the even value 28.
                    Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, CInt(Energy(22, 27) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoRect As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(22, 27) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FullEnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles cell (22, 28).
    ''' </summary>
    Private Sub PictureBoxField689_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField689.Paint
        If MiniUnitInfoOn = True Then
            ' The Select reads FieldState only once per paint, so all three bars are drawn from
            ' one check of this cell's state.
            Select Case FieldState(22, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FullEnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, CInt(Energy(22, 28) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoRect As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(22, 28) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FullEnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles cell (22, 29), the last column of row 22; the next control number continues in row
    ''' 23.
    ''' </summary>
    Private Sub PictureBoxField690_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField690.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(22, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FullEnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, CInt(Energy(22, 29) / 200 * (FieldSideLength - 2)), 3)
                    ' Ammo 1 with FieldSideLength 30 gives 28 / 8 = 3.5, which rounds to the even
                    ' value 4, so the smallest nonzero ammo value still shows a visible strip.
                    Dim AmmoRect As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(22, 29) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FullEnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles cell (23, 0): 23 * 30 + 0 + 1 = 691, which confirms that each row has 30 columns,
    ''' numbered 0 to 29.
    ''' </summary>
    Private Sub PictureBoxField691_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField691.Paint
        If MiniUnitInfoOn = True Then
            ' Row 23 begins here, so the column index restarts at 0 while the control number keeps
            ' counting up from the previous handler.
            Select Case FieldState(23, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FullEnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, CInt(Energy(23, 0) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoRect As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(23, 0) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FullEnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles cell (23, 1).
    ''' </summary>
    Private Sub PictureBoxField692_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField692.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(23, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FullEnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 20 with FieldSideLength 30 gives 0.1 * 28 = 2.8, rounded to 3 pixels.
                    Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, CInt(Energy(23, 1) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoRect As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(23, 1) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FullEnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles cell (23, 2).
    ''' </summary>
    Private Sub PictureBoxField693_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField693.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(23, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The backing rectangle does not depend on the cell's values, so it looks the
                    ' same in every box that passes the state check.
                    Dim FullEnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, CInt(Energy(23, 2) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoRect As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(23, 2) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FullEnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles cell (23, 3).
    ''' </summary>
    Private Sub PictureBoxField694_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField694.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(23, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FullEnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, CInt(Energy(23, 3) / 200 * (FieldSideLength - 2)), 3)
                    ' Ammo 6 with FieldSideLength 30 gives 0.75 * 28 = 21 pixels exactly, so no
                    ' rounding occurs.
                    Dim AmmoRect As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(23, 3) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FullEnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles cell (23, 4).
    ''' </summary>
    Private Sub PictureBoxField695_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField695.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(23, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FullEnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, CInt(Energy(23, 4) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoRect As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(23, 4) / 8 * (FieldSideLength - 2)), 3)
                    ' The backing is drawn even when energy is full, and the lime bar then covers
                    ' it entirely.
                    e.Graphics.FillRectangle(Brushes.Maroon, FullEnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles cell (23, 5).
    ''' </summary>
    Private Sub PictureBoxField696_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField696.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(23, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FullEnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 180 with FieldSideLength 30 gives 0.9 * 28 = 25.2, which rounds down
                    ' to 25 pixels.
                    Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, CInt(Energy(23, 5) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoRect As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(23, 5) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FullEnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles cell (23, 6).
    ''' </summary>
    Private Sub PictureBoxField697_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField697.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(23, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FullEnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, CInt(Energy(23, 6) / 200 * (FieldSideLength - 2)), 3)
                    ' Ammo 2 with FieldSideLength 30 gives 0.25 * 28 = 7 pixels.
                    Dim AmmoRect As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(23, 6) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FullEnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles cell (23, 7).
    ''' </summary>
    Private Sub PictureBoxField698_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField698.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(23, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FullEnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 10 with FieldSideLength 30 gives 0.05 * 28 = 1.4, which rounds to 1
                    ' pixel.
                    Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, CInt(Energy(23, 7) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoRect As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(23, 7) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FullEnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles cell (23, 8).
    ''' </summary>
    Private Sub PictureBoxField699_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField699.Paint
        If MiniUnitInfoOn = True Then
            ' A cell whose state is not one of the listed codes gets no bars even if its Energy or
            ' Ammo entries hold values.
            Select Case FieldState(23, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FullEnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, CInt(Energy(23, 8) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoRect As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(23, 8) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, FullEnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles cell (23, 9): 23 * 30 + 9 + 1 = 700, the last control handled in this file.
    ''' </summary>
    Private Sub PictureBoxField700_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField700.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(23, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim FullEnergyRect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 60 with FieldSideLength 30 gives 0.3 * 28 = 8.4, which rounds to 8
                    ' pixels.
                    Dim EnergyRect As New Rectangle(1, FieldSideLength - 8, CInt(Energy(23, 9) / 200 * (FieldSideLength - 2)), 3)
                    Dim AmmoRect As New Rectangle(1, FieldSideLength - 4, CInt(Ammo(23, 9) / 8 * (FieldSideLength - 2)), 3)
                    ' The fill order is the same as in every other handler, maroon, then lime,
                    ' then yellow, so the yellow ammo strip never overlaps the energy bar.
                    e.Graphics.FillRectangle(Brushes.Maroon, FullEnergyRect)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRect)
            End Select
        End If
    End Sub

End Class
