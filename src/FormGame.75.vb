' Draws small health and ammo bars over each cell of the playing field, with one Paint handler per
' PictureBox. This run covers row 36 from column 16 through 29 and row 37 from column 0 through 7.
' Each handler reads shared state from script: the MiniUnitInfoOn flag, the FieldState code of its
' fixed cell, that cell's Energy and Ammo, and FieldSideLength for the bar geometry. No handler
' writes any of this state. Every handler paints in the same order: a maroon health back, a lime
' health front, then a yellow ammo bar.
Partial Public Class FormGame
    Inherits Form

#Region " Events: Field Paint "
    ''' <summary>
    ''' Every field handler follows one pattern. Box number N shows the cell (row, column) where N =
    ''' row * 30 + column + 1; here 36 * 30 + 16 + 1 = 1097. The bars are drawn through e.Graphics
    ''' after the PictureBox has drawn its image, so they sit on top of it in the box's own client
    ''' coordinates.
    ''' </summary>
    Private Sub PictureBoxField1097_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1097.Paint
        ' The flag is read at each paint, so switching it shows only once the box repaints. While
        ' it is off, the box shows just its image.
        If script.MiniUnitInfoOn Then
            ' The row and column here are written into the handler and not taken from sender, so
            ' this box only ever shows its own cell. FieldState, Energy and Ammo below must use
            ' the same pair, or the bars would show one cell's numbers under another cell's state
            ' check.
            Select Case script.FieldState(36, 16)
                ' Only these FieldState codes get bars. Any other code, including values between
                ' them such as 3 or 12, draws nothing. Every handler in this region uses this same
                ' list.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' Both bars are 3 pixels tall and start at x = 1 with at most FieldSideLength
                    ' - 2 width, leaving a 1-pixel margin on each side. Health covers rows
                    ' FieldSideLength - 8 to FieldSideLength - 6 and ammo covers FieldSideLength -
                    ' 4 to FieldSideLength - 2. Row FieldSideLength - 5 and the bottom row stay
                    ' uncovered and separate the bars.
                    Dim rectHealthBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The / operator divides in floating point, so the width is Energy/200 of the
                    ' bar, and CInt rounds to the nearest integer, with halves going to even. With
                    ' FieldSideLength 34 the bar spans 32 pixels. Energy 100 gives 16 pixels,
                    ' Energy 150 gives 24, and Energy 1 gives 0.16, which rounds to 0 so no lime
                    ' shows. Energy 200 exactly fills the back. The width is not clamped, so a
                    ' larger value runs past its right end.
                    Dim rectHealthFront As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(36, 16) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo uses the same scaling with 8 as the full count. Ammo 3 on a 32-pixel
                    ' bar gives 3/8 * 32 = 12 pixels. There is no back rectangle for ammo, so the
                    ' unfilled part shows the cell image itself.
                    Dim rectAmmoFront As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(36, 16) / 8 * (script.FieldSideLength - 2)), 3)
                    ' The maroon back must be filled before the lime front. The lime then covers
                    ' it from the left, and the maroon still showing is the share of Energy lost.
                    ' Swapping these two calls would hide the lime entirely. Brushes members are
                    ' shared stock brushes, so nothing here creates or disposes them.
                    e.Graphics.FillRectangle(Brushes.Maroon, rectHealthBack)
                    ' On a 32-pixel bar, Energy 60 gives 0.3 * 32 = 9.6, which rounds to 10 pixels
                    ' of lime and leaves 22 maroon pixels to its right.
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealthFront)
                    ' The ammo rows never overlap the health rows, so yellow's place in the
                    ' drawing order changes nothing. Ammo 0 gives a zero-width rectangle, so no
                    ' yellow appears.
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmoFront)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (36, 17), since 36 * 30 + 17 + 1 = 1098.
    ''' </summary>
    Private Sub PictureBoxField1098_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1098.Paint
        ' The flag is checked before any array is read, so while it is off this handler does no
        ' indexing at all for cell (36, 17).
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(36, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectHealthBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 22 the bar spans 20 pixels. Energy 25 gives 0.125 * 20
                    ' = 2.5, which CInt rounds to 2 rather than 3 because halves go to the even
                    ' neighbour.
                    Dim rectHealthFront As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(36, 17) / 200 * (script.FieldSideLength - 2)), 3)
                    ' On the same 20-pixel bar, Ammo 1 gives 2.5 and also rounds down to 2, while
                    ' Ammo 3 gives 7.5 and rounds up to 8.
                    Dim rectAmmoFront As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(36, 17) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectHealthBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealthFront)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmoFront)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (36, 18), since 36 * 30 + 18 + 1 = 1099.
    ''' </summary>
    Private Sub PictureBoxField1099_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1099.Paint
        If script.MiniUnitInfoOn Then
            ' The Select has no Case Else, so a code outside the list falls straight through. No
            ' rectangle is built and no array other than FieldState is read.
            Select Case script.FieldState(36, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The back's width depends only on FieldSideLength and not on Energy, so every
                    ' listed cell shows the same maroon length at a given size.
                    Dim rectHealthBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectHealthFront As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(36, 18) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 8 gives 8/8 * 32 = 32 pixels, the same width as the health back, so a
                    ' full ammo bar ends where the maroon bar ends.
                    Dim rectAmmoFront As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(36, 18) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectHealthBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealthFront)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmoFront)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (36, 19), since 36 * 30 + 19 + 1 = 1100.
    ''' </summary>
    Private Sub PictureBoxField1100_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1100.Paint
        ' FieldSideLength is read fresh on each paint, so a change to it shows in this box at its
        ' next repaint.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(36, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' If FieldSideLength were below 8, the top edge FieldSideLength - 8 would be
                    ' negative, and the health bar would start above the box's client area and be
                    ' partly clipped.
                    Dim rectHealthBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectHealthFront As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(36, 19) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rectAmmoFront As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(36, 19) / 8 * (script.FieldSideLength - 2)), 3)
                    ' The maroon fill covers the cell image across the whole bar width whatever
                    ' Energy is, so those three rows never show the picture.
                    e.Graphics.FillRectangle(Brushes.Maroon, rectHealthBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealthFront)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmoFront)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (36, 20), since 36 * 30 + 20 + 1 = 1101.
    ''' </summary>
    Private Sub PictureBoxField1101_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1101.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(36, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectHealthBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 37 on a 32-pixel bar gives 0.185 * 32 = 5.92, which rounds to 6
                    ' pixels of lime.
                    Dim rectHealthFront As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(36, 20) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rectAmmoFront As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(36, 20) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectHealthBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealthFront)
                    ' Ammo 5 on a 32-pixel bar gives 5/8 * 32 = 20 pixels of yellow. The other 12
                    ' pixels of that row show the cell image.
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmoFront)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (36, 21), since 36 * 30 + 21 + 1 = 1102.
    ''' </summary>
    Private Sub PictureBoxField1102_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1102.Paint
        ' sender is never read, so wiring this handler to a different box would draw the bars of
        ' cell (36, 21) on that box.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(36, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectHealthBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' CInt raises an OverflowException when the product falls outside the Integer
                    ' range, and that exception would surface from this Paint handler.
                    Dim rectHealthFront As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(36, 21) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rectAmmoFront As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(36, 21) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectHealthBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealthFront)
                    ' Yellow is the last fill, but its rows, FieldSideLength - 4 to
                    ' FieldSideLength - 2, are separate from the health rows, so it never covers
                    ' lime or maroon.
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmoFront)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (36, 22), since 36 * 30 + 22 + 1 = 1103.
    ''' </summary>
    Private Sub PictureBoxField1103_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1103.Paint
        If script.MiniUnitInfoOn Then
            ' Below 12 the list holds the pairs 1-2, 4-5, 7-8 and 10-11, which skips 3, 6 and 9.
            ' It then holds the single run 16 through 19.
            Select Case script.FieldState(36, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectHealthBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 100 at FieldSideLength 22 fills 0.5 * 20 = 10 of 20 pixels, exactly
                    ' half of the maroon back.
                    Dim rectHealthFront As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(36, 22) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 4 also fills half: 4/8 * 20 = 10 pixels.
                    Dim rectAmmoFront As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(36, 22) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectHealthBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealthFront)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmoFront)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (36, 23), since 36 * 30 + 23 + 1 = 1104.
    ''' </summary>
    Private Sub PictureBoxField1104_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1104.Paint
        If script.MiniUnitInfoOn Then
            ' FieldState is read once for the Select. Energy and Ammo are read only inside the
            ' matching Case, so cells with unlisted codes never have those values looked at.
            Select Case script.FieldState(36, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectHealthBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectHealthFront As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(36, 23) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 2 on a 32-pixel bar gives 0.25 * 32 = 8 pixels.
                    Dim rectAmmoFront As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(36, 23) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectHealthBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealthFront)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmoFront)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (36, 24), since 36 * 30 + 24 + 1 = 1105.
    ''' </summary>
    Private Sub PictureBoxField1105_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1105.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(36, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectHealthBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' A negative Energy gives a negative width. For example, Energy -50 on a
                    ' 32-pixel bar gives -8, and that width goes to Rectangle unchanged.
                    Dim rectHealthFront As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(36, 24) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 7 on a 32-pixel bar gives 7/8 * 32 = 28 pixels, so 4 pixels of cell
                    ' image show at the right.
                    Dim rectAmmoFront As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(36, 24) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectHealthBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealthFront)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmoFront)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (36, 25), since 36 * 30 + 25 + 1 = 1106.
    ''' </summary>
    Private Sub PictureBoxField1106_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1106.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(36, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectHealthBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 75 at FieldSideLength 22 gives 0.375 * 20 = 7.5, which rounds up to 8
                    ' because 8 is the even neighbour.
                    Dim rectHealthFront As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(36, 25) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rectAmmoFront As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(36, 25) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectHealthBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealthFront)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmoFront)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (36, 26), since 36 * 30 + 26 + 1 = 1107.
    ''' </summary>
    Private Sub PictureBoxField1107_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1107.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(36, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' Rectangle is a structure, so the three rectangles built on each paint need
                    ' no disposing. Only the brushes and e.Graphics draw, and neither is created
                    ' here.
                    Dim rectHealthBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectHealthFront As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(36, 26) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 6 on a 32-pixel bar gives 6/8 * 32 = 24 pixels.
                    Dim rectAmmoFront As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(36, 26) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectHealthBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealthFront)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmoFront)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (36, 27), since 36 * 30 + 27 + 1 = 1108.
    ''' </summary>
    Private Sub PictureBoxField1108_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1108.Paint
        If script.MiniUnitInfoOn Then
            ' FieldState(36, 27) is read at each paint, so a state change shows in this box only
            ' once something makes it repaint.
            Select Case script.FieldState(36, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectHealthBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 200 at FieldSideLength 22 gives exactly 20 pixels, covering the back
                    ' fully. Energy 199 gives 19.9, which also rounds to 20, so a small loss can
                    ' leave no maroon showing.
                    Dim rectHealthFront As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(36, 27) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rectAmmoFront As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(36, 27) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectHealthBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealthFront)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmoFront)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (36, 28), since 36 * 30 + 28 + 1 = 1109.
    ''' </summary>
    Private Sub PictureBoxField1109_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1109.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(36, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectHealthBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' On a 32-pixel bar each unit of Energy is worth 0.16 pixel. Energy 3 gives
                    ' 0.48 and still draws nothing, while Energy 4 gives 0.64 and draws 1 pixel.
                    Dim rectHealthFront As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(36, 28) / 200 * (script.FieldSideLength - 2)), 3)
                    ' On a 32-pixel bar each unit of Ammo adds a 4-pixel step, since 32 / 8 = 4,
                    ' so Ammo 1 shows 4 pixels.
                    Dim rectAmmoFront As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(36, 28) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectHealthBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealthFront)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmoFront)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (36, 29), the last column of row 36, since 36 * 30 + 29 + 1 = 1110.
    ''' </summary>
    Private Sub PictureBoxField1110_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1110.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(36, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' With FieldSideLength 2 or less the back width FieldSideLength - 2 is zero or
                    ' negative, and the front widths scale from that same value.
                    Dim rectHealthBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 250 on a 32-pixel bar gives 40 pixels, 8 beyond the right end of the
                    ' maroon back.
                    Dim rectHealthFront As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(36, 29) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rectAmmoFront As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(36, 29) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectHealthBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealthFront)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmoFront)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The column index wraps from 29 back to 0 here, since 37 * 30 + 0 + 1 = 1111. Box 1110
    ''' therefore held the last column of row 36.
    ''' </summary>
    Private Sub PictureBoxField1111_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1111.Paint
        If script.MiniUnitInfoOn Then
            ' The body matches the row-36 handlers exactly. Only the index pair (37, 0) differs,
            ' and it must be the same in all three array reads.
            Select Case script.FieldState(37, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectHealthBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 0 gives width 0, so the whole back stays maroon and no lime is drawn.
                    Dim rectHealthFront As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 0) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 10 gives 10/8 * 32 = 40 pixels, running past the 32-pixel span just as
                    ' Energy above 200 does.
                    Dim rectAmmoFront As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 0) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectHealthBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealthFront)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmoFront)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (37, 1), since 37 * 30 + 1 + 1 = 1112.
    ''' </summary>
    Private Sub PictureBoxField1112_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1112.Paint
        If script.MiniUnitInfoOn Then
            ' Each of the three arrays is indexed with (row, column) in that order. Swapping the
            ' pair to (1, 37) would read a different cell, or fail if 37 is outside the second
            ' dimension.
            Select Case script.FieldState(37, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectHealthBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim rectHealthFront As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 1) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rectAmmoFront As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 1) / 8 * (script.FieldSideLength - 2)), 3)
                    ' e.Graphics belongs to the Paint event and is valid only during this call, so
                    ' it is used directly and never stored or disposed.
                    e.Graphics.FillRectangle(Brushes.Maroon, rectHealthBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealthFront)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmoFront)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (37, 2), since 37 * 30 + 2 + 1 = 1113.
    ''' </summary>
    Private Sub PictureBoxField1113_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1113.Paint
        If script.MiniUnitInfoOn Then
            ' When MiniUnitInfoOn is on but the code is not listed, the box looks the same as when
            ' the flag is off.
            Select Case script.FieldState(37, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectHealthBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 50 on a 32-pixel bar gives 0.25 * 32 = 8 pixels of lime and 24 of
                    ' maroon.
                    Dim rectHealthFront As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 2) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rectAmmoFront As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 2) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectHealthBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealthFront)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmoFront)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (37, 3), since 37 * 30 + 3 + 1 = 1114.
    ''' </summary>
    Private Sub PictureBoxField1114_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1114.Paint
        If script.MiniUnitInfoOn Then
            ' Only the Case list decides whether bars appear. Energy and Ammo values, even zero or
            ' negative ones, never hide the maroon back for a listed code.
            Select Case script.FieldState(37, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectHealthBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 150 at FieldSideLength 22 gives 0.75 * 20 = 15 pixels of lime and 5
                    ' of maroon.
                    Dim rectHealthFront As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 3) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rectAmmoFront As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 3) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectHealthBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealthFront)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmoFront)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (37, 4), since 37 * 30 + 4 + 1 = 1115.
    ''' </summary>
    Private Sub PictureBoxField1115_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1115.Paint
        If script.MiniUnitInfoOn Then
            ' The flag, state and array reads all happen on the UI thread during the Paint event,
            ' and this handler reads them afresh each time.
            Select Case script.FieldState(37, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectHealthBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 10 at FieldSideLength 22 gives 0.05 * 20 = 1 pixel of lime.
                    Dim rectHealthFront As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 4) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 6 at FieldSideLength 22 gives 0.75 * 20 = 15 pixels.
                    Dim rectAmmoFront As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 4) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectHealthBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealthFront)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmoFront)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (37, 5), since 37 * 30 + 5 + 1 = 1116.
    ''' </summary>
    Private Sub PictureBoxField1116_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1116.Paint
        If script.MiniUnitInfoOn Then
            ' Listed codes all draw the same two bars. Nothing here varies the colours or sizes by
            ' which listed code the cell holds.
            Select Case script.FieldState(37, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectHealthBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 120 on a 32-pixel bar gives 0.6 * 32 = 19.2, which rounds to 19
                    ' pixels.
                    Dim rectHealthFront As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 5) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rectAmmoFront As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 5) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectHealthBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealthFront)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmoFront)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (37, 6), since 37 * 30 + 6 + 1 = 1117.
    ''' </summary>
    Private Sub PictureBoxField1117_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1117.Paint
        If script.MiniUnitInfoOn Then
            ' As in every handler, the health back is built first, and it is filled before the
            ' lime front so the lime can cover it.
            Select Case script.FieldState(37, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectHealthBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 180 on a 32-pixel bar gives 0.9 * 32 = 28.8, which rounds to 29
                    ' pixels of lime and leaves 3 of maroon.
                    Dim rectHealthFront As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 6) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim rectAmmoFront As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 6) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectHealthBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealthFront)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmoFront)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (37, 7), since 37 * 30 + 7 + 1 = 1118.
    ''' </summary>
    Private Sub PictureBoxField1118_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1118.Paint
        If script.MiniUnitInfoOn Then
            ' This is the last handler in the region, for cell (37, 7). Its pattern is the same,
            ' so a change to the bar layout has to be repeated in every handler.
            Select Case script.FieldState(37, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim rectHealthBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 5 on a 32-pixel bar gives 0.8, which rounds to 1 pixel, the smallest
                    ' Energy at that size that shows any lime.
                    Dim rectHealthFront As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(37, 7) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 3 on a 32-pixel bar gives 3/8 * 32 = 12 pixels, with the remaining 20
                    ' pixels of that row showing the cell image.
                    Dim rectAmmoFront As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(37, 7) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectHealthBack)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealthFront)
                    ' The three fills run in the fixed order maroon, lime, yellow. Only the first
                    ' two must stay in that order, because they share rows.
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmoFront)
            End Select
        End If
    End Sub
#End Region

End Class
