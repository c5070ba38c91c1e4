' Draws small status bars over a band of field picture boxes while the mini unit info display is
' on. Each Paint handler is bound to one PictureBoxField control and reads one fixed cell of the
' shared FieldState, Energy and Ammo arrays. Across these handlers, box number n matches cell (a,
' b) with n = a*30 + b + 1, so box 987 is (32,26) and box 991 wraps to (33,0). When the cell's
' FieldState code is in the listed set, the handler paints a maroon track with a lime energy bar
' scaled against 200, and under it a yellow ammo bar scaled against 8. No state is changed here,
' so the bars are rebuilt from the arrays each time a box repaints.
Option Strict On
Option Explicit On

Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

#Region "EVENT HANDLERS"

    ''' <summary>
    ''' Handles box 987 and reads cell (32,26), because 32*30 + 26 + 1 = 987. The box in the Handles
    ''' clause and the three array indices are paired by hand, so changing one means changing all
    ''' four together.
    ''' </summary>
    Private Sub PictureBoxField987_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField987.Paint
        ' MiniUnitInfoOn is read when the box paints. Toggling it only shows or hides the bars
        ' once the box is redrawn. While it is False, the picture box keeps just its own image.
        If MiniUnitInfoOn Then
            ' The codes in the Case list are the states that get bars. There is no Case Else, so
            ' any other value, including 0, draws nothing.
            Select Case FieldState(32, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'Dim e As PaintEventArgs means that you can e.Graphics.DrawLine and all other method of drawing able to used.
                    Dim rectBckHealth As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy is divided with /, which gives a Double, so the fraction is not cut
                    ' to an integer. With FieldSideLength 32 and Energy 150, the width is
                    ' 150/200*30 = 22.5. CInt rounds half to even, so the bar is 22 of the track's
                    ' 30 pixels.
                    Dim rectHealth As New Rectangle(1, FieldSideLength - 8, CInt(((Energy(32, 26) / 200) * (FieldSideLength - 2))), 3)
                    ' Ammo sits at FieldSideLength - 4, one pixel below the energy row, which
                    ' covers FieldSideLength - 8 to FieldSideLength - 6. With FieldSideLength 32
                    ' and Ammo 3, the width is 3/8*30 = 11.25, which rounds to 11.
                    Dim rectAmmo As New Rectangle(1, FieldSideLength - 4, CInt(((Ammo(32, 26) / 8) * (FieldSideLength - 2))), 3)
                    ' The maroon track must be filled before the lime bar. The lime fill overdraws
                    ' it from the left, and the maroon part left showing is the lost energy.
                    ' Swapping the two fills would hide the energy bar.
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBckHealth)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealth)
                    ' No track is drawn behind the ammo bar. With Ammo 0 the width is 0, so that
                    ' row shows the picture box image unchanged.
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles box 988 and reads cell (32,27), because 32*30 + 27 + 1 = 988. The drawing is the
    ''' same as in the other handlers.
    ''' </summary>
    Private Sub PictureBoxField988_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField988.Paint
        If MiniUnitInfoOn Then
            ' The test uses only this box's own cell, so the contents of nearby cells never change
            ' what this box shows.
            Select Case FieldState(32, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'Dim e As PaintEventArgs means that you can e.Graphics.DrawLine and all other method of drawing able to used.
                    Dim rectBckHealth As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 200 gives 200/200*(FieldSideLength - 2), which equals the track
                    ' width, so the lime bar covers the maroon track completely.
                    Dim rectHealth As New Rectangle(1, FieldSideLength - 8, CInt(((Energy(32, 27) / 200) * (FieldSideLength - 2))), 3)
                    ' Ammo 8 gives the full width FieldSideLength - 2, the same length as the
                    ' energy track, even though no track is drawn under the ammo.
                    Dim rectAmmo As New Rectangle(1, FieldSideLength - 4, CInt(((Ammo(32, 27) / 8) * (FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBckHealth)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles box 989 and reads cell (32,28), because 32*30 + 28 + 1 = 989.
    ''' </summary>
    Private Sub PictureBoxField989_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField989.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(32, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'Dim e As PaintEventArgs means that you can e.Graphics.DrawLine and all other method of drawing able to used.
                    Dim rectBckHealth As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' With Energy 0 the rectangle has zero width and the lime fill covers nothing,
                    ' so the whole maroon track shows.
                    Dim rectHealth As New Rectangle(1, FieldSideLength - 8, CInt(((Energy(32, 28) / 200) * (FieldSideLength - 2))), 3)
                    Dim rectAmmo As New Rectangle(1, FieldSideLength - 4, CInt(((Ammo(32, 28) / 8) * (FieldSideLength - 2))), 3)
                    ' The coordinates are client coordinates of this picture box, so x = 1 leaves
                    ' one pixel at the left edge. The width FieldSideLength - 2 leaves one pixel
                    ' at the right edge as well.
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBckHealth)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles box 990 and reads cell (32,29), because 32*30 + 29 + 1 = 990. This is the last cell
    ''' of row 32 handled here, and the next handler continues at (33,0).
    ''' </summary>
    Private Sub PictureBoxField990_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField990.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(32, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'Dim e As PaintEventArgs means that you can e.Graphics.DrawLine and all other method of drawing able to used.
                    Dim rectBckHealth As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' With FieldSideLength 40 the track is 38 pixels. Energy 50 gives 50/200*38 =
                    ' 9.5, and CInt rounds half to even, so the bar is 10 pixels.
                    Dim rectHealth As New Rectangle(1, FieldSideLength - 8, CInt(((Energy(32, 29) / 200) * (FieldSideLength - 2))), 3)
                    Dim rectAmmo As New Rectangle(1, FieldSideLength - 4, CInt(((Ammo(32, 29) / 8) * (FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBckHealth)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles box 991 and reads cell (33,0), because 33*30 + 0 + 1 = 991. This is the point where
    ''' the first index steps up and the second index starts again at 0.
    ''' </summary>
    Private Sub PictureBoxField991_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField991.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(33, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'Dim e As PaintEventArgs means that you can e.Graphics.DrawLine and all other method of drawing able to used.
                    Dim rectBckHealth As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' The cell indices in this line must match those in the Select and in the Ammo
                    ' line. Otherwise the bars would show another cell's values under this box's
                    ' state.
                    Dim rectHealth As New Rectangle(1, FieldSideLength - 8, CInt(((Energy(33, 0) / 200) * (FieldSideLength - 2))), 3)
                    Dim rectAmmo As New Rectangle(1, FieldSideLength - 4, CInt(((Ammo(33, 0) / 8) * (FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBckHealth)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles box 992 and reads cell (33,1), because 33*30 + 1 + 1 = 992.
    ''' </summary>
    Private Sub PictureBoxField992_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField992.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(33, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'Dim e As PaintEventArgs means that you can e.Graphics.DrawLine and all other method of drawing able to used.
                    Dim rectBckHealth As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim rectHealth As New Rectangle(1, FieldSideLength - 8, CInt(((Energy(33, 1) / 200) * (FieldSideLength - 2))), 3)
                    ' With FieldSideLength 24 the track is 22 pixels. Ammo 5 gives 5/8*22 = 13.75,
                    ' which rounds to 14.
                    Dim rectAmmo As New Rectangle(1, FieldSideLength - 4, CInt(((Ammo(33, 1) / 8) * (FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBckHealth)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles box 993 and reads cell (33,2), because 33*30 + 2 + 1 = 993.
    ''' </summary>
    Private Sub PictureBoxField993_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField993.Paint
        If MiniUnitInfoOn Then
            ' FieldState is read once per paint. A change to the cell shows on screen only after
            ' this box is invalidated and painted again.
            Select Case FieldState(33, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'Dim e As PaintEventArgs means that you can e.Graphics.DrawLine and all other method of drawing able to used.
                    Dim rectBckHealth As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim rectHealth As New Rectangle(1, FieldSideLength - 8, CInt(((Energy(33, 2) / 200) * (FieldSideLength - 2))), 3)
                    Dim rectAmmo As New Rectangle(1, FieldSideLength - 4, CInt(((Ammo(33, 2) / 8) * (FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBckHealth)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles box 994 and reads cell (33,3), because 33*30 + 3 + 1 = 994.
    ''' </summary>
    Private Sub PictureBoxField994_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField994.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(33, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'Dim e As PaintEventArgs means that you can e.Graphics.DrawLine and all other method of drawing able to used.
                    Dim rectBckHealth As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' With FieldSideLength 32, Energy 100 gives 100/200*30 = 15, so exactly half
                    ' of the maroon track turns lime.
                    Dim rectHealth As New Rectangle(1, FieldSideLength - 8, CInt(((Energy(33, 3) / 200) * (FieldSideLength - 2))), 3)
                    Dim rectAmmo As New Rectangle(1, FieldSideLength - 4, CInt(((Ammo(33, 3) / 8) * (FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBckHealth)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles box 995 and reads cell (33,4), because 33*30 + 4 + 1 = 995.
    ''' </summary>
    Private Sub PictureBoxField995_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField995.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(33, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'Dim e As PaintEventArgs means that you can e.Graphics.DrawLine and all other method of drawing able to used.
                    Dim rectBckHealth As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim rectHealth As New Rectangle(1, FieldSideLength - 8, CInt(((Energy(33, 4) / 200) * (FieldSideLength - 2))), 3)
                    ' Ammo 1 with FieldSideLength 32 gives 1/8*30 = 3.75, which rounds to 4
                    ' pixels. Each unit of ammo is worth about 3.75 pixels at this size.
                    Dim rectAmmo As New Rectangle(1, FieldSideLength - 4, CInt(((Ammo(33, 4) / 8) * (FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBckHealth)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles box 996 and reads cell (33,5), because 33*30 + 5 + 1 = 996.
    ''' </summary>
    Private Sub PictureBoxField996_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField996.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(33, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'Dim e As PaintEventArgs means that you can e.Graphics.DrawLine and all other method of drawing able to used.
                    Dim rectBckHealth As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim rectHealth As New Rectangle(1, FieldSideLength - 8, CInt(((Energy(33, 5) / 200) * (FieldSideLength - 2))), 3)
                    Dim rectAmmo As New Rectangle(1, FieldSideLength - 4, CInt(((Ammo(33, 5) / 8) * (FieldSideLength - 2))), 3)
                    ' The three fills use the same Graphics, in the order track, energy, ammo. The
                    ' ammo row does not overlap the energy row, so its place in that order changes
                    ' nothing.
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBckHealth)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles box 997 and reads cell (33,6), because 33*30 + 6 + 1 = 997.
    ''' </summary>
    Private Sub PictureBoxField997_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField997.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(33, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'Dim e As PaintEventArgs means that you can e.Graphics.DrawLine and all other method of drawing able to used.
                    Dim rectBckHealth As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' The lime rectangle shares its x, y and height with the maroon track. Only
                    ' its width differs, which is why the two read as one bar.
                    Dim rectHealth As New Rectangle(1, FieldSideLength - 8, CInt(((Energy(33, 6) / 200) * (FieldSideLength - 2))), 3)
                    Dim rectAmmo As New Rectangle(1, FieldSideLength - 4, CInt(((Ammo(33, 6) / 8) * (FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBckHealth)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles box 998 and reads cell (33,7), because 33*30 + 7 + 1 = 998.
    ''' </summary>
    Private Sub PictureBoxField998_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField998.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(33, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'Dim e As PaintEventArgs means that you can e.Graphics.DrawLine and all other method of drawing able to used.
                    Dim rectBckHealth As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 175 with FieldSideLength 32 gives 175/200*30 = 26.25, which rounds to
                    ' 26 pixels.
                    Dim rectHealth As New Rectangle(1, FieldSideLength - 8, CInt(((Energy(33, 7) / 200) * (FieldSideLength - 2))), 3)
                    Dim rectAmmo As New Rectangle(1, FieldSideLength - 4, CInt(((Ammo(33, 7) / 8) * (FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBckHealth)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles box 999 and reads cell (33,8), because 33*30 + 8 + 1 = 999.
    ''' </summary>
    Private Sub PictureBoxField999_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField999.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(33, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'Dim e As PaintEventArgs means that you can e.Graphics.DrawLine and all other method of drawing able to used.
                    Dim rectBckHealth As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim rectHealth As New Rectangle(1, FieldSideLength - 8, CInt(((Energy(33, 8) / 200) * (FieldSideLength - 2))), 3)
                    ' Ammo 7 with FieldSideLength 32 gives 7/8*30 = 26.25, which rounds to 26
                    ' pixels.
                    Dim rectAmmo As New Rectangle(1, FieldSideLength - 4, CInt(((Ammo(33, 8) / 8) * (FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBckHealth)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles box 1000 and reads cell (33,9), because 33*30 + 9 + 1 = 1000.
    ''' </summary>
    Private Sub PictureBoxField1000_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1000.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(33, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'Dim e As PaintEventArgs means that you can e.Graphics.DrawLine and all other method of drawing able to used.
                    Dim rectBckHealth As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' The bars are 3 pixels high, and the energy bar starts 8 pixels above the
                    ' bottom of the box. Together with the ammo row, this keeps the drawing in the
                    ' lower 8 rows of the box.
                    Dim rectHealth As New Rectangle(1, FieldSideLength - 8, CInt(((Energy(33, 9) / 200) * (FieldSideLength - 2))), 3)
                    Dim rectAmmo As New Rectangle(1, FieldSideLength - 4, CInt(((Ammo(33, 9) / 8) * (FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBckHealth)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles box 1001 and reads cell (33,10), because 33*30 + 10 + 1 = 1001.
    ''' </summary>
    Private Sub PictureBoxField1001_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1001.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(33, 10)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'Dim e As PaintEventArgs means that you can e.Graphics.DrawLine and all other method of drawing able to used.
                    Dim rectBckHealth As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 25 with FieldSideLength 32 gives 25/200*30 = 3.75, which rounds to 4
                    ' pixels.
                    Dim rectHealth As New Rectangle(1, FieldSideLength - 8, CInt(((Energy(33, 10) / 200) * (FieldSideLength - 2))), 3)
                    Dim rectAmmo As New Rectangle(1, FieldSideLength - 4, CInt(((Ammo(33, 10) / 8) * (FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBckHealth)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles box 1002 and reads cell (33,11), because 33*30 + 11 + 1 = 1002.
    ''' </summary>
    Private Sub PictureBoxField1002_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1002.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(33, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'Dim e As PaintEventArgs means that you can e.Graphics.DrawLine and all other method of drawing able to used.
                    Dim rectBckHealth As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim rectHealth As New Rectangle(1, FieldSideLength - 8, CInt(((Energy(33, 11) / 200) * (FieldSideLength - 2))), 3)
                    ' Ammo 2 with FieldSideLength 32 gives 2/8*30 = 7.5. CInt rounds half to even,
                    ' so the bar is 8 pixels.
                    Dim rectAmmo As New Rectangle(1, FieldSideLength - 4, CInt(((Ammo(33, 11) / 8) * (FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBckHealth)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles box 1003 and reads cell (33,12), because 33*30 + 12 + 1 = 1003.
    ''' </summary>
    Private Sub PictureBoxField1003_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1003.Paint
        If MiniUnitInfoOn Then
            ' This box shows bars for the same set of state codes as the other handlers. Adding a
            ' code here without adding it to the others would make boxes disagree for that state.
            Select Case FieldState(33, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'Dim e As PaintEventArgs means that you can e.Graphics.DrawLine and all other method of drawing able to used.
                    Dim rectBckHealth As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim rectHealth As New Rectangle(1, FieldSideLength - 8, CInt(((Energy(33, 12) / 200) * (FieldSideLength - 2))), 3)
                    Dim rectAmmo As New Rectangle(1, FieldSideLength - 4, CInt(((Ammo(33, 12) / 8) * (FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBckHealth)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles box 1004 and reads cell (33,13), because 33*30 + 13 + 1 = 1004.
    ''' </summary>
    Private Sub PictureBoxField1004_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1004.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(33, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'Dim e As PaintEventArgs means that you can e.Graphics.DrawLine and all other method of drawing able to used.
                    Dim rectBckHealth As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 10 with FieldSideLength 32 gives 10/200*30 = 1.5. Rounding half to
                    ' even makes the bar 2 pixels.
                    Dim rectHealth As New Rectangle(1, FieldSideLength - 8, CInt(((Energy(33, 13) / 200) * (FieldSideLength - 2))), 3)
                    Dim rectAmmo As New Rectangle(1, FieldSideLength - 4, CInt(((Ammo(33, 13) / 8) * (FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBckHealth)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles box 1005 and reads cell (33,14), because 33*30 + 14 + 1 = 1005.
    ''' </summary>
    Private Sub PictureBoxField1005_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1005.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(33, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'Dim e As PaintEventArgs means that you can e.Graphics.DrawLine and all other method of drawing able to used.
                    Dim rectBckHealth As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim rectHealth As New Rectangle(1, FieldSideLength - 8, CInt(((Energy(33, 14) / 200) * (FieldSideLength - 2))), 3)
                    ' Ammo 6 with FieldSideLength 32 gives 6/8*30 = 22.5. Rounding half to even
                    ' makes the bar 22 pixels.
                    Dim rectAmmo As New Rectangle(1, FieldSideLength - 4, CInt(((Ammo(33, 14) / 8) * (FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBckHealth)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles box 1006 and reads cell (33,15), because 33*30 + 15 + 1 = 1006.
    ''' </summary>
    Private Sub PictureBoxField1006_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1006.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(33, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'Dim e As PaintEventArgs means that you can e.Graphics.DrawLine and all other method of drawing able to used.
                    Dim rectBckHealth As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 120 with FieldSideLength 32 gives 120/200*30 = 18 exactly, so no
                    ' rounding is needed.
                    Dim rectHealth As New Rectangle(1, FieldSideLength - 8, CInt(((Energy(33, 15) / 200) * (FieldSideLength - 2))), 3)
                    Dim rectAmmo As New Rectangle(1, FieldSideLength - 4, CInt(((Ammo(33, 15) / 8) * (FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBckHealth)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles box 1007 and reads cell (33,16), because 33*30 + 16 + 1 = 1007.
    ''' </summary>
    Private Sub PictureBoxField1007_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1007.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(33, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'Dim e As PaintEventArgs means that you can e.Graphics.DrawLine and all other method of drawing able to used.
                    Dim rectBckHealth As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim rectHealth As New Rectangle(1, FieldSideLength - 8, CInt(((Energy(33, 16) / 200) * (FieldSideLength - 2))), 3)
                    ' Ammo 4 with FieldSideLength 32 gives 4/8*30 = 15, so the yellow bar covers
                    ' half the track length.
                    Dim rectAmmo As New Rectangle(1, FieldSideLength - 4, CInt(((Ammo(33, 16) / 8) * (FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBckHealth)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealth)
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles box 1008 and reads cell (33,17), because 33*30 + 17 + 1 = 1008. This is the last box
    ''' handled here.
    ''' </summary>
    Private Sub PictureBoxField1008_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1008.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(33, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    'Dim e As PaintEventArgs means that you can e.Graphics.DrawLine and all other method of drawing able to used.
                    Dim rectBckHealth As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 190 with FieldSideLength 32 gives 190/200*30 = 28.5. Rounding half to
                    ' even makes the bar 28 pixels, leaving 2 maroon pixels.
                    Dim rectHealth As New Rectangle(1, FieldSideLength - 8, CInt(((Energy(33, 17) / 200) * (FieldSideLength - 2))), 3)
                    Dim rectAmmo As New Rectangle(1, FieldSideLength - 4, CInt(((Ammo(33, 17) / 8) * (FieldSideLength - 2))), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, rectBckHealth)
                    e.Graphics.FillRectangle(Brushes.Lime, rectHealth)
                    ' The ammo fill is drawn last in every handler. It sits on its own row, so it
                    ' never covers the energy bar.
                    e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
            End Select
        End If
    End Sub

#End Region

End Class
