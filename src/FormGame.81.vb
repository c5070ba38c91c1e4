' Each Paint handler here is tied to one field box, from row 40 column 28 through row 41 column
' 19. When the mini unit info option is on and that square's state is one of twelve accepted
' values, it overlays a unit's energy and ammo bars. All handlers read the same inputs from
' script: the option flag, FieldState, Energy, Ammo and FieldSideLength, at a fixed row and column
' written into each one. Nothing is kept between calls, and each repaint rebuilds three rectangles
' from current values and fills backing, energy, then ammo. The handlers differ only in those
' indices, so a change to layout, colours or accepted states has to be copied into every one to
' keep the squares consistent.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

#Region "Field"

    ''' <summary>
    ''' Draws the small unit bars for the square at row 40, column 28. The shown boxes are numbered
    ''' row * 30 + column + 1, so 40 * 30 + 28 + 1 = 1229, and a handler tied to the wrong box shows
    ''' another square's unit. The bars go onto the Paint event's Graphics rather than into the
    ''' image, so they are redrawn on every repaint. New Energy or Ammo values appear only once the
    ''' box is invalidated.
    ''' </summary>
    Private Sub PictureBoxField1229_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1229.Paint
        ' With the option off nothing is drawn, so switching it takes effect on each square's next
        ' repaint.
        If script.MiniUnitInfoOn Then
            ' Select Case never falls through, so the empty branches do nothing and let execution
            ' continue to the drawing. Only the twelve listed states draw bars; every other value,
            ' including 0, leaves the square untouched.
            Select Case script.FieldState(40, 28)
                ' The accepted values are the pairs 1-2, 4-5, 7-8 and 10-11 and the run 16 to 19,
                ' so 3, 6, 9 and 12 to 15 fall between them and are rejected.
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
                ' Exit Sub leaves the whole handler, not just the Select block, so a rejected
                ' state skips building the rectangles and costs only the single FieldState read.
                Case Else
                    Exit Sub
            End Select

            ' In VB.NET the As clause applies to both names, so reco1 and reco2 are both Rectangle
            ' structures; reco2 holds the energy bar and reco1 the ammo bar.
            Dim reco1, reco2 As Rectangle
            ' The backing spans the square's width less a one-pixel margin on each side and starts
            ' eight pixels above the bottom edge. It covers only the energy row, so the ammo bar
            ' below it lands directly on the square's own image. FieldSideLength must be at least
            ' 8 for the bars to start inside the square.
            Dim rec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' The / operator yields a Double, so the fraction is not truncated before scaling. 200
            ' energy fills the backing exactly, and larger values draw past its right end. CInt
            ' rounds halves to even: with a side of 32 the width is 30, so 150 energy gives 22.5
            ' and draws 22 pixels, while 50 energy gives 7.5 and draws 8.
            reco2 = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(40, 28) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo is scaled against 8 in the same way and drawn four pixels above the bottom
            ' edge. This leaves a one-pixel gap under the energy row and one uncovered pixel row
            ' at the bottom. With a side of 32, 3 ammo gives 11.25 and draws 11 pixels, 5 ammo
            ' gives 18.75 and draws 19, and 8 ammo fills all 30.
            reco1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(40, 28) / 8 * (script.FieldSideLength - 2)), 3)
            ' The backing is painted before the energy bar because both share the same row;
            ' swapping the two calls would hide the energy bar under the maroon.
            e.Graphics.FillRectangle(Brushes.Maroon, rec)
            ' Lime over maroon makes the lit part of the row the energy fraction, with the rest
            ' left maroon. With 0 energy the width is 0 and no lime is drawn, so at side 32 the
            ' full 30-pixel row stays maroon.
            e.Graphics.FillRectangle(Brushes.Lime, reco2)
            ' The yellow bar shares no rows with the other two fills, so its place in the order
            ' does not change the picture. With 0 ammo its width is 0 and nothing is drawn on that
            ' row.
            e.Graphics.FillRectangle(Brushes.Yellow, reco1)
        End If
    End Sub

    ''' <summary>
    ''' Same bars for row 40, column 29, the last column of that row; 40 * 30 + 29 + 1 = 1230.
    ''' </summary>
    Private Sub PictureBoxField1230_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1230.Paint
        ' The flag is read once per paint, and when it is off the handler returns without touching
        ' the Graphics at all.
        If script.MiniUnitInfoOn Then
            ' The cell read here must match the ones passed to Energy and Ammo below; a copied
            ' handler with only some indices changed would mix two squares' data.
            Select Case script.FieldState(40, 29)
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

            ' With side 32 the backing covers x 1 to 30 and y 24 to 26, leaving column 0 and
            ' column 31 clear on either side.
            Dim reco1, reco2 As Rectangle
            Dim rec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 100 at side 32 gives 100 / 200 * 30 = 15, exactly half the backing. Energy 3
            ' gives 0.45 and rounds to 0, while 4 gives 0.6 and rounds to 1, so 4 is the smallest
            ' whole value that lights a pixel at that size.
            reco2 = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(40, 29) / 200 * (script.FieldSideLength - 2)), 3)
            ' At side 32 each ammo unit is worth 3.75 pixels: 1 draws 4, 2 gives 7.5 and rounds to
            ' the even 8, 4 draws exactly 15, 6 gives 22.5 and rounds to 22, and 7 gives 26.25 and
            ' draws 26.
            reco1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(40, 29) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rec)
            e.Graphics.FillRectangle(Brushes.Lime, reco2)
            e.Graphics.FillRectangle(Brushes.Yellow, reco1)
        End If
    End Sub

    ''' <summary>
    ''' Same bars for row 41, column 0. Numbering wraps from column 29 of row 40 to column 0 of row
    ''' 41, giving 41 * 30 + 0 + 1 = 1231.
    ''' </summary>
    Private Sub PictureBoxField1231_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1231.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(41, 0)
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

            Dim reco1, reco2 As Rectangle
            ' Every rectangle starts at x = 1, so all bars grow rightward from the same left edge
            ' and a short bar never begins partway across the square.
            Dim rec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With side 24 the backing is 22 wide and starts at y 16. Energy 100 draws 11 pixels,
            ' and energy 200 fills all 22.
            reco2 = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 0) / 200 * (script.FieldSideLength - 2)), 3)
            ' At side 24 the ammo bar occupies rows 20 to 22. 4 ammo draws 11 pixels, and 3 ammo
            ' gives 8.25 and draws 8.
            reco1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 0) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rec)
            e.Graphics.FillRectangle(Brushes.Lime, reco2)
            e.Graphics.FillRectangle(Brushes.Yellow, reco1)
        End If
    End Sub

    ''' <summary>
    ''' Same bars for row 41, column 1; 41 * 30 + 1 + 1 = 1232.
    ''' </summary>
    Private Sub PictureBoxField1232_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1232.Paint
        If script.MiniUnitInfoOn Then
            ' Only the state decides whether bars appear, so a square in an accepted state with 0
            ' energy and 0 ammo still shows the full maroon backing.
            Select Case script.FieldState(41, 1)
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

            Dim reco1, reco2 As Rectangle
            Dim rec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Above 200 the lime bar runs past the maroon: at side 32, 300 energy gives 45 pixels,
            ' and anything outside the control is clipped by the Paint Graphics.
            reco2 = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 1) / 200 * (script.FieldSideLength - 2)), 3)
            ' Ammo above 8 overruns the same way: 10 ammo at side 32 gives 37.5, which rounds to
            ' the even 38.
            reco1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 1) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rec)
            e.Graphics.FillRectangle(Brushes.Lime, reco2)
            e.Graphics.FillRectangle(Brushes.Yellow, reco1)
        End If
    End Sub

    ''' <summary>
    ''' Same bars for row 41, column 2; 41 * 30 + 2 + 1 = 1233.
    ''' </summary>
    Private Sub PictureBoxField1233_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1233.Paint
        If script.MiniUnitInfoOn Then
            ' FieldState is evaluated once for the whole Select block, and that one value is
            ' tested against each Case in turn.
            Select Case script.FieldState(41, 2)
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

            Dim reco1, reco2 As Rectangle
            Dim rec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' CInt rounds rather than truncates. With side 16 the width is 14, so 25 energy gives
            ' 1.75 and draws 2 pixels, where truncation would draw 1.
            reco2 = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 2) / 200 * (script.FieldSideLength - 2)), 3)
            reco1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 2) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rec)
            e.Graphics.FillRectangle(Brushes.Lime, reco2)
            e.Graphics.FillRectangle(Brushes.Yellow, reco1)
        End If
    End Sub

    ''' <summary>
    ''' Same bars for row 41, column 3; 41 * 30 + 3 + 1 = 1234.
    ''' </summary>
    Private Sub PictureBoxField1234_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1234.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(41, 3)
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

            Dim reco1, reco2 As Rectangle
            ' At the smallest workable side of 8, the backing starts at y 0 and the ammo bar at y
            ' 4, and both are 6 pixels wide.
            Dim rec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' At side 8, energy 100 draws 3 of the 6 pixels, and energy 50 gives 1.5, which rounds
            ' to the even 2.
            reco2 = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 3) / 200 * (script.FieldSideLength - 2)), 3)
            ' At side 8 each ammo unit is 0.75 pixels: 1 ammo draws 1, 2 ammo gives 1.5 and draws
            ' 2, and 4 ammo draws 3.
            reco1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 3) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rec)
            e.Graphics.FillRectangle(Brushes.Lime, reco2)
            e.Graphics.FillRectangle(Brushes.Yellow, reco1)
        End If
    End Sub

    ''' <summary>
    ''' Same bars for row 41, column 4; 41 * 30 + 4 + 1 = 1235.
    ''' </summary>
    Private Sub PictureBoxField1235_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1235.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(41, 4)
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

            Dim reco1, reco2 As Rectangle
            ' A height of 3 fills exactly three pixel rows starting at Y, so y = side - 8 covers
            ' rows side - 8 to side - 6.
            Dim rec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            reco2 = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 4) / 200 * (script.FieldSideLength - 2)), 3)
            reco1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 4) / 8 * (script.FieldSideLength - 2)), 3)
            ' All three fills use the Graphics supplied with this event, which is valid only for
            ' the duration of the handler; nothing here keeps it.
            e.Graphics.FillRectangle(Brushes.Maroon, rec)
            e.Graphics.FillRectangle(Brushes.Lime, reco2)
            e.Graphics.FillRectangle(Brushes.Yellow, reco1)
        End If
    End Sub

    ''' <summary>
    ''' Same bars for row 41, column 5; 41 * 30 + 5 + 1 = 1236.
    ''' </summary>
    Private Sub PictureBoxField1236_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1236.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(41, 5)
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

            Dim reco1, reco2 As Rectangle
            Dim rec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            reco2 = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 5) / 200 * (script.FieldSideLength - 2)), 3)
            reco1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 5) / 8 * (script.FieldSideLength - 2)), 3)
            ' The Brushes members are shared, cached brushes, so they are used directly and are
            ' neither created nor disposed here.
            e.Graphics.FillRectangle(Brushes.Maroon, rec)
            e.Graphics.FillRectangle(Brushes.Lime, reco2)
            e.Graphics.FillRectangle(Brushes.Yellow, reco1)
        End If
    End Sub

    ''' <summary>
    ''' Same bars for row 41, column 6; 41 * 30 + 6 + 1 = 1237.
    ''' </summary>
    Private Sub PictureBoxField1237_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1237.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(41, 6)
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

            Dim reco1, reco2 As Rectangle
            Dim rec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With side 40 the backing is 38 wide, so 150 energy gives 28.5 and draws 28, again
            ' rounding to the even neighbour.
            reco2 = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 6) / 200 * (script.FieldSideLength - 2)), 3)
            ' At side 40 each ammo unit is 4.75 pixels: 2 ammo gives 9.5 and draws 10, and 6 ammo
            ' gives 28.5 and draws 28.
            reco1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 6) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rec)
            e.Graphics.FillRectangle(Brushes.Lime, reco2)
            e.Graphics.FillRectangle(Brushes.Yellow, reco1)
        End If
    End Sub

    ''' <summary>
    ''' Same bars for row 41, column 7; 41 * 30 + 7 + 1 = 1238.
    ''' </summary>
    Private Sub PictureBoxField1238_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1238.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(41, 7)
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

            Dim reco1, reco2 As Rectangle
            ' The rectangles are structures created fresh on each paint, so they need no disposal
            ' and no state carries over to the next repaint.
            Dim rec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            reco2 = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 7) / 200 * (script.FieldSideLength - 2)), 3)
            reco1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 7) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rec)
            e.Graphics.FillRectangle(Brushes.Lime, reco2)
            e.Graphics.FillRectangle(Brushes.Yellow, reco1)
        End If
    End Sub

    ''' <summary>
    ''' Same bars for row 41, column 8; 41 * 30 + 8 + 1 = 1239.
    ''' </summary>
    Private Sub PictureBoxField1239_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1239.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(41, 8)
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

            Dim reco1, reco2 As Rectangle
            Dim rec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Near the top the rounding hides small losses: at side 32, 199 energy gives 29.85 and
            ' draws the full 30 pixels, just as 200 does.
            reco2 = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 8) / 200 * (script.FieldSideLength - 2)), 3)
            ' At side 24, 1 ammo gives 2.75 and draws 3 of the 22 pixels, leaving the other 19 of
            ' the row uncovered.
            reco1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 8) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rec)
            e.Graphics.FillRectangle(Brushes.Lime, reco2)
            e.Graphics.FillRectangle(Brushes.Yellow, reco1)
        End If
    End Sub

    ''' <summary>
    ''' Same bars for row 41, column 9; 41 * 30 + 9 + 1 = 1240.
    ''' </summary>
    Private Sub PictureBoxField1240_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1240.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(41, 9)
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

            Dim reco1, reco2 As Rectangle
            Dim rec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' At side 32 every whole energy from 197 to 200 draws 30 pixels, because 197 gives
            ' 29.55, while 196 gives 29.4 and draws 29.
            reco2 = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 9) / 200 * (script.FieldSideLength - 2)), 3)
            reco1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 9) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rec)
            e.Graphics.FillRectangle(Brushes.Lime, reco2)
            e.Graphics.FillRectangle(Brushes.Yellow, reco1)
        End If
    End Sub

    ''' <summary>
    ''' Same bars for row 41, column 10; 41 * 30 + 10 + 1 = 1241.
    ''' </summary>
    Private Sub PictureBoxField1241_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1241.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(41, 10)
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

            Dim reco1, reco2 As Rectangle
            ' The three rectangles can be built in any order; only the order of the FillRectangle
            ' calls below changes what is seen.
            Dim rec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With side 48 the backing is 46 wide at y 40, so 50 energy gives 11.5 and draws the
            ' even 12, while 100 energy draws 23.
            reco2 = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 10) / 200 * (script.FieldSideLength - 2)), 3)
            ' At side 48 the ammo row starts at y 44. 3 ammo gives 17.25 and draws 17, and 8 ammo
            ' fills all 46.
            reco1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 10) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rec)
            e.Graphics.FillRectangle(Brushes.Lime, reco2)
            e.Graphics.FillRectangle(Brushes.Yellow, reco1)
        End If
    End Sub

    ''' <summary>
    ''' Same bars for row 41, column 11; 41 * 30 + 11 + 1 = 1242.
    ''' </summary>
    Private Sub PictureBoxField1242_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1242.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(41, 11)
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

            Dim reco1, reco2 As Rectangle
            Dim rec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With side 20 the backing is 18 wide, so 150 energy gives 13.5 and rounds to the even
            ' 14, while 100 energy draws 9.
            reco2 = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 11) / 200 * (script.FieldSideLength - 2)), 3)
            ' At side 20, 1 ammo gives 2.25 and draws 2, and 5 ammo gives 11.25 and draws 11.
            reco1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 11) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rec)
            e.Graphics.FillRectangle(Brushes.Lime, reco2)
            e.Graphics.FillRectangle(Brushes.Yellow, reco1)
        End If
    End Sub

    ''' <summary>
    ''' Same bars for row 41, column 12; 41 * 30 + 12 + 1 = 1243.
    ''' </summary>
    Private Sub PictureBoxField1243_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1243.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(41, 12)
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
                    ' A negative or unlisted state ends the handler here too, so the square shows
                    ' no backing at all, which tells it apart from an accepted square with 0
                    ' energy.
                    Exit Sub
            End Select

            Dim reco1, reco2 As Rectangle
            Dim rec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With side 10 the backing is 8 wide at y 2, so 25 energy draws 1 pixel and 75 energy
            ' gives 3 exactly.
            reco2 = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 12) / 200 * (script.FieldSideLength - 2)), 3)
            ' At side 10 the ammo row starts at y 6 and each unit is exactly 1 pixel, so the drawn
            ' width equals the ammo count up to 8.
            reco1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 12) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rec)
            e.Graphics.FillRectangle(Brushes.Lime, reco2)
            e.Graphics.FillRectangle(Brushes.Yellow, reco1)
        End If
    End Sub

    ''' <summary>
    ''' Same bars for row 41, column 13; 41 * 30 + 13 + 1 = 1244.
    ''' </summary>
    Private Sub PictureBoxField1244_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1244.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(41, 13)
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

            Dim reco1, reco2 As Rectangle
            Dim rec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With side 64 the backing is 62 wide at y 56, so 100 energy draws 31, and 10 energy
            ' gives 3.1 and draws 3.
            reco2 = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 13) / 200 * (script.FieldSideLength - 2)), 3)
            ' At side 64, 1 ammo gives 7.75 and draws 8, and 3 ammo gives 23.25 and draws 23.
            reco1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 13) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rec)
            e.Graphics.FillRectangle(Brushes.Lime, reco2)
            e.Graphics.FillRectangle(Brushes.Yellow, reco1)
        End If
    End Sub

    ''' <summary>
    ''' Same bars for row 41, column 14; 41 * 30 + 14 + 1 = 1245.
    ''' </summary>
    Private Sub PictureBoxField1245_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1245.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(41, 14)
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

            Dim reco1, reco2 As Rectangle
            Dim rec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy and ammo use separate divisors, 200 and 8, so a full energy bar and a full
            ' ammo bar have the same width even though the raw values differ by a factor of 25.
            reco2 = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 14) / 200 * (script.FieldSideLength - 2)), 3)
            reco1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 14) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rec)
            e.Graphics.FillRectangle(Brushes.Lime, reco2)
            e.Graphics.FillRectangle(Brushes.Yellow, reco1)
        End If
    End Sub

    ''' <summary>
    ''' Same bars for row 41, column 15; 41 * 30 + 15 + 1 = 1246.
    ''' </summary>
    Private Sub PictureBoxField1246_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1246.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(41, 15)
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

            Dim reco1, reco2 As Rectangle
            Dim rec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            reco2 = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 15) / 200 * (script.FieldSideLength - 2)), 3)
            reco1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 15) / 8 * (script.FieldSideLength - 2)), 3)
            ' Because the backing is filled on every repaint before the lime bar, a shrinking
            ' energy value never leaves an old, longer lime strip behind on this row.
            e.Graphics.FillRectangle(Brushes.Maroon, rec)
            e.Graphics.FillRectangle(Brushes.Lime, reco2)
            e.Graphics.FillRectangle(Brushes.Yellow, reco1)
        End If
    End Sub

    ''' <summary>
    ''' Same bars for row 41, column 16; 41 * 30 + 16 + 1 = 1247.
    ''' </summary>
    Private Sub PictureBoxField1247_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1247.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(41, 16)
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

            Dim reco1, reco2 As Rectangle
            Dim rec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' The energy width depends only on Energy and FieldSideLength, so two squares with the
            ' same energy draw identical bars whatever their states are.
            reco2 = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 16) / 200 * (script.FieldSideLength - 2)), 3)
            reco1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 16) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rec)
            e.Graphics.FillRectangle(Brushes.Lime, reco2)
            e.Graphics.FillRectangle(Brushes.Yellow, reco1)
        End If
    End Sub

    ''' <summary>
    ''' Same bars for row 41, column 17; 41 * 30 + 17 + 1 = 1248.
    ''' </summary>
    Private Sub PictureBoxField1248_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1248.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(41, 17)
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

            Dim reco1, reco2 As Rectangle
            Dim rec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With side 32, 175 energy gives 26.25 and draws 26 pixels, leaving 4 maroon pixels at
            ' the right end of the backing.
            reco2 = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 17) / 200 * (script.FieldSideLength - 2)), 3)
            reco1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 17) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rec)
            e.Graphics.FillRectangle(Brushes.Lime, reco2)
            e.Graphics.FillRectangle(Brushes.Yellow, reco1)
        End If
    End Sub

    ''' <summary>
    ''' Same bars for row 41, column 18; 41 * 30 + 18 + 1 = 1249.
    ''' </summary>
    Private Sub PictureBoxField1249_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1249.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(41, 18)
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

            Dim reco1, reco2 As Rectangle
            Dim rec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' At side 32, 25 energy gives 3.75 and draws 4 pixels, and 12 energy gives 1.8 and
            ' draws 2.
            reco2 = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 18) / 200 * (script.FieldSideLength - 2)), 3)
            reco1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 18) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rec)
            e.Graphics.FillRectangle(Brushes.Lime, reco2)
            e.Graphics.FillRectangle(Brushes.Yellow, reco1)
        End If
    End Sub

    ''' <summary>
    ''' Same bars for row 41, column 19; 41 * 30 + 19 + 1 = 1250.
    ''' </summary>
    Private Sub PictureBoxField1250_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1250.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(41, 19)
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

            Dim reco1, reco2 As Rectangle
            Dim rec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' FieldSideLength is read afresh for every rectangle, so a change to it takes effect
            ' on the next repaint without any other update.
            reco2 = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(41, 19) / 200 * (script.FieldSideLength - 2)), 3)
            ' At side 32, 8 ammo gives exactly 30 and ends flush with the right end of the maroon
            ' backing on the row above.
            reco1 = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(41, 19) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rec)
            e.Graphics.FillRectangle(Brushes.Lime, reco2)
            e.Graphics.FillRectangle(Brushes.Yellow, reco1)
        End If
    End Sub

#End Region

End Class
