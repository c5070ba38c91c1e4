' Draws a small two-bar status overlay along the bottom edge of each of twenty-two field picture
' boxes, covering grid cells (6,14) through (6,29) and (7,0) through (7,5). Each Paint handler
' reads shared state from Script: the MiniUnitInfoOn switch, the cell's FieldState code, its
' Energy and Ammo values, and the FieldSideLength cell size. The handlers keep no state of their
' own and never trigger a repaint. They draw only when Windows Forms raises Paint for their box,
' on top of what the box has already painted. Every handler is identical apart from its box and
' cell, and in this file the box number equals row times 30 plus column plus one.
Option Strict Off
Option Explicit On

Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

#Region "パネルF"

    ''' <summary>
    ''' Box 195 maps to cell (6,14), since 6*30+14+1 = 195. A new or moved box must read the cell
    ''' its number maps to, or it will show another cell's bars.
    ''' </summary>
    Private Sub PictureBoxField195_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField195.Paint
        ' The switch is read on every paint, so turning it on or off only shows on a box once that
        ' box is repainted.
        If Script.MiniUnitInfoOn Then
            ' FieldState is indexed (row, column), the same order used for Energy and Ammo below.
            Select Case Script.FieldState(6, 14)
                ' Only these twelve state codes get bars. Any other code, 0 included, skips all
                ' drawing and leaves the box as its own painting left it.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' The backing strip starts 1 pixel from the left and 8 pixels above the
                    ' bottom, is 3 pixels high and leaves a 1-pixel margin on each side. With
                    ' FieldSideLength 40 it is (1, 32, 38, 3).
                    Dim BackRectangle As New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)
                    ' Energy is scaled so that 200 fills the backing width. With FieldSideLength
                    ' 40 and Energy 100 the bar is 100/200*38 = 19 pixels. CInt rounds halves to
                    ' even, so Energy 150 gives 28.5, drawn as 28. Nothing limits the value, so
                    ' Energy above 200 draws past the right end of the strip.
                    Dim EnergyRectangle As New Rectangle(1, Script.FieldSideLength - 8, CInt(Script.Energy(6, 14) / 200 * (Script.FieldSideLength - 2)), 3)
                    ' The ammo bar has its own row, 4 pixels above the bottom, and is scaled so
                    ' that 8 fills the width. Ammo 4 with FieldSideLength 40 gives 4/8*38 = 19
                    ' pixels.
                    Dim AmmoRectangle As New Rectangle(1, Script.FieldSideLength - 4, CInt(Script.Ammo(6, 14) / 8 * (Script.FieldSideLength - 2)), 3)
                    ' Maroon is filled before lime so the unfilled rest of the energy row shows
                    ' maroon. Swapping these two fills would hide the energy bar.
                    e.Graphics.FillRectangle(Brushes.Maroon, BackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    ' The yellow bar has no backing strip, so the part of its row past the bar
                    ' shows whatever the box drew there.
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField196_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField196.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(6, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim BackRectangle As New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)
                    ' Energy and Ammo must use the same (6,15) as the Select above, or the bars
                    ' would belong to a different cell than the state that allowed them.
                    Dim EnergyRectangle As New Rectangle(1, Script.FieldSideLength - 8, CInt(Script.Energy(6, 15) / 200 * (Script.FieldSideLength - 2)), 3)
                    Dim AmmoRectangle As New Rectangle(1, Script.FieldSideLength - 4, CInt(Script.Ammo(6, 15) / 8 * (Script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField197_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField197.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(6, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' Every rectangle is rebuilt from FieldSideLength on each paint, so a change
                    ' of cell size resizes the bars at the next repaint with no other update.
                    Dim BackRectangle As New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)
                    Dim EnergyRectangle As New Rectangle(1, Script.FieldSideLength - 8, CInt(Script.Energy(6, 16) / 200 * (Script.FieldSideLength - 2)), 3)
                    Dim AmmoRectangle As New Rectangle(1, Script.FieldSideLength - 4, CInt(Script.Ammo(6, 16) / 8 * (Script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField198_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField198.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(6, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim BackRectangle As New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)
                    ' Energy 0 gives a zero-width rectangle, so only maroon shows on the energy
                    ' row.
                    Dim EnergyRectangle As New Rectangle(1, Script.FieldSideLength - 8, CInt(Script.Energy(6, 17) / 200 * (Script.FieldSideLength - 2)), 3)
                    Dim AmmoRectangle As New Rectangle(1, Script.FieldSideLength - 4, CInt(Script.Ammo(6, 17) / 8 * (Script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField199_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField199.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(6, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim BackRectangle As New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)
                    Dim EnergyRectangle As New Rectangle(1, Script.FieldSideLength - 8, CInt(Script.Energy(6, 18) / 200 * (Script.FieldSideLength - 2)), 3)
                    ' Ammo 8 with FieldSideLength 40 gives 8/8*38 = 38 pixels, exactly the backing
                    ' width. Ammo 0 leaves the ammo row unpainted.
                    Dim AmmoRectangle As New Rectangle(1, Script.FieldSideLength - 4, CInt(Script.Ammo(6, 18) / 8 * (Script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField200_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField200.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(6, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim BackRectangle As New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)
                    Dim EnergyRectangle As New Rectangle(1, Script.FieldSideLength - 8, CInt(Script.Energy(6, 19) / 200 * (Script.FieldSideLength - 2)), 3)
                    Dim AmmoRectangle As New Rectangle(1, Script.FieldSideLength - 4, CInt(Script.Ammo(6, 19) / 8 * (Script.FieldSideLength - 2)), 3)
                    ' Brushes.Maroon, Lime and Yellow are shared system brushes, so they are used
                    ' directly and must not be disposed here.
                    e.Graphics.FillRectangle(Brushes.Maroon, BackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField201_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField201.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(6, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' With FieldSideLength 32 the backing becomes (1, 24, 30, 3). Energy 50 gives
                    ' 50/200*30 = 7.5, which CInt rounds to the even 8.
                    Dim BackRectangle As New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)
                    Dim EnergyRectangle As New Rectangle(1, Script.FieldSideLength - 8, CInt(Script.Energy(6, 20) / 200 * (Script.FieldSideLength - 2)), 3)
                    Dim AmmoRectangle As New Rectangle(1, Script.FieldSideLength - 4, CInt(Script.Ammo(6, 20) / 8 * (Script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField202_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField202.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(6, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim BackRectangle As New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)
                    ' Energy 60 with FieldSideLength 32 gives exactly 60/200*30 = 9 pixels, so no
                    ' rounding takes place.
                    Dim EnergyRectangle As New Rectangle(1, Script.FieldSideLength - 8, CInt(Script.Energy(6, 21) / 200 * (Script.FieldSideLength - 2)), 3)
                    Dim AmmoRectangle As New Rectangle(1, Script.FieldSideLength - 4, CInt(Script.Ammo(6, 21) / 8 * (Script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField203_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField203.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(6, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim BackRectangle As New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)
                    Dim EnergyRectangle As New Rectangle(1, Script.FieldSideLength - 8, CInt(Script.Energy(6, 22) / 200 * (Script.FieldSideLength - 2)), 3)
                    ' Ammo 3 with FieldSideLength 32 gives 3/8*30 = 11.25, which CInt rounds to
                    ' 11.
                    Dim AmmoRectangle As New Rectangle(1, Script.FieldSideLength - 4, CInt(Script.Ammo(6, 22) / 8 * (Script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' e.Graphics belongs to this paint event and nothing drawn is kept. If the box repaints after
    ''' the switch goes off or the state code leaves the list, the bars disappear.
    ''' </summary>
    Private Sub PictureBoxField204_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField204.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(6, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim BackRectangle As New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)
                    Dim EnergyRectangle As New Rectangle(1, Script.FieldSideLength - 8, CInt(Script.Energy(6, 23) / 200 * (Script.FieldSideLength - 2)), 3)
                    Dim AmmoRectangle As New Rectangle(1, Script.FieldSideLength - 4, CInt(Script.Ammo(6, 23) / 8 * (Script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField205_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField205.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(6, 24)
                ' Codes 3, 6 and 9 fall between the listed pairs, and 12 through 15 are absent.
                ' Cells with those codes show no bars even when the switch is on.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim BackRectangle As New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)
                    Dim EnergyRectangle As New Rectangle(1, Script.FieldSideLength - 8, CInt(Script.Energy(6, 24) / 200 * (Script.FieldSideLength - 2)), 3)
                    Dim AmmoRectangle As New Rectangle(1, Script.FieldSideLength - 4, CInt(Script.Ammo(6, 24) / 8 * (Script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField206_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField206.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(6, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' Vertically, energy covers rows FieldSideLength-8 to -6 and row -5 is left
                    ' empty. Ammo covers rows -4 to -2, and the bottom pixel row stays untouched.
                    Dim BackRectangle As New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)
                    Dim EnergyRectangle As New Rectangle(1, Script.FieldSideLength - 8, CInt(Script.Energy(6, 25) / 200 * (Script.FieldSideLength - 2)), 3)
                    Dim AmmoRectangle As New Rectangle(1, Script.FieldSideLength - 4, CInt(Script.Ammo(6, 25) / 8 * (Script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField207_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField207.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(6, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim BackRectangle As New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)
                    ' The two scales differ: a half-full bar needs Energy 100 but only Ammo 4, so
                    ' equal raw values give bars of very different lengths.
                    Dim EnergyRectangle As New Rectangle(1, Script.FieldSideLength - 8, CInt(Script.Energy(6, 26) / 200 * (Script.FieldSideLength - 2)), 3)
                    Dim AmmoRectangle As New Rectangle(1, Script.FieldSideLength - 4, CInt(Script.Ammo(6, 26) / 8 * (Script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField208_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField208.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(6, 27)
                ' Each of the twenty-two handlers in this file has its own copy of this code list,
                ' so a change to which states show bars must be made in every copy.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim BackRectangle As New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)
                    Dim EnergyRectangle As New Rectangle(1, Script.FieldSideLength - 8, CInt(Script.Energy(6, 27) / 200 * (Script.FieldSideLength - 2)), 3)
                    Dim AmmoRectangle As New Rectangle(1, Script.FieldSideLength - 4, CInt(Script.Ammo(6, 27) / 8 * (Script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField209_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField209.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(6, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim BackRectangle As New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)
                    ' The / operator gives a floating-point result before CInt rounds, so scaling
                    ' does not truncate early. Still, Energy 1 with FieldSideLength 40 gives 0.19,
                    ' which rounds to 0 and shows nothing.
                    Dim EnergyRectangle As New Rectangle(1, Script.FieldSideLength - 8, CInt(Script.Energy(6, 28) / 200 * (Script.FieldSideLength - 2)), 3)
                    Dim AmmoRectangle As New Rectangle(1, Script.FieldSideLength - 4, CInt(Script.Ammo(6, 28) / 8 * (Script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 210 reads (6,29), the last column of row 6 under this file's numbering.
    ''' </summary>
    Private Sub PictureBoxField210_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField210.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(6, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim BackRectangle As New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)
                    Dim EnergyRectangle As New Rectangle(1, Script.FieldSideLength - 8, CInt(Script.Energy(6, 29) / 200 * (Script.FieldSideLength - 2)), 3)
                    Dim AmmoRectangle As New Rectangle(1, Script.FieldSideLength - 4, CInt(Script.Ammo(6, 29) / 8 * (Script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 211 wraps to row 7, column 0, because 7*30+0+1 = 211, directly after box 210's cell
    ''' (6,29).
    ''' </summary>
    Private Sub PictureBoxField211_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField211.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(7, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim BackRectangle As New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)
                    Dim EnergyRectangle As New Rectangle(1, Script.FieldSideLength - 8, CInt(Script.Energy(7, 0) / 200 * (Script.FieldSideLength - 2)), 3)
                    Dim AmmoRectangle As New Rectangle(1, Script.FieldSideLength - 4, CInt(Script.Ammo(7, 0) / 8 * (Script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField212_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField212.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(7, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim BackRectangle As New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)
                    ' Rounding can reach full width early: Energy 199 with FieldSideLength 40
                    ' gives 37.81, drawn as 38, the same as Energy 200.
                    Dim EnergyRectangle As New Rectangle(1, Script.FieldSideLength - 8, CInt(Script.Energy(7, 1) / 200 * (Script.FieldSideLength - 2)), 3)
                    Dim AmmoRectangle As New Rectangle(1, Script.FieldSideLength - 4, CInt(Script.Ammo(7, 1) / 8 * (Script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField213_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField213.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(7, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim BackRectangle As New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)
                    Dim EnergyRectangle As New Rectangle(1, Script.FieldSideLength - 8, CInt(Script.Energy(7, 2) / 200 * (Script.FieldSideLength - 2)), 3)
                    ' Ammo 7 with FieldSideLength 40 gives 7/8*38 = 33.25, drawn as 33 pixels.
                    Dim AmmoRectangle As New Rectangle(1, Script.FieldSideLength - 4, CInt(Script.Ammo(7, 2) / 8 * (Script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField214_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField214.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(7, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    ' The backing depends only on FieldSideLength, so it is the same size for
                    ' every listed state code, whatever the cell's values.
                    Dim BackRectangle As New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)
                    Dim EnergyRectangle As New Rectangle(1, Script.FieldSideLength - 8, CInt(Script.Energy(7, 3) / 200 * (Script.FieldSideLength - 2)), 3)
                    Dim AmmoRectangle As New Rectangle(1, Script.FieldSideLength - 4, CInt(Script.Ammo(7, 3) / 8 * (Script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField215_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField215.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(7, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim BackRectangle As New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)
                    Dim EnergyRectangle As New Rectangle(1, Script.FieldSideLength - 8, CInt(Script.Energy(7, 4) / 200 * (Script.FieldSideLength - 2)), 3)
                    Dim AmmoRectangle As New Rectangle(1, Script.FieldSideLength - 4, CInt(Script.Ammo(7, 4) / 8 * (Script.FieldSideLength - 2)), 3)
                    ' The fills run in order on one Graphics, with later fills covering earlier
                    ' ones where they overlap. Only the maroon and lime rectangles overlap.
                    e.Graphics.FillRectangle(Brushes.Maroon, BackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 216 reads (7,5). Each handler is bound to its box through the Handles clause, so
    ''' renaming a control means updating that clause too.
    ''' </summary>
    Private Sub PictureBoxField216_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField216.Paint
        If Script.MiniUnitInfoOn Then
            Select Case Script.FieldState(7, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19

                    Dim BackRectangle As New Rectangle(1, Script.FieldSideLength - 8, Script.FieldSideLength - 2, 3)
                    Dim EnergyRectangle As New Rectangle(1, Script.FieldSideLength - 8, CInt(Script.Energy(7, 5) / 200 * (Script.FieldSideLength - 2)), 3)
                    Dim AmmoRectangle As New Rectangle(1, Script.FieldSideLength - 4, CInt(Script.Ammo(7, 5) / 8 * (Script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackRectangle)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyRectangle)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoRectangle)
            End Select
        End If
    End Sub

#End Region

End Class
