' Paints small status bars over a run of picture boxes, each showing one cell of the playing-field
' grid. Each handler runs when its box repaints. It checks script.MiniUnitInfoOn and reads that
' cell's FieldState. Only for the listed states does it draw an energy bar scaled against 200 and
' an ammo bar scaled against 8 along the bottom edge, with all sizes taken from
' script.FieldSideLength. The handlers keep no state of their own and only read from script, so
' the bars change only when those arrays change and the box repaints. Box N reads grid entry (row,
' column) where N - 1 = row * 30 + column, which is why box 421 wraps to row 14, column 0.
Imports System.Math
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Repaint handler for box 415, reading cell (13, 24), since 415 - 1 = 414 = 13 * 30 + 24.
    ''' Nothing here clears the box, so when the toggle is off or the state is not listed, the box
    ''' keeps only what the control paints itself.
    ''' </summary>
    Private Sub PictureBoxField415_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField415.Paint
        ' The toggle is read on every paint, so flipping it shows up only once the box is
        ' invalidated and repaints.
        If script.MiniUnitInfoOn Then
            ' The empty Case arm falls through to the drawing code below. Any other state jumps to
            ' NoInfo and draws nothing, including 0, 3, 6, 9, 12 to 15 and anything above 19.
            Select Case script.FieldState(13, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    GoTo NoInfo
            End Select
            ' The background starts at x = 1 and spans FieldSideLength - 2 pixels, leaving a
            ' one-pixel margin on each side. With a side of 40 it covers x 1 to 38 and rows 32 to
            ' 34.
            Dim EnergyBarBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' "/" divides in floating point, so energy 100 gives 0.5, and 0.5 * 38 = 19 pixels;
            ' integer division would make every value below 200 zero. CInt rounds half to even, so
            ' energy 150 gives 28.5, which becomes 28.
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 24) / 200 * (script.FieldSideLength - 2)), 3)
            ' The ammo row spans y S-4 to S-2, below the energy row at S-8 to S-6, leaving one
            ' blank row at S-5. With a side of 40, ammo 3 gives 3 / 8 * 38 = 14.25, drawn as 14
            ' pixels.
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 24) / 8 * (script.FieldSideLength - 2)), 3)
            ' Maroon is painted first, so the lime drawn over it leaves the unfilled part of the
            ' energy bar visible; swapping the two calls would hide the lime.
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarBack)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            ' The ammo bar has no background fill, so ammo 0 gives a zero width and nothing shows
            ' in that row.
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
' Jump target for unlisted states; it sits after End If, so the jump skips all three fills.
NoInfo:
    End Sub

    ''' <summary>
    ''' Box 416, cell (13, 25). With a side of 32, the background is 30 wide at y 24, and energy 60
    ''' gives 60 / 200 * 30 = 9 pixels of lime.
    ''' </summary>
    Private Sub PictureBoxField416_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField416.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(13, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    GoTo NoInfo
            End Select
            Dim EnergyBarBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 25) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 25) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarBack)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
NoInfo:
    End Sub

    ''' <summary>
    ''' Box 417, cell (13, 26). With a side of 48 the bars are 46 wide, and ammo 5 gives 5 / 8 * 46
    ''' = 28.75, which CInt rounds to 29, drawn at y 44.
    ''' </summary>
    Private Sub PictureBoxField417_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField417.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(13, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    GoTo NoInfo
            End Select
            Dim EnergyBarBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 26) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 26) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarBack)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
NoInfo:
    End Sub

    ''' <summary>
    ''' Box 418, cell (13, 27). State 3 falls to Case Else and skips drawing while state 4 passes
    ''' through; the accepted list has gaps, so any edit to it must be checked value by value.
    ''' </summary>
    Private Sub PictureBoxField418_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField418.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(13, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    GoTo NoInfo
            End Select
            Dim EnergyBarBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 27) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 27) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarBack)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
NoInfo:
    End Sub

    ''' <summary>
    ''' Box 419, cell (13, 28). Energy 1 with a side of 40 gives 0.19, which rounds to a zero-width
    ''' rectangle that fills nothing, so small values show as an all-maroon bar.
    ''' </summary>
    Private Sub PictureBoxField419_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField419.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(13, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    GoTo NoInfo
            End Select
            Dim EnergyBarBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 28) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 28) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarBack)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
NoInfo:
    End Sub

    ''' <summary>
    ''' Box 420, cell (13, 29), the last column of row 13 under the 30-wide numbering: 420 - 1 = 419
    ''' = 13 * 30 + 29.
    ''' </summary>
    Private Sub PictureBoxField420_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField420.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(13, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    GoTo NoInfo
            End Select
            Dim EnergyBarBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(13, 29) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(13, 29) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarBack)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
NoInfo:
    End Sub

    ''' <summary>
    ''' Box 421, cell (14, 0): the numbering wraps to the next row here, since 420 = 14 * 30 + 0. An
    ''' index off by one in any of these handlers would paint a neighbouring cell's data.
    ''' </summary>
    Private Sub PictureBoxField421_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField421.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(14, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    GoTo NoInfo
            End Select
            Dim EnergyBarBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(14, 0) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(14, 0) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarBack)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
NoInfo:
    End Sub

    ''' <summary>
    ''' Box 422, cell (14, 1). Energy 200 fills exactly the maroon width, for example 38 of 38
    ''' pixels at a side of 40, leaving no maroon visible.
    ''' </summary>
    Private Sub PictureBoxField422_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField422.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(14, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    GoTo NoInfo
            End Select
            Dim EnergyBarBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(14, 1) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(14, 1) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarBack)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
NoInfo:
    End Sub

    ''' <summary>
    ''' Box 423, cell (14, 2). Ammo 4 at a side of 40 gives 4 / 8 * 38 = 19 pixels, half the bar
    ''' width.
    ''' </summary>
    Private Sub PictureBoxField423_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField423.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(14, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    GoTo NoInfo
            End Select
            Dim EnergyBarBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(14, 2) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(14, 2) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarBack)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
NoInfo:
    End Sub

    ''' <summary>
    ''' Box 424, cell (14, 3). The rectangles are rebuilt from FieldSideLength on every paint, so a
    ''' new side length takes effect at the next repaint without any cached geometry to reset.
    ''' </summary>
    Private Sub PictureBoxField424_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField424.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(14, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    GoTo NoInfo
            End Select
            Dim EnergyBarBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(14, 3) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(14, 3) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarBack)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
NoInfo:
    End Sub

    ''' <summary>
    ''' Box 425, cell (14, 4). Energy 50 at a side of 40 gives 0.25 * 38 = 9.5, which CInt rounds to
    ''' the even value 10.
    ''' </summary>
    Private Sub PictureBoxField425_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField425.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(14, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    GoTo NoInfo
            End Select
            Dim EnergyBarBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(14, 4) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(14, 4) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarBack)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
NoInfo:
    End Sub

    ''' <summary>
    ''' Box 426, cell (14, 5). Ammo 1 at a side of 40 gives 38 / 8 = 4.75, drawn as 5 pixels; each
    ''' further unit adds about 4.75 pixels before rounding.
    ''' </summary>
    Private Sub PictureBoxField426_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField426.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(14, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    GoTo NoInfo
            End Select
            Dim EnergyBarBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(14, 5) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(14, 5) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarBack)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
NoInfo:
    End Sub

    ''' <summary>
    ''' Box 427, cell (14, 6). Only FieldState, Energy, Ammo and FieldSideLength are read. Drawing
    ''' goes through e.Graphics, which belongs to this paint call, so nothing drawn here persists
    ''' beyond the current repaint.
    ''' </summary>
    Private Sub PictureBoxField427_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField427.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(14, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    GoTo NoInfo
            End Select
            Dim EnergyBarBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(14, 6) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(14, 6) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarBack)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
