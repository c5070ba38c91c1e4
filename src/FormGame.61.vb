' Draws an optional overlay of small status bars on the picture boxes for grid row 26, columns 8
' through 29, with one Paint handler per box. The column a handler reads is its box number minus
' 781, so PictureBoxField789 reads column 8 and PictureBoxField810 reads column 29. Each handler
' reads the shared arrays FieldState, Energy and Ammo at its own fixed cell. It draws only when
' the MiniUnitInfoOn flag is set and the cell's state is one of twelve accepted codes. When both
' hold, it paints a maroon track with a lime energy bar over it and a yellow ammo bar below, all
' sized from FieldSideLength.
Option Strict On

Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

#Region "Field"

    ''' <summary>
    ''' Paints the status bars for grid cell (26, 8) on PictureBoxField789. The cell is fixed in
    ''' code, so sender is not used.
    ''' </summary>
    Private Sub PictureBoxField789_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField789.Paint
        ' When MiniUnitInfoOn is False, execution skips the whole block and reaches the end
        ' without drawing. The box then shows only its normal content, and FieldState is not even
        ' read.
        If MiniUnitInfoOn Then
            ' Each listed Case has an empty body, so a matching state just leaves the Select and
            ' carries on to the drawing code. Only Case Else does anything: it jumps past the
            ' drawing.
            Select Case FieldState(26, 8)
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
                ' Every state outside 1, 2, 4, 5, 7, 8, 10, 11 and 16 to 19 lands here. For
                ' example, 0, 3, 6, 9 and 12 to 15 all leave the cell without bars.
                Case Else
                    GoTo SkipDrawing
            End Select

            ' In Visual Basic this Dim gives all three names the type Rectangle. Rectangle is a
            ' structure, so nothing needs releasing after the paint.
            Dim energyBar, energyEmptyBar, ammoBar As Rectangle
            energyEmptyBar = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' Width scales linearly from 0 at Energy 0 to the full track at Energy 200. With
            ' FieldSideLength 34 the track is 32 px, so Energy 100 gives 100 / 200 * 32 = 16 px.
            energyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(26, 8) / 200 * (FieldSideLength - 2)), 3)
            ammoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(26, 8) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, energyEmptyBar)
            e.Graphics.FillRectangle(Brushes.Lime, energyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, ammoBar)

        End If
' Labels are scoped to their own procedure, which is why every handler can reuse the name
' SkipDrawing. The GoTo only ever reaches the label in the same method.
SkipDrawing:
    End Sub

    ''' <summary>
    ''' Draws the same overlay for cell (26, 9) on PictureBoxField790. The values are read at paint
    ''' time, so a change to Energy or Ammo appears only after the box repaints.
    ''' </summary>
    Private Sub PictureBoxField790_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField790.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(26, 9)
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
                    GoTo SkipDrawing
            End Select

            Dim energyBar, energyEmptyBar, ammoBar As Rectangle
            ' The track starts at x = 1 and is FieldSideLength - 2 wide, so it leaves a 1 px
            ' margin at both the left and right edges of the box.
            energyEmptyBar = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            energyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(26, 9) / 200 * (FieldSideLength - 2)), 3)
            ' Vertically, energy covers rows FieldSideLength - 8 to - 6 and ammo covers rows - 4
            ' to - 2. One blank row separates them, and the bottom row stays free.
            ammoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(26, 9) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, energyEmptyBar)
            e.Graphics.FillRectangle(Brushes.Lime, energyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, ammoBar)
        End If

