Imports System.Drawing.Drawing2D
Imports System.Math
Imports System.Runtime.Serialization.Formatters.Binary
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form
    '** Field image paint handlers: when the pictureboxes containing individual field images are repainted, draw the unit info bars
    Private Sub PictureBoxField635_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField635.Paint
        ' PictureBoxField635 raises Paint after it has drawn its own image, so anything filled
        ' here lies over the field image. When MiniUnitInfoOn is False nothing extra is drawn. The
        ' bars exist only inside this event, so a change to MiniUnitInfoOn, Energy or Ammo shows
        ' only once the box repaints, for example after Invalidate or Refresh.
        If MiniUnitInfoOn = True Then
            ' This box reads grid cell (21, 4). Every handler in this run follows that pattern:
            ' the box number is 631 plus the second index, so PictureBoxField656 reads (21, 25).
            ' To make a box show another cell, change all three lookups in its handler together:
            ' FieldState, Energy and Ammo.
            Select Case FieldState(21, 4)
                ' Only these twelve FieldState codes get bars. Any other value, such as 0, 3, 6 or
                ' 9, matches no Case, and with no Case Else the picture is left unchanged.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim AmmoBar, EnergyBar As Rectangle
                    ' The maroon backing runs from x 1 across FieldSideLength - 2 pixels, leaving
                    ' a one pixel margin on each side. It covers only the three rows of the energy
                    ' bar. With FieldSideLength 32 it fills x 1..30 and y 24..26.
                    Dim BackBar As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' The energy width is Energy / 200 of the inner width, so the bar reaches full
                    ' width at 200. VB's / is floating-point division, so integer values are not
                    ' truncated before the multiply. With FieldSideLength 32 the inner width is
                    ' 30, and Energy 130 gives CInt(0.65 * 30) = CInt(19.5) = 20, because CInt
                    ' rounds halves to the even integer.
                    EnergyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(21, 4) / 200 * (FieldSideLength - 2)), 3)
                    ' The ammo bar uses a divisor of 8 and starts four pixels above the bottom,
                    ' leaving one empty row after the energy bar. With FieldSideLength 32 it fills
                    ' y 28..30, and Ammo 3 gives CInt(3 / 8 * 30) = CInt(11.25) = 11 pixels.
                    ' Nothing is drawn behind this row, so its unfilled part shows the field
                    ' image.
                    AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(21, 4) / 8 * (FieldSideLength - 2)), 3)
                    ' The backing must be drawn before the lime bar. The lime then covers the
                    ' share of energy present, and the maroon still visible to its right marks
                    ' what is missing.
                    e.Graphics.FillRectangle(Brushes.Maroon, BackBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    ' Yellow goes on its own rows, so its order relative to the other two fills
                    ' does not matter.
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Draws the bars on PictureBoxField636 from cell (21, 5), using the same gate, state codes and
    ''' geometry as the handler above.
    ''' </summary>
    Private Sub PictureBoxField636_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField636.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(21, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim AmmoBar, EnergyBar As Rectangle
                    Dim BackBar As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' With FieldSideLength 40 the inner width is 38, and Energy 50 gives CInt(0.25
                    ' * 38) = CInt(9.5) = 10, rounding the half to the even integer.
                    EnergyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(21, 5) / 200 * (FieldSideLength - 2)), 3)
                    AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(21, 5) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' PictureBoxField637 mirrors cell (21, 6).
    ''' </summary>
    Private Sub PictureBoxField637_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField637.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(21, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim AmmoBar, EnergyBar As Rectangle
                    Dim BackBar As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    EnergyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(21, 6) / 200 * (FieldSideLength - 2)), 3)
                    ' With FieldSideLength 40, Ammo 8 gives the full 38 pixels, the same width as
                    ' the maroon backing above.
                    AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(21, 6) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' PictureBoxField638 mirrors cell (21, 7). A FieldState of 3 there leaves this picture without
    ''' bars.
    ''' </summary>
    Private Sub PictureBoxField638_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField638.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(21, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim AmmoBar, EnergyBar As Rectangle
                    Dim BackBar As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' Energy 0 gives a zero-width lime bar, so only the maroon backing shows on
                    ' the energy row.
                    EnergyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(21, 7) / 200 * (FieldSideLength - 2)), 3)
                    AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(21, 7) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' PictureBoxField639 mirrors cell (21, 8).
    ''' </summary>
    Private Sub PictureBoxField639_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField639.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(21, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim AmmoBar, EnergyBar As Rectangle
                    Dim BackBar As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    EnergyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(21, 8) / 200 * (FieldSideLength - 2)), 3)
                    ' With FieldSideLength 24 the inner width is 22, and Ammo 1 gives CInt(2.75) =
                    ' 3 pixels.
                    AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(21, 8) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' PictureBoxField640 mirrors cell (21, 9).
    ''' </summary>
    Private Sub PictureBoxField640_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField640.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(21, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim AmmoBar, EnergyBar As Rectangle
                    Dim BackBar As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' With FieldSideLength 24, Energy 200 gives 22 pixels, which hides the maroon
                    ' backing completely.
                    EnergyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(21, 9) / 200 * (FieldSideLength - 2)), 3)
                    AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(21, 9) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' PictureBoxField641 mirrors cell (21, 10).
    ''' </summary>
    Private Sub PictureBoxField641_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField641.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(21, 10)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim AmmoBar, EnergyBar As Rectangle
                    Dim BackBar As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    EnergyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(21, 10) / 200 * (FieldSideLength - 2)), 3)
                    ' With FieldSideLength 32, Ammo 5 gives CInt(18.75) = 19 pixels.
                    AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(21, 10) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' PictureBoxField642 mirrors cell (21, 11).
    ''' </summary>
    Private Sub PictureBoxField642_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField642.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(21, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim AmmoBar, EnergyBar As Rectangle
                    Dim BackBar As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' With FieldSideLength 32, Energy 10 gives CInt(1.5) = 2 pixels.
                    EnergyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(21, 11) / 200 * (FieldSideLength - 2)), 3)
                    AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(21, 11) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' PictureBoxField643 mirrors cell (21, 12).
    ''' </summary>
    Private Sub PictureBoxField643_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField643.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(21, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim AmmoBar, EnergyBar As Rectangle
                    Dim BackBar As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    EnergyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(21, 12) / 200 * (FieldSideLength - 2)), 3)
                    ' With FieldSideLength 32, Ammo 2 gives CInt(7.5) = 8, since 8 is the even
                    ' neighbour.
                    AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(21, 12) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' PictureBoxField644 mirrors cell (21, 13).
    ''' </summary>
    Private Sub PictureBoxField644_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField644.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(21, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim AmmoBar, EnergyBar As Rectangle
                    Dim BackBar As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' With FieldSideLength 32, Energy 150 gives CInt(22.5) = 22, because the half
                    ' rounds down to the even integer here.
                    EnergyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(21, 13) / 200 * (FieldSideLength - 2)), 3)
                    AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(21, 13) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' PictureBoxField645 mirrors cell (21, 14).
    ''' </summary>
    Private Sub PictureBoxField645_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField645.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(21, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim AmmoBar, EnergyBar As Rectangle
                    Dim BackBar As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    EnergyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(21, 14) / 200 * (FieldSideLength - 2)), 3)
                    ' With FieldSideLength 32, Ammo 6 gives CInt(22.5) = 22 as well, so 150 energy
                    ' and 6 ammo draw the same length.
                    AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(21, 14) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' PictureBoxField646 mirrors cell (21, 15).
    ''' </summary>
    Private Sub PictureBoxField646_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField646.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(21, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim AmmoBar, EnergyBar As Rectangle
                    Dim BackBar As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' With FieldSideLength 40, Energy 70 gives CInt(0.35 * 38) = CInt(13.3) = 13
                    ' pixels.
                    EnergyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(21, 15) / 200 * (FieldSideLength - 2)), 3)
                    AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(21, 15) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' PictureBoxField647 mirrors cell (21, 16).
    ''' </summary>
    Private Sub PictureBoxField647_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField647.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(21, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim AmmoBar, EnergyBar As Rectangle
                    Dim BackBar As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    EnergyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(21, 16) / 200 * (FieldSideLength - 2)), 3)
                    ' With FieldSideLength 40, Ammo 7 gives CInt(33.25) = 33 pixels.
                    AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(21, 16) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' PictureBoxField648 mirrors cell (21, 17).
    ''' </summary>
    Private Sub PictureBoxField648_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField648.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(21, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim AmmoBar, EnergyBar As Rectangle
                    Dim BackBar As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' With FieldSideLength 40, Energy 190 gives CInt(36.1) = 36, leaving two
                    ' maroon pixels visible.
                    EnergyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(21, 17) / 200 * (FieldSideLength - 2)), 3)
                    AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(21, 17) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' PictureBoxField649 mirrors cell (21, 18).
    ''' </summary>
    Private Sub PictureBoxField649_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField649.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(21, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim AmmoBar, EnergyBar As Rectangle
                    Dim BackBar As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    EnergyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(21, 18) / 200 * (FieldSideLength - 2)), 3)
                    ' With FieldSideLength 40, Ammo 4 gives exactly half the inner width, 19
                    ' pixels.
                    AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(21, 18) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' PictureBoxField650 mirrors cell (21, 19).
    ''' </summary>
    Private Sub PictureBoxField650_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField650.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(21, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim AmmoBar, EnergyBar As Rectangle
                    Dim BackBar As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' With FieldSideLength 24, Energy 100 gives exactly 11 pixels, half of the
                    ' 22-pixel inner width.
                    EnergyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(21, 19) / 200 * (FieldSideLength - 2)), 3)
                    AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(21, 19) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' PictureBoxField651 mirrors cell (21, 20).
    ''' </summary>
    Private Sub PictureBoxField651_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField651.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(21, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim AmmoBar, EnergyBar As Rectangle
                    Dim BackBar As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' With FieldSideLength 24, Energy 25 gives CInt(2.75) = 3 pixels.
                    EnergyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(21, 20) / 200 * (FieldSideLength - 2)), 3)
                    AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(21, 20) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' PictureBoxField652 mirrors cell (21, 21).
    ''' </summary>
    Private Sub PictureBoxField652_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField652.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(21, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim AmmoBar, EnergyBar As Rectangle
                    Dim BackBar As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    EnergyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(21, 21) / 200 * (FieldSideLength - 2)), 3)
                    ' With FieldSideLength 24, Ammo 6 gives CInt(16.5) = 16, since 16 is the even
                    ' neighbour.
                    AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(21, 21) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' PictureBoxField653 mirrors cell (21, 22).
    ''' </summary>
    Private Sub PictureBoxField653_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField653.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(21, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim AmmoBar, EnergyBar As Rectangle
                    Dim BackBar As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' With FieldSideLength 24, Energy 180 gives CInt(19.8) = 20 pixels.
                    EnergyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(21, 22) / 200 * (FieldSideLength - 2)), 3)
                    AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(21, 22) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' PictureBoxField654 mirrors cell (21, 23).
    ''' </summary>
    Private Sub PictureBoxField654_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField654.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(21, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim AmmoBar, EnergyBar As Rectangle
                    Dim BackBar As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    EnergyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(21, 23) / 200 * (FieldSideLength - 2)), 3)
                    ' With FieldSideLength 24, Ammo 3 gives CInt(8.25) = 8 pixels.
                    AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(21, 23) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' PictureBoxField655 mirrors cell (21, 24).
    ''' </summary>
    Private Sub PictureBoxField655_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField655.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(21, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim AmmoBar, EnergyBar As Rectangle
                    Dim BackBar As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    ' With FieldSideLength 32, Energy 120 gives exactly 18 pixels.
                    EnergyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(21, 24) / 200 * (FieldSideLength - 2)), 3)
                    AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(21, 24) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' PictureBoxField656 mirrors cell (21, 25), the last cell handled in this part of the class.
    ''' </summary>
    Private Sub PictureBoxField656_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField656.Paint
        If MiniUnitInfoOn = True Then
            Select Case FieldState(21, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim AmmoBar, EnergyBar As Rectangle
                    Dim BackBar As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    EnergyBar = New Rectangle(1, FieldSideLength - 8, CInt(Energy(21, 25) / 200 * (FieldSideLength - 2)), 3)
                    ' Ammo 0 gives a zero-width yellow bar, so the ammo rows show only the field
                    ' image, which has no backing.
                    AmmoBar = New Rectangle(1, FieldSideLength - 4, CInt(Ammo(21, 25) / 8 * (FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, BackBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
End Class
