' Draws small status bars over single field cells of the game board while the mini unit info
' display is switched on. Each Paint handler is wired to one picture box and reads one fixed cell
' of the script's FieldState, Energy and Ammo arrays, so those arrays must hold the cell's values
' before the control repaints. If the cell's state code is in the shared list, the handler draws
' three bars sized from FieldSideLength: a maroon track, a lime energy bar scaled against 200 and
' a yellow ammo bar scaled against 8. Nothing is kept between paints, and every handler rebuilds
' its rectangles from the script state each time it runs.
Imports System.IO 'SaveとLoadのため追加
Imports System.Text 'SaveとLoadのため追加
Imports System.Threading '追加
Imports Renmelix.Script
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paints the overlay for picture box 613, which shows cell (20, 12). In these handlers the box
    ''' number is row * 30 + column + 1, so 20 * 30 + 12 + 1 gives 613. The graphics object comes
    ''' from the Paint event, so the bars last only until the next repaint and have to be drawn
    ''' again each time.
    ''' </summary>
    Private Sub PictureBoxField613_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField613.Paint
        ' When the flag is False the handler draws nothing extra. Setting the flag does not
        ' repaint the box by itself, so the change appears only when the control next repaints.
        If script.MiniUnitInfoOn = True Then
            ' Only the listed state codes get bars. Codes 0, 3, 6, 9 and 12 to 15 between 0 and
            ' 19, and any code above 19, leave the cell without an overlay.
            Select Case script.FieldState(20, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The track starts at x = 1 and is side - 2 wide, which leaves a one-pixel
                    ' margin on each side. With a side of 32 it covers x 1 to 30 and rows 24 to
                    ' 26. The ammo bar at side - 4 then takes rows 28 to 30, with one blank row
                    ' between the bars.
                    Dim RectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The "/" operator divides as floating point, so a small energy is not cut to
                    ' zero before the scaling. CInt then rounds to the nearest integer, and a tie
                    ' goes to the even one. With side 32 the width is 30, and energy 150 gives 150
                    ' / 200 * 30 = 22.5, which becomes 22 pixels.
                    Dim RectangleEnergyNow As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 12) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo is scaled against 8 over the same width. With side 32, an ammo of 3
                    ' gives 3 / 8 * 30 = 11.25, which becomes 11 pixels. An ammo of 0 gives a
                    ' width of 0, so no yellow appears.
                    Dim RectangleAmmoNow As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 12) / 8 * (script.FieldSideLength - 2)), 3)
                    ' The maroon track is filled first and the lime bar over it, so the maroon
                    ' still showing marks the energy that is gone. Swapping these two calls would
                    ' hide the lime bar. The ammo bar has no track of its own.
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergyNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmoNow)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Draws the same overlay for box 614 and cell (20, 13), because 20 * 30 + 13 + 1 is 614. A
    ''' change to the bar layout has to be copied into every one of these handlers, or the cells
    ''' will look different from each other.
    ''' </summary>
    Private Sub PictureBoxField614_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField614.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(20, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 40 the track is 38 wide. An energy of 200 gives 200 / 200 *
                    ' 38 = 38, so the lime bar covers the whole track.
                    Dim RectangleEnergyNow As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 13) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmoNow As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 13) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergyNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmoNow)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Draws the overlay for box 615, which reads cell (20, 14) from the script arrays.
    ''' </summary>
    Private Sub PictureBoxField615_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField615.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(20, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' An energy of 0 gives a lime width of 0. The fill then draws nothing and only
                    ' the maroon track shows.
                    Dim RectangleEnergyNow As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 14) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmoNow As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 14) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergyNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmoNow)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Draws the overlay for box 616 and cell (20, 15), because 20 * 30 + 15 + 1 is 616.
    ''' </summary>
    Private Sub PictureBoxField616_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField616.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(20, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergyNow As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 15) / 200 * (script.FieldSideLength - 2)), 3)
                    ' A full ammo of 8 makes the yellow bar as wide as the track. With a side of
                    ' 24 that is 8 / 8 * 22 = 22 pixels.
                    Dim RectangleAmmoNow As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 15) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergyNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmoNow)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Draws the overlay for box 617, which reads cell (20, 16).
    ''' </summary>
    Private Sub PictureBoxField617_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField617.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(20, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With a side of 20 the track is 18 wide. An energy of 50 gives 50 / 200 * 18
                    ' = 4.5, and CInt rounds that tie to the even value 4.
                    Dim RectangleEnergyNow As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 16) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmoNow As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 16) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergyNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmoNow)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Draws the overlay for box 618 and cell (20, 17), because 20 * 30 + 17 + 1 is 618.
    ''' </summary>
    Private Sub PictureBoxField618_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField618.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(20, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergyNow As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 17) / 200 * (script.FieldSideLength - 2)), 3)
                    ' The ammo bar sits 4 pixels below the energy bar. With a side of 30 the
                    ' energy bars start at y 22 and the ammo bar starts at y 26.
                    Dim RectangleAmmoNow As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 17) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergyNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmoNow)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Draws the overlay for box 619, which reads cell (20, 18).
    ''' </summary>
    Private Sub PictureBoxField619_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField619.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(20, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' An energy of 100 with a side of 32 gives 100 / 200 * 30 = 15, so the lime
                    ' bar covers exactly half of the 30-pixel track.
                    Dim RectangleEnergyNow As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 18) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmoNow As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 18) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergyNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmoNow)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Draws the overlay for box 620 and cell (20, 19), because 20 * 30 + 19 + 1 is 620.
    ''' </summary>
    Private Sub PictureBoxField620_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField620.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(20, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergyNow As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 19) / 200 * (script.FieldSideLength - 2)), 3)
                    ' An ammo of 1 with a side of 32 gives 30 / 8 = 3.75, which CInt rounds up to
                    ' 4 pixels.
                    Dim RectangleAmmoNow As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 19) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergyNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmoNow)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Draws the overlay for box 621, which reads cell (20, 20).
    ''' </summary>
    Private Sub PictureBoxField621_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField621.Paint
        If script.MiniUnitInfoOn = True Then
            ' A cell whose state is 3 gets no bars here, even while MiniUnitInfoOn is True,
            ' because 3 is not in the list.
            Select Case script.FieldState(20, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergyNow As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 20) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmoNow As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 20) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergyNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmoNow)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Draws the overlay for box 622 and cell (20, 21), because 20 * 30 + 21 + 1 is 622.
    ''' </summary>
    Private Sub PictureBoxField622_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField622.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(20, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergyNow As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 21) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmoNow As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 21) / 8 * (script.FieldSideLength - 2)), 3)
                    ' The track is filled before the lime and yellow bars, so both stay visible on
                    ' top of it.
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergyNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmoNow)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Draws the overlay for box 623, which reads cell (20, 22).
    ''' </summary>
    Private Sub PictureBoxField623_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField623.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(20, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergyNow As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 22) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmoNow As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 22) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergyNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmoNow)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Draws the overlay for box 624 and cell (20, 23), because 20 * 30 + 23 + 1 is 624.
    ''' </summary>
    Private Sub PictureBoxField624_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField624.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(20, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The energy width comes only from this cell's Energy value and the current
                    ' FieldSideLength. When the side length changes, the bars rescale on the next
                    ' paint.
                    Dim RectangleEnergyNow As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 23) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmoNow As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 23) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergyNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmoNow)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Draws the overlay for box 625, which reads cell (20, 24).
    ''' </summary>
    Private Sub PictureBoxField625_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField625.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(20, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergyNow As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 24) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmoNow As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 24) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergyNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmoNow)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Draws the overlay for box 626 and cell (20, 25), because 20 * 30 + 25 + 1 is 626.
    ''' </summary>
    Private Sub PictureBoxField626_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField626.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(20, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergyNow As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 25) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmoNow As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 25) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergyNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmoNow)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Draws the overlay for box 627, which reads cell (20, 26).
    ''' </summary>
    Private Sub PictureBoxField627_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField627.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(20, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergyNow As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 26) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmoNow As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 26) / 8 * (script.FieldSideLength - 2)), 3)
                    ' As in every handler, the maroon track is drawn first so that the lime and
                    ' yellow fills land on top of it.
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergyNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmoNow)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Draws the overlay for box 628 and cell (20, 27), because 20 * 30 + 27 + 1 is 628.
    ''' </summary>
    Private Sub PictureBoxField628_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField628.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(20, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergyNow As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 27) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmoNow As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 27) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergyNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmoNow)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Draws the overlay for box 629, which reads cell (20, 28).
    ''' </summary>
    Private Sub PictureBoxField629_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField629.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(20, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergyNow As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 28) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmoNow As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 28) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergyNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmoNow)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Draws the overlay for box 630 and cell (20, 29). Column 29 is the last one in row 20, since
    ''' 20 * 30 + 29 + 1 is 630, and the next box begins row 21.
    ''' </summary>
    Private Sub PictureBoxField630_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField630.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(20, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergyNow As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(20, 29) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmoNow As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(20, 29) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergyNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmoNow)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Draws the overlay for box 631, where the column index goes back to 0 for the new row: 21 *
    ''' 30 + 0 + 1 is 631, so this box reads cell (21, 0).
    ''' </summary>
    Private Sub PictureBoxField631_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField631.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(21, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The column index here is 0, not 30, so a box number has to be turned into
                    ' its row and column before it is used to index the arrays.
                    Dim RectangleEnergyNow As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(21, 0) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmoNow As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(21, 0) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergyNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmoNow)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Draws the overlay for box 632, which reads cell (21, 1).
    ''' </summary>
    Private Sub PictureBoxField632_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField632.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(21, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergyNow As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(21, 1) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmoNow As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(21, 1) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergyNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmoNow)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Draws the overlay for box 633 and cell (21, 2), because 21 * 30 + 2 + 1 is 633.
    ''' </summary>
    Private Sub PictureBoxField633_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField633.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(21, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergyNow As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(21, 2) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmoNow As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(21, 2) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergyNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmoNow)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Draws the overlay for box 634 and cell (21, 3), because 21 * 30 + 3 + 1 is 634. It uses the
    ''' same state list, the same scales of 200 and 8, and the same layout as every other handler.
    ''' </summary>
    Private Sub PictureBoxField634_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField634.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(21, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim RectangleEnergyMax As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    Dim RectangleEnergyNow As New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(21, 3) / 200 * (script.FieldSideLength - 2)), 3)
                    Dim RectangleAmmoNow As New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(21, 3) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, RectangleEnergyMax)
                    e.Graphics.FillRectangle(Brushes.Lime, RectangleEnergyNow)
                    e.Graphics.FillRectangle(Brushes.Yellow, RectangleAmmoNow)
            End Select
        End If
    End Sub
End Class