NoInfo:
    End Sub

    ''' <summary>
    ''' Box 428, cell (14, 7). States 16 to 19 form one unbroken run of accepted values, unlike the
    ''' pairs 1-2, 4-5, 7-8 and 10-11 below them.
    ''' </summary>
    Private Sub PictureBoxField428_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField428.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(14, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    GoTo NoInfo
            End Select
            Dim EnergyBarBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(14, 7) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(14, 7) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarBack)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
NoInfo:
    End Sub

    ''' <summary>
    ''' Box 429, cell (14, 8). With a side of 24 the bars shrink to 22 pixels wide at y 16 and y 20,
    ''' and energy 120 gives 0.6 * 22 = 13.2, drawn as 13 pixels.
    ''' </summary>
    Private Sub PictureBoxField429_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField429.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(14, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    GoTo NoInfo
            End Select
            Dim EnergyBarBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(14, 8) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(14, 8) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarBack)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
NoInfo:
    End Sub

    ''' <summary>
    ''' Box 430, cell (14, 9). GoTo NoInfo leaves both the Select and the If at once, so the three
    ''' rectangles are never built for unlisted states.
    ''' </summary>
    Private Sub PictureBoxField430_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField430.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(14, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    GoTo NoInfo
            End Select
            Dim EnergyBarBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(14, 9) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(14, 9) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarBack)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
