' Draws small energy and ammo bars over the map tiles for cells (59, 8) through (59, 29), and runs
' the surrender label. Each paint handler is bound to one PictureBox and reads, from the shared
' script object, the MiniUnitInfoOn switch, the FieldSideLength and the FieldState, Energy and
' Ammo of one fixed cell. It then fills three rectangles on that tile's Graphics: a maroon track,
' a lime energy bar over the track, and a yellow ammo bar on the row below. The handlers only read
' script and never change it. The surrender click plays a sound and then calls RedWin or BlueWin
' according to BlueTurn, while the label's enter and leave handlers switch a hover image on and
' off.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paint handler for tile 1779, which shows cell (59, 8). In these handlers the tile number
    ''' equals 30 * 59 + second index + 1, so 1779 maps to index 8 and 1800 to index 29. A new
    ''' handler must keep that pairing or it will show another cell's unit.
    ''' </summary>
    Private Sub PictureBoxField1779_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1779.Paint
        ' The option is read on every paint, so switching it changes a tile only when that tile
        ' next repaints.
        If script.MiniUnitInfoOn Then
            ' Only the listed FieldState codes get bars. Every other code, 0 included, leaves the
            ' tile with no overlay.
            Select Case script.FieldState(59, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' Maroon track for the energy row: inset 1 px on each side, 3 px tall,
                    ' starting 8 px above the bottom edge. With FieldSideLength 32 it spans x
                    ' 1..30 and y 24..26.
                    Dim backRec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy is scaled against 200, so 200 fills the full width. "/" is floating
                    ' division, and the result is rounded half to even when it becomes the Integer
                    ' width. At side 32, energy 100 gives 100 / 200 * 30 = 15 px, and energy 150
                    ' gives 22.5, drawn as 22 px.
                    Dim energyRec As New Rectangle(1, script.FieldSideLength - 8, script.Energy(59, 8) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo is scaled against 8 and sits on its own row 4 px above the bottom, with
                    ' one blank pixel row between it and the energy row and no track behind it. At
                    ' side 32, ammo 3 gives 3 / 8 * 30 = 11.25, drawn as 11 px. Ammo 0 gives a
                    ' zero-width rectangle, so nothing shows.
                    Dim ammoRec As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(59, 8) / 8 * (script.FieldSideLength - 2), 3)
                    ' The track has to be filled before the energy bar, because both use the same
                    ' row and the later fill covers the earlier one.
                    e.Graphics.FillRectangle(Brushes.Maroon, backRec)
                    ' Lime covers the maroon from x 1 for the energy width, so the maroon still
                    ' visible is the track width minus that width. Energy 50 at side 32 gives 7.5,
                    ' rounded to 8, which leaves 22 maroon pixels.
                    e.Graphics.FillRectangle(Brushes.Lime, energyRec)
                    ' Yellow is filled last but shares no row with the other two fills, so moving
                    ' it earlier would not change the picture.
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRec)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for tile 1780, cell (59, 9).
    ''' </summary>
    Private Sub PictureBoxField1780_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1780.Paint
        ' Nothing here writes to script. The bars show whatever energy and ammo the game state
        ' holds at the moment this tile repaints.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(59, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim backRec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 30 at side 32 gives 30 / 200 * 30 = 4.5, which rounds to the even
                    ' value 4, not 5.
                    Dim energyRec As New Rectangle(1, script.FieldSideLength - 8, script.Energy(59, 9) / 200 * (script.FieldSideLength - 2), 3)
                    Dim ammoRec As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(59, 9) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRec)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRec)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRec)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for tile 1781, cell (59, 10).
    ''' </summary>
    Private Sub PictureBoxField1781_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1781.Paint
        If script.MiniUnitInfoOn Then
            ' The first index stays 59 across these handlers, and the second index is the tile
            ' number minus 1771, here 1781 - 1771 = 10.
            Select Case script.FieldState(59, 10)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim backRec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim energyRec As New Rectangle(1, script.FieldSideLength - 8, script.Energy(59, 10) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 8 gives 8 / 8 * 30 = 30 px, the same width as the energy track above
                    ' it.
                    Dim ammoRec As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(59, 10) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRec)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRec)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRec)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for tile 1782, cell (59, 11).
    ''' </summary>
    Private Sub PictureBoxField1782_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1782.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(59, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The track depends only on FieldSideLength, so it is the same for every unit.
                    ' At side 40 it spans x 1..38 and y 32..34.
                    Dim backRec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim energyRec As New Rectangle(1, script.FieldSideLength - 8, script.Energy(59, 11) / 200 * (script.FieldSideLength - 2), 3)
                    Dim ammoRec As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(59, 11) / 8 * (script.FieldSideLength - 2), 3)
                    ' The PictureBox draws its own image before raising Paint, so these fills sit
                    ' on top of the tile picture and are not hidden by it.
                    e.Graphics.FillRectangle(Brushes.Maroon, backRec)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRec)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRec)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for tile 1783, cell (59, 12).
    ''' </summary>
    Private Sub PictureBoxField1783_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1783.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(59, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim backRec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim energyRec As New Rectangle(1, script.FieldSideLength - 8, script.Energy(59, 12) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 5 gives 5 / 8 * 30 = 18.75, drawn as 19 px. At side 24 the same ammo
                    ' gives 5 / 8 * 22 = 13.75, drawn as 14 px.
                    Dim ammoRec As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(59, 12) / 8 * (script.FieldSideLength - 2), 3)
                    ' The brushes come from the shared Brushes class, so no brush is created on
                    ' each paint and none is disposed here.
                    e.Graphics.FillRectangle(Brushes.Maroon, backRec)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRec)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRec)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for tile 1784, cell (59, 13).
    ''' </summary>
    Private Sub PictureBoxField1784_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1784.Paint
        If script.MiniUnitInfoOn Then
            ' FieldState is read once per paint, so a unit whose code changes to an unlisted one
            ' loses its bars only when this tile is next invalidated.
            Select Case script.FieldState(59, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim backRec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 170 gives 170 / 200 * 30 = 25.5, which rounds to the even value 26.
                    Dim energyRec As New Rectangle(1, script.FieldSideLength - 8, script.Energy(59, 13) / 200 * (script.FieldSideLength - 2), 3)
                    Dim ammoRec As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(59, 13) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRec)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRec)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRec)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for tile 1785, cell (59, 14).
    ''' </summary>
    Private Sub PictureBoxField1785_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1785.Paint
        If script.MiniUnitInfoOn Then
            ' 1785 - 1771 = 14, which matches the second index used in all three reads here. If
            ' the cell changes, all three reads must change together.
            Select Case script.FieldState(59, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim backRec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim energyRec As New Rectangle(1, script.FieldSideLength - 8, script.Energy(59, 14) / 200 * (script.FieldSideLength - 2), 3)
                    ' At side 32 the ammo row covers y 28..30, so the bottom pixel row, y 31,
                    ' stays clear.
                    Dim ammoRec As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(59, 14) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRec)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRec)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRec)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for tile 1786, cell (59, 15).
    ''' </summary>
    Private Sub PictureBoxField1786_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1786.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(59, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim backRec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 0 gives a zero-width lime bar, so the whole track shows maroon.
                    Dim energyRec As New Rectangle(1, script.FieldSideLength - 8, script.Energy(59, 15) / 200 * (script.FieldSideLength - 2), 3)
                    Dim ammoRec As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(59, 15) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRec)
                    ' Energy 200 gives a 30 px lime bar that exactly covers the 30 px track, so no
                    ' maroon is left visible.
                    e.Graphics.FillRectangle(Brushes.Lime, energyRec)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRec)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for tile 1787, cell (59, 16).
    ''' </summary>
    Private Sub PictureBoxField1787_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1787.Paint
        If script.MiniUnitInfoOn Then
            ' Cells whose code is 3, 6, 9 or 12 to 15 fall through the Select Case just as 0 does,
            ' because the case is a list of values and not a range.
            Select Case script.FieldState(59, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim backRec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim energyRec As New Rectangle(1, script.FieldSideLength - 8, script.Energy(59, 16) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 2 gives 2 / 8 * 30 = 7.5, which rounds to 8. Ammo 6 gives 22.5, which
                    ' rounds to 22.
                    Dim ammoRec As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(59, 16) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRec)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRec)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRec)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for tile 1788, cell (59, 17).
    ''' </summary>
    Private Sub PictureBoxField1788_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1788.Paint
        ' When MiniUnitInfoOn is False the handler never touches e.Graphics, so the tile shows
        ' only what the PictureBox drew itself.
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(59, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim backRec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 10 gives 1.5, which rounds to 2 px, and energy 5 gives 0.75, which
                    ' rounds to 1 px. Small nonzero energy can still leave a visible sliver.
                    Dim energyRec As New Rectangle(1, script.FieldSideLength - 8, script.Energy(59, 17) / 200 * (script.FieldSideLength - 2), 3)
                    Dim ammoRec As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(59, 17) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRec)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRec)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRec)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for tile 1789, cell (59, 18).
    ''' </summary>
    Private Sub PictureBoxField1789_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1789.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(59, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' All three rectangles start at x 1, so the bars line up on the left and grow
                    ' to the right.
                    Dim backRec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim energyRec As New Rectangle(1, script.FieldSideLength - 8, script.Energy(59, 18) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 1 gives 1 / 8 * 30 = 3.75, drawn as 4 px.
                    Dim ammoRec As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(59, 18) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRec)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRec)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRec)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for tile 1790, cell (59, 19).
    ''' </summary>
    Private Sub PictureBoxField1790_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1790.Paint
        If script.MiniUnitInfoOn Then
            ' 1790 - 1771 = 19 is the index used here. A handler that reads a different index
            ' shows a neighbouring cell's bars on this tile.
            Select Case script.FieldState(59, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim backRec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 75 gives 75 / 200 * 30 = 11.25, drawn as 11 px, which leaves 19
                    ' maroon pixels after it.
                    Dim energyRec As New Rectangle(1, script.FieldSideLength - 8, script.Energy(59, 19) / 200 * (script.FieldSideLength - 2), 3)
                    Dim ammoRec As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(59, 19) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRec)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRec)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRec)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for tile 1791, cell (59, 20).
    ''' </summary>
    Private Sub PictureBoxField1791_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1791.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(59, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' At side 24 the track spans x 1..22 and y 16..18, and the ammo row spans y
                    ' 20..22.
                    Dim backRec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim energyRec As New Rectangle(1, script.FieldSideLength - 8, script.Energy(59, 20) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 7 gives 7 / 8 * 30 = 26.25, drawn as 26 px.
                    Dim ammoRec As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(59, 20) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRec)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRec)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRec)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for tile 1792, cell (59, 21).
    ''' </summary>
    Private Sub PictureBoxField1792_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1792.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(59, 21)
                ' Every listed code gets the same bars. Nothing drawn here tells one listed code
                ' from another.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim backRec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim energyRec As New Rectangle(1, script.FieldSideLength - 8, script.Energy(59, 21) / 200 * (script.FieldSideLength - 2), 3)
                    Dim ammoRec As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(59, 21) / 8 * (script.FieldSideLength - 2), 3)
                    ' Swapping this fill with the lime one would hide the energy bar under the
                    ' full-width maroon track.
                    e.Graphics.FillRectangle(Brushes.Maroon, backRec)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRec)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRec)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for tile 1793, cell (59, 22).
    ''' </summary>
    Private Sub PictureBoxField1793_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1793.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(59, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim backRec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 125 gives 125 / 200 * 30 = 18.75, drawn as 19 px.
                    Dim energyRec As New Rectangle(1, script.FieldSideLength - 8, script.Energy(59, 22) / 200 * (script.FieldSideLength - 2), 3)
                    ' Ammo 4 gives exactly half the track width, 15 px at side 32.
                    Dim ammoRec As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(59, 22) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRec)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRec)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRec)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for tile 1794, cell (59, 23).
    ''' </summary>
    Private Sub PictureBoxField1794_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1794.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(59, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The width is the side minus 2, so the bars keep one clear pixel column at
                    ' each edge: x 0 and x 31 at side 32.
                    Dim backRec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 190 gives 28.5, which rounds to the even value 28.
                    Dim energyRec As New Rectangle(1, script.FieldSideLength - 8, script.Energy(59, 23) / 200 * (script.FieldSideLength - 2), 3)
                    Dim ammoRec As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(59, 23) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRec)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRec)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRec)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for tile 1795, cell (59, 24).
    ''' </summary>
    Private Sub PictureBoxField1795_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1795.Paint
        If script.MiniUnitInfoOn Then
            ' 1795 - 1771 = 24, the second index used for all three reads in this handler.
            Select Case script.FieldState(59, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim backRec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim energyRec As New Rectangle(1, script.FieldSideLength - 8, script.Energy(59, 24) / 200 * (script.FieldSideLength - 2), 3)
                    ' The ammo row has no maroon track behind it, so with zero ammo that row shows
                    ' the tile picture unchanged.
                    Dim ammoRec As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(59, 24) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRec)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRec)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRec)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for tile 1796, cell (59, 25).
    ''' </summary>
    Private Sub PictureBoxField1796_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1796.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(59, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim backRec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 60 gives 60 / 200 * 30 = 9 px exactly, so no rounding is involved.
                    Dim energyRec As New Rectangle(1, script.FieldSideLength - 8, script.Energy(59, 25) / 200 * (script.FieldSideLength - 2), 3)
                    ' At side 40 the ammo row spans y 36..38, and ammo 4 gives 4 / 8 * 38 = 19 px.
                    Dim ammoRec As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(59, 25) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRec)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRec)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRec)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for tile 1797, cell (59, 26).
    ''' </summary>
    Private Sub PictureBoxField1797_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1797.Paint
        If script.MiniUnitInfoOn Then
            ' 1797 - 1771 = 26, the index that all three reads here must share.
            Select Case script.FieldState(59, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim backRec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 110 gives 16.5, which rounds to the even value 16.
                    Dim energyRec As New Rectangle(1, script.FieldSideLength - 8, script.Energy(59, 26) / 200 * (script.FieldSideLength - 2), 3)
                    Dim ammoRec As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(59, 26) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRec)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRec)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRec)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for tile 1798, cell (59, 27).
    ''' </summary>
    Private Sub PictureBoxField1798_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1798.Paint
        If script.MiniUnitInfoOn Then
            ' The Select Case reads FieldState once, and the Energy and Ammo reads below come from
            ' that same cell, (59, 27).
            Select Case script.FieldState(59, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim backRec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 150 at side 40 gives 150 / 200 * 38 = 28.5, which rounds to the even
                    ' value 28.
                    Dim energyRec As New Rectangle(1, script.FieldSideLength - 8, script.Energy(59, 27) / 200 * (script.FieldSideLength - 2), 3)
                    Dim ammoRec As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(59, 27) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRec)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRec)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRec)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for tile 1799, cell (59, 28).
    ''' </summary>
    Private Sub PictureBoxField1799_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1799.Paint
        If script.MiniUnitInfoOn Then
            ' 1799 - 1771 = 28, matching the index used in this handler.
            Select Case script.FieldState(59, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim backRec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim energyRec As New Rectangle(1, script.FieldSideLength - 8, script.Energy(59, 28) / 200 * (script.FieldSideLength - 2), 3)
                    ' Both bars are 3 px tall, the same as the track, so the energy and ammo rows
                    ' differ only in their y offset.
                    Dim ammoRec As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(59, 28) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRec)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRec)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRec)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Same bars for tile 1800, cell (59, 29).
    ''' </summary>
    Private Sub PictureBoxField1800_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1800.Paint
        If script.MiniUnitInfoOn Then
            ' 1800 - 1771 = 29 is the last second index in this sequence of handlers.
            Select Case script.FieldState(59, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim backRec As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 90 gives 90 / 200 * 30 = 13.5, which rounds to the even value 14.
                    Dim energyRec As New Rectangle(1, script.FieldSideLength - 8, script.Energy(59, 29) / 200 * (script.FieldSideLength - 2), 3)
                    Dim ammoRec As New Rectangle(1, script.FieldSideLength - 4, script.Ammo(59, 29) / 8 * (script.FieldSideLength - 2), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, backRec)
                    e.Graphics.FillRectangle(Brushes.Lime, energyRec)
                    e.Graphics.FillRectangle(Brushes.Yellow, ammoRec)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Surrender makes the side whose turn it is lose. The click sound plays first, then the
    ''' opponent's win is applied.
    ''' </summary>
    Private Sub LabelCapitulate_Click(sender As System.Object, e As System.EventArgs) Handles LabelCapitulate.Click
        ' The click sound is requested before the win call, so it is issued before the result is
        ' applied.
        script.PlaySound(My.Resources.Click)
        ' Any state where BlueTurn is False counts as Red's turn, so Blue is then declared the
        ' winner.
        If script.BlueTurn Then
            ' BlueTurn True means Blue is surrendering, so Red is declared the winner.
            script.RedWin()
        Else
            script.BlueWin()
        End If
    End Sub
    Private Sub LabelCapitulate_MouseEnter(sender As System.Object, e As System.EventArgs) Handles LabelCapitulate.MouseEnter
        ' Pointer entry sets the yellow hover image, and the leave handler below clears it.
        ' Together the two handlers switch between that image and none.
        LabelCapitulate.Image = My.Resources.LabelHoverYellow
    End Sub
    Private Sub LabelCapitulate_MouseLeave(sender As System.Object, e As System.EventArgs) Handles LabelCapitulate.MouseLeave
        ' The handler sets Nothing rather than a stored image, so the label has no image at all
        ' once the pointer leaves.
        LabelCapitulate.Image = Nothing
    End Sub
End Class
