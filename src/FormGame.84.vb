' Draws small status bars over one row of field cells while the mini unit overlay is switched on.
' Each handler is wired to one picture box's Paint event and reads one cell of the shared script
' grids. FieldState decides whether anything is drawn, Energy and Ammo set the bar lengths, and
' FieldSideLength sets the geometry. In these handlers, picture box number N reads cell (43, N -
' 1291), so 1295 reads (43, 4) and 1316 reads (43, 25). Nothing is kept between calls, so each
' repaint shows whatever the grids hold at that moment.
Option Strict On
Option Explicit On
Option Infer Off

Partial Public Class FormGame

    ''' <summary>
    ''' Paints the bars for cell (43, 4). A PictureBox raises Paint after drawing its own image, so
    ''' these fills land on top of it. They use the box's client coordinates, with (0, 0) at its
    ''' top-left corner.
    ''' </summary>
    Private Sub PictureBoxField1295_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1295.Paint
        ' When the overlay flag is off, the handler draws nothing and the box shows only its
        ' normal content.
        If script.MiniUnitInfoOn Then
            ' Only the twelve state codes listed below draw bars. Any other code falls through the
            ' Select, which has no Case Else, and nothing is drawn.
            Select Case script.FieldState(43, 4)

                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' This is the backdrop track. It starts 1 pixel in from the left, spans the
                    ' inner width FieldSideLength - 2, sits 8 pixels above the bottom and is 3
                    ' pixels tall. With FieldSideLength 34 it covers x 1 to 32 and y 26 to 28.
                    Dim f_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The energy bar shares the track's top and height, and its width is
                    ' Energy/200 of the inner width. The / operator yields a Double, so the
                    ' fraction is not truncated before scaling, and CInt, needed under Option
                    ' Strict, rounds to the nearest integer. Example: side 34 and energy 150 give
                    ' 150/200*32 = 24 pixels. Energy 0 gives width 0, so no lime appears.
                    Dim e_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(43, 4) / 200 * (script.FieldSideLength - 2)), 3)
                    ' The ammo bar sits 4 pixels above the bottom, one empty row below the energy
                    ' bar, and is scaled against 8 rather than 200. Example: side 34 and ammo 5
                    ' give 5/8*32 = 20 pixels, and ammo 3 gives 12.
                    Dim a_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(43, 4) / 8 * (script.FieldSideLength - 2)), 3)

                    ' The track is filled first so that the energy fill drawn next covers its left
                    ' part, leaving maroon only where energy is missing. Swapping these two calls
                    ' would paint the track over the energy bar and hide it.
                    e.Graphics.FillRectangle(Brushes.Maroon, f_rect)
                    e.Graphics.FillRectangle(Brushes.Lime, e_rect)
                    ' The ammo bar has no backdrop of its own, so its unfilled part shows the
                    ' picture box's image.
                    e.Graphics.FillRectangle(Brushes.Yellow, a_rect)

            End Select

        End If
    End Sub

    ''' <summary>
    ''' Cell (43, 5). The handler's only link to its cell is these index literals, so they must stay
    ''' in step with the picture box number.
    ''' </summary>
    Private Sub PictureBoxField1296_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1296.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(43, 5)

                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim f_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim e_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(43, 5) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim a_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(43, 5) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, f_rect)
                    e.Graphics.FillRectangle(Brushes.Lime, e_rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, a_rect)

            End Select

        End If
    End Sub

    ''' <summary>
    ''' Cell (43, 6). Example with FieldSideLength 20: the inner width is 18, energy 100 gives 9
    ''' pixels of lime over the 18-pixel maroon track, and ammo 4 gives 9 pixels of yellow.
    ''' </summary>
    Private Sub PictureBoxField1297_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1297.Paint
        If script.MiniUnitInfoOn Then
            ' FieldState is read fresh on each paint, so a state change shows only after this box
            ' repaints.
            Select Case script.FieldState(43, 6)

                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim f_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim e_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(43, 6) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim a_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(43, 6) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, f_rect)
                    e.Graphics.FillRectangle(Brushes.Lime, e_rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, a_rect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (43, 7). The y positions come from FieldSideLength, not from the control's Height. The
    ''' bars therefore line up with the bottom edge only while the box is that many pixels tall.
    ''' </summary>
    Private Sub PictureBoxField1298_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1298.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(43, 7)

                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim f_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim e_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(43, 7) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim a_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(43, 7) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, f_rect)
                    e.Graphics.FillRectangle(Brushes.Lime, e_rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, a_rect)

            End Select

        End If
    End Sub

    ''' <summary>
    ''' Cell (43, 8). With FieldSideLength 40 the inner width is 38. Energy 200 fills all 38 pixels,
    ''' and energy 50 gives exactly 9.5, which CInt rounds to the even value 10.
    ''' </summary>
    Private Sub PictureBoxField1299_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1299.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(43, 8)

                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim f_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim e_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(43, 8) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim a_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(43, 8) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, f_rect)
                    e.Graphics.FillRectangle(Brushes.Lime, e_rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, a_rect)

            End Select

        End If
    End Sub

    ''' <summary>
    ''' Cell (43, 9). Ammo example with FieldSideLength 34: each unit is 32/8 = 4 pixels, so ammo 0
    ''' through 8 gives widths 0, 4, 8 and so on up to 32, with no rounding.
    ''' </summary>
    Private Sub PictureBoxField1300_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1300.Paint
        If script.MiniUnitInfoOn Then
            ' Codes 3, 6, 9 and 12 to 15 skip the drawing, as does anything below 1 or above 19.
            Select Case script.FieldState(43, 9)

                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim f_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim e_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(43, 9) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim a_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(43, 9) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, f_rect)
                    e.Graphics.FillRectangle(Brushes.Lime, e_rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, a_rect)

            End Select

        End If
    End Sub

    ''' <summary>
    ''' Cell (43, 10). Energy fills rows FieldSideLength-8 to -6 and ammo fills rows -4 to -2. Row
    ''' -5 between them and the bottom row -1 are left untouched.
    ''' </summary>
    Private Sub PictureBoxField1301_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1301.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(43, 10)

                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim f_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim e_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(43, 10) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim a_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(43, 10) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, f_rect)
                    e.Graphics.FillRectangle(Brushes.Lime, e_rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, a_rect)

            End Select

        End If
    End Sub

    ''' <summary>
    ''' Cell (43, 11). Brushes.Maroon, Lime and Yellow are shared system brushes, so the handler
    ''' creates and disposes nothing.
    ''' </summary>
    Private Sub PictureBoxField1302_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1302.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(43, 11)

                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim f_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim e_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(43, 11) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim a_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(43, 11) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, f_rect)
                    e.Graphics.FillRectangle(Brushes.Lime, e_rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, a_rect)

            End Select

        End If
    End Sub

    ''' <summary>
    ''' Cell (43, 12). With FieldSideLength 24 the inner width is 22. Energy 120 gives 13.2, drawn
    ''' as 13 pixels, and ammo 6 gives exactly 16.5, which CInt rounds to 16.
    ''' </summary>
    Private Sub PictureBoxField1303_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1303.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(43, 12)

                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim f_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim e_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(43, 12) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim a_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(43, 12) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, f_rect)
                    e.Graphics.FillRectangle(Brushes.Lime, e_rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, a_rect)

            End Select

        End If
    End Sub

    ''' <summary>
    ''' Cell (43, 13). All geometry is recomputed from FieldSideLength on each call, so a new side
    ''' length takes effect on the next repaint.
    ''' </summary>
    Private Sub PictureBoxField1304_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1304.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(43, 13)

                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim f_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim e_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(43, 13) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim a_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(43, 13) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, f_rect)
                    e.Graphics.FillRectangle(Brushes.Lime, e_rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, a_rect)

            End Select

        End If
    End Sub

    ''' <summary>
    ''' Cell (43, 14). The left edge x = 1 and the inner width FieldSideLength - 2 leave a one-pixel
    ''' margin on each side. With side 30 the track spans x 1 to 28, and columns 0 and 29 stay
    ''' clear.
    ''' </summary>
    Private Sub PictureBoxField1305_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1305.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(43, 14)

                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim f_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim e_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(43, 14) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim a_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(43, 14) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, f_rect)
                    e.Graphics.FillRectangle(Brushes.Lime, e_rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, a_rect)

            End Select

        End If
    End Sub

    ''' <summary>
    ''' Cell (43, 15). Energy and Ammo are only read here, so repainting has no effect on the grids.
    ''' </summary>
    Private Sub PictureBoxField1306_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1306.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(43, 15)

                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim f_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim e_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(43, 15) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim a_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(43, 15) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, f_rect)
                    e.Graphics.FillRectangle(Brushes.Lime, e_rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, a_rect)

            End Select

        End If
    End Sub

    ''' <summary>
    ''' Cell (43, 16). With FieldSideLength 34, one pixel of lime stands for 200/32 = 6.25 energy.
    ''' Energy 30 works out to 4.8 pixels and shows as 5.
    ''' </summary>
    Private Sub PictureBoxField1307_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1307.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(43, 16)

                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim f_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim e_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(43, 16) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim a_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(43, 16) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, f_rect)
                    e.Graphics.FillRectangle(Brushes.Lime, e_rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, a_rect)

            End Select

        End If
    End Sub

    ''' <summary>
    ''' Cell (43, 17). The overlay check wraps the Select, so turning MiniUnitInfoOn off hides the
    ''' bars for every state code, including the listed ones.
    ''' </summary>
    Private Sub PictureBoxField1308_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1308.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(43, 17)

                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim f_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim e_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(43, 17) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim a_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(43, 17) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, f_rect)
                    e.Graphics.FillRectangle(Brushes.Lime, e_rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, a_rect)

            End Select

        End If
    End Sub

    ''' <summary>
    ''' Cell (43, 18). With FieldSideLength 26 the inner width is 24 and one ammo unit is 3 pixels.
    ''' Ammo 7 draws 21 pixels, and a full 8 reaches the track's right end at x 24.
    ''' </summary>
    Private Sub PictureBoxField1309_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1309.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(43, 18)


                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim f_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim e_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(43, 18) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim a_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(43, 18) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, f_rect)
                    e.Graphics.FillRectangle(Brushes.Lime, e_rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, a_rect)


            End Select

        End If
    End Sub

    ''' <summary>
    ''' Cell (43, 19). The lime and yellow widths use separate denominators, 200 and 8, so each bar
    ''' compares its value to its own maximum. Equal widths mean equal fractions: energy 150 and
    ''' ammo 6 both give three quarters.
    ''' </summary>
    Private Sub PictureBoxField1310_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1310.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(43, 19)


                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim f_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim e_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(43, 19) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim a_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(43, 19) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, f_rect)
                    e.Graphics.FillRectangle(Brushes.Lime, e_rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, a_rect)


            End Select

        End If
    End Sub

    ''' <summary>
    ''' Cell (43, 20). With FieldSideLength 10 the inner width is 8, so ammo maps one unit to one
    ''' pixel. Energy needs 25 per pixel, so energy 60 (2.4) draws 2 pixels.
    ''' </summary>
    Private Sub PictureBoxField1311_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1311.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(43, 20)

                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim f_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim e_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(43, 20) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim a_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(43, 20) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, f_rect)
                    e.Graphics.FillRectangle(Brushes.Lime, e_rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, a_rect)


            End Select

        End If
    End Sub

    ''' <summary>
    ''' Cell (43, 21). The Graphics object in e is valid only during this call, so all overlay
    ''' drawing has to happen inside the handler.
    ''' </summary>
    Private Sub PictureBoxField1312_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1312.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(43, 21)

                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim f_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim e_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(43, 21) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim a_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(43, 21) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, f_rect)
                    e.Graphics.FillRectangle(Brushes.Lime, e_rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, a_rect)


            End Select

        End If
    End Sub

    ''' <summary>
    ''' Cell (43, 22). Each handler keeps its own copy of the Case list. A new code that should show
    ''' bars must be added here and in every sibling handler.
    ''' </summary>
    Private Sub PictureBoxField1313_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1313.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(43, 22)

                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim f_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim e_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(43, 22) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim a_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(43, 22) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, f_rect)
                    e.Graphics.FillRectangle(Brushes.Lime, e_rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, a_rect)


            End Select

        End If
    End Sub

    ''' <summary>
    ''' Cell (43, 23). Full-energy example with FieldSideLength 34: 200/200*32 = 32, so the lime
    ''' exactly covers the maroon track and no maroon stays visible.
    ''' </summary>
    Private Sub PictureBoxField1314_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1314.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(43, 23)

                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim f_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim e_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(43, 23) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim a_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(43, 23) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, f_rect)
                    e.Graphics.FillRectangle(Brushes.Lime, e_rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, a_rect)

            End Select

        End If
    End Sub

    ''' <summary>
    ''' Cell (43, 24). Half-ammo example with FieldSideLength 34: 4/8*32 = 16 pixels of yellow,
    ''' ending at x 16 with nothing drawn behind the rest of that row.
    ''' </summary>
    Private Sub PictureBoxField1315_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1315.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(43, 24)

                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim f_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim e_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(43, 24) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim a_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(43, 24) / 8 * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, f_rect)
                    e.Graphics.FillRectangle(Brushes.Lime, e_rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, a_rect)

            End Select

        End If
    End Sub

    ''' <summary>
    ''' Cell (43, 25), the last cell in this group. The extra parentheses around Energy/200 and
    ''' Ammo/8 change nothing. Because / and * share precedence and evaluate left to right, the
    ''' widths match the sibling handlers.
    ''' </summary>
    Private Sub PictureBoxField1316_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1316.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(43, 25)

                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim f_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim e_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CInt((script.Energy(43, 25) / 200) * (script.FieldSideLength - 2)), 3)
                    Dim a_rect As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CInt((script.Ammo(43, 25) / 8) * (script.FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, f_rect)
                    e.Graphics.FillRectangle(Brushes.Lime, e_rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, a_rect)

            End Select

        End If
    End Sub
End Class
