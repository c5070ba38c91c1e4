' Draws small status bars over one row of board cells on the game form when the mini unit info
' option is on. Each Paint handler reads the cell at row index 13 of the shared script arrays. Its
' column is the picture box number minus 391, so PictureBoxField393 reads column 2 and
' PictureBoxField414 reads column 23. A handler draws only when FieldState for its cell is one of
' twelve listed codes. It then paints a maroon track with a lime energy bar scaled against 200,
' and a yellow ammo bar scaled against 8, along the bottom of the box. The handlers share no state
' with each other and read script values at paint time, so the bars show whatever the script holds
' when the box is next repainted.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Paints the bars for cell (13, 2). Nothing here triggers a repaint, so a change to Energy,
    ''' Ammo or FieldState for this cell shows only once the picture box is painted again.
    ''' </summary>
    Private Sub PictureBoxField393_Paint(sender As Object, e As PaintEventArgs) _
    Handles PictureBoxField393.Paint
        ' With MiniUnitInfoOn false the handler adds nothing, leaving only what the picture box
        ' paints by itself.
        If script.MiniUnitInfoOn Then

            ' Each listed Case has an empty body, which in Visual Basic matches and leaves the
            ' Select without falling through. States 1, 2, 4, 5, 7, 8, 10, 11 and 16 to 19 go on
            ' to drawing, and every other value, such as 0 or 3, leaves the handler through Case
            ' Else.
            Select Case script.FieldState(13, 2)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select

            Dim RectE, RectH, RectA As Rectangle

            ' The track covers x from 1 to FieldSideLength - 2, leaving one pixel free at each
            ' side, and rows FieldSideLength - 8 to FieldSideLength - 6. With a side of 40 that is
            ' x 1 to 38 and rows 32 to 34.
            RectE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' The division by 200 is floating point, so the fraction is not truncated before
            ' scaling, and CInt then rounds to nearest with ties to even. With side 40 and Energy
            ' 100 the width is 100 / 200 * 38 = 19, half the track.
            RectH = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 2) / 200 * (script.FieldSideLength - 2)), 3)
            ' The ammo bar sits one empty row below the energy track, on rows FieldSideLength - 4
            ' to FieldSideLength - 2, and has no maroon track behind it. Ammo 3 with side 40 gives
            ' 3 / 8 * 38 = 14.25, drawn 14 pixels wide.
            RectA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 2) / 8 * (script.FieldSideLength - 2)), 3)

            ' The maroon fill must come before the lime one, because the lime bar shares its
            ' position and is drawn over it; swapping them would hide the energy level.
            e.Graphics.FillRectangle(Brushes.Maroon, RectE)
            e.Graphics.FillRectangle(Brushes.Lime, RectH)
            e.Graphics.FillRectangle(Brushes.Yellow, RectA)

        End If
    End Sub

    ''' <summary>
    ''' Paints the same bars for cell (13, 3). The row and column indices in the FieldState, Energy
    ''' and Ammo reads must all match, or the bars would describe one cell while the gate checks
    ''' another.
    ''' </summary>
    Private Sub PictureBoxField394_Paint(sender As Object, e As PaintEventArgs) _
    Handles PictureBoxField394.Paint
        If script.MiniUnitInfoOn Then

            ' Only the twelve listed codes reach the drawing code, so a state that should show
            ' bars has to be added here and in every sibling handler.
            Select Case script.FieldState(13, 3)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select

            Dim RectE, RectH, RectA As Rectangle

            RectE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 200 fills the whole track, since 200 / 200 * (FieldSideLength - 2) is the
            ' track width. Energy 0 gives width 0, so only the maroon track shows.
            RectH = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 3) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 8 gives the full FieldSideLength - 2. Each unit of ammo adds an eighth of that,
            ' 4.75 pixels when the side is 40.
            RectA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 3) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, RectE)
            e.Graphics.FillRectangle(Brushes.Lime, RectH)
            e.Graphics.FillRectangle(Brushes.Yellow, RectA)

        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (13, 4) on PictureBoxField395, which follows the box number minus
    ''' 391 rule for the column.
    ''' </summary>
    Private Sub PictureBoxField395_Paint(sender As Object, e As PaintEventArgs) _
    Handles PictureBoxField395.Paint
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(13, 4)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select

            Dim RectE, RectH, RectA As Rectangle

            RectE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With a side of 30 the track is 28 wide. Energy 150 gives 150 / 200 * 28 = 21, and
            ' Energy 50 gives 7.
            RectH = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 4) / 200 * (script.FieldSideLength - 2)), 3)
            ' With a side of 30 the ammo bar occupies rows 26 to 28. Ammo 5 gives 5 / 8 * 28 =
            ' 17.5, which CInt rounds to 18 because ties go to the even integer.
            RectA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 4) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, RectE)
            e.Graphics.FillRectangle(Brushes.Lime, RectH)
            e.Graphics.FillRectangle(Brushes.Yellow, RectA)

        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (13, 5). The bar geometry depends only on FieldSideLength, so every
    ''' handler in this row draws at the same offsets inside its own box.
    ''' </summary>
    Private Sub PictureBoxField396_Paint(sender As Object, e As PaintEventArgs) _
    Handles PictureBoxField396.Paint
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(13, 5)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select

            Dim RectE, RectH, RectA As Rectangle

            RectE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Ties in CInt go to the even integer. With side 12 the track is 10 wide: Energy 50
            ' gives 2.5 and is drawn 2 pixels wide, while Energy 70 gives 3.5 and is drawn 4 wide.
            RectH = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 5) / 200 * (script.FieldSideLength - 2)), 3)
            ' The same rounding applies to ammo. At side 12, Ammo 2 gives 2.5 and draws 2 pixels,
            ' and Ammo 6 gives 7.5 and draws 8.
            RectA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 5) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, RectE)
            e.Graphics.FillRectangle(Brushes.Lime, RectH)
            e.Graphics.FillRectangle(Brushes.Yellow, RectA)

        End If
    End Sub

    Private Sub PictureBoxField397_Paint(sender As Object, e As PaintEventArgs) _
    Handles PictureBoxField397.Paint
        If script.MiniUnitInfoOn Then

            ' The cell state is read once here. If it lies outside the twelve listed codes, the
            ' box gets no bars even while the option is on.
            Select Case script.FieldState(13, 6)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select

            Dim RectE, RectH, RectA As Rectangle

            ' The same FieldSideLength - 2 sets the track width and scales both bars, so a full
            ' energy or ammo value ends exactly at the track's right end.
            RectE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            RectH = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 6) / 200 * (script.FieldSideLength - 2)), 3)
            RectA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 6) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, RectE)
            e.Graphics.FillRectangle(Brushes.Lime, RectH)
            e.Graphics.FillRectangle(Brushes.Yellow, RectA)

        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (13, 7) on PictureBoxField398.
    ''' </summary>
    Private Sub PictureBoxField398_Paint(sender As Object, e As PaintEventArgs) _
    Handles PictureBoxField398.Paint
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(13, 7)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select

            Dim RectE, RectH, RectA As Rectangle

            RectE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With side 48 the track is 46 wide, and Energy 120 gives 120 / 200 * 46 = 27.6, drawn
            ' 28 pixels wide.
            RectH = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 7) / 200 * (script.FieldSideLength - 2)), 3)
            ' At side 48 a single unit of ammo gives 46 / 8 = 5.75, drawn 6 pixels wide.
            RectA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 7) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, RectE)
            e.Graphics.FillRectangle(Brushes.Lime, RectH)
            e.Graphics.FillRectangle(Brushes.Yellow, RectA)

        End If
    End Sub

    Private Sub PictureBoxField399_Paint(sender As Object, e As PaintEventArgs) _
    Handles PictureBoxField399.Paint
        ' The flag is tested before the state, so none of the script arrays are read while the
        ' option is off.
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(13, 8)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select

            Dim RectE, RectH, RectA As Rectangle

            RectE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            RectH = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 8) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo from 0 to 8 maps linearly onto 0 to FieldSideLength - 2 pixels. Ammo 4 gives
            ' exactly half, 19 pixels at side 40.
            RectA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 8) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, RectE)
            e.Graphics.FillRectangle(Brushes.Lime, RectH)
            e.Graphics.FillRectangle(Brushes.Yellow, RectA)

        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (13, 9) on PictureBoxField400.
    ''' </summary>
    Private Sub PictureBoxField400_Paint(sender As Object, e As PaintEventArgs) _
    Handles PictureBoxField400.Paint
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(13, 9)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select

            Dim RectE, RectH, RectA As Rectangle

            RectE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Low energy can round away entirely. At side 40, Energy 2 gives 0.38, which rounds to
            ' 0 and shows no lime. The first visible pixel needs Energy 3, which gives 0.57 and
            ' rounds to 1.
            RectH = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 9) / 200 * (script.FieldSideLength - 2)), 3)
            RectA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 9) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, RectE)
            e.Graphics.FillRectangle(Brushes.Lime, RectH)
            e.Graphics.FillRectangle(Brushes.Yellow, RectA)

        End If
    End Sub

    Private Sub PictureBoxField401_Paint(sender As Object, e As PaintEventArgs) _
    Handles PictureBoxField401.Paint
        If script.MiniUnitInfoOn Then

            ' Cell (13, 10) is filtered by the same twelve state codes as every other handler in
            ' this row.
            Select Case script.FieldState(13, 10)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select

            Dim RectE, RectH, RectA As Rectangle

            RectE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            RectH = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 10) / 200 * (script.FieldSideLength - 2)), 3)
            ' At side 40 each unit of ammo is 4.75 pixels before rounding. Ammo 1 gives 5, Ammo 2
            ' gives 9.5 rounded to the even 10, and Ammo 3 gives 14.25 rounded to 14, so steps are
            ' 4 or 5 pixels.
            RectA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 10) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, RectE)
            e.Graphics.FillRectangle(Brushes.Lime, RectH)
            e.Graphics.FillRectangle(Brushes.Yellow, RectA)

        End If
    End Sub

    Private Sub PictureBoxField402_Paint(sender As Object, e As PaintEventArgs) _
    Handles PictureBoxField402.Paint
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(13, 11)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select

            Dim RectE, RectH, RectA As Rectangle

            ' Rectangle takes x, y, width and height. Only the y offsets and widths differ between
            ' the three bars, and all three are 3 pixels high.
            RectE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With side 24 the track is 22 wide, and Energy 180 gives 180 / 200 * 22 = 19.8, drawn
            ' 20 pixels wide.
            RectH = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 11) / 200 * (script.FieldSideLength - 2)), 3)
            RectA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 11) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, RectE)
            e.Graphics.FillRectangle(Brushes.Lime, RectH)
            e.Graphics.FillRectangle(Brushes.Yellow, RectA)

        End If
    End Sub

    Private Sub PictureBoxField403_Paint(sender As Object, e As PaintEventArgs) _
    Handles PictureBoxField403.Paint
        If script.MiniUnitInfoOn Then

            ' The Select only filters and sets nothing, so all twelve accepted codes produce
            ' identical bars.
            Select Case script.FieldState(13, 12)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select

            Dim RectE, RectH, RectA As Rectangle

            RectE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            RectH = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 12) / 200 * (script.FieldSideLength - 2)), 3)
            ' At side 24, Ammo 7 gives 7 / 8 * 22 = 19.25, drawn 19 pixels wide.
            RectA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 12) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, RectE)
            e.Graphics.FillRectangle(Brushes.Lime, RectH)
            e.Graphics.FillRectangle(Brushes.Yellow, RectA)

        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (13, 13) on PictureBoxField404, the one handler whose row and
    ''' column indices are equal.
    ''' </summary>
    Private Sub PictureBoxField404_Paint(sender As Object, e As PaintEventArgs) _
    Handles PictureBoxField404.Paint
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(13, 13)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select

            Dim RectE, RectH, RectA As Rectangle

            RectE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' The lime and maroon rectangles share x and y, so the maroon left visible is the
            ' track width minus the lime width. At side 40 with Energy 160 the lime is 30.4,
            ' rounded to 30, leaving 38 - 30 = 8 maroon pixels.
            RectH = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 13) / 200 * (script.FieldSideLength - 2)), 3)
            RectA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 13) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, RectE)
            e.Graphics.FillRectangle(Brushes.Lime, RectH)
            e.Graphics.FillRectangle(Brushes.Yellow, RectA)

        End If
    End Sub

    Private Sub PictureBoxField405_Paint(sender As Object, e As PaintEventArgs) _
    Handles PictureBoxField405.Paint
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(13, 14)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select

            Dim RectE, RectH, RectA As Rectangle

            RectE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            RectH = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 14) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo 0 gives width 0 and nothing yellow is drawn, because this bar has no track
            ' beneath it to show an empty level.
            RectA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 14) / 8 * (script.FieldSideLength - 2)), 3)

            ' These are the shared system brushes from the Brushes class, so they are neither
            ' created nor disposed in this handler.
            e.Graphics.FillRectangle(Brushes.Maroon, RectE)
            e.Graphics.FillRectangle(Brushes.Lime, RectH)
            e.Graphics.FillRectangle(Brushes.Yellow, RectA)

        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (13, 15) on PictureBoxField406.
    ''' </summary>
    Private Sub PictureBoxField406_Paint(sender As Object, e As PaintEventArgs) _
    Handles PictureBoxField406.Paint
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(13, 15)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select

            Dim RectE, RectH, RectA As Rectangle

            RectE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With side 36 the track is 34 wide, and Energy 75 gives 75 / 200 * 34 = 12.75, drawn
            ' 13 pixels wide.
            RectH = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 15) / 200 * (script.FieldSideLength - 2)), 3)
            RectA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 15) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, RectE)
            e.Graphics.FillRectangle(Brushes.Lime, RectH)
            e.Graphics.FillRectangle(Brushes.Yellow, RectA)

        End If
    End Sub

    Private Sub PictureBoxField407_Paint(sender As Object, e As PaintEventArgs) _
    Handles PictureBoxField407.Paint
        If script.MiniUnitInfoOn Then

            ' PictureBoxField407 reads column 16, since 407 - 391 = 16.
            Select Case script.FieldState(13, 16)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select

            Dim RectE, RectH, RectA As Rectangle

            RectE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            RectH = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 16) / 200 * (script.FieldSideLength - 2)), 3)
            ' At side 36, Ammo 6 gives 6 / 8 * 34 = 25.5, a tie that CInt rounds to the even 26.
            RectA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 16) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, RectE)
            e.Graphics.FillRectangle(Brushes.Lime, RectH)
            e.Graphics.FillRectangle(Brushes.Yellow, RectA)

        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (13, 17) on PictureBoxField408.
    ''' </summary>
    Private Sub PictureBoxField408_Paint(sender As Object, e As PaintEventArgs) _
    Handles PictureBoxField408.Paint
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(13, 17)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select

            Dim RectE, RectH, RectA As Rectangle

            RectE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With side 60 the track is 58 wide, and Energy 10 gives 10 / 200 * 58 = 2.9, drawn 3
            ' pixels wide.
            RectH = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 17) / 200 * (script.FieldSideLength - 2)), 3)
            RectA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 17) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, RectE)
            e.Graphics.FillRectangle(Brushes.Lime, RectH)
            e.Graphics.FillRectangle(Brushes.Yellow, RectA)

        End If
    End Sub

    Private Sub PictureBoxField409_Paint(sender As Object, e As PaintEventArgs) _
    Handles PictureBoxField409.Paint
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(13, 18)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select

            Dim RectE, RectH, RectA As Rectangle

            RectE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            RectH = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 18) / 200 * (script.FieldSideLength - 2)), 3)
            ' At side 60, Ammo 8 gives the full 58 pixels, ending at the same x as the maroon
            ' track above it.
            RectA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 18) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, RectE)
            e.Graphics.FillRectangle(Brushes.Lime, RectH)
            e.Graphics.FillRectangle(Brushes.Yellow, RectA)

        End If
    End Sub

    Private Sub PictureBoxField410_Paint(sender As Object, e As PaintEventArgs) _
    Handles PictureBoxField410.Paint
        ' A repaint of this box while the option is off draws no bars, so switching the option off
        ' shows up on the next paint.
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(13, 19)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select

            Dim RectE, RectH, RectA As Rectangle

            RectE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            RectH = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 19) / 200 * (script.FieldSideLength - 2)), 3)
            RectA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 19) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, RectE)
            e.Graphics.FillRectangle(Brushes.Lime, RectH)
            e.Graphics.FillRectangle(Brushes.Yellow, RectA)

        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (13, 20) on PictureBoxField411.
    ''' </summary>
    Private Sub PictureBoxField411_Paint(sender As Object, e As PaintEventArgs) _
    Handles PictureBoxField411.Paint
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(13, 20)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select

            Dim RectE, RectH, RectA As Rectangle

            ' At side 20 the track is 18 pixels wide and sits on rows 12 to 14.
            RectE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' At side 20, Energy 100 gives 100 / 200 * 18 = 9, half of the track.
            RectH = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 20) / 200 * (script.FieldSideLength - 2)), 3)
            RectA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 20) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, RectE)
            e.Graphics.FillRectangle(Brushes.Lime, RectH)
            e.Graphics.FillRectangle(Brushes.Yellow, RectA)

        End If
    End Sub

    ''' <summary>
    ''' Paints the bars for cell (13, 21) on PictureBoxField412.
    ''' </summary>
    Private Sub PictureBoxField412_Paint(sender As Object, e As PaintEventArgs) _
    Handles PictureBoxField412.Paint
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(13, 21)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select

            Dim RectE, RectH, RectA As Rectangle

            RectE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            RectH = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 21) / 200 * (script.FieldSideLength - 2)), 3)
            ' At side 20, Ammo 5 gives 5 / 8 * 18 = 11.25, drawn 11 pixels wide.
            RectA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 21) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, RectE)
            e.Graphics.FillRectangle(Brushes.Lime, RectH)
            e.Graphics.FillRectangle(Brushes.Yellow, RectA)

        End If
    End Sub

    Private Sub PictureBoxField413_Paint(sender As Object, e As PaintEventArgs) _
    Handles PictureBoxField413.Paint
        If script.MiniUnitInfoOn Then

            ' PictureBoxField413 reads column 22, since 413 - 391 = 22.
            Select Case script.FieldState(13, 22)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select

            Dim RectE, RectH, RectA As Rectangle

            RectE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' At side 20, Energy 25 gives 25 / 200 * 18 = 2.25, drawn 2 pixels wide.
            RectH = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 22) / 200 * (script.FieldSideLength - 2)), 3)
            RectA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 22) / 8 * (script.FieldSideLength - 2)), 3)

            e.Graphics.FillRectangle(Brushes.Maroon, RectE)
            e.Graphics.FillRectangle(Brushes.Lime, RectH)
            e.Graphics.FillRectangle(Brushes.Yellow, RectA)

        End If
    End Sub

    ''' <summary>
    ''' This is the last handler of the row and paints cell (13, 23) on PictureBoxField414.
    ''' </summary>
    Private Sub PictureBoxField414_Paint(sender As Object, e As PaintEventArgs) _
    Handles PictureBoxField414.Paint
        If script.MiniUnitInfoOn Then

            Select Case script.FieldState(13, 23)
                Case 1
                Case 2
                Case 4
                Case 5
                Case 7
                Case 8
                Case 10
                Case 11
                Case 16
                Case 17
                Case 18
                Case 19
                Case Else
                    Exit Sub
            End Select

            Dim RectE, RectH, RectA As Rectangle

            RectE = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            RectH = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 23) / 200 * (script.FieldSideLength - 2)), 3)
            ' At side 20, Ammo 2 gives 2 / 8 * 18 = 4.5, a tie that CInt rounds to the even 4.
            RectA = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 23) / 8 * (script.FieldSideLength - 2)), 3)

            ' Keep this fill ahead of the lime one, since a lime bar drawn first would be covered
            ' by the full-width maroon track.
            e.Graphics.FillRectangle(Brushes.Maroon, RectE)
            e.Graphics.FillRectangle(Brushes.Lime, RectH)
            e.Graphics.FillRectangle(Brushes.Yellow, RectA)

        End If
    End Sub

End Class
