' Paints small energy and ammo bars over the picture boxes for board fields 19 to 40 when the mini
' unit overlay is on. Windows Forms raises Paint for each box after the box draws its own image,
' so the bars sit on top of that image. Each handler reads the shared state in script:
' MiniUnitInfoOn, the FieldState code for its cell, that cell's Energy and Ammo, and
' FieldSideLength. Nothing is written back. Each handler draws in its own box's client
' coordinates, so no handler depends on another or on the order they run in.
Imports System.Media

Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

#Region "Draw"
    ''' <summary>
    ''' Draws the energy and ammo bars for board square (0, 18) when the mini unit overlay is on.
    ''' Each PictureBoxFieldN handler reads grid cell ((N - 1) \ 30, (N - 1) Mod 30): field 19 gives
    ''' (0, 18), field 31 gives (1, 0), field 40 gives (1, 9). A handler holding the wrong pair
    ''' shows the unit of another square.
    ''' </summary>
    Private Sub PictureBoxField19_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField19.Paint
        ' With the overlay off nothing is drawn here, so the square shows only its own image.
        If script.MiniUnitInfoOn Then
            ' The code is read when Windows asks this box to repaint. The bars always show the
            ' arrays as they stand at that moment, and a later change to Energy or Ammo appears
            ' only when the box is painted again.
            Select Case script.FieldState(0, 18)
                ' Only these FieldState codes get bars. Any other code, including a new unit code,
                ' draws nothing until it is added to this list. The list must stay identical in
                ' every one of these handlers.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' Declaring a and b on one line gives both the Rectangle type. Both are
                    ' structures that start empty, and both are overwritten below before they are
                    ' drawn. The track c is built directly with New.
                    Dim a, b As Rectangle
                    ' Background track for the energy bar. It runs from x = 1 to FieldSideLength -
                    ' 2, leaving one free pixel on each side. With FieldSideLength 40 it is 38 px
                    ' wide and covers rows 32 to 34. A FieldSideLength below 8 pushes the bars
                    ' above the top edge of the square.
                    Dim c As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' In Visual Basic, "/" always divides as Double, so an Energy under 200 gives
                    ' a fraction rather than 0. CInt then rounds to the nearest value, with halves
                    ' going to the even number. On a 38 px track, Energy 100 gives 19 px, and
                    ' Energy 150 gives 28.5, which rounds to 28. Energy 0 gives width 0, so only
                    ' the maroon track shows. Energy above 200 gives a bar longer than the track.
                    b = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(0, 18) / 200 * (script.FieldSideLength - 2)), 3)
                    ' The ammo bar starts at FieldSideLength - 4, one free row below the energy
                    ' bar: rows 36 to 38 for a side of 40. On 38 px, Ammo 3 of 8 gives 14.25, so
                    ' 14 px. Ammo 2 gives 9.5, which rounds to the even 10 px. No track is filled
                    ' behind it, so its unfilled part shows whatever lies beneath.
                    a = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(0, 18) / 8 * (script.FieldSideLength - 2)), 3)
                    ' The track must be filled before the lime bar. If the two were swapped, the
                    ' track would cover the energy bar.
                    e.Graphics.FillRectangle(Brushes.Maroon, c)
                    ' The lime bar covers the same rows as the track, starting at x = 1. With side
                    ' 40 and Energy 100, the lime fills pixels 1 to 19 and the maroon track stays
                    ' visible from 20 to 38. This shows how much energy is missing.
                    e.Graphics.FillRectangle(Brushes.Lime, b)
                    ' The yellow bar shares no pixels with the other two rectangles, so it can be
                    ' drawn at any point in this sequence.
                    e.Graphics.FillRectangle(Brushes.Yellow, a)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Field 20 reads (0, 19), by the same rule as field 19.
    ''' </summary>
    Private Sub PictureBoxField20_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField20.Paint
        ' The flag is tested before FieldState is read, so with the overlay off not even the array
        ' lookups happen for this box.
        If script.MiniUnitInfoOn Then
            ' All three array reads in this handler use (0, 19). If only one of them is changed,
            ' the bars would show one cell's values under another cell's FieldState test.
            Select Case script.FieldState(0, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim a, b As Rectangle
                    ' For a FieldSideLength of 30, the track starts at y = 22 and is 28 px wide,
                    ' so it covers rows 22 to 24. The ammo bar then lands on rows 26 to 28.
                    Dim c As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 50 with side 40 gives 50 / 200 = 0.25, and 0.25 * 38 = 9.5. CInt
                    ' rounds this to the even 10, so the lime bar is 10 px long.
                    b = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(0, 19) / 200 * (script.FieldSideLength - 2)), 3)
                    a = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(0, 19) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, c)
                    e.Graphics.FillRectangle(Brushes.Lime, b)
                    e.Graphics.FillRectangle(Brushes.Yellow, a)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Field 21 reads (0, 20). The Energy, Ammo and FieldState indices must all name the same cell.
    ''' </summary>
    Private Sub PictureBoxField21_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField21.Paint
        If script.MiniUnitInfoOn Then
            ' When FieldState(0, 20) matches none of the listed codes, the Select ends without
            ' drawing. The box then shows only its image, even if Energy or Ammo hold values for
            ' that cell.
            Select Case script.FieldState(0, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim a, b As Rectangle
                    Dim c As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' CInt raises OverflowException when the scaled value falls outside the
                    ' Integer range. An extreme Energy therefore makes this paint fail instead of
                    ' clipping the bar.
                    b = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(0, 20) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 8 gives 8 / 8 * 38 = 38, the full track width. Any Ammo above 8 makes
                    ' the yellow bar run past x = 38, toward or beyond the box's right edge.
                    a = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(0, 20) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, c)
                    e.Graphics.FillRectangle(Brushes.Lime, b)
                    e.Graphics.FillRectangle(Brushes.Yellow, a)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Field 22 reads (0, 21).
    ''' </summary>
    Private Sub PictureBoxField22_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField22.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(0, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim a, b As Rectangle
                    Dim c As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 25 on side 40 gives 0.125 * 38 = 4.75, which CInt rounds to 5 px.
                    b = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(0, 21) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 1 gives 38 / 8 = 4.75, so 5 px. Each unit of ammo adds 4.75 px, and
                    ' CInt decides how each partial pixel is drawn.
                    a = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(0, 21) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, c)
                    e.Graphics.FillRectangle(Brushes.Lime, b)
                    e.Graphics.FillRectangle(Brushes.Yellow, a)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Field 23 reads (0, 22).
    ''' </summary>
    Private Sub PictureBoxField23_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField23.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(0, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim a, b As Rectangle
                    ' For side 50 the track is 48 px wide and covers rows 42 to 44. Energy 100
                    ' then gives 0.5 * 48 = 24 px of lime.
                    Dim c As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    b = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(0, 22) / 200 * (script.FieldSideLength - 2)), 3)
                    ' On side 50, Ammo 3 gives 3 / 8 * 48 = 18 exactly, so no rounding takes
                    ' place.
                    a = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(0, 22) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, c)
                    e.Graphics.FillRectangle(Brushes.Lime, b)
                    e.Graphics.FillRectangle(Brushes.Yellow, a)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Field 24 reads (0, 23).
    ''' </summary>
    Private Sub PictureBoxField24_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField24.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(0, 23)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim a, b As Rectangle
                    Dim c As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' A negative Energy makes the quotient negative, and CInt gives a negative
                    ' width for b. The rectangle then extends left of x = 1 rather than right.
                    b = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(0, 23) / 200 * (script.FieldSideLength - 2)), 3)
                    a = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(0, 23) / 8 * (script.FieldSideLength - 2)), 3)
                    ' Brushes.Maroon, Lime and Yellow are shared system brushes, so they are used
                    ' here without being created or disposed.
                    e.Graphics.FillRectangle(Brushes.Maroon, c)
                    e.Graphics.FillRectangle(Brushes.Lime, b)
                    e.Graphics.FillRectangle(Brushes.Yellow, a)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Field 25 reads (0, 24).
    ''' </summary>
    Private Sub PictureBoxField25_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField25.Paint
        If script.MiniUnitInfoOn Then
            ' Codes that do not appear in the Case list skip all drawing, for example 0, 3, 6, 9,
            ' 12 to 15, or anything above 19.
            Select Case script.FieldState(0, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim a, b As Rectangle
                    Dim c As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    b = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(0, 24) / 200 * (script.FieldSideLength - 2)), 3)
                    a = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(0, 24) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, c)
                    e.Graphics.FillRectangle(Brushes.Lime, b)
                    e.Graphics.FillRectangle(Brushes.Yellow, a)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Field 26 reads (0, 25).
    ''' </summary>
    Private Sub PictureBoxField26_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField26.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(0, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim a, b As Rectangle
                    Dim c As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 175 on side 40 gives 0.875 * 38 = 33.25, which truncates to 33 px.
                    ' The last 5 px of maroon remain visible.
                    b = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(0, 25) / 200 * (script.FieldSideLength - 2)), 3)
                    a = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(0, 25) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, c)
                    e.Graphics.FillRectangle(Brushes.Lime, b)
                    e.Graphics.FillRectangle(Brushes.Yellow, a)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Field 27 reads (0, 26).
    ''' </summary>
    Private Sub PictureBoxField27_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField27.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(0, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim a, b As Rectangle
                    Dim c As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 200 gives exactly 38 px. The lime then covers the whole track, and no
                    ' maroon shows.
                    b = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(0, 26) / 200 * (script.FieldSideLength - 2)), 3)
                    a = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(0, 26) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, c)
                    e.Graphics.FillRectangle(Brushes.Lime, b)
                    e.Graphics.FillRectangle(Brushes.Yellow, a)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Field 28 reads (0, 27).
    ''' </summary>
    Private Sub PictureBoxField28_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField28.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(0, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim a, b As Rectangle
                    Dim c As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    b = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(0, 27) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 6 gives 0.75 * 38 = 28.5. CInt rounds halves to even, so the bar is 28
                    ' px, one short of what rounding half up would give.
                    a = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(0, 27) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, c)
                    e.Graphics.FillRectangle(Brushes.Lime, b)
                    e.Graphics.FillRectangle(Brushes.Yellow, a)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Field 29 reads (0, 28).
    ''' </summary>
    Private Sub PictureBoxField29_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField29.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(0, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim a, b As Rectangle
                    ' The widths scale with FieldSideLength, but the bar height stays fixed at 3
                    ' px, and so do the 8 and 4 px offsets from the bottom. On a large square, the
                    ' bars stay thin and close to its lower edge.
                    Dim c As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    b = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(0, 28) / 200 * (script.FieldSideLength - 2)), 3)
                    a = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(0, 28) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, c)
                    e.Graphics.FillRectangle(Brushes.Lime, b)
                    e.Graphics.FillRectangle(Brushes.Yellow, a)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Field 30 reads (0, 29), the last column of row 0 under the 30-per-row rule. The next field
    ''' wraps to row 1.
    ''' </summary>
    Private Sub PictureBoxField30_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField30.Paint
        If script.MiniUnitInfoOn Then
            ' Column 29 is the last index this row uses. Field 30 is the only one of these
            ' handlers that reads it.
            Select Case script.FieldState(0, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim a, b As Rectangle
                    Dim c As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy and Ammo are read with the same (0, 29) pair as FieldState. If they
                    ' were shifted by one column, they would show the neighbouring field's unit on
                    ' this square.
                    b = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(0, 29) / 200 * (script.FieldSideLength - 2)), 3)
                    a = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(0, 29) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, c)
                    e.Graphics.FillRectangle(Brushes.Lime, b)
                    e.Graphics.FillRectangle(Brushes.Yellow, a)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Field 31 starts row 1: (31 - 1) \ 30 = 1 and (31 - 1) Mod 30 = 0. From here on, the first
    ''' index of all three arrays is 1.
    ''' </summary>
    Private Sub PictureBoxField31_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField31.Paint
        If script.MiniUnitInfoOn Then
            ' From this handler on, the cell's row index is 1. A handler copied from the row 0 set
            ' must have both indices changed, not only the column.
            Select Case script.FieldState(1, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim a, b As Rectangle
                    Dim c As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy(1, 0) uses the same scale of 200 as every other handler. A unit with
                    ' Energy 100 therefore draws a bar of the same length here as in row 0.
                    b = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(1, 0) / 200 * (script.FieldSideLength - 2)), 3)
                    a = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(1, 0) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, c)
                    e.Graphics.FillRectangle(Brushes.Lime, b)
                    e.Graphics.FillRectangle(Brushes.Yellow, a)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Field 32 reads (1, 1).
    ''' </summary>
    Private Sub PictureBoxField32_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField32.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(1, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim a, b As Rectangle
                    Dim c As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' For a side of 40, the lime bar covers rows 32 to 34. Row 35 stays clear, so
                    ' a gap separates it from the yellow bar below.
                    b = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(1, 1) / 200 * (script.FieldSideLength - 2)), 3)
                    a = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(1, 1) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, c)
                    e.Graphics.FillRectangle(Brushes.Lime, b)
                    e.Graphics.FillRectangle(Brushes.Yellow, a)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Field 33 reads (1, 2).
    ''' </summary>
    Private Sub PictureBoxField33_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField33.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(1, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim a, b As Rectangle
                    Dim c As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' The track width FieldSideLength - 2 is used both for c and as the multiplier
                    ' here. This keeps a full 200 energy exactly flush with the end of the track.
                    b = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(1, 2) / 200 * (script.FieldSideLength - 2)), 3)
                    a = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(1, 2) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, c)
                    e.Graphics.FillRectangle(Brushes.Lime, b)
                    e.Graphics.FillRectangle(Brushes.Yellow, a)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Field 34 reads (1, 3).
    ''' </summary>
    Private Sub PictureBoxField34_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField34.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(1, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim a, b As Rectangle
                    Dim c As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' Energy 0 gives CInt(0) = 0. The rectangle is empty, so only the maroon track
                    ' is drawn for this cell.
                    b = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(1, 3) / 200 * (script.FieldSideLength - 2)), 3)
                    a = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(1, 3) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, c)
                    e.Graphics.FillRectangle(Brushes.Lime, b)
                    e.Graphics.FillRectangle(Brushes.Yellow, a)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Field 35 reads (1, 4).
    ''' </summary>
    Private Sub PictureBoxField35_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField35.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(1, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim a, b As Rectangle
                    Dim c As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    b = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(1, 4) / 200 * (script.FieldSideLength - 2)), 3)
                    ' The ammo bar's y of FieldSideLength - 4 plus its height of 3 ends one row
                    ' above the bottom edge. On side 40 that leaves row 39 clear.
                    a = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(1, 4) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, c)
                    e.Graphics.FillRectangle(Brushes.Lime, b)
                    e.Graphics.FillRectangle(Brushes.Yellow, a)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Field 36 reads (1, 5).
    ''' </summary>
    Private Sub PictureBoxField36_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField36.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(1, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim a, b As Rectangle
                    Dim c As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    b = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(1, 5) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 0 yields a zero width. Because no track is drawn behind the ammo bar,
                    ' the box's image shows through that whole row band.
                    a = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(1, 5) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, c)
                    e.Graphics.FillRectangle(Brushes.Lime, b)
                    e.Graphics.FillRectangle(Brushes.Yellow, a)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Field 37 reads (1, 6).
    ''' </summary>
    Private Sub PictureBoxField37_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField37.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(1, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim a, b As Rectangle
                    Dim c As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    b = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(1, 6) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 5 gives 0.625 * 38 = 23.75, which rounds to 24 px.
                    a = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(1, 6) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, c)
                    e.Graphics.FillRectangle(Brushes.Lime, b)
                    e.Graphics.FillRectangle(Brushes.Yellow, a)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Field 38 reads (1, 7).
    ''' </summary>
    Private Sub PictureBoxField38_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField38.Paint
        If script.MiniUnitInfoOn Then
            Select Case script.FieldState(1, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim a, b As Rectangle
                    Dim c As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    b = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(1, 7) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 7 gives 0.875 * 38 = 33.25, so 33 px. This is the longest bar below a
                    ' full magazine on a 38 px track.
                    a = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(1, 7) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, c)
                    e.Graphics.FillRectangle(Brushes.Lime, b)
                    e.Graphics.FillRectangle(Brushes.Yellow, a)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Field 39 reads (1, 8).
    ''' </summary>
    Private Sub PictureBoxField39_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField39.Paint
        If script.MiniUnitInfoOn Then
            ' Field 39 reads row 1, column 8. The Case list here matches the list in every other
            ' handler, so a unit is drawn the same way on any square.
            Select Case script.FieldState(1, 8)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim a, b As Rectangle
                    Dim c As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    b = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(1, 8) / 200 * (script.FieldSideLength - 2)), 3)
                    a = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(1, 8) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, c)
                    e.Graphics.FillRectangle(Brushes.Lime, b)
                    e.Graphics.FillRectangle(Brushes.Yellow, a)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Field 40 reads (1, 9): (40 - 1) \ 30 = 1 and (40 - 1) Mod 30 = 9.
    ''' </summary>
    Private Sub PictureBoxField40_Paint(sender As Object, e As PaintEventArgs) Handles PictureBoxField40.Paint
        If script.MiniUnitInfoOn Then
            ' This handler reads the last cell of this set, (1, 9). Every code in the list gets
            ' both bars, and there is no separate case for a unit that has energy but no ammo.
            Select Case script.FieldState(1, 9)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim a, b As Rectangle
                    Dim c As New Rectangle(1, script.FieldSideLength - 8, script.FieldSideLength - 2, 3)
                    ' On side 40, Energy 150 gives 0.75 * 38 = 28.5, which CInt rounds to the even
                    ' 28 px.
                    b = New Rectangle(1, script.FieldSideLength - 8, CInt(script.Energy(1, 9) / 200 * (script.FieldSideLength - 2)), 3)
                    ' Ammo 2 gives 9.5 px on a 38 px track, which rounds down to the even 10. Ammo
                    ' 4 gives exactly 19 px, half the track.
                    a = New Rectangle(1, script.FieldSideLength - 4, CInt(script.Ammo(1, 9) / 8 * (script.FieldSideLength - 2)), 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, c)
                    e.Graphics.FillRectangle(Brushes.Lime, b)
                    e.Graphics.FillRectangle(Brushes.Yellow, a)
            End Select
        End If
    End Sub
#End Region

End Class
