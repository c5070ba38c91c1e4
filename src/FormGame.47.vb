' Draws small energy and ammo bars over twenty-two field picture boxes, each reading one cell of
' row 16 in the shared script object's FieldState, Energy and Ammo tables. Every handler does the
' same three steps. It returns unless MiniUnitInfoOn is True, then returns unless the cell's state
' is one of twelve listed codes, then paints a maroon track with a lime energy fill on top and a
' yellow ammo fill below it. All sizes come from script.FieldSideLength, so the bars scale with
' that value. The handlers only read script, change no state, and run whenever Windows Forms
' raises Paint for their box.
Option Strict On
Option Explicit On
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Partial Public Class FormGame
    Inherits Form

    ''' <summary>
    ''' Box 481 shows cell (16, 0). Each following handler moves one column to the right, up to box
    ''' 502 at (16, 21), so a box's number is always its column index plus 481.
    ''' </summary>
    Private Sub PictureBoxField481_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField481.Paint

        ' The flag is read on every paint, so a change to it shows only when this box next
        ' repaints. While it is False, nothing is drawn for this cell.
        If script.MiniUnitInfoOn = True Then
            ' Visual Basic Select Case does not fall through. Each empty Case matches its value
            ' and leaves the Select, so only the twelve listed states reach the drawing code. Any
            ' other state returns early, including 0, 3, 6, 9, 12 to 15, negatives and anything
            ' above 19.
            Select Case script.FieldState(16, 0)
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
                    Exit Sub
            End Select
            ' The track sits one pixel in from each side, is three pixels tall and starts 8 pixels
            ' above the bottom edge. With FieldSideLength 40 it spans x 1 to 38 and rows 32 to 34.
            Dim rectTotal As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy is scaled so that 200 fills the track. The / operator always divides in
            ' floating point, and Option Strict requires the explicit CType back to Int32, which
            ' rounds to the nearest integer with ties to even. With side 40 and energy 150, 150 /
            ' 200 * 38 = 28.5, so the fill is drawn 28 pixels wide.
            Dim rectEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CType(script.Energy(16, 0) / 200.0 * (script.FieldSideLength - 2), Int32), 3)
            ' Ammo is scaled so that 8 fills the width, and it is drawn on rows side-4 to side-2.
            ' That leaves a one-pixel gap below the energy bar and one free row at the bottom.
            ' With side 40 and ammo 3, 3 / 8 * 38 = 14.25, so the fill is drawn 14 pixels wide.
            Dim rectAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CType(script.Ammo(16, 0) / 8.0 * (script.FieldSideLength - 2), Int32), 3)
            ' The maroon track is painted first so the lime fill covers its left part and the
            ' unfilled remainder stays maroon. Swapping the two calls would hide the energy fill.
            e.Graphics.FillRectangle(Brushes.Maroon, rectTotal)
            e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
            ' The ammo bar has no track of its own, so the area right of its width shows whatever
            ' was already under those rows.
            e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
        End If

    End Sub

    ''' <summary>
    ''' Same checks and bars as box 481, but for cell (16, 1).
    ''' </summary>
    Private Sub PictureBoxField482_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField482.Paint

        If script.MiniUnitInfoOn = True Then
            ' Each of the twenty-two handlers keeps its own copy of this state list, so a state
            ' code that should show bars has to appear in every one of them.
            Select Case script.FieldState(16, 1)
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
                    Exit Sub
            End Select
            Dim rectTotal As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' An energy of 0 gives a width of 0, so only the maroon track appears. An energy of
            ' exactly 200 gives the full width and covers the track completely.
            Dim rectEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CType(script.Energy(16, 1) / 200.0 * (script.FieldSideLength - 2), Int32), 3)
            ' Ammo 8 fills the full width. With side 40, ammo 4 gives 4 / 8 * 38 = 19 pixels.
            Dim rectAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CType(script.Ammo(16, 1) / 8.0 * (script.FieldSideLength - 2), Int32), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectTotal)
            e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
        End If

    End Sub

    ''' <summary>
    ''' Paints the bars for cell (16, 2).
    ''' </summary>
    Private Sub PictureBoxField483_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField483.Paint

        ' Nothing is drawn for any cell while MiniUnitInfoOn is False, whatever that cell's state
        ' is.
        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(16, 2)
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
                    Exit Sub
            End Select
            ' All coordinates are relative to this box, so every handler uses the same rectangle
            ' values and only the table indices change.
            Dim rectTotal As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With side 30 the track is 28 pixels wide, and energy 50 gives 50 / 200 * 28 = 7
            ' pixels.
            Dim rectEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CType(script.Energy(16, 2) / 200.0 * (script.FieldSideLength - 2), Int32), 3)
            Dim rectAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CType(script.Ammo(16, 2) / 8.0 * (script.FieldSideLength - 2), Int32), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectTotal)
            e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
            ' Brushes.Yellow and the other Brushes members are shared system brushes, so they are
            ' used directly and not disposed here.
            e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
        End If

    End Sub

    ''' <summary>
    ''' Paints the bars for cell (16, 3).
    ''' </summary>
    Private Sub PictureBoxField484_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField484.Paint

        If script.MiniUnitInfoOn = True Then
            ' FieldState is read once per paint. If it changes between paints, the bars follow it
            ' on the next repaint of this box.
            Select Case script.FieldState(16, 3)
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
                    Exit Sub
            End Select
            Dim rectTotal As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With side 40, energy 175 gives 175 / 200 * 38 = 33.25, drawn 33 pixels wide.
            Dim rectEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CType(script.Energy(16, 3) / 200.0 * (script.FieldSideLength - 2), Int32), 3)
            ' With side 40, ammo 7 gives 7 / 8 * 38 = 33.25, also drawn 33 pixels wide.
            Dim rectAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CType(script.Ammo(16, 3) / 8.0 * (script.FieldSideLength - 2), Int32), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectTotal)
            e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
        End If

    End Sub

    ''' <summary>
    ''' Paints the bars for cell (16, 4).
    ''' </summary>
    Private Sub PictureBoxField485_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField485.Paint

        If script.MiniUnitInfoOn = True Then
            ' States 16 through 19 form an unbroken run, while 1, 2, 4, 5, 7, 8, 10 and 11 skip
            ' every third value. Both groups enable the bars in exactly the same way.
            Select Case script.FieldState(16, 4)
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
                    Exit Sub
            End Select
            ' With side 20 the track runs from y 12 to 14 and is 18 pixels wide.
            Dim rectTotal As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rectEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CType(script.Energy(16, 4) / 200.0 * (script.FieldSideLength - 2), Int32), 3)
            ' With side 20, ammo 1 gives 1 / 8 * 18 = 2.25, drawn 2 pixels wide.
            Dim rectAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CType(script.Ammo(16, 4) / 8.0 * (script.FieldSideLength - 2), Int32), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectTotal)
            e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
        End If

    End Sub

    ''' <summary>
    ''' Paints the bars for cell (16, 5).
    ''' </summary>
    Private Sub PictureBoxField486_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField486.Paint

        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(16, 5)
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
                    Exit Sub
            End Select
            Dim rectTotal As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Rounding ties go to the even integer. With side 22 the width is 20, so energy 25
            ' gives 2.5 and draws 2 pixels, while energy 35 gives 3.5 and draws 4.
            Dim rectEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CType(script.Energy(16, 5) / 200.0 * (script.FieldSideLength - 2), Int32), 3)
            ' With side 22, ammo 2 gives 2 / 8 * 20 = 5 pixels.
            Dim rectAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CType(script.Ammo(16, 5) / 8.0 * (script.FieldSideLength - 2), Int32), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectTotal)
            e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
        End If

    End Sub

    ''' <summary>
    ''' Paints the bars for cell (16, 6).
    ''' </summary>
    Private Sub PictureBoxField487_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField487.Paint

        If script.MiniUnitInfoOn = True Then
            ' Only the state decides whether bars appear; Energy and Ammo are not checked. A
            ' listed state with zero energy and zero ammo still draws the empty maroon track.
            Select Case script.FieldState(16, 6)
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
                    Exit Sub
            End Select
            Dim rectTotal As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rectEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CType(script.Energy(16, 6) / 200.0 * (script.FieldSideLength - 2), Int32), 3)
            Dim rectAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CType(script.Ammo(16, 6) / 8.0 * (script.FieldSideLength - 2), Int32), 3)
            ' The three fills run in a fixed order on each paint, and later ones cover earlier
            ' ones where they overlap. Here that happens only between the track and the energy
            ' fill.
            e.Graphics.FillRectangle(Brushes.Maroon, rectTotal)
            e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
        End If

    End Sub

    ''' <summary>
    ''' Paints the bars for cell (16, 7).
    ''' </summary>
    Private Sub PictureBoxField488_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField488.Paint

        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(16, 7)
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
                    Exit Sub
            End Select
            Dim rectTotal As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' Energy 100 is half scale: with side 40 the lime fill covers 19 of the 38 track
            ' pixels.
            Dim rectEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CType(script.Energy(16, 7) / 200.0 * (script.FieldSideLength - 2), Int32), 3)
            ' With side 40, ammo 6 gives 28.5, which rounds to even and draws 28 pixels.
            Dim rectAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CType(script.Ammo(16, 7) / 8.0 * (script.FieldSideLength - 2), Int32), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectTotal)
            e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
        End If

    End Sub

    ''' <summary>
    ''' Paints the bars for cell (16, 8).
    ''' </summary>
    Private Sub PictureBoxField489_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField489.Paint

        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(16, 8)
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
                    Exit Sub
            End Select
            ' rectTotal and rectEnergy share the same x, y and height, so the energy fill always
            ' starts at the track's left edge and never spills above or below it.
            Dim rectTotal As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rectEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CType(script.Energy(16, 8) / 200.0 * (script.FieldSideLength - 2), Int32), 3)
            ' rectAmmo starts 4 pixels above the bottom edge, which is 4 pixels below the top of
            ' the energy bar.
            Dim rectAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CType(script.Ammo(16, 8) / 8.0 * (script.FieldSideLength - 2), Int32), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectTotal)
            e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
        End If

    End Sub

    ''' <summary>
    ''' Paints the bars for cell (16, 9).
    ''' </summary>
    Private Sub PictureBoxField490_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField490.Paint

        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(16, 9)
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
                    Exit Sub
            End Select
            Dim rectTotal As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With side 50 the width is 48. Energy 120 gives 28.8 and draws 29 pixels, and ammo 5
            ' below it gives exactly 30.
            Dim rectEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CType(script.Energy(16, 9) / 200.0 * (script.FieldSideLength - 2), Int32), 3)
            Dim rectAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CType(script.Ammo(16, 9) / 8.0 * (script.FieldSideLength - 2), Int32), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectTotal)
            e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
        End If

    End Sub

    ''' <summary>
    ''' Paints the bars for cell (16, 10). Its bars depend only on that cell and the shared side
    ''' length.
    ''' </summary>
    Private Sub PictureBoxField491_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField491.Paint

        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(16, 10)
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
                    Exit Sub
            End Select
            Dim rectTotal As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With side 40, energy 40 gives 40 / 200 * 38 = 7.6, drawn 8 pixels wide.
            Dim rectEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CType(script.Energy(16, 10) / 200.0 * (script.FieldSideLength - 2), Int32), 3)
            Dim rectAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CType(script.Ammo(16, 10) / 8.0 * (script.FieldSideLength - 2), Int32), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectTotal)
            e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
        End If

    End Sub

    ''' <summary>
    ''' Paints the bars for cell (16, 11).
    ''' </summary>
    Private Sub PictureBoxField492_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField492.Paint

        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(16, 11)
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
                    Exit Sub
            End Select
            Dim rectTotal As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rectEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CType(script.Energy(16, 11) / 200.0 * (script.FieldSideLength - 2), Int32), 3)
            ' With side 30, ammo 8 gives the full 28 pixels, the same width as the track above it.
            Dim rectAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CType(script.Ammo(16, 11) / 8.0 * (script.FieldSideLength - 2), Int32), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectTotal)
            e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
        End If

    End Sub

    ''' <summary>
    ''' Paints the bars for cell (16, 12).
    ''' </summary>
    Private Sub PictureBoxField493_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField493.Paint

        If script.MiniUnitInfoOn = True Then
            ' A state of 3 or 12 leaves this box without bars even when the flag is on.
            Select Case script.FieldState(16, 12)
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
                    Exit Sub
            End Select
            Dim rectTotal As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rectEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CType(script.Energy(16, 12) / 200.0 * (script.FieldSideLength - 2), Int32), 3)
            Dim rectAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CType(script.Ammo(16, 12) / 8.0 * (script.FieldSideLength - 2), Int32), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectTotal)
            e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
        End If

    End Sub

    ''' <summary>
    ''' Paints the bars for cell (16, 13).
    ''' </summary>
    Private Sub PictureBoxField494_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField494.Paint

        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(16, 13)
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
                    Exit Sub
            End Select
            Dim rectTotal As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With side 40, energy 2 gives 0.38, which rounds to 0, so no lime shows. Energy 3
            ' gives 0.57 and draws 1 pixel.
            Dim rectEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CType(script.Energy(16, 13) / 200.0 * (script.FieldSideLength - 2), Int32), 3)
            Dim rectAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CType(script.Ammo(16, 13) / 8.0 * (script.FieldSideLength - 2), Int32), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectTotal)
            e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
        End If

    End Sub

    ''' <summary>
    ''' Paints the bars for cell (16, 14).
    ''' </summary>
    Private Sub PictureBoxField495_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField495.Paint

        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(16, 14)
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
                    Exit Sub
            End Select
            Dim rectTotal As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rectEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CType(script.Energy(16, 14) / 200.0 * (script.FieldSideLength - 2), Int32), 3)
            ' With side 40 each unit of ammo adds 4.75 pixels before rounding, so ammo 1 draws 5
            ' pixels and ammo 2 draws exactly 9.5, rounded to even as 10.
            Dim rectAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CType(script.Ammo(16, 14) / 8.0 * (script.FieldSideLength - 2), Int32), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectTotal)
            e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
        End If

    End Sub

    ''' <summary>
    ''' Paints the bars for cell (16, 15).
    ''' </summary>
    Private Sub PictureBoxField496_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField496.Paint

        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(16, 15)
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
                    Exit Sub
            End Select
            ' The track width of side-2 is also the full-scale width of both fills, so changing it
            ' here without changing the two lines below would misalign the fills against the
            ' track.
            Dim rectTotal As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rectEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CType(script.Energy(16, 15) / 200.0 * (script.FieldSideLength - 2), Int32), 3)
            Dim rectAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CType(script.Ammo(16, 15) / 8.0 * (script.FieldSideLength - 2), Int32), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectTotal)
            e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
        End If

    End Sub

    ''' <summary>
    ''' Paints the bars for cell (16, 16).
    ''' </summary>
    Private Sub PictureBoxField497_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField497.Paint

        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(16, 16)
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
                    Exit Sub
            End Select
            Dim rectTotal As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With side 24 the width is 22, and energy 100 gives 11 pixels.
            Dim rectEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CType(script.Energy(16, 16) / 200.0 * (script.FieldSideLength - 2), Int32), 3)
            Dim rectAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CType(script.Ammo(16, 16) / 8.0 * (script.FieldSideLength - 2), Int32), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectTotal)
            e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
        End If

    End Sub

    ''' <summary>
    ''' Paints the bars for cell (16, 17).
    ''' </summary>
    Private Sub PictureBoxField498_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField498.Paint

        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(16, 17)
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
                    Exit Sub
            End Select
            Dim rectTotal As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rectEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CType(script.Energy(16, 17) / 200.0 * (script.FieldSideLength - 2), Int32), 3)
            ' With side 24, ammo 4 gives 11 pixels, matching a half-scale energy fill.
            Dim rectAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CType(script.Ammo(16, 17) / 8.0 * (script.FieldSideLength - 2), Int32), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectTotal)
            e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
        End If

    End Sub

    ''' <summary>
    ''' Paints the bars for cell (16, 18).
    ''' </summary>
    Private Sub PictureBoxField499_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField499.Paint

        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(16, 18)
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
                    Exit Sub
            End Select
            Dim rectTotal As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With side 32 the width is 30, and energy 60 gives exactly 9 pixels.
            Dim rectEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CType(script.Energy(16, 18) / 200.0 * (script.FieldSideLength - 2), Int32), 3)
            Dim rectAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CType(script.Ammo(16, 18) / 8.0 * (script.FieldSideLength - 2), Int32), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectTotal)
            e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
        End If

    End Sub

    ''' <summary>
    ''' Paints the bars for cell (16, 19).
    ''' </summary>
    Private Sub PictureBoxField500_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField500.Paint

        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(16, 19)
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
                    Exit Sub
            End Select
            Dim rectTotal As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rectEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CType(script.Energy(16, 19) / 200.0 * (script.FieldSideLength - 2), Int32), 3)
            ' With side 32, ammo 3 gives 11.25, drawn 11 pixels wide.
            Dim rectAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CType(script.Ammo(16, 19) / 8.0 * (script.FieldSideLength - 2), Int32), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectTotal)
            e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
        End If

    End Sub

    ''' <summary>
    ''' Paints the bars for cell (16, 20).
    ''' </summary>
    Private Sub PictureBoxField501_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField501.Paint

        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(16, 20)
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
                    Exit Sub
            End Select
            Dim rectTotal As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            ' With side 36 the width is 34, and energy 200 fills all 34 pixels, leaving no maroon
            ' visible.
            Dim rectEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CType(script.Energy(16, 20) / 200.0 * (script.FieldSideLength - 2), Int32), 3)
            Dim rectAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CType(script.Ammo(16, 20) / 8.0 * (script.FieldSideLength - 2), Int32), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectTotal)
            e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
        End If

    End Sub

    ''' <summary>
    ''' Paints the bars for cell (16, 21), the highest column read in this file.
    ''' </summary>
    Private Sub PictureBoxField502_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PictureBoxField502.Paint

        If script.MiniUnitInfoOn = True Then
            Select Case script.FieldState(16, 21)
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
                    Exit Sub
            End Select
            Dim rectTotal As Rectangle = New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
            Dim rectEnergy As Rectangle = New Rectangle(1, script.FieldSideLength - 8, CType(script.Energy(16, 21) / 200.0 * (script.FieldSideLength - 2), Int32), 3)
            ' With side 36, ammo 0 gives a zero width, so nothing yellow is drawn on the lower
            ' rows.
            Dim rectAmmo As Rectangle = New Rectangle(1, script.FieldSideLength - 4, CType(script.Ammo(16, 21) / 8.0 * (script.FieldSideLength - 2), Int32), 3)
            e.Graphics.FillRectangle(Brushes.Maroon, rectTotal)
            e.Graphics.FillRectangle(Brushes.Lime, rectEnergy)
            e.Graphics.FillRectangle(Brushes.Yellow, rectAmmo)
        End If

    End Sub

End Class
