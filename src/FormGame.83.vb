' Draws optional mini status bars on a run of battlefield cells, with one Paint handler per
' PictureBox, covering cells (42,12) through (42,29) and (43,0) through (43,3). Each handler reads
' only shared state on script: the MiniUnitInfoOn switch, the cell's FieldState code, its Energy
' and Ammo values, and FieldSideLength. When the switch is on and the state code is one of twelve
' listed values, it fills a maroon track, lays a lime energy bar over it, and draws a yellow ammo
' bar beneath, all anchored to the bottom of the cell. Nothing is written back, and the bars
' change only when the control repaints.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paints cell (42,12). The control number 1273 equals 42 * 30 + 12 + 1, and every handler here
    ''' follows this row-times-30 numbering, so use it to find the cell when adding or editing a
    ''' handler.
    ''' </summary>
    Private Sub PictureBoxField1273_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1273.Paint
        ' When the mini info switch is off, the handler returns without drawing, so the cell gets
        ' no bars at all.
        If script.MiniUnitInfoOn Then
            ' The empty Case lines let the listed state codes fall through to the drawing below.
            ' VB never runs on into the next Case, so a match simply leaves the Select. Any other
            ' code, such as 0, 3, 6, 9 or 12 through 15, reaches Case Else and exits.
            Select Case script.FieldState(42, 12)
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

            ' The background track starts one pixel in from the left and spans FieldSideLength -
            ' 2, which leaves a one-pixel margin on the right too. With a side of 32 it covers x
            ' 1..30 on rows 24..26.
            Dim e1 As New Rectangle(1, (script.FieldSideLength - 8), (script.FieldSideLength - 2), 3)
            ' Energy is scaled from 0..200 onto the track. With side 32, Energy 100 gives 100 /
            ' 200 * 30 = 15 pixels. The / operator divides in floating point, so small values are
            ' not truncated to zero before the multiply.
            Dim e2 As New Rectangle(1, (script.FieldSideLength - 8), CInt(script.Energy(42, 12) / 200 * (script.FieldSideLength - 2)), 3)
            ' The ammo bar sits one empty row below the energy bar and scales 0..8 onto the same
            ' width. With side 32, Ammo 3 gives 3 / 8 * 30 = 11.25, which CInt rounds to 11.
            Dim e3 As New Rectangle(1, (script.FieldSideLength - 4), CInt(script.Ammo(42, 12) / 8 * (script.FieldSideLength - 2)), 3)
            ' Maroon has to be filled before lime so the energy bar covers the track, leaving the
            ' uncovered maroon as the shortfall from 200.
            e.Graphics.FillRectangle(Brushes.Maroon, e1)
            e.Graphics.FillRectangle(Brushes.Lime, e2)
            ' No track is drawn under the ammo bar, so an Ammo of 0 gives a zero-width fill and
            ' that row shows nothing new.
            e.Graphics.FillRectangle(Brushes.Yellow, e3)
        End If
    End Sub

    ''' <summary>
    ''' Paints cell (42,13), the next column along row 42. Only the index pair differs from the
    ''' handler above, so any change to the bar layout must be copied into every handler.
    ''' </summary>
    Private Sub PictureBoxField1274_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1274.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(42, 13)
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

            ' The bar height is fixed at 3 pixels whatever the cell size, while the vertical
            ' position follows FieldSideLength, so the bars stay pinned to the bottom when cells
            ' are resized.
            Dim e1 As New Rectangle(1, (script.FieldSideLength - 8), (script.FieldSideLength - 2), 3)
            ' CInt rounds halves to even. With side 32, Energy 50 gives 7.5 and is drawn as 8,
            ' while Energy 150 gives 22.5 and is drawn as 22.
            Dim e2 As New Rectangle(1, (script.FieldSideLength - 8), CInt(script.Energy(42, 13) / 200 * (script.FieldSideLength - 2)), 3)
            Dim e3 As New Rectangle(1, (script.FieldSideLength - 4), CInt(script.Ammo(42, 13) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, e1)
            e.Graphics.FillRectangle(Brushes.Lime, e2)
            e.Graphics.FillRectangle(Brushes.Yellow, e3)
        End If
    End Sub

    ''' <summary>
    ''' Paints cell (42,14). FieldState, Energy and Ammo are all read with the same index pair, so
    ''' all three must be changed together if the cell changes.
    ''' </summary>
    Private Sub PictureBoxField1275_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1275.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(42, 14)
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

            Dim e1 As New Rectangle(1, (script.FieldSideLength - 8), (script.FieldSideLength - 2), 3)
            ' The full track width is reached at exactly Energy 200, since 200 / 200 * (side - 2)
            ' = side - 2.
            Dim e2 As New Rectangle(1, (script.FieldSideLength - 8), CInt(script.Energy(42, 14) / 200 * (script.FieldSideLength - 2)), 3)
            Dim e3 As New Rectangle(1, (script.FieldSideLength - 4), CInt(script.Ammo(42, 14) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, e1)
            e.Graphics.FillRectangle(Brushes.Lime, e2)
            e.Graphics.FillRectangle(Brushes.Yellow, e3)
        End If
    End Sub

    ''' <summary>
    ''' Paints cell (42,15). Paint fires only when Windows Forms repaints the control, so a change
    ''' to Energy or Ammo appears only after this PictureBox is invalidated.
    ''' </summary>
    Private Sub PictureBoxField1276_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1276.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(42, 15)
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

            Dim e1 As New Rectangle(1, (script.FieldSideLength - 8), (script.FieldSideLength - 2), 3)
            Dim e2 As New Rectangle(1, (script.FieldSideLength - 8), CInt(script.Energy(42, 15) / 200 * (script.FieldSideLength - 2)), 3)
            ' With side 24, Ammo 5 gives 5 / 8 * 22 = 13.75, which is drawn as 14 pixels.
            Dim e3 As New Rectangle(1, (script.FieldSideLength - 4), CInt(script.Ammo(42, 15) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, e1)
            e.Graphics.FillRectangle(Brushes.Lime, e2)
            e.Graphics.FillRectangle(Brushes.Yellow, e3)
        End If
    End Sub

    ''' <summary>
    ''' Paints cell (42,16). All drawing goes through e.Graphics, which belongs to this paint pass
    ''' and is not kept afterwards.
    ''' </summary>
    Private Sub PictureBoxField1277_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1277.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(42, 16)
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

            Dim e1 As New Rectangle(1, (script.FieldSideLength - 8), (script.FieldSideLength - 2), 3)
            ' With side 40 the track is 38 wide, so Energy 37 gives 37 / 200 * 38 = 7.03, which is
            ' drawn as 7 pixels.
            Dim e2 As New Rectangle(1, (script.FieldSideLength - 8), CInt(script.Energy(42, 16) / 200 * (script.FieldSideLength - 2)), 3)
            Dim e3 As New Rectangle(1, (script.FieldSideLength - 4), CInt(script.Ammo(42, 16) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, e1)
            e.Graphics.FillRectangle(Brushes.Lime, e2)
            e.Graphics.FillRectangle(Brushes.Yellow, e3)
        End If
    End Sub

    ''' <summary>
    ''' Paints cell (42,17). The brushes come from the stock Brushes class and are not created here,
    ''' so nothing needs disposing after the fills.
    ''' </summary>
    Private Sub PictureBoxField1278_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1278.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(42, 17)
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

            Dim e1 As New Rectangle(1, (script.FieldSideLength - 8), (script.FieldSideLength - 2), 3)
            Dim e2 As New Rectangle(1, (script.FieldSideLength - 8), CInt(script.Energy(42, 17) / 200 * (script.FieldSideLength - 2)), 3)
            Dim e3 As New Rectangle(1, (script.FieldSideLength - 4), CInt(script.Ammo(42, 17) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, e1)
            e.Graphics.FillRectangle(Brushes.Lime, e2)
            e.Graphics.FillRectangle(Brushes.Yellow, e3)
        End If
    End Sub

    ''' <summary>
    ''' Paints cell (42,18). The state check runs before any rectangle is built, so Energy and Ammo
    ''' are never read for a cell in an unlisted state.
    ''' </summary>
    Private Sub PictureBoxField1279_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1279.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(42, 18)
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

            Dim e1 As New Rectangle(1, (script.FieldSideLength - 8), (script.FieldSideLength - 2), 3)
            Dim e2 As New Rectangle(1, (script.FieldSideLength - 8), CInt(script.Energy(42, 18) / 200 * (script.FieldSideLength - 2)), 3)
            ' The ammo rows run from side - 4 to side - 2, which leaves the bottom pixel row of
            ' the cell untouched.
            Dim e3 As New Rectangle(1, (script.FieldSideLength - 4), CInt(script.Ammo(42, 18) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, e1)
            e.Graphics.FillRectangle(Brushes.Lime, e2)
            e.Graphics.FillRectangle(Brushes.Yellow, e3)
        End If
    End Sub

    ''' <summary>
    ''' Paints cell (42,19). The conversion happens after scaling, so only the final pixel width is
    ''' rounded, never the ratio.
    ''' </summary>
    Private Sub PictureBoxField1280_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1280.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(42, 19)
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

            ' Rows side - 8 to side - 6 hold the energy bar, row side - 5 is a one-pixel gap, and
            ' rows side - 4 to side - 2 hold the ammo bar.
            Dim e1 As New Rectangle(1, (script.FieldSideLength - 8), (script.FieldSideLength - 2), 3)
            Dim e2 As New Rectangle(1, (script.FieldSideLength - 8), CInt(script.Energy(42, 19) / 200 * (script.FieldSideLength - 2)), 3)
            Dim e3 As New Rectangle(1, (script.FieldSideLength - 4), CInt(script.Ammo(42, 19) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, e1)
            e.Graphics.FillRectangle(Brushes.Lime, e2)
            e.Graphics.FillRectangle(Brushes.Yellow, e3)
        End If
    End Sub

    ''' <summary>
    ''' Paints cell (42,20). The sender argument is not used, because the Handles clause ties this
    ''' handler to one control and the cell is fixed in the code.
    ''' </summary>
    Private Sub PictureBoxField1281_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1281.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(42, 20)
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

            Dim e1 As New Rectangle(1, (script.FieldSideLength - 8), (script.FieldSideLength - 2), 3)
            Dim e2 As New Rectangle(1, (script.FieldSideLength - 8), CInt(script.Energy(42, 20) / 200 * (script.FieldSideLength - 2)), 3)
            ' With side 32, Ammo 1 gives 1 / 8 * 30 = 3.75, which is drawn as 4 pixels.
            Dim e3 As New Rectangle(1, (script.FieldSideLength - 4), CInt(script.Ammo(42, 20) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, e1)
            e.Graphics.FillRectangle(Brushes.Lime, e2)
            e.Graphics.FillRectangle(Brushes.Yellow, e3)
        End If
    End Sub

    ''' <summary>
    ''' Paints cell (42,21). Exit Sub inside the Select leaves the whole handler, not just the
    ''' Select, so no partial set of bars is ever drawn.
    ''' </summary>
    Private Sub PictureBoxField1282_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1282.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(42, 21)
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

            Dim e1 As New Rectangle(1, (script.FieldSideLength - 8), (script.FieldSideLength - 2), 3)
            ' With side 32, Energy 200 fills the whole 30-pixel track, so no maroon shows.
            Dim e2 As New Rectangle(1, (script.FieldSideLength - 8), CInt(script.Energy(42, 21) / 200 * (script.FieldSideLength - 2)), 3)
            Dim e3 As New Rectangle(1, (script.FieldSideLength - 4), CInt(script.Ammo(42, 21) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, e1)
            e.Graphics.FillRectangle(Brushes.Lime, e2)
            e.Graphics.FillRectangle(Brushes.Yellow, e3)
        End If
    End Sub

    ''' <summary>
    ''' Paints cell (42,22). Turning MiniUnitInfoOn off hides the bars on this cell at its next
    ''' repaint without touching any other state.
    ''' </summary>
    Private Sub PictureBoxField1283_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1283.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(42, 22)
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

            Dim e1 As New Rectangle(1, (script.FieldSideLength - 8), (script.FieldSideLength - 2), 3)
            Dim e2 As New Rectangle(1, (script.FieldSideLength - 8), CInt(script.Energy(42, 22) / 200 * (script.FieldSideLength - 2)), 3)
            ' With side 32, Ammo 4 gives 4 / 8 * 30 = 15, which is exactly half the track.
            Dim e3 As New Rectangle(1, (script.FieldSideLength - 4), CInt(script.Ammo(42, 22) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, e1)
            e.Graphics.FillRectangle(Brushes.Lime, e2)
            e.Graphics.FillRectangle(Brushes.Yellow, e3)
        End If
    End Sub

    ''' <summary>
    ''' Paints cell (42,23). e1, e2 and e3 are local Rectangle values built fresh on every paint, so
    ''' a new FieldSideLength takes effect on the next repaint.
    ''' </summary>
    Private Sub PictureBoxField1284_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1284.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(42, 23)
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

            Dim e1 As New Rectangle(1, (script.FieldSideLength - 8), (script.FieldSideLength - 2), 3)
            ' With side 48 the track is 46 wide, so Energy 120 gives 120 / 200 * 46 = 27.6, which
            ' is drawn as 28.
            Dim e2 As New Rectangle(1, (script.FieldSideLength - 8), CInt(script.Energy(42, 23) / 200 * (script.FieldSideLength - 2)), 3)
            Dim e3 As New Rectangle(1, (script.FieldSideLength - 4), CInt(script.Ammo(42, 23) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, e1)
            e.Graphics.FillRectangle(Brushes.Lime, e2)
            e.Graphics.FillRectangle(Brushes.Yellow, e3)
        End If
    End Sub

    ''' <summary>
    ''' Paints cell (42,24). The yellow bar is filled last, but it shares no pixels with the other
    ''' two, so its place in the order does not change the result.
    ''' </summary>
    Private Sub PictureBoxField1285_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1285.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(42, 24)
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

            Dim e1 As New Rectangle(1, (script.FieldSideLength - 8), (script.FieldSideLength - 2), 3)
            Dim e2 As New Rectangle(1, (script.FieldSideLength - 8), CInt(script.Energy(42, 24) / 200 * (script.FieldSideLength - 2)), 3)
            Dim e3 As New Rectangle(1, (script.FieldSideLength - 4), CInt(script.Ammo(42, 24) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, e1)
            e.Graphics.FillRectangle(Brushes.Lime, e2)
            e.Graphics.FillRectangle(Brushes.Yellow, e3)
        End If
    End Sub

    ''' <summary>
    ''' Paints cell (42,25). Both bars start at x = 1 and grow to the right from the same edge, so
    ''' their lengths line up for direct comparison.
    ''' </summary>
    Private Sub PictureBoxField1286_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1286.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(42, 25)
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

            Dim e1 As New Rectangle(1, (script.FieldSideLength - 8), (script.FieldSideLength - 2), 3)
            Dim e2 As New Rectangle(1, (script.FieldSideLength - 8), CInt(script.Energy(42, 25) / 200 * (script.FieldSideLength - 2)), 3)
            ' With side 32, Ammo 7 gives 7 / 8 * 30 = 26.25, which is drawn as 26.
            Dim e3 As New Rectangle(1, (script.FieldSideLength - 4), CInt(script.Ammo(42, 25) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, e1)
            e.Graphics.FillRectangle(Brushes.Lime, e2)
            e.Graphics.FillRectangle(Brushes.Yellow, e3)
        End If
    End Sub

    ''' <summary>
    ''' Paints cell (42,26). Its state check lists the same codes as every other handler here, so
    ''' adding a code means editing each Select.
    ''' </summary>
    Private Sub PictureBoxField1287_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1287.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(42, 26)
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

            Dim e1 As New Rectangle(1, (script.FieldSideLength - 8), (script.FieldSideLength - 2), 3)
            ' With side 32, Energy 10 gives 10 / 200 * 30 = 1.5, and rounding to even makes it 2.
            Dim e2 As New Rectangle(1, (script.FieldSideLength - 8), CInt(script.Energy(42, 26) / 200 * (script.FieldSideLength - 2)), 3)
            Dim e3 As New Rectangle(1, (script.FieldSideLength - 4), CInt(script.Ammo(42, 26) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, e1)
            e.Graphics.FillRectangle(Brushes.Lime, e2)
            e.Graphics.FillRectangle(Brushes.Yellow, e3)
        End If
    End Sub

    ''' <summary>
    ''' Paints cell (42,27). Energy is scaled as a fraction of 200 and Ammo as a fraction of 8, and
    ''' both divisors are written out literally in each handler.
    ''' </summary>
    Private Sub PictureBoxField1288_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1288.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(42, 27)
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

            Dim e1 As New Rectangle(1, (script.FieldSideLength - 8), (script.FieldSideLength - 2), 3)
            Dim e2 As New Rectangle(1, (script.FieldSideLength - 8), CInt(script.Energy(42, 27) / 200 * (script.FieldSideLength - 2)), 3)
            ' With side 20 the track is 18 wide, so Ammo 2 gives 2 / 8 * 18 = 4.5, and rounding to
            ' even makes it 4.
            Dim e3 As New Rectangle(1, (script.FieldSideLength - 4), CInt(script.Ammo(42, 27) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, e1)
            e.Graphics.FillRectangle(Brushes.Lime, e2)
            e.Graphics.FillRectangle(Brushes.Yellow, e3)
        End If
    End Sub

    ''' <summary>
    ''' Paints cell (42,28), the second-to-last column index of row 42.
    ''' </summary>
    Private Sub PictureBoxField1289_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1289.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(42, 28)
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

            Dim e1 As New Rectangle(1, (script.FieldSideLength - 8), (script.FieldSideLength - 2), 3)
            Dim e2 As New Rectangle(1, (script.FieldSideLength - 8), CInt(script.Energy(42, 28) / 200 * (script.FieldSideLength - 2)), 3)
            Dim e3 As New Rectangle(1, (script.FieldSideLength - 4), CInt(script.Ammo(42, 28) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, e1)
            e.Graphics.FillRectangle(Brushes.Lime, e2)
            e.Graphics.FillRectangle(Brushes.Yellow, e3)
        End If
    End Sub

    ''' <summary>
    ''' Paints cell (42,29), the last column index of row 42 under the 30-per-row numbering. The
    ''' next control, 1291, rolls over to (43,0).
    ''' </summary>
    Private Sub PictureBoxField1290_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1290.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(42, 29)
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

            Dim e1 As New Rectangle(1, (script.FieldSideLength - 8), (script.FieldSideLength - 2), 3)
            Dim e2 As New Rectangle(1, (script.FieldSideLength - 8), CInt(script.Energy(42, 29) / 200 * (script.FieldSideLength - 2)), 3)
            Dim e3 As New Rectangle(1, (script.FieldSideLength - 4), CInt(script.Ammo(42, 29) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, e1)
            e.Graphics.FillRectangle(Brushes.Lime, e2)
            e.Graphics.FillRectangle(Brushes.Yellow, e3)
        End If
    End Sub

    ''' <summary>
    ''' Paints cell (43,0), the first cell of row 43, since 43 * 30 + 0 + 1 = 1291.
    ''' </summary>
    Private Sub PictureBoxField1291_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1291.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(43, 0)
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

            ' With side 16 the track spans x 1..14 on rows 8..10, and the ammo bar uses rows
            ' 12..14.
            Dim e1 As New Rectangle(1, (script.FieldSideLength - 8), (script.FieldSideLength - 2), 3)
            Dim e2 As New Rectangle(1, (script.FieldSideLength - 8), CInt(script.Energy(43, 0) / 200 * (script.FieldSideLength - 2)), 3)
            Dim e3 As New Rectangle(1, (script.FieldSideLength - 4), CInt(script.Ammo(43, 0) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, e1)
            e.Graphics.FillRectangle(Brushes.Lime, e2)
            e.Graphics.FillRectangle(Brushes.Yellow, e3)
        End If
    End Sub

    ''' <summary>
    ''' Paints cell (43,1). From here on the first index is 43 and the second counts up again from
    ''' 0.
    ''' </summary>
    Private Sub PictureBoxField1292_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1292.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(43, 1)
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

            Dim e1 As New Rectangle(1, (script.FieldSideLength - 8), (script.FieldSideLength - 2), 3)
            ' With side 16, Energy 75 gives 75 / 200 * 14 = 5.25, which is drawn as 5.
            Dim e2 As New Rectangle(1, (script.FieldSideLength - 8), CInt(script.Energy(43, 1) / 200 * (script.FieldSideLength - 2)), 3)
            Dim e3 As New Rectangle(1, (script.FieldSideLength - 4), CInt(script.Ammo(43, 1) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, e1)
            e.Graphics.FillRectangle(Brushes.Lime, e2)
            e.Graphics.FillRectangle(Brushes.Yellow, e3)
        End If
    End Sub

    ''' <summary>
    ''' Paints cell (43,2). Once a listed code matches, control goes straight on to building the
    ''' rectangles.
    ''' </summary>
    Private Sub PictureBoxField1293_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1293.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(43, 2)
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

            Dim e1 As New Rectangle(1, (script.FieldSideLength - 8), (script.FieldSideLength - 2), 3)
            Dim e2 As New Rectangle(1, (script.FieldSideLength - 8), CInt(script.Energy(43, 2) / 200 * (script.FieldSideLength - 2)), 3)
            ' With side 16, Ammo 6 gives 6 / 8 * 14 = 10.5, and rounding to even makes it 10.
            Dim e3 As New Rectangle(1, (script.FieldSideLength - 4), CInt(script.Ammo(43, 2) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, e1)
            e.Graphics.FillRectangle(Brushes.Lime, e2)
            e.Graphics.FillRectangle(Brushes.Yellow, e3)
        End If
    End Sub

    ''' <summary>
    ''' Paints cell (43,3), the last cell covered here. Like the others, it draws nothing unless
    ''' both the switch and the state check pass.
    ''' </summary>
    Private Sub PictureBoxField1294_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1294.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(43, 3)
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

            Dim e1 As New Rectangle(1, (script.FieldSideLength - 8), (script.FieldSideLength - 2), 3)
            Dim e2 As New Rectangle(1, (script.FieldSideLength - 8), CInt(script.Energy(43, 3) / 200 * (script.FieldSideLength - 2)), 3)
            ' With side 32, Ammo 8 gives exactly 30 pixels, the full track width.
            Dim e3 As New Rectangle(1, (script.FieldSideLength - 4), CInt(script.Ammo(43, 3) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, e1)
            e.Graphics.FillRectangle(Brushes.Lime, e2)
            e.Graphics.FillRectangle(Brushes.Yellow, e3)
        End If
    End Sub
End Class