SkipDrawing:
    End Sub

    ''' <summary>
    ''' Handler for cell (26, 10) on PictureBoxField791.
    ''' </summary>
    Private Sub PictureBoxField791_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField791.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(26, 10)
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
                    GoTo SkipDrawing
            End Select

            Dim energyBar, energyEmptyBar, ammoBar As Rectangle
            energyEmptyBar = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' CInt rounds half to even. With a 30 px track, Energy 150 gives 22.5, which becomes
            ' 22, while Energy 50 gives 7.5, which becomes 8.
            energyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(26, 10) / 200 * (FieldSideLength - 2)), 3)
            ammoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(26, 10) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, energyEmptyBar)
            e.Graphics.FillRectangle(Brushes.Lime, energyBar)
            ' Yellow is painted last but occupies its own rows, so it never covers the energy bars
            ' drawn above.
            e.Graphics.FillRectangle(Brushes.Yellow, ammoBar)
        End If

SkipDrawing:
    End Sub

    ''' <summary>
    ''' Handler for cell (26, 11) on PictureBoxField792.
    ''' </summary>
    Private Sub PictureBoxField792_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField792.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(26, 11)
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
                    GoTo SkipDrawing
            End Select

            Dim energyBar, energyEmptyBar, ammoBar As Rectangle
            energyEmptyBar = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' No clamp is applied. The lime bar reaches the track's full width exactly at Energy
            ' 200, and a larger value would make it longer than the maroon track.
            energyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(26, 11) / 200 * (FieldSideLength - 2)), 3)
            ammoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(26, 11) / 8 * (FieldSideLength - 2)), 3)
            ' Maroon must be painted before lime. Painted the other way round, the full-width
            ' track would cover the energy bar completely.
            e.Graphics.FillRectangle(Brushes.Maroon, energyEmptyBar)
            e.Graphics.FillRectangle(Brushes.Lime, energyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, ammoBar)
        End If

SkipDrawing:
    End Sub

    ''' <summary>
    ''' Handler for cell (26, 12) on PictureBoxField793.
    ''' </summary>
    Private Sub PictureBoxField793_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField793.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(26, 12)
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
                    GoTo SkipDrawing
            End Select

            Dim energyBar, energyEmptyBar, ammoBar As Rectangle
            energyEmptyBar = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' At Energy 0 the lime width is 0, so only the maroon track shows.
            energyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(26, 12) / 200 * (FieldSideLength - 2)), 3)
            ' The ammo scale is out of 8, so each unit of Ammo adds one eighth of the track. With
            ' a 32 px track that is 4 px per unit, and Ammo 3 gives 12 px.
            ammoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(26, 12) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, energyEmptyBar)
            e.Graphics.FillRectangle(Brushes.Lime, energyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, ammoBar)
        End If

SkipDrawing:
    End Sub

    ''' <summary>
    ''' Handler for cell (26, 13) on PictureBoxField794.
    ''' </summary>
    Private Sub PictureBoxField794_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField794.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(26, 13)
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
                    GoTo SkipDrawing
            End Select

            Dim energyBar, energyEmptyBar, ammoBar As Rectangle
            energyEmptyBar = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            energyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(26, 13) / 200 * (FieldSideLength - 2)), 3)
            ' The ammo bar has no background track. At Ammo 0 its width is 0, and nothing appears
            ' in those rows.
            ammoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(26, 13) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, energyEmptyBar)
            e.Graphics.FillRectangle(Brushes.Lime, energyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, ammoBar)
        End If

SkipDrawing:
    End Sub

    ''' <summary>
    ''' Handler for cell (26, 14) on PictureBoxField795.
    ''' </summary>
    Private Sub PictureBoxField795_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField795.Paint
        If MiniUnitInfoOn Then
            ' The state code alone decides whether bars appear. A listed state with zero energy
            ' and zero ammo still shows the empty maroon track.
            Select Case FieldState(26, 14)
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
                    GoTo SkipDrawing
            End Select

            Dim energyBar, energyEmptyBar, ammoBar As Rectangle
            energyEmptyBar = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' Option Strict On forbids implicit narrowing. Because / always yields a Double, CInt
            ' is needed to produce the Integer width that Rectangle takes.
            energyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(26, 14) / 200 * (FieldSideLength - 2)), 3)
            ammoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(26, 14) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, energyEmptyBar)
            e.Graphics.FillRectangle(Brushes.Lime, energyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, ammoBar)
        End If

SkipDrawing:
    End Sub

    ''' <summary>
    ''' Handler for cell (26, 15) on PictureBoxField796.
    ''' </summary>
    Private Sub PictureBoxField796_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField796.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(26, 15)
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
                    GoTo SkipDrawing
            End Select

            Dim energyBar, energyEmptyBar, ammoBar As Rectangle
            energyEmptyBar = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            energyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(26, 15) / 200 * (FieldSideLength - 2)), 3)
            ammoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(26, 15) / 8 * (FieldSideLength - 2)), 3)
            ' The Brushes members are shared stock brushes, so they are used directly and are not
            ' disposed here.
            e.Graphics.FillRectangle(Brushes.Maroon, energyEmptyBar)
            e.Graphics.FillRectangle(Brushes.Lime, energyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, ammoBar)
        End If