NoInfo:
    End Sub

    ''' <summary>
    ''' Box 431, cell (14, 10). Energy 175 at a side of 40 gives 0.875 * 38 = 33.25, shown as 33
    ''' pixels of lime and 5 of maroon.
    ''' </summary>
    Private Sub PictureBoxField431_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField431.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(14, 10)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    GoTo NoInfo
            End Select
            Dim EnergyBarBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(14, 10) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(14, 10) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarBack)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
NoInfo:
    End Sub

    ''' <summary>
    ''' Box 432, cell (14, 11). Ammo 7 at a side of 40 gives 7 / 8 * 38 = 33.25, drawn as 33 pixels;
    ''' ammo 6 gives 28.5, which rounds down to the even 28.
    ''' </summary>
    Private Sub PictureBoxField432_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField432.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(14, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    GoTo NoInfo
            End Select
            Dim EnergyBarBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(14, 11) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(14, 11) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarBack)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
NoInfo:
    End Sub

    ''' <summary>
    ''' Box 433, cell (14, 12). The fills use the stock Brushes members, so no brush is created or
    ''' disposed on each paint.
    ''' </summary>
    Private Sub PictureBoxField433_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField433.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(14, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    GoTo NoInfo
            End Select
            Dim EnergyBarBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(14, 12) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(14, 12) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarBack)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
NoInfo:
    End Sub

    ''' <summary>
    ''' Box 434, cell (14, 13). Both bars are three pixels tall, and the energy row starts at
    ''' FieldSideLength - 8, so a side of at least 8 keeps both rows inside the box; at exactly 8
    ''' they sit at y 0 and y 4.
    ''' </summary>
    Private Sub PictureBoxField434_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField434.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(14, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    GoTo NoInfo
            End Select
            Dim EnergyBarBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(14, 13) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(14, 13) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarBack)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
NoInfo:
    End Sub

    ''' <summary>
    ''' Box 435, cell (14, 14). For a listed state with energy 0 and ammo 0, the handler still
    ''' paints the full maroon background, so the energy row appears as a full maroon bar and the
    ''' ammo row stays blank.
    ''' </summary>
    Private Sub PictureBoxField435_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField435.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(14, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    GoTo NoInfo
            End Select
            Dim EnergyBarBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(14, 14) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(14, 14) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarBack)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
NoInfo:
    End Sub

    ''' <summary>
    ''' Box 436, cell (14, 15), the last box in this set, since 436 - 1 = 435 = 14 * 30 + 15.
    ''' </summary>
    Private Sub PictureBoxField436_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField436.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(14, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                Case Else
                    GoTo NoInfo
            End Select
            Dim EnergyBarBack As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(14, 15) / 200 * (script.FieldSideLength - 2)), 3)
            Dim AmmoBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(14, 15) / 8 * (script.FieldSideLength - 2)), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, EnergyBarBack)
            e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
            e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
        End If
' For any state outside the list, the handler ends here with nothing drawn over the box.
NoInfo:
    End Sub

End Class
