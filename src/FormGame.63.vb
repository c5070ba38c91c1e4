' Draws a small energy and ammo gauge along the bottom of each field cell's picture box while the
' mini unit display is on. Each Paint handler is bound to one picture box and reads one fixed cell
' of script's FieldState, Energy and Ammo grids. Box numbers follow row times 30 plus column plus
' one, so box 833 reads cell (27, 22) and box 841 moves on to (28, 0). The handlers only read
' script and paint through the Graphics that WinForms passes in, so nothing here depends on the
' order in which the boxes repaint.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WinForms runs this whenever the box repaints. MiniUnitInfoOn is read at paint time, so
    ''' switching it only shows up once the box is repainted, and while it is off this handler draws
    ''' nothing.
    ''' </summary>
    Private Sub PictureBoxField833_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField833.Paint
        If script.MiniUnitInfoOn Then
            ' Only these twelve FieldState codes get bars. Any other code, including 0, falls
            ' through the Select, which has no Case Else, so nothing is drawn.
            Select Case script.FieldState(27, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The maroon track runs from x 1 with width FieldSideLength-2, which leaves a
                    ' one-pixel margin on each side, and starts 8 pixels above the bottom edge.
                    ' With FieldSideLength 40 it is Rectangle(1, 32, 38, 3).
                    Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy is scaled so that 200 fills the track: with FieldSideLength 40 and
                    ' energy 100, 100/200*38 gives 19 pixels. VB's / operator returns a Double, so
                    ' nothing is truncated before CInt rounds.
                    Dim EnergyLevelBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 22) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo uses a full scale of 8 and its own row 4 pixels above the bottom, one
                    ' blank row below the energy track. Ammo 3 on a 40-pixel side gives 3/8*38 =
                    ' 14.25, which CInt rounds to 14.
                    Dim AmmoLevelBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 22) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Order matters: the track is filled first so that the lime level drawn next
                    ' covers its left part, and maroon remains only for the missing energy.
                    ' Brushes members are shared system brushes, so nothing here disposes them.
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyLevelBar)
                    ' The ammo bar has no backing track, so zero ammo leaves its row blank instead
                    ' of showing an empty gauge.
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoLevelBar)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 834 maps to cell (27, 23). The same index pair must appear in the FieldState, Energy and
    ''' Ammo reads, or the bars would describe a different cell than the one tested.
    ''' </summary>
    Private Sub PictureBoxField834_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField834.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(27, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' CInt rounds halves to the nearest even integer: energy 150 on a 40-pixel
                    ' side gives 0.75*38 = 28.5, which becomes 28, not 29.
                    Dim EnergyLevelBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 23) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 5 with FieldSideLength 40 gives 5/8*38 = 23.75, which rounds to 24
                    ' pixels of yellow.
                    Dim AmmoLevelBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 23) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyLevelBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoLevelBar)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField835_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField835.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(27, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' All three rectangles are measured from FieldSideLength, not from the picture
                    ' box's own size, so the gauge sits at the bottom only while the box is
                    ' FieldSideLength pixels tall.
                    Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' In a smaller cell, say FieldSideLength 32, the track is 30 pixels wide.
                    ' Energy 50 gives 50/200*30 = 7.5, which CInt rounds to the even 8.
                    Dim EnergyLevelBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 24) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoLevelBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 24) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyLevelBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoLevelBar)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField836_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField836.Paint
        If script.MiniUnitInfoOn Then
            ' Reads cell (27, 25). A state code outside the listed twelve leaves this box without
            ' a gauge, even when Energy and Ammo hold values for the cell.
            Select Case script.FieldState(27, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim EnergyLevelBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 25) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 1 on a 32-pixel side draws 30/8 = 3.75, rounded to 4 pixels, so each
                    ' unit of ammo is worth an eighth of the track.
                    Dim AmmoLevelBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 25) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyLevelBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoLevelBar)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField837_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField837.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(27, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 0 gives a width of 0, so the lime fill adds nothing and the whole
                    ' track stays maroon.
                    Dim EnergyLevelBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 26) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoLevelBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 26) / 8 * (script.FieldSideLength - 2)), 3)
                    ' e.Graphics belongs to this paint pass only. Its coordinates are in the box's
                    ' client area, so (1, FieldSideLength-8) is measured from the box's own
                    ' top-left corner.
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyLevelBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoLevelBar)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField838_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField838.Paint
        If script.MiniUnitInfoOn Then
            ' Row and column are equal here. The first index is the row in the box numbering, so
            ' 838 = 27*30 + 27 + 1.
            Select Case script.FieldState(27, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 200 on a 40-pixel side gives exactly 38 pixels, the full width of the
                    ' maroon track beneath it.
                    Dim EnergyLevelBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 27) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoLevelBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 27) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyLevelBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoLevelBar)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField839_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField839.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(27, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The energy track covers rows FieldSideLength-8 to FieldSideLength-6 and the
                    ' ammo bar covers rows FieldSideLength-4 to FieldSideLength-2. That leaves row
                    ' FieldSideLength-5 blank between them and the bottom row free.
                    Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim EnergyLevelBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 28) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 8 on a 40-pixel side fills 38 pixels, the same full width as the energy
                    ' track, while ammo 4 fills 19.
                    Dim AmmoLevelBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 28) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyLevelBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoLevelBar)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Cell (27, 29) is the last column of row 27 in this numbering. The next box, 841, starts row
    ''' 28 at column 0.
    ''' </summary>
    Private Sub PictureBoxField840_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField840.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(27, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 25 on a 40-pixel side gives 25/200*38 = 4.75, drawn as 5 pixels of
                    ' lime.
                    Dim EnergyLevelBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(27, 29) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoLevelBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(27, 29) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyLevelBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoLevelBar)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 841 maps to cell (28, 0), since 28*30 + 0 + 1 = 841.
    ''' </summary>
    Private Sub PictureBoxField841_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField841.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(28, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With FieldSideLength 24 the track is 22 pixels wide, and energy 120 gives
                    ' 0.6*22 = 13.2, drawn as 13 pixels.
                    Dim EnergyLevelBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(28, 0) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoLevelBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(28, 0) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyLevelBar)
                    ' Yellow is drawn last but on its own row, so it never overlaps the energy
                    ' bars. Only the maroon-then-lime order matters.
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoLevelBar)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField842_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField842.Paint
        If script.MiniUnitInfoOn Then
            ' Cell (28, 1) is tested before any rectangle is built, so a box with an unlisted
            ' state costs only the flag check and one grid read.
            Select Case script.FieldState(28, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 10 on a 24-pixel side gives 10/200*22 = 1.1, which rounds to a
                    ' 1-pixel sliver. Energy 2 gives 0.22, which rounds to 0 and shows no lime.
                    Dim EnergyLevelBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(28, 1) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoLevelBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(28, 1) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyLevelBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoLevelBar)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField843_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField843.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(28, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim EnergyLevelBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(28, 2) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 2 on a 24-pixel side gives 2/8*22 = 5.5, and CInt rounds the half to
                    ' the even 6.
                    Dim AmmoLevelBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(28, 2) / 8 * (script.FieldSideLength - 2)), 3)
                    ' These fills paint over what the PictureBox has already drawn in this pass,
                    ' so the gauge appears on top of the cell's image.
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyLevelBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoLevelBar)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' The flag test comes first, so while the mini display is off, no grid is read for cell (28,
    ''' 3) at all.
    ''' </summary>
    Private Sub PictureBoxField844_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField844.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(28, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 180 on a 32-pixel side gives 0.9*30 = 27 pixels of lime and leaves 3
                    ' pixels of maroon at the right end.
                    Dim EnergyLevelBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(28, 3) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoLevelBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(28, 3) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyLevelBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoLevelBar)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField845_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField845.Paint
        If script.MiniUnitInfoOn Then
            ' FieldState(28, 4) decides whether a gauge appears, and the cell's Energy and Ammo
            ' values are read only when it does.
            Select Case script.FieldState(28, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim EnergyLevelBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(28, 4) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 6 on a 32-pixel side gives 6/8*30 = 22.5, which CInt rounds to the even
                    ' 22.
                    Dim AmmoLevelBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(28, 4) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyLevelBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoLevelBar)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField846_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField846.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(28, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The Rectangle height of 3 is fixed, so the bars keep their thickness at any
                    ' FieldSideLength, and only their widths and vertical position follow the cell
                    ' size.
                    Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 60 on a 40-pixel side gives 0.3*38 = 11.4, drawn as 11 pixels.
                    Dim EnergyLevelBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(28, 5) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoLevelBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(28, 5) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyLevelBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoLevelBar)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField847_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField847.Paint
        If script.MiniUnitInfoOn Then
            ' Reads cell (28, 6). A state of 3 skips this cell's gauge even though it lies between
            ' the listed codes 2 and 4.
            Select Case script.FieldState(28, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim EnergyLevelBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(28, 6) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 7 on a 24-pixel side gives 7/8*22 = 19.25, drawn as 19 pixels.
                    Dim AmmoLevelBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(28, 6) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyLevelBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoLevelBar)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField848_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField848.Paint
        ' Drawing depends on both MiniUnitInfoOn and FieldState(28, 7) at the moment of painting,
        ' so a change to either shows only after this box is invalidated and repainted.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(28, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 75 on a 32-pixel side gives 0.375*30 = 11.25, drawn as 11 pixels.
                    Dim EnergyLevelBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(28, 7) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoLevelBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(28, 7) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyLevelBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoLevelBar)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField849_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField849.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(28, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' For FieldSideLength 16 the track is Rectangle(1, 8, 14, 3), and the ammo row
                    ' starts at y 12.
                    Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' At that size, energy 100 gives 0.5*14 = 7 pixels, exactly half the track.
                    Dim EnergyLevelBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(28, 8) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoLevelBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(28, 8) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyLevelBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoLevelBar)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField850_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField850.Paint
        If script.MiniUnitInfoOn Then
            ' In the list, codes 16 to 19 form an unbroken run, while 3, 6, 9 and 12 to 15 are
            ' left out, so cell (28, 9) shows a gauge only for the twelve listed values.
            Select Case script.FieldState(28, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim EnergyLevelBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(28, 9) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 4 on a 16-pixel side gives 4/8*14 = 7 pixels, half the width.
                    Dim AmmoLevelBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(28, 9) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyLevelBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoLevelBar)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField851_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField851.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(28, 10)
                ' Three rectangles are built on every paint. Rectangle is a structure, so they
                ' need no cleanup once the handler returns.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 140 on a 40-pixel side gives 0.7*38 = 26.6, drawn as 27 pixels.
                    Dim EnergyLevelBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(28, 10) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoLevelBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(28, 10) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyLevelBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoLevelBar)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField852_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField852.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(28, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim EnergyLevelBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(28, 11) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 1 on a 40-pixel side gives 38/8 = 4.75, drawn as 5 pixels.
                    Dim AmmoLevelBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(28, 11) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyLevelBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoLevelBar)
            End Select
        End If
    End Sub

    Private Sub PictureBoxField853_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField853.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(28, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 190 on a 24-pixel side gives 0.95*22 = 20.9, drawn as 21 pixels.
                    Dim EnergyLevelBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(28, 12) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 3 on a 24-pixel side gives 3/8*22 = 8.25, drawn as 8 pixels.
                    Dim AmmoLevelBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(28, 12) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyLevelBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoLevelBar)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Box 854 reads cell (28, 13), since 28*30 + 13 + 1 = 854. It is the last box handled here.
    ''' </summary>
    Private Sub PictureBoxField854_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField854.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(28, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 30 on a 16-pixel side gives 0.15*14 = 2.1, drawn as 2 pixels.
                    Dim EnergyLevelBar As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(28, 13) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim AmmoLevelBar As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(28, 13) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyLevelBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoLevelBar)
            End Select
        End If
    End Sub

End Class
