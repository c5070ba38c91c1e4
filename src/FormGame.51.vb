' Draws small status bars over a run of board cells, one Paint handler per PictureBox, covering
' boxes 569 to 590, which map to cells (18, 28) through (19, 19). Each handler is tied to its box
' only through its Handles clause. Each one reads a fixed cell index into the shared script
' object's FieldState, Energy and Ammo arrays, plus script.FieldSideLength for the bar geometry.
' Windows Forms calls a handler whenever its box repaints, after the box's own image. The handlers
' only read script state, so they may run in any order. Every handler here follows the same flag
' check, code filter, rectangle math and fill order.
Partial Public Class FormGame


    ''' <summary>
    ''' Paint is raised after the PictureBox has drawn its own image, so these bars land on top of
    ''' the cell picture. Values are read on every paint and nothing is cached, so a changed unit
    ''' shows only after this box repaints. Box 569 reads cell (18, 28), following box number = row
    ''' * 30 + column + 1.
    ''' </summary>
    Private Sub PictureBoxField569_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField569.Paint
        ' When MiniUnitInfoOn is False, the handler returns without touching e.Graphics, so the
        ' box shows only the image the PictureBox painted. The flag is not watched, so switching
        ' it takes effect on a box only when that box is next repainted.
        If script.MiniUnitInfoOn Then
            ' Only these FieldState codes get bars. Any other code, or MiniUnitInfoOn being off,
            ' leaves the cell as drawn. The same index must be used for FieldState, Energy and
            ' Ammo, or the bars would show another cell's values.
            Select Case script.FieldState(18, 28)
                ' No Case Else follows, so codes 0, 3, 6, 9, 12 to 15 and anything from 20 up fall
                ' through and draw nothing. Energy and Ammo are read only after a listed code
                ' matches, so those arrays are never read here for cells with other codes.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' Rectangle is a structure, so these two start as empty rectangles and hold
                    ' real geometry only after the assignments below. Every rectangle is built
                    ' from FieldSideLength, not from the box's Width or Height. A box sized
                    ' differently from FieldSideLength therefore gets bars that do not line up
                    ' with its edges.
                    Dim ammoRect, energyRect As Rectangle
                    ' The backing bar starts at x = 1 and is FieldSideLength - 2 wide, leaving a
                    ' one pixel margin on each side. It covers the same three rows as the energy
                    ' bar, so the unfilled part of the energy bar shows maroon.
                    Dim backRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The "/" operator divides as Double, so fractions are kept until CInt rounds
                    ' to the nearest integer, with halves going to the even neighbour. Energy is
                    ' scaled against 200. With FieldSideLength 40, an energy of 100 gives 100 /
                    ' 200 * 38 = 19 pixels, which is half the backing bar.
                    energyRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 28) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo is scaled against 8, so an ammo of 8 fills the full inner width. With
                    ' FieldSideLength 40, an ammo of 3 gives 3 / 8 * 38 = 14.25, which CInt rounds
                    ' to 14 pixels. This bar sits at FieldSideLength - 4, one blank row below the
                    ' energy bar, and has no maroon backing behind it.
                    ammoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 28) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Maroon must be filled before lime, because painting in the other order would
                    ' hide the energy bar under the backing.
                    e.Graphics.FillRectangle(Brushes.Maroon, backRect)
                    ' The energy rows (FieldSideLength - 8 to - 6) and the ammo rows (- 4 to - 2)
                    ' do not overlap, so the yellow fill hides nothing. With FieldSideLength 40,
                    ' energy covers rows 32 to 34, row 35 stays blank, ammo covers rows 36 to 38,
                    ' and row 39 is left free.
                    e.Graphics.FillRectangle(Brushes.Lime, energyRect)
                    ' Brushes members are shared stock brushes, so none are created or disposed
                    ' here.
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 570 reads cell (18, 29), since 570 = 18 * 30 + 29 + 1. Apart from the indices, the body
    ''' matches PictureBoxField569_Paint.
    ''' </summary>
    Private Sub PictureBoxField570_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField570.Paint
        ' The method name means nothing to Windows Forms. Only the Handles
        ' PictureBoxField570.Paint clause connects this code to the box, so renaming the method is
        ' harmless, while changing that clause moves these bars to another box.
        If script.MiniUnitInfoOn Then
            ' Column 29 is the last of the 30 columns per row in the box number formula, so this
            ' is the final cell of row 18, and the next box wraps to row 19.
            Select Case script.FieldState(18, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim ammoRect, energyRect As Rectangle
                    Dim backRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' CInt's round-half-to-even matters at exact halves. With FieldSideLength 40
                    ' and energy 150, 150 / 200 * 38 = 28.5, which becomes 28 rather than 29.
                    ' Energy 200 gives exactly 38, so the lime bar then covers the whole maroon
                    ' backing.
                    energyRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(18, 29) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With FieldSideLength 40 and ammo 5, 5 / 8 * 38 = 23.75, which CInt rounds up
                    ' to a 24 pixel yellow bar.
                    ammoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(18, 29) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRect)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 571 wraps to the next row: 571 - 1 = 570 = 19 * 30 + 0, which gives cell (19, 0).
    ''' </summary>
    Private Sub PictureBoxField571_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField571.Paint
        ' Starting a new row changes nothing in the drawing. Only the indices passed to
        ' FieldState, Energy and Ammo move to (19, 0).
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(19, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim ammoRect, energyRect As Rectangle
                    Dim backRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Halves go to the even integer in both directions. Energy 50 with
                    ' FieldSideLength 40 gives 50 / 200 * 38 = 9.5, which CInt rounds up to 10,
                    ' while 28.5 rounds down to 28.
                    energyRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 0) / 200 * (script.FieldSideLength - 2)), 3)
                    ' The first column of row 19 still uses FieldSideLength for its geometry. Bar
                    ' placement does not depend on where the cell sits on the board.
                    ammoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 0) / 8 * (script.FieldSideLength - 2)), 3)
                    ' The backing is filled whatever the energy is. An energy of 0 gives a
                    ' zero-width lime rectangle, so the whole strip shows maroon.
                    e.Graphics.FillRectangle(Brushes.Maroon, backRect)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRect)
                    ' With ammo 0 the yellow rectangle has zero width. Nothing is painted behind
                    ' the ammo rows, so they show the cell image unchanged.
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 572 reads cell (19, 1). Drawing follows PictureBoxField569_Paint.
    ''' </summary>
    Private Sub PictureBoxField572_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField572.Paint
        ' Box 572 follows from 19 * 30 + 1 + 1. The flag is checked before FieldState, so with
        ' bars off none of the arrays are read at all.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(19, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim ammoRect, energyRect As Rectangle
                    ' The geometry scales with FieldSideLength. With 30, the backing is New
                    ' Rectangle(1, 22, 28, 3), covering rows 22 to 24 and columns 1 to 28, which
                    ' leaves columns 0 and 29 of the box uncovered.
                    Dim backRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' At FieldSideLength 30, an energy of 100 gives 100 / 200 * 28 = 14 pixels,
                    ' again half of the 28 pixel backing. The half-way mark therefore does not
                    ' depend on cell size.
                    energyRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 1) / 200 * (script.FieldSideLength - 2)), 3)
                    ' At FieldSideLength 30, an ammo of 3 gives 3 / 8 * 28 = 10.5, which CInt
                    ' rounds to the even 10. At FieldSideLength 40 the same ammo gave 14.25 and
                    ' then 14.
                    ammoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 1) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRect)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 573 reads cell (19, 2). Drawing follows PictureBoxField569_Paint.
    ''' </summary>
    Private Sub PictureBoxField573_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField573.Paint
        ' These handlers only read script members and write nothing back. Painting one box
        ' therefore cannot change what another box, or the code that fills these arrays, sees.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(19, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim ammoRect, energyRect As Rectangle
                    Dim backRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    energyRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 2) / 200 * (script.FieldSideLength - 2)), 3)
                    ammoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 2) / 8 * (script.FieldSideLength - 2)), 3)
                    ' e.Graphics draws in the box's own client coordinates, so x = 1 is one pixel
                    ' in from this box's left edge, wherever the box sits on the form.
                    e.Graphics.FillRectangle(Brushes.Maroon, backRect)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRect)
                    ' e.Graphics belongs to the Paint event and is not disposed here. It is used
                    ' only inside the handler and not kept for later.
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 574 reads cell (19, 3). Drawing follows PictureBoxField569_Paint.
    ''' </summary>
    Private Sub PictureBoxField574_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField574.Paint
        ' The handler ignores e.ClipRectangle and sender. All three bars are recomputed and filled
        ' on every paint, and the cell is chosen by the fixed indices (19, 3), not by which
        ' control raised the event.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(19, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim ammoRect, energyRect As Rectangle
                    Dim backRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 199 at FieldSideLength 40 gives 199 / 200 * 38 = 37.81, which rounds
                    ' to 38. A bar can therefore look full slightly before energy reaches 200.
                    energyRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 3) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Each ammo step adds 38 / 8 = 4.75 pixels at FieldSideLength 40. After
                    ' rounding, ammo 1 to 8 gives widths of 5, 10, 14, 19, 24, 28, 33 and 38.
                    ammoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 3) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRect)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 575 reads cell (19, 4). Drawing follows PictureBoxField569_Paint.
    ''' </summary>
    Private Sub PictureBoxField575_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField575.Paint
        ' (19, 4) is box 575 by the same formula: 575 - 1 = 574 = 19 * 30 + 4.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(19, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim ammoRect, energyRect As Rectangle
                    Dim backRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 1 or 2 at FieldSideLength 40 gives 0.19 or 0.38, which round to 0, so
                    ' the lowest energies show no lime at all. The first visible pixel appears at
                    ' energy 3, which gives 0.57 and rounds to 1.
                    energyRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 4) / 200 * (script.FieldSideLength - 2)), 3)
                    ammoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 4) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRect)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 576 reads cell (19, 5). Drawing follows PictureBoxField569_Paint.
    ''' </summary>
    Private Sub PictureBoxField576_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField576.Paint
        ' From box 571 onward the row index stays 19 and only the column moves, one per box, so
        ' box 576 reads column 5.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(19, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim ammoRect, energyRect As Rectangle
                    Dim backRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    energyRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 5) / 200 * (script.FieldSideLength - 2)), 3)
                    ammoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 5) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRect)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 577 reads cell (19, 6). Drawing follows PictureBoxField569_Paint.
    ''' </summary>
    Private Sub PictureBoxField577_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField577.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(19, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim ammoRect, energyRect As Rectangle
                    Dim backRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The width is the only part of the energy rectangle that depends on the cell.
                    ' Its x, y and height stay 1, FieldSideLength - 8 and 3 for every cell.
                    energyRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 6) / 200 * (script.FieldSideLength - 2)), 3)
                    ammoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 6) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRect)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 578 reads cell (19, 7). Drawing follows PictureBoxField569_Paint.
    ''' </summary>
    Private Sub PictureBoxField578_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField578.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(19, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim ammoRect, energyRect As Rectangle
                    Dim backRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    energyRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 7) / 200 * (script.FieldSideLength - 2)), 3)
                    ' The ammo bar's last filled row is FieldSideLength - 4 + 3 - 1 =
                    ' FieldSideLength - 2, so the bottom pixel row of the box is never covered by
                    ' either bar.
                    ammoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 7) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRect)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 579 reads cell (19, 8). Drawing follows PictureBoxField569_Paint.
    ''' </summary>
    Private Sub PictureBoxField579_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField579.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(19, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim ammoRect, energyRect As Rectangle
                    ' The maroon width is FieldSideLength - 2 and the lime width uses the same
                    ' factor, so before rounding the ratio of lime to maroon equals Energy / 200.
                    Dim backRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    energyRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 8) / 200 * (script.FieldSideLength - 2)), 3)
                    ammoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 8) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRect)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 580 reads cell (19, 9). Drawing follows PictureBoxField569_Paint.
    ''' </summary>
    Private Sub PictureBoxField580_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField580.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(19, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim ammoRect, energyRect As Rectangle
                    Dim backRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' At FieldSideLength 40, one pixel of the energy bar stands for about 200 / 38
                    ' = 5.3 energy. A change of a few points can therefore leave the bar's width
                    ' unchanged.
                    energyRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 9) / 200 * (script.FieldSideLength - 2)), 3)
                    ammoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 9) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRect)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 581 reads cell (19, 10). Drawing follows PictureBoxField569_Paint.
    ''' </summary>
    Private Sub PictureBoxField581_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField581.Paint
        If script.MiniUnitInfoOn Then
            ' Box 581 reads (19, 10), since 19 * 30 + 10 + 1 = 581.
            Select Case script.FieldState(19, 10)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim ammoRect, energyRect As Rectangle
                    Dim backRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    energyRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 10) / 200 * (script.FieldSideLength - 2)), 3)
                    ammoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 10) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRect)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 582 reads cell (19, 11). Drawing follows PictureBoxField569_Paint.
    ''' </summary>
    Private Sub PictureBoxField582_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField582.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(19, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim ammoRect, energyRect As Rectangle
                    Dim backRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    energyRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 11) / 200 * (script.FieldSideLength - 2)), 3)
                    ammoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 11) / 8 * (script.FieldSideLength - 2)), 3)
                    ' The bars are not kept between paints, so each paint must fill all three
                    ' again over the freshly drawn image.
                    e.Graphics.FillRectangle(Brushes.Maroon, backRect)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 583 reads cell (19, 12). Drawing follows PictureBoxField569_Paint.
    ''' </summary>
    Private Sub PictureBoxField583_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField583.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(19, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim ammoRect, energyRect As Rectangle
                    Dim backRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    energyRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 12) / 200 * (script.FieldSideLength - 2)), 3)
                    ammoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 12) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRect)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 584 reads cell (19, 13). Drawing follows PictureBoxField569_Paint.
    ''' </summary>
    Private Sub PictureBoxField584_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField584.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(19, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim ammoRect, energyRect As Rectangle
                    Dim backRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    energyRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 13) / 200 * (script.FieldSideLength - 2)), 3)
                    ammoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 13) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRect)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 585 reads cell (19, 14). Drawing follows PictureBoxField569_Paint.
    ''' </summary>
    Private Sub PictureBoxField585_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField585.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(19, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim ammoRect, energyRect As Rectangle
                    Dim backRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    energyRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 14) / 200 * (script.FieldSideLength - 2)), 3)
                    ammoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 14) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRect)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 586 reads cell (19, 15). Drawing follows PictureBoxField569_Paint.
    ''' </summary>
    Private Sub PictureBoxField586_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField586.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(19, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim ammoRect, energyRect As Rectangle
                    Dim backRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    energyRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 15) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo is scaled against 8 and energy against 200, so equal fractions give
                    ' equal widths. Ammo 4 and energy 100 each give 19 pixels at FieldSideLength
                    ' 40.
                    ammoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 15) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRect)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 587 reads cell (19, 16). Drawing follows PictureBoxField569_Paint.
    ''' </summary>
    Private Sub PictureBoxField587_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField587.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(19, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim ammoRect, energyRect As Rectangle
                    Dim backRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    energyRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 16) / 200 * (script.FieldSideLength - 2)), 3)
                    ammoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 16) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRect)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 588 reads cell (19, 17). Drawing follows PictureBoxField569_Paint.
    ''' </summary>
    Private Sub PictureBoxField588_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField588.Paint
        If script.MiniUnitInfoOn Then
            ' The code list is repeated in every handler. Changing which FieldState codes get bars
            ' means editing each copy, or boxes will disagree.
            Select Case script.FieldState(19, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim ammoRect, energyRect As Rectangle
                    Dim backRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    energyRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 17) / 200 * (script.FieldSideLength - 2)), 3)
                    ammoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 17) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRect)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 589 reads cell (19, 18). Drawing follows PictureBoxField569_Paint.
    ''' </summary>
    Private Sub PictureBoxField589_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField589.Paint
        If script.MiniUnitInfoOn Then
            ' Box 589 reads (19, 18), since 19 * 30 + 18 + 1 = 589.
            Select Case script.FieldState(19, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim ammoRect, energyRect As Rectangle
                    Dim backRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    energyRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 18) / 200 * (script.FieldSideLength - 2)), 3)
                    ammoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 18) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRect)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRect)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 590 reads cell (19, 19), since 590 = 19 * 30 + 19 + 1. Drawing follows
    ''' PictureBoxField569_Paint.
    ''' </summary>
    Private Sub PictureBoxField590_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField590.Paint
        ' Row 19 stops at column 19 in these handlers, so box 590 is the last one here. Its flag
        ' check, code list and geometry match every handler above it.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(19, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim ammoRect, energyRect As Rectangle
                    Dim backRect As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    energyRect = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(19, 19) / 200 * (script.FieldSideLength - 2)), 3)
                    ammoRect = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(19, 19) / 8 * (script.FieldSideLength - 2)), 3)
                    ' The three fills run in the same maroon, lime, yellow order as in every other
                    ' handler, so all boxes draw equal values alike.
                    e.Graphics.FillRectangle(Brushes.Maroon, backRect)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRect)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRect)
            End Select
        End If
    End Sub
End Class
