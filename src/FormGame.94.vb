' Draws small status bars over a block of grid-cell picture boxes, one Paint handler per box, each
' reading the shared arrays FieldState, Energy and Ammo at a fixed pair of indexes. Every handler
' runs the same steps: it stops unless MiniUnitInfoOn is True, draws only when the cell's state
' falls in one of the listed ranges, then fills a maroon track, a lime bar scaled from Energy out
' of 200 and a yellow bar scaled from Ammo out of 8, all sized from FieldSideLength. The box
' number and the indexes follow one rule: box N reads row (N-1)\30 and column (N-1) Mod 30, so box
' 1515 reads (50, 14) and box 1531 wraps to (51, 0).
Partial Public Class FormGame
    Inherits Form

    ''' <summary>
    ''' Runs whenever WinForms repaints this box, so a change to MiniUnitInfoOn, FieldState, Energy
    ''' or Ammo shows up only after the box is invalidated and redrawn. Box 1515 maps to row 50,
    ''' column 14 because 1514 = 50 * 30 + 14.
    ''' </summary>
    Private Sub PictureBoxField1515_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1515.Paint
        ' All three names are declared As Rectangle by the single As clause. They are value types,
        ' so each paint builds fresh geometry and nothing is kept between calls.
        Dim RectangleHP, HPbar, APbar As Rectangle

        ' With the flag off the handler adds nothing, and the box shows only what the control
        ' paints by itself.
        If MiniUnitInfoOn = True Then
            ' The state value alone picks whether bars are drawn. Energy and Ammo are read only
            ' inside the matching case.
            Select Case FieldState(50, 14)

                ' States 0, 3, 6, 9, 12 to 15 and anything from 20 up fall through with no Case
                ' Else, so those cells get no bars. Any new state that should show bars has to be
                ' added to this list in every handler.
                Case 1 To 2, 4 To 5, 7 To 8, 10 To 11, 16 To 19
                    ' The track starts one pixel in from the left and is FieldSideLength - 2 wide,
                    ' leaving a one-pixel margin on each side. It is three pixels tall, from
                    ' FieldSideLength - 8 to FieldSideLength - 6, near the bottom edge of the box.
                    RectangleHP = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' The / operator divides as Double, so the fraction survives before scaling;
                    ' with integer division anything under 200 would become 0. Example with
                    ' FieldSideLength 40: Energy 100 gives 100 / 200 * 38 = 19 pixels, half the
                    ' track. CInt rounds to even, so a result of 18.5 gives 18.
                    HPbar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(50, 14) / 200 * (FieldSideLength - 2)), 3)
                    ' The ammo bar sits one row of pixels below the health bar, from
                    ' FieldSideLength - 4 to FieldSideLength - 2, and has no track behind it.
                    ' Example with FieldSideLength 40: Ammo 3 gives 3 / 8 * 38 = 14.25, which CInt
                    ' turns into 14 pixels.
                    APbar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(50, 14) / 8 * (FieldSideLength - 2)), 3)

                    ' The maroon track must be filled before the lime bar. Reversing the order
                    ' would paint the track over the health bar and hide it.
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleHP)
                    ' The lime bar is not clamped to the track: Energy 200 fills it exactly, and a
                    ' larger value draws past the maroon area.
                    e.Graphics.FillRectangle(Brushes.Lime, HPbar)
                    ' The yellow bar does not overlap the other two rectangles, so its place in
                    ' the drawing order does not affect the result.
                    e.Graphics.FillRectangle(Brushes.Yellow, APbar)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 1516 reads column 15 of row 50. Each handler here is wired to one box by its Handles
    ''' clause, so the box number and the array indexes must be kept in step by hand.
    ''' </summary>
    Private Sub PictureBoxField1516_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1516.Paint
        Dim RectangleHP, HPbar, APbar As Rectangle

        If MiniUnitInfoOn = True Then
            Select Case FieldState(50, 15)

                Case 1 To 2, 4 To 5, 7 To 8, 10 To 11, 16 To 19
                    RectangleHP = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' With FieldSideLength 30 the track is 28 pixels wide, so Energy 50 draws 50 /
                    ' 200 * 28 = 7 pixels.
                    HPbar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(50, 15) / 200 * (FieldSideLength - 2)), 3)
                    APbar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(50, 15) / 8 * (FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleHP)
                    e.Graphics.FillRectangle(Brushes.Lime, HPbar)
                    e.Graphics.FillRectangle(Brushes.Yellow, APbar)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 1517 reads (50, 16). The body matches the other handlers except for the indexes.
    ''' </summary>
    Private Sub PictureBoxField1517_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1517.Paint
        Dim RectangleHP, HPbar, APbar As Rectangle

        If MiniUnitInfoOn = True Then
            Select Case FieldState(50, 16)

                Case 1 To 2, 4 To 5, 7 To 8, 10 To 11, 16 To 19
                    RectangleHP = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 0 gives a width of 0, so only the maroon track shows for this cell.
                    HPbar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(50, 16) / 200 * (FieldSideLength - 2)), 3)
                    APbar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(50, 16) / 8 * (FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleHP)
                    e.Graphics.FillRectangle(Brushes.Lime, HPbar)
                    e.Graphics.FillRectangle(Brushes.Yellow, APbar)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 1518 reads (50, 17).
    ''' </summary>
    Private Sub PictureBoxField1518_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1518.Paint
        Dim RectangleHP, HPbar, APbar As Rectangle

        If MiniUnitInfoOn = True Then
            Select Case FieldState(50, 17)

                Case 1 To 2, 4 To 5, 7 To 8, 10 To 11, 16 To 19
                    RectangleHP = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    HPbar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(50, 17) / 200 * (FieldSideLength - 2)), 3)
                    ' Ammo 8 fills the full track width. Each unit of ammo adds one eighth of
                    ' FieldSideLength - 2.
                    APbar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(50, 17) / 8 * (FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleHP)
                    e.Graphics.FillRectangle(Brushes.Lime, HPbar)
                    e.Graphics.FillRectangle(Brushes.Yellow, APbar)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 1519 reads (50, 18).
    ''' </summary>
    Private Sub PictureBoxField1519_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1519.Paint
        Dim RectangleHP, HPbar, APbar As Rectangle

        If MiniUnitInfoOn = True Then
            Select Case FieldState(50, 18)

                Case 1 To 2, 4 To 5, 7 To 8, 10 To 11, 16 To 19
                    RectangleHP = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 150 with FieldSideLength 40 gives 150 / 200 * 38 = 28.5, which CInt
                    ' rounds to the even value 28.
                    HPbar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(50, 18) / 200 * (FieldSideLength - 2)), 3)
                    APbar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(50, 18) / 8 * (FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleHP)
                    e.Graphics.FillRectangle(Brushes.Lime, HPbar)
                    e.Graphics.FillRectangle(Brushes.Yellow, APbar)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 1520 reads (50, 19).
    ''' </summary>
    Private Sub PictureBoxField1520_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1520.Paint
        Dim RectangleHP, HPbar, APbar As Rectangle

        If MiniUnitInfoOn = True Then
            Select Case FieldState(50, 19)

                Case 1 To 2, 4 To 5, 7 To 8, 10 To 11, 16 To 19
                    RectangleHP = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    HPbar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(50, 19) / 200 * (FieldSideLength - 2)), 3)
                    ' Ammo 1 with FieldSideLength 40 gives 38 / 8 = 4.75, which CInt turns into 5
                    ' pixels.
                    APbar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(50, 19) / 8 * (FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleHP)
                    e.Graphics.FillRectangle(Brushes.Lime, HPbar)
                    e.Graphics.FillRectangle(Brushes.Yellow, APbar)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 1521 reads (50, 20).
    ''' </summary>
    Private Sub PictureBoxField1521_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1521.Paint
        Dim RectangleHP, HPbar, APbar As Rectangle

        If MiniUnitInfoOn = True Then
            Select Case FieldState(50, 20)

                Case 1 To 2, 4 To 5, 7 To 8, 10 To 11, 16 To 19
                    RectangleHP = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' All three rectangles use coordinates local to this box's client area, so the
                    ' same numbers place bars at the bottom of whichever tile is being painted.
                    HPbar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(50, 20) / 200 * (FieldSideLength - 2)), 3)
                    APbar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(50, 20) / 8 * (FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleHP)
                    e.Graphics.FillRectangle(Brushes.Lime, HPbar)
                    e.Graphics.FillRectangle(Brushes.Yellow, APbar)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 1522 reads (50, 21).
    ''' </summary>
    Private Sub PictureBoxField1522_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1522.Paint
        Dim RectangleHP, HPbar, APbar As Rectangle

        If MiniUnitInfoOn = True Then
            Select Case FieldState(50, 21)

                ' The state ranges here match every other handler, so a cell shows bars under the
                ' same conditions wherever it sits on the grid.
                Case 1 To 2, 4 To 5, 7 To 8, 10 To 11, 16 To 19
                    RectangleHP = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    HPbar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(50, 21) / 200 * (FieldSideLength - 2)), 3)
                    APbar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(50, 21) / 8 * (FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleHP)
                    e.Graphics.FillRectangle(Brushes.Lime, HPbar)
                    e.Graphics.FillRectangle(Brushes.Yellow, APbar)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 1523 reads (50, 22).
    ''' </summary>
    Private Sub PictureBoxField1523_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1523.Paint
        Dim RectangleHP, HPbar, APbar As Rectangle

        If MiniUnitInfoOn = True Then
            Select Case FieldState(50, 22)

                Case 1 To 2, 4 To 5, 7 To 8, 10 To 11, 16 To 19
                    RectangleHP = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 199 with FieldSideLength 40 gives 37.81, which rounds to 38, so the
                    ' bar fills the whole track one point short of the maximum.
                    HPbar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(50, 22) / 200 * (FieldSideLength - 2)), 3)
                    APbar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(50, 22) / 8 * (FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleHP)
                    e.Graphics.FillRectangle(Brushes.Lime, HPbar)
                    e.Graphics.FillRectangle(Brushes.Yellow, APbar)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 1524 reads (50, 23).
    ''' </summary>
    Private Sub PictureBoxField1524_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1524.Paint
        Dim RectangleHP, HPbar, APbar As Rectangle

        If MiniUnitInfoOn = True Then
            Select Case FieldState(50, 23)

                Case 1 To 2, 4 To 5, 7 To 8, 10 To 11, 16 To 19
                    RectangleHP = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    HPbar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(50, 23) / 200 * (FieldSideLength - 2)), 3)
                    ' Ammo 4 with FieldSideLength 40 gives exactly 19 pixels, half the track
                    ' width.
                    APbar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(50, 23) / 8 * (FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleHP)
                    e.Graphics.FillRectangle(Brushes.Lime, HPbar)
                    e.Graphics.FillRectangle(Brushes.Yellow, APbar)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 1525 reads (50, 24).
    ''' </summary>
    Private Sub PictureBoxField1525_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1525.Paint
        Dim RectangleHP, HPbar, APbar As Rectangle

        If MiniUnitInfoOn = True Then
            Select Case FieldState(50, 24)

                Case 1 To 2, 4 To 5, 7 To 8, 10 To 11, 16 To 19
                    RectangleHP = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' The health scale is fixed at 200 in every handler. Changing it means editing
                    ' each copy of this line.
                    HPbar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(50, 24) / 200 * (FieldSideLength - 2)), 3)
                    APbar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(50, 24) / 8 * (FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleHP)
                    e.Graphics.FillRectangle(Brushes.Lime, HPbar)
                    e.Graphics.FillRectangle(Brushes.Yellow, APbar)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 1526 reads (50, 25).
    ''' </summary>
    Private Sub PictureBoxField1526_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1526.Paint
        Dim RectangleHP, HPbar, APbar As Rectangle

        If MiniUnitInfoOn = True Then
            Select Case FieldState(50, 25)

                Case 1 To 2, 4 To 5, 7 To 8, 10 To 11, 16 To 19
                    ' The track width depends only on FieldSideLength, not on Energy. With
                    ' FieldSideLength 20 it is 18 pixels wide and starts at y = 12.
                    RectangleHP = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    HPbar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(50, 25) / 200 * (FieldSideLength - 2)), 3)
                    APbar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(50, 25) / 8 * (FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleHP)
                    e.Graphics.FillRectangle(Brushes.Lime, HPbar)
                    e.Graphics.FillRectangle(Brushes.Yellow, APbar)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 1527 reads (50, 26).
    ''' </summary>
    Private Sub PictureBoxField1527_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1527.Paint
        Dim RectangleHP, HPbar, APbar As Rectangle

        If MiniUnitInfoOn = True Then
            Select Case FieldState(50, 26)

                Case 1 To 2, 4 To 5, 7 To 8, 10 To 11, 16 To 19
                    RectangleHP = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 10 with FieldSideLength 40 gives 1.9, which rounds to 2 pixels.
                    HPbar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(50, 26) / 200 * (FieldSideLength - 2)), 3)
                    APbar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(50, 26) / 8 * (FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleHP)
                    e.Graphics.FillRectangle(Brushes.Lime, HPbar)
                    e.Graphics.FillRectangle(Brushes.Yellow, APbar)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 1528 reads (50, 27).
    ''' </summary>
    Private Sub PictureBoxField1528_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1528.Paint
        Dim RectangleHP, HPbar, APbar As Rectangle

        If MiniUnitInfoOn = True Then
            Select Case FieldState(50, 27)

                Case 1 To 2, 4 To 5, 7 To 8, 10 To 11, 16 To 19
                    ' The y position FieldSideLength - 8 must be the same as on the next line so
                    ' the lime bar lies exactly on top of its track.
                    RectangleHP = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    HPbar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(50, 27) / 200 * (FieldSideLength - 2)), 3)
                    APbar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(50, 27) / 8 * (FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleHP)
                    e.Graphics.FillRectangle(Brushes.Lime, HPbar)
                    e.Graphics.FillRectangle(Brushes.Yellow, APbar)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 1529 reads (50, 28).
    ''' </summary>
    Private Sub PictureBoxField1529_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1529.Paint
        Dim RectangleHP, HPbar, APbar As Rectangle

        If MiniUnitInfoOn = True Then
            Select Case FieldState(50, 28)

                Case 1 To 2, 4 To 5, 7 To 8, 10 To 11, 16 To 19
                    RectangleHP = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 120 with FieldSideLength 30 gives 120 / 200 * 28 = 16.8, which CInt
                    ' turns into 17 pixels.
                    HPbar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(50, 28) / 200 * (FieldSideLength - 2)), 3)
                    APbar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(50, 28) / 8 * (FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleHP)
                    e.Graphics.FillRectangle(Brushes.Lime, HPbar)
                    e.Graphics.FillRectangle(Brushes.Yellow, APbar)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 1530 reads (50, 29), the last column of row 50 under the 30-per-row numbering.
    ''' </summary>
    Private Sub PictureBoxField1530_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1530.Paint
        Dim RectangleHP, HPbar, APbar As Rectangle

        If MiniUnitInfoOn = True Then
            Select Case FieldState(50, 29)

                Case 1 To 2, 4 To 5, 7 To 8, 10 To 11, 16 To 19
                    RectangleHP = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 25 with FieldSideLength 40 gives 4.75, which rounds to 5 pixels.
                    HPbar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(50, 29) / 200 * (FieldSideLength - 2)), 3)
                    APbar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(50, 29) / 8 * (FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleHP)
                    e.Graphics.FillRectangle(Brushes.Lime, HPbar)
                    e.Graphics.FillRectangle(Brushes.Yellow, APbar)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 1531 starts row 51: 1530 = 51 * 30 + 0, so the column index goes back to 0 here.
    ''' </summary>
    Private Sub PictureBoxField1531_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1531.Paint
        Dim RectangleHP, HPbar, APbar As Rectangle

        If MiniUnitInfoOn = True Then
            Select Case FieldState(51, 0)

                Case 1 To 2, 4 To 5, 7 To 8, 10 To 11, 16 To 19
                    RectangleHP = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Apart from the row change, the health bar math matches the row 50 handlers
                    ' above.
                    HPbar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(51, 0) / 200 * (FieldSideLength - 2)), 3)
                    APbar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(51, 0) / 8 * (FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleHP)
                    e.Graphics.FillRectangle(Brushes.Lime, HPbar)
                    e.Graphics.FillRectangle(Brushes.Yellow, APbar)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 1532 reads (51, 1).
    ''' </summary>
    Private Sub PictureBoxField1532_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1532.Paint
        Dim RectangleHP, HPbar, APbar As Rectangle

        If MiniUnitInfoOn = True Then
            Select Case FieldState(51, 1)

                Case 1 To 2, 4 To 5, 7 To 8, 10 To 11, 16 To 19
                    RectangleHP = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 80 with FieldSideLength 40 gives 15.2, which CInt turns into 15
                    ' pixels.
                    HPbar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(51, 1) / 200 * (FieldSideLength - 2)), 3)
                    APbar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(51, 1) / 8 * (FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleHP)
                    e.Graphics.FillRectangle(Brushes.Lime, HPbar)
                    e.Graphics.FillRectangle(Brushes.Yellow, APbar)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 1533 reads (51, 2).
    ''' </summary>
    Private Sub PictureBoxField1533_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1533.Paint
        Dim RectangleHP, HPbar, APbar As Rectangle

        If MiniUnitInfoOn = True Then
            Select Case FieldState(51, 2)

                Case 1 To 2, 4 To 5, 7 To 8, 10 To 11, 16 To 19
                    ' The track needs FieldSideLength of at least 8 for its top edge to stay at or
                    ' below y = 0 inside the box.
                    RectangleHP = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    HPbar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(51, 2) / 200 * (FieldSideLength - 2)), 3)
                    APbar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(51, 2) / 8 * (FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleHP)
                    e.Graphics.FillRectangle(Brushes.Lime, HPbar)
                    e.Graphics.FillRectangle(Brushes.Yellow, APbar)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 1534 reads (51, 3).
    ''' </summary>
    Private Sub PictureBoxField1534_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1534.Paint
        Dim RectangleHP, HPbar, APbar As Rectangle

        If MiniUnitInfoOn = True Then
            Select Case FieldState(51, 3)

                Case 1 To 2, 4 To 5, 7 To 8, 10 To 11, 16 To 19
                    RectangleHP = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 40 with FieldSideLength 40 gives exactly 7.6, which rounds to 8
                    ' pixels.
                    HPbar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(51, 3) / 200 * (FieldSideLength - 2)), 3)
                    APbar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(51, 3) / 8 * (FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleHP)
                    e.Graphics.FillRectangle(Brushes.Lime, HPbar)
                    e.Graphics.FillRectangle(Brushes.Yellow, APbar)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 1535 reads (51, 4).
    ''' </summary>
    Private Sub PictureBoxField1535_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1535.Paint
        Dim RectangleHP, HPbar, APbar As Rectangle

        If MiniUnitInfoOn = True Then
            Select Case FieldState(51, 4)

                Case 1 To 2, 4 To 5, 7 To 8, 10 To 11, 16 To 19
                    RectangleHP = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 60 with FieldSideLength 40 gives 11.4, which rounds to 11 pixels.
                    HPbar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(51, 4) / 200 * (FieldSideLength - 2)), 3)
                    APbar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(51, 4) / 8 * (FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleHP)
                    e.Graphics.FillRectangle(Brushes.Lime, HPbar)
                    e.Graphics.FillRectangle(Brushes.Yellow, APbar)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 1536 reads (51, 5), the last box handled in this part of the class.
    ''' </summary>
    Private Sub PictureBoxField1536_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField1536.Paint
        Dim RectangleHP, HPbar, APbar As Rectangle

        If MiniUnitInfoOn = True Then
            Select Case FieldState(51, 5)

                Case 1 To 2, 4 To 5, 7 To 8, 10 To 11, 16 To 19
                    ' Same track geometry as every other box, so all tiles of one size show bars
                    ' in the same place.
                    RectangleHP = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    HPbar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(51, 5) / 200 * (FieldSideLength - 2)), 3)
                    ' Ammo 2 with FieldSideLength 40 gives exactly 9.5, which CInt rounds to the
                    ' even value 10.
                    APbar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(51, 5) / 8 * (FieldSideLength - 2)), 3)

                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleHP)
                    e.Graphics.FillRectangle(Brushes.Lime, HPbar)
                    e.Graphics.FillRectangle(Brushes.Yellow, APbar)
            End Select
        End If
    End Sub


End Class
