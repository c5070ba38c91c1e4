' Draws small health and ammo bars over a run of board cells: row 47 columns 16 to 29, then row 48
' columns 0 to 7. Each Paint handler reads one cell of the shared FieldState, Energy and Ammo
' arrays. When MiniUnitInfoOn is set and the cell's state code is in a fixed list, it fills three
' strips. A maroon track comes first, then a lime bar scaled from Energy out of 200, then a yellow
' bar below scaled from Ammo out of 8. Picture box numbers map to cells as row * 30 + column + 1.
' All sizes come from FieldSideLength, and the handlers keep no state of their own.
Partial Public Class FormGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after the picture box has painted its own content, so the bars land on top of the cell
    ''' image; 47 * 30 + 16 + 1 = 1427 gives this control's number.
    ''' </summary>
    Private Sub PictureBoxField1427_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1427.Paint
        ' When MiniUnitInfoOn is False nothing is drawn, and the cell shows only what the picture
        ' box paints itself.
        If MiniUnitInfoOn Then
            ' State codes outside the list, such as 0, 3, 6, 9, 12 to 15 or anything above 19,
            ' fall through the Select and draw nothing.
            Select Case FieldState(47, 16)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The / operator divides in floating point, and storing the result in an
                    ' Integer rounds it to the nearest whole number, with halves going to even.
                    ' With FieldSideLength 30 the usable width is 28, so Energy 100 gives 100 /
                    ' 200 * 28 = 14 pixels and Energy 200 gives the full 28.
                    Dim HP_Number As Integer = Energy(47, 16) / 200 * (FieldSideLength - 2)
                    ' Ammo uses the same width but a scale of 8. With FieldSideLength 30, Ammo 3
                    ' gives 3 / 8 * 28 = 10.5, which rounds to even and becomes 10.
                    Dim Ammo_Number As Integer = Ammo(47, 16) / 8 * (FieldSideLength - 2)
                    ' x = 1 and width FieldSideLength - 2 leave one clear pixel at each side of
                    ' the cell. With FieldSideLength 30 the track, 3 pixels high, covers rows 22
                    ' to 24.
                    Dim HP_Red_Rect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HP_Rect As New Rectangle(1, FieldSideLength - 8, HP_Number, 3)
                    ' Starting at FieldSideLength - 4, the ammo bar covers rows 26 to 28 when
                    ' FieldSideLength is 30. That leaves row 25 between the two bars and row 29
                    ' below them.
                    Dim Ammo_Rect As New Rectangle(1, FieldSideLength - 4, Ammo_Number, 3)
                    ' The maroon track has to be filled before the lime bar. In the reverse order
                    ' the track would paint over the health bar and hide it.
                    e.Graphics.FillRectangle(Brushes.Maroon, HP_Red_Rect)
                    e.Graphics.FillRectangle(Brushes.Lime, HP_Rect)
                    ' The ammo bar has no backing track, so any part of its width that is not
                    ' filled shows the cell image underneath.
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammo_Rect)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Reads cell (47, 17). FieldState, Energy and Ammo must all be large enough to index row 47,
    ''' or painting this control throws.
    ''' </summary>
    Private Sub PictureBoxField1428_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1428.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(47, 17)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' The health width depends only on this cell's Energy and on FieldSideLength.
                    ' Changing FieldSideLength therefore rescales every bar without any other
                    ' edit.
                    Dim HP_Number As Integer = Energy(47, 17) / 200 * (FieldSideLength - 2)
                    Dim Ammo_Number As Integer = Ammo(47, 17) / 8 * (FieldSideLength - 2)
                    Dim HP_Red_Rect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HP_Rect As New Rectangle(1, FieldSideLength - 8, HP_Number, 3)
                    Dim Ammo_Rect As New Rectangle(1, FieldSideLength - 4, Ammo_Number, 3)
                    ' Brushes.Maroon, Brushes.Lime and Brushes.Yellow are shared system brushes
                    ' owned by the framework, so they are used directly and not disposed.
                    e.Graphics.FillRectangle(Brushes.Maroon, HP_Red_Rect)
                    e.Graphics.FillRectangle(Brushes.Lime, HP_Rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammo_Rect)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Each handler repeats the same layout with a different cell. A change to bar geometry or
    ''' colours must be made in every handler, or neighbouring cells will draw differently.
    ''' </summary>
    Private Sub PictureBoxField1429_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1429.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(47, 18)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' With FieldSideLength 22 the usable width is 20, so Energy 50 gives 50 / 200
                    ' * 20 = 5 pixels of lime over 20 of maroon.
                    Dim HP_Number As Integer = Energy(47, 18) / 200 * (FieldSideLength - 2)
                    Dim Ammo_Number As Integer = Ammo(47, 18) / 8 * (FieldSideLength - 2)
                    Dim HP_Red_Rect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HP_Rect As New Rectangle(1, FieldSideLength - 8, HP_Number, 3)
                    Dim Ammo_Rect As New Rectangle(1, FieldSideLength - 4, Ammo_Number, 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, HP_Red_Rect)
                    e.Graphics.FillRectangle(Brushes.Lime, HP_Rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammo_Rect)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' The bars show Energy and Ammo only as they stand at paint time. Code that changes cell (47,
    ''' 19) must make this control repaint, for example through Invalidate, before the new values
    ''' appear.
    ''' </summary>
    Private Sub PictureBoxField1430_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1430.Paint
        If MiniUnitInfoOn Then
            ' This case list is the only gate on drawing. Adding a state code here is what makes
            ' units in that state show bars.
            Select Case FieldState(47, 19)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim HP_Number As Integer = Energy(47, 19) / 200 * (FieldSideLength - 2)
                    Dim Ammo_Number As Integer = Ammo(47, 19) / 8 * (FieldSideLength - 2)
                    Dim HP_Red_Rect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HP_Rect As New Rectangle(1, FieldSideLength - 8, HP_Number, 3)
                    Dim Ammo_Rect As New Rectangle(1, FieldSideLength - 4, Ammo_Number, 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, HP_Red_Rect)
                    e.Graphics.FillRectangle(Brushes.Lime, HP_Rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammo_Rect)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handles cell (47, 20), and 47 * 30 + 20 + 1 = 1431 matches the control number.
    ''' </summary>
    Private Sub PictureBoxField1431_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1431.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(47, 20)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' Energy 0 gives a lime width of 0, so only the maroon track is drawn across
                    ' the whole width.
                    Dim HP_Number As Integer = Energy(47, 20) / 200 * (FieldSideLength - 2)
                    ' Ammo 8 fills the full usable width, and Ammo 0 gives a zero-width rectangle,
                    ' so no yellow appears.
                    Dim Ammo_Number As Integer = Ammo(47, 20) / 8 * (FieldSideLength - 2)
                    Dim HP_Red_Rect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HP_Rect As New Rectangle(1, FieldSideLength - 8, HP_Number, 3)
                    Dim Ammo_Rect As New Rectangle(1, FieldSideLength - 4, Ammo_Number, 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, HP_Red_Rect)
                    e.Graphics.FillRectangle(Brushes.Lime, HP_Rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammo_Rect)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField1432_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1432.Paint
        ' MiniUnitInfoOn is read on every paint. Switching it therefore takes effect on each cell
        ' only as that cell repaints.
        If MiniUnitInfoOn Then
            Select Case FieldState(47, 21)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim HP_Number As Integer = Energy(47, 21) / 200 * (FieldSideLength - 2)
                    Dim Ammo_Number As Integer = Ammo(47, 21) / 8 * (FieldSideLength - 2)
                    ' The track width comes from FieldSideLength alone, not from Energy. It always
                    ' spans the full usable width, even when HP_Number is 0.
                    Dim HP_Red_Rect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HP_Rect As New Rectangle(1, FieldSideLength - 8, HP_Number, 3)
                    Dim Ammo_Rect As New Rectangle(1, FieldSideLength - 4, Ammo_Number, 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, HP_Red_Rect)
                    e.Graphics.FillRectangle(Brushes.Lime, HP_Rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammo_Rect)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField1433_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1433.Paint
        If MiniUnitInfoOn Then
            ' Cell (47, 22) is read once for the state check, and Energy and Ammo are read from
            ' the same indices for the bar widths.
            Select Case FieldState(47, 22)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' Rounding happens once, on the final product. With FieldSideLength 30, Energy
                    ' 25 gives 25 / 200 * 28 = 3.5, which rounds to the even value 4.
                    Dim HP_Number As Integer = Energy(47, 22) / 200 * (FieldSideLength - 2)
                    Dim Ammo_Number As Integer = Ammo(47, 22) / 8 * (FieldSideLength - 2)
                    Dim HP_Red_Rect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HP_Rect As New Rectangle(1, FieldSideLength - 8, HP_Number, 3)
                    Dim Ammo_Rect As New Rectangle(1, FieldSideLength - 4, Ammo_Number, 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, HP_Red_Rect)
                    e.Graphics.FillRectangle(Brushes.Lime, HP_Rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammo_Rect)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handles cell (47, 23); the handler is wired through Handles, so renaming the control means
    ''' updating this clause as well.
    ''' </summary>
    Private Sub PictureBoxField1434_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1434.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(47, 23)
                ' Codes 16 to 19 are a contiguous run, while the lower codes come in pairs with
                ' one code skipped after each pair.
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim HP_Number As Integer = Energy(47, 23) / 200 * (FieldSideLength - 2)
                    Dim Ammo_Number As Integer = Ammo(47, 23) / 8 * (FieldSideLength - 2)
                    Dim HP_Red_Rect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HP_Rect As New Rectangle(1, FieldSideLength - 8, HP_Number, 3)
                    Dim Ammo_Rect As New Rectangle(1, FieldSideLength - 4, Ammo_Number, 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, HP_Red_Rect)
                    e.Graphics.FillRectangle(Brushes.Lime, HP_Rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammo_Rect)
            End Select
        End If
    End Sub
    Private Sub PictureBoxField1435_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1435.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(47, 24)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' With FieldSideLength 25 the usable width is 23, so Energy 150 gives 150 /
                    ' 200 * 23 = 17.25, which becomes 17 pixels.
                    Dim HP_Number As Integer = Energy(47, 24) / 200 * (FieldSideLength - 2)
                    Dim Ammo_Number As Integer = Ammo(47, 24) / 8 * (FieldSideLength - 2)
                    ' The track shares its y position and height with HP_Rect, so the lime bar
                    ' lines up exactly over its left part.
                    Dim HP_Red_Rect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HP_Rect As New Rectangle(1, FieldSideLength - 8, HP_Number, 3)
                    Dim Ammo_Rect As New Rectangle(1, FieldSideLength - 4, Ammo_Number, 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, HP_Red_Rect)
                    e.Graphics.FillRectangle(Brushes.Lime, HP_Rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammo_Rect)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handles cell (47, 25).
    ''' </summary>
    Private Sub PictureBoxField1436_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1436.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(47, 25)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim HP_Number As Integer = Energy(47, 25) / 200 * (FieldSideLength - 2)
                    ' Ammo 4 is half of the scale of 8, so with a usable width of 28 the yellow
                    ' bar is 14 pixels, matching the lime bar at Energy 100.
                    Dim Ammo_Number As Integer = Ammo(47, 25) / 8 * (FieldSideLength - 2)
                    Dim HP_Red_Rect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HP_Rect As New Rectangle(1, FieldSideLength - 8, HP_Number, 3)
                    Dim Ammo_Rect As New Rectangle(1, FieldSideLength - 4, Ammo_Number, 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, HP_Red_Rect)
                    e.Graphics.FillRectangle(Brushes.Lime, HP_Rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammo_Rect)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handles cell (47, 26).
    ''' </summary>
    Private Sub PictureBoxField1437_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1437.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(47, 26)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim HP_Number As Integer = Energy(47, 26) / 200 * (FieldSideLength - 2)
                    Dim Ammo_Number As Integer = Ammo(47, 26) / 8 * (FieldSideLength - 2)
                    Dim HP_Red_Rect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HP_Rect As New Rectangle(1, FieldSideLength - 8, HP_Number, 3)
                    ' The ammo bar is always one pixel below the health bar's last row. Both rows
                    ' are fixed offsets from the bottom of the cell, not from the top.
                    Dim Ammo_Rect As New Rectangle(1, FieldSideLength - 4, Ammo_Number, 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, HP_Red_Rect)
                    e.Graphics.FillRectangle(Brushes.Lime, HP_Rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammo_Rect)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handles cell (47, 27).
    ''' </summary>
    Private Sub PictureBoxField1438_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1438.Paint
        If MiniUnitInfoOn Then
            ' Only the state code decides whether bars appear; Energy and Ammo are not checked, so
            ' a listed state with Energy 0 still shows an all-maroon track.
            Select Case FieldState(47, 27)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim HP_Number As Integer = Energy(47, 27) / 200 * (FieldSideLength - 2)
                    Dim Ammo_Number As Integer = Ammo(47, 27) / 8 * (FieldSideLength - 2)
                    Dim HP_Red_Rect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HP_Rect As New Rectangle(1, FieldSideLength - 8, HP_Number, 3)
                    Dim Ammo_Rect As New Rectangle(1, FieldSideLength - 4, Ammo_Number, 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, HP_Red_Rect)
                    e.Graphics.FillRectangle(Brushes.Lime, HP_Rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammo_Rect)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handles cell (47, 28).
    ''' </summary>
    Private Sub PictureBoxField1439_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1439.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(47, 28)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim HP_Number As Integer = Energy(47, 28) / 200 * (FieldSideLength - 2)
                    Dim Ammo_Number As Integer = Ammo(47, 28) / 8 * (FieldSideLength - 2)
                    Dim HP_Red_Rect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HP_Rect As New Rectangle(1, FieldSideLength - 8, HP_Number, 3)
                    Dim Ammo_Rect As New Rectangle(1, FieldSideLength - 4, Ammo_Number, 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, HP_Red_Rect)
                    e.Graphics.FillRectangle(Brushes.Lime, HP_Rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammo_Rect)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Last cell of row 47: 47 * 30 + 29 + 1 = 1440.
    ''' </summary>
    Private Sub PictureBoxField1440_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1440.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(47, 29)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim HP_Number As Integer = Energy(47, 29) / 200 * (FieldSideLength - 2)
                    Dim Ammo_Number As Integer = Ammo(47, 29) / 8 * (FieldSideLength - 2)
                    Dim HP_Red_Rect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HP_Rect As New Rectangle(1, FieldSideLength - 8, HP_Number, 3)
                    Dim Ammo_Rect As New Rectangle(1, FieldSideLength - 4, Ammo_Number, 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, HP_Red_Rect)
                    e.Graphics.FillRectangle(Brushes.Lime, HP_Rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammo_Rect)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' The row steps to 48 and the column restarts at 0, since 48 * 30 + 0 + 1 = 1441. Columns run
    ''' 0 to 29 within a row.
    ''' </summary>
    Private Sub PictureBoxField1441_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1441.Paint
        If MiniUnitInfoOn Then
            ' From here on the first index is 48, so the arrays must also be large enough to index
            ' row 48.
            Select Case FieldState(48, 0)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim HP_Number As Integer = Energy(48, 0) / 200 * (FieldSideLength - 2)
                    Dim Ammo_Number As Integer = Ammo(48, 0) / 8 * (FieldSideLength - 2)
                    Dim HP_Red_Rect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HP_Rect As New Rectangle(1, FieldSideLength - 8, HP_Number, 3)
                    Dim Ammo_Rect As New Rectangle(1, FieldSideLength - 4, Ammo_Number, 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, HP_Red_Rect)
                    e.Graphics.FillRectangle(Brushes.Lime, HP_Rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammo_Rect)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handles cell (48, 1).
    ''' </summary>
    Private Sub PictureBoxField1442_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1442.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(48, 1)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim HP_Number As Integer = Energy(48, 1) / 200 * (FieldSideLength - 2)
                    Dim Ammo_Number As Integer = Ammo(48, 1) / 8 * (FieldSideLength - 2)
                    Dim HP_Red_Rect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HP_Rect As New Rectangle(1, FieldSideLength - 8, HP_Number, 3)
                    Dim Ammo_Rect As New Rectangle(1, FieldSideLength - 4, Ammo_Number, 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, HP_Red_Rect)
                    e.Graphics.FillRectangle(Brushes.Lime, HP_Rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammo_Rect)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handles cell (48, 2).
    ''' </summary>
    Private Sub PictureBoxField1443_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1443.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(48, 2)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim HP_Number As Integer = Energy(48, 2) / 200 * (FieldSideLength - 2)
                    Dim Ammo_Number As Integer = Ammo(48, 2) / 8 * (FieldSideLength - 2)
                    Dim HP_Red_Rect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HP_Rect As New Rectangle(1, FieldSideLength - 8, HP_Number, 3)
                    Dim Ammo_Rect As New Rectangle(1, FieldSideLength - 4, Ammo_Number, 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, HP_Red_Rect)
                    e.Graphics.FillRectangle(Brushes.Lime, HP_Rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammo_Rect)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handles cell (48, 3).
    ''' </summary>
    Private Sub PictureBoxField1444_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1444.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(48, 3)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim HP_Number As Integer = Energy(48, 3) / 200 * (FieldSideLength - 2)
                    Dim Ammo_Number As Integer = Ammo(48, 3) / 8 * (FieldSideLength - 2)
                    Dim HP_Red_Rect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HP_Rect As New Rectangle(1, FieldSideLength - 8, HP_Number, 3)
                    Dim Ammo_Rect As New Rectangle(1, FieldSideLength - 4, Ammo_Number, 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, HP_Red_Rect)
                    e.Graphics.FillRectangle(Brushes.Lime, HP_Rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammo_Rect)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handles cell (48, 4).
    ''' </summary>
    Private Sub PictureBoxField1445_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1445.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(48, 4)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim HP_Number As Integer = Energy(48, 4) / 200 * (FieldSideLength - 2)
                    Dim Ammo_Number As Integer = Ammo(48, 4) / 8 * (FieldSideLength - 2)
                    Dim HP_Red_Rect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HP_Rect As New Rectangle(1, FieldSideLength - 8, HP_Number, 3)
                    Dim Ammo_Rect As New Rectangle(1, FieldSideLength - 4, Ammo_Number, 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, HP_Red_Rect)
                    e.Graphics.FillRectangle(Brushes.Lime, HP_Rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammo_Rect)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handles cell (48, 5).
    ''' </summary>
    Private Sub PictureBoxField1446_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1446.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(48, 5)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim HP_Number As Integer = Energy(48, 5) / 200 * (FieldSideLength - 2)
                    Dim Ammo_Number As Integer = Ammo(48, 5) / 8 * (FieldSideLength - 2)
                    Dim HP_Red_Rect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HP_Rect As New Rectangle(1, FieldSideLength - 8, HP_Number, 3)
                    Dim Ammo_Rect As New Rectangle(1, FieldSideLength - 4, Ammo_Number, 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, HP_Red_Rect)
                    e.Graphics.FillRectangle(Brushes.Lime, HP_Rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammo_Rect)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Handles cell (48, 6).
    ''' </summary>
    Private Sub PictureBoxField1447_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1447.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(48, 6)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    Dim HP_Number As Integer = Energy(48, 6) / 200 * (FieldSideLength - 2)
                    Dim Ammo_Number As Integer = Ammo(48, 6) / 8 * (FieldSideLength - 2)
                    Dim HP_Red_Rect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HP_Rect As New Rectangle(1, FieldSideLength - 8, HP_Number, 3)
                    Dim Ammo_Rect As New Rectangle(1, FieldSideLength - 4, Ammo_Number, 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, HP_Red_Rect)
                    e.Graphics.FillRectangle(Brushes.Lime, HP_Rect)
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammo_Rect)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Last handler here, for cell (48, 7): 48 * 30 + 7 + 1 = 1448.
    ''' </summary>
    Private Sub PictureBoxField1448_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PictureBoxField1448.Paint
        If MiniUnitInfoOn Then
            Select Case FieldState(48, 7)
                Case 1, 2, 4, 5, 7, 8, 10, 11, 16, 17, 18, 19
                    ' Same scale as every other cell: 200 Energy spans the full width, and the
                    ' result is rounded to whole pixels.
                    Dim HP_Number As Integer = Energy(48, 7) / 200 * (FieldSideLength - 2)
                    Dim Ammo_Number As Integer = Ammo(48, 7) / 8 * (FieldSideLength - 2)
                    Dim HP_Red_Rect As New Rectangle(1, FieldSideLength - 8, FieldSideLength - 2, 3)
                    Dim HP_Rect As New Rectangle(1, FieldSideLength - 8, HP_Number, 3)
                    Dim Ammo_Rect As New Rectangle(1, FieldSideLength - 4, Ammo_Number, 3)
                    e.Graphics.FillRectangle(Brushes.Maroon, HP_Red_Rect)
                    e.Graphics.FillRectangle(Brushes.Lime, HP_Rect)
                    ' The yellow bar is drawn last, and as it shares no pixels with the other two
                    ' strips, drawing it earlier would not change the result.
                    e.Graphics.FillRectangle(Brushes.Yellow, Ammo_Rect)
            End Select
        End If
    End Sub
End Class
