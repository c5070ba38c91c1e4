' Paints small status bars over the field cells of row 54, with one Paint handler per cell picture
' box: PictureBoxField1625 through PictureBoxField1646 are bound, in order, to script columns 4
' through 25. A handler draws only when script.MiniUnitInfoOn is True and the cell's FieldState is
' one of twelve listed codes. Any other code leaves the cell as its own image drew it. Energy is
' scaled against 200 and ammo against 8, both across FieldSideLength - 2 pixels, so the bars keep
' a one-pixel margin on each side. Every handler only reads the shared script object and draws on
' its own control's Graphics, so the order in which they run does not matter.
Option Strict On
Option Explicit On
Option Infer Off

Imports System.Math
Imports System.Media
Imports Microsoft.VisualBasic.FileIO

Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

#Region "Field - PictureBoxField's Paint(Mini Unit's Info)"
#Region "Row 54"
    ''' <summary>
    ''' Control 1625 reads column 4, and each following handler adds one to both numbers. A
    ''' PictureBox raises Paint after drawing its image, so these bars land on top of the cell
    ''' picture.
    ''' </summary>
    Private Sub PictureBoxField1625_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1625.Paint
        ' The flag is read on every repaint. Toggling it therefore shows or hides the bars only
        ' when the box is next repainted.
        If script.MiniUnitInfoOn = True Then
            ' Only the listed codes draw bars. Codes such as 0, 3, 6, 9 and 12 through 15 match no
            ' Case, and with no Case Else they paint nothing.
            Select Case script.FieldState(54, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar, AmmoBar, EnergyEmptyBar As Rectangle
                    ' The background track spans the full inner width and is 3 pixels tall,
                    ' starting 8 pixels above the bottom edge. With FieldSideLength 32 it covers x
                    ' 1 to 30 and y 24 to 26.
                    EnergyEmptyBar = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' In Visual Basic "/" is floating-point division, so an integer energy value
                    ' is not truncated before scaling. CInt, which Option Strict requires here,
                    ' then rounds a .5 tie to the even neighbour. For example, side 32 and energy
                    ' 150 give 150 / 200 * 30 = 22.5, which becomes 22.
                    EnergyBar = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(54, 4) / 200 * (script.FieldSideLength - 2)), 3)
                    ' The ammo bar starts 4 pixels above the bottom, leaving a one-pixel gap below
                    ' the energy track (y 28 to 30 for side 32). Ammo 5 gives 5 / 8 * 30 = 18.75,
                    ' which rounds to 19; ammo 8 fills all 30 pixels.
                    AmmoBar = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(54, 4) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Maroon is filled before lime so the lime part covers it and only the spent
                    ' share of energy stays maroon. If the two calls were swapped, the track would
                    ' hide the energy level.
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyEmptyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    ' The ammo bar has no background track. An ammo value of 0 gives a zero-width
                    ' rectangle, so that strip shows the cell image unchanged.
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Control 1626 reads column 5. With FieldSideLength 40 the inner width is 38, so energy 50
    ''' gives 50 / 200 * 38 = 9.5, which rounds half-to-even to 10 pixels.
    ''' </summary>
    Private Sub PictureBoxField1626_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1626.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(54, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar, AmmoBar, EnergyEmptyBar As Rectangle
                    EnergyEmptyBar = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyBar = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(54, 5) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With side 40, ammo 1 gives 38 / 8 = 4.75, rounded to 5 pixels. Ammo 4 gives
                    ' exactly 19.
                    AmmoBar = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(54, 5) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyEmptyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Control 1627 reads column 6. A state of 3 or 6 skips the Select body entirely, so no bars
    ''' appear even when energy and ammo hold values.
    ''' </summary>
    Private Sub PictureBoxField1627_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1627.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(54, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar, AmmoBar, EnergyEmptyBar As Rectangle
                    EnergyEmptyBar = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With side 24 the inner width is 22, and energy 200 gives exactly 22 pixels.
                    ' The lime bar then matches the maroon track and no maroon shows.
                    EnergyBar = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(54, 6) / 200 * (script.FieldSideLength - 2)), 3)
                    AmmoBar = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(54, 6) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyEmptyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Control 1628 reads column 7. The rectangles are rebuilt from FieldSideLength on every paint,
    ''' so a new side length resizes the bars on the next repaint.
    ''' </summary>
    Private Sub PictureBoxField1628_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1628.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(54, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar, AmmoBar, EnergyEmptyBar As Rectangle
                    EnergyEmptyBar = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyBar = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(54, 7) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With side 24, ammo 2 gives 2 / 8 * 22 = 5.5, which rounds to the even 6. The
                    ' bar occupies y 20 to 22.
                    AmmoBar = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(54, 7) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyEmptyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Control 1629 reads column 8. With side 16 the energy rows are y 8 to 10 and the ammo rows
    ''' are y 12 to 14, inside a 14-pixel inner width.
    ''' </summary>
    Private Sub PictureBoxField1629_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1629.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(54, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar, AmmoBar, EnergyEmptyBar As Rectangle
                    EnergyEmptyBar = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With side 16, energy 100 gives 100 / 200 * 14 = 7 pixels, exactly half of
                    ' the track.
                    EnergyBar = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(54, 8) / 200 * (script.FieldSideLength - 2)), 3)
                    AmmoBar = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(54, 8) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyEmptyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Control 1630 reads column 9. Energy 1 with side 32 gives 0.15, which rounds to 0, so a
    ''' nearly drained value shows a solid maroon track.
    ''' </summary>
    Private Sub PictureBoxField1630_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1630.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(54, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar, AmmoBar, EnergyEmptyBar As Rectangle
                    EnergyEmptyBar = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyBar = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(54, 9) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With side 32, ammo 7 gives 7 / 8 * 30 = 26.25, rounded to 26 pixels.
                    AmmoBar = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(54, 9) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyEmptyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Control 1631 reads column 10. State code 10 is in the list and draws bars, while the
    ''' neighbouring codes 9 and 12 do not.
    ''' </summary>
    Private Sub PictureBoxField1631_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1631.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(54, 10)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar, AmmoBar, EnergyEmptyBar As Rectangle
                    EnergyEmptyBar = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With side 48 the inner width is 46, so energy 30 gives 30 / 200 * 46 = 6.9,
                    ' rounded to 7.
                    EnergyBar = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(54, 10) / 200 * (script.FieldSideLength - 2)), 3)
                    AmmoBar = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(54, 10) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyEmptyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Control 1632 reads column 11. The three rectangles are Structure values local to this call,
    ''' so nothing carries over between repaints of this cell or any other.
    ''' </summary>
    Private Sub PictureBoxField1632_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1632.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(54, 11)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar, AmmoBar, EnergyEmptyBar As Rectangle
                    EnergyEmptyBar = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyBar = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(54, 11) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With side 48, ammo 6 gives 6 / 8 * 46 = 34.5, which rounds half-to-even to
                    ' 34.
                    AmmoBar = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(54, 11) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyEmptyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Control 1633 reads column 12. Codes 12 through 15 are absent from the list, while 16 through
    ''' 19 are all present.
    ''' </summary>
    Private Sub PictureBoxField1633_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1633.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(54, 12)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar, AmmoBar, EnergyEmptyBar As Rectangle
                    EnergyEmptyBar = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With side 32, energy 175 gives 175 / 200 * 30 = 26.25, rounded to 26 pixels.
                    EnergyBar = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(54, 12) / 200 * (script.FieldSideLength - 2)), 3)
                    AmmoBar = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(54, 12) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyEmptyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Control 1634 reads column 13. The Brushes members are shared system brushes, so they are
    ''' used directly and must not be disposed here.
    ''' </summary>
    Private Sub PictureBoxField1634_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1634.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(54, 13)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar, AmmoBar, EnergyEmptyBar As Rectangle
                    EnergyEmptyBar = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyBar = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(54, 13) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With side 32, ammo 0 yields width 0, and the yellow fill draws nothing.
                    AmmoBar = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(54, 13) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyEmptyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Control 1635 reads column 14. All three bars start at x 1, which keeps the left margin equal
    ''' to the one pixel left on the right by the - 2.
    ''' </summary>
    Private Sub PictureBoxField1635_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1635.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(54, 14)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar, AmmoBar, EnergyEmptyBar As Rectangle
                    EnergyEmptyBar = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With side 20 the inner width is 18, so energy 90 gives 90 / 200 * 18 = 8.1,
                    ' rounded to 8.
                    EnergyBar = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(54, 14) / 200 * (script.FieldSideLength - 2)), 3)
                    AmmoBar = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(54, 14) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyEmptyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Control 1636 reads column 15. The event's Graphics belongs to this picture box, so all
    ''' coordinates are local to the cell, with 0,0 at its top-left corner.
    ''' </summary>
    Private Sub PictureBoxField1636_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1636.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(54, 15)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar, AmmoBar, EnergyEmptyBar As Rectangle
                    EnergyEmptyBar = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With side 20, energy 160 gives 160 / 200 * 18 = 14.4, rounded to 14.
                    EnergyBar = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(54, 15) / 200 * (script.FieldSideLength - 2)), 3)
                    AmmoBar = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(54, 15) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyEmptyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Control 1637 reads column 16. The cell indices are written as constants, so binding a
    ''' control to a different cell means editing all three index pairs in its handler.
    ''' </summary>
    Private Sub PictureBoxField1637_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1637.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(54, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar, AmmoBar, EnergyEmptyBar As Rectangle
                    EnergyEmptyBar = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyBar = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(54, 16) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With side 20, ammo 3 gives 3 / 8 * 18 = 6.75, rounded to 7 pixels.
                    AmmoBar = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(54, 16) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyEmptyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Control 1638 reads column 17, with the same state filter, scaling and drawing order as its
    ''' neighbours.
    ''' </summary>
    Private Sub PictureBoxField1638_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1638.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(54, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar, AmmoBar, EnergyEmptyBar As Rectangle
                    EnergyEmptyBar = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With side 40, energy 20 gives 20 / 200 * 38 = 3.8, rounded to 4 pixels of
                    ' lime over the maroon track.
                    EnergyBar = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(54, 17) / 200 * (script.FieldSideLength - 2)), 3)
                    AmmoBar = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(54, 17) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyEmptyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Control 1639 reads column 18. Its state, energy and ammo all come from the same (54, 18)
    ''' entry, so the bars always describe a single cell.
    ''' </summary>
    Private Sub PictureBoxField1639_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1639.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(54, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar, AmmoBar, EnergyEmptyBar As Rectangle
                    EnergyEmptyBar = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyBar = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(54, 18) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With side 40, ammo 8 gives 8 / 8 * 38 = 38, which fills the inner width.
                    AmmoBar = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(54, 18) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyEmptyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Control 1640 reads column 19. The bars are drawn only during Paint and are never stored, so
    ''' any repaint redraws them from current values.
    ''' </summary>
    Private Sub PictureBoxField1640_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1640.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(54, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar, AmmoBar, EnergyEmptyBar As Rectangle
                    EnergyEmptyBar = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With side 36 the inner width is 34, so energy 75 gives 75 / 200 * 34 =
                    ' 12.75, rounded to 13.
                    EnergyBar = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(54, 19) / 200 * (script.FieldSideLength - 2)), 3)
                    AmmoBar = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(54, 19) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyEmptyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Control 1641 reads column 20. If the flag is off, the Select is not evaluated at all, so
    ''' FieldState is not read for this cell.
    ''' </summary>
    Private Sub PictureBoxField1641_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1641.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(54, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar, AmmoBar, EnergyEmptyBar As Rectangle
                    EnergyEmptyBar = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyBar = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(54, 20) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With side 36, ammo 4 gives 4 / 8 * 34 = 17 pixels, exactly half.
                    AmmoBar = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(54, 20) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyEmptyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Control 1642 reads column 21. Energy and ammo use separate divisors, 200 and 8, so their
    ''' bars are not comparable pixel for pixel.
    ''' </summary>
    Private Sub PictureBoxField1642_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1642.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(54, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar, AmmoBar, EnergyEmptyBar As Rectangle
                    EnergyEmptyBar = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With side 36, energy 190 gives 190 / 200 * 34 = 32.3, rounded to 32, which
                    ' leaves two maroon pixels at the right.
                    EnergyBar = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(54, 21) / 200 * (script.FieldSideLength - 2)), 3)
                    AmmoBar = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(54, 21) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyEmptyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Control 1643 reads column 22, with the same twelve drawing codes.
    ''' </summary>
    Private Sub PictureBoxField1643_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1643.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(54, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar, AmmoBar, EnergyEmptyBar As Rectangle
                    EnergyEmptyBar = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With side 28 the inner width is 26, so energy 10 gives 10 / 200 * 26 = 1.3,
                    ' rounded to a single lime pixel.
                    EnergyBar = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(54, 22) / 200 * (script.FieldSideLength - 2)), 3)
                    AmmoBar = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(54, 22) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyEmptyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Control 1644 reads column 23, again with one row of overlay bars near the bottom of the
    ''' cell.
    ''' </summary>
    Private Sub PictureBoxField1644_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1644.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(54, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar, AmmoBar, EnergyEmptyBar As Rectangle
                    EnergyEmptyBar = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyBar = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(54, 23) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With side 28, ammo 1 gives 26 / 8 = 3.25, rounded to 3 pixels.
                    AmmoBar = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(54, 23) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyEmptyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Control 1645 reads column 24, the second-to-last cell handled for this row.
    ''' </summary>
    Private Sub PictureBoxField1645_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1645.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(54, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar, AmmoBar, EnergyEmptyBar As Rectangle
                    EnergyEmptyBar = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' With side 28, energy 140 gives 140 / 200 * 26 = 18.2, rounded to 18.
                    EnergyBar = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(54, 24) / 200 * (script.FieldSideLength - 2)), 3)
                    AmmoBar = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(54, 24) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyEmptyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Control 1646 reads column 25, the last cell of row 54 handled here.
    ''' </summary>
    Private Sub PictureBoxField1646_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1646.Paint
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(54, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim EnergyBar, AmmoBar, EnergyEmptyBar As Rectangle
                    EnergyEmptyBar = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    EnergyBar = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(54, 25) / 200 * (script.FieldSideLength - 2)), 3)
                    ' With side 28, ammo 5 gives 5 / 8 * 26 = 16.25, rounded to 16 pixels.
                    AmmoBar = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(54, 25) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, EnergyEmptyBar)
                    e.Graphics.FillRectangle(Brushes.Lime, EnergyBar)
                    e.Graphics.FillRectangle(Brushes.Yellow, AmmoBar)
            End Select
        End If
    End Sub
#End Region
#End Region

End Class