SkipDrawing:
    End Sub

    ''' <summary>
    ''' Handler for cell (26, 16) on PictureBoxField797.
    ''' </summary>
    Private Sub PictureBoxField797_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField797.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(26, 16)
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
                    GoTo SkipDrawing
            End Select

            Dim energyBar, energyEmptyBar, ammoBar As Rectangle
            ' All three sizes are recomputed on every paint from the current FieldSideLength, so a
            ' new cell size takes effect at the next repaint.
            energyEmptyBar = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            energyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(26, 16) / 200 * (FieldSideLength - 2)), 3)
            ammoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(26, 16) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, energyEmptyBar)
            e.Graphics.FillRectangle(Brushes.Lime, energyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, ammoBar)
        End If

SkipDrawing:
    End Sub

    ''' <summary>
    ''' Handler for cell (26, 17) on PictureBoxField798.
    ''' </summary>
    Private Sub PictureBoxField798_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField798.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(26, 17)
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
                    GoTo SkipDrawing
            End Select

            Dim energyBar, energyEmptyBar, ammoBar As Rectangle
            energyEmptyBar = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' With FieldSideLength 40 the track is 38 px. Energy 200 fills all 38 px, while Energy
            ' 1 gives 0.19, which rounds to 0 and shows nothing.
            energyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(26, 17) / 200 * (FieldSideLength - 2)), 3)
            ' On the same 38 px track, Ammo 8 fills all 38 px and Ammo 5 gives 23.75, which rounds
            ' to 24.
            ammoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(26, 17) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, energyEmptyBar)
            e.Graphics.FillRectangle(Brushes.Lime, energyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, ammoBar)
        End If

SkipDrawing:
    End Sub

    ''' <summary>
    ''' Handler for cell (26, 18) on PictureBoxField799.
    ''' </summary>
    Private Sub PictureBoxField799_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField799.Paint
        If MiniUnitInfoOn Then
            ' A state of 3 matches no listed case, so it reaches Case Else and this box gets no
            ' bars. A state of 4 matches an empty case and does get them.
            Select Case FieldState(26, 18)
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
                    GoTo SkipDrawing
            End Select

            Dim energyBar, energyEmptyBar, ammoBar As Rectangle
            energyEmptyBar = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            energyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(26, 18) / 200 * (FieldSideLength - 2)), 3)
            ammoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(26, 18) / 8 * (FieldSideLength - 2)), 3)
            ' Coordinates are in this picture box's own client area, with the origin at its
            ' top-left corner, not in form coordinates.
            e.Graphics.FillRectangle(Brushes.Maroon, energyEmptyBar)
            e.Graphics.FillRectangle(Brushes.Lime, energyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, ammoBar)
        End If

SkipDrawing:
    End Sub

    ''' <summary>
    ''' Handler for cell (26, 19) on PictureBoxField800.
    ''' </summary>
    Private Sub PictureBoxField800_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField800.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(26, 19)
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
                    GoTo SkipDrawing
            End Select

            Dim energyBar, energyEmptyBar, ammoBar As Rectangle
            ' With FieldSideLength 30 this track spans x 1 to 28 and y 22 to 24. The ammo bar
            ' below it uses y 26 to 28.
            energyEmptyBar = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            energyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(26, 19) / 200 * (FieldSideLength - 2)), 3)
            ammoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(26, 19) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, energyEmptyBar)
            e.Graphics.FillRectangle(Brushes.Lime, energyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, ammoBar)
        End If

