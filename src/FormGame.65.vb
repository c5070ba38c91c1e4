' Draws small status bars along the bottom edge of a row of grid boxes. There is one Paint handler
' per PictureBox, and each is bound to one cell in row 29 of the shared script arrays, columns 6
' through 27. Each handler reads the MiniUnitInfoOn switch, the cell's FieldState code, the cell's
' Energy and Ammo, and FieldSideLength for sizing. When the switch is on and the state is one of a
' fixed list of codes, it fills a maroon track, then a lime energy bar over it, then a yellow ammo
' bar below. Option Strict Off lets the fractional ratios pass straight into Rectangle's Integer
' widths.
Option Strict Off
Option Explicit On

Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles repaints of PictureBoxField877 and draws for cell (29, 6). In every handler here the
    ''' second index equals the control's suffix minus 871, so 877 gives 6 and 898 gives 27. Drawing
    ''' happens only when the control repaints, so a change to the switch, state, energy or ammo
    ''' shows only after this box is invalidated.
    ''' </summary>
    Private Sub PictureBoxField877_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField877.Paint
        ' The switch is read on every paint. With it off nothing is added, and the box shows only
        ' what it paints by itself.
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(29, 6)
                ' Only these twelve state codes get bars. Any other value, including 0, falls
                ' through the Select with no drawing and no error.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMiniUnit, EnergyMiniUnitBar, AmmoMiniUnit As Rectangle
                    ' Full-width track. x = 1 and width FieldSideLength - 2 leave one pixel clear
                    ' on each side, and y = FieldSideLength - 8 with height 3 covers rows
                    ' FieldSideLength - 8 to FieldSideLength - 6. With FieldSideLength 30 this is
                    ' (1, 22, 28, 3).
                    EnergyMiniUnit = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The energy bar width is Energy / 200 of the track width. The / operator
                    ' gives a fractional value, which Option Strict Off converts to Integer by
                    ' rounding, with halves going to even. Energy 100 with FieldSideLength 30
                    ' gives 100 / 200 * 28 = 14 pixels, and energy 200 fills the whole track.
                    EnergyMiniUnitBar = New Rectangle(1, script.FieldSideLength - 8, script.Energy(29, 6) / 200 * (script.FieldSideLength - 2), 3)
                    ' The ammo bar sits at FieldSideLength - 4, one pixel row below the energy
                    ' rows, and is Ammo / 8 of the same width. With width 28, Ammo 3 gives 10.5,
                    ' rounded to 10, and Ammo 5 gives 17.5, rounded to 18.
                    AmmoMiniUnit = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(29, 6) / 8 * (script.FieldSideLength - 2), 3)
                    ' The maroon track is filled before the lime bar so the unfilled share of
                    ' energy stays maroon. Swapping these two fills would cover the bar with the
                    ' track.
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMiniUnit)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyMiniUnitBar)
                    ' The ammo bar has no track behind it, so the part past the bar keeps whatever
                    ' the box drew underneath. The brushes are shared framework brushes, not
                    ' created here, so nothing is disposed.
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoMiniUnit)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same drawing for cell (29, 7), bound to PictureBoxField878. Each handler holds its own copy
    ''' of the indices, so moving a box to another cell means changing the FieldState, Energy and
    ''' Ammo indices together.
    ''' </summary>
    Private Sub PictureBoxField878_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField878.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(29, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMiniUnit, EnergyMiniUnitBar, AmmoMiniUnit As Rectangle
                    EnergyMiniUnit = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 40 the track is 38 wide, and Energy 50 gives 50 / 200 *
                    ' 38 = 9.5, which rounds to the even 10.
                    EnergyMiniUnitBar = New Rectangle(1, script.FieldSideLength - 8, script.Energy(29, 7) / 200 * (script.FieldSideLength - 2), 3)
                    AmmoMiniUnit = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(29, 7) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMiniUnit)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyMiniUnitBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoMiniUnit)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Paints cell (29, 8) onto PictureBoxField879, under the same switch and state list as the
    ''' other handlers.
    ''' </summary>
    Private Sub PictureBoxField879_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField879.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(29, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMiniUnit, EnergyMiniUnitBar, AmmoMiniUnit As Rectangle
                    EnergyMiniUnit = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyMiniUnitBar = New Rectangle(1, script.FieldSideLength - 8, script.Energy(29, 8) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 0 gives a width of 0, so the yellow fill covers nothing and only the
                    ' track above stays visible.
                    AmmoMiniUnit = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(29, 8) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMiniUnit)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyMiniUnitBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoMiniUnit)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (29, 9) for PictureBoxField880. The Select reads FieldState once, so the state is taken
    ''' as it stands when this paint starts.
    ''' </summary>
    Private Sub PictureBoxField880_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField880.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(29, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMiniUnit, EnergyMiniUnitBar, AmmoMiniUnit As Rectangle
                    EnergyMiniUnit = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 150 at FieldSideLength 30 gives 150 / 200 * 28 = 21 pixels of lime,
                    ' leaving 7 pixels of maroon showing on the right.
                    EnergyMiniUnitBar = New Rectangle(1, script.FieldSideLength - 8, script.Energy(29, 9) / 200 * (script.FieldSideLength - 2), 3)
                    AmmoMiniUnit = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(29, 9) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMiniUnit)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyMiniUnitBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoMiniUnit)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' PictureBoxField881 draws cell (29, 10). The codes 10 and 11 in the case list are state
    ''' values and have nothing to do with this column index.
    ''' </summary>
    Private Sub PictureBoxField881_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField881.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(29, 10)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMiniUnit, EnergyMiniUnitBar, AmmoMiniUnit As Rectangle
                    EnergyMiniUnit = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyMiniUnitBar = New Rectangle(1, script.FieldSideLength - 8, script.Energy(29, 10) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 8 at FieldSideLength 30 gives 8 / 8 * 28 = 28, the same width as the
                    ' energy track above.
                    AmmoMiniUnit = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(29, 10) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMiniUnit)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyMiniUnitBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoMiniUnit)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (29, 11) on PictureBoxField882, drawn only for the listed state codes.
    ''' </summary>
    Private Sub PictureBoxField882_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField882.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(29, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMiniUnit, EnergyMiniUnitBar, AmmoMiniUnit As Rectangle
                    ' The track depends only on FieldSideLength, so at FieldSideLength 20 it is
                    ' (1, 12, 18, 3) whatever the cell holds.
                    EnergyMiniUnit = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyMiniUnitBar = New Rectangle(1, script.FieldSideLength - 8, script.Energy(29, 11) / 200 * (script.FieldSideLength - 2), 3)
                    AmmoMiniUnit = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(29, 11) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMiniUnit)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyMiniUnitBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoMiniUnit)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (29, 12) on PictureBoxField883. The three rectangles are rebuilt on every paint, so a
    ''' new FieldSideLength resizes the bars at the next repaint.
    ''' </summary>
    Private Sub PictureBoxField883_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField883.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(29, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMiniUnit, EnergyMiniUnitBar, AmmoMiniUnit As Rectangle
                    EnergyMiniUnit = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyMiniUnitBar = New Rectangle(1, script.FieldSideLength - 8, script.Energy(29, 12) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 1 at FieldSideLength 30 gives 1 / 8 * 28 = 3.5, which rounds
                    ' halves-to-even to 4.
                    AmmoMiniUnit = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(29, 12) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMiniUnit)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyMiniUnitBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoMiniUnit)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (29, 13) on PictureBoxField884, using the same layout as every other handler here.
    ''' </summary>
    Private Sub PictureBoxField884_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField884.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(29, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMiniUnit, EnergyMiniUnitBar, AmmoMiniUnit As Rectangle
                    EnergyMiniUnit = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 1 at FieldSideLength 30 gives about 0.14, which rounds to 0, so very
                    ' low energy shows no lime at all.
                    EnergyMiniUnitBar = New Rectangle(1, script.FieldSideLength - 8, script.Energy(29, 13) / 200 * (script.FieldSideLength - 2), 3)
                    AmmoMiniUnit = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(29, 13) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMiniUnit)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyMiniUnitBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoMiniUnit)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (29, 14) on PictureBoxField885. States 3, 6 and 9, and 12 to 15, are not in the list,
    ''' so a cell in those states gets no bars.
    ''' </summary>
    Private Sub PictureBoxField885_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField885.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(29, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMiniUnit, EnergyMiniUnitBar, AmmoMiniUnit As Rectangle
                    EnergyMiniUnit = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyMiniUnitBar = New Rectangle(1, script.FieldSideLength - 8, script.Energy(29, 14) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 2 at FieldSideLength 30 gives 2 / 8 * 28 = 7 pixels of yellow.
                    AmmoMiniUnit = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(29, 14) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMiniUnit)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyMiniUnitBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoMiniUnit)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (29, 15) on PictureBoxField886, under the same MiniUnitInfoOn switch.
    ''' </summary>
    Private Sub PictureBoxField886_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField886.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(29, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMiniUnit, EnergyMiniUnitBar, AmmoMiniUnit As Rectangle
                    ' Both bars start at x = 1, the same left edge as the track, so they grow from
                    ' left to right.
                    EnergyMiniUnit = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyMiniUnitBar = New Rectangle(1, script.FieldSideLength - 8, script.Energy(29, 15) / 200 * (script.FieldSideLength - 2), 3)
                    AmmoMiniUnit = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(29, 15) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMiniUnit)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyMiniUnitBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoMiniUnit)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (29, 16) on PictureBoxField887, drawn over whatever the box already shows.
    ''' </summary>
    Private Sub PictureBoxField887_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField887.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(29, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMiniUnit, EnergyMiniUnitBar, AmmoMiniUnit As Rectangle
                    EnergyMiniUnit = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 199 at FieldSideLength 30 gives about 27.86, which rounds to 28, so
                    ' the bar looks full one point before the maximum.
                    EnergyMiniUnitBar = New Rectangle(1, script.FieldSideLength - 8, script.Energy(29, 16) / 200 * (script.FieldSideLength - 2), 3)
                    AmmoMiniUnit = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(29, 16) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMiniUnit)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyMiniUnitBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoMiniUnit)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (29, 17) on PictureBoxField888, using the shared Energy and Ammo arrays.
    ''' </summary>
    Private Sub PictureBoxField888_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField888.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(29, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMiniUnit, EnergyMiniUnitBar, AmmoMiniUnit As Rectangle
                    EnergyMiniUnit = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyMiniUnitBar = New Rectangle(1, script.FieldSideLength - 8, script.Energy(29, 17) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 6 at FieldSideLength 30 gives 21 pixels. At this size each ammo step
                    ' adds 3.5 pixels before rounding.
                    AmmoMiniUnit = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(29, 17) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMiniUnit)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyMiniUnitBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoMiniUnit)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (29, 18) on PictureBoxField889. The e.Graphics object belongs to this paint call and is
    ''' used only inside it.
    ''' </summary>
    Private Sub PictureBoxField889_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField889.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(29, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMiniUnit, EnergyMiniUnitBar, AmmoMiniUnit As Rectangle
                    EnergyMiniUnit = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 25 at FieldSideLength 30 gives 25 / 200 * 28 = 3.5, which rounds to
                    ' the even 4.
                    EnergyMiniUnitBar = New Rectangle(1, script.FieldSideLength - 8, script.Energy(29, 18) / 200 * (script.FieldSideLength - 2), 3)
                    AmmoMiniUnit = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(29, 18) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMiniUnit)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyMiniUnitBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoMiniUnit)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (29, 19) on PictureBoxField890, under the same state list.
    ''' </summary>
    Private Sub PictureBoxField890_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField890.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(29, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMiniUnit, EnergyMiniUnitBar, AmmoMiniUnit As Rectangle
                    EnergyMiniUnit = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyMiniUnitBar = New Rectangle(1, script.FieldSideLength - 8, script.Energy(29, 19) / 200 * (script.FieldSideLength - 2), 3)
                    ' With FieldSideLength 12 the ammo rows are y 8 to 10 and the energy rows y 4
                    ' to 6, so row 7 still separates them.
                    AmmoMiniUnit = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(29, 19) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMiniUnit)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyMiniUnitBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoMiniUnit)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (29, 20) on PictureBoxField891, drawn only while the switch is on.
    ''' </summary>
    Private Sub PictureBoxField891_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField891.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(29, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMiniUnit, EnergyMiniUnitBar, AmmoMiniUnit As Rectangle
                    EnergyMiniUnit = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyMiniUnitBar = New Rectangle(1, script.FieldSideLength - 8, script.Energy(29, 20) / 200 * (script.FieldSideLength - 2), 3)
                    AmmoMiniUnit = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(29, 20) / 8 * (script.FieldSideLength - 2), 3)
                    ' The fills run track, energy, then ammo. The ammo rows do not overlap the
                    ' others, so only the first two fills depend on their order.
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMiniUnit)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyMiniUnitBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoMiniUnit)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (29, 21) on PictureBoxField892, using the same bar geometry.
    ''' </summary>
    Private Sub PictureBoxField892_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField892.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(29, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMiniUnit, EnergyMiniUnitBar, AmmoMiniUnit As Rectangle
                    EnergyMiniUnit = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 75 at FieldSideLength 30 gives 75 / 200 * 28 = 10.5, which rounds to
                    ' the even 10.
                    EnergyMiniUnitBar = New Rectangle(1, script.FieldSideLength - 8, script.Energy(29, 21) / 200 * (script.FieldSideLength - 2), 3)
                    AmmoMiniUnit = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(29, 21) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMiniUnit)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyMiniUnitBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoMiniUnit)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (29, 22) on PictureBoxField893, for the listed state codes only.
    ''' </summary>
    Private Sub PictureBoxField893_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField893.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(29, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMiniUnit, EnergyMiniUnitBar, AmmoMiniUnit As Rectangle
                    EnergyMiniUnit = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyMiniUnitBar = New Rectangle(1, script.FieldSideLength - 8, script.Energy(29, 22) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 4 at FieldSideLength 30 fills exactly half the width, 14 pixels.
                    AmmoMiniUnit = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(29, 22) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMiniUnit)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyMiniUnitBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoMiniUnit)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (29, 23) on PictureBoxField894, reading its indices directly.
    ''' </summary>
    Private Sub PictureBoxField894_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField894.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(29, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMiniUnit, EnergyMiniUnitBar, AmmoMiniUnit As Rectangle
                    EnergyMiniUnit = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 180 at FieldSideLength 30 gives 25.2, which rounds to 25 and leaves 3
                    ' maroon pixels.
                    EnergyMiniUnitBar = New Rectangle(1, script.FieldSideLength - 8, script.Energy(29, 23) / 200 * (script.FieldSideLength - 2), 3)
                    AmmoMiniUnit = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(29, 23) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMiniUnit)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyMiniUnitBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoMiniUnit)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (29, 24) on PictureBoxField895, with the same maroon, lime and yellow fills.
    ''' </summary>
    Private Sub PictureBoxField895_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField895.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(29, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMiniUnit, EnergyMiniUnitBar, AmmoMiniUnit As Rectangle
                    EnergyMiniUnit = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyMiniUnitBar = New Rectangle(1, script.FieldSideLength - 8, script.Energy(29, 24) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 7 at FieldSideLength 30 gives 24.5, which rounds to the even 24.
                    AmmoMiniUnit = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(29, 24) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMiniUnit)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyMiniUnitBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoMiniUnit)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (29, 25) on PictureBoxField896, rebuilt on every paint.
    ''' </summary>
    Private Sub PictureBoxField896_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField896.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(29, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMiniUnit, EnergyMiniUnitBar, AmmoMiniUnit As Rectangle
                    EnergyMiniUnit = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 50 at FieldSideLength 30 gives exactly 7 pixels, a quarter of the
                    ' track.
                    EnergyMiniUnitBar = New Rectangle(1, script.FieldSideLength - 8, script.Energy(29, 25) / 200 * (script.FieldSideLength - 2), 3)
                    AmmoMiniUnit = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(29, 25) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMiniUnit)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyMiniUnitBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoMiniUnit)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (29, 26) on PictureBoxField897, under the same switch and state checks.
    ''' </summary>
    Private Sub PictureBoxField897_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField897.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(29, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMiniUnit, EnergyMiniUnitBar, AmmoMiniUnit As Rectangle
                    EnergyMiniUnit = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyMiniUnitBar = New Rectangle(1, script.FieldSideLength - 8, script.Energy(29, 26) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 3 at FieldSideLength 20 gives 3 / 8 * 18 = 6.75, which rounds to 7.
                    AmmoMiniUnit = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(29, 26) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMiniUnit)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyMiniUnitBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoMiniUnit)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (29, 27) on PictureBoxField898, the highest column among the handlers here.
    ''' </summary>
    Private Sub PictureBoxField898_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField898.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(29, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyMiniUnit, EnergyMiniUnitBar, AmmoMiniUnit As Rectangle
                    EnergyMiniUnit = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyMiniUnitBar = New Rectangle(1, script.FieldSideLength - 8, script.Energy(29, 27) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 5 at FieldSideLength 40 gives 5 / 8 * 38 = 23.75, which rounds to 24.
                    AmmoMiniUnit = New Rectangle(1, script.FieldSideLength - 4, script.Ammo(29, 27) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyMiniUnit)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyMiniUnitBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoMiniUnit)
            End Select
        End If
    End Sub

End Class