SkipDrawing:
    End Sub

    ''' <summary>
    ''' Handler for cell (26, 20) on PictureBoxField801.
    ''' </summary>
    Private Sub PictureBoxField801_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField801.Paint
        If MiniUnitInfoOn Then
            ' A state of 12 falls to Case Else and skips the drawing. A state of 11 leaves the
            ' Select and draws.
            Select Case FieldState(26, 20)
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
                    GoTo SkipDrawing
            End Select

            Dim energyBar, energyEmptyBar, ammoBar As Rectangle
            energyEmptyBar = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            energyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(26, 20) / 200 * (FieldSideLength - 2)), 3)
            ' The energy and ammo bars share the left edge at x = 1, so both grow rightward from
            ' the same column.
            ammoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(26, 20) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, energyEmptyBar)
            e.Graphics.FillRectangle(Brushes.Lime, energyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, ammoBar)
        End If

SkipDrawing:
    End Sub

    ''' <summary>
    ''' Handler for cell (26, 21) on PictureBoxField802.
    ''' </summary>
    Private Sub PictureBoxField802_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField802.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(26, 21)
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
                    GoTo SkipDrawing
            End Select

            Dim energyBar, energyEmptyBar, ammoBar As Rectangle
            energyEmptyBar = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' The lime bar shares the track's origin and height, so it always fills the track from
            ' its left end. Energy 100 covers exactly half.
            energyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(26, 21) / 200 * (FieldSideLength - 2)), 3)
            ammoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(26, 21) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, energyEmptyBar)
            e.Graphics.FillRectangle(Brushes.Lime, energyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, ammoBar)
        End If

SkipDrawing:
    End Sub

    ''' <summary>
    ''' Handler for cell (26, 22) on PictureBoxField803. Row 26 is fixed for every handler, and only
    ''' the column changes.
    ''' </summary>
    Private Sub PictureBoxField803_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField803.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(26, 22)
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
                    GoTo SkipDrawing
            End Select

            Dim energyBar, energyEmptyBar, ammoBar As Rectangle
            energyEmptyBar = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' Energy and Ammo are indexed with the same cell as FieldState, so all three describe
            ' one grid position.
            energyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(26, 22) / 200 * (FieldSideLength - 2)), 3)
            ammoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(26, 22) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, energyEmptyBar)
            e.Graphics.FillRectangle(Brushes.Lime, energyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, ammoBar)
        End If

SkipDrawing:
    End Sub

    ''' <summary>
    ''' Handler for cell (26, 23) on PictureBoxField804.
    ''' </summary>
    Private Sub PictureBoxField804_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField804.Paint
        If MiniUnitInfoOn Then
            ' The accepted codes are not contiguous. Code 16 through 19 are adjacent, but the
            ' lower ones skip every third value: 3, 6 and 9 are left out.
            Select Case FieldState(26, 23)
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
                    GoTo SkipDrawing
            End Select

            Dim energyBar, energyEmptyBar, ammoBar As Rectangle
            energyEmptyBar = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            energyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(26, 23) / 200 * (FieldSideLength - 2)), 3)
            ammoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(26, 23) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, energyEmptyBar)
            e.Graphics.FillRectangle(Brushes.Lime, energyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, ammoBar)
        End If

SkipDrawing:
    End Sub

    ''' <summary>
    ''' Handler for cell (26, 24) on PictureBoxField805.
    ''' </summary>
    Private Sub PictureBoxField805_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField805.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(26, 24)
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
                    GoTo SkipDrawing
            End Select

            Dim energyBar, energyEmptyBar, ammoBar As Rectangle
            ' The track's width does not depend on Energy, so the bar's full length stays constant
            ' and only the lime part moves.
            energyEmptyBar = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            energyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(26, 24) / 200 * (FieldSideLength - 2)), 3)
            ammoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(26, 24) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, energyEmptyBar)
            e.Graphics.FillRectangle(Brushes.Lime, energyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, ammoBar)
        End If

SkipDrawing:
    End Sub

    ''' <summary>
    ''' Handler for cell (26, 25) on PictureBoxField806.
    ''' </summary>
    Private Sub PictureBoxField806_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField806.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(26, 25)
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
                    GoTo SkipDrawing
            End Select

            Dim energyBar, energyEmptyBar, ammoBar As Rectangle
            energyEmptyBar = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            energyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(26, 25) / 200 * (FieldSideLength - 2)), 3)
            ' With a 32 px track, Ammo 1 gives 4 px, Ammo 4 gives 16 px and Ammo 8 fills it.
            ammoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(26, 25) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, energyEmptyBar)
            e.Graphics.FillRectangle(Brushes.Lime, energyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, ammoBar)
        End If

SkipDrawing:
    End Sub

    ''' <summary>
    ''' Handler for cell (26, 26) on PictureBoxField807.
    ''' </summary>
    Private Sub PictureBoxField807_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField807.Paint
        If MiniUnitInfoOn Then
            ' FieldState is read only after the flag check passes, so turning the flag off avoids
            ' every array read in this handler.
            Select Case FieldState(26, 26)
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
                    GoTo SkipDrawing
            End Select

            Dim energyBar, energyEmptyBar, ammoBar As Rectangle
            energyEmptyBar = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            energyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(26, 26) / 200 * (FieldSideLength - 2)), 3)
            ammoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(26, 26) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, energyEmptyBar)
            e.Graphics.FillRectangle(Brushes.Lime, energyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, ammoBar)
        End If

SkipDrawing:
    End Sub

    ''' <summary>
    ''' Handler for cell (26, 27) on PictureBoxField808.
    ''' </summary>
    Private Sub PictureBoxField808_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField808.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(26, 27)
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
                    GoTo SkipDrawing
            End Select

            Dim energyBar, energyEmptyBar, ammoBar As Rectangle
            energyEmptyBar = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' With a 30 px track, Energy 40 gives 40 / 200 * 30 = 6 px of lime.
            energyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(26, 27) / 200 * (FieldSideLength - 2)), 3)
            ammoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(26, 27) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, energyEmptyBar)
            e.Graphics.FillRectangle(Brushes.Lime, energyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, ammoBar)
        End If

SkipDrawing:
    End Sub

    ''' <summary>
    ''' Handler for cell (26, 28) on PictureBoxField809.
    ''' </summary>
    Private Sub PictureBoxField809_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField809.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(26, 28)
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
                    ' Jumping here skips the rectangle setup as well, so no drawing call is made
                    ' for unlisted states.
                    GoTo SkipDrawing
            End Select

            Dim energyBar, energyEmptyBar, ammoBar As Rectangle
            energyEmptyBar = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            energyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(26, 28) / 200 * (FieldSideLength - 2)), 3)
            ammoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(26, 28) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, energyEmptyBar)
            e.Graphics.FillRectangle(Brushes.Lime, energyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, ammoBar)
        End If

SkipDrawing:
    End Sub

    ''' <summary>
    ''' Handler for cell (26, 29) on PictureBoxField810, the last column covered in row 26.
    ''' </summary>
    Private Sub PictureBoxField810_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField810.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(26, 29)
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
                    GoTo SkipDrawing
            End Select

            Dim energyBar, energyEmptyBar, ammoBar As Rectangle
            energyEmptyBar = New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
            ' Lime is drawn over the maroon track from x = 1, so any unfilled energy shows as
            ' maroon to its right.
            energyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(26, 29) / 200 * (FieldSideLength - 2)), 3)
            ammoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(26, 29) / 8 * (FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, energyEmptyBar)
            e.Graphics.FillRectangle(Brushes.Lime, energyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, ammoBar)
        End If

SkipDrawing:
    End Sub

#End Region

End Class
